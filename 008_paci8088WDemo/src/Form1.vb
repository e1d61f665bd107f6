Imports pac8088WNet.pac8088W

Public Class Form1

    ''' <summary>
    ''' Entry n reads "Slot n", so cboSlotIndex.SelectedIndex is used directly as the slot number.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        slotStr(0) = "Slot 0"
        slotStr(1) = "Slot 1"
        slotStr(2) = "Slot 2"
        slotStr(3) = "Slot 3"
        slotStr(4) = "Slot 4"
        slotStr(5) = "Slot 5"
        slotStr(6) = "Slot 6"
        slotStr(7) = "Slot 7"
        cboSlotIndex.Items.AddRange(slotStr)
    End Sub

    Dim slotStr(7) As String
    ''' <summary>
    ''' -1 marks a slot where Init failed. Only timer1_Tick checks for it; every other handler
    ''' passes it straight to the library.
    ''' </summary>
    Dim slotIndex As Integer

    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick
        Dim di As UInt16 = 0
        Dim diArray(7) As Short

        Dim lbDI(7) As Label
        lbDI(0) = lbDI0
        lbDI(1) = lbDI1
        lbDI(2) = lbDI2
        lbDI(3) = lbDI3
        lbDI(4) = lbDI4
        lbDI(5) = lbDI5
        lbDI(6) = lbDI6
        lbDI(7) = lbDI7

        Dim pwm(7) As Label
        pwm(0) = pwm0
        pwm(1) = pwm1
        pwm(2) = pwm2
        pwm(3) = pwm3
        pwm(4) = pwm4
        pwm(5) = pwm5
        pwm(6) = pwm6
        pwm(7) = pwm7

        di = 0
        Dim pwmActive As Integer = 0

        Dim pwmState(7) As Integer

        Dim i As Integer = 0

        ' slotIndex starts at 0 until a slot is chosen. Only a failed Init sets -1, so before any
        ' selection this polls slot 0.
        If (slotIndex = -1) Then
            '   cannot found 8088W, you should change the slot index or insert your 8088W again and reboot pc
            Exit Sub
        End If
        '   read DI
        GetDI(slotIndex, di, diArray)
        '   read Pulse active state
        GetPWMActiveState(slotIndex, pwmActive, pwmState)

        i = 0
        '   PWM active state, 0: stop, 1, running
        For i = 0 To 7
            ' Any value other than 1 is shown as OFF.
            If pwmState(i) = 1 Then
                pwm(i).Text = "ON"
            Else
                pwm(i).Text = "OFF"
            End If
            If diArray(i) = 1 Then
                lbDI(i).Text = "ON"
            Else
                lbDI(i).Text = "OFF"
            End If
        Next
    End Sub

    Private Sub cboSlotIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlotIndex.SelectedIndexChanged

        '   Init() 
        '   You must call Init(slot_index) before call any function of this libaray.
        If (Init(cboSlotIndex.SelectedIndex) = 0) Then
            ' slotIndex changes only after Init succeeds, so later calls never target an
            ' uninitialised slot through this path.
            slotIndex = cboSlotIndex.SelectedIndex

            '   LibVersion()
            '   Show Library version number
            txtLibVer.Text = String.Format("{0:X4}", LibVersion())

            '   LibDate()
            '   Show Library release date 
            txtLibDate.Text = LibDate()

            '   FirmwareVersion()
            '   Show firmware version
            txtFirmware.Text = String.Format("{0:X4}", FirmwareVersion(slotIndex))
        Else
            ' no 8088W card in slot_index 
            slotIndex = -1

            '   LibVersion()
            '   Show Library version number
            txtLibVer.Text = "-1"

            '   LibDate()
            '   Show Library release date 
            txtLibDate.Text = "none"

            '   FirmwareVersion()
            '   Show firmware version
            txtFirmware.Text = "-1"

        End If

    End Sub

    Private Sub Start_PWM(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart0.Click, btnStart1.Click, btnStart2.Click, btnStart3.Click, btnStart4.Click, btnStart5.Click, btnStart6.Click, btnStart7.Click
        ' Each Start button's Tag holds its channel, 0 to 7. Short.Parse throws if a Tag is
        ' missing or not numeric.
        Dim PWM_Ch As Short = Short.Parse(DirectCast(sender, Button).Tag.ToString())

        '   PWM_Start()
        '   Start pulse output
        PWM_Start(slotIndex, PWM_Ch)

    End Sub

    Private Sub Set_BurstCnt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCnt_0.Click, btnSetCnt_1.Click, btnSetCnt_2.Click, btnSetCnt_3.Click, _
                btnSetCnt_4.Click, btnSetCnt_5.Click, btnSetCnt_6.Click, btnSetCnt_7.Click
        Dim cntBox(7) As TextBox
        cntBox(0) = txtCnt0
        cntBox(1) = txtCnt1
        cntBox(2) = txtCnt2
        cntBox(3) = txtCnt3
        cntBox(4) = txtCnt4
        cntBox(5) = txtCnt5
        cntBox(6) = txtCnt6
        cntBox(7) = txtCnt7
        Dim index As Short
        Dim count As UInt16

        ' The Tag picks both the channel and the matching txtCnt box.
        index = Short.Parse(DirectCast(sender, Button).Tag.ToString())
        ' Non-numeric text, or a count below 0 or above 65535, is reported and nothing is sent.
        Try
            count = Convert.ToUInt16(cntBox(index).Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        '   set count 
        SetBurstCount(slotIndex, index, count)
    End Sub

    Private Sub Stop_PWM(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop0.Click, btnStop1.Click, btnStop2.Click, btnStop3.Click, btnStop4.Click, btnStop5.Click, btnStop6.Click, btnStop7.Click
        Dim PWM_Ch As Short = Short.Parse(DirectCast(sender, Button).Tag.ToString())

        '   PWM_Stop()
        '   Stop pulse out
        PWM_Stop(slotIndex, PWM_Ch)
    End Sub

    Private Sub Set_TriggerState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTrigState0.SelectedIndexChanged, cboTrigState1.SelectedIndexChanged, cboTrigState2.SelectedIndexChanged, cboTrigState3.SelectedIndexChanged, _
            cboTrigState4.SelectedIndexChanged, cboTrigState5.SelectedIndexChanged, cboTrigState6.SelectedIndexChanged, cboTrigState7.SelectedIndexChanged
        Dim cboTrig(7) As ComboBox
        cboTrig(0) = cboTrigState0
        cboTrig(1) = cboTrigState1
        cboTrig(2) = cboTrigState2
        cboTrig(3) = cboTrigState3
        cboTrig(4) = cboTrigState4
        cboTrig(5) = cboTrigState5
        cboTrig(6) = cboTrigState6
        cboTrig(7) = cboTrigState7
        Dim index As Short
        Dim state As Integer
        Dim readback As Integer

        index = Short.Parse(DirectCast(sender, ComboBox).Tag.ToString())
        ' The item order in the designer (Disable, Start, Stop) must stay 0, 1, 2, because
        ' SelectedIndex is passed to the card as the trigger state.
        state = cboTrig(index).SelectedIndex
        '   set Hardware trigger state 0: disable, 1: Start PWM, 2: Stop PWM
        SetHardwareTrigChannel(slotIndex, index, state)

        readback = 0
        GetHardwareTrigChannel(slotIndex, index, readback)
        ' Assigning an index different from the current one raises this handler again, which
        ' writes the readback value to the card. An equal index raises no event.
        cboTrig(index).SelectedIndex = readback

    End Sub

    Private Sub Set_PulseMode(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMode0.SelectedIndexChanged, cboMode1.SelectedIndexChanged, cboMode2.SelectedIndexChanged, cboMode3.SelectedIndexChanged, _
            cboMode4.SelectedIndexChanged, cboMode5.SelectedIndexChanged, cboMode6.SelectedIndexChanged, cboMode7.SelectedIndexChanged
        Dim cboMode(7) As ComboBox
        cboMode(0) = cboMode0
        cboMode(1) = cboMode1
        cboMode(2) = cboMode2
        cboMode(3) = cboMode3
        cboMode(4) = cboMode4
        cboMode(5) = cboMode5
        cboMode(6) = cboMode6
        cboMode(7) = cboMode7
        Dim index As Short
        Dim mode As Byte

        index = Short.Parse(DirectCast(sender, ComboBox).Tag.ToString())
        ' Item order gives 0 for Burst Count and 1 for Continuous. CByte throws OverflowException
        ' if SelectedIndex is -1.
        mode = CByte(cboMode(index).SelectedIndex)
        '   set Pulse count mode 0: BurstCount mode, 1: Continuous mode
        SetPWMCountMode(slotIndex, index, mode)
    End Sub

    ''' <summary>
    ''' button1 to button8 carry Tags 0 to 7, one lower than their names.
    ''' </summary>
    Private Sub Set_DutyHz(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click, button2.Click, button3.Click, button4.Click, _
            button5.Click, button6.Click, button7.Click, button8.Click
        Dim HzBox(7) As TextBox
        HzBox(0) = txtHz0
        HzBox(1) = txtHz1
        HzBox(2) = txtHz2
        HzBox(3) = txtHz3
        HzBox(4) = txtHz4
        HzBox(5) = txtHz5
        HzBox(6) = txtHz6
        HzBox(7) = txtHz7

        Dim DutyBox(7) As TextBox
        DutyBox(0) = txtDuty0
        DutyBox(1) = txtDuty1
        DutyBox(2) = txtDuty2
        DutyBox(3) = txtDuty3
        DutyBox(4) = txtDuty4
        DutyBox(5) = txtDuty5
        DutyBox(6) = txtDuty6
        DutyBox(7) = txtDuty7

        Dim Hz As UInt32
        Dim Duty As UInt16
        Dim index As Short
        Dim realHz As UInt32 = 0
        Dim realDuty As UInt16 = 0

        index = Short.Parse(DirectCast(sender, Button).Tag.ToString())
        ' CUInt and CUShort round a read-back such as "1000.5" to a whole number. Text that is not
        ' a number, or a duty above 65535 or below 0, is reported and nothing is set.
        Try
            Hz = CUInt(HzBox(index).Text)
            Duty = CUShort(DutyBox(index).Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        '   Set pulse out Hz and Duty 
        SetPWMDuty(slotIndex, index, Hz, Duty)

        '   Read back values that because the resolution of PWM has limited. 
        GetRealPWMDuty_Deci(slotIndex, index, realHz, realDuty)
        ' GetRealPWMDuty_Deci returns tenths. VB's "/" on integers gives a Double, so a readback
        ' of 10005 shows as 1000.5 and 505 shows as 50.5.
        HzBox(index).Text = (realHz / 10).ToString()
        DutyBox(index).Text = (realDuty / 10).ToString()
    End Sub

    Private Sub Enable_SyncChannel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckSync0.Click, ckSync1.Click, ckSync2.Click, ckSync3.Click, _
            ckSync4.Click, ckSync5.Click, ckSync6.Click, ckSync7.Click
        Dim index As Short
        Dim ckSync As CheckBox

        index = Short.Parse(DirectCast(sender, CheckBox).Tag.ToString())

        '   if you enable the Sync channel means, this channel will be the same as first enabled channel
        ckSync = DirectCast(sender, CheckBox)
        ' Checked sends 1 to SetSyncChannel and unchecked sends 0. Sync_Start and Sync_Stop then
        ' act on the channels marked this way.
        If (ckSync.Checked = True) Then
            '   enable sync channel
            SetSyncChannel(slotIndex, index, 1)
        Else
            '   disable sync channel
            SetSyncChannel(slotIndex, index, 0)
        End If

    End Sub

    Private Sub btnSyncStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyncStart.Click
        '   start all pulse out in sync
        Sync_Start(slotIndex)
    End Sub

    Private Sub btnSyncStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyncStop.Click
        '   stop all pulse out in sync
        Sync_Stop(slotIndex)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

End Class
