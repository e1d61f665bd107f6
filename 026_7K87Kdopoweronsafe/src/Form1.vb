' Drives a digital-output module over a serial port from a Windows form. One pair of buttons opens
' and closes the port, and every other button reads or writes output, power-on or safe values, or
' the module watchdog, through PAC_IO calls. Open stores a port handle in a shared field and
' enables the panel that holds the module buttons; Close releases the handle and disables the
' panel again. Each module handler first refreshes address, channel count and output value through
' GetTextValue, then makes one library call and, on False, shows the library's last error. The MF
' region repeats the output, power-on and safe-value handlers with the _MF calls.
Imports System.IO.Ports
Imports PACNET.PAC_IO

Public Class Form1
    ''' <summary>
    ''' Set by PACNET.UART.Open and used by every module handler. It keeps its old value after
    ''' Close, so only the disabled panel stops it from being used again.
    ''' </summary>
    Dim hPort As IntPtr
    ''' <summary>
    ''' Overwritten by GetTextValue on each click before any module call, so no handler relies on
    ''' values from an earlier click.
    ''' </summary>
    Dim iAddress, iTotalCh As Integer
    ''' <summary>
    ''' Used by Write and by the power-on and safe-value writes; Clear sends 0 instead.
    ''' </summary>
    Dim lDO_Value As UInt32

    ''' <summary>
    ''' All three boxes are parsed together, so a bad entry in any one of them, even the DO value,
    ''' stops the watchdog buttons as well: it is reported and gives False. Handlers call this
    ''' first and stop on False, so fields never carry values from an earlier click.
    ''' </summary>
    Private Function GetTextValue() As Boolean
        Try
            ' The address box is read as decimal, unlike the DO value below. Only the
            ' PAC_REMOTE_IO result is kept.
            iAddress = PAC_REMOTE_IO(Convert.ToInt32(txtAddress.Text))
            ' Parsed as base 16. For example, the default "ffff" becomes 65535 (0xFFFF). Text that
            ' is not hex, or is longer than eight hex digits, is reported before any module call.
            lDO_Value = Convert.ToUInt32(txtValue.Text, 16)
            ' The channel count is decimal too. If this line throws, the two fields above are
            ' already overwritten, but the False result stops every caller before they are used.
            iTotalCh = Convert.ToInt32(txtChannels.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' LoadComPort runs here, before Form1_Load, so the Load handler can still override the port it
    ''' selects.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadComPort()
        btnClose.Enabled = False

    End Sub

    Private Sub LoadComPort()
        ' Port names sort as strings, so COM10 sorts before COM2. COM1 is never offered: ports
        ' COM1, COM3 and COM10 give the list COM10, COM3.
        Dim ports = SerialPort.GetPortNames
        Array.Sort(ports)

        For Each port As String In ports
            If port <> "COM1" Then
                cmbCOMPort.Items.Add(port)
            End If
        Next
        ' With no ports, nothing is selected and cmbCOMPort.Text stays empty, so Open would
        ' receive only the comma and the baud text.
        If cmbCOMPort.Items.Count > 0 Then
            cmbCOMPort.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' The open string is the port name and the selected baud text joined by a comma, such as
        ' "COM3," followed by the baud entry.
        hPort = PACNET.UART.Open(cmbCOMPort.Text & "," & cmbBaudRate.Text)
        ' A handle equal to -1 marks a failed open. The buttons and the panel then stay unchanged,
        ' so another port can be tried.
        If hPort = New IntPtr(-1) Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            ' Shows the PACNET.ErrCode name, a line feed, then the code in upper-case hex; a code
            ' of 255 ends the message with "Error Code: 0xFF". Every failed module call below uses
            ' the same pattern.
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))
            Exit Sub
        End If
        btnOpen.Enabled = False
        btnClose.Enabled = True

        'Active for MF7K series
        panel1.Enabled = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs after New, so with more than three ports listed the choice moves from the first
        ' entry to the fourth. For example, COM2 through COM6 selects COM5.
        If cmbCOMPort.Items.Count > 3 Then
            cmbCOMPort.SelectedIndex = 3
        End If
        ' Index 1 requires at least two entries in the designer's baud list, or setting it throws.
        cmbBaudRate.SelectedIndex = 1
        ' The panel holds every module button. Keeping it disabled until Open succeeds means no
        ' PAC_IO call runs before a port handle exists.
        panel1.Enabled = False
        btnClose.Enabled = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The result of Close is not checked, so the buttons switch back to the closed state in
        ' every case.
        PACNET.UART.Close(hPort)

        btnOpen.Enabled = True
        btnClose.Enabled = False
        panel1.Enabled = False
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Only the return value is checked; nothing is read back after the write.
        bRet = WriteDO(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If

    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        Dim r_Value As UInt32 = 0
        ' txtRead is set whether or not the call succeeds. r_Value starts at 0 for that case.
        bRet = ReadDO(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        ' Lower-case hex with no leading zeros: 65535 shows as ffff and 10 as a.
        txtRead.Text = "ReadDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Sends 0 rather than lDO_Value, so here the DO box is parsed only to check it.
        bRet = WriteDO(hPort, iAddress, iTotalCh, 0)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        ' The DO box is reset whatever the result, and the next click parses "0" as hex zero.
        txtValue.Text = "0"

    End Sub

#Region "WDT, PowerOn and Safe Value"
    Private Sub btnCfgWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCfgWDT.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' The timeout box is parsed separately from GetTextValue, so a bad entry stops here before
        ' any module call.
        Dim cntTimeoutValue As Integer = 0
        Try
            cntTimeoutValue = Convert.ToInt32(txtbWTDTimeout.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The 1 and 0 arguments are fixed. Only the address and the timeout come from the form.
        bRet = SetModuleWDTConfig(hPort, iAddress, 1, cntTimeoutValue, 0)
        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnGetWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWDT.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        Dim cntTimeoutValue As Integer = 0
        Dim status As Integer = 0
        Dim runState As Short = 0

        ' runState and status are filled in but never shown; only the timeout reaches the form.
        bRet = GetModuleWDTConfig(hPort, iAddress, runState, cntTimeoutValue, status)
        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        ' Written into the same box the Config button reads, so Get followed by Config resends the
        ' timeout just read.
        txtbWTDTimeout.Text = cntTimeoutValue.ToString
    End Sub

    Private Sub btnRestWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestWDT.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Takes only the handle and the address, yet the channel and DO boxes must still parse.
        bRet = ResetModuleWDT(hPort, iAddress)
        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnRefreshWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshWDT.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Same as the reset call: only the handle and the address are passed.
        bRet = RefreshModuleWDT(hPort, iAddress)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnReadPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        ' Power-on and safe reads return a Long, while ReadDO returns a UInt32. The hex display
        ' works the same way.
        Dim r_Value As Long = 0
        bRet = ReadModulePowerOnValueDO(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        txtRead.Text = "Read PowerOn ValueDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnWritePower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Uses the same lDO_Value as Write, so whatever is in the DO box becomes the power-on
        ' value.
        bRet = WriteModulePowerOnValueDO(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnReadSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        Dim r_Value As Long = 0
        bRet = ReadModuleSafeValueDO(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        txtRead.Text = "Read Safe ValueDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnWriteSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        ' As with the power-on write, the DO box content is sent as the safe value.
        bRet = WriteModuleSafeValueDO(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub
#End Region

#Region "MF series Models"
    Private Sub btnWrite_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_MF.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Same flow as btnWrite_Click, but through WriteDO_MF.
        bRet = WriteDO_MF(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnClear_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_MF.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        bRet = WriteDO_MF(hPort, iAddress, iTotalCh, 0)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        ' As in btnClear_Click, the DO box resets to 0 whatever the result.
        txtValue.Text = "0"
    End Sub


    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        Dim r_Value As UInt32 = 0
        ' Like ReadDO, the MF read returns a UInt32 that starts at 0.
        bRet = ReadDO_MF(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        txtRead.Text = "ReadDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnReadPower_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower_MF.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        Dim r_Value As Long = 0
        bRet = ReadModulePowerOnValueDO_MF(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        ' Shown even after a failed read, in the same format as the non-MF power-on read.
        txtRead.Text = "Read PowerOn ValueDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnWritePower_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower_MF.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        bRet = WriteModulePowerOnValueDO_MF(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub

    Private Sub btnReadSafe_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe_MF.Click
        If Not GetTextValue() Then Exit Sub

        Dim bRet As Boolean
        Dim r_Value As Long = 0
        bRet = ReadModuleSafeValueDO_MF(hPort, iAddress, iTotalCh, r_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
        txtRead.Text = "Read Safe ValueDO(HEX): " & r_Value.ToString("x")
    End Sub

    Private Sub btnWriteSafe_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe_MF.Click
        If Not GetTextValue() Then Exit Sub
        Dim bRet As Boolean
        ' Like every MF handler, this depends on panel1 having been enabled by a successful Open.
        bRet = WriteModuleSafeValueDO_MF(hPort, iAddress, iTotalCh, lDO_Value)

        If bRet = False Then
            Dim lngErr As UInt32 = PACNET.ErrHandling.GetLastError()
            MessageBox.Show(CType(lngErr, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lngErr.ToString("X"))

        End If
    End Sub
#End Region

End Class
