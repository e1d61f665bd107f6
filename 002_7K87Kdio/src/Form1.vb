' A Windows form that opens a serial port through the PACNET UART wrapper and reads digital inputs
' and writes digital outputs on a remote I/O module chosen by station number. Open stores a port
' handle in hPort, and every read and write handler passes it to PAC_IO, so Open must come before
' any I/O. Close resets hPort to zero. Each I/O action has a plain variant and an _MF variant, and
' both follow the same path: parse the text boxes, call PAC_IO, then report the error or show the
' result.
Imports System.IO.Ports
Imports PACNET

Public Class Form1
    ''' <summary>
    ''' Port handle from UART.Open, shared by all handlers; a value of -1 means the open failed.
    ''' </summary>
    Dim hPort As IntPtr
    Public Sub New()

        InitializeComponent()

        'get all current port name
        Dim names As String() = System.IO.Ports.SerialPort.GetPortNames()
        ' Sorting is by string, so "COM10" comes before "COM2".
        Array.Sort(names)
        'add port name to combobox
        For Each name As String In names
            ' COM1 is never offered in the list.
            If name <> "COM1" Then
                cmbPort.Items.Add(name)
            End If
        Next
        ' With no other ports the combobox stays empty, and Open would send only the comma and the
        ' baud text.
        If cmbPort.Items.Count > 0 Then
            cmbPort.SelectedIndex = 0
        End If
        btnClose.Enabled = False
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' The configuration string is the port name and baud rate joined by a comma, for example
        ' "COM3,9600". The baud text is not checked here.
        hPort = UART.Open(cmbPort.Text & "," & txtBaudRate.Text)
        ' On failure the buttons are left as they are, so Open can be tried again.
        If hPort = New IntPtr(-1) Then
            MessageBox.Show("open com error,error code " & ErrHandling.GetLastError())
            Return
        End If
        btnOpen.Enabled = False
        btnClose.Enabled = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' hPort is cleared after closing, so Read and Write pass no closed handle.
        UART.Close(hPort)
        hPort = IntPtr.Zero
        btnOpen.Enabled = True
        btnClose.Enabled = False
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim DiValue As UInteger = 0
        Dim DoValue As UInteger = 0
        Dim DiChannel As Integer
        Dim DoChannel As Integer
        Dim stationID As Integer
        Dim retval As Boolean

        ' Empty or non-numeric text is reported and nothing is read.
        Try
            DiChannel = CInt(txtDIChannel.Text)
            DoChannel = CInt(txtDOChannel.Text)
            stationID = CInt(txtAddress.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' The station number is converted by PAC_REMOTE_IO before it is passed. Only DiValue is
        ' shown afterwards.
        retval = PAC_IO.ReadDIO(hPort, PAC_IO.PAC_REMOTE_IO(stationID), DiChannel, DoChannel, DiValue, DoValue)
        If retval = False Then
            Dim id As UInteger = ErrHandling.GetLastError()
            ' Shows the ErrCode enum name for the library error, then the same number in hex.
            MessageBox.Show(CType(id, ErrCode).ToString() & vbLf & "Error Code: 0x" & id.ToString("X"))
            Return
        End If
        ' Hex without leading zeros, so 10 is shown as "A".
        txtDIValue.Text = DiValue.ToString("X")
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim stationID As Integer
        Dim DoChannel As Integer
        Dim DoValue As UInteger = 0
        Dim retval As Boolean

        Try
            stationID = CInt(txtAddress.Text)
            DoChannel = CInt(txtDOChannel.Text)
            ' Parsed as hex, so "FF" becomes 255. Non-hex text or values above FFFFFFFF are reported.
            DoValue = Convert.ToUInt32(txtDOValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' On failure only a generic message is shown, with no error code, unlike the _MF write.
        retval = PAC_IO.WriteDO(hPort, PAC_IO.PAC_REMOTE_IO(stationID), DoChannel, DoValue)

        If retval = False Then
            MessageBox.Show("Write data error")
        End If
    End Sub

    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click
        Dim DiValue As UInteger = 0
        Dim DoValue As UInteger = 0
        Dim DiChannel As Integer
        Dim DoChannel As Integer
        Dim stationID As Integer
        Dim retval As Boolean

        Try
            DiChannel = CInt(txtDIChannel.Text)
            DoChannel = CInt(txtDOChannel.Text)
            stationID = CInt(txtAddress.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' Same flow as btnRead_Click, but calls the _MF read.
        retval = PAC_IO.ReadDIO_MF(hPort, PAC_IO.PAC_REMOTE_IO(stationID), DiChannel, DoChannel, DiValue, DoValue)
        If retval = False Then
            Dim id As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(id, ErrCode).ToString() & vbLf & "Error Code: 0x" & id.ToString("X"))
            Return
        End If
        txtDIValue.Text = DiValue.ToString("X")
    End Sub

    Private Sub btnWrite_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_MF.Click
        Dim stationID As Integer
        Dim DoChannel As Integer
        Dim DoValue As UInteger = 0
        Dim retval As Boolean

        Try
            stationID = CInt(txtAddress.Text)
            DoChannel = CInt(txtDOChannel.Text)
            DoValue = Convert.ToUInt32(txtDOValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' Same flow as btnWrite_Click, but calls the _MF write and reports the error code on
        ' failure.
        retval = PAC_IO.WriteDO_MF(hPort, PAC_IO.PAC_REMOTE_IO(stationID), DoChannel, DoValue)

        If retval = False Then
            Dim id As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(id, ErrCode).ToString() & vbLf & "Error Code: 0x" & id.ToString("X"))
            Return
        End If
    End Sub
End Class
