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
        Me.btnAO3 = New System.Windows.Forms.Button()
        Me.btnAO2 = New System.Windows.Forms.Button()
        Me.btnAO1 = New System.Windows.Forms.Button()
        Me.btnAO0 = New System.Windows.Forms.Button()
        Me.txtAO3 = New System.Windows.Forms.TextBox()
        Me.txtAO2 = New System.Windows.Forms.TextBox()
        Me.txtAO1 = New System.Windows.Forms.TextBox()
        Me.txtAO0 = New System.Windows.Forms.TextBox()
        Me.cboType3 = New System.Windows.Forms.ComboBox()
        Me.cboType2 = New System.Windows.Forms.ComboBox()
        Me.cboType1 = New System.Windows.Forms.ComboBox()
        Me.cboType0 = New System.Windows.Forms.ComboBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.label69 = New System.Windows.Forms.Label()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.cboPort = New System.Windows.Forms.ComboBox()
        Me.cboSlot = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnAO3
        '
        Me.btnAO3.Location = New System.Drawing.Point(263, 194)
        Me.btnAO3.Name = "btnAO3"
        Me.btnAO3.Size = New System.Drawing.Size(105, 19)
        Me.btnAO3.TabIndex = 316
        Me.btnAO3.Tag = "3"
        Me.btnAO3.Text = "Write AO"
        '
        'btnAO2
        '
        Me.btnAO2.Location = New System.Drawing.Point(263, 165)
        Me.btnAO2.Name = "btnAO2"
        Me.btnAO2.Size = New System.Drawing.Size(105, 19)
        Me.btnAO2.TabIndex = 315
        Me.btnAO2.Tag = "2"
        Me.btnAO2.Text = "Write AO"
        '
        'btnAO1
        '
        Me.btnAO1.Location = New System.Drawing.Point(263, 136)
        Me.btnAO1.Name = "btnAO1"
        Me.btnAO1.Size = New System.Drawing.Size(105, 19)
        Me.btnAO1.TabIndex = 314
        Me.btnAO1.Tag = "1"
        Me.btnAO1.Text = "Write AO"
        '
        'btnAO0
        '
        Me.btnAO0.Location = New System.Drawing.Point(263, 106)
        Me.btnAO0.Name = "btnAO0"
        Me.btnAO0.Size = New System.Drawing.Size(105, 19)
        Me.btnAO0.TabIndex = 313
        Me.btnAO0.Tag = "0"
        Me.btnAO0.Text = "Write AO"
        '
        'txtAO3
        '
        Me.txtAO3.Location = New System.Drawing.Point(151, 190)
        Me.txtAO3.Name = "txtAO3"
        Me.txtAO3.Size = New System.Drawing.Size(88, 23)
        Me.txtAO3.TabIndex = 312
        Me.txtAO3.Text = "5"
        '
        'txtAO2
        '
        Me.txtAO2.Location = New System.Drawing.Point(151, 161)
        Me.txtAO2.Name = "txtAO2"
        Me.txtAO2.Size = New System.Drawing.Size(88, 23)
        Me.txtAO2.TabIndex = 311
        Me.txtAO2.Text = "5"
        '
        'txtAO1
        '
        Me.txtAO1.Location = New System.Drawing.Point(151, 132)
        Me.txtAO1.Name = "txtAO1"
        Me.txtAO1.Size = New System.Drawing.Size(88, 23)
        Me.txtAO1.TabIndex = 310
        Me.txtAO1.Text = "5"
        '
        'txtAO0
        '
        Me.txtAO0.Location = New System.Drawing.Point(151, 103)
        Me.txtAO0.Name = "txtAO0"
        Me.txtAO0.Size = New System.Drawing.Size(88, 23)
        Me.txtAO0.TabIndex = 309
        Me.txtAO0.Text = "5"
        '
        'cboType3
        '
        Me.cboType3.Items.Add("[0x30] 0 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Items.Add("[0x31] 4 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Items.Add("[0x32] 0V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Items.Add("[0x33] -10V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Items.Add("[0x34] 0V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Items.Add("[0x35] -5V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType3.Location = New System.Drawing.Point(47, 190)
        Me.cboType3.Name = "cboType3"
        Me.cboType3.Size = New System.Drawing.Size(98, 23)
        Me.cboType3.TabIndex = 308
        '
        'cboType2
        '
        Me.cboType2.Items.Add("[0x30] 0 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Items.Add("[0x31] 4 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Items.Add("[0x32] 0V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Items.Add("[0x33] -10V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Items.Add("[0x34] 0V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Items.Add("[0x35] -5V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType2.Location = New System.Drawing.Point(47, 161)
        Me.cboType2.Name = "cboType2"
        Me.cboType2.Size = New System.Drawing.Size(98, 23)
        Me.cboType2.TabIndex = 307
        '
        'cboType1
        '
        Me.cboType1.Items.Add("[0x30] 0 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Items.Add("[0x31] 4 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Items.Add("[0x32] 0V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Items.Add("[0x33] -10V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Items.Add("[0x34] 0V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Items.Add("[0x35] -5V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType1.Location = New System.Drawing.Point(47, 132)
        Me.cboType1.Name = "cboType1"
        Me.cboType1.Size = New System.Drawing.Size(98, 23)
        Me.cboType1.TabIndex = 306
        '
        'cboType0
        '
        Me.cboType0.Items.Add("[0x30] 0 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Items.Add("[0x31] 4 ~ 20mA" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Items.Add("[0x32] 0V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Items.Add("[0x33] -10V ~ +10V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Items.Add("[0x34] 0V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Items.Add("[0x35] -5V ~ +5V" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.cboType0.Location = New System.Drawing.Point(47, 103)
        Me.cboType0.Name = "cboType0"
        Me.cboType0.Size = New System.Drawing.Size(98, 23)
        Me.cboType0.TabIndex = 305
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(7, 132)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(46, 23)
        Me.label11.Text = "CH:1"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(7, 161)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(46, 23)
        Me.label10.Text = "CH:2"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(7, 190)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(46, 23)
        Me.label9.Text = "CH:3"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(7, 103)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(46, 23)
        Me.label5.Text = "CH:0"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(263, 13)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(91, 81)
        Me.btnExit.TabIndex = 304
        Me.btnExit.Text = "Exit"
        '
        'label69
        '
        Me.label69.Location = New System.Drawing.Point(4, 71)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(123, 24)
        Me.label69.Text = "FR-2024 AO Group"
        '
        'cboGroup
        '
        Me.cboGroup.Items.Add("Group 0")
        Me.cboGroup.Items.Add("Group 1")
        Me.cboGroup.Items.Add("Group 2")
        Me.cboGroup.Items.Add("Group 3")
        Me.cboGroup.Items.Add("Group 4")
        Me.cboGroup.Items.Add("Group 5")
        Me.cboGroup.Items.Add("Group 6")
        Me.cboGroup.Items.Add("Group 7")
        Me.cboGroup.Location = New System.Drawing.Point(129, 71)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(98, 23)
        Me.cboGroup.TabIndex = 303
        '
        'cboPort
        '
        Me.cboPort.Items.Add("Port 0")
        Me.cboPort.Items.Add("Port 1")
        Me.cboPort.Location = New System.Drawing.Point(129, 40)
        Me.cboPort.Name = "cboPort"
        Me.cboPort.Size = New System.Drawing.Size(94, 23)
        Me.cboPort.TabIndex = 302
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
        Me.cboSlot.Location = New System.Drawing.Point(129, 11)
        Me.cboSlot.Name = "cboSlot"
        Me.cboSlot.Size = New System.Drawing.Size(94, 23)
        Me.cboSlot.TabIndex = 301
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 41)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(98, 28)
        Me.label3.Text = "I-8172W Port"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 13)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(122, 28)
        Me.label1.Text = "I-8172W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(387, 225)
        Me.Controls.Add(Me.btnAO3)
        Me.Controls.Add(Me.btnAO2)
        Me.Controls.Add(Me.btnAO1)
        Me.Controls.Add(Me.btnAO0)
        Me.Controls.Add(Me.txtAO3)
        Me.Controls.Add(Me.txtAO2)
        Me.Controls.Add(Me.txtAO1)
        Me.Controls.Add(Me.txtAO0)
        Me.Controls.Add(Me.cboType3)
        Me.Controls.Add(Me.cboType2)
        Me.Controls.Add(Me.cboType1)
        Me.Controls.Add(Me.cboType0)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.btnExit)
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
    Private WithEvents btnAO3 As System.Windows.Forms.Button
    Private WithEvents btnAO2 As System.Windows.Forms.Button
    Private WithEvents btnAO1 As System.Windows.Forms.Button
    Private WithEvents btnAO0 As System.Windows.Forms.Button
    Private WithEvents txtAO3 As System.Windows.Forms.TextBox
    Private WithEvents txtAO2 As System.Windows.Forms.TextBox
    Private WithEvents txtAO1 As System.Windows.Forms.TextBox
    Private WithEvents txtAO0 As System.Windows.Forms.TextBox
    Private WithEvents cboType3 As System.Windows.Forms.ComboBox
    Private WithEvents cboType2 As System.Windows.Forms.ComboBox
    Private WithEvents cboType1 As System.Windows.Forms.ComboBox
    Private WithEvents cboType0 As System.Windows.Forms.ComboBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents label69 As System.Windows.Forms.Label
    Private WithEvents cboGroup As System.Windows.Forms.ComboBox
    Private WithEvents cboPort As System.Windows.Forms.ComboBox
    Private WithEvents cboSlot As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
End Class
