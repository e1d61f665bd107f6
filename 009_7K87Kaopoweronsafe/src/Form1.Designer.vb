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
        Me.btnOpen = New System.Windows.Forms.Button
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.panel1 = New System.Windows.Forms.Panel
        Me.btnWrite = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnRefreshWDT = New System.Windows.Forms.Button
        Me.txtbWTDTimeout = New System.Windows.Forms.TextBox
        Me.labWTDTimeout = New System.Windows.Forms.Label
        Me.btnRestWDT = New System.Windows.Forms.Button
        Me.btnWritePower = New System.Windows.Forms.Button
        Me.btnCfgWDT = New System.Windows.Forms.Button
        Me.btnReadPower = New System.Windows.Forms.Button
        Me.btnWriteSafe = New System.Windows.Forms.Button
        Me.btnGetWDT = New System.Windows.Forms.Button
        Me.btnReadSafe = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.cmbCOMPort = New System.Windows.Forms.ComboBox
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.txtCurrentCH = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.txtRead = New System.Windows.Forms.TextBox
        Me.txtTotalCH = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(299, 68)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(118, 37)
        Me.btnOpen.TabIndex = 125
        Me.btnOpen.Text = "Open"
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(12, 9)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(81, 25)
        Me.label6.TabIndex = 126
        Me.label6.Text = "COM Port"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(12, 69)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(100, 20)
        Me.label5.TabIndex = 127
        Me.label5.Text = "Address"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 40)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 20)
        Me.label1.TabIndex = 129
        Me.label1.Text = "Baud Rate"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.btnWrite)
        Me.panel1.Controls.Add(Me.btnClear)
        Me.panel1.Controls.Add(Me.btnRead)
        Me.panel1.Controls.Add(Me.btnRefreshWDT)
        Me.panel1.Controls.Add(Me.txtbWTDTimeout)
        Me.panel1.Controls.Add(Me.labWTDTimeout)
        Me.panel1.Controls.Add(Me.btnRestWDT)
        Me.panel1.Controls.Add(Me.btnWritePower)
        Me.panel1.Controls.Add(Me.btnCfgWDT)
        Me.panel1.Controls.Add(Me.btnReadPower)
        Me.panel1.Controls.Add(Me.btnWriteSafe)
        Me.panel1.Controls.Add(Me.btnGetWDT)
        Me.panel1.Controls.Add(Me.btnReadSafe)
        Me.panel1.Location = New System.Drawing.Point(12, 229)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(441, 216)
        Me.panel1.TabIndex = 130
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(3, 3)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite.TabIndex = 29
        Me.btnWrite.Text = "Write AO"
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
        Me.btnRead.Text = "Read AO"
        '
        'btnRefreshWDT
        '
        Me.btnRefreshWDT.Location = New System.Drawing.Point(128, 174)
        Me.btnRefreshWDT.Name = "btnRefreshWDT"
        Me.btnRefreshWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnRefreshWDT.TabIndex = 33
        Me.btnRefreshWDT.Text = "Refresh WTD"
        '
        'txtbWTDTimeout
        '
        Me.txtbWTDTimeout.Location = New System.Drawing.Point(131, 100)
        Me.txtbWTDTimeout.Name = "txtbWTDTimeout"
        Me.txtbWTDTimeout.Size = New System.Drawing.Size(113, 22)
        Me.txtbWTDTimeout.TabIndex = 39
        Me.txtbWTDTimeout.Text = "50"
        '
        'labWTDTimeout
        '
        Me.labWTDTimeout.Location = New System.Drawing.Point(3, 101)
        Me.labWTDTimeout.Name = "labWTDTimeout"
        Me.labWTDTimeout.Size = New System.Drawing.Size(125, 25)
        Me.labWTDTimeout.TabIndex = 40
        Me.labWTDTimeout.Text = "WTDTimeout (0.1s)"
        '
        'btnRestWDT
        '
        Me.btnRestWDT.Location = New System.Drawing.Point(3, 174)
        Me.btnRestWDT.Name = "btnRestWDT"
        Me.btnRestWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnRestWDT.TabIndex = 47
        Me.btnRestWDT.Text = "Reset WDT"
        '
        'btnWritePower
        '
        Me.btnWritePower.Location = New System.Drawing.Point(269, 70)
        Me.btnWritePower.Name = "btnWritePower"
        Me.btnWritePower.Size = New System.Drawing.Size(166, 37)
        Me.btnWritePower.TabIndex = 80
        Me.btnWritePower.Text = "Write PowerOn ValueAO"
        '
        'btnCfgWDT
        '
        Me.btnCfgWDT.Location = New System.Drawing.Point(3, 129)
        Me.btnCfgWDT.Name = "btnCfgWDT"
        Me.btnCfgWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnCfgWDT.TabIndex = 48
        Me.btnCfgWDT.Text = "Config WDT"
        '
        'btnReadPower
        '
        Me.btnReadPower.Location = New System.Drawing.Point(269, 27)
        Me.btnReadPower.Name = "btnReadPower"
        Me.btnReadPower.Size = New System.Drawing.Size(166, 37)
        Me.btnReadPower.TabIndex = 79
        Me.btnReadPower.Text = "Read PowerOn ValueAO"
        '
        'btnWriteSafe
        '
        Me.btnWriteSafe.Location = New System.Drawing.Point(269, 171)
        Me.btnWriteSafe.Name = "btnWriteSafe"
        Me.btnWriteSafe.Size = New System.Drawing.Size(166, 37)
        Me.btnWriteSafe.TabIndex = 78
        Me.btnWriteSafe.Text = "Write Safe ValueAO"
        '
        'btnGetWDT
        '
        Me.btnGetWDT.Location = New System.Drawing.Point(128, 129)
        Me.btnGetWDT.Name = "btnGetWDT"
        Me.btnGetWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnGetWDT.TabIndex = 57
        Me.btnGetWDT.Text = "Get WDT Config"
        '
        'btnReadSafe
        '
        Me.btnReadSafe.Location = New System.Drawing.Point(269, 126)
        Me.btnReadSafe.Name = "btnReadSafe"
        Me.btnReadSafe.Size = New System.Drawing.Size(166, 37)
        Me.btnReadSafe.TabIndex = 77
        Me.btnReadSafe.Text = "Read Safe ValueAO"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(299, 113)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(118, 37)
        Me.btnClose.TabIndex = 128
        Me.btnClose.Text = "Close"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(140, 68)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(118, 22)
        Me.txtAddress.TabIndex = 124
        Me.txtAddress.Text = "00"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.Items.AddRange(New Object() {"115200", "9600"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(140, 39)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(118, 20)
        Me.cmbBaudRate.TabIndex = 123
        '
        'cmbCOMPort
        '
        Me.cmbCOMPort.Location = New System.Drawing.Point(140, 10)
        Me.cmbCOMPort.Name = "cmbCOMPort"
        Me.cmbCOMPort.Size = New System.Drawing.Size(118, 20)
        Me.cmbCOMPort.TabIndex = 122
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(140, 155)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(118, 22)
        Me.txtValue.TabIndex = 119
        Me.txtValue.Text = "1.23"
        '
        'txtCurrentCH
        '
        Me.txtCurrentCH.Location = New System.Drawing.Point(140, 126)
        Me.txtCurrentCH.Name = "txtCurrentCH"
        Me.txtCurrentCH.Size = New System.Drawing.Size(118, 22)
        Me.txtCurrentCH.TabIndex = 121
        Me.txtCurrentCH.Text = "0"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 125)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(113, 25)
        Me.label4.TabIndex = 131
        Me.label4.Text = "Current Channel"
        '
        'txtRead
        '
        Me.txtRead.Location = New System.Drawing.Point(12, 186)
        Me.txtRead.Multiline = True
        Me.txtRead.Name = "txtRead"
        Me.txtRead.Size = New System.Drawing.Size(246, 37)
        Me.txtRead.TabIndex = 120
        '
        'txtTotalCH
        '
        Me.txtTotalCH.Location = New System.Drawing.Point(140, 97)
        Me.txtTotalCH.Name = "txtTotalCH"
        Me.txtTotalCH.Size = New System.Drawing.Size(118, 22)
        Me.txtTotalCH.TabIndex = 118
        Me.txtTotalCH.Text = "4"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 154)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(113, 25)
        Me.label3.TabIndex = 132
        Me.label3.Text = "AO Value(folat)"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 96)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(96, 25)
        Me.label2.TabIndex = 133
        Me.label2.Text = "Total Channels"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 456)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.cmbBaudRate)
        Me.Controls.Add(Me.cmbCOMPort)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.txtCurrentCH)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.txtRead)
        Me.Controls.Add(Me.txtTotalCH)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Name = "Form1"
        Me.Text = "7K87K AO poweron value and safe value demo"
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnOpen As System.Windows.Forms.Button
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents btnWrite As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents btnRefreshWDT As System.Windows.Forms.Button
    Private WithEvents txtbWTDTimeout As System.Windows.Forms.TextBox
    Private WithEvents labWTDTimeout As System.Windows.Forms.Label
    Private WithEvents btnRestWDT As System.Windows.Forms.Button
    Private WithEvents btnWritePower As System.Windows.Forms.Button
    Private WithEvents btnCfgWDT As System.Windows.Forms.Button
    Private WithEvents btnReadPower As System.Windows.Forms.Button
    Private WithEvents btnWriteSafe As System.Windows.Forms.Button
    Private WithEvents btnGetWDT As System.Windows.Forms.Button
    Private WithEvents btnReadSafe As System.Windows.Forms.Button
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents txtAddress As System.Windows.Forms.TextBox
    Private WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Private WithEvents cmbCOMPort As System.Windows.Forms.ComboBox
    Private WithEvents txtValue As System.Windows.Forms.TextBox
    Private WithEvents txtCurrentCH As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents txtRead As System.Windows.Forms.TextBox
    Private WithEvents txtTotalCH As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label

End Class
