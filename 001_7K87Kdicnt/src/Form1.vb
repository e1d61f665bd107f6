' Form1 is a Windows Forms front end that opens a serial port through PACNET's UART and then runs
' PAC_IO read and clear calls against a remote module. The constructor fills the port list. Open
' builds a "COMn,baud" string and stores the returned handle in hPort. Every read or clear handler
' first parses the address and channel text boxes, then passes hPort and PAC_REMOTE_IO(address) to
' its PAC_IO call. On failure it shows the ErrCode name and hex code; on success it writes to
' txtRead.
Imports PACNET



Public Class Form1

    ''' <summary>
    ''' This holds the handle from UART.Open and is IntPtr.Zero until Open is clicked and after
    ''' Close.
    ''' </summary>
    Private hPort As IntPtr

    ''' <summary>
    ''' LoadComPort must run after InitializeComponent so that cmbPort exists. Close starts disabled
    ''' because no handle has been opened yet.
    ''' </summary>
    Public Sub New()

        ' 此為設計工具所需呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        LoadComPort()
        btnClose.Enabled = False

    End Sub

    Private Sub LoadComPort()
        ' Array.Sort orders names as text, so {"COM3","COM1","COM10"} becomes
        ' {"COM1","COM10","COM3"} and the list shows COM10 then COM3.
        Dim portname() As String = System.IO.Ports.SerialPort.GetPortNames
        Array.Sort(portname)
        For Each name As String In portname
            ' COM1 is never offered, even when it is the only port found.
            If name = "COM1" Then
                Continue For
            End If
            cmbPort.Items.Add(name)
        Next
        ' With no ports the combo keeps no selection, so cmbPort.Text is empty and Open would
        ' build "COM" alone.
        If cmbPort.Items.Count > 0 Then
            cmbPort.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim strCon As String
        Dim portText As String = cmbPort.Text
        ' Typing "3" becomes "COM3", while "com3" is kept as typed. With baud text "9600" the
        ' result is "COM3,9600".
        If Not portText.StartsWith("COM", StringComparison.OrdinalIgnoreCase) Then
            portText = "COM" & portText
        End If
        strCon = portText & "," & _
        txtBuadRate.Text
        hPort = UART.Open(strCon)
        ' A handle of -1 means Open failed. The buttons stay as they were so the user can retry,
        ' and hPort keeps the -1.
        If hPort = New IntPtr(-1) Then
            Dim err As UInteger = ErrHandling.GetLastError()
            ' Enum ToString gives the ErrCode member name, or the bare number if the value is not
            ' defined. Chr(10) puts the hex code on its own line, e.g. 0x1A.
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
            Exit Sub
        End If
        btnOpen.Enabled = False
        btnClose.Enabled = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' hPort is reset to Zero after Close, and the Open and Close buttons swap enabled states
        ' again.
        Call UART.Close(hPort)
        hPort = IntPtr.Zero
        btnOpen.Enabled = True
        btnClose.Enabled = False
    End Sub


    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click

        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer

        ' CInt accepts "01" as 1; empty or non-numeric text is reported and nothing is read.
        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The value read is shown in hex, so 255 appears as "FF".
        If PAC_IO.ReadDI(hPort, PAC_IO.PAC_REMOTE_IO(address), channel, data) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            txtRead.Text = data.ToString("X")
        End If

    End Sub

    ''' <summary>
    ''' Same parsing and error path as btnRead_Click, but calls ReadDI_MF. Its result is also shown
    ''' in hex.
    ''' </summary>
    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click

        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer

        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If PAC_IO.ReadDI_MF(hPort, PAC_IO.PAC_REMOTE_IO(address), channel, data) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            txtRead.Text = data.ToString("X")
        End If

    End Sub

    ''' <summary>
    ''' This needs all three text boxes to be numeric. Note that counterChannel is passed before
    ''' channel.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer
        Dim counterChannel As Integer

        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
            counterChannel = CInt(txtDICNTChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If PAC_IO.ClearDICNT(hPort, PAC_IO.PAC_REMOTE_IO(address), counterChannel, channel) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            ' On success txtRead is blanked instead of showing a value.
            txtRead.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Unlike the ReadDI handlers, the count is shown in decimal, so 255 appears as "255".
    ''' </summary>
    Private Sub btnReadCnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCnt.Click

        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer
        Dim counterChannel As Integer

        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
            counterChannel = CInt(txtDICNTChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If PAC_IO.ReadDICNT(hPort, PAC_IO.PAC_REMOTE_IO(address), counterChannel, channel, data) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            txtRead.Text = data.ToString()
        End If
    End Sub

    ''' <summary>
    ''' This is the _MF counterpart of btnClear_Click, with the same argument order and the same
    ''' blanking of txtRead on success.
    ''' </summary>
    Private Sub btnClear_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_MF.Click
        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer
        Dim counterChannel As Integer

        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
            counterChannel = CInt(txtDICNTChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        If PAC_IO.ClearDICNT_MF(hPort, PAC_IO.PAC_REMOTE_IO(address), counterChannel, channel) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            txtRead.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This is the _MF counterpart of btnReadCnt_Click, and it also shows the result in decimal.
    ''' </summary>
    Private Sub btnReadCnt_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCnt_MF.Click
        Dim data As UInteger = 0
        Dim address As Integer
        Dim channel As Integer
        Dim counterChannel As Integer

        Try
            address = CInt(txtAddress.Text)
            channel = CInt(txtChannel.Text)
            counterChannel = CInt(txtDICNTChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try


        If PAC_IO.ReadDICNT_MF(hPort, PAC_IO.PAC_REMOTE_IO(address), counterChannel, channel, data) = False Then
            Dim err As UInteger
            err = ErrHandling.GetLastError()
            MessageBox.Show(CType(err, ErrCode).ToString() & Chr(10) & "Error Code: 0x" & err.ToString("X"))
        Else
            txtRead.Text = data.ToString()
        End If
    End Sub
End Class
