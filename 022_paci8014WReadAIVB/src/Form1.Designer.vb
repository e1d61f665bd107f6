<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.lbOffset = New System.Windows.Forms.Label()
        Me.lbGain = New System.Windows.Forms.Label()
        Me.lbJumper = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.lbFirm2 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.lbFirm1 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.lbVer = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAI = New System.Windows.Forms.Button()
        Me.txtAI15 = New System.Windows.Forms.TextBox()
        Me.txtAI14 = New System.Windows.Forms.TextBox()
        Me.txtAI13 = New System.Windows.Forms.TextBox()
        Me.txtAI12 = New System.Windows.Forms.TextBox()
        Me.txtAI11 = New System.Windows.Forms.TextBox()
        Me.txtAI10 = New System.Windows.Forms.TextBox()
        Me.txtAI9 = New System.Windows.Forms.TextBox()
        Me.txtAI8 = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.txtAI7 = New System.Windows.Forms.TextBox()
        Me.txtAI6 = New System.Windows.Forms.TextBox()
        Me.txtAI5 = New System.Windows.Forms.TextBox()
        Me.txtAI4 = New System.Windows.Forms.TextBox()
        Me.txtAI3 = New System.Windows.Forms.TextBox()
        Me.txtAI2 = New System.Windows.Forms.TextBox()
        Me.txtAI1 = New System.Windows.Forms.TextBox()
        Me.txtAI0 = New System.Windows.Forms.TextBox()
        Me.cboType0 = New System.Windows.Forms.ComboBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.cboSlot = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'label23
        '
        Me.label23.Location = New System.Drawing.Point(302, 68)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(89, 18)
        Me.label23.Text = "Offset Value"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(124, 66)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(71, 18)
        Me.label3.Text = "Gain Value"
        '
        'lbOffset
        '
        Me.lbOffset.BackColor = System.Drawing.Color.White
        Me.lbOffset.Location = New System.Drawing.Point(407, 68)
        Me.lbOffset.Name = "lbOffset"
        Me.lbOffset.Size = New System.Drawing.Size(55, 17)
        Me.lbOffset.Text = "0"
        '
        'lbGain
        '
        Me.lbGain.BackColor = System.Drawing.Color.White
        Me.lbGain.Location = New System.Drawing.Point(201, 68)
        Me.lbGain.Name = "lbGain"
        Me.lbGain.Size = New System.Drawing.Size(73, 17)
        Me.lbGain.Text = "0"
        '
        'lbJumper
        '
        Me.lbJumper.BackColor = System.Drawing.Color.White
        Me.lbJumper.Location = New System.Drawing.Point(360, 39)
        Me.lbJumper.Name = "lbJumper"
        Me.lbJumper.Size = New System.Drawing.Size(130, 18)
        '
        'label21
        '
        Me.label21.Location = New System.Drawing.Point(192, 39)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(162, 20)
        Me.label21.Text = "Single-Ended/ Differential"
        '
        'lbFirm2
        '
        Me.lbFirm2.BackColor = System.Drawing.Color.White
        Me.lbFirm2.Location = New System.Drawing.Point(439, 9)
        Me.lbFirm2.Name = "lbFirm2"
        Me.lbFirm2.Size = New System.Drawing.Size(51, 18)
        '
        'label22
        '
        Me.label22.Location = New System.Drawing.Point(360, 9)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(73, 20)
        Me.label22.Text = "Firmware 2"
        '
        'lbFirm1
        '
        Me.lbFirm1.BackColor = System.Drawing.Color.White
        Me.lbFirm1.Location = New System.Drawing.Point(303, 11)
        Me.lbFirm1.Name = "lbFirm1"
        Me.lbFirm1.Size = New System.Drawing.Size(51, 18)
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(232, 11)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(76, 20)
        Me.label4.Text = "Firmware 1"
        '
        'lbVer
        '
        Me.lbVer.BackColor = System.Drawing.Color.White
        Me.lbVer.Location = New System.Drawing.Point(132, 39)
        Me.lbVer.Name = "lbVer"
        Me.lbVer.Size = New System.Drawing.Size(54, 18)
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(15, 39)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(96, 20)
        Me.label2.Text = "Library Version"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(379, 147)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(83, 29)
        Me.btnExit.TabIndex = 374
        Me.btnExit.Text = "Exit"
        '
        'btnAI
        '
        Me.btnAI.Location = New System.Drawing.Point(379, 112)
        Me.btnAI.Name = "btnAI"
        Me.btnAI.Size = New System.Drawing.Size(83, 29)
        Me.btnAI.TabIndex = 373
        Me.btnAI.Text = "Read AI "
        '
        'txtAI15
        '
        Me.txtAI15.Location = New System.Drawing.Point(245, 315)
        Me.txtAI15.Name = "txtAI15"
        Me.txtAI15.Size = New System.Drawing.Size(128, 23)
        Me.txtAI15.TabIndex = 372
        '
        'txtAI14
        '
        Me.txtAI14.Location = New System.Drawing.Point(245, 286)
        Me.txtAI14.Name = "txtAI14"
        Me.txtAI14.Size = New System.Drawing.Size(128, 23)
        Me.txtAI14.TabIndex = 371
        '
        'txtAI13
        '
        Me.txtAI13.Location = New System.Drawing.Point(245, 257)
        Me.txtAI13.Name = "txtAI13"
        Me.txtAI13.Size = New System.Drawing.Size(128, 23)
        Me.txtAI13.TabIndex = 370
        '
        'txtAI12
        '
        Me.txtAI12.Location = New System.Drawing.Point(245, 228)
        Me.txtAI12.Name = "txtAI12"
        Me.txtAI12.Size = New System.Drawing.Size(128, 23)
        Me.txtAI12.TabIndex = 369
        '
        'txtAI11
        '
        Me.txtAI11.Location = New System.Drawing.Point(245, 199)
        Me.txtAI11.Name = "txtAI11"
        Me.txtAI11.Size = New System.Drawing.Size(128, 23)
        Me.txtAI11.TabIndex = 368
        '
        'txtAI10
        '
        Me.txtAI10.Location = New System.Drawing.Point(245, 170)
        Me.txtAI10.Name = "txtAI10"
        Me.txtAI10.Size = New System.Drawing.Size(128, 23)
        Me.txtAI10.TabIndex = 367
        '
        'txtAI9
        '
        Me.txtAI9.Location = New System.Drawing.Point(245, 141)
        Me.txtAI9.Name = "txtAI9"
        Me.txtAI9.Size = New System.Drawing.Size(128, 23)
        Me.txtAI9.TabIndex = 366
        '
        'txtAI8
        '
        Me.txtAI8.Location = New System.Drawing.Point(245, 112)
        Me.txtAI8.Name = "txtAI8"
        Me.txtAI8.Size = New System.Drawing.Size(128, 23)
        Me.txtAI8.TabIndex = 365
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(193, 315)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(46, 23)
        Me.label13.Text = "CH:15"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(193, 141)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(46, 23)
        Me.label14.Text = "CH:9"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(193, 170)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(46, 23)
        Me.label15.Text = "CH:10"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(193, 199)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(46, 23)
        Me.label16.Text = "CH:11"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(193, 228)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(46, 23)
        Me.label17.Text = "CH:12"
        '
        'label18
        '
        Me.label18.Location = New System.Drawing.Point(193, 257)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(46, 23)
        Me.label18.Text = "CH:13"
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(193, 288)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(46, 23)
        Me.label19.Text = "CH:14"
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(193, 112)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(46, 23)
        Me.label20.Text = "CH:8"
        '
        'txtAI7
        '
        Me.txtAI7.Location = New System.Drawing.Point(46, 314)
        Me.txtAI7.Name = "txtAI7"
        Me.txtAI7.Size = New System.Drawing.Size(131, 23)
        Me.txtAI7.TabIndex = 364
        '
        'txtAI6
        '
        Me.txtAI6.Location = New System.Drawing.Point(46, 285)
        Me.txtAI6.Name = "txtAI6"
        Me.txtAI6.Size = New System.Drawing.Size(131, 23)
        Me.txtAI6.TabIndex = 363
        '
        'txtAI5
        '
        Me.txtAI5.Location = New System.Drawing.Point(46, 256)
        Me.txtAI5.Name = "txtAI5"
        Me.txtAI5.Size = New System.Drawing.Size(131, 23)
        Me.txtAI5.TabIndex = 362
        '
        'txtAI4
        '
        Me.txtAI4.Location = New System.Drawing.Point(46, 227)
        Me.txtAI4.Name = "txtAI4"
        Me.txtAI4.Size = New System.Drawing.Size(131, 23)
        Me.txtAI4.TabIndex = 361
        '
        'txtAI3
        '
        Me.txtAI3.Location = New System.Drawing.Point(46, 198)
        Me.txtAI3.Name = "txtAI3"
        Me.txtAI3.Size = New System.Drawing.Size(131, 23)
        Me.txtAI3.TabIndex = 360
        '
        'txtAI2
        '
        Me.txtAI2.Location = New System.Drawing.Point(46, 169)
        Me.txtAI2.Name = "txtAI2"
        Me.txtAI2.Size = New System.Drawing.Size(131, 23)
        Me.txtAI2.TabIndex = 359
        '
        'txtAI1
        '
        Me.txtAI1.Location = New System.Drawing.Point(46, 140)
        Me.txtAI1.Name = "txtAI1"
        Me.txtAI1.Size = New System.Drawing.Size(131, 23)
        Me.txtAI1.TabIndex = 358
        '
        'txtAI0
        '
        Me.txtAI0.Location = New System.Drawing.Point(46, 111)
        Me.txtAI0.Name = "txtAI0"
        Me.txtAI0.Size = New System.Drawing.Size(131, 23)
        Me.txtAI0.TabIndex = 357
        '
        'cboType0
        '
        Me.cboType0.Items.Add("+/- 10.0 V")
        Me.cboType0.Items.Add("+/-  5.0 V")
        Me.cboType0.Items.Add("+/-  2.5 V")
        Me.cboType0.Items.Add("+/-  1.25 V")
        Me.cboType0.Items.Add("+/- 20.0 mA")
        Me.cboType0.Location = New System.Drawing.Point(15, 62)
        Me.cboType0.Name = "cboType0"
        Me.cboType0.Size = New System.Drawing.Size(98, 23)
        Me.cboType0.TabIndex = 356
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(11, 315)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(46, 23)
        Me.label12.Text = "CH:7"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(11, 141)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(46, 23)
        Me.label11.Text = "CH:1"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(11, 170)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(46, 23)
        Me.label10.Text = "CH:2"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(11, 199)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(46, 23)
        Me.label9.Text = "CH:3"
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(11, 228)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(46, 23)
        Me.label8.Text = "CH:4"
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(11, 257)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(46, 23)
        Me.label7.Text = "CH:5"
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(11, 288)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(46, 23)
        Me.label6.Text = "CH:6"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(11, 112)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(46, 23)
        Me.label5.Text = "CH:0"
        '
        'cboSlot
        '
        Me.cboSlot.Items.Add("Slot 0")
        Me.cboSlot.Items.Add("Slot 1")
        Me.cboSlot.Items.Add("Slot 2")
        Me.cboSlot.Items.Add("Slot 3")
        Me.cboSlot.Items.Add("Slot 4")
        Me.cboSlot.Items.Add("Slot 5")
        Me.cboSlot.Items.Add("Slot 6")
        Me.cboSlot.Items.Add("Slot 7")
        Me.cboSlot.Location = New System.Drawing.Point(132, 9)
        Me.cboSlot.Name = "cboSlot"
        Me.cboSlot.Size = New System.Drawing.Size(94, 23)
        Me.cboSlot.TabIndex = 355
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(15, 11)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(122, 28)
        Me.label1.Text = "I-8014W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(503, 355)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.lbOffset)
        Me.Controls.Add(Me.lbGain)
        Me.Controls.Add(Me.lbJumper)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me.lbFirm2)
        Me.Controls.Add(Me.label22)
        Me.Controls.Add(Me.lbFirm1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.lbVer)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAI)
        Me.Controls.Add(Me.txtAI15)
        Me.Controls.Add(Me.txtAI14)
        Me.Controls.Add(Me.txtAI13)
        Me.Controls.Add(Me.txtAI12)
        Me.Controls.Add(Me.txtAI11)
        Me.Controls.Add(Me.txtAI10)
        Me.Controls.Add(Me.txtAI9)
        Me.Controls.Add(Me.txtAI8)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label18)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.label20)
        Me.Controls.Add(Me.txtAI7)
        Me.Controls.Add(Me.txtAI6)
        Me.Controls.Add(Me.txtAI5)
        Me.Controls.Add(Me.txtAI4)
        Me.Controls.Add(Me.txtAI3)
        Me.Controls.Add(Me.txtAI2)
        Me.Controls.Add(Me.txtAI1)
        Me.Controls.Add(Me.txtAI0)
        Me.Controls.Add(Me.cboType0)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.cboSlot)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents lbOffset As System.Windows.Forms.Label
    Private WithEvents lbGain As System.Windows.Forms.Label
    Private WithEvents lbJumper As System.Windows.Forms.Label
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents lbFirm2 As System.Windows.Forms.Label
    Private WithEvents label22 As System.Windows.Forms.Label
    Private WithEvents lbFirm1 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents lbVer As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnAI As System.Windows.Forms.Button
    Private WithEvents txtAI15 As System.Windows.Forms.TextBox
    Private WithEvents txtAI14 As System.Windows.Forms.TextBox
    Private WithEvents txtAI13 As System.Windows.Forms.TextBox
    Private WithEvents txtAI12 As System.Windows.Forms.TextBox
    Private WithEvents txtAI11 As System.Windows.Forms.TextBox
    Private WithEvents txtAI10 As System.Windows.Forms.TextBox
    Private WithEvents txtAI9 As System.Windows.Forms.TextBox
    Private WithEvents txtAI8 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents txtAI7 As System.Windows.Forms.TextBox
    Private WithEvents txtAI6 As System.Windows.Forms.TextBox
    Private WithEvents txtAI5 As System.Windows.Forms.TextBox
    Private WithEvents txtAI4 As System.Windows.Forms.TextBox
    Private WithEvents txtAI3 As System.Windows.Forms.TextBox
    Private WithEvents txtAI2 As System.Windows.Forms.TextBox
    Private WithEvents txtAI1 As System.Windows.Forms.TextBox
    Private WithEvents txtAI0 As System.Windows.Forms.TextBox
    Private WithEvents cboType0 As System.Windows.Forms.ComboBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents cboSlot As System.Windows.Forms.ComboBox
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
