<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.panel1 = New System.Windows.Forms.Panel
        Me.btnReadSafe_MF = New System.Windows.Forms.Button
        Me.btnReadPower_MF = New System.Windows.Forms.Button
        Me.btnWrite_MF = New System.Windows.Forms.Button
        Me.btnClear_MF = New System.Windows.Forms.Button
        Me.btnRead_MF = New System.Windows.Forms.Button
        Me.btnWriteSafe_MF = New System.Windows.Forms.Button
        Me.btnWritePower_MF = New System.Windows.Forms.Button
        Me.btnGetWDT = New System.Windows.Forms.Button
        Me.btnReadSafe = New System.Windows.Forms.Button
        Me.btnReadPower = New System.Windows.Forms.Button
        Me.btnCfgWDT = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.btnRestWDT = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.labWTDTimeout = New System.Windows.Forms.Label
        Me.btnWriteSafe = New System.Windows.Forms.Button
        Me.txtbWTDTimeout = New System.Windows.Forms.TextBox
        Me.btnRefreshWDT = New System.Windows.Forms.Button
        Me.btnWritePower = New System.Windows.Forms.Button
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.txtRead = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.txtChannels = New System.Windows.Forms.TextBox
        Me.cmbCOMPort = New System.Windows.Forms.ComboBox
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(436, 7)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(300, 229)
        Me.textBox2.TabIndex = 109
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 47)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(100, 20)
        Me.label4.TabIndex = 110
        Me.label4.Text = "Baud Rate"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(289, 107)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(118, 37)
        Me.btnClose.TabIndex = 108
        Me.btnClose.Text = "Close"
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(289, 62)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(118, 37)
        Me.btnOpen.TabIndex = 107
        Me.btnOpen.Text = "Open"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(140, 73)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(118, 22)
        Me.txtAddress.TabIndex = 106
        Me.txtAddress.Text = "00"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.btnReadSafe_MF)
        Me.panel1.Controls.Add(Me.btnReadPower_MF)
        Me.panel1.Controls.Add(Me.btnWrite_MF)
        Me.panel1.Controls.Add(Me.btnClear_MF)
        Me.panel1.Controls.Add(Me.btnRead_MF)
        Me.panel1.Controls.Add(Me.btnWriteSafe_MF)
        Me.panel1.Controls.Add(Me.btnWritePower_MF)
        Me.panel1.Controls.Add(Me.btnGetWDT)
        Me.panel1.Controls.Add(Me.btnReadSafe)
        Me.panel1.Controls.Add(Me.btnReadPower)
        Me.panel1.Controls.Add(Me.btnCfgWDT)
        Me.panel1.Controls.Add(Me.btnWrite)
        Me.panel1.Controls.Add(Me.btnRestWDT)
        Me.panel1.Controls.Add(Me.btnClear)
        Me.panel1.Controls.Add(Me.btnRead)
        Me.panel1.Controls.Add(Me.labWTDTimeout)
        Me.panel1.Controls.Add(Me.btnWriteSafe)
        Me.panel1.Controls.Add(Me.txtbWTDTimeout)
        Me.panel1.Controls.Add(Me.btnRefreshWDT)
        Me.panel1.Controls.Add(Me.btnWritePower)
        Me.panel1.Location = New System.Drawing.Point(9, 199)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(727, 246)
        Me.panel1.TabIndex = 111
        '
        'btnReadSafe_MF
        '
        Me.btnReadSafe_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadSafe_MF.Location = New System.Drawing.Point(560, 154)
        Me.btnReadSafe_MF.Name = "btnReadSafe_MF"
        Me.btnReadSafe_MF.Size = New System.Drawing.Size(157, 39)
        Me.btnReadSafe_MF.TabIndex = 65
        Me.btnReadSafe_MF.Text = "Read Safe ValueDO_MF"
        '
        'btnReadPower_MF
        '
        Me.btnReadPower_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadPower_MF.Location = New System.Drawing.Point(560, 43)
        Me.btnReadPower_MF.Name = "btnReadPower_MF"
        Me.btnReadPower_MF.Size = New System.Drawing.Size(157, 39)
        Me.btnReadPower_MF.TabIndex = 64
        Me.btnReadPower_MF.Text = "Read PowerOn ValueDO_MF"
        '
        'btnWrite_MF
        '
        Me.btnWrite_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWrite_MF.Location = New System.Drawing.Point(436, 90)
        Me.btnWrite_MF.Name = "btnWrite_MF"
        Me.btnWrite_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite_MF.TabIndex = 59
        Me.btnWrite_MF.Text = "Write DO_MF"
        '
        'btnClear_MF
        '
        Me.btnClear_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClear_MF.Location = New System.Drawing.Point(436, 133)
        Me.btnClear_MF.Name = "btnClear_MF"
        Me.btnClear_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnClear_MF.TabIndex = 60
        Me.btnClear_MF.Text = "Clear_MF"
        '
        'btnRead_MF
        '
        Me.btnRead_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnRead_MF.Location = New System.Drawing.Point(436, 178)
        Me.btnRead_MF.Name = "btnRead_MF"
        Me.btnRead_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnRead_MF.TabIndex = 61
        Me.btnRead_MF.Text = "Read DO_MF"
        '
        'btnWriteSafe_MF
        '
        Me.btnWriteSafe_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWriteSafe_MF.Location = New System.Drawing.Point(560, 199)
        Me.btnWriteSafe_MF.Name = "btnWriteSafe_MF"
        Me.btnWriteSafe_MF.Size = New System.Drawing.Size(157, 39)
        Me.btnWriteSafe_MF.TabIndex = 62
        Me.btnWriteSafe_MF.Text = "Write Safe ValueDO_MF"
        '
        'btnWritePower_MF
        '
        Me.btnWritePower_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWritePower_MF.Location = New System.Drawing.Point(560, 88)
        Me.btnWritePower_MF.Name = "btnWritePower_MF"
        Me.btnWritePower_MF.Size = New System.Drawing.Size(157, 39)
        Me.btnWritePower_MF.TabIndex = 63
        Me.btnWritePower_MF.Text = "Write PowerOn ValueDO_MF"
        '
        'btnGetWDT
        '
        Me.btnGetWDT.Location = New System.Drawing.Point(131, 156)
        Me.btnGetWDT.Name = "btnGetWDT"
        Me.btnGetWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnGetWDT.TabIndex = 57
        Me.btnGetWDT.Text = "Get WDT Config"
        '
        'btnReadSafe
        '
        Me.btnReadSafe.Location = New System.Drawing.Point(264, 131)
        Me.btnReadSafe.Name = "btnReadSafe"
        Me.btnReadSafe.Size = New System.Drawing.Size(157, 39)
        Me.btnReadSafe.TabIndex = 54
        Me.btnReadSafe.Text = "Read Safe ValueDO"
        '
        'btnReadPower
        '
        Me.btnReadPower.Location = New System.Drawing.Point(264, 20)
        Me.btnReadPower.Name = "btnReadPower"
        Me.btnReadPower.Size = New System.Drawing.Size(157, 39)
        Me.btnReadPower.TabIndex = 53
        Me.btnReadPower.Text = "Read PowerOn ValueDO"
        '
        'btnCfgWDT
        '
        Me.btnCfgWDT.Location = New System.Drawing.Point(3, 156)
        Me.btnCfgWDT.Name = "btnCfgWDT"
        Me.btnCfgWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnCfgWDT.TabIndex = 48
        Me.btnCfgWDT.Text = "Config WDT"
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(3, 3)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite.TabIndex = 29
        Me.btnWrite.Text = "Write DO"
        '
        'btnRestWDT
        '
        Me.btnRestWDT.Location = New System.Drawing.Point(3, 201)
        Me.btnRestWDT.Name = "btnRestWDT"
        Me.btnRestWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnRestWDT.TabIndex = 47
        Me.btnRestWDT.Text = "Reset WDT"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(3, 46)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(118, 37)
        Me.btnClear.TabIndex = 30
        Me.btnClear.Text = "Clear"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(131, 3)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(118, 37)
        Me.btnRead.TabIndex = 31
        Me.btnRead.Text = "Read DO"
        '
        'labWTDTimeout
        '
        Me.labWTDTimeout.Location = New System.Drawing.Point(3, 101)
        Me.labWTDTimeout.Name = "labWTDTimeout"
        Me.labWTDTimeout.Size = New System.Drawing.Size(125, 25)
        Me.labWTDTimeout.TabIndex = 66
        Me.labWTDTimeout.Text = "WTDTimeout (0.1s)"
        '
        'btnWriteSafe
        '
        Me.btnWriteSafe.Location = New System.Drawing.Point(264, 176)
        Me.btnWriteSafe.Name = "btnWriteSafe"
        Me.btnWriteSafe.Size = New System.Drawing.Size(157, 39)
        Me.btnWriteSafe.TabIndex = 32
        Me.btnWriteSafe.Text = "Write Safe ValueDO"
        '
        'txtbWTDTimeout
        '
        Me.txtbWTDTimeout.Location = New System.Drawing.Point(131, 100)
        Me.txtbWTDTimeout.Name = "txtbWTDTimeout"
        Me.txtbWTDTimeout.Size = New System.Drawing.Size(113, 22)
        Me.txtbWTDTimeout.TabIndex = 39
        Me.txtbWTDTimeout.Text = "50"
        '
        'btnRefreshWDT
        '
        Me.btnRefreshWDT.Location = New System.Drawing.Point(131, 201)
        Me.btnRefreshWDT.Name = "btnRefreshWDT"
        Me.btnRefreshWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnRefreshWDT.TabIndex = 33
        Me.btnRefreshWDT.Text = "Refresh WTD"
        '
        'btnWritePower
        '
        Me.btnWritePower.Location = New System.Drawing.Point(264, 65)
        Me.btnWritePower.Name = "btnWritePower"
        Me.btnWritePower.Size = New System.Drawing.Size(157, 39)
        Me.btnWritePower.TabIndex = 34
        Me.btnWritePower.Text = "Write PowerOn ValueDO"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.Items.AddRange(New Object() {"115200", "9600"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(140, 46)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(118, 20)
        Me.cmbBaudRate.TabIndex = 105
        '
        'txtRead
        '
        Me.txtRead.Location = New System.Drawing.Point(12, 154)
        Me.txtRead.Multiline = True
        Me.txtRead.Name = "txtRead"
        Me.txtRead.Size = New System.Drawing.Size(246, 39)
        Me.txtRead.TabIndex = 104
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(12, 74)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(100, 20)
        Me.label5.TabIndex = 112
        Me.label5.Text = "Address"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 18)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(81, 25)
        Me.label1.TabIndex = 113
        Me.label1.Text = "COM Port"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 102)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(96, 25)
        Me.label2.TabIndex = 114
        Me.label2.Text = "Total Channels"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(140, 127)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(118, 22)
        Me.txtValue.TabIndex = 103
        Me.txtValue.Text = "ffff"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 127)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(96, 25)
        Me.label3.TabIndex = 115
        Me.label3.Text = "DO Value(Hex)"
        '
        'txtChannels
        '
        Me.txtChannels.Location = New System.Drawing.Point(140, 100)
        Me.txtChannels.Name = "txtChannels"
        Me.txtChannels.Size = New System.Drawing.Size(118, 22)
        Me.txtChannels.TabIndex = 102
        Me.txtChannels.Text = "16"
        '
        'cmbCOMPort
        '
        Me.cmbCOMPort.Location = New System.Drawing.Point(140, 19)
        Me.cmbCOMPort.Name = "cmbCOMPort"
        Me.cmbCOMPort.Size = New System.Drawing.Size(118, 20)
        Me.cmbCOMPort.TabIndex = 101
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 459)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.cmbBaudRate)
        Me.Controls.Add(Me.txtRead)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.txtChannels)
        Me.Controls.Add(Me.cmbCOMPort)
        Me.Name = "Form1"
        Me.Text = "7K87K DO power on and safe value demo"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents btnOpen As System.Windows.Forms.Button
    Private WithEvents txtAddress As System.Windows.Forms.TextBox
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents btnReadSafe_MF As System.Windows.Forms.Button
    Private WithEvents btnReadPower_MF As System.Windows.Forms.Button
    Private WithEvents btnWrite_MF As System.Windows.Forms.Button
    Private WithEvents btnClear_MF As System.Windows.Forms.Button
    Private WithEvents btnRead_MF As System.Windows.Forms.Button
    Private WithEvents btnWriteSafe_MF As System.Windows.Forms.Button
    Private WithEvents btnWritePower_MF As System.Windows.Forms.Button
    Private WithEvents btnGetWDT As System.Windows.Forms.Button
    Private WithEvents btnReadSafe As System.Windows.Forms.Button
    Private WithEvents btnReadPower As System.Windows.Forms.Button
    Private WithEvents btnCfgWDT As System.Windows.Forms.Button
    Private WithEvents btnWrite As System.Windows.Forms.Button
    Private WithEvents btnRestWDT As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents labWTDTimeout As System.Windows.Forms.Label
    Private WithEvents btnWriteSafe As System.Windows.Forms.Button
    Private WithEvents txtbWTDTimeout As System.Windows.Forms.TextBox
    Private WithEvents btnRefreshWDT As System.Windows.Forms.Button
    Private WithEvents btnWritePower As System.Windows.Forms.Button
    Private WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Private WithEvents txtRead As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtValue As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents txtChannels As System.Windows.Forms.TextBox
    Private WithEvents cmbCOMPort As System.Windows.Forms.ComboBox
End Class
