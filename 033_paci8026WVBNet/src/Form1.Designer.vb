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

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button
        Me.timer1 = New System.Windows.Forms.Timer
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.tabPage1 = New System.Windows.Forms.TabPage
        Me.label1 = New System.Windows.Forms.Label
        Me.cboSlotIndex = New System.Windows.Forms.ComboBox
        Me.label4 = New System.Windows.Forms.Label
        Me.txtLibVer = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.txtLibDate = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.txtFirmware = New System.Windows.Forms.TextBox
        Me.tabPage4 = New System.Windows.Forms.TabPage
        Me.label7 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.lbDOVal = New System.Windows.Forms.Label
        Me.lbDIVal = New System.Windows.Forms.Label
        Me.btnWriteDO = New System.Windows.Forms.Button
        Me.txtDOOut = New System.Windows.Forms.TextBox
        Me.tabPage2 = New System.Windows.Forms.TabPage
        Me.label9 = New System.Windows.Forms.Label
        Me.cboAIGain = New System.Windows.Forms.ComboBox
        Me.txtAI5 = New System.Windows.Forms.TextBox
        Me.label15 = New System.Windows.Forms.Label
        Me.txtAI4 = New System.Windows.Forms.TextBox
        Me.label16 = New System.Windows.Forms.Label
        Me.txtAI3 = New System.Windows.Forms.TextBox
        Me.label13 = New System.Windows.Forms.Label
        Me.txtAI2 = New System.Windows.Forms.TextBox
        Me.label12 = New System.Windows.Forms.Label
        Me.txtAI1 = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.txtAI0 = New System.Windows.Forms.TextBox
        Me.label10 = New System.Windows.Forms.Label
        Me.tabPage3 = New System.Windows.Forms.TabPage
        Me.btnAO1 = New System.Windows.Forms.Button
        Me.btnAO0 = New System.Windows.Forms.Button
        Me.label18 = New System.Windows.Forms.Label
        Me.cboAOGain = New System.Windows.Forms.ComboBox
        Me.txtAO1 = New System.Windows.Forms.TextBox
        Me.txtAO0 = New System.Windows.Forms.TextBox
        Me.button2 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(7, 286)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(77, 23)
        Me.btnExit.TabIndex = 343
        Me.btnExit.Text = "Exit"
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage4)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.tabControl1.Location = New System.Drawing.Point(3, 3)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(475, 277)
        Me.tabControl1.TabIndex = 344
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.label1)
        Me.tabPage1.Controls.Add(Me.cboSlotIndex)
        Me.tabPage1.Controls.Add(Me.label4)
        Me.tabPage1.Controls.Add(Me.txtLibVer)
        Me.tabPage1.Controls.Add(Me.label6)
        Me.tabPage1.Controls.Add(Me.txtLibDate)
        Me.tabPage1.Controls.Add(Me.label2)
        Me.tabPage1.Controls.Add(Me.txtFirmware)
        Me.tabPage1.Location = New System.Drawing.Point(4, 25)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Size = New System.Drawing.Size(467, 248)
        Me.tabPage1.Text = "Configurations"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(6, 11)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(67, 23)
        Me.label1.Text = "slot Index"
        '
        'cboSlotIndex
        '
        Me.cboSlotIndex.Location = New System.Drawing.Point(79, 11)
        Me.cboSlotIndex.Name = "cboSlotIndex"
        Me.cboSlotIndex.Size = New System.Drawing.Size(88, 23)
        Me.cboSlotIndex.TabIndex = 67
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(6, 40)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(52, 17)
        Me.label4.Text = "Library "
        '
        'txtLibVer
        '
        Me.txtLibVer.Location = New System.Drawing.Point(79, 40)
        Me.txtLibVer.Name = "txtLibVer"
        Me.txtLibVer.ReadOnly = True
        Me.txtLibVer.Size = New System.Drawing.Size(62, 23)
        Me.txtLibVer.TabIndex = 90
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(147, 44)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(80, 19)
        Me.label6.Text = "Library Date"
        '
        'txtLibDate
        '
        Me.txtLibDate.Location = New System.Drawing.Point(233, 40)
        Me.txtLibDate.Name = "txtLibDate"
        Me.txtLibDate.ReadOnly = True
        Me.txtLibDate.Size = New System.Drawing.Size(90, 23)
        Me.txtLibDate.TabIndex = 92
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(335, 42)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(67, 21)
        Me.label2.Text = "Firmware "
        '
        'txtFirmware
        '
        Me.txtFirmware.Location = New System.Drawing.Point(398, 40)
        Me.txtFirmware.Name = "txtFirmware"
        Me.txtFirmware.ReadOnly = True
        Me.txtFirmware.Size = New System.Drawing.Size(58, 23)
        Me.txtFirmware.TabIndex = 95
        '
        'tabPage4
        '
        Me.tabPage4.Controls.Add(Me.label7)
        Me.tabPage4.Controls.Add(Me.label5)
        Me.tabPage4.Controls.Add(Me.label3)
        Me.tabPage4.Controls.Add(Me.lbDOVal)
        Me.tabPage4.Controls.Add(Me.lbDIVal)
        Me.tabPage4.Controls.Add(Me.btnWriteDO)
        Me.tabPage4.Controls.Add(Me.txtDOOut)
        Me.tabPage4.Location = New System.Drawing.Point(4, 25)
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Size = New System.Drawing.Size(467, 248)
        Me.tabPage4.Text = "DIO"
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(30, 121)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(88, 25)
        Me.label7.Text = "DI Readback"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(261, 23)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(48, 25)
        Me.label5.Text = "0~3"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(30, 75)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(88, 25)
        Me.label3.Text = "DO Readback"
        '
        'lbDOVal
        '
        Me.lbDOVal.BackColor = System.Drawing.Color.White
        Me.lbDOVal.Location = New System.Drawing.Point(160, 75)
        Me.lbDOVal.Name = "lbDOVal"
        Me.lbDOVal.Size = New System.Drawing.Size(76, 25)
        Me.lbDOVal.Text = "0"
        '
        'lbDIVal
        '
        Me.lbDIVal.BackColor = System.Drawing.Color.White
        Me.lbDIVal.Location = New System.Drawing.Point(160, 121)
        Me.lbDIVal.Name = "lbDIVal"
        Me.lbDIVal.Size = New System.Drawing.Size(76, 25)
        Me.lbDIVal.Text = "0"
        '
        'btnWriteDO
        '
        Me.btnWriteDO.Location = New System.Drawing.Point(30, 23)
        Me.btnWriteDO.Name = "btnWriteDO"
        Me.btnWriteDO.Size = New System.Drawing.Size(76, 23)
        Me.btnWriteDO.TabIndex = 380
        Me.btnWriteDO.Text = "Write DO"
        '
        'txtDOOut
        '
        Me.txtDOOut.Location = New System.Drawing.Point(157, 23)
        Me.txtDOOut.Name = "txtDOOut"
        Me.txtDOOut.Size = New System.Drawing.Size(79, 23)
        Me.txtDOOut.TabIndex = 368
        Me.txtDOOut.Tag = "1"
        Me.txtDOOut.Text = "0"
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.label9)
        Me.tabPage2.Controls.Add(Me.cboAIGain)
        Me.tabPage2.Controls.Add(Me.txtAI5)
        Me.tabPage2.Controls.Add(Me.label15)
        Me.tabPage2.Controls.Add(Me.txtAI4)
        Me.tabPage2.Controls.Add(Me.label16)
        Me.tabPage2.Controls.Add(Me.txtAI3)
        Me.tabPage2.Controls.Add(Me.label13)
        Me.tabPage2.Controls.Add(Me.txtAI2)
        Me.tabPage2.Controls.Add(Me.label12)
        Me.tabPage2.Controls.Add(Me.txtAI1)
        Me.tabPage2.Controls.Add(Me.label11)
        Me.tabPage2.Controls.Add(Me.txtAI0)
        Me.tabPage2.Controls.Add(Me.label10)
        Me.tabPage2.Location = New System.Drawing.Point(4, 25)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Size = New System.Drawing.Size(467, 248)
        Me.tabPage2.Text = "AI"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label9.Location = New System.Drawing.Point(4, 12)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(73, 19)
        Me.label9.Text = "Select Gain"
        '
        'cboAIGain
        '
        Me.cboAIGain.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboAIGain.Items.Add("[0]: +/-10V")
        Me.cboAIGain.Items.Add("[1]: +/-5V")
        Me.cboAIGain.Items.Add("[2]: +/-2.5V")
        Me.cboAIGain.Items.Add("[3]: +/-1.25V")
        Me.cboAIGain.Items.Add("[4]: +/-20mA")
        Me.cboAIGain.Location = New System.Drawing.Point(83, 8)
        Me.cboAIGain.Name = "cboAIGain"
        Me.cboAIGain.Size = New System.Drawing.Size(85, 19)
        Me.cboAIGain.TabIndex = 385
        Me.cboAIGain.Tag = "0"
        '
        'txtAI5
        '
        Me.txtAI5.Location = New System.Drawing.Point(267, 123)
        Me.txtAI5.Name = "txtAI5"
        Me.txtAI5.Size = New System.Drawing.Size(126, 23)
        Me.txtAI5.TabIndex = 379
        Me.txtAI5.Tag = "3"
        Me.txtAI5.Text = "0"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(213, 123)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 20)
        Me.label15.Text = "CH:05"
        '
        'txtAI4
        '
        Me.txtAI4.Location = New System.Drawing.Point(267, 94)
        Me.txtAI4.Name = "txtAI4"
        Me.txtAI4.Size = New System.Drawing.Size(126, 23)
        Me.txtAI4.TabIndex = 378
        Me.txtAI4.Tag = "2"
        Me.txtAI4.Text = "0"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(213, 94)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(42, 20)
        Me.label16.Text = "CH:04"
        '
        'txtAI3
        '
        Me.txtAI3.Location = New System.Drawing.Point(267, 65)
        Me.txtAI3.Name = "txtAI3"
        Me.txtAI3.Size = New System.Drawing.Size(126, 23)
        Me.txtAI3.TabIndex = 353
        Me.txtAI3.Tag = "3"
        Me.txtAI3.Text = "0"
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(213, 65)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(42, 20)
        Me.label13.Text = "CH:03"
        '
        'txtAI2
        '
        Me.txtAI2.Location = New System.Drawing.Point(58, 123)
        Me.txtAI2.Name = "txtAI2"
        Me.txtAI2.Size = New System.Drawing.Size(126, 23)
        Me.txtAI2.TabIndex = 352
        Me.txtAI2.Tag = "2"
        Me.txtAI2.Text = "0"
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(4, 123)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(42, 20)
        Me.label12.Text = "CH:02"
        '
        'txtAI1
        '
        Me.txtAI1.Location = New System.Drawing.Point(58, 94)
        Me.txtAI1.Name = "txtAI1"
        Me.txtAI1.Size = New System.Drawing.Size(126, 23)
        Me.txtAI1.TabIndex = 351
        Me.txtAI1.Tag = "1"
        Me.txtAI1.Text = "0"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(4, 94)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(42, 20)
        Me.label11.Text = "CH:01"
        '
        'txtAI0
        '
        Me.txtAI0.Location = New System.Drawing.Point(58, 65)
        Me.txtAI0.Name = "txtAI0"
        Me.txtAI0.Size = New System.Drawing.Size(126, 23)
        Me.txtAI0.TabIndex = 350
        Me.txtAI0.Tag = "0"
        Me.txtAI0.Text = "0"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(4, 65)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(42, 23)
        Me.label10.Text = "CH:00"
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.button2)
        Me.tabPage3.Controls.Add(Me.button1)
        Me.tabPage3.Controls.Add(Me.btnAO1)
        Me.tabPage3.Controls.Add(Me.btnAO0)
        Me.tabPage3.Controls.Add(Me.label18)
        Me.tabPage3.Controls.Add(Me.cboAOGain)
        Me.tabPage3.Controls.Add(Me.txtAO1)
        Me.tabPage3.Controls.Add(Me.txtAO0)
        Me.tabPage3.Location = New System.Drawing.Point(4, 25)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Size = New System.Drawing.Size(467, 248)
        Me.tabPage3.Text = "AO"
        '
        'btnAO1
        '
        Me.btnAO1.Location = New System.Drawing.Point(322, 81)
        Me.btnAO1.Name = "btnAO1"
        Me.btnAO1.Size = New System.Drawing.Size(85, 23)
        Me.btnAO1.TabIndex = 404
        Me.btnAO1.Tag = "1"
        Me.btnAO1.Text = "Write AO"
        '
        'btnAO0
        '
        Me.btnAO0.Location = New System.Drawing.Point(322, 52)
        Me.btnAO0.Name = "btnAO0"
        Me.btnAO0.Size = New System.Drawing.Size(85, 23)
        Me.btnAO0.TabIndex = 403
        Me.btnAO0.Tag = "0"
        Me.btnAO0.Text = "Write AO"
        '
        'label18
        '
        Me.label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label18.Location = New System.Drawing.Point(25, 32)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(63, 19)
        Me.label18.Text = "Select Gain"
        '
        'cboAOGain
        '
        Me.cboAOGain.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cboAOGain.Items.Add("[0]: +/-10V")
        Me.cboAOGain.Items.Add("[1]: +/-5V")
        Me.cboAOGain.Items.Add("[2]: +10V")
        Me.cboAOGain.Items.Add("[3]: +5V")
        Me.cboAOGain.Items.Add("[4]:0~ 20mA")
        Me.cboAOGain.Location = New System.Drawing.Point(108, 32)
        Me.cboAOGain.Name = "cboAOGain"
        Me.cboAOGain.Size = New System.Drawing.Size(85, 19)
        Me.cboAOGain.TabIndex = 389
        Me.cboAOGain.Tag = "0"
        '
        'txtAO1
        '
        Me.txtAO1.Location = New System.Drawing.Point(108, 98)
        Me.txtAO1.Name = "txtAO1"
        Me.txtAO1.Size = New System.Drawing.Size(85, 23)
        Me.txtAO1.TabIndex = 369
        Me.txtAO1.Tag = "2"
        Me.txtAO1.Text = "0"
        '
        'txtAO0
        '
        Me.txtAO0.Location = New System.Drawing.Point(108, 69)
        Me.txtAO0.Name = "txtAO0"
        Me.txtAO0.Size = New System.Drawing.Size(85, 23)
        Me.txtAO0.TabIndex = 368
        Me.txtAO0.Tag = "1"
        Me.txtAO0.Text = "0"
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(25, 98)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(74, 25)
        Me.button2.TabIndex = 410
        Me.button2.Text = "Write AO"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(25, 68)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 24)
        Me.button1.TabIndex = 409
        Me.button1.Text = "Write AO"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(179, 290)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(43, 19)
        Me.btnStart.TabIndex = 411
        Me.btnStart.Tag = "4"
        Me.btnStart.Text = "Start"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(243, 290)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(43, 19)
        Me.btnStop.TabIndex = 412
        Me.btnStop.Tag = "5"
        Me.btnStop.Text = "Stop"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(482, 317)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage4.ResumeLayout(False)
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents timer1 As System.Windows.Forms.Timer
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents cboSlotIndex As System.Windows.Forms.ComboBox
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents txtLibVer As System.Windows.Forms.TextBox
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents txtLibDate As System.Windows.Forms.TextBox
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents txtFirmware As System.Windows.Forms.TextBox
    Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents lbDOVal As System.Windows.Forms.Label
    Friend WithEvents lbDIVal As System.Windows.Forms.Label
    Friend WithEvents btnWriteDO As System.Windows.Forms.Button
    Friend WithEvents txtDOOut As System.Windows.Forms.TextBox
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents cboAIGain As System.Windows.Forms.ComboBox
    Friend WithEvents txtAI5 As System.Windows.Forms.TextBox
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents txtAI4 As System.Windows.Forms.TextBox
    Friend WithEvents label16 As System.Windows.Forms.Label
    Friend WithEvents txtAI3 As System.Windows.Forms.TextBox
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents txtAI2 As System.Windows.Forms.TextBox
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents txtAI1 As System.Windows.Forms.TextBox
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents txtAI0 As System.Windows.Forms.TextBox
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnAO1 As System.Windows.Forms.Button
    Friend WithEvents btnAO0 As System.Windows.Forms.Button
    Friend WithEvents label18 As System.Windows.Forms.Label
    Friend WithEvents cboAOGain As System.Windows.Forms.ComboBox
    Friend WithEvents txtAO1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAO0 As System.Windows.Forms.TextBox
    Friend WithEvents button2 As System.Windows.Forms.Button
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
End Class
