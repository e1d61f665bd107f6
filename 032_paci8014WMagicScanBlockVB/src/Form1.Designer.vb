<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
	''' <summary>
	''' Required designer variable.
	''' </summary>
	Private components As System.ComponentModel.IContainer = Nothing

	#Region "Dispose"
	''' <summary>
	''' Clean up any resources being used.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso (components IsNot Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	#End Region

	#Region "Windows Form Designer generated code"
	''' <summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.btnSet = New System.Windows.Forms.Button()
		Me.tbConfig = New System.Windows.Forms.TabPage()
		Me.txtTargetCnt = New System.Windows.Forms.TextBox()
		Me.txtSampleRate = New System.Windows.Forms.TextBox()
		Me.label7 = New System.Windows.Forms.Label()
		Me.label6 = New System.Windows.Forms.Label()
		Me.cboTrigState = New System.Windows.Forms.ComboBox()
		Me.label5 = New System.Windows.Forms.Label()
		Me.cboTrigSrc = New System.Windows.Forms.ComboBox()
		Me.label4 = New System.Windows.Forms.Label()
		Me.cboScanMode = New System.Windows.Forms.ComboBox()
		Me.label3 = New System.Windows.Forms.Label()
		Me.cboChCnt = New System.Windows.Forms.ComboBox()
		Me.label2 = New System.Windows.Forms.Label()
		Me.lbJumper = New System.Windows.Forms.Label()
		Me.label21 = New System.Windows.Forms.Label()
		Me.cboChArr15 = New System.Windows.Forms.ComboBox()
		Me.cboChArr14 = New System.Windows.Forms.ComboBox()
		Me.cboChArr13 = New System.Windows.Forms.ComboBox()
		Me.cboChArr12 = New System.Windows.Forms.ComboBox()
		Me.cboChArr11 = New System.Windows.Forms.ComboBox()
		Me.cboChArr10 = New System.Windows.Forms.ComboBox()
		Me.cboChArr9 = New System.Windows.Forms.ComboBox()
		Me.cboChArr8 = New System.Windows.Forms.ComboBox()
		Me.cboChArr7 = New System.Windows.Forms.ComboBox()
		Me.cboChArr6 = New System.Windows.Forms.ComboBox()
		Me.cboChArr5 = New System.Windows.Forms.ComboBox()
		Me.cboChArr4 = New System.Windows.Forms.ComboBox()
		Me.cboChArr3 = New System.Windows.Forms.ComboBox()
		Me.cboChArr2 = New System.Windows.Forms.ComboBox()
		Me.cboChArr1 = New System.Windows.Forms.ComboBox()
		Me.cboChArr0 = New System.Windows.Forms.ComboBox()
		Me.cboType15 = New System.Windows.Forms.ComboBox()
		Me.cboType14 = New System.Windows.Forms.ComboBox()
		Me.cboType13 = New System.Windows.Forms.ComboBox()
		Me.cboType12 = New System.Windows.Forms.ComboBox()
		Me.cboType11 = New System.Windows.Forms.ComboBox()
		Me.cboType10 = New System.Windows.Forms.ComboBox()
		Me.cboType9 = New System.Windows.Forms.ComboBox()
		Me.cboType8 = New System.Windows.Forms.ComboBox()
		Me.cboType7 = New System.Windows.Forms.ComboBox()
		Me.cboType6 = New System.Windows.Forms.ComboBox()
		Me.cboType5 = New System.Windows.Forms.ComboBox()
		Me.cboType4 = New System.Windows.Forms.ComboBox()
		Me.cboType3 = New System.Windows.Forms.ComboBox()
		Me.cboType2 = New System.Windows.Forms.ComboBox()
		Me.cboType1 = New System.Windows.Forms.ComboBox()
		Me.cboType0 = New System.Windows.Forms.ComboBox()
		Me.cboSlot = New System.Windows.Forms.ComboBox()
		Me.label1 = New System.Windows.Forms.Label()
		Me.txtDataCnt = New System.Windows.Forms.TextBox()
		Me.lbtotal = New System.Windows.Forms.Label()
		Me.txtTicks = New System.Windows.Forms.TextBox()
		Me.label8 = New System.Windows.Forms.Label()
		Me.label11 = New System.Windows.Forms.Label()
		Me.label10 = New System.Windows.Forms.Label()
		Me.btnExit = New System.Windows.Forms.Button()
		Me.lstData = New System.Windows.Forms.ListBox()
		Me.btnSave = New System.Windows.Forms.Button()
		Me.lstMsg = New System.Windows.Forms.ListBox()
		Me.tbScan = New System.Windows.Forms.TabPage()
		Me.btnStart = New System.Windows.Forms.Button()
		Me.timer1 = New System.Windows.Forms.Timer()
		Me.tb14w = New System.Windows.Forms.TabControl()
		Me.tbConfig.SuspendLayout()
		Me.tbScan.SuspendLayout()
		Me.tb14w.SuspendLayout()
		Me.SuspendLayout()
		' 
		' btnSet
		' 
		Me.btnSet.Location = New System.Drawing.Point(397, 163)
		Me.btnSet.Name = "btnSet"
		Me.btnSet.Size = New System.Drawing.Size(123, 34)
		Me.btnSet.TabIndex = 577
		Me.btnSet.Text = "Setting"
		' 
		' tbConfig
		' 
		Me.tbConfig.Controls.Add(Me.txtTargetCnt)
		Me.tbConfig.Controls.Add(Me.txtSampleRate)
		Me.tbConfig.Controls.Add(Me.label7)
		Me.tbConfig.Controls.Add(Me.label6)
		Me.tbConfig.Controls.Add(Me.cboTrigState)
		Me.tbConfig.Controls.Add(Me.label5)
		Me.tbConfig.Controls.Add(Me.cboTrigSrc)
		Me.tbConfig.Controls.Add(Me.label4)
		Me.tbConfig.Controls.Add(Me.cboScanMode)
		Me.tbConfig.Controls.Add(Me.label3)
		Me.tbConfig.Controls.Add(Me.cboChCnt)
		Me.tbConfig.Controls.Add(Me.label2)
		Me.tbConfig.Controls.Add(Me.lbJumper)
		Me.tbConfig.Controls.Add(Me.label21)
		Me.tbConfig.Controls.Add(Me.btnSet)
		Me.tbConfig.Controls.Add(Me.cboChArr15)
		Me.tbConfig.Controls.Add(Me.cboChArr14)
		Me.tbConfig.Controls.Add(Me.cboChArr13)
		Me.tbConfig.Controls.Add(Me.cboChArr12)
		Me.tbConfig.Controls.Add(Me.cboChArr11)
		Me.tbConfig.Controls.Add(Me.cboChArr10)
		Me.tbConfig.Controls.Add(Me.cboChArr9)
		Me.tbConfig.Controls.Add(Me.cboChArr8)
		Me.tbConfig.Controls.Add(Me.cboChArr7)
		Me.tbConfig.Controls.Add(Me.cboChArr6)
		Me.tbConfig.Controls.Add(Me.cboChArr5)
		Me.tbConfig.Controls.Add(Me.cboChArr4)
		Me.tbConfig.Controls.Add(Me.cboChArr3)
		Me.tbConfig.Controls.Add(Me.cboChArr2)
		Me.tbConfig.Controls.Add(Me.cboChArr1)
		Me.tbConfig.Controls.Add(Me.cboChArr0)
		Me.tbConfig.Controls.Add(Me.cboType15)
		Me.tbConfig.Controls.Add(Me.cboType14)
		Me.tbConfig.Controls.Add(Me.cboType13)
		Me.tbConfig.Controls.Add(Me.cboType12)
		Me.tbConfig.Controls.Add(Me.cboType11)
		Me.tbConfig.Controls.Add(Me.cboType10)
		Me.tbConfig.Controls.Add(Me.cboType9)
		Me.tbConfig.Controls.Add(Me.cboType8)
		Me.tbConfig.Controls.Add(Me.cboType7)
		Me.tbConfig.Controls.Add(Me.cboType6)
		Me.tbConfig.Controls.Add(Me.cboType5)
		Me.tbConfig.Controls.Add(Me.cboType4)
		Me.tbConfig.Controls.Add(Me.cboType3)
		Me.tbConfig.Controls.Add(Me.cboType2)
		Me.tbConfig.Controls.Add(Me.cboType1)
		Me.tbConfig.Controls.Add(Me.cboType0)
		Me.tbConfig.Controls.Add(Me.cboSlot)
		Me.tbConfig.Controls.Add(Me.label1)
		Me.tbConfig.Location = New System.Drawing.Point(4, 25)
		Me.tbConfig.Name = "tbConfig"
		Me.tbConfig.Size = New System.Drawing.Size(589, 376)
		Me.tbConfig.Text = "Configure Magic Scan"
		' 
		' txtTargetCnt
		' 
		Me.txtTargetCnt.Location = New System.Drawing.Point(444, 110)
		Me.txtTargetCnt.Name = "txtTargetCnt"
		Me.txtTargetCnt.Size = New System.Drawing.Size(84, 23)
		Me.txtTargetCnt.TabIndex = 623
		Me.txtTargetCnt.Text = "200"
		' 
		' txtSampleRate
		' 
		Me.txtSampleRate.Location = New System.Drawing.Point(132, 110)
		Me.txtSampleRate.Name = "txtSampleRate"
		Me.txtSampleRate.Size = New System.Drawing.Size(152, 23)
		Me.txtSampleRate.TabIndex = 622
		Me.txtSampleRate.Text = "2000"
		' 
		' label7
		' 
		Me.label7.Location = New System.Drawing.Point(301, 113)
		Me.label7.Name = "label7"
		Me.label7.Size = New System.Drawing.Size(137, 20)
		Me.label7.Text = "Target Sample Count"
		' 
		' label6
		' 
		Me.label6.Location = New System.Drawing.Point(1, 110)
		Me.label6.Name = "label6"
		Me.label6.Size = New System.Drawing.Size(96, 20)
		Me.label6.Text = "Sample Rate"
		' 
		' cboTrigState
		' 
		Me.cboTrigState.Items.Add("High")
		Me.cboTrigState.Items.Add("Low")
		Me.cboTrigState.Location = New System.Drawing.Point(131, 84)
		Me.cboTrigState.Name = "cboTrigState"
		Me.cboTrigState.Size = New System.Drawing.Size(153, 23)
		Me.cboTrigState.TabIndex = 621
		' 
		' label5
		' 
		Me.label5.Location = New System.Drawing.Point(-3, 84)
		Me.label5.Name = "label5"
		Me.label5.Size = New System.Drawing.Size(97, 20)
		Me.label5.Text = "Trigger State"
		' 
		' cboTrigSrc
		' 
		Me.cboTrigSrc.Items.Add("Software Command")
		Me.cboTrigSrc.Items.Add("External Signal")
		Me.cboTrigSrc.Location = New System.Drawing.Point(131, 59)
		Me.cboTrigSrc.Name = "cboTrigSrc"
		Me.cboTrigSrc.Size = New System.Drawing.Size(152, 23)
		Me.cboTrigSrc.TabIndex = 620
		' 
		' label4
		' 
		Me.label4.Location = New System.Drawing.Point(-3, 59)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(106, 20)
		Me.label4.Text = "Trigger Source"
		' 
		' cboScanMode
		' 
		Me.cboScanMode.Items.Add("M1:Standard")
		Me.cboScanMode.Items.Add("M2:Sample and Hold")
		Me.cboScanMode.Location = New System.Drawing.Point(347, 31)
		Me.cboScanMode.Name = "cboScanMode"
		Me.cboScanMode.Size = New System.Drawing.Size(206, 23)
		Me.cboScanMode.TabIndex = 619
		' 
		' label3
		' 
		Me.label3.Location = New System.Drawing.Point(239, 33)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(82, 20)
		Me.label3.Text = "Scan Mode"
		' 
		' cboChCnt
		' 
		Me.cboChCnt.Items.Add("1")
		Me.cboChCnt.Items.Add("2")
		Me.cboChCnt.Items.Add("3")
		Me.cboChCnt.Items.Add("4")
		Me.cboChCnt.Items.Add("5")
		Me.cboChCnt.Items.Add("6")
		Me.cboChCnt.Items.Add("7")
		Me.cboChCnt.Items.Add("8")
		Me.cboChCnt.Items.Add("9")
		Me.cboChCnt.Items.Add("10")
		Me.cboChCnt.Items.Add("11")
		Me.cboChCnt.Items.Add("12")
		Me.cboChCnt.Items.Add("13")
		Me.cboChCnt.Items.Add("14")
		Me.cboChCnt.Items.Add("15")
		Me.cboChCnt.Items.Add("16")
		Me.cboChCnt.Location = New System.Drawing.Point(131, 32)
		Me.cboChCnt.Name = "cboChCnt"
		Me.cboChCnt.Size = New System.Drawing.Size(102, 23)
		Me.cboChCnt.TabIndex = 618
		' 
		' label2
		' 
		Me.label2.Location = New System.Drawing.Point(1, 33)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(128, 22)
		Me.label2.Text = "Scan Channel Count"
		' 
		' lbJumper
		' 
		Me.lbJumper.BackColor = System.Drawing.Color.White
		Me.lbJumper.Location = New System.Drawing.Point(415, 7)
		Me.lbJumper.Name = "lbJumper"
		Me.lbJumper.Size = New System.Drawing.Size(138, 18)
		' 
		' label21
		' 
		Me.label21.Location = New System.Drawing.Point(239, 7)
		Me.label21.Name = "label21"
		Me.label21.Size = New System.Drawing.Size(168, 20)
		Me.label21.Text = "Single-Ended/ Differential"
		' 
		' cboChArr15
		' 
		Me.cboChArr15.Items.Add("CH:0")
		Me.cboChArr15.Items.Add("CH:1")
		Me.cboChArr15.Items.Add("CH:2")
		Me.cboChArr15.Items.Add("CH:3")
		Me.cboChArr15.Items.Add("CH:4")
		Me.cboChArr15.Items.Add("CH:5")
		Me.cboChArr15.Items.Add("CH:6")
		Me.cboChArr15.Items.Add("CH:7")
		Me.cboChArr15.Items.Add("CH:8")
		Me.cboChArr15.Items.Add("CH:9")
		Me.cboChArr15.Items.Add("CH:10")
		Me.cboChArr15.Items.Add("CH:11")
		Me.cboChArr15.Items.Add("CH:12")
		Me.cboChArr15.Items.Add("CH:13")
		Me.cboChArr15.Items.Add("CH:14")
		Me.cboChArr15.Items.Add("CH:15")
		Me.cboChArr15.Location = New System.Drawing.Point(195, 348)
		Me.cboChArr15.Name = "cboChArr15"
		Me.cboChArr15.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr15.TabIndex = 562
		' 
		' cboChArr14
		' 
		Me.cboChArr14.Items.Add("CH:0")
		Me.cboChArr14.Items.Add("CH:1")
		Me.cboChArr14.Items.Add("CH:2")
		Me.cboChArr14.Items.Add("CH:3")
		Me.cboChArr14.Items.Add("CH:4")
		Me.cboChArr14.Items.Add("CH:5")
		Me.cboChArr14.Items.Add("CH:6")
		Me.cboChArr14.Items.Add("CH:7")
		Me.cboChArr14.Items.Add("CH:8")
		Me.cboChArr14.Items.Add("CH:9")
		Me.cboChArr14.Items.Add("CH:10")
		Me.cboChArr14.Items.Add("CH:11")
		Me.cboChArr14.Items.Add("CH:12")
		Me.cboChArr14.Items.Add("CH:13")
		Me.cboChArr14.Items.Add("CH:14")
		Me.cboChArr14.Items.Add("CH:15")
		Me.cboChArr14.Location = New System.Drawing.Point(195, 320)
		Me.cboChArr14.Name = "cboChArr14"
		Me.cboChArr14.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr14.TabIndex = 561
		' 
		' cboChArr13
		' 
		Me.cboChArr13.Items.Add("CH:0")
		Me.cboChArr13.Items.Add("CH:1")
		Me.cboChArr13.Items.Add("CH:2")
		Me.cboChArr13.Items.Add("CH:3")
		Me.cboChArr13.Items.Add("CH:4")
		Me.cboChArr13.Items.Add("CH:5")
		Me.cboChArr13.Items.Add("CH:6")
		Me.cboChArr13.Items.Add("CH:7")
		Me.cboChArr13.Items.Add("CH:8")
		Me.cboChArr13.Items.Add("CH:9")
		Me.cboChArr13.Items.Add("CH:10")
		Me.cboChArr13.Items.Add("CH:11")
		Me.cboChArr13.Items.Add("CH:12")
		Me.cboChArr13.Items.Add("CH:13")
		Me.cboChArr13.Items.Add("CH:14")
		Me.cboChArr13.Items.Add("CH:15")
		Me.cboChArr13.Location = New System.Drawing.Point(195, 290)
		Me.cboChArr13.Name = "cboChArr13"
		Me.cboChArr13.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr13.TabIndex = 560
		' 
		' cboChArr12
		' 
		Me.cboChArr12.Items.Add("CH:0")
		Me.cboChArr12.Items.Add("CH:1")
		Me.cboChArr12.Items.Add("CH:2")
		Me.cboChArr12.Items.Add("CH:3")
		Me.cboChArr12.Items.Add("CH:4")
		Me.cboChArr12.Items.Add("CH:5")
		Me.cboChArr12.Items.Add("CH:6")
		Me.cboChArr12.Items.Add("CH:7")
		Me.cboChArr12.Items.Add("CH:8")
		Me.cboChArr12.Items.Add("CH:9")
		Me.cboChArr12.Items.Add("CH:10")
		Me.cboChArr12.Items.Add("CH:11")
		Me.cboChArr12.Items.Add("CH:12")
		Me.cboChArr12.Items.Add("CH:13")
		Me.cboChArr12.Items.Add("CH:14")
		Me.cboChArr12.Items.Add("CH:15")
		Me.cboChArr12.Location = New System.Drawing.Point(195, 262)
		Me.cboChArr12.Name = "cboChArr12"
		Me.cboChArr12.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr12.TabIndex = 559
		' 
		' cboChArr11
		' 
		Me.cboChArr11.Items.Add("CH:0")
		Me.cboChArr11.Items.Add("CH:1")
		Me.cboChArr11.Items.Add("CH:2")
		Me.cboChArr11.Items.Add("CH:3")
		Me.cboChArr11.Items.Add("CH:4")
		Me.cboChArr11.Items.Add("CH:5")
		Me.cboChArr11.Items.Add("CH:6")
		Me.cboChArr11.Items.Add("CH:7")
		Me.cboChArr11.Items.Add("CH:8")
		Me.cboChArr11.Items.Add("CH:9")
		Me.cboChArr11.Items.Add("CH:10")
		Me.cboChArr11.Items.Add("CH:11")
		Me.cboChArr11.Items.Add("CH:12")
		Me.cboChArr11.Items.Add("CH:13")
		Me.cboChArr11.Items.Add("CH:14")
		Me.cboChArr11.Items.Add("CH:15")
		Me.cboChArr11.Location = New System.Drawing.Point(195, 233)
		Me.cboChArr11.Name = "cboChArr11"
		Me.cboChArr11.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr11.TabIndex = 558
		' 
		' cboChArr10
		' 
		Me.cboChArr10.Items.Add("CH:0")
		Me.cboChArr10.Items.Add("CH:1")
		Me.cboChArr10.Items.Add("CH:2")
		Me.cboChArr10.Items.Add("CH:3")
		Me.cboChArr10.Items.Add("CH:4")
		Me.cboChArr10.Items.Add("CH:5")
		Me.cboChArr10.Items.Add("CH:6")
		Me.cboChArr10.Items.Add("CH:7")
		Me.cboChArr10.Items.Add("CH:8")
		Me.cboChArr10.Items.Add("CH:9")
		Me.cboChArr10.Items.Add("CH:10")
		Me.cboChArr10.Items.Add("CH:11")
		Me.cboChArr10.Items.Add("CH:12")
		Me.cboChArr10.Items.Add("CH:13")
		Me.cboChArr10.Items.Add("CH:14")
		Me.cboChArr10.Items.Add("CH:15")
		Me.cboChArr10.Location = New System.Drawing.Point(195, 204)
		Me.cboChArr10.Name = "cboChArr10"
		Me.cboChArr10.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr10.TabIndex = 557
		' 
		' cboChArr9
		' 
		Me.cboChArr9.Items.Add("CH:0")
		Me.cboChArr9.Items.Add("CH:1")
		Me.cboChArr9.Items.Add("CH:2")
		Me.cboChArr9.Items.Add("CH:3")
		Me.cboChArr9.Items.Add("CH:4")
		Me.cboChArr9.Items.Add("CH:5")
		Me.cboChArr9.Items.Add("CH:6")
		Me.cboChArr9.Items.Add("CH:7")
		Me.cboChArr9.Items.Add("CH:8")
		Me.cboChArr9.Items.Add("CH:9")
		Me.cboChArr9.Items.Add("CH:10")
		Me.cboChArr9.Items.Add("CH:11")
		Me.cboChArr9.Items.Add("CH:12")
		Me.cboChArr9.Items.Add("CH:13")
		Me.cboChArr9.Items.Add("CH:14")
		Me.cboChArr9.Items.Add("CH:15")
		Me.cboChArr9.Location = New System.Drawing.Point(195, 175)
		Me.cboChArr9.Name = "cboChArr9"
		Me.cboChArr9.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr9.TabIndex = 556
		' 
		' cboChArr8
		' 
		Me.cboChArr8.Items.Add("CH:0")
		Me.cboChArr8.Items.Add("CH:1")
		Me.cboChArr8.Items.Add("CH:2")
		Me.cboChArr8.Items.Add("CH:3")
		Me.cboChArr8.Items.Add("CH:4")
		Me.cboChArr8.Items.Add("CH:5")
		Me.cboChArr8.Items.Add("CH:6")
		Me.cboChArr8.Items.Add("CH:7")
		Me.cboChArr8.Items.Add("CH:8")
		Me.cboChArr8.Items.Add("CH:9")
		Me.cboChArr8.Items.Add("CH:10")
		Me.cboChArr8.Items.Add("CH:11")
		Me.cboChArr8.Items.Add("CH:12")
		Me.cboChArr8.Items.Add("CH:13")
		Me.cboChArr8.Items.Add("CH:14")
		Me.cboChArr8.Items.Add("CH:15")
		Me.cboChArr8.Location = New System.Drawing.Point(195, 146)
		Me.cboChArr8.Name = "cboChArr8"
		Me.cboChArr8.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr8.TabIndex = 555
		' 
		' cboChArr7
		' 
		Me.cboChArr7.Items.Add("CH:0")
		Me.cboChArr7.Items.Add("CH:1")
		Me.cboChArr7.Items.Add("CH:2")
		Me.cboChArr7.Items.Add("CH:3")
		Me.cboChArr7.Items.Add("CH:4")
		Me.cboChArr7.Items.Add("CH:5")
		Me.cboChArr7.Items.Add("CH:6")
		Me.cboChArr7.Items.Add("CH:7")
		Me.cboChArr7.Items.Add("CH:8")
		Me.cboChArr7.Items.Add("CH:9")
		Me.cboChArr7.Items.Add("CH:10")
		Me.cboChArr7.Items.Add("CH:11")
		Me.cboChArr7.Items.Add("CH:12")
		Me.cboChArr7.Items.Add("CH:13")
		Me.cboChArr7.Items.Add("CH:14")
		Me.cboChArr7.Items.Add("CH:15")
		Me.cboChArr7.Location = New System.Drawing.Point(12, 349)
		Me.cboChArr7.Name = "cboChArr7"
		Me.cboChArr7.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr7.TabIndex = 554
		' 
		' cboChArr6
		' 
		Me.cboChArr6.Items.Add("CH:0")
		Me.cboChArr6.Items.Add("CH:1")
		Me.cboChArr6.Items.Add("CH:2")
		Me.cboChArr6.Items.Add("CH:3")
		Me.cboChArr6.Items.Add("CH:4")
		Me.cboChArr6.Items.Add("CH:5")
		Me.cboChArr6.Items.Add("CH:6")
		Me.cboChArr6.Items.Add("CH:7")
		Me.cboChArr6.Items.Add("CH:8")
		Me.cboChArr6.Items.Add("CH:9")
		Me.cboChArr6.Items.Add("CH:10")
		Me.cboChArr6.Items.Add("CH:11")
		Me.cboChArr6.Items.Add("CH:12")
		Me.cboChArr6.Items.Add("CH:13")
		Me.cboChArr6.Items.Add("CH:14")
		Me.cboChArr6.Items.Add("CH:15")
		Me.cboChArr6.Location = New System.Drawing.Point(12, 320)
		Me.cboChArr6.Name = "cboChArr6"
		Me.cboChArr6.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr6.TabIndex = 553
		' 
		' cboChArr5
		' 
		Me.cboChArr5.Items.Add("CH:0")
		Me.cboChArr5.Items.Add("CH:1")
		Me.cboChArr5.Items.Add("CH:2")
		Me.cboChArr5.Items.Add("CH:3")
		Me.cboChArr5.Items.Add("CH:4")
		Me.cboChArr5.Items.Add("CH:5")
		Me.cboChArr5.Items.Add("CH:6")
		Me.cboChArr5.Items.Add("CH:7")
		Me.cboChArr5.Items.Add("CH:8")
		Me.cboChArr5.Items.Add("CH:9")
		Me.cboChArr5.Items.Add("CH:10")
		Me.cboChArr5.Items.Add("CH:11")
		Me.cboChArr5.Items.Add("CH:12")
		Me.cboChArr5.Items.Add("CH:13")
		Me.cboChArr5.Items.Add("CH:14")
		Me.cboChArr5.Items.Add("CH:15")
		Me.cboChArr5.Location = New System.Drawing.Point(12, 291)
		Me.cboChArr5.Name = "cboChArr5"
		Me.cboChArr5.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr5.TabIndex = 552
		' 
		' cboChArr4
		' 
		Me.cboChArr4.Items.Add("CH:0")
		Me.cboChArr4.Items.Add("CH:1")
		Me.cboChArr4.Items.Add("CH:2")
		Me.cboChArr4.Items.Add("CH:3")
		Me.cboChArr4.Items.Add("CH:4")
		Me.cboChArr4.Items.Add("CH:5")
		Me.cboChArr4.Items.Add("CH:6")
		Me.cboChArr4.Items.Add("CH:7")
		Me.cboChArr4.Items.Add("CH:8")
		Me.cboChArr4.Items.Add("CH:9")
		Me.cboChArr4.Items.Add("CH:10")
		Me.cboChArr4.Items.Add("CH:11")
		Me.cboChArr4.Items.Add("CH:12")
		Me.cboChArr4.Items.Add("CH:13")
		Me.cboChArr4.Items.Add("CH:14")
		Me.cboChArr4.Items.Add("CH:15")
		Me.cboChArr4.Location = New System.Drawing.Point(12, 262)
		Me.cboChArr4.Name = "cboChArr4"
		Me.cboChArr4.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr4.TabIndex = 551
		' 
		' cboChArr3
		' 
		Me.cboChArr3.Items.Add("CH:0")
		Me.cboChArr3.Items.Add("CH:1")
		Me.cboChArr3.Items.Add("CH:2")
		Me.cboChArr3.Items.Add("CH:3")
		Me.cboChArr3.Items.Add("CH:4")
		Me.cboChArr3.Items.Add("CH:5")
		Me.cboChArr3.Items.Add("CH:6")
		Me.cboChArr3.Items.Add("CH:7")
		Me.cboChArr3.Items.Add("CH:8")
		Me.cboChArr3.Items.Add("CH:9")
		Me.cboChArr3.Items.Add("CH:10")
		Me.cboChArr3.Items.Add("CH:11")
		Me.cboChArr3.Items.Add("CH:12")
		Me.cboChArr3.Items.Add("CH:13")
		Me.cboChArr3.Items.Add("CH:14")
		Me.cboChArr3.Items.Add("CH:15")
		Me.cboChArr3.Location = New System.Drawing.Point(12, 233)
		Me.cboChArr3.Name = "cboChArr3"
		Me.cboChArr3.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr3.TabIndex = 550
		' 
		' cboChArr2
		' 
		Me.cboChArr2.Items.Add("CH:0")
		Me.cboChArr2.Items.Add("CH:1")
		Me.cboChArr2.Items.Add("CH:2")
		Me.cboChArr2.Items.Add("CH:3")
		Me.cboChArr2.Items.Add("CH:4")
		Me.cboChArr2.Items.Add("CH:5")
		Me.cboChArr2.Items.Add("CH:6")
		Me.cboChArr2.Items.Add("CH:7")
		Me.cboChArr2.Items.Add("CH:8")
		Me.cboChArr2.Items.Add("CH:9")
		Me.cboChArr2.Items.Add("CH:10")
		Me.cboChArr2.Items.Add("CH:11")
		Me.cboChArr2.Items.Add("CH:12")
		Me.cboChArr2.Items.Add("CH:13")
		Me.cboChArr2.Items.Add("CH:14")
		Me.cboChArr2.Items.Add("CH:15")
		Me.cboChArr2.Location = New System.Drawing.Point(12, 204)
		Me.cboChArr2.Name = "cboChArr2"
		Me.cboChArr2.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr2.TabIndex = 549
		' 
		' cboChArr1
		' 
		Me.cboChArr1.Items.Add("CH:0")
		Me.cboChArr1.Items.Add("CH:1")
		Me.cboChArr1.Items.Add("CH:2")
		Me.cboChArr1.Items.Add("CH:3")
		Me.cboChArr1.Items.Add("CH:4")
		Me.cboChArr1.Items.Add("CH:5")
		Me.cboChArr1.Items.Add("CH:6")
		Me.cboChArr1.Items.Add("CH:7")
		Me.cboChArr1.Items.Add("CH:8")
		Me.cboChArr1.Items.Add("CH:9")
		Me.cboChArr1.Items.Add("CH:10")
		Me.cboChArr1.Items.Add("CH:11")
		Me.cboChArr1.Items.Add("CH:12")
		Me.cboChArr1.Items.Add("CH:13")
		Me.cboChArr1.Items.Add("CH:14")
		Me.cboChArr1.Items.Add("CH:15")
		Me.cboChArr1.Location = New System.Drawing.Point(12, 175)
		Me.cboChArr1.Name = "cboChArr1"
		Me.cboChArr1.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr1.TabIndex = 548
		' 
		' cboChArr0
		' 
		Me.cboChArr0.Items.Add("CH:0")
		Me.cboChArr0.Items.Add("CH:1")
		Me.cboChArr0.Items.Add("CH:2")
		Me.cboChArr0.Items.Add("CH:3")
		Me.cboChArr0.Items.Add("CH:4")
		Me.cboChArr0.Items.Add("CH:5")
		Me.cboChArr0.Items.Add("CH:6")
		Me.cboChArr0.Items.Add("CH:7")
		Me.cboChArr0.Items.Add("CH:8")
		Me.cboChArr0.Items.Add("CH:9")
		Me.cboChArr0.Items.Add("CH:10")
		Me.cboChArr0.Items.Add("CH:11")
		Me.cboChArr0.Items.Add("CH:12")
		Me.cboChArr0.Items.Add("CH:13")
		Me.cboChArr0.Items.Add("CH:14")
		Me.cboChArr0.Items.Add("CH:15")
		Me.cboChArr0.Location = New System.Drawing.Point(12, 146)
		Me.cboChArr0.Name = "cboChArr0"
		Me.cboChArr0.Size = New System.Drawing.Size(81, 23)
		Me.cboChArr0.TabIndex = 547
		' 
		' cboType15
		' 
		Me.cboType15.Items.Add("+/- 10.0 V")
		Me.cboType15.Items.Add("+/-  5.0 V")
		Me.cboType15.Items.Add("+/-  2.5 V")
		Me.cboType15.Items.Add("+/-  1.25 V")
		Me.cboType15.Items.Add("+/- 20.0 mA")
		Me.cboType15.Location = New System.Drawing.Point(274, 348)
		Me.cboType15.Name = "cboType15"
		Me.cboType15.Size = New System.Drawing.Size(106, 23)
		Me.cboType15.TabIndex = 545
		' 
		' cboType14
		' 
		Me.cboType14.Items.Add("+/- 10.0 V")
		Me.cboType14.Items.Add("+/-  5.0 V")
		Me.cboType14.Items.Add("+/-  2.5 V")
		Me.cboType14.Items.Add("+/-  1.25 V")
		Me.cboType14.Items.Add("+/- 20.0 mA")
		Me.cboType14.Location = New System.Drawing.Point(274, 319)
		Me.cboType14.Name = "cboType14"
		Me.cboType14.Size = New System.Drawing.Size(106, 23)
		Me.cboType14.TabIndex = 544
		' 
		' cboType13
		' 
		Me.cboType13.Items.Add("+/- 10.0 V")
		Me.cboType13.Items.Add("+/-  5.0 V")
		Me.cboType13.Items.Add("+/-  2.5 V")
		Me.cboType13.Items.Add("+/-  1.25 V")
		Me.cboType13.Items.Add("+/- 20.0 mA")
		Me.cboType13.Location = New System.Drawing.Point(274, 290)
		Me.cboType13.Name = "cboType13"
		Me.cboType13.Size = New System.Drawing.Size(106, 23)
		Me.cboType13.TabIndex = 543
		' 
		' cboType12
		' 
		Me.cboType12.Items.Add("+/- 10.0 V")
		Me.cboType12.Items.Add("+/-  5.0 V")
		Me.cboType12.Items.Add("+/-  2.5 V")
		Me.cboType12.Items.Add("+/-  1.25 V")
		Me.cboType12.Items.Add("+/- 20.0 mA")
		Me.cboType12.Location = New System.Drawing.Point(274, 261)
		Me.cboType12.Name = "cboType12"
		Me.cboType12.Size = New System.Drawing.Size(106, 23)
		Me.cboType12.TabIndex = 542
		' 
		' cboType11
		' 
		Me.cboType11.Items.Add("+/- 10.0 V")
		Me.cboType11.Items.Add("+/-  5.0 V")
		Me.cboType11.Items.Add("+/-  2.5 V")
		Me.cboType11.Items.Add("+/-  1.25 V")
		Me.cboType11.Items.Add("+/- 20.0 mA")
		Me.cboType11.Location = New System.Drawing.Point(274, 233)
		Me.cboType11.Name = "cboType11"
		Me.cboType11.Size = New System.Drawing.Size(106, 23)
		Me.cboType11.TabIndex = 541
		' 
		' cboType10
		' 
		Me.cboType10.Items.Add("+/- 10.0 V")
		Me.cboType10.Items.Add("+/-  5.0 V")
		Me.cboType10.Items.Add("+/-  2.5 V")
		Me.cboType10.Items.Add("+/-  1.25 V")
		Me.cboType10.Items.Add("+/- 20.0 mA")
		Me.cboType10.Location = New System.Drawing.Point(274, 204)
		Me.cboType10.Name = "cboType10"
		Me.cboType10.Size = New System.Drawing.Size(106, 23)
		Me.cboType10.TabIndex = 540
		' 
		' cboType9
		' 
		Me.cboType9.Items.Add("+/- 10.0 V")
		Me.cboType9.Items.Add("+/-  5.0 V")
		Me.cboType9.Items.Add("+/-  2.5 V")
		Me.cboType9.Items.Add("+/-  1.25 V")
		Me.cboType9.Items.Add("+/- 20.0 mA")
		Me.cboType9.Location = New System.Drawing.Point(274, 175)
		Me.cboType9.Name = "cboType9"
		Me.cboType9.Size = New System.Drawing.Size(106, 23)
		Me.cboType9.TabIndex = 539
		' 
		' cboType8
		' 
		Me.cboType8.Items.Add("+/- 10.0 V")
		Me.cboType8.Items.Add("+/-  5.0 V")
		Me.cboType8.Items.Add("+/-  2.5 V")
		Me.cboType8.Items.Add("+/-  1.25 V")
		Me.cboType8.Items.Add("+/- 20.0 mA")
		Me.cboType8.Location = New System.Drawing.Point(274, 146)
		Me.cboType8.Name = "cboType8"
		Me.cboType8.Size = New System.Drawing.Size(106, 23)
		Me.cboType8.TabIndex = 538
		' 
		' cboType7
		' 
		Me.cboType7.Items.Add("+/- 10.0 V")
		Me.cboType7.Items.Add("+/-  5.0 V")
		Me.cboType7.Items.Add("+/-  2.5 V")
		Me.cboType7.Items.Add("+/-  1.25 V")
		Me.cboType7.Items.Add("+/- 20.0 mA")
		Me.cboType7.Location = New System.Drawing.Point(91, 348)
		Me.cboType7.Name = "cboType7"
		Me.cboType7.Size = New System.Drawing.Size(106, 23)
		Me.cboType7.TabIndex = 537
		' 
		' cboType6
		' 
		Me.cboType6.Items.Add("+/- 10.0 V")
		Me.cboType6.Items.Add("+/-  5.0 V")
		Me.cboType6.Items.Add("+/-  2.5 V")
		Me.cboType6.Items.Add("+/-  1.25 V")
		Me.cboType6.Items.Add("+/- 20.0 mA")
		Me.cboType6.Location = New System.Drawing.Point(91, 319)
		Me.cboType6.Name = "cboType6"
		Me.cboType6.Size = New System.Drawing.Size(106, 23)
		Me.cboType6.TabIndex = 536
		' 
		' cboType5
		' 
		Me.cboType5.Items.Add("+/- 10.0 V")
		Me.cboType5.Items.Add("+/-  5.0 V")
		Me.cboType5.Items.Add("+/-  2.5 V")
		Me.cboType5.Items.Add("+/-  1.25 V")
		Me.cboType5.Items.Add("+/- 20.0 mA")
		Me.cboType5.Location = New System.Drawing.Point(91, 290)
		Me.cboType5.Name = "cboType5"
		Me.cboType5.Size = New System.Drawing.Size(106, 23)
		Me.cboType5.TabIndex = 535
		' 
		' cboType4
		' 
		Me.cboType4.Items.Add("+/- 10.0 V")
		Me.cboType4.Items.Add("+/-  5.0 V")
		Me.cboType4.Items.Add("+/-  2.5 V")
		Me.cboType4.Items.Add("+/-  1.25 V")
		Me.cboType4.Items.Add("+/- 20.0 mA")
		Me.cboType4.Location = New System.Drawing.Point(91, 261)
		Me.cboType4.Name = "cboType4"
		Me.cboType4.Size = New System.Drawing.Size(106, 23)
		Me.cboType4.TabIndex = 534
		' 
		' cboType3
		' 
		Me.cboType3.Items.Add("+/- 10.0 V")
		Me.cboType3.Items.Add("+/-  5.0 V")
		Me.cboType3.Items.Add("+/-  2.5 V")
		Me.cboType3.Items.Add("+/-  1.25 V")
		Me.cboType3.Items.Add("+/- 20.0 mA")
		Me.cboType3.Location = New System.Drawing.Point(91, 233)
		Me.cboType3.Name = "cboType3"
		Me.cboType3.Size = New System.Drawing.Size(106, 23)
		Me.cboType3.TabIndex = 533
		' 
		' cboType2
		' 
		Me.cboType2.Items.Add("+/- 10.0 V")
		Me.cboType2.Items.Add("+/-  5.0 V")
		Me.cboType2.Items.Add("+/-  2.5 V")
		Me.cboType2.Items.Add("+/-  1.25 V")
		Me.cboType2.Items.Add("+/- 20.0 mA")
		Me.cboType2.Location = New System.Drawing.Point(91, 204)
		Me.cboType2.Name = "cboType2"
		Me.cboType2.Size = New System.Drawing.Size(106, 23)
		Me.cboType2.TabIndex = 532
		' 
		' cboType1
		' 
		Me.cboType1.Items.Add("+/- 10.0 V")
		Me.cboType1.Items.Add("+/-  5.0 V")
		Me.cboType1.Items.Add("+/-  2.5 V")
		Me.cboType1.Items.Add("+/-  1.25 V")
		Me.cboType1.Items.Add("+/- 20.0 mA")
		Me.cboType1.Location = New System.Drawing.Point(91, 175)
		Me.cboType1.Name = "cboType1"
		Me.cboType1.Size = New System.Drawing.Size(106, 23)
		Me.cboType1.TabIndex = 531
		' 
		' cboType0
		' 
		Me.cboType0.Items.Add("+/- 10.0 V")
		Me.cboType0.Items.Add("+/-  5.0 V")
		Me.cboType0.Items.Add("+/-  2.5 V")
		Me.cboType0.Items.Add("+/-  1.25 V")
		Me.cboType0.Items.Add("+/- 20.0 mA")
		Me.cboType0.Location = New System.Drawing.Point(91, 146)
		Me.cboType0.Name = "cboType0"
		Me.cboType0.Size = New System.Drawing.Size(106, 23)
		Me.cboType0.TabIndex = 530
		' 
		' cboSlot
		' 
		Me.cboSlot.Items.Add("Slot 0")
		Me.cboSlot.Items.Add("Slot 1")
		Me.cboSlot.Items.Add("Slot 2")
		Me.cboSlot.Items.Add("Slot 3")
		Me.cboSlot.Items.Add("Slot 4")
		Me.cboSlot.Items.Add("Slot 5")
		Me.cboSlot.Items.Add("Slot 6")
		Me.cboSlot.Items.Add("Slot 7")
		Me.cboSlot.Location = New System.Drawing.Point(131, 4)
		Me.cboSlot.Name = "cboSlot"
		Me.cboSlot.Size = New System.Drawing.Size(102, 23)
		Me.cboSlot.TabIndex = 529
		' 
		' label1
		' 
		Me.label1.Location = New System.Drawing.Point(12, 4)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(130, 28)
		Me.label1.Text = "I-8014W slot Index"
		' 
		' txtDataCnt
		' 
		Me.txtDataCnt.Location = New System.Drawing.Point(280, 9)
		Me.txtDataCnt.Name = "txtDataCnt"
		Me.txtDataCnt.Size = New System.Drawing.Size(66, 23)
		Me.txtDataCnt.TabIndex = 579
		' 
		' lbtotal
		' 
		Me.lbtotal.Location = New System.Drawing.Point(179, 9)
		Me.lbtotal.Name = "lbtotal"
		Me.lbtotal.Size = New System.Drawing.Size(95, 18)
		Me.lbtotal.Text = "Total Scaned"
		' 
		' txtTicks
		' 
		Me.txtTicks.Location = New System.Drawing.Point(280, 37)
		Me.txtTicks.Name = "txtTicks"
		Me.txtTicks.Size = New System.Drawing.Size(66, 23)
		Me.txtTicks.TabIndex = 577
		' 
		' label8
		' 
		Me.label8.Location = New System.Drawing.Point(179, 37)
		Me.label8.Name = "label8"
		Me.label8.Size = New System.Drawing.Size(83, 18)
		Me.label8.Text = "Spend Time"
		' 
		' label11
		' 
		Me.label11.Location = New System.Drawing.Point(352, 37)
		Me.label11.Name = "label11"
		Me.label11.Size = New System.Drawing.Size(31, 18)
		Me.label11.Text = "ms"
		' 
		' label10
		' 
		Me.label10.Location = New System.Drawing.Point(352, 14)
		Me.label10.Name = "label10"
		Me.label10.Size = New System.Drawing.Size(65, 18)
		Me.label10.Text = "Samples"
		' 
		' btnExit
		' 
		Me.btnExit.Location = New System.Drawing.Point(487, 9)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.Size = New System.Drawing.Size(79, 29)
		Me.btnExit.TabIndex = 572
		Me.btnExit.Text = "Exit"
		' 
		' lstData
		' 
		Me.lstData.Location = New System.Drawing.Point(325, 67)
		Me.lstData.Name = "lstData"
		Me.lstData.Size = New System.Drawing.Size(250, 306)
		Me.lstData.TabIndex = 575
		' 
		' btnSave
		' 
		Me.btnSave.Location = New System.Drawing.Point(3, 32)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(145, 29)
		Me.btnSave.TabIndex = 573
		Me.btnSave.Text = "Save Data to file"
		' 
		' lstMsg
		' 
		Me.lstMsg.Location = New System.Drawing.Point(0, 67)
		Me.lstMsg.Name = "lstMsg"
		Me.lstMsg.Size = New System.Drawing.Size(319, 306)
		Me.lstMsg.TabIndex = 574
		' 
		' tbScan
		' 
		Me.tbScan.Controls.Add(Me.label10)
		Me.tbScan.Controls.Add(Me.btnExit)
		Me.tbScan.Controls.Add(Me.label11)
		Me.tbScan.Controls.Add(Me.txtDataCnt)
		Me.tbScan.Controls.Add(Me.lbtotal)
		Me.tbScan.Controls.Add(Me.txtTicks)
		Me.tbScan.Controls.Add(Me.label8)
		Me.tbScan.Controls.Add(Me.lstData)
		Me.tbScan.Controls.Add(Me.lstMsg)
		Me.tbScan.Controls.Add(Me.btnSave)
		Me.tbScan.Controls.Add(Me.btnStart)
		Me.tbScan.Location = New System.Drawing.Point(4, 25)
		Me.tbScan.Name = "tbScan"
		Me.tbScan.Size = New System.Drawing.Size(589, 376)
		Me.tbScan.Text = "Start Magic Scan"
		' 
		' btnStart
		' 
		Me.btnStart.Location = New System.Drawing.Point(0, 3)
		Me.btnStart.Name = "btnStart"
		Me.btnStart.Size = New System.Drawing.Size(148, 24)
		Me.btnStart.TabIndex = 571
		Me.btnStart.Text = "Start Magic Scan"
		' 
		' timer1
		' 
		Me.timer1.Interval = 1
		' 
		' tb14w
		' 
		Me.tb14w.Controls.Add(Me.tbConfig)
		Me.tb14w.Controls.Add(Me.tbScan)
		Me.tb14w.Location = New System.Drawing.Point(3, 3)
		Me.tb14w.Name = "tb14w"
		Me.tb14w.SelectedIndex = 0
		Me.tb14w.Size = New System.Drawing.Size(597, 405)
		Me.tb14w.TabIndex = 1
		' 
		' Form1
		' 
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96F, 96F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.AutoScroll = True
		Me.ClientSize = New System.Drawing.Size(612, 411)
		Me.Controls.Add(Me.tb14w)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.tbConfig.ResumeLayout(False)
		Me.tbScan.ResumeLayout(False)
		Me.tb14w.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	#End Region

	#Region "Controls"
	Private WithEvents btnSet As System.Windows.Forms.Button
	Private WithEvents tbConfig As System.Windows.Forms.TabPage
	Private WithEvents cboChArr15 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr14 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr13 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr12 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr11 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr10 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr9 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr8 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr7 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr6 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr5 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr4 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr3 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr2 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr1 As System.Windows.Forms.ComboBox
	Private WithEvents cboChArr0 As System.Windows.Forms.ComboBox
	Private WithEvents cboType15 As System.Windows.Forms.ComboBox
	Private WithEvents cboType14 As System.Windows.Forms.ComboBox
	Private WithEvents cboType13 As System.Windows.Forms.ComboBox
	Private WithEvents cboType12 As System.Windows.Forms.ComboBox
	Private WithEvents cboType11 As System.Windows.Forms.ComboBox
	Private WithEvents cboType10 As System.Windows.Forms.ComboBox
	Private WithEvents cboType9 As System.Windows.Forms.ComboBox
	Private WithEvents cboType8 As System.Windows.Forms.ComboBox
	Private WithEvents cboType7 As System.Windows.Forms.ComboBox
	Private WithEvents cboType6 As System.Windows.Forms.ComboBox
	Private WithEvents cboType5 As System.Windows.Forms.ComboBox
	Private WithEvents cboType4 As System.Windows.Forms.ComboBox
	Private WithEvents cboType3 As System.Windows.Forms.ComboBox
	Private WithEvents cboType2 As System.Windows.Forms.ComboBox
	Private WithEvents cboType1 As System.Windows.Forms.ComboBox
	Private WithEvents cboType0 As System.Windows.Forms.ComboBox
	Private WithEvents cboSlot As System.Windows.Forms.ComboBox
	Private WithEvents label1 As System.Windows.Forms.Label
	Private WithEvents txtDataCnt As System.Windows.Forms.TextBox
	Private WithEvents lbtotal As System.Windows.Forms.Label
	Private WithEvents txtTicks As System.Windows.Forms.TextBox
	Private WithEvents label8 As System.Windows.Forms.Label
	Private WithEvents label11 As System.Windows.Forms.Label
	Private WithEvents label10 As System.Windows.Forms.Label
	Private WithEvents btnExit As System.Windows.Forms.Button
	Private WithEvents lstData As System.Windows.Forms.ListBox
	Private WithEvents btnSave As System.Windows.Forms.Button
	Private WithEvents lstMsg As System.Windows.Forms.ListBox
	Private WithEvents tbScan As System.Windows.Forms.TabPage
	Private WithEvents btnStart As System.Windows.Forms.Button
	Private WithEvents timer1 As System.Windows.Forms.Timer
	Private WithEvents tb14w As System.Windows.Forms.TabControl
	Private WithEvents txtTargetCnt As System.Windows.Forms.TextBox
	Private WithEvents txtSampleRate As System.Windows.Forms.TextBox
	Private WithEvents label7 As System.Windows.Forms.Label
	Private WithEvents label6 As System.Windows.Forms.Label
	Private WithEvents cboTrigState As System.Windows.Forms.ComboBox
	Private WithEvents label5 As System.Windows.Forms.Label
	Private WithEvents cboTrigSrc As System.Windows.Forms.ComboBox
	Private WithEvents label4 As System.Windows.Forms.Label
	Private WithEvents cboScanMode As System.Windows.Forms.ComboBox
	Private WithEvents label3 As System.Windows.Forms.Label
	Private WithEvents cboChCnt As System.Windows.Forms.ComboBox
	Private WithEvents label2 As System.Windows.Forms.Label
	Private WithEvents lbJumper As System.Windows.Forms.Label
	Private WithEvents label21 As System.Windows.Forms.Label

	#End Region

End Class
