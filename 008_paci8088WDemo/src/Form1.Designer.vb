<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pwm1 = New System.Windows.Forms.Label
        Me.pwm7 = New System.Windows.Forms.Label
        Me.pwm6 = New System.Windows.Forms.Label
        Me.pwm5 = New System.Windows.Forms.Label
        Me.pwm4 = New System.Windows.Forms.Label
        Me.pwm3 = New System.Windows.Forms.Label
        Me.pwm2 = New System.Windows.Forms.Label
        Me.pwm0 = New System.Windows.Forms.Label
        Me.label20 = New System.Windows.Forms.Label
        Me.btnStop7 = New System.Windows.Forms.Button
        Me.btnStop6 = New System.Windows.Forms.Button
        Me.btnStop5 = New System.Windows.Forms.Button
        Me.btnStop4 = New System.Windows.Forms.Button
        Me.btnStop3 = New System.Windows.Forms.Button
        Me.btnStop2 = New System.Windows.Forms.Button
        Me.btnStop1 = New System.Windows.Forms.Button
        Me.btnStop0 = New System.Windows.Forms.Button
        Me.btnStart7 = New System.Windows.Forms.Button
        Me.btnStart6 = New System.Windows.Forms.Button
        Me.btnStart5 = New System.Windows.Forms.Button
        Me.btnStart4 = New System.Windows.Forms.Button
        Me.btnStart3 = New System.Windows.Forms.Button
        Me.btnStart2 = New System.Windows.Forms.Button
        Me.btnStart1 = New System.Windows.Forms.Button
        Me.btnStart0 = New System.Windows.Forms.Button
        Me.btnSetCnt_7 = New System.Windows.Forms.Button
        Me.btnSetCnt_6 = New System.Windows.Forms.Button
        Me.btnSetCnt_5 = New System.Windows.Forms.Button
        Me.btnSetCnt_4 = New System.Windows.Forms.Button
        Me.btnSetCnt_3 = New System.Windows.Forms.Button
        Me.btnSetCnt_2 = New System.Windows.Forms.Button
        Me.btnSetCnt_1 = New System.Windows.Forms.Button
        Me.btnSetCnt_0 = New System.Windows.Forms.Button
        Me.txtCnt7 = New System.Windows.Forms.TextBox
        Me.txtCnt6 = New System.Windows.Forms.TextBox
        Me.txtCnt5 = New System.Windows.Forms.TextBox
        Me.txtCnt4 = New System.Windows.Forms.TextBox
        Me.txtCnt3 = New System.Windows.Forms.TextBox
        Me.txtCnt2 = New System.Windows.Forms.TextBox
        Me.txtCnt1 = New System.Windows.Forms.TextBox
        Me.txtCnt0 = New System.Windows.Forms.TextBox
        Me.label19 = New System.Windows.Forms.Label
        Me.button8 = New System.Windows.Forms.Button
        Me.button7 = New System.Windows.Forms.Button
        Me.button6 = New System.Windows.Forms.Button
        Me.button5 = New System.Windows.Forms.Button
        Me.timer1 = New System.Windows.Forms.Timer
        Me.button4 = New System.Windows.Forms.Button
        Me.button3 = New System.Windows.Forms.Button
        Me.button2 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.cboTrigState7 = New System.Windows.Forms.ComboBox
        Me.cboTrigState6 = New System.Windows.Forms.ComboBox
        Me.cboTrigState5 = New System.Windows.Forms.ComboBox
        Me.cboTrigState4 = New System.Windows.Forms.ComboBox
        Me.cboTrigState3 = New System.Windows.Forms.ComboBox
        Me.cboTrigState2 = New System.Windows.Forms.ComboBox
        Me.cboTrigState1 = New System.Windows.Forms.ComboBox
        Me.cboTrigState0 = New System.Windows.Forms.ComboBox
        Me.btnSyncStop = New System.Windows.Forms.Button
        Me.ckSync7 = New System.Windows.Forms.CheckBox
        Me.ckSync6 = New System.Windows.Forms.CheckBox
        Me.ckSync5 = New System.Windows.Forms.CheckBox
        Me.ckSync4 = New System.Windows.Forms.CheckBox
        Me.ckSync3 = New System.Windows.Forms.CheckBox
        Me.ckSync2 = New System.Windows.Forms.CheckBox
        Me.ckSync1 = New System.Windows.Forms.CheckBox
        Me.label27 = New System.Windows.Forms.Label
        Me.ckSync0 = New System.Windows.Forms.CheckBox
        Me.lbDI1 = New System.Windows.Forms.Label
        Me.lbDI7 = New System.Windows.Forms.Label
        Me.lbDI6 = New System.Windows.Forms.Label
        Me.lbDI5 = New System.Windows.Forms.Label
        Me.lbDI4 = New System.Windows.Forms.Label
        Me.lbDI3 = New System.Windows.Forms.Label
        Me.lbDI2 = New System.Windows.Forms.Label
        Me.lbDI0 = New System.Windows.Forms.Label
        Me.label18 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.cboMode7 = New System.Windows.Forms.ComboBox
        Me.cboMode6 = New System.Windows.Forms.ComboBox
        Me.cboMode5 = New System.Windows.Forms.ComboBox
        Me.cboMode4 = New System.Windows.Forms.ComboBox
        Me.cboMode3 = New System.Windows.Forms.ComboBox
        Me.cboMode2 = New System.Windows.Forms.ComboBox
        Me.cboMode1 = New System.Windows.Forms.ComboBox
        Me.btnSyncStart = New System.Windows.Forms.Button
        Me.label7 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.txtDuty7 = New System.Windows.Forms.TextBox
        Me.txtDuty6 = New System.Windows.Forms.TextBox
        Me.txtDuty5 = New System.Windows.Forms.TextBox
        Me.txtDuty4 = New System.Windows.Forms.TextBox
        Me.txtDuty3 = New System.Windows.Forms.TextBox
        Me.txtDuty2 = New System.Windows.Forms.TextBox
        Me.txtDuty1 = New System.Windows.Forms.TextBox
        Me.txtDuty0 = New System.Windows.Forms.TextBox
        Me.txtFirmware = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.txtLibDate = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.txtLibVer = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.cboMode0 = New System.Windows.Forms.ComboBox
        Me.cboSlotIndex = New System.Windows.Forms.ComboBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.txtHz7 = New System.Windows.Forms.TextBox
        Me.label17 = New System.Windows.Forms.Label
        Me.txtHz6 = New System.Windows.Forms.TextBox
        Me.label16 = New System.Windows.Forms.Label
        Me.txtHz5 = New System.Windows.Forms.TextBox
        Me.label15 = New System.Windows.Forms.Label
        Me.txtHz4 = New System.Windows.Forms.TextBox
        Me.label14 = New System.Windows.Forms.Label
        Me.txtHz3 = New System.Windows.Forms.TextBox
        Me.label13 = New System.Windows.Forms.Label
        Me.txtHz2 = New System.Windows.Forms.TextBox
        Me.label12 = New System.Windows.Forms.Label
        Me.txtHz1 = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.txtHz0 = New System.Windows.Forms.TextBox
        Me.label10 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pwm1
        '
        Me.pwm1.Location = New System.Drawing.Point(706, 95)
        Me.pwm1.Name = "pwm1"
        Me.pwm1.Size = New System.Drawing.Size(30, 15)
        Me.pwm1.Tag = "1"
        Me.pwm1.Text = "OFF"
        '
        'pwm7
        '
        Me.pwm7.Location = New System.Drawing.Point(706, 270)
        Me.pwm7.Name = "pwm7"
        Me.pwm7.Size = New System.Drawing.Size(30, 15)
        Me.pwm7.Tag = "7"
        Me.pwm7.Text = "OFF"
        '
        'pwm6
        '
        Me.pwm6.Location = New System.Drawing.Point(706, 238)
        Me.pwm6.Name = "pwm6"
        Me.pwm6.Size = New System.Drawing.Size(30, 15)
        Me.pwm6.Tag = "6"
        Me.pwm6.Text = "OFF"
        '
        'pwm5
        '
        Me.pwm5.Location = New System.Drawing.Point(706, 212)
        Me.pwm5.Name = "pwm5"
        Me.pwm5.Size = New System.Drawing.Size(30, 15)
        Me.pwm5.Tag = "5"
        Me.pwm5.Text = "OFF"
        '
        'pwm4
        '
        Me.pwm4.Location = New System.Drawing.Point(706, 184)
        Me.pwm4.Name = "pwm4"
        Me.pwm4.Size = New System.Drawing.Size(30, 15)
        Me.pwm4.Tag = "4"
        Me.pwm4.Text = "OFF"
        '
        'pwm3
        '
        Me.pwm3.Location = New System.Drawing.Point(706, 154)
        Me.pwm3.Name = "pwm3"
        Me.pwm3.Size = New System.Drawing.Size(30, 15)
        Me.pwm3.Tag = "3"
        Me.pwm3.Text = "OFF"
        '
        'pwm2
        '
        Me.pwm2.Location = New System.Drawing.Point(706, 125)
        Me.pwm2.Name = "pwm2"
        Me.pwm2.Size = New System.Drawing.Size(30, 15)
        Me.pwm2.Tag = "2"
        Me.pwm2.Text = "OFF"
        '
        'pwm0
        '
        Me.pwm0.Location = New System.Drawing.Point(706, 66)
        Me.pwm0.Name = "pwm0"
        Me.pwm0.Size = New System.Drawing.Size(30, 15)
        Me.pwm0.Tag = "0"
        Me.pwm0.Text = "OFF"
        '
        'label20
        '
        Me.label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label20.Location = New System.Drawing.Point(692, 40)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(64, 18)
        Me.label20.Text = "PWM Status"
        '
        'btnStop7
        '
        Me.btnStop7.Location = New System.Drawing.Point(492, 266)
        Me.btnStop7.Name = "btnStop7"
        Me.btnStop7.Size = New System.Drawing.Size(43, 19)
        Me.btnStop7.TabIndex = 422
        Me.btnStop7.Tag = "7"
        Me.btnStop7.Text = "Stop"
        '
        'btnStop6
        '
        Me.btnStop6.Location = New System.Drawing.Point(492, 237)
        Me.btnStop6.Name = "btnStop6"
        Me.btnStop6.Size = New System.Drawing.Size(43, 19)
        Me.btnStop6.TabIndex = 421
        Me.btnStop6.Tag = "6"
        Me.btnStop6.Text = "Stop"
        '
        'btnStop5
        '
        Me.btnStop5.Location = New System.Drawing.Point(492, 208)
        Me.btnStop5.Name = "btnStop5"
        Me.btnStop5.Size = New System.Drawing.Size(43, 19)
        Me.btnStop5.TabIndex = 420
        Me.btnStop5.Tag = "5"
        Me.btnStop5.Text = "Stop"
        '
        'btnStop4
        '
        Me.btnStop4.Location = New System.Drawing.Point(491, 178)
        Me.btnStop4.Name = "btnStop4"
        Me.btnStop4.Size = New System.Drawing.Size(43, 19)
        Me.btnStop4.TabIndex = 419
        Me.btnStop4.Tag = "4"
        Me.btnStop4.Text = "Stop"
        '
        'btnStop3
        '
        Me.btnStop3.Location = New System.Drawing.Point(492, 149)
        Me.btnStop3.Name = "btnStop3"
        Me.btnStop3.Size = New System.Drawing.Size(43, 19)
        Me.btnStop3.TabIndex = 418
        Me.btnStop3.Tag = "3"
        Me.btnStop3.Text = "Stop"
        '
        'btnStop2
        '
        Me.btnStop2.Location = New System.Drawing.Point(491, 120)
        Me.btnStop2.Name = "btnStop2"
        Me.btnStop2.Size = New System.Drawing.Size(43, 19)
        Me.btnStop2.TabIndex = 417
        Me.btnStop2.Tag = "2"
        Me.btnStop2.Text = "Stop"
        '
        'btnStop1
        '
        Me.btnStop1.Location = New System.Drawing.Point(492, 93)
        Me.btnStop1.Name = "btnStop1"
        Me.btnStop1.Size = New System.Drawing.Size(43, 19)
        Me.btnStop1.TabIndex = 416
        Me.btnStop1.Tag = "1"
        Me.btnStop1.Text = "Stop"
        '
        'btnStop0
        '
        Me.btnStop0.Location = New System.Drawing.Point(491, 63)
        Me.btnStop0.Name = "btnStop0"
        Me.btnStop0.Size = New System.Drawing.Size(43, 19)
        Me.btnStop0.TabIndex = 415
        Me.btnStop0.Tag = "0"
        Me.btnStop0.Text = "Stop"
        '
        'btnStart7
        '
        Me.btnStart7.Location = New System.Drawing.Point(443, 265)
        Me.btnStart7.Name = "btnStart7"
        Me.btnStart7.Size = New System.Drawing.Size(43, 19)
        Me.btnStart7.TabIndex = 414
        Me.btnStart7.Tag = "7"
        Me.btnStart7.Text = "Start"
        '
        'btnStart6
        '
        Me.btnStart6.Location = New System.Drawing.Point(443, 236)
        Me.btnStart6.Name = "btnStart6"
        Me.btnStart6.Size = New System.Drawing.Size(43, 19)
        Me.btnStart6.TabIndex = 413
        Me.btnStart6.Tag = "6"
        Me.btnStart6.Text = "Start"
        '
        'btnStart5
        '
        Me.btnStart5.Location = New System.Drawing.Point(443, 207)
        Me.btnStart5.Name = "btnStart5"
        Me.btnStart5.Size = New System.Drawing.Size(43, 19)
        Me.btnStart5.TabIndex = 412
        Me.btnStart5.Tag = "5"
        Me.btnStart5.Text = "Start"
        '
        'btnStart4
        '
        Me.btnStart4.Location = New System.Drawing.Point(442, 177)
        Me.btnStart4.Name = "btnStart4"
        Me.btnStart4.Size = New System.Drawing.Size(43, 19)
        Me.btnStart4.TabIndex = 411
        Me.btnStart4.Tag = "4"
        Me.btnStart4.Text = "Start"
        '
        'btnStart3
        '
        Me.btnStart3.Location = New System.Drawing.Point(443, 148)
        Me.btnStart3.Name = "btnStart3"
        Me.btnStart3.Size = New System.Drawing.Size(43, 19)
        Me.btnStart3.TabIndex = 410
        Me.btnStart3.Tag = "3"
        Me.btnStart3.Text = "Start"
        '
        'btnStart2
        '
        Me.btnStart2.Location = New System.Drawing.Point(442, 119)
        Me.btnStart2.Name = "btnStart2"
        Me.btnStart2.Size = New System.Drawing.Size(43, 19)
        Me.btnStart2.TabIndex = 409
        Me.btnStart2.Tag = "2"
        Me.btnStart2.Text = "Start"
        '
        'btnStart1
        '
        Me.btnStart1.Location = New System.Drawing.Point(443, 92)
        Me.btnStart1.Name = "btnStart1"
        Me.btnStart1.Size = New System.Drawing.Size(43, 19)
        Me.btnStart1.TabIndex = 408
        Me.btnStart1.Tag = "1"
        Me.btnStart1.Text = "Start"
        '
        'btnStart0
        '
        Me.btnStart0.Location = New System.Drawing.Point(442, 62)
        Me.btnStart0.Name = "btnStart0"
        Me.btnStart0.Size = New System.Drawing.Size(43, 19)
        Me.btnStart0.TabIndex = 407
        Me.btnStart0.Tag = "0"
        Me.btnStart0.Text = "Start"
        '
        'btnSetCnt_7
        '
        Me.btnSetCnt_7.Location = New System.Drawing.Point(364, 264)
        Me.btnSetCnt_7.Name = "btnSetCnt_7"
        Me.btnSetCnt_7.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_7.TabIndex = 406
        Me.btnSetCnt_7.Tag = "7"
        Me.btnSetCnt_7.Text = "Set Count"
        '
        'btnSetCnt_6
        '
        Me.btnSetCnt_6.Location = New System.Drawing.Point(364, 235)
        Me.btnSetCnt_6.Name = "btnSetCnt_6"
        Me.btnSetCnt_6.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_6.TabIndex = 405
        Me.btnSetCnt_6.Tag = "6"
        Me.btnSetCnt_6.Text = "Set Count"
        '
        'btnSetCnt_5
        '
        Me.btnSetCnt_5.Location = New System.Drawing.Point(364, 206)
        Me.btnSetCnt_5.Name = "btnSetCnt_5"
        Me.btnSetCnt_5.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_5.TabIndex = 404
        Me.btnSetCnt_5.Tag = "5"
        Me.btnSetCnt_5.Text = "Set Count"
        '
        'btnSetCnt_4
        '
        Me.btnSetCnt_4.Location = New System.Drawing.Point(363, 176)
        Me.btnSetCnt_4.Name = "btnSetCnt_4"
        Me.btnSetCnt_4.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_4.TabIndex = 403
        Me.btnSetCnt_4.Tag = "4"
        Me.btnSetCnt_4.Text = "Set Count"
        '
        'btnSetCnt_3
        '
        Me.btnSetCnt_3.Location = New System.Drawing.Point(364, 147)
        Me.btnSetCnt_3.Name = "btnSetCnt_3"
        Me.btnSetCnt_3.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_3.TabIndex = 402
        Me.btnSetCnt_3.Tag = "3"
        Me.btnSetCnt_3.Text = "Set Count"
        '
        'btnSetCnt_2
        '
        Me.btnSetCnt_2.Location = New System.Drawing.Point(363, 118)
        Me.btnSetCnt_2.Name = "btnSetCnt_2"
        Me.btnSetCnt_2.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_2.TabIndex = 401
        Me.btnSetCnt_2.Tag = "2"
        Me.btnSetCnt_2.Text = "Set Count"
        '
        'btnSetCnt_1
        '
        Me.btnSetCnt_1.Location = New System.Drawing.Point(364, 91)
        Me.btnSetCnt_1.Name = "btnSetCnt_1"
        Me.btnSetCnt_1.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_1.TabIndex = 400
        Me.btnSetCnt_1.Tag = "1"
        Me.btnSetCnt_1.Text = "Set Count"
        '
        'btnSetCnt_0
        '
        Me.btnSetCnt_0.Location = New System.Drawing.Point(363, 61)
        Me.btnSetCnt_0.Name = "btnSetCnt_0"
        Me.btnSetCnt_0.Size = New System.Drawing.Size(73, 19)
        Me.btnSetCnt_0.TabIndex = 399
        Me.btnSetCnt_0.Tag = "0"
        Me.btnSetCnt_0.Text = "Set Count"
        '
        'txtCnt7
        '
        Me.txtCnt7.Location = New System.Drawing.Point(315, 262)
        Me.txtCnt7.Name = "txtCnt7"
        Me.txtCnt7.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt7.TabIndex = 398
        Me.txtCnt7.Tag = "7"
        Me.txtCnt7.Text = "10000"
        '
        'txtCnt6
        '
        Me.txtCnt6.Location = New System.Drawing.Point(315, 232)
        Me.txtCnt6.Name = "txtCnt6"
        Me.txtCnt6.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt6.TabIndex = 397
        Me.txtCnt6.Tag = "6"
        Me.txtCnt6.Text = "10000"
        '
        'txtCnt5
        '
        Me.txtCnt5.Location = New System.Drawing.Point(315, 203)
        Me.txtCnt5.Name = "txtCnt5"
        Me.txtCnt5.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt5.TabIndex = 396
        Me.txtCnt5.Tag = "5"
        Me.txtCnt5.Text = "10000"
        '
        'txtCnt4
        '
        Me.txtCnt4.Location = New System.Drawing.Point(315, 174)
        Me.txtCnt4.Name = "txtCnt4"
        Me.txtCnt4.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt4.TabIndex = 395
        Me.txtCnt4.Tag = "4"
        Me.txtCnt4.Text = "10000"
        '
        'txtCnt3
        '
        Me.txtCnt3.Location = New System.Drawing.Point(315, 144)
        Me.txtCnt3.Name = "txtCnt3"
        Me.txtCnt3.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt3.TabIndex = 394
        Me.txtCnt3.Tag = "3"
        Me.txtCnt3.Text = "10000"
        '
        'txtCnt2
        '
        Me.txtCnt2.Location = New System.Drawing.Point(315, 115)
        Me.txtCnt2.Name = "txtCnt2"
        Me.txtCnt2.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt2.TabIndex = 393
        Me.txtCnt2.Tag = "2"
        Me.txtCnt2.Text = "10000"
        '
        'txtCnt1
        '
        Me.txtCnt1.Location = New System.Drawing.Point(315, 86)
        Me.txtCnt1.Name = "txtCnt1"
        Me.txtCnt1.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt1.TabIndex = 392
        Me.txtCnt1.Tag = "1"
        Me.txtCnt1.Text = "10000"
        '
        'txtCnt0
        '
        Me.txtCnt0.Location = New System.Drawing.Point(315, 59)
        Me.txtCnt0.Name = "txtCnt0"
        Me.txtCnt0.Size = New System.Drawing.Size(44, 23)
        Me.txtCnt0.TabIndex = 391
        Me.txtCnt0.Tag = "0"
        Me.txtCnt0.Text = "10000"
        '
        'label19
        '
        Me.label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label19.Location = New System.Drawing.Point(315, 41)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(65, 23)
        Me.label19.Text = "Burst Count"
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(142, 262)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(77, 19)
        Me.button8.TabIndex = 390
        Me.button8.Tag = "7"
        Me.button8.Text = "SetHzDuty"
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(143, 238)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(76, 19)
        Me.button7.TabIndex = 389
        Me.button7.Tag = "6"
        Me.button7.Text = "SetHzDuty"
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(143, 209)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(76, 19)
        Me.button6.TabIndex = 388
        Me.button6.Tag = "5"
        Me.button6.Text = "SetHzDuty"
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(142, 179)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(77, 19)
        Me.button5.TabIndex = 387
        Me.button5.Tag = "4"
        Me.button5.Text = "SetHzDuty"
        '
        'timer1
        '
        Me.timer1.Enabled = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(143, 150)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(76, 19)
        Me.button4.TabIndex = 386
        Me.button4.Tag = "3"
        Me.button4.Text = "SetHzDuty"
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(142, 121)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(77, 19)
        Me.button3.TabIndex = 385
        Me.button3.Tag = "2"
        Me.button3.Text = "SetHzDuty"
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(143, 94)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(76, 19)
        Me.button2.TabIndex = 384
        Me.button2.Tag = "1"
        Me.button2.Text = "SetHzDuty"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(142, 64)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(77, 19)
        Me.button1.TabIndex = 383
        Me.button1.Tag = "0"
        Me.button1.Text = "SetHzDuty"
        '
        'cboTrigState7
        '
        Me.cboTrigState7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState7.Items.Add("Disable Trigger")
        Me.cboTrigState7.Items.Add("Trigger Start")
        Me.cboTrigState7.Items.Add("Trigger Stop")
        Me.cboTrigState7.Location = New System.Drawing.Point(541, 265)
        Me.cboTrigState7.Name = "cboTrigState7"
        Me.cboTrigState7.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState7.TabIndex = 382
        Me.cboTrigState7.Tag = "7"
        '
        'cboTrigState6
        '
        Me.cboTrigState6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState6.Items.Add("Disable Trigger")
        Me.cboTrigState6.Items.Add("Trigger Start")
        Me.cboTrigState6.Items.Add("Trigger Stop")
        Me.cboTrigState6.Location = New System.Drawing.Point(541, 236)
        Me.cboTrigState6.Name = "cboTrigState6"
        Me.cboTrigState6.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState6.TabIndex = 381
        Me.cboTrigState6.Tag = "6"
        '
        'cboTrigState5
        '
        Me.cboTrigState5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState5.Items.Add("Disable Trigger")
        Me.cboTrigState5.Items.Add("Trigger Start")
        Me.cboTrigState5.Items.Add("Trigger Stop")
        Me.cboTrigState5.Location = New System.Drawing.Point(541, 207)
        Me.cboTrigState5.Name = "cboTrigState5"
        Me.cboTrigState5.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState5.TabIndex = 380
        Me.cboTrigState5.Tag = "5"
        '
        'cboTrigState4
        '
        Me.cboTrigState4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState4.Items.Add("Disable Trigger")
        Me.cboTrigState4.Items.Add("Trigger Start")
        Me.cboTrigState4.Items.Add("Trigger Stop")
        Me.cboTrigState4.Location = New System.Drawing.Point(541, 179)
        Me.cboTrigState4.Name = "cboTrigState4"
        Me.cboTrigState4.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState4.TabIndex = 379
        Me.cboTrigState4.Tag = "4"
        '
        'cboTrigState3
        '
        Me.cboTrigState3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState3.Items.Add("Disable Trigger")
        Me.cboTrigState3.Items.Add("Trigger Start")
        Me.cboTrigState3.Items.Add("Trigger Stop")
        Me.cboTrigState3.Location = New System.Drawing.Point(541, 149)
        Me.cboTrigState3.Name = "cboTrigState3"
        Me.cboTrigState3.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState3.TabIndex = 378
        Me.cboTrigState3.Tag = "3"
        '
        'cboTrigState2
        '
        Me.cboTrigState2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState2.Items.Add("Disable Trigger")
        Me.cboTrigState2.Items.Add("Trigger Start")
        Me.cboTrigState2.Items.Add("Trigger Stop")
        Me.cboTrigState2.Location = New System.Drawing.Point(541, 120)
        Me.cboTrigState2.Name = "cboTrigState2"
        Me.cboTrigState2.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState2.TabIndex = 377
        Me.cboTrigState2.Tag = "2"
        '
        'cboTrigState1
        '
        Me.cboTrigState1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState1.Items.Add("Disable Trigger")
        Me.cboTrigState1.Items.Add("Trigger Start")
        Me.cboTrigState1.Items.Add("Trigger Stop")
        Me.cboTrigState1.Location = New System.Drawing.Point(541, 91)
        Me.cboTrigState1.Name = "cboTrigState1"
        Me.cboTrigState1.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState1.TabIndex = 376
        Me.cboTrigState1.Tag = "1"
        '
        'cboTrigState0
        '
        Me.cboTrigState0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboTrigState0.Items.Add("Disable Trigger")
        Me.cboTrigState0.Items.Add("Trigger Start")
        Me.cboTrigState0.Items.Add("Trigger Stop")
        Me.cboTrigState0.Location = New System.Drawing.Point(541, 63)
        Me.cboTrigState0.Name = "cboTrigState0"
        Me.cboTrigState0.Size = New System.Drawing.Size(105, 19)
        Me.cboTrigState0.TabIndex = 375
        Me.cboTrigState0.Tag = "0"
        '
        'btnSyncStop
        '
        Me.btnSyncStop.Location = New System.Drawing.Point(197, 295)
        Me.btnSyncStop.Name = "btnSyncStop"
        Me.btnSyncStop.Size = New System.Drawing.Size(187, 24)
        Me.btnSyncStop.TabIndex = 374
        Me.btnSyncStop.Text = "Stop Synchronize PWM"
        '
        'ckSync7
        '
        Me.ckSync7.Location = New System.Drawing.Point(662, 267)
        Me.ckSync7.Name = "ckSync7"
        Me.ckSync7.Size = New System.Drawing.Size(24, 22)
        Me.ckSync7.TabIndex = 373
        Me.ckSync7.Tag = "7"
        '
        'ckSync6
        '
        Me.ckSync6.Location = New System.Drawing.Point(662, 237)
        Me.ckSync6.Name = "ckSync6"
        Me.ckSync6.Size = New System.Drawing.Size(24, 22)
        Me.ckSync6.TabIndex = 372
        Me.ckSync6.Tag = "6"
        '
        'ckSync5
        '
        Me.ckSync5.Location = New System.Drawing.Point(662, 208)
        Me.ckSync5.Name = "ckSync5"
        Me.ckSync5.Size = New System.Drawing.Size(24, 22)
        Me.ckSync5.TabIndex = 371
        Me.ckSync5.Tag = "5"
        '
        'ckSync4
        '
        Me.ckSync4.Location = New System.Drawing.Point(662, 179)
        Me.ckSync4.Name = "ckSync4"
        Me.ckSync4.Size = New System.Drawing.Size(24, 22)
        Me.ckSync4.TabIndex = 370
        Me.ckSync4.Tag = "4"
        '
        'ckSync3
        '
        Me.ckSync3.Location = New System.Drawing.Point(662, 150)
        Me.ckSync3.Name = "ckSync3"
        Me.ckSync3.Size = New System.Drawing.Size(24, 22)
        Me.ckSync3.TabIndex = 369
        Me.ckSync3.Tag = "3"
        '
        'ckSync2
        '
        Me.ckSync2.Location = New System.Drawing.Point(662, 122)
        Me.ckSync2.Name = "ckSync2"
        Me.ckSync2.Size = New System.Drawing.Size(24, 22)
        Me.ckSync2.TabIndex = 368
        Me.ckSync2.Tag = "2"
        '
        'ckSync1
        '
        Me.ckSync1.Location = New System.Drawing.Point(662, 92)
        Me.ckSync1.Name = "ckSync1"
        Me.ckSync1.Size = New System.Drawing.Size(24, 22)
        Me.ckSync1.TabIndex = 367
        Me.ckSync1.Tag = "1"
        '
        'label27
        '
        Me.label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label27.Location = New System.Drawing.Point(641, 41)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(48, 20)
        Me.label27.Text = "Sync. Ch"
        '
        'ckSync0
        '
        Me.ckSync0.Location = New System.Drawing.Point(662, 64)
        Me.ckSync0.Name = "ckSync0"
        Me.ckSync0.Size = New System.Drawing.Size(24, 22)
        Me.ckSync0.TabIndex = 366
        Me.ckSync0.Tag = "0"
        '
        'lbDI1
        '
        Me.lbDI1.Location = New System.Drawing.Point(759, 95)
        Me.lbDI1.Name = "lbDI1"
        Me.lbDI1.Size = New System.Drawing.Size(30, 15)
        Me.lbDI1.Tag = "1"
        Me.lbDI1.Text = "OFF"
        '
        'lbDI7
        '
        Me.lbDI7.Location = New System.Drawing.Point(759, 270)
        Me.lbDI7.Name = "lbDI7"
        Me.lbDI7.Size = New System.Drawing.Size(30, 15)
        Me.lbDI7.Tag = "7"
        Me.lbDI7.Text = "OFF"
        '
        'lbDI6
        '
        Me.lbDI6.Location = New System.Drawing.Point(759, 238)
        Me.lbDI6.Name = "lbDI6"
        Me.lbDI6.Size = New System.Drawing.Size(30, 15)
        Me.lbDI6.Tag = "6"
        Me.lbDI6.Text = "OFF"
        '
        'lbDI5
        '
        Me.lbDI5.Location = New System.Drawing.Point(759, 212)
        Me.lbDI5.Name = "lbDI5"
        Me.lbDI5.Size = New System.Drawing.Size(30, 15)
        Me.lbDI5.Tag = "5"
        Me.lbDI5.Text = "OFF"
        '
        'lbDI4
        '
        Me.lbDI4.Location = New System.Drawing.Point(759, 184)
        Me.lbDI4.Name = "lbDI4"
        Me.lbDI4.Size = New System.Drawing.Size(30, 15)
        Me.lbDI4.Tag = "4"
        Me.lbDI4.Text = "OFF"
        '
        'lbDI3
        '
        Me.lbDI3.Location = New System.Drawing.Point(759, 154)
        Me.lbDI3.Name = "lbDI3"
        Me.lbDI3.Size = New System.Drawing.Size(30, 15)
        Me.lbDI3.Tag = "3"
        Me.lbDI3.Text = "OFF"
        '
        'lbDI2
        '
        Me.lbDI2.Location = New System.Drawing.Point(759, 125)
        Me.lbDI2.Name = "lbDI2"
        Me.lbDI2.Size = New System.Drawing.Size(30, 15)
        Me.lbDI2.Tag = "2"
        Me.lbDI2.Text = "OFF"
        '
        'lbDI0
        '
        Me.lbDI0.Location = New System.Drawing.Point(759, 66)
        Me.lbDI0.Name = "lbDI0"
        Me.lbDI0.Size = New System.Drawing.Size(30, 15)
        Me.lbDI0.Tag = "0"
        Me.lbDI0.Text = "OFF"
        '
        'label18
        '
        Me.label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label18.Location = New System.Drawing.Point(759, 40)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(54, 23)
        Me.label18.Text = "DI Status"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label9.Location = New System.Drawing.Point(545, 43)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(95, 23)
        Me.label9.Text = "Hardware Trigger"
        '
        'label8
        '
        Me.label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label8.Location = New System.Drawing.Point(445, 41)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(89, 23)
        Me.label8.Text = "Start/Stop PWM"
        '
        'cboMode7
        '
        Me.cboMode7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode7.Items.Add("Burst Count")
        Me.cboMode7.Items.Add("Continuos")
        Me.cboMode7.Location = New System.Drawing.Point(224, 263)
        Me.cboMode7.Name = "cboMode7"
        Me.cboMode7.Size = New System.Drawing.Size(85, 19)
        Me.cboMode7.TabIndex = 365
        Me.cboMode7.Tag = "7"
        '
        'cboMode6
        '
        Me.cboMode6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode6.Items.Add("Burst Count")
        Me.cboMode6.Items.Add("Continuos")
        Me.cboMode6.Location = New System.Drawing.Point(224, 234)
        Me.cboMode6.Name = "cboMode6"
        Me.cboMode6.Size = New System.Drawing.Size(85, 19)
        Me.cboMode6.TabIndex = 364
        Me.cboMode6.Tag = "6"
        '
        'cboMode5
        '
        Me.cboMode5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode5.Items.Add("Burst Count")
        Me.cboMode5.Items.Add("Continuos")
        Me.cboMode5.Location = New System.Drawing.Point(224, 205)
        Me.cboMode5.Name = "cboMode5"
        Me.cboMode5.Size = New System.Drawing.Size(85, 19)
        Me.cboMode5.TabIndex = 363
        Me.cboMode5.Tag = "5"
        '
        'cboMode4
        '
        Me.cboMode4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode4.Items.Add("Burst Count")
        Me.cboMode4.Items.Add("Continuos")
        Me.cboMode4.Location = New System.Drawing.Point(224, 176)
        Me.cboMode4.Name = "cboMode4"
        Me.cboMode4.Size = New System.Drawing.Size(85, 19)
        Me.cboMode4.TabIndex = 362
        Me.cboMode4.Tag = "4"
        '
        'cboMode3
        '
        Me.cboMode3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode3.Items.Add("Burst Count")
        Me.cboMode3.Items.Add("Continuos")
        Me.cboMode3.Location = New System.Drawing.Point(224, 147)
        Me.cboMode3.Name = "cboMode3"
        Me.cboMode3.Size = New System.Drawing.Size(85, 19)
        Me.cboMode3.TabIndex = 361
        Me.cboMode3.Tag = "3"
        '
        'cboMode2
        '
        Me.cboMode2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode2.Items.Add("Burst Count")
        Me.cboMode2.Items.Add("Continuos")
        Me.cboMode2.Location = New System.Drawing.Point(224, 118)
        Me.cboMode2.Name = "cboMode2"
        Me.cboMode2.Size = New System.Drawing.Size(85, 19)
        Me.cboMode2.TabIndex = 360
        Me.cboMode2.Tag = "2"
        '
        'cboMode1
        '
        Me.cboMode1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode1.Items.Add("Burst Count")
        Me.cboMode1.Items.Add("Continuos")
        Me.cboMode1.Location = New System.Drawing.Point(224, 89)
        Me.cboMode1.Name = "cboMode1"
        Me.cboMode1.Size = New System.Drawing.Size(85, 19)
        Me.cboMode1.TabIndex = 359
        Me.cboMode1.Tag = "1"
        '
        'btnSyncStart
        '
        Me.btnSyncStart.Location = New System.Drawing.Point(4, 295)
        Me.btnSyncStart.Name = "btnSyncStart"
        Me.btnSyncStart.Size = New System.Drawing.Size(187, 24)
        Me.btnSyncStart.TabIndex = 358
        Me.btnSyncStart.Text = "Start Synchronize PWM"
        '
        'label7
        '
        Me.label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label7.Location = New System.Drawing.Point(113, 40)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(36, 21)
        Me.label7.Text = "Duty"
        '
        'label5
        '
        Me.label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label5.Location = New System.Drawing.Point(26, 41)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(81, 24)
        Me.label5.Text = "Frequency (Hz)"
        '
        'txtDuty7
        '
        Me.txtDuty7.Location = New System.Drawing.Point(109, 262)
        Me.txtDuty7.Name = "txtDuty7"
        Me.txtDuty7.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty7.TabIndex = 357
        Me.txtDuty7.Tag = "7"
        Me.txtDuty7.Text = "50"
        '
        'txtDuty6
        '
        Me.txtDuty6.Location = New System.Drawing.Point(109, 233)
        Me.txtDuty6.Name = "txtDuty6"
        Me.txtDuty6.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty6.TabIndex = 356
        Me.txtDuty6.Tag = "6"
        Me.txtDuty6.Text = "50"
        '
        'txtDuty5
        '
        Me.txtDuty5.Location = New System.Drawing.Point(109, 204)
        Me.txtDuty5.Name = "txtDuty5"
        Me.txtDuty5.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty5.TabIndex = 355
        Me.txtDuty5.Tag = "5"
        Me.txtDuty5.Text = "50"
        '
        'txtDuty4
        '
        Me.txtDuty4.Location = New System.Drawing.Point(109, 175)
        Me.txtDuty4.Name = "txtDuty4"
        Me.txtDuty4.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty4.TabIndex = 354
        Me.txtDuty4.Tag = "4"
        Me.txtDuty4.Text = "50"
        '
        'txtDuty3
        '
        Me.txtDuty3.Location = New System.Drawing.Point(109, 146)
        Me.txtDuty3.Name = "txtDuty3"
        Me.txtDuty3.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty3.TabIndex = 353
        Me.txtDuty3.Tag = "3"
        Me.txtDuty3.Text = "50"
        '
        'txtDuty2
        '
        Me.txtDuty2.Location = New System.Drawing.Point(109, 117)
        Me.txtDuty2.Name = "txtDuty2"
        Me.txtDuty2.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty2.TabIndex = 352
        Me.txtDuty2.Tag = "2"
        Me.txtDuty2.Text = "50"
        '
        'txtDuty1
        '
        Me.txtDuty1.Location = New System.Drawing.Point(109, 90)
        Me.txtDuty1.Name = "txtDuty1"
        Me.txtDuty1.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty1.TabIndex = 351
        Me.txtDuty1.Tag = "1"
        Me.txtDuty1.Text = "50"
        '
        'txtDuty0
        '
        Me.txtDuty0.Location = New System.Drawing.Point(109, 59)
        Me.txtDuty0.Name = "txtDuty0"
        Me.txtDuty0.Size = New System.Drawing.Size(29, 23)
        Me.txtDuty0.TabIndex = 350
        Me.txtDuty0.Tag = "0"
        Me.txtDuty0.Text = "50"
        '
        'txtFirmware
        '
        Me.txtFirmware.Location = New System.Drawing.Point(678, 10)
        Me.txtFirmware.Name = "txtFirmware"
        Me.txtFirmware.ReadOnly = True
        Me.txtFirmware.Size = New System.Drawing.Size(58, 23)
        Me.txtFirmware.TabIndex = 349
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(619, 10)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(67, 24)
        Me.label2.Text = "Firmware "
        '
        'txtLibDate
        '
        Me.txtLibDate.Location = New System.Drawing.Point(517, 10)
        Me.txtLibDate.Name = "txtLibDate"
        Me.txtLibDate.ReadOnly = True
        Me.txtLibDate.Size = New System.Drawing.Size(90, 23)
        Me.txtLibDate.TabIndex = 348
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(431, 10)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(80, 24)
        Me.label6.Text = "Library Date"
        '
        'txtLibVer
        '
        Me.txtLibVer.Location = New System.Drawing.Point(363, 10)
        Me.txtLibVer.Name = "txtLibVer"
        Me.txtLibVer.ReadOnly = True
        Me.txtLibVer.Size = New System.Drawing.Size(62, 23)
        Me.txtLibVer.TabIndex = 347
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(259, 10)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(100, 24)
        Me.label4.Text = "Library Version"
        '
        'cboMode0
        '
        Me.cboMode0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboMode0.Items.Add("Burst Count")
        Me.cboMode0.Items.Add("Continuos")
        Me.cboMode0.Location = New System.Drawing.Point(224, 61)
        Me.cboMode0.Name = "cboMode0"
        Me.cboMode0.Size = New System.Drawing.Size(85, 19)
        Me.cboMode0.TabIndex = 346
        Me.cboMode0.Tag = "0"
        '
        'cboSlotIndex
        '
        Me.cboSlotIndex.Location = New System.Drawing.Point(163, 10)
        Me.cboSlotIndex.Name = "cboSlotIndex"
        Me.cboSlotIndex.Size = New System.Drawing.Size(88, 23)
        Me.cboSlotIndex.TabIndex = 345
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(390, 296)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(77, 23)
        Me.btnExit.TabIndex = 344
        Me.btnExit.Text = "Exit"
        '
        'txtHz7
        '
        Me.txtHz7.Location = New System.Drawing.Point(42, 262)
        Me.txtHz7.Name = "txtHz7"
        Me.txtHz7.Size = New System.Drawing.Size(61, 23)
        Me.txtHz7.TabIndex = 343
        Me.txtHz7.Tag = "7"
        Me.txtHz7.Text = "1000"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(4, 264)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(42, 28)
        Me.label17.Text = "CH:07"
        '
        'txtHz6
        '
        Me.txtHz6.Location = New System.Drawing.Point(42, 233)
        Me.txtHz6.Name = "txtHz6"
        Me.txtHz6.Size = New System.Drawing.Size(61, 23)
        Me.txtHz6.TabIndex = 342
        Me.txtHz6.Tag = "6"
        Me.txtHz6.Text = "1000"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(4, 235)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(42, 28)
        Me.label16.Text = "CH:06"
        '
        'txtHz5
        '
        Me.txtHz5.Location = New System.Drawing.Point(42, 206)
        Me.txtHz5.Name = "txtHz5"
        Me.txtHz5.Size = New System.Drawing.Size(61, 23)
        Me.txtHz5.TabIndex = 341
        Me.txtHz5.Tag = "5"
        Me.txtHz5.Text = "1000"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(4, 206)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 28)
        Me.label15.Text = "CH:05"
        '
        'txtHz4
        '
        Me.txtHz4.Location = New System.Drawing.Point(42, 177)
        Me.txtHz4.Name = "txtHz4"
        Me.txtHz4.Size = New System.Drawing.Size(61, 23)
        Me.txtHz4.TabIndex = 340
        Me.txtHz4.Tag = "4"
        Me.txtHz4.Text = "1000"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(4, 177)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(42, 28)
        Me.label14.Text = "CH:04"
        '
        'txtHz3
        '
        Me.txtHz3.Location = New System.Drawing.Point(42, 148)
        Me.txtHz3.Name = "txtHz3"
        Me.txtHz3.Size = New System.Drawing.Size(61, 23)
        Me.txtHz3.TabIndex = 339
        Me.txtHz3.Tag = "3"
        Me.txtHz3.Text = "1000"
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(4, 148)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(42, 28)
        Me.label13.Text = "CH:03"
        '
        'txtHz2
        '
        Me.txtHz2.Location = New System.Drawing.Point(42, 119)
        Me.txtHz2.Name = "txtHz2"
        Me.txtHz2.Size = New System.Drawing.Size(61, 23)
        Me.txtHz2.TabIndex = 338
        Me.txtHz2.Tag = "2"
        Me.txtHz2.Text = "1000"
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(4, 119)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(42, 28)
        Me.label12.Text = "CH:02"
        '
        'txtHz1
        '
        Me.txtHz1.Location = New System.Drawing.Point(42, 90)
        Me.txtHz1.Name = "txtHz1"
        Me.txtHz1.Size = New System.Drawing.Size(61, 23)
        Me.txtHz1.TabIndex = 337
        Me.txtHz1.Tag = "1"
        Me.txtHz1.Text = "1000"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(4, 90)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(42, 28)
        Me.label11.Text = "CH:01"
        '
        'txtHz0
        '
        Me.txtHz0.Location = New System.Drawing.Point(42, 61)
        Me.txtHz0.Name = "txtHz0"
        Me.txtHz0.Size = New System.Drawing.Size(61, 23)
        Me.txtHz0.TabIndex = 336
        Me.txtHz0.Tag = "0"
        Me.txtHz0.Text = "1000"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(4, 61)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(42, 28)
        Me.label10.Text = "CH:00"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label3.Location = New System.Drawing.Point(210, 41)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(110, 23)
        Me.label3.Text = " PWM Counter Mode"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(3, 10)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(154, 28)
        Me.label1.Text = "Select 8088W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(831, 335)
        Me.Controls.Add(Me.pwm1)
        Me.Controls.Add(Me.pwm7)
        Me.Controls.Add(Me.pwm6)
        Me.Controls.Add(Me.pwm5)
        Me.Controls.Add(Me.pwm4)
        Me.Controls.Add(Me.pwm3)
        Me.Controls.Add(Me.pwm2)
        Me.Controls.Add(Me.pwm0)
        Me.Controls.Add(Me.label20)
        Me.Controls.Add(Me.btnStop7)
        Me.Controls.Add(Me.btnStop6)
        Me.Controls.Add(Me.btnStop5)
        Me.Controls.Add(Me.btnStop4)
        Me.Controls.Add(Me.btnStop3)
        Me.Controls.Add(Me.btnStop2)
        Me.Controls.Add(Me.btnStop1)
        Me.Controls.Add(Me.btnStop0)
        Me.Controls.Add(Me.btnStart7)
        Me.Controls.Add(Me.btnStart6)
        Me.Controls.Add(Me.btnStart5)
        Me.Controls.Add(Me.btnStart4)
        Me.Controls.Add(Me.btnStart3)
        Me.Controls.Add(Me.btnStart2)
        Me.Controls.Add(Me.btnStart1)
        Me.Controls.Add(Me.btnStart0)
        Me.Controls.Add(Me.btnSetCnt_7)
        Me.Controls.Add(Me.btnSetCnt_6)
        Me.Controls.Add(Me.btnSetCnt_5)
        Me.Controls.Add(Me.btnSetCnt_4)
        Me.Controls.Add(Me.btnSetCnt_3)
        Me.Controls.Add(Me.btnSetCnt_2)
        Me.Controls.Add(Me.btnSetCnt_1)
        Me.Controls.Add(Me.btnSetCnt_0)
        Me.Controls.Add(Me.txtCnt7)
        Me.Controls.Add(Me.txtCnt6)
        Me.Controls.Add(Me.txtCnt5)
        Me.Controls.Add(Me.txtCnt4)
        Me.Controls.Add(Me.txtCnt3)
        Me.Controls.Add(Me.txtCnt2)
        Me.Controls.Add(Me.txtCnt1)
        Me.Controls.Add(Me.txtCnt0)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.button8)
        Me.Controls.Add(Me.button7)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.cboTrigState7)
        Me.Controls.Add(Me.cboTrigState6)
        Me.Controls.Add(Me.cboTrigState5)
        Me.Controls.Add(Me.cboTrigState4)
        Me.Controls.Add(Me.cboTrigState3)
        Me.Controls.Add(Me.cboTrigState2)
        Me.Controls.Add(Me.cboTrigState1)
        Me.Controls.Add(Me.cboTrigState0)
        Me.Controls.Add(Me.btnSyncStop)
        Me.Controls.Add(Me.ckSync7)
        Me.Controls.Add(Me.ckSync6)
        Me.Controls.Add(Me.ckSync5)
        Me.Controls.Add(Me.ckSync4)
        Me.Controls.Add(Me.ckSync3)
        Me.Controls.Add(Me.ckSync2)
        Me.Controls.Add(Me.ckSync1)
        Me.Controls.Add(Me.label27)
        Me.Controls.Add(Me.ckSync0)
        Me.Controls.Add(Me.lbDI1)
        Me.Controls.Add(Me.lbDI7)
        Me.Controls.Add(Me.lbDI6)
        Me.Controls.Add(Me.lbDI5)
        Me.Controls.Add(Me.lbDI4)
        Me.Controls.Add(Me.lbDI3)
        Me.Controls.Add(Me.lbDI2)
        Me.Controls.Add(Me.lbDI0)
        Me.Controls.Add(Me.label18)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.cboMode7)
        Me.Controls.Add(Me.cboMode6)
        Me.Controls.Add(Me.cboMode5)
        Me.Controls.Add(Me.cboMode4)
        Me.Controls.Add(Me.cboMode3)
        Me.Controls.Add(Me.cboMode2)
        Me.Controls.Add(Me.cboMode1)
        Me.Controls.Add(Me.btnSyncStart)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.txtDuty7)
        Me.Controls.Add(Me.txtDuty6)
        Me.Controls.Add(Me.txtDuty5)
        Me.Controls.Add(Me.txtDuty4)
        Me.Controls.Add(Me.txtDuty3)
        Me.Controls.Add(Me.txtDuty2)
        Me.Controls.Add(Me.txtDuty1)
        Me.Controls.Add(Me.txtDuty0)
        Me.Controls.Add(Me.txtFirmware)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.txtLibDate)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.txtLibVer)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cboMode0)
        Me.Controls.Add(Me.cboSlotIndex)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.txtHz7)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.txtHz6)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.txtHz5)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.txtHz4)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.txtHz3)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.txtHz2)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.txtHz1)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.txtHz0)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pwm1 As System.Windows.Forms.Label
    Private WithEvents pwm7 As System.Windows.Forms.Label
    Private WithEvents pwm6 As System.Windows.Forms.Label
    Private WithEvents pwm5 As System.Windows.Forms.Label
    Private WithEvents pwm4 As System.Windows.Forms.Label
    Private WithEvents pwm3 As System.Windows.Forms.Label
    Private WithEvents pwm2 As System.Windows.Forms.Label
    Private WithEvents pwm0 As System.Windows.Forms.Label
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents btnStop7 As System.Windows.Forms.Button
    Private WithEvents btnStop6 As System.Windows.Forms.Button
    Private WithEvents btnStop5 As System.Windows.Forms.Button
    Private WithEvents btnStop4 As System.Windows.Forms.Button
    Private WithEvents btnStop3 As System.Windows.Forms.Button
    Private WithEvents btnStop2 As System.Windows.Forms.Button
    Private WithEvents btnStop1 As System.Windows.Forms.Button
    Private WithEvents btnStop0 As System.Windows.Forms.Button
    Private WithEvents btnStart7 As System.Windows.Forms.Button
    Private WithEvents btnStart6 As System.Windows.Forms.Button
    Private WithEvents btnStart5 As System.Windows.Forms.Button
    Private WithEvents btnStart4 As System.Windows.Forms.Button
    Private WithEvents btnStart3 As System.Windows.Forms.Button
    Private WithEvents btnStart2 As System.Windows.Forms.Button
    Private WithEvents btnStart1 As System.Windows.Forms.Button
    Private WithEvents btnStart0 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_7 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_6 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_5 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_4 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_3 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_2 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_1 As System.Windows.Forms.Button
    Private WithEvents btnSetCnt_0 As System.Windows.Forms.Button
    Private WithEvents txtCnt7 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt6 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt5 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt4 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt3 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt2 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt1 As System.Windows.Forms.TextBox
    Private WithEvents txtCnt0 As System.Windows.Forms.TextBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents button8 As System.Windows.Forms.Button
    Private WithEvents button7 As System.Windows.Forms.Button
    Private WithEvents button6 As System.Windows.Forms.Button
    Private WithEvents button5 As System.Windows.Forms.Button
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents button4 As System.Windows.Forms.Button
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents cboTrigState7 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState6 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState5 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState4 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState3 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState2 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState1 As System.Windows.Forms.ComboBox
    Private WithEvents cboTrigState0 As System.Windows.Forms.ComboBox
    Private WithEvents btnSyncStop As System.Windows.Forms.Button
    Private WithEvents ckSync7 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync6 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync5 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync4 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync3 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync2 As System.Windows.Forms.CheckBox
    Private WithEvents ckSync1 As System.Windows.Forms.CheckBox
    Private WithEvents label27 As System.Windows.Forms.Label
    Private WithEvents ckSync0 As System.Windows.Forms.CheckBox
    Private WithEvents lbDI1 As System.Windows.Forms.Label
    Private WithEvents lbDI7 As System.Windows.Forms.Label
    Private WithEvents lbDI6 As System.Windows.Forms.Label
    Private WithEvents lbDI5 As System.Windows.Forms.Label
    Private WithEvents lbDI4 As System.Windows.Forms.Label
    Private WithEvents lbDI3 As System.Windows.Forms.Label
    Private WithEvents lbDI2 As System.Windows.Forms.Label
    Private WithEvents lbDI0 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents cboMode7 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode6 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode5 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode4 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode3 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode2 As System.Windows.Forms.ComboBox
    Private WithEvents cboMode1 As System.Windows.Forms.ComboBox
    Private WithEvents btnSyncStart As System.Windows.Forms.Button
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents txtDuty7 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty6 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty5 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty4 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty3 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty2 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty1 As System.Windows.Forms.TextBox
    Private WithEvents txtDuty0 As System.Windows.Forms.TextBox
    Private WithEvents txtFirmware As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtLibDate As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtLibVer As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cboMode0 As System.Windows.Forms.ComboBox
    Private WithEvents cboSlotIndex As System.Windows.Forms.ComboBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents txtHz7 As System.Windows.Forms.TextBox
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents txtHz6 As System.Windows.Forms.TextBox
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents txtHz5 As System.Windows.Forms.TextBox
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents txtHz4 As System.Windows.Forms.TextBox
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents txtHz3 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents txtHz2 As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents txtHz1 As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents txtHz0 As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
