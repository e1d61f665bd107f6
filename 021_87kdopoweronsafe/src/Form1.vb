' Windows Forms click handlers that read and write a digital-output module's current output,
' power-on output and safe output values, and configure, read, reset and refresh its watchdog, all
' through the PACNET library. Every handler first calls GetTextValue to parse the slot, hex value
' and channel count from the text boxes into shared fields. It then opens a UART handle, makes one
' PAC_IO call, shows the decoded error code if that call returns False, and closes the handle. The
' handlers in the MF region repeat this sequence with the _MF variants of the same PAC_IO calls.
' Read results are written to txtRead as lowercase hex.
Imports PACNET
Partial Public Class Form1
#Region "Declaration"
    ''' <summary>
    ''' Only GetTextValue sets these three fields, so they hold what the text boxes contained at the
    ''' last click, not live values.
    ''' </summary>
    Private iSlot As Integer
    Private iTotalCh As Integer
    Private lDO_Value As UInteger
#End Region

#Region "Routines"
    ''' <summary>
    ''' Convert throws a FormatException on empty or non-numeric text and an OverflowException on
    ''' out-of-range values, and nothing here catches it. The exception leaves the click handler
    ''' before UART.Open runs. Because every handler calls this, even the watchdog buttons need a
    ''' valid channel count and hex value in the boxes.
    ''' </summary>
    Private Sub GetTextValue()
        iSlot = Convert.ToInt32(Me.cmbSlot.Text)
        ' Base 16 parse, so "1F" gives 31 (bits 0 to 4 set); a "0x" prefix is accepted, and more
        ' than eight hex digits overflows UInteger.
        lDO_Value = Convert.ToUInt32(Me.txtValue.Text, 16)
        iTotalCh = Convert.ToInt32(Me.txtChannels.Text)
    End Sub
#End Region

#Region "Event Routines"
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim lhUart As IntPtr
        'get text box value
        GetTextValue()

        ' A new handle is opened on each click and closed at the end of the handler, so no
        ' connection is kept between clicks.
        lhUart = UART.Open("")

        ' WriteDO reports failure by returning False; GetLastError is read straight afterwards,
        ' before any other library call can replace the code.
        If (Not (PAC_IO.WriteDO(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            ' Casting to ErrCode prints the enum member name when the value is defined, or just
            ' the number otherwise; "X" formats the same code as uppercase hex, e.g. 4096 becomes
            ' "0x1000".
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub


    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim lhUart As IntPtr
        Dim lValue As UInteger = 0

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' lValue starts at 0 and is filled by ReadDO; the result is displayed even when the call
        ' fails.
        If (Not (PAC_IO.ReadDO(lhUart, iSlot, iTotalCh, lValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        ' Lowercase hex without padding, so 31 shows as "ReadDO(HEX): 1f".
        txtRead.Text = "ReadDO(HEX): " & lValue.ToString("x")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim lhUart As IntPtr
        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Clearing is the same WriteDO call with a value of 0, so every output bit is set low.
        If (Not (PAC_IO.WriteDO(lhUart, iSlot, iTotalCh, 0))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        ' txtValue is reset even if the write failed, so the next Write sends 0 unless the user
        ' types a new value.
        txtValue.Text = "0"
    End Sub

    'module power on DO value
    Private Sub btnReadPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        ' The power-on read returns a Long, unlike the UInteger used by ReadDO.
        Dim sValue As Long = 0
        lhUart = UART.Open("")

        ' Reads the value the module stores for its outputs at power-on, not the current output
        ' state.
        If (Not (PAC_IO.ReadModulePowerOnValueDO(lhUart, iSlot, iTotalCh, sValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        ' Displays the result whether or not the read succeeded, in lowercase hex.
        txtRead.Text = "Read PowerOn ValueDO(HEX): " & sValue.ToString("x")
    End Sub

    Private Sub btnWritePower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Stores lDO_Value in the module as its power-on output pattern; the current outputs are
        ' not written here.
        If (Not (PAC_IO.WriteModulePowerOnValueDO(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnReadSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        Dim sValue As Long = 0
        lhUart = UART.Open("")

        ' Reads the module's stored safe output value into the Long sValue, following the same
        ' error and display path as the power-on read.
        If (Not (PAC_IO.ReadModuleSafeValueDO(lhUart, iSlot, iTotalCh, sValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        txtRead.Text = "Read Safe ValueDO(HEX): " & sValue.ToString("x")
    End Sub

    Private Sub btnWriteSafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Stores lDO_Value as the module's safe output pattern.
        If (Not (PAC_IO.WriteModuleSafeValueDO(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnCfgWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCfgWDT.Click
        Dim lhUart As IntPtr

        Dim iTimeout As Integer = 0

        'get text box value
        GetTextValue()
        ' The timeout is parsed only here, from its own text box, and is never stored in a shared
        ' field.
        iTimeout = Convert.ToInt32(Me.txtbWTDTimeout.Text)

        lhUart = UART.Open("")

        ' Only the slot and timeout come from the form; the other two arguments are fixed in the
        ' call.
        If (Not (PAC_IO.SetModuleWDTConfig(lhUart, iSlot, 1, iTimeout, 0))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnGetWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetWDT.Click
        Dim lhUart As IntPtr

        Dim iStatus As Integer = 0
        Dim iTimeout As Integer = 0
        Dim iEnable As Short = 0

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' The call fills iEnable, iTimeout and iStatus, but only the timeout is shown.
        If (Not (PAC_IO.GetModuleWDTConfig(lhUart, iSlot, iEnable, iTimeout, iStatus))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        ' Writing the timeout back into the same box means a following Cfg click resends the value
        ' just read.
        txtbWTDTimeout.Text = iTimeout.ToString
    End Sub

    Private Sub btnRestWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestWDT.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Uses only the slot; the channel count and value are parsed but not passed.
        If (Not (PAC_IO.ResetModuleWDT(lhUart, iSlot))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnRefreshWDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshWDT.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Like the reset call, this takes only the slot.
        If (Not (PAC_IO.RefreshModuleWDT(lhUart, iSlot))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

#Region "MF Routines"
    ''' <summary>
    ''' Mirrors btnRead_Click but calls ReadDO_MF; the display uses the same "ReadDO(HEX)" label, so
    ''' txtRead does not show which variant produced it.
    ''' </summary>
    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click
        Dim lhUart As IntPtr
        Dim lValue As UInteger = 0

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' lValue stays at its initial 0 unless ReadDO_MF fills it, and is shown whether or not the
        ' call succeeded.
        If (Not (PAC_IO.ReadDO_MF(lhUart, iSlot, iTotalCh, lValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        txtRead.Text = "ReadDO(HEX): " & lValue.ToString("x")

    End Sub

    Private Sub btnWrite_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_MF.Click
        Dim lhUart As IntPtr
        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Same as btnWrite_Click with the _MF call, using the hex value parsed from txtValue.
        If (Not (PAC_IO.WriteDO_MF(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnClear_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_MF.Click
        Dim lhUart As IntPtr
        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' Clearing in the MF path writes 0 through WriteDO_MF.
        If (Not (PAC_IO.WriteDO_MF(lhUart, iSlot, iTotalCh, 0))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        ' Reset even if the write failed, matching the non-MF clear.
        txtValue.Text = "0"

    End Sub

    'module power on DO value
    Private Sub btnReadPower_Mf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPower_Mf.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        Dim sValue As Long = 0
        lhUart = UART.Open("")

        ' _MF variant of the power-on read; the result is again a Long.
        If (Not (PAC_IO.ReadModulePowerOnValueDO_MF(lhUart, iSlot, iTotalCh, sValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        txtRead.Text = "Read PowerOn ValueDO(HEX): " & sValue.ToString("x")
    End Sub

    Private Sub btnWritePower_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritePower_MF.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' _MF variant of the power-on write, using the parsed lDO_Value.
        If (Not (PAC_IO.WriteModulePowerOnValueDO_MF(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub

    Private Sub btnReadSafe_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSafe_MF.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        Dim sValue As Long = 0
        lhUart = UART.Open("")

        ' _MF variant of the safe value read; the result is shown with the same label as the
        ' non-MF read.
        If (Not (PAC_IO.ReadModuleSafeValueDO_MF(lhUart, iSlot, iTotalCh, sValue))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)

        txtRead.Text = "Read Safe ValueDO(HEX): " & sValue.ToString("x")
    End Sub

    Private Sub btnWriteSafe_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSafe_MF.Click
        Dim lhUart As IntPtr

        'get text box value
        GetTextValue()

        lhUart = UART.Open("")

        ' _MF variant of the safe value write; like every other handler, it closes the handle
        ' whether or not the call succeeded.
        If (Not (PAC_IO.WriteModuleSafeValueDO_MF(lhUart, iSlot, iTotalCh, lDO_Value))) Then
            Dim lErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(lErrCode, ErrCode).ToString & vbLf & "Error Code: 0x" & lErrCode.ToString("X"))
        End If

        'Close the selected UART
        UART.Close(lhUart)
    End Sub
#End Region
#End Region

End Class
