' Drives eight channels in the module slot held by slotIndex through PACNET's PWM calls, with
' status, frequency, duty, pulse count, mode and start state per channel. Each user action opens a
' UART handle with an empty name, makes its calls and closes the handle again. Per-channel buttons
' and check boxes carry their channel number in Tag, which indexes parallel arrays of controls.
' Start state lives in pwmStartBit and is sent as one bit mask. bActivated keeps check box changes
' made in code from reaching the module. Every failed call shows the ErrHandling.GetLastError code
' by its ErrCode name and in hex.
Imports PACNET
Public Class Form1
    ''' <summary>
    ''' One handle shared by all methods; GetPWMConfig uses it without opening it, so it only works
    ''' while a caller holds it open.
    ''' </summary>
    Dim hPort As IntPtr
    ''' <summary>
    ''' Stays 7 until cboSlot changes it.
    ''' </summary>
    Dim slotIndex As Integer = 7
    ''' <summary>
    ''' One entry per channel, 0 or 1, as last set or read. Every start command sends all eight
    ''' entries, not only the channel that changed.
    ''' </summary>
    Private Shared pwmStartBit(7) As Byte
    ''' <summary>
    ''' False until the form's Activated event runs, so check box changes during loading send no
    ''' start command.
    ''' </summary>
    Private Shared bActivated As Boolean = False

    Private Sub btnSavePWM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePWM.Click
        ' The port is closed whether or not the save succeeds.
        hPort = UART.Open("")
        Dim bRet As Boolean = PWM.SavePWMConfig(hPort, slotIndex)

        If bRet = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError
            ' A code of 26, for example, is shown as its ErrCode name followed by "Error Code:
            ' 0x1A".
            MessageBox.Show(CType(ErrCode, ErrCode).ToString & vbLf & _
                "Error Code: 0x" & ErrCode.ToString("X"))
        End If
        UART.Close(hPort)
    End Sub





    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        ReadPWM_DIStatus()

    End Sub

    Private Sub ReadPWM_DIStatus()
        Dim lbDI() As Label = {lbDI0, lbDI1, lbDI2, lbDI3, lbDI4, lbDI5, lbDI6, lbDI7}
        Dim lbPWM() As Label = {pwm0, pwm1, pwm2, pwm3, pwm4, pwm5, pwm6, pwm7}
        Dim ckEnPWM() As CheckBox = {ckEnPWM0, ckEnPWM1, ckEnPWM2, ckEnPWM3, ckEnPWM4, ckEnPWM5, ckEnPWM6, ckEnPWM7}
        Dim EnableStatus(7) As Byte
        Dim PWMIOStatus(7) As Byte
        Dim bRet As Boolean = False

        hPort = UART.Open("")
        ' The port is closed before any result is shown, so a failure leaves no handle open.
        bRet = PWM.GetPWMDIOStatus(hPort, slotIndex, EnableStatus, PWMIOStatus)
        UART.Close(hPort)

        If bRet = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError
            MessageBox.Show(CType(ErrCode, ErrCode).ToString & vbLf & _
                "Error Code: 0x" & ErrCode.ToString("X"))
        Else
            For i As Integer = 0 To 7
                ' Only a value of exactly 1 counts as enabled; any other value shows OFF and
                ' clears the start bit.
                If EnableStatus(i) = 1 Then
                    lbPWM(i).Text = "ON"
                    lbPWM(i).BackColor = Color.Red
                    ' Clearing bActivated stops EnablePWM from writing to the module while the
                    ' check box is only being updated to match what was read back.
                    bActivated = False
                    ckEnPWM(i).Checked = True
                    ' Keeps pwmStartBit in step with the module, so the next mask sent by
                    ' EnablePWM doesn't turn other channels off or on.
                    pwmStartBit(i) = 1
                    bActivated = True
                Else
                    lbPWM(i).Text = "OFF"
                    lbPWM(i).BackColor = Color.Gray
                    bActivated = False
                    ckEnPWM(i).Checked = False
                    pwmStartBit(i) = 0
                    bActivated = True
                End If

                If PWMIOStatus(i) = 1 Then
                    lbDI(i).Text = "ON"
                    lbDI(i).BackColor = Color.Green
                Else
                    lbDI(i).Text = "OFF"
                    lbDI(i).BackColor = Color.Gray
                End If
            Next
        End If
    End Sub

    Private Sub ConfigPWMSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWM0.Click, btnPWM1.Click, btnPWM2.Click, btnPWM3.Click, btnPWM4.Click, btnPWM5.Click, btnPWM6.Click, btnPWM7.Click
        Dim txtHz() As TextBox = {txtHz0, txtHz1, txtHz2, txtHz3, txtHz4, txtHz5, txtHz6, txtHz7}
        Dim txtDuty() As TextBox = {txtDuty0, txtDuty1, txtDuty2, txtDuty3, txtDuty4, txtDuty5, txtDuty6, txtDuty7}
        Dim cboMode() As ComboBox = {cboMode0, cboMode1, cboMode2, cboMode3, cboMode4, cboMode5, cboMode6, cboMode7}
        Dim txtCnt() As TextBox = {txtCnt0, txtCnt1, txtCnt2, txtCnt3, txtCnt4, txtCnt5, txtCnt6, txtCnt7}
        Dim chIndex As Int16 = 0
        ' Tag must parse to 0 through 7; anything else throws here, before the port is opened and
        ' outside the Try.
        chIndex = Int16.Parse(CType(sender, Button).Tag.ToString)
        Dim bRet As Boolean = False

        hPort = UART.Open("")
        ' Empty or non-numeric text is reported when it is reached, and the port is still closed.
        Try
            bRet = PWM.SetPWMFrequency(hPort, slotIndex, chIndex, Convert.ToUInt32(txtHz(chIndex).Text))
            If bRet = False Then
                Dim ErrCode As UInteger = ErrHandling.GetLastError
                MessageBox.Show(CType(ErrCode, ErrCode).ToString & vbLf & _
                    "Error Code: 0x" & ErrCode.ToString("X"))
            Else
                ' Duty, pulse count and mode are only sent after the frequency succeeds. Each
                ' result replaces bRet, so only the readback shows what the module holds.
                bRet = PWM.SetPWMDuty(hPort, slotIndex, chIndex, Convert.ToSingle(txtDuty(chIndex).Text))
                bRet = PWM.SetPWMPulseCount(hPort, slotIndex, chIndex, Convert.ToInt32(txtCnt(chIndex).Text))
                ' The mode number is the combo's item position, so the order of items in cboMode
                ' must match the module's mode numbers; GetPWMConfig maps back the same way.
                bRet = PWM.SetPWMMode(hPort, slotIndex, chIndex, CShort(cboMode(chIndex).SelectedIndex))
                ' Read Back Configuration 
                GetPWMConfig(chIndex)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        UART.Close(hPort)
    End Sub

    ''' <summary>
    ''' Needs hPort already open; it neither opens nor closes the port.
    ''' </summary>
    Private Sub GetPWMConfig(ByVal chIndex As Short)
        Dim txtHz() As TextBox = {txtHz0, txtHz1, txtHz2, txtHz3, txtHz4, txtHz5, txtHz6, txtHz7}
        Dim txtDuty() As TextBox = {txtDuty0, txtDuty1, txtDuty2, txtDuty3, txtDuty4, txtDuty5, txtDuty6, txtDuty7}
        Dim cboMode() As ComboBox = {cboMode0, cboMode1, cboMode2, cboMode3, cboMode4, cboMode5, cboMode6, cboMode7}
        Dim txtCnt() As TextBox = {txtCnt0, txtCnt1, txtCnt2, txtCnt3, txtCnt4, txtCnt5, txtCnt6, txtCnt7}
        Dim freq As UInteger = 0
        Dim bRet As Boolean = False

        bRet = PWM.GetPWMFrequency(hPort, slotIndex, chIndex, freq)
        If bRet = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError
            MessageBox.Show(CType(ErrCode, ErrCode).ToString & vbLf & _
                "Error Code: 0x" & ErrCode.ToString("X"))
        Else
            txtHz(chIndex).Text = freq.ToString
            Dim duty As Single = 0.0 'get duty
            bRet = PWM.GetPWMDuty(hPort, slotIndex, chIndex, duty)
            ' Pads to two integer digits and one decimal, so 7.5 shows as "07.5" and 50 as "50.0".
            txtDuty(chIndex).Text = String.Format("{0:00.0}", duty)
            Dim pulseCount As Integer = 0 'get pulse count
            bRet = PWM.GetPWMPulseCount(hPort, slotIndex, chIndex, pulseCount)
            txtCnt(chIndex).Text = pulseCount.ToString
            Dim iMode As Integer = 0  'get mode
            bRet = PWM.GetPWMMode(hPort, slotIndex, chIndex, iMode)
            ' A mode number at or beyond the combo's item count would throw here.
            cboMode(chIndex).SelectedIndex = iMode
        End If
    End Sub

    Private Sub EnablePWM(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckEnPWM0.CheckStateChanged, ckEnPWM1.CheckStateChanged, ckEnPWM2.CheckStateChanged, ckEnPWM3.CheckStateChanged, ckEnPWM4.CheckStateChanged, ckEnPWM5.CheckStateChanged, ckEnPWM6.CheckStateChanged, ckEnPWM7.CheckStateChanged
        ' Skipped while ReadPWM_DIStatus sets check boxes or before the form is first activated.
        If bActivated = True Then
            Dim chIndex As Int16 = Int16.Parse(CType(sender, CheckBox).Tag.ToString)
            Dim bRet As Boolean = False
            Dim chk As CheckBox = CType(sender, CheckBox)
            Dim pwm_start As Int16 = 0
            If chk.Checked = True Then
                pwmStartBit(chIndex) = 1
            Else
                pwmStartBit(chIndex) = 0
            End If
            For i As Int32 = 0 To 7
                ' Bit i is channel i; channels 0 and 3 on give 1 + 8 = 9, and all eight give 255.
                pwm_start += pwmStartBit(i) << i
            Next

            hPort = UART.Open("")
            ' Sends the whole mask for all eight channels, not just the channel that changed.
            bRet = PWM.SetPWMStart(hPort, slotIndex, pwm_start)

            If bRet = False Then
                Dim ErrCode As UInteger = ErrHandling.GetLastError
                MessageBox.Show(CType(ErrCode, ErrCode).ToString & vbLf & _
                    "Error Code: 0x" & ErrCode.ToString("X"))

            End If
            UART.Close(hPort)
        End If
    End Sub



    Private Sub cboSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlot.SelectedIndexChanged
        ' Item position 0 maps to slot 1, item 1 to slot 2, and so on.
        slotIndex = cboSlot.SelectedIndex + 1
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs each time the form is activated and only ever sets the flag to True.
        bActivated = True
    End Sub
End Class
