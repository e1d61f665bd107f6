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
    '可以使用 Windows Form 設計工具進行修改
    '請勿使用程式碼編輯器進行修改

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbGroupStatus = New System.Windows.Forms.Label
        Me.label21 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnAIAll = New System.Windows.Forms.Button
        Me.btnAICh = New System.Windows.Forms.Button
        Me.btnAI = New System.Windows.Forms.Button
        Me.txtAI15 = New System.Windows.Forms.TextBox
        Me.txtAI14 = New System.Windows.Forms.TextBox
        Me.txtAI13 = New System.Windows.Forms.TextBox
        Me.txtAI12 = New System.Windows.Forms.TextBox
        Me.txtAI11 = New System.Windows.Forms.TextBox
        Me.txtAI10 = New System.Windows.Forms.TextBox
        Me.txtAI9 = New System.Windows.Forms.TextBox
        Me.txtAI8 = New System.Windows.Forms.TextBox
        Me.cboType15 = New System.Windows.Forms.ComboBox
        Me.cboType14 = New System.Windows.Forms.ComboBox
        Me.cboType13 = New System.Windows.Forms.ComboBox
        Me.cboType12 = New System.Windows.Forms.ComboBox
        Me.cboType11 = New System.Windows.Forms.ComboBox
        Me.cboType10 = New System.Windows.Forms.ComboBox
        Me.cboType9 = New System.Windows.Forms.ComboBox
        Me.cboType8 = New System.Windows.Forms.ComboBox
        Me.label13 = New System.Windows.Forms.Label
        Me.label14 = New System.Windows.Forms.Label
        Me.label15 = New System.Windows.Forms.Label
        Me.label16 = New System.Windows.Forms.Label
        Me.label17 = New System.Windows.Forms.Label
        Me.label18 = New System.Windows.Forms.Label
        Me.label19 = New System.Windows.Forms.Label
        Me.label20 = New System.Windows.Forms.Label
        Me.txtAI7 = New System.Windows.Forms.TextBox
        Me.txtAI6 = New System.Windows.Forms.TextBox
        Me.txtAI5 = New System.Windows.Forms.TextBox
        Me.txtAI4 = New System.Windows.Forms.TextBox
        Me.txtAI3 = New System.Windows.Forms.TextBox
        Me.txtAI2 = New System.Windows.Forms.TextBox
        Me.txtAI1 = New System.Windows.Forms.TextBox
        Me.txtAI0 = New System.Windows.Forms.TextBox
        Me.cboType7 = New System.Windows.Forms.ComboBox
        Me.cboType6 = New System.Windows.Forms.ComboBox
        Me.cboType5 = New System.Windows.Forms.ComboBox
        Me.cboType4 = New System.Windows.Forms.ComboBox
        Me.cboType3 = New System.Windows.Forms.ComboBox
        Me.cboType2 = New System.Windows.Forms.ComboBox
        Me.cboType1 = New System.Windows.Forms.ComboBox
        Me.cboType0 = New System.Windows.Forms.ComboBox
        Me.label12 = New System.Windows.Forms.Label
        Me.label11 = New System.Windows.Forms.Label
        Me.label10 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.cboBit = New System.Windows.Forms.ComboBox
        Me.label2 = New System.Windows.Forms.Label
        Me.cboJumper = New System.Windows.Forms.ComboBox
        Me.label69 = New System.Windows.Forms.Label
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.cboPort = New System.Windows.Forms.ComboBox
        Me.cboSlot = New System.Windows.Forms.ComboBox
        Me.label3 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbGroupStatus
        '
        Me.lbGroupStatus.Location = New System.Drawing.Point(111, 61)
        Me.lbGroupStatus.Name = "lbGroupStatus"
        Me.lbGroupStatus.Size = New System.Drawing.Size(91, 14)
        Me.lbGroupStatus.Text = "Offline"
        '
        'label21
        '
        Me.label21.Location = New System.Drawing.Point(6, 61)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(85, 17)
        Me.label21.Text = "Group Status"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(359, 289)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(91, 29)
        Me.btnExit.TabIndex = 327
        Me.btnExit.Text = "Exit"
        '
        'btnAIAll
        '
        Me.btnAIAll.Location = New System.Drawing.Point(251, 289)
        Me.btnAIAll.Name = "btnAIAll"
        Me.btnAIAll.Size = New System.Drawing.Size(91, 29)
        Me.btnAIAll.TabIndex = 326
        Me.btnAIAll.Text = "Read AI All"
        '
        'btnAICh
        '
        Me.btnAICh.Location = New System.Drawing.Point(120, 289)
        Me.btnAICh.Name = "btnAICh"
        Me.btnAICh.Size = New System.Drawing.Size(105, 29)
        Me.btnAICh.TabIndex = 325
        Me.btnAICh.Text = "Read AI by Ch"
        '
        'btnAI
        '
        Me.btnAI.Location = New System.Drawing.Point(6, 289)
        Me.btnAI.Name = "btnAI"
        Me.btnAI.Size = New System.Drawing.Size(98, 29)
        Me.btnAI.TabIndex = 324
        Me.btnAI.Text = "Read AI Basic"
        '
        'txtAI15
        '
        Me.txtAI15.Location = New System.Drawing.Point(399, 261)
        Me.txtAI15.Name = "txtAI15"
        Me.txtAI15.Size = New System.Drawing.Size(88, 23)
        Me.txtAI15.TabIndex = 323
        '
        'txtAI14
        '
        Me.txtAI14.Location = New System.Drawing.Point(399, 236)
        Me.txtAI14.Name = "txtAI14"
        Me.txtAI14.Size = New System.Drawing.Size(88, 23)
        Me.txtAI14.TabIndex = 322
        '
        'txtAI13
        '
        Me.txtAI13.Location = New System.Drawing.Point(399, 211)
        Me.txtAI13.Name = "txtAI13"
        Me.txtAI13.Size = New System.Drawing.Size(88, 23)
        Me.txtAI13.TabIndex = 321
        '
        'txtAI12
        '
        Me.txtAI12.Location = New System.Drawing.Point(399, 186)
        Me.txtAI12.Name = "txtAI12"
        Me.txtAI12.Size = New System.Drawing.Size(88, 23)
        Me.txtAI12.TabIndex = 320
        '
        'txtAI11
        '
        Me.txtAI11.Location = New System.Drawing.Point(399, 161)
        Me.txtAI11.Name = "txtAI11"
        Me.txtAI11.Size = New System.Drawing.Size(88, 23)
        Me.txtAI11.TabIndex = 319
        '
        'txtAI10
        '
        Me.txtAI10.Location = New System.Drawing.Point(399, 136)
        Me.txtAI10.Name = "txtAI10"
        Me.txtAI10.Size = New System.Drawing.Size(88, 23)
        Me.txtAI10.TabIndex = 318
        '
        'txtAI9
        '
        Me.txtAI9.Location = New System.Drawing.Point(399, 111)
        Me.txtAI9.Name = "txtAI9"
        Me.txtAI9.Size = New System.Drawing.Size(88, 23)
        Me.txtAI9.TabIndex = 317
        '
        'txtAI8
        '
        Me.txtAI8.Location = New System.Drawing.Point(399, 86)
        Me.txtAI8.Name = "txtAI8"
        Me.txtAI8.Size = New System.Drawing.Size(88, 23)
        Me.txtAI8.TabIndex = 316
        '
        'cboType15
        '
        Me.cboType15.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType15.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType15.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType15.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType15.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType15.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType15.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType15.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType15.Location = New System.Drawing.Point(295, 260)
        Me.cboType15.Name = "cboType15"
        Me.cboType15.Size = New System.Drawing.Size(98, 23)
        Me.cboType15.TabIndex = 315
        '
        'cboType14
        '
        Me.cboType14.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType14.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType14.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType14.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType14.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType14.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType14.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType14.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType14.Location = New System.Drawing.Point(295, 235)
        Me.cboType14.Name = "cboType14"
        Me.cboType14.Size = New System.Drawing.Size(98, 23)
        Me.cboType14.TabIndex = 314
        '
        'cboType13
        '
        Me.cboType13.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType13.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType13.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType13.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType13.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType13.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType13.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType13.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType13.Location = New System.Drawing.Point(295, 210)
        Me.cboType13.Name = "cboType13"
        Me.cboType13.Size = New System.Drawing.Size(98, 23)
        Me.cboType13.TabIndex = 313
        '
        'cboType12
        '
        Me.cboType12.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType12.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType12.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType12.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType12.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType12.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType12.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType12.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType12.Location = New System.Drawing.Point(295, 185)
        Me.cboType12.Name = "cboType12"
        Me.cboType12.Size = New System.Drawing.Size(98, 23)
        Me.cboType12.TabIndex = 312
        '
        'cboType11
        '
        Me.cboType11.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType11.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType11.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType11.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType11.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType11.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType11.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType11.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType11.Location = New System.Drawing.Point(295, 161)
        Me.cboType11.Name = "cboType11"
        Me.cboType11.Size = New System.Drawing.Size(98, 23)
        Me.cboType11.TabIndex = 311
        '
        'cboType10
        '
        Me.cboType10.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType10.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType10.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType10.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType10.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType10.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType10.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType10.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType10.Location = New System.Drawing.Point(295, 136)
        Me.cboType10.Name = "cboType10"
        Me.cboType10.Size = New System.Drawing.Size(98, 23)
        Me.cboType10.TabIndex = 310
        '
        'cboType9
        '
        Me.cboType9.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType9.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType9.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType9.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType9.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType9.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType9.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType9.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType9.Location = New System.Drawing.Point(295, 111)
        Me.cboType9.Name = "cboType9"
        Me.cboType9.Size = New System.Drawing.Size(98, 23)
        Me.cboType9.TabIndex = 309
        '
        'cboType8
        '
        Me.cboType8.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType8.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType8.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType8.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType8.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType8.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType8.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType8.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType8.Location = New System.Drawing.Point(295, 86)
        Me.cboType8.Name = "cboType8"
        Me.cboType8.Size = New System.Drawing.Size(98, 23)
        Me.cboType8.TabIndex = 308
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(250, 261)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(46, 23)
        Me.label13.Text = "CH:15"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(250, 111)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(46, 23)
        Me.label14.Text = "CH:9"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(250, 136)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(46, 23)
        Me.label15.Text = "CH:10"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(250, 161)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(46, 23)
        Me.label16.Text = "CH:11"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(250, 186)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(46, 23)
        Me.label17.Text = "CH:12"
        '
        'label18
        '
        Me.label18.Location = New System.Drawing.Point(250, 211)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(46, 23)
        Me.label18.Text = "CH:13"
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(250, 238)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(46, 23)
        Me.label19.Text = "CH:14"
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(250, 86)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(46, 23)
        Me.label20.Text = "CH:8"
        '
        'txtAI7
        '
        Me.txtAI7.Location = New System.Drawing.Point(150, 261)
        Me.txtAI7.Name = "txtAI7"
        Me.txtAI7.Size = New System.Drawing.Size(88, 23)
        Me.txtAI7.TabIndex = 307
        '
        'txtAI6
        '
        Me.txtAI6.Location = New System.Drawing.Point(150, 236)
        Me.txtAI6.Name = "txtAI6"
        Me.txtAI6.Size = New System.Drawing.Size(88, 23)
        Me.txtAI6.TabIndex = 306
        '
        'txtAI5
        '
        Me.txtAI5.Location = New System.Drawing.Point(150, 211)
        Me.txtAI5.Name = "txtAI5"
        Me.txtAI5.Size = New System.Drawing.Size(88, 23)
        Me.txtAI5.TabIndex = 305
        '
        'txtAI4
        '
        Me.txtAI4.Location = New System.Drawing.Point(150, 186)
        Me.txtAI4.Name = "txtAI4"
        Me.txtAI4.Size = New System.Drawing.Size(88, 23)
        Me.txtAI4.TabIndex = 304
        '
        'txtAI3
        '
        Me.txtAI3.Location = New System.Drawing.Point(150, 161)
        Me.txtAI3.Name = "txtAI3"
        Me.txtAI3.Size = New System.Drawing.Size(88, 23)
        Me.txtAI3.TabIndex = 303
        '
        'txtAI2
        '
        Me.txtAI2.Location = New System.Drawing.Point(150, 136)
        Me.txtAI2.Name = "txtAI2"
        Me.txtAI2.Size = New System.Drawing.Size(88, 23)
        Me.txtAI2.TabIndex = 302
        '
        'txtAI1
        '
        Me.txtAI1.Location = New System.Drawing.Point(150, 111)
        Me.txtAI1.Name = "txtAI1"
        Me.txtAI1.Size = New System.Drawing.Size(88, 23)
        Me.txtAI1.TabIndex = 301
        '
        'txtAI0
        '
        Me.txtAI0.Location = New System.Drawing.Point(150, 86)
        Me.txtAI0.Name = "txtAI0"
        Me.txtAI0.Size = New System.Drawing.Size(88, 23)
        Me.txtAI0.TabIndex = 300
        '
        'cboType7
        '
        Me.cboType7.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType7.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType7.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType7.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType7.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType7.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType7.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType7.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType7.Location = New System.Drawing.Point(46, 260)
        Me.cboType7.Name = "cboType7"
        Me.cboType7.Size = New System.Drawing.Size(98, 23)
        Me.cboType7.TabIndex = 299
        '
        'cboType6
        '
        Me.cboType6.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType6.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType6.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType6.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType6.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType6.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType6.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType6.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType6.Location = New System.Drawing.Point(46, 235)
        Me.cboType6.Name = "cboType6"
        Me.cboType6.Size = New System.Drawing.Size(98, 23)
        Me.cboType6.TabIndex = 298
        '
        'cboType5
        '
        Me.cboType5.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType5.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType5.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType5.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType5.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType5.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType5.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType5.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType5.Location = New System.Drawing.Point(46, 210)
        Me.cboType5.Name = "cboType5"
        Me.cboType5.Size = New System.Drawing.Size(98, 23)
        Me.cboType5.TabIndex = 297
        '
        'cboType4
        '
        Me.cboType4.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType4.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType4.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType4.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType4.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType4.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType4.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType4.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType4.Location = New System.Drawing.Point(46, 185)
        Me.cboType4.Name = "cboType4"
        Me.cboType4.Size = New System.Drawing.Size(98, 23)
        Me.cboType4.TabIndex = 296
        '
        'cboType3
        '
        Me.cboType3.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType3.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType3.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType3.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType3.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType3.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType3.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType3.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType3.Location = New System.Drawing.Point(46, 161)
        Me.cboType3.Name = "cboType3"
        Me.cboType3.Size = New System.Drawing.Size(98, 23)
        Me.cboType3.TabIndex = 295
        '
        'cboType2
        '
        Me.cboType2.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType2.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType2.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType2.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType2.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType2.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType2.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType2.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType2.Location = New System.Drawing.Point(46, 136)
        Me.cboType2.Name = "cboType2"
        Me.cboType2.Size = New System.Drawing.Size(98, 23)
        Me.cboType2.TabIndex = 294
        '
        'cboType1
        '
        Me.cboType1.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType1.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType1.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType1.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType1.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType1.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType1.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType1.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType1.Location = New System.Drawing.Point(46, 111)
        Me.cboType1.Name = "cboType1"
        Me.cboType1.Size = New System.Drawing.Size(98, 23)
        Me.cboType1.TabIndex = 293
        '
        'cboType0
        '
        Me.cboType0.Items.Add("[0x7]  4 ~ 20 mA         ")
        Me.cboType0.Items.Add("[0x8]  +/-10 V           ")
        Me.cboType0.Items.Add("[0x9]  +/-5 V            ")
        Me.cboType0.Items.Add("[0xa]  +/-1 V            ")
        Me.cboType0.Items.Add("[0xb]  +/-500 mV         ")
        Me.cboType0.Items.Add("[0xc]  +/-150 mV         ")
        Me.cboType0.Items.Add("[0xd]  +/-20 mA          ")
        Me.cboType0.Items.Add("[0x1a] 0 ~ 20 mA         ")
        Me.cboType0.Location = New System.Drawing.Point(46, 86)
        Me.cboType0.Name = "cboType0"
        Me.cboType0.Size = New System.Drawing.Size(98, 23)
        Me.cboType0.TabIndex = 292
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(6, 261)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(46, 23)
        Me.label12.Text = "CH:7"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(6, 111)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(46, 23)
        Me.label11.Text = "CH:1"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(6, 136)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(46, 23)
        Me.label10.Text = "CH:2"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(6, 161)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(46, 23)
        Me.label9.Text = "CH:3"
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(6, 186)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(46, 23)
        Me.label8.Text = "CH:4"
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(6, 211)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(46, 23)
        Me.label7.Text = "CH:5"
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(6, 238)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(46, 23)
        Me.label6.Text = "CH:6"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(6, 86)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(46, 23)
        Me.label5.Text = "CH:0"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(264, 54)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(119, 24)
        Me.label4.Text = "12-Bit/16-Bit Mode"
        '
        'cboBit
        '
        Me.cboBit.Items.Add("12-Bit")
        Me.cboBit.Items.Add("16-Bit")
        Me.cboBit.Location = New System.Drawing.Point(389, 57)
        Me.cboBit.Name = "cboBit"
        Me.cboBit.Size = New System.Drawing.Size(98, 23)
        Me.cboBit.TabIndex = 291
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(223, 31)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(160, 24)
        Me.label2.Text = "Single_Ended/Differential"
        '
        'cboJumper
        '
        Me.cboJumper.Items.Add("Differential")
        Me.cboJumper.Items.Add("Single-Ended")
        Me.cboJumper.Location = New System.Drawing.Point(389, 30)
        Me.cboJumper.Name = "cboJumper"
        Me.cboJumper.Size = New System.Drawing.Size(98, 23)
        Me.cboJumper.TabIndex = 290
        '
        'label69
        '
        Me.label69.Location = New System.Drawing.Point(264, 6)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(119, 22)
        Me.label69.Text = "FR-2017 AI Group"
        '
        'cboGroup
        '
        Me.cboGroup.Items.Add("Group 8")
        Me.cboGroup.Items.Add("Group 9")
        Me.cboGroup.Items.Add("Group 10")
        Me.cboGroup.Items.Add("Group 11")
        Me.cboGroup.Items.Add("Group 12")
        Me.cboGroup.Items.Add("Group 13")
        Me.cboGroup.Items.Add("Group 14")
        Me.cboGroup.Items.Add("Group 15")
        Me.cboGroup.Location = New System.Drawing.Point(389, 5)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(98, 23)
        Me.cboGroup.TabIndex = 289
        '
        'cboPort
        '
        Me.cboPort.Items.Add("Port 0")
        Me.cboPort.Items.Add("Port 1")
        Me.cboPort.Location = New System.Drawing.Point(123, 31)
        Me.cboPort.Name = "cboPort"
        Me.cboPort.Size = New System.Drawing.Size(94, 23)
        Me.cboPort.TabIndex = 288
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
        Me.cboSlot.Location = New System.Drawing.Point(123, 6)
        Me.cboSlot.Name = "cboSlot"
        Me.cboSlot.Size = New System.Drawing.Size(94, 23)
        Me.cboSlot.TabIndex = 287
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(6, 32)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(98, 28)
        Me.label3.Text = "I-8172W Port"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(6, 8)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(122, 28)
        Me.label1.Text = "I-8172W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(503, 337)
        Me.Controls.Add(Me.lbGroupStatus)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAIAll)
        Me.Controls.Add(Me.btnAICh)
        Me.Controls.Add(Me.btnAI)
        Me.Controls.Add(Me.txtAI15)
        Me.Controls.Add(Me.txtAI14)
        Me.Controls.Add(Me.txtAI13)
        Me.Controls.Add(Me.txtAI12)
        Me.Controls.Add(Me.txtAI11)
        Me.Controls.Add(Me.txtAI10)
        Me.Controls.Add(Me.txtAI9)
        Me.Controls.Add(Me.txtAI8)
        Me.Controls.Add(Me.cboType15)
        Me.Controls.Add(Me.cboType14)
        Me.Controls.Add(Me.cboType13)
        Me.Controls.Add(Me.cboType12)
        Me.Controls.Add(Me.cboType11)
        Me.Controls.Add(Me.cboType10)
        Me.Controls.Add(Me.cboType9)
        Me.Controls.Add(Me.cboType8)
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
        Me.Controls.Add(Me.cboType7)
        Me.Controls.Add(Me.cboType6)
        Me.Controls.Add(Me.cboType5)
        Me.Controls.Add(Me.cboType4)
        Me.Controls.Add(Me.cboType3)
        Me.Controls.Add(Me.cboType2)
        Me.Controls.Add(Me.cboType1)
        Me.Controls.Add(Me.cboType0)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cboBit)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.cboJumper)
        Me.Controls.Add(Me.label69)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.cboPort)
        Me.Controls.Add(Me.cboSlot)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lbGroupStatus As System.Windows.Forms.Label
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnAIAll As System.Windows.Forms.Button
    Private WithEvents btnAICh As System.Windows.Forms.Button
    Private WithEvents btnAI As System.Windows.Forms.Button
    Private WithEvents txtAI15 As System.Windows.Forms.TextBox
    Private WithEvents txtAI14 As System.Windows.Forms.TextBox
    Private WithEvents txtAI13 As System.Windows.Forms.TextBox
    Private WithEvents txtAI12 As System.Windows.Forms.TextBox
    Private WithEvents txtAI11 As System.Windows.Forms.TextBox
    Private WithEvents txtAI10 As System.Windows.Forms.TextBox
    Private WithEvents txtAI9 As System.Windows.Forms.TextBox
    Private WithEvents txtAI8 As System.Windows.Forms.TextBox
    Private WithEvents cboType15 As System.Windows.Forms.ComboBox
    Private WithEvents cboType14 As System.Windows.Forms.ComboBox
    Private WithEvents cboType13 As System.Windows.Forms.ComboBox
    Private WithEvents cboType12 As System.Windows.Forms.ComboBox
    Private WithEvents cboType11 As System.Windows.Forms.ComboBox
    Private WithEvents cboType10 As System.Windows.Forms.ComboBox
    Private WithEvents cboType9 As System.Windows.Forms.ComboBox
    Private WithEvents cboType8 As System.Windows.Forms.ComboBox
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
    Private WithEvents cboType7 As System.Windows.Forms.ComboBox
    Private WithEvents cboType6 As System.Windows.Forms.ComboBox
    Private WithEvents cboType5 As System.Windows.Forms.ComboBox
    Private WithEvents cboType4 As System.Windows.Forms.ComboBox
    Private WithEvents cboType3 As System.Windows.Forms.ComboBox
    Private WithEvents cboType2 As System.Windows.Forms.ComboBox
    Private WithEvents cboType1 As System.Windows.Forms.ComboBox
    Private WithEvents cboType0 As System.Windows.Forms.ComboBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cboBit As System.Windows.Forms.ComboBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents cboJumper As System.Windows.Forms.ComboBox
    Private WithEvents label69 As System.Windows.Forms.Label
    Private WithEvents cboGroup As System.Windows.Forms.ComboBox
    Private WithEvents cboPort As System.Windows.Forms.ComboBox
    Private WithEvents cboSlot As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
End Class
