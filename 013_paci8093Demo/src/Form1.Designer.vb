<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub 'Dispose

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label7 = New System.Windows.Forms.Label
        Me.ckLatch2 = New System.Windows.Forms.CheckBox
        Me.ckLatch1 = New System.Windows.Forms.CheckBox
        Me.ckLatch0 = New System.Windows.Forms.CheckBox
        Me.txtEn2 = New System.Windows.Forms.TextBox
        Me.txtEn1 = New System.Windows.Forms.TextBox
        Me.txtEn0 = New System.Windows.Forms.TextBox
        Me.label15 = New System.Windows.Forms.Label
        Me.label16 = New System.Windows.Forms.Label
        Me.label17 = New System.Windows.Forms.Label
        Me.label14 = New System.Windows.Forms.Label
        Me.cmdPreset2 = New System.Windows.Forms.Button
        Me.cmdPreset1 = New System.Windows.Forms.Button
        Me.cmdPreset0 = New System.Windows.Forms.Button
        Me.txtFreq2 = New System.Windows.Forms.TextBox
        Me.txtFreq1 = New System.Windows.Forms.TextBox
        Me.txtFreq0 = New System.Windows.Forms.TextBox
        Me.txtPreset2 = New System.Windows.Forms.TextBox
        Me.txtPreset1 = New System.Windows.Forms.TextBox
        Me.txtPreset0 = New System.Windows.Forms.TextBox
        Me.label13 = New System.Windows.Forms.Label
        Me.ckXOR2 = New System.Windows.Forms.CheckBox
        Me.ckXOR1 = New System.Windows.Forms.CheckBox
        Me.ckXOR0 = New System.Windows.Forms.CheckBox
        Me.label9 = New System.Windows.Forms.Label
        Me.txtZ2 = New System.Windows.Forms.TextBox
        Me.txtZ1 = New System.Windows.Forms.TextBox
        Me.txtZ0 = New System.Windows.Forms.TextBox
        Me.label8 = New System.Windows.Forms.Label
        Me.txtL2 = New System.Windows.Forms.TextBox
        Me.txtL1 = New System.Windows.Forms.TextBox
        Me.txtL0 = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.txtFirmware = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.txtLibDate = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.txtLibVer = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.cboMode = New System.Windows.Forms.ComboBox
        Me.cboSlotIndex = New System.Windows.Forms.ComboBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtCH02 = New System.Windows.Forms.TextBox
        Me.label12 = New System.Windows.Forms.Label
        Me.txtCH01 = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.txtCH00 = New System.Windows.Forms.TextBox
        Me.label10 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(327, 97)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(129, 18)
        Me.label7.Text = "Latch Enable Status"
        '
        'ckLatch2
        '
        Me.ckLatch2.Location = New System.Drawing.Point(396, 177)
        Me.ckLatch2.Name = "ckLatch2"
        Me.ckLatch2.Size = New System.Drawing.Size(146, 24)
        Me.ckLatch2.TabIndex = 246
        Me.ckLatch2.Tag = "2"
        Me.ckLatch2.Text = "Enable Latch Index"
        '
        'ckLatch1
        '
        Me.ckLatch1.Location = New System.Drawing.Point(396, 148)
        Me.ckLatch1.Name = "ckLatch1"
        Me.ckLatch1.Size = New System.Drawing.Size(146, 24)
        Me.ckLatch1.TabIndex = 245
        Me.ckLatch1.Tag = "1"
        Me.ckLatch1.Text = "Enable Latch Index"
        '
        'ckLatch0
        '
        Me.ckLatch0.Location = New System.Drawing.Point(396, 120)
        Me.ckLatch0.Name = "ckLatch0"
        Me.ckLatch0.Size = New System.Drawing.Size(146, 24)
        Me.ckLatch0.TabIndex = 244
        Me.ckLatch0.Tag = "0"
        Me.ckLatch0.Text = "Enable Latch Index"
        '
        'txtEn2
        '
        Me.txtEn2.Location = New System.Drawing.Point(351, 178)
        Me.txtEn2.Name = "txtEn2"
        Me.txtEn2.Size = New System.Drawing.Size(26, 23)
        Me.txtEn2.TabIndex = 243
        '
        'txtEn1
        '
        Me.txtEn1.Location = New System.Drawing.Point(351, 149)
        Me.txtEn1.Name = "txtEn1"
        Me.txtEn1.Size = New System.Drawing.Size(26, 23)
        Me.txtEn1.TabIndex = 242
        '
        'txtEn0
        '
        Me.txtEn0.Location = New System.Drawing.Point(351, 120)
        Me.txtEn0.Name = "txtEn0"
        Me.txtEn0.Size = New System.Drawing.Size(26, 23)
        Me.txtEn0.TabIndex = 241
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(12, 291)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 28)
        Me.label15.Text = "CH:02"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(12, 262)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(42, 28)
        Me.label16.Text = "CH:01"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(12, 233)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(42, 28)
        Me.label17.Text = "CH:00"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(206, 209)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(77, 24)
        Me.label14.Text = "Frequency"
        '
        'cmdPreset2
        '
        Me.cmdPreset2.Location = New System.Drawing.Point(170, 183)
        Me.cmdPreset2.Name = "cmdPreset2"
        Me.cmdPreset2.Size = New System.Drawing.Size(34, 21)
        Me.cmdPreset2.TabIndex = 240
        Me.cmdPreset2.Tag = "2"
        Me.cmdPreset2.Text = "Set"
        '
        'cmdPreset1
        '
        Me.cmdPreset1.Location = New System.Drawing.Point(170, 154)
        Me.cmdPreset1.Name = "cmdPreset1"
        Me.cmdPreset1.Size = New System.Drawing.Size(34, 23)
        Me.cmdPreset1.TabIndex = 239
        Me.cmdPreset1.Tag = "1"
        Me.cmdPreset1.Text = "Set"
        '
        'cmdPreset0
        '
        Me.cmdPreset0.Location = New System.Drawing.Point(170, 124)
        Me.cmdPreset0.Name = "cmdPreset0"
        Me.cmdPreset0.Size = New System.Drawing.Size(34, 24)
        Me.cmdPreset0.TabIndex = 238
        Me.cmdPreset0.Tag = "0"
        Me.cmdPreset0.Text = "Set"
        '
        'txtFreq2
        '
        Me.txtFreq2.Location = New System.Drawing.Point(206, 290)
        Me.txtFreq2.Name = "txtFreq2"
        Me.txtFreq2.Size = New System.Drawing.Size(93, 23)
        Me.txtFreq2.TabIndex = 237
        '
        'txtFreq1
        '
        Me.txtFreq1.Location = New System.Drawing.Point(206, 261)
        Me.txtFreq1.Name = "txtFreq1"
        Me.txtFreq1.Size = New System.Drawing.Size(93, 23)
        Me.txtFreq1.TabIndex = 236
        '
        'txtFreq0
        '
        Me.txtFreq0.Location = New System.Drawing.Point(206, 233)
        Me.txtFreq0.Name = "txtFreq0"
        Me.txtFreq0.Size = New System.Drawing.Size(93, 23)
        Me.txtFreq0.TabIndex = 235
        '
        'txtPreset2
        '
        Me.txtPreset2.Location = New System.Drawing.Point(56, 180)
        Me.txtPreset2.Name = "txtPreset2"
        Me.txtPreset2.Size = New System.Drawing.Size(108, 23)
        Me.txtPreset2.TabIndex = 234
        Me.txtPreset2.Text = "0"
        '
        'txtPreset1
        '
        Me.txtPreset1.Location = New System.Drawing.Point(56, 151)
        Me.txtPreset1.Name = "txtPreset1"
        Me.txtPreset1.Size = New System.Drawing.Size(108, 23)
        Me.txtPreset1.TabIndex = 233
        Me.txtPreset1.Text = "0"
        '
        'txtPreset0
        '
        Me.txtPreset0.Location = New System.Drawing.Point(56, 124)
        Me.txtPreset0.Name = "txtPreset0"
        Me.txtPreset0.Size = New System.Drawing.Size(108, 23)
        Me.txtPreset0.TabIndex = 232
        Me.txtPreset0.Text = "0"
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(56, 97)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(120, 18)
        Me.label13.Text = "Preset Value (Hex)"
        '
        'ckXOR2
        '
        Me.ckXOR2.Location = New System.Drawing.Point(210, 179)
        Me.ckXOR2.Name = "ckXOR2"
        Me.ckXOR2.Size = New System.Drawing.Size(83, 24)
        Me.ckXOR2.TabIndex = 231
        Me.ckXOR2.Tag = "2"
        Me.ckXOR2.Text = "XOR Bit"
        '
        'ckXOR1
        '
        Me.ckXOR1.Location = New System.Drawing.Point(210, 150)
        Me.ckXOR1.Name = "ckXOR1"
        Me.ckXOR1.Size = New System.Drawing.Size(83, 24)
        Me.ckXOR1.TabIndex = 230
        Me.ckXOR1.Tag = "1"
        Me.ckXOR1.Text = "XOR Bit"
        '
        'ckXOR0
        '
        Me.ckXOR0.Location = New System.Drawing.Point(210, 122)
        Me.ckXOR0.Name = "ckXOR0"
        Me.ckXOR0.Size = New System.Drawing.Size(83, 24)
        Me.ckXOR0.TabIndex = 229
        Me.ckXOR0.Tag = "0"
        Me.ckXOR0.Text = "XOR Bit"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(275, 95)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(59, 24)
        Me.label9.Text = "Z_Index"
        '
        'txtZ2
        '
        Me.txtZ2.Location = New System.Drawing.Point(294, 179)
        Me.txtZ2.Name = "txtZ2"
        Me.txtZ2.Size = New System.Drawing.Size(27, 23)
        Me.txtZ2.TabIndex = 228
        '
        'txtZ1
        '
        Me.txtZ1.Location = New System.Drawing.Point(294, 150)
        Me.txtZ1.Name = "txtZ1"
        Me.txtZ1.Size = New System.Drawing.Size(27, 23)
        Me.txtZ1.TabIndex = 227
        '
        'txtZ0
        '
        Me.txtZ0.Location = New System.Drawing.Point(294, 121)
        Me.txtZ0.Name = "txtZ0"
        Me.txtZ0.Size = New System.Drawing.Size(27, 23)
        Me.txtZ0.TabIndex = 226
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(308, 209)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(69, 18)
        Me.label8.Text = "Latched_Z"
        '
        'txtL2
        '
        Me.txtL2.Location = New System.Drawing.Point(324, 290)
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Size = New System.Drawing.Size(26, 23)
        Me.txtL2.TabIndex = 225
        '
        'txtL1
        '
        Me.txtL1.Location = New System.Drawing.Point(324, 261)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Size = New System.Drawing.Size(26, 23)
        Me.txtL1.TabIndex = 224
        '
        'txtL0
        '
        Me.txtL0.Location = New System.Drawing.Point(324, 232)
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(26, 23)
        Me.txtL0.TabIndex = 223
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(81, 209)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(100, 24)
        Me.label5.Text = "Encoder Value"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(378, 256)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(129, 28)
        Me.btnReset.TabIndex = 221
        Me.btnReset.Text = "Reset Encoder"
        '
        'txtFirmware
        '
        Me.txtFirmware.Location = New System.Drawing.Point(451, 67)
        Me.txtFirmware.Name = "txtFirmware"
        Me.txtFirmware.ReadOnly = True
        Me.txtFirmware.Size = New System.Drawing.Size(56, 23)
        Me.txtFirmware.TabIndex = 219
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(338, 68)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(117, 24)
        Me.label2.Text = "Firmware Version"
        '
        'txtLibDate
        '
        Me.txtLibDate.Location = New System.Drawing.Point(267, 67)
        Me.txtLibDate.Name = "txtLibDate"
        Me.txtLibDate.ReadOnly = True
        Me.txtLibDate.Size = New System.Drawing.Size(65, 23)
        Me.txtLibDate.TabIndex = 218
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(187, 68)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(88, 24)
        Me.label6.Text = "Library Date"
        '
        'txtLibVer
        '
        Me.txtLibVer.Location = New System.Drawing.Point(106, 68)
        Me.txtLibVer.Name = "txtLibVer"
        Me.txtLibVer.ReadOnly = True
        Me.txtLibVer.Size = New System.Drawing.Size(75, 23)
        Me.txtLibVer.TabIndex = 217
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(5, 68)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(95, 24)
        Me.label4.Text = "Library Version"
        '
        'cboMode
        '
        Me.cboMode.Items.Add("Stop")
        Me.cboMode.Items.Add("CW/CCW")
        Me.cboMode.Items.Add("Dir/Pulse")
        Me.cboMode.Items.Add("A/B Phase")
        Me.cboMode.Location = New System.Drawing.Point(160, 37)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(150, 23)
        Me.cboMode.TabIndex = 216
        '
        'cboSlotIndex
        '
        Me.cboSlotIndex.Items.Add("Slot 0")
        Me.cboSlotIndex.Items.Add("Slot 1")
        Me.cboSlotIndex.Items.Add("Slot 2")
        Me.cboSlotIndex.Items.Add("Slot 3")
        Me.cboSlotIndex.Items.Add("Slot 4")
        Me.cboSlotIndex.Items.Add("Slot 5")
        Me.cboSlotIndex.Items.Add("Slot 6")
        Me.cboSlotIndex.Items.Add("Slot 7")
        Me.cboSlotIndex.Location = New System.Drawing.Point(160, 8)
        Me.cboSlotIndex.Name = "cboSlotIndex"
        Me.cboSlotIndex.Size = New System.Drawing.Size(150, 23)
        Me.cboSlotIndex.TabIndex = 215
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(378, 291)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(129, 24)
        Me.btnExit.TabIndex = 214
        Me.btnExit.Text = "Exit"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(378, 222)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(129, 28)
        Me.btnRead.TabIndex = 213
        Me.btnRead.Text = "Read Encoder"
        '
        'txtCH02
        '
        Me.txtCH02.Location = New System.Drawing.Point(60, 291)
        Me.txtCH02.Name = "txtCH02"
        Me.txtCH02.Size = New System.Drawing.Size(133, 23)
        Me.txtCH02.TabIndex = 212
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(12, 183)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(42, 28)
        Me.label12.Text = "CH:02"
        '
        'txtCH01
        '
        Me.txtCH01.Location = New System.Drawing.Point(60, 262)
        Me.txtCH01.Name = "txtCH01"
        Me.txtCH01.Size = New System.Drawing.Size(133, 23)
        Me.txtCH01.TabIndex = 211
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(12, 154)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(42, 28)
        Me.label11.Text = "CH:01"
        '
        'txtCH00
        '
        Me.txtCH00.Location = New System.Drawing.Point(60, 233)
        Me.txtCH00.Name = "txtCH00"
        Me.txtCH00.Size = New System.Drawing.Size(133, 23)
        Me.txtCH00.TabIndex = 210
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(12, 125)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(42, 28)
        Me.label10.Text = "CH:00"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(4, 34)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(171, 22)
        Me.label3.Text = "8093W Channel Mode"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(4, 8)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(152, 20)
        Me.label1.Text = "Select 8093W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(546, 328)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.ckLatch2)
        Me.Controls.Add(Me.ckLatch1)
        Me.Controls.Add(Me.ckLatch0)
        Me.Controls.Add(Me.txtEn2)
        Me.Controls.Add(Me.txtEn1)
        Me.Controls.Add(Me.txtEn0)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.cmdPreset2)
        Me.Controls.Add(Me.cmdPreset1)
        Me.Controls.Add(Me.cmdPreset0)
        Me.Controls.Add(Me.txtFreq2)
        Me.Controls.Add(Me.txtFreq1)
        Me.Controls.Add(Me.txtFreq0)
        Me.Controls.Add(Me.txtPreset2)
        Me.Controls.Add(Me.txtPreset1)
        Me.Controls.Add(Me.txtPreset0)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.ckXOR2)
        Me.Controls.Add(Me.ckXOR1)
        Me.Controls.Add(Me.ckXOR0)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.txtZ2)
        Me.Controls.Add(Me.txtZ1)
        Me.Controls.Add(Me.txtZ0)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.txtL2)
        Me.Controls.Add(Me.txtL1)
        Me.Controls.Add(Me.txtL0)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.txtFirmware)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.txtLibDate)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.txtLibVer)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cboMode)
        Me.Controls.Add(Me.cboSlotIndex)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.txtCH02)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.txtCH01)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.txtCH00)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents ckLatch2 As System.Windows.Forms.CheckBox
    Private WithEvents ckLatch1 As System.Windows.Forms.CheckBox
    Private WithEvents ckLatch0 As System.Windows.Forms.CheckBox
    Private WithEvents txtEn2 As System.Windows.Forms.TextBox
    Private WithEvents txtEn1 As System.Windows.Forms.TextBox
    Private WithEvents txtEn0 As System.Windows.Forms.TextBox
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents cmdPreset2 As System.Windows.Forms.Button
    Private WithEvents cmdPreset1 As System.Windows.Forms.Button
    Private WithEvents cmdPreset0 As System.Windows.Forms.Button
    Private WithEvents txtFreq2 As System.Windows.Forms.TextBox
    Private WithEvents txtFreq1 As System.Windows.Forms.TextBox
    Private WithEvents txtFreq0 As System.Windows.Forms.TextBox
    Private WithEvents txtPreset2 As System.Windows.Forms.TextBox
    Private WithEvents txtPreset1 As System.Windows.Forms.TextBox
    Private WithEvents txtPreset0 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents ckXOR2 As System.Windows.Forms.CheckBox
    Private WithEvents ckXOR1 As System.Windows.Forms.CheckBox
    Private WithEvents ckXOR0 As System.Windows.Forms.CheckBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents txtZ2 As System.Windows.Forms.TextBox
    Private WithEvents txtZ1 As System.Windows.Forms.TextBox
    Private WithEvents txtZ0 As System.Windows.Forms.TextBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents txtL2 As System.Windows.Forms.TextBox
    Private WithEvents txtL1 As System.Windows.Forms.TextBox
    Private WithEvents txtL0 As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents btnReset As System.Windows.Forms.Button
    Private WithEvents txtFirmware As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtLibDate As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtLibVer As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cboMode As System.Windows.Forms.ComboBox
    Private WithEvents cboSlotIndex As System.Windows.Forms.ComboBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents txtCH02 As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents txtCH01 As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents txtCH00 As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
End Class
