' Windows Forms handlers that read and write an analog output channel's live, power-on and safe
' values and manage a module watchdog through the PACNET library. Every click handler first calls
' GetTxtValue, which overwrites the shared fields iSlot, iCurrentCh, iTotalCh and fValue from the
' form's controls. It then opens a port with UART.Open(""), makes one PAC_IO call and reports a
' False result with ErrHandling.GetLastError. It closes the port and, for reads, shows the
' returned value in txtRead. No handle or field value is kept between clicks, so each click works
' from the current contents of the form.
Imports PACNET

Public Class Form1

    ''' <summary>
    ''' Slot and channel numbers parsed from the form. GetTxtValue refreshes them on each click, so
    ''' they reflect only the last click.
    ''' </summary>
    Private iSlot, iCurrentCh, iTotalCh As Integer
    ''' <summary>
    ''' Value to write, parsed from txtValue. The write handlers pass it to PAC_IO, while btnRead
    ''' declares a local of the same name that hides it.
    ''' </summary>
    Private fValue As Single

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the fourth entry of the slot list as the default, so cmbSlot.Text is filled before
        ' the first click parses it.
        cmbSlot.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 and Convert.ToSingle raise FormatException on non-numeric text. This happens
    ''' before any port is opened, so a bad entry stops the click without touching hardware.
    ''' ToSingle follows the current culture's decimal separator.
    ''' </summary>
    Private Sub GetTxtValue()
        iSlot = Convert.ToInt32(cmbSlot.Text)

        iCurrentCh = Convert.ToInt32(txtCurrentCH.Text)

        iTotalCh = Convert.ToInt32(txtTotalCH.Text)

        fValue = Convert.ToSingle(txtValue.Text)
    End Sub

    Private Sub btnReadPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower.Click
        Dim ErrCode As UInteger
        Dim fPOnValue As Single
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        ' Pre-set to 0 so a failed read displays "Read PowerOn ValueAO: 0" rather than a stale
        ' number.
        fPOnValue = 0
        hPort = UART.Open("")
        result = PAC_IO.ReadModulePowerOnValueAO(hPort, iSlot, iCurrentCh, iTotalCh, fPOnValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            ' Turns the code into its PACNET.ErrCode name, which falls back to the number if no
            ' member matches. Chr(10) adds a line feed, and the hex form follows, e.g. 255 is
            ' shown as "0xFF".
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        ' Runs whether or not the call succeeded, so each click releases the handle it opened.
        UART.Close(hPort)

        txtRead.Text = "Read PowerOn ValueAO: " + fPOnValue.ToString
    End Sub

    Private Sub btnWritePower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        ' Stores the typed value as the channel's power-on value rather than driving the output
        ' now; btnWrite does the immediate write.
        result = PAC_IO.WriteModulePowerOnValueAO(hPort, iSlot, iCurrentCh, iTotalCh, fValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub

    Private Sub btnReadSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe.Click
        Dim ErrCode As UInteger
        Dim fSafeValue As Single
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        fSafeValue = 0
        hPort = UART.Open("")
        ' Reads back the stored safe value into fSafeValue through its ByRef argument.
        result = PAC_IO.ReadModuleSafeValueAO(hPort, iSlot, iCurrentCh, iTotalCh, fSafeValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)

        txtRead.Text = "Read Safe ValueAO: " + fSafeValue.ToString
    End Sub

    Private Sub btnWriteSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        result = PAC_IO.WriteModuleSafeValueAO(hPort, iSlot, iCurrentCh, iTotalCh, fValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        result = PAC_IO.WriteAO(hPort, iSlot, iCurrentCh, iTotalCh, fValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim ErrCode As UInteger
        Dim fValue As Single
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        ' Sets the local fValue, not the field, so this read leaves the value last parsed for
        ' writing unchanged.
        fValue = 0
        hPort = UART.Open("")
        result = PAC_IO.ReadAO(hPort, iSlot, iCurrentCh, iTotalCh, fValue)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)

        txtRead.Text = "Read AO: " + fValue.ToString
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        ' Drives the channel to 0 directly with a literal, ignoring whatever txtValue held.
        result = PAC_IO.WriteAO(hPort, iSlot, iCurrentCh, iTotalCh, 0)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)

        ' Reset even when the write failed, so later writes use 0 until the user types a new
        ' value.
        txtValue.Text = "0"
    End Sub

    Private Sub btnCfgWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCfgWDT.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean
        Dim iValue As Integer

        ' Called only for iSlot; the channel fields it also parses play no part in the watchdog
        ' calls.
        GetTxtValue()
        iValue = 0
        iValue = Convert.ToInt32(txtbWTDTimeout.Text)

        hPort = UART.Open("")
        ' Passes the parsed timeout with the fixed literals 1 and 0 in the other two positions.
        result = PAC_IO.SetModuleWDTConfig(hPort, iSlot, 1, iValue, 0)
        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub

    Private Sub btnGetWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWDT.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean
        Dim iStatus As Integer
        Dim siEanble As Short
        Dim iTimeout As Integer

        GetTxtValue()

        iStatus = 0
        iTimeout = 0
        siEanble = 0

        hPort = UART.Open("")
        ' All three outputs start at 0. Only iTimeout is copied back to the form, so pressing
        ' btnCfgWDT afterwards reapplies the timeout just read.
        result = PAC_IO.GetModuleWDTConfig(hPort, iSlot, siEanble, iTimeout, iStatus)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)

        txtbWTDTimeout.Text = iTimeout.ToString
    End Sub

    Private Sub btnRestWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestWDT.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        ' Each watchdog action addresses the slot alone and returns only success or failure.
        result = PAC_IO.ResetModuleWDT(hPort, iSlot)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub

    Private Sub btnRefreshWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshWDT.Click
        Dim ErrCode As UInteger
        Dim hPort As IntPtr
        Dim result As Boolean

        GetTxtValue()

        hPort = UART.Open("")
        result = PAC_IO.RefreshModuleWDT(hPort, iSlot)

        If result = False Then
            ErrCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString + Chr(10) + "Error Code: " + "0x" + ErrCode.ToString("X"))
        End If

        UART.Close(hPort)
    End Sub
End Class
