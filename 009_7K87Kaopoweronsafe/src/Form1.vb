' A Windows Forms tool that opens a serial port through the PACNET UART wrapper and then reads and
' writes one remote module's analog output value, power-on value and safe value, and its watchdog
' settings. Every module button first calls GetTxtValue, which fills the shared fields iAddress,
' iCurrentCh, iTotalCh and fValue from the text boxes. The handler then passes hPort and those
' fields to a PAC_IO call. A False return is shown as the ErrCode name plus the hex code from
' ErrHandling.GetLastError. Open must succeed before the module buttons work, and Close disables
' them again.
Imports System.IO.Ports
Imports PACNET

Public Class Form1
    ''' <summary>
    ''' Handle returned by UART.Open. New IntPtr(-1) marks a failed open, and every module call
    ''' reuses it until btnClose_Click.
    ''' </summary>
    Dim hPort As IntPtr
    Dim iAddress As Integer
    Dim iCurrentCh As Integer
    Dim iTotalCh As Integer
    ''' <summary>
    ''' Written by GetTxtValue and used by the write handlers. The read handlers declare a local
    ''' fValue that hides this field.
    ''' </summary>
    Dim fValue As Single
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadComPort()
        btnClose.Enabled = False
    End Sub
    Private Sub LoadComPort()


        'Get a list of serial port names.
        Dim ports() As String = SerialPort.GetPortNames()
        ' Strings sort character by character, so "COM10" comes before "COM2".
        Array.Sort(ports)
        For Each Item As String In ports
            ' The match is exact, so only the literal name "COM1" is left out of the list.
            If Item <> "COM1" Then
                cmbCOMPort.Items.Add(Item)
            End If

        Next

        'Combo display default COM Port
        If cmbCOMPort.Items.Count > 0 Then
            ' The constructor runs before Form1_Load, so Load's choice of index 3 replaces this
            ' default when more than three ports are listed.
            cmbCOMPort.SelectedIndex = 0
        End If
    End Sub
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' The port and baud rate are joined with a comma, so "COM3" and "9600" give "COM3,9600".
        hPort = UART.Open(cmbCOMPort.Text + "," + cmbBaudRate.Text)
        If hPort = New IntPtr(-1) Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            ' The code is cast to the ErrCode enum for its name. Format "X" gives uppercase hex
            ' without padding, so 255 shows as "0xFF".
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If
        btnOpen.Enabled = False
        btnClose.Enabled = True
        ' panel1 holds every module button. It stays disabled until Open succeeds, so none of them
        ' runs before hPort is set.
        panel1.Enabled = True
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The result of Close is not checked. hPort keeps its old value, but the disabled panel
        ' stops further calls.
        UART.Close(hPort)
        btnOpen.Enabled = True
        btnClose.Enabled = False
        panel1.Enabled = False
    End Sub
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        If Not GetTxtValue() Then Exit Sub

        ' Writes the number from txtValue to channel iCurrentCh, with iTotalCh passed alongside
        ' it.
        If PAC_IO.WriteAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If
    End Sub
    Private Function GetTxtValue() As Boolean
        ' Empty or non-numeric text is reported and gives False, and all four boxes are parsed even
        ' for the watchdog buttons. A bad value in txtValue therefore blocks Reset WDT as well.
        Try
            ' The address goes through PAC_REMOTE_IO before use, while the channel numbers are
            ' used as typed. Text such as "1.5" throws FormatException, and a value too large for
            ' an Integer throws OverflowException. Both land in the Catch.
            iAddress = PAC_IO.PAC_REMOTE_IO(Convert.ToInt32(txtAddress.Text))
            iCurrentCh = Convert.ToInt32(txtCurrentCH.Text)
            iTotalCh = Convert.ToInt32(txtTotalCH.Text)
            fValue = Convert.ToSingle(txtValue.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 3 is the fourth entry after COM1 was removed.
        If cmbCOMPort.Items.Count > 3 Then
            cmbCOMPort.SelectedIndex = 3
        End If
        cmbBaudRate.SelectedIndex = 1
        ' Together with the constructor, this keeps the form in its closed-port state until Open
        ' succeeds.
        panel1.Enabled = False
        btnClose.Enabled = False
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        If Not GetTxtValue() Then Exit Sub
        Dim fValue As Single = 0.0
        ' The value comes back through the local fValue, so the field set from txtValue is not
        ' overwritten.
        If PAC_IO.ReadAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
        End If
        ' This line also runs after a failed read, in which case it shows the local's starting
        ' value of 0.
        txtRead.Text = "Read AO: " + fValue.ToString
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        If Not GetTxtValue() Then Exit Sub
        ' Always writes 0.0 and ignores txtValue, although txtValue must still parse. txtValue is
        ' then reset to "0" whether or not the write succeeded.
        If PAC_IO.WriteAO(hPort, iAddress, iCurrentCh, iTotalCh, 0.0) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
        End If
        txtValue.Text = "0"
    End Sub

    Private Sub btnCfgWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCfgWDT.Click
        If Not GetTxtValue() Then Exit Sub

        Dim timeoutvalue As Integer = 0
        Dim ret As Boolean
        Try
            ' The timeout is parsed separately from the other boxes, so a non-numeric timeout
            ' stops here after those boxes have already passed.
            timeoutvalue = Convert.ToInt32(txtbWTDTimeout.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The second-to-last argument is fixed at 1 and the last at 0. Only the timeout comes from
        ' the form.
        ret = PAC_IO.SetModuleWDTConfig(hPort, iAddress, 1, timeoutvalue, 0)
        If ret = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If

    End Sub

    Private Sub btnGetWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWDT.Click
        If Not GetTxtValue() Then Exit Sub
        Dim Status As Integer = 0
        Dim TimeoutValue As Integer = 0
        Dim Enable As Short = 0
        Dim ret As Boolean
        ' Enable and Status are filled but not shown. Only TimeoutValue is copied back into
        ' txtbWTDTimeout, and after a failure it shows 0 unless the call set it.
        ret = PAC_IO.GetModuleWDTConfig(hPort, iAddress, Enable, TimeoutValue, Status)
        If ret = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
        End If
        txtbWTDTimeout.Text = TimeoutValue.ToString
    End Sub

    Private Sub btnRestWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestWDT.Click
        If Not GetTxtValue() Then Exit Sub
        ' Reset and refresh use only the address, but GetTxtValue still requires every box to
        ' parse.
        If PAC_IO.ResetModuleWDT(hPort, iAddress) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If
    End Sub

    Private Sub btnRefreshWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshWDT.Click
        If Not GetTxtValue() Then Exit Sub
        If PAC_IO.RefreshModuleWDT(hPort, iAddress) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If
    End Sub

    Private Sub btnReadPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower.Click
        If Not GetTxtValue() Then Exit Sub
        Dim fValue As Single = 0.0
        ' Reads back the stored power-on value for the channel into the local fValue, in the same
        ' way as btnRead_Click.
        If PAC_IO.ReadModulePowerOnValueAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
        End If
        txtRead.Text = "Read PowerOn ValueAO: " + fValue.ToString
    End Sub

    Private Sub btnWritePower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower.Click

        If Not GetTxtValue() Then Exit Sub

        ' Stores the number from txtValue as the channel's power-on value.
        If PAC_IO.WriteModulePowerOnValueAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If

    End Sub

    Private Sub btnReadSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe.Click
        If Not GetTxtValue() Then Exit Sub
        Dim fValue As Single = 0.0
        ' The safe value is read like the power-on value, and txtRead is updated even when the
        ' call fails.
        If PAC_IO.ReadModuleSafeValueAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
        End If
        txtRead.Text = "Read Safe ValueAO: " + fValue.ToString
    End Sub

    Private Sub btnWriteSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe.Click
        If Not GetTxtValue() Then Exit Sub
        ' Stores the number from txtValue as the channel's safe value.
        If PAC_IO.WriteModuleSafeValueAO(hPort, iAddress, iCurrentCh, iTotalCh, fValue) = False Then
            Dim lastError As UInteger = ErrHandling.GetLastError()
            MessageBox.Show((CType(lastError, ErrCode)).ToString + vbLf + "Error Code: " + "0x" + lastError.ToString("X"))
            Exit Sub
        End If
    End Sub
   
End Class
