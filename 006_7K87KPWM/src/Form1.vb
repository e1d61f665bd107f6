' A Windows Forms panel that sets up and switches the eight PWM channels of a remote I/O module,
' and reads its digital inputs, over a serial port opened with PACNET's UART. Every library call
' shares the one handle from btnOpen, and each call parses the module address from txtAddress
' again, so a port must be open and the address numeric before the other buttons can work. Channel
' settings are written in order and then read back into the same row of controls. The enable
' checkboxes rebuild one start mask from pwmStartBit, while a status read refreshes that array and
' the checkboxes without sending it back. Library failures show the ErrCode name and the hex code
' from ErrHandling.GetLastError.
Imports PACNET

Public Class Form1

    ''' <summary>
    ''' Handle from UART.Open that every PWM call uses. It stays -1 after a failed open and becomes
    ''' IntPtr.Zero after a close.
    ''' </summary>
    Dim hPort As IntPtr
    ''' <summary>
    ''' Last requested or read on/off state per channel, 1 or 0. SetPWMStart always gets all eight
    ''' together as one bit mask.
    ''' </summary>
    Shared pwmStartBit(7) As Byte
    ''' <summary>
    ''' Gate for EnablePWM. It stays False until the form is first activated, so checkbox changes
    ''' made while the form loads send nothing. ReadPWM_DIStatus also clears it briefly while it
    ''' sets checkboxes from code.
    ''' </summary>
    Private Shared Byactivated As Boolean = False


    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        ' For example, port "3" and baud "115200" give "COM3:,115200".
        Dim config As String = "COM" + txtPort.Text + ":," + txtBaudrate.Text
        hPort = UART.Open(config)

        ' A handle of -1 means the open failed, and the error text comes from the library's last
        ' error.
        If hPort = CType(-1, IntPtr) Then
            Dim Err As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        UART.Close(hPort)
        hPort = IntPtr.Zero
    End Sub

    Private Sub btnSavePWM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePWM.Click

        Dim bRet As Boolean
        Try
            ' The address text is converted on every call. Non-numeric or out-of-range text throws
            ' here, and the Catch reports it before any save is sent.
            bRet = PWM.SavePWMConfig(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        If bRet = False Then
            Dim Err As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))

        End If

    End Sub

    ''' <summary>
    ''' Eight buttons share this handler. The clicked button's Tag picks the channel, and that index
    ''' selects the matching row from the four control arrays built below.
    ''' </summary>
    Private Sub ConfigPWMSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWM7.Click, btnPWM6.Click, btnPWM5.Click, btnPWM4.Click, btnPWM3.Click, btnPWM2.Click, btnPWM1.Click, btnPWM0.Click
        Dim id As Short = 0
        Dim hz(7) As TextBox, duty(7) As TextBox, cbMode(7) As ComboBox
        Dim cntText(7) As TextBox

        hz(0) = Me.txtHz0
        hz(1) = Me.txtHz1
        hz(2) = Me.txtHz2
        hz(3) = Me.txtHz3
        hz(4) = Me.txtHz4
        hz(5) = Me.txtHz5
        hz(6) = Me.txtHz6
        hz(7) = Me.txtHz7

        duty(0) = Me.txtDuty0
        duty(1) = Me.txtDuty1
        duty(2) = Me.txtDuty2
        duty(3) = Me.txtDuty3
        duty(4) = Me.txtDuty4
        duty(5) = Me.txtDuty5
        duty(6) = Me.txtDuty6
        duty(7) = Me.txtDuty7

        cbMode(0) = Me.cboMode0
        cbMode(1) = Me.cboMode1
        cbMode(2) = Me.cboMode2
        cbMode(3) = Me.cboMode3
        cbMode(4) = Me.cboMode4
        cbMode(5) = Me.cboMode5
        cbMode(6) = Me.cboMode6
        cbMode(7) = Me.cboMode7

        cntText(0) = Me.txtCnt0
        cntText(1) = Me.txtCnt1
        cntText(2) = Me.txtCnt2
        cntText(3) = Me.txtCnt3
        cntText(4) = Me.txtCnt4
        cntText(5) = Me.txtCnt5
        cntText(6) = Me.txtCnt6
        cntText(7) = Me.txtCnt7

        ' Tag must parse to 0 through 7, because it indexes the arrays above. This line runs
        ' outside the Try.
        id = Int16.Parse(CType(sender, Button).Tag.ToString)

        Dim bRet As Boolean = False
        ' Frequency is sent first, and duty, burst count and mode follow only if it succeeded.
        ' Non-numeric text in any field is reported before its own call is made.
        Try
            bRet = PWM.SetPWMFrequency(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), id, System.Convert.ToUInt32(hz(id).Text))

            If bRet = False Then
                Dim Err As UInteger = ErrHandling.GetLastError()
                MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))
            Else

                bRet = PWM.SetPWMDuty(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), id, System.Convert.ToSingle(duty(id).Text))
                bRet = PWM.SetPWMPulseCount(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), id, System.Convert.ToInt32(cntText(id).Text))
                ' The combo's position is sent as the mode number, so the item order in each
                ' cboMode must follow the module's mode numbering.
                bRet = PWM.SetPWMMode(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), id, CShort(cbMode(id).SelectedIndex))

                ' Reading back overwrites the row with what the module now holds. For example, a
                ' duty typed as "7.5" comes back as "07.5".
                GetPWMConfig(id)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads one channel's frequency, duty, pulse count and mode into its row. If the frequency
    ''' read fails, the error is shown and the other three fields keep their old text. This method
    ''' has no Try of its own, so a bad address throws into the caller's Catch.
    ''' </summary>
    Private Sub GetPWMConfig(ByVal chIndex As Short)
        Dim hz(7) As TextBox, duty(7) As TextBox, cbMode(7) As ComboBox
        Dim cntText(7) As TextBox
        hz(0) = Me.txtHz0
        hz(1) = Me.txtHz1
        hz(2) = Me.txtHz2
        hz(3) = Me.txtHz3
        hz(4) = Me.txtHz4
        hz(5) = Me.txtHz5
        hz(6) = Me.txtHz6
        hz(7) = Me.txtHz7

        duty(0) = Me.txtDuty0
        duty(1) = Me.txtDuty1
        duty(2) = Me.txtDuty2
        duty(3) = Me.txtDuty3
        duty(4) = Me.txtDuty4
        duty(5) = Me.txtDuty5
        duty(6) = Me.txtDuty6
        duty(7) = Me.txtDuty7

        cbMode(0) = Me.cboMode0
        cbMode(1) = Me.cboMode1
        cbMode(2) = Me.cboMode2
        cbMode(3) = Me.cboMode3
        cbMode(4) = Me.cboMode4
        cbMode(5) = Me.cboMode5
        cbMode(6) = Me.cboMode6
        cbMode(7) = Me.cboMode7

        cntText(0) = Me.txtCnt0
        cntText(1) = Me.txtCnt1
        cntText(2) = Me.txtCnt2
        cntText(3) = Me.txtCnt3
        cntText(4) = Me.txtCnt4
        cntText(5) = Me.txtCnt5
        cntText(6) = Me.txtCnt6
        cntText(7) = Me.txtCnt7

        Dim pwmValue As UInteger = 0
        Dim bRet As Boolean = False
        bRet = PWM.GetPWMFrequency(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), chIndex, pwmValue)
        If bRet = False Then
            Dim Err As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))
            Exit Sub
        Else
            hz(chIndex).Text = pwmValue.ToString
        End If

        Dim dutyValue As Single = 0
        bRet = PWM.GetPWMDuty(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), chIndex, dutyValue)
        ' "00.0" pads to two integer digits and one decimal, so 50 shows as "50.0" and 7.5 shows
        ' as "07.5".
        duty(chIndex).Text = String.Format("{0:00.0}", dutyValue)

        Dim cntINT As Integer = 0
        bRet = PWM.GetPWMPulseCount(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), chIndex, cntINT)
        cntText(chIndex).Text = cntINT.ToString()

        Dim modeInt As Integer = 0
        bRet = PWM.GetPWMMode(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), chIndex, modeInt)
        ' modeInt must be a valid index into the combo's items, or setting SelectedIndex throws.
        cbMode(chIndex).SelectedIndex = modeInt



    End Sub
    ''' <summary>
    ''' All eight enable checkboxes share this handler. Only the changed channel's entry in
    ''' pwmStartBit is updated. The other seven come from the last change or status read, because
    ''' SetPWMStart sets every channel at once.
    ''' </summary>
    Private Sub EnablePWM(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckEnPWM7.CheckStateChanged, ckEnPWM6.CheckStateChanged, ckEnPWM5.CheckStateChanged, ckEnPWM4.CheckStateChanged, ckEnPWM3.CheckStateChanged, ckEnPWM2.CheckStateChanged, ckEnPWM1.CheckStateChanged, ckEnPWM0.CheckStateChanged

        If Byactivated = True Then
            Dim chIndex As Short = 0
            chIndex = Int16.Parse(CType(sender, CheckBox).Tag.ToString)

            Dim bRet As Boolean = False
            Dim cbEnPWM As CheckBox = CType(sender, CheckBox)
            Dim startBit As Short = 0, i As Integer = 0
            If cbEnPWM.Checked = True Then
                pwmStartBit(chIndex) = &H1
            Else
                pwmStartBit(chIndex) = &H0
            End If

            ' Bit i holds channel i. For example, channels 0 and 3 on gives 1 + 8 = 9.
            For i = 0 To 7
                startBit = startBit + (pwmStartBit(i) << i)
            Next
            Try
                bRet = PWM.SetPWMStart(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), startBit)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try


            If bRet = False Then
                Dim Err As UInteger = ErrHandling.GetLastError()
                MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))
            End If
        End If
    End Sub


    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click

        ReadPWM_DIStatus()


    End Sub

    ''' <summary>
    ''' A single library call fills both 8-byte arrays, one for PWM running state and one for the
    ''' digital inputs. An entry of 1 means on, and any other value is shown as off.
    ''' </summary>
    Private Sub ReadPWM_DIStatus()
        Dim indi(7) As Label, pwmIndi(7) As Label, chkEnable(7) As CheckBox
        indi(0) = Me.lbDI0
        indi(1) = Me.lbDI1
        indi(2) = Me.lbDI2
        indi(3) = Me.lbDI3
        indi(4) = Me.lbDI4
        indi(5) = Me.lbDI5
        indi(6) = Me.lbDI6
        indi(7) = Me.lbDI7

        pwmIndi(0) = Me.pwm0
        pwmIndi(1) = Me.pwm1
        pwmIndi(2) = Me.pwm2
        pwmIndi(3) = Me.pwm3
        pwmIndi(4) = Me.pwm4
        pwmIndi(5) = Me.pwm5
        pwmIndi(6) = Me.pwm6
        pwmIndi(7) = Me.pwm7

        chkEnable(0) = Me.ckEnPWM0
        chkEnable(1) = Me.ckEnPWM1
        chkEnable(2) = Me.ckEnPWM2
        chkEnable(3) = Me.ckEnPWM3
        chkEnable(4) = Me.ckEnPWM4
        chkEnable(5) = Me.ckEnPWM5
        chkEnable(6) = Me.ckEnPWM6
        chkEnable(7) = Me.ckEnPWM7


        Dim diStatus(7) As Byte
        Dim pwmActivated(7) As Byte

        Dim bRet As Boolean = False
        Try
            bRet = PWM.GetPWMDIOStatus(hPort, PAC_IO.PAC_REMOTE_IO(Convert.ToInt16(txtAddress.Text)), pwmActivated, diStatus)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        If bRet = False Then
            Dim Err As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(Err, ErrCode).ToString & vbLf & "Error Code: 0x" & Err.ToString("X"))
        Else
            Dim i As Integer = 0
            For i = 0 To 7
                If pwmActivated(i) = 1 Then
                    pwmIndi(i).Text = "ON"
                    pwmIndi(i).BackColor = Color.Red
                    ' The gate is cleared before Checked changes, so the CheckStateChanged event
                    ' this raises sends no SetPWMStart for a state just read from the module.
                    ' pwmStartBit is then synced and the gate reopened.
                    Byactivated = False
                    chkEnable(i).Checked = True
                    pwmStartBit(i) = &H1
                    Byactivated = True

                Else
                    pwmIndi(i).Text = "OFF"
                    pwmIndi(i).BackColor = Color.Gray
                    Byactivated = False
                    chkEnable(i).Checked = False
                    pwmStartBit(i) = &H0
                    Byactivated = True

                End If


                ' The input indicators turn green when on, while the PWM indicators above turn
                ' red.
                If diStatus(i) = 1 Then
                    indi(i).Text = "ON"
                    indi(i).BackColor = Color.Green
                Else
                    indi(i).Text = "OFF"
                    indi(i).BackColor = Color.Gray
                End If

            Next
        End If

    End Sub

    ''' <summary>
    ''' Activated fires each time the window gains focus. From the first activation on, checkbox
    ''' changes are sent to the module.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Byactivated = True
    End Sub
End Class
