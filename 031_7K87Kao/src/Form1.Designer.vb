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

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.label8 = New System.Windows.Forms.Label
        Me.btnCloseCom = New System.Windows.Forms.Button
        Me.btnOpenCom = New System.Windows.Forms.Button
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.txtBaudRate = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.cmbComPort = New System.Windows.Forms.ComboBox
        Me.label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.label9 = New System.Windows.Forms.Label
        Me.btnWriteData = New System.Windows.Forms.Button
        Me.label6 = New System.Windows.Forms.Label
        Me.txtWriteData = New System.Windows.Forms.TextBox
        Me.txtWriteChannel = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.label8)
        Me.GroupBox1.Controls.Add(Me.btnCloseCom)
        Me.GroupBox1.Controls.Add(Me.btnOpenCom)
        Me.GroupBox1.Controls.Add(Me.txtChannel)
        Me.GroupBox1.Controls.Add(Me.txtBaudRate)
        Me.GroupBox1.Controls.Add(Me.txtAddress)
        Me.GroupBox1.Controls.Add(Me.label4)
        Me.GroupBox1.Controls.Add(Me.label3)
        Me.GroupBox1.Controls.Add(Me.label2)
        Me.GroupBox1.Controls.Add(Me.cmbComPort)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(323, 323)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step1"
        '
        'label8
        '
        Me.label8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label8.Location = New System.Drawing.Point(12, 19)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(302, 44)
        Me.label8.TabIndex = 20
        Me.label8.Text = "Select com port and input address, baud rate and total channel  to open com port"
        '
        'btnCloseCom
        '
        Me.btnCloseCom.Enabled = False
        Me.btnCloseCom.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnCloseCom.Location = New System.Drawing.Point(157, 263)
        Me.btnCloseCom.Name = "btnCloseCom"
        Me.btnCloseCom.Size = New System.Drawing.Size(111, 46)
        Me.btnCloseCom.TabIndex = 26
        Me.btnCloseCom.Text = "Close Com"
        '
        'btnOpenCom
        '
        Me.btnOpenCom.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnOpenCom.Location = New System.Drawing.Point(10, 263)
        Me.btnOpenCom.Name = "btnOpenCom"
        Me.btnOpenCom.Size = New System.Drawing.Size(111, 46)
        Me.btnOpenCom.TabIndex = 25
        Me.btnOpenCom.Text = "Open Com"
        '
        'txtChannel
        '
        Me.txtChannel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtChannel.Location = New System.Drawing.Point(152, 217)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(120, 30)
        Me.txtChannel.TabIndex = 24
        Me.txtChannel.Text = "8"
        '
        'txtBaudRate
        '
        Me.txtBaudRate.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtBaudRate.Location = New System.Drawing.Point(152, 167)
        Me.txtBaudRate.Name = "txtBaudRate"
        Me.txtBaudRate.Size = New System.Drawing.Size(120, 30)
        Me.txtBaudRate.TabIndex = 23
        Me.txtBaudRate.Text = "115200"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtAddress.Location = New System.Drawing.Point(208, 118)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(64, 30)
        Me.txtAddress.TabIndex = 22
        Me.txtAddress.Text = "1"
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label4.Location = New System.Drawing.Point(10, 217)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(127, 29)
        Me.label4.TabIndex = 27
        Me.label4.Text = "Total channel"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label3.Location = New System.Drawing.Point(10, 167)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(100, 29)
        Me.label3.TabIndex = 28
        Me.label3.Text = "Baud rate"
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label2.Location = New System.Drawing.Point(10, 121)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(147, 29)
        Me.label2.TabIndex = 29
        Me.label2.Text = "Address(0~255)"
        '
        'cmbComPort
        '
        Me.cmbComPort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbComPort.Location = New System.Drawing.Point(152, 72)
        Me.cmbComPort.Name = "cmbComPort"
        Me.cmbComPort.Size = New System.Drawing.Size(120, 31)
        Me.cmbComPort.TabIndex = 21
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label1.Location = New System.Drawing.Point(10, 72)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 29)
        Me.label1.TabIndex = 30
        Me.label1.Text = "Com port"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.label9)
        Me.GroupBox2.Controls.Add(Me.btnWriteData)
        Me.GroupBox2.Controls.Add(Me.label6)
        Me.GroupBox2.Controls.Add(Me.txtWriteData)
        Me.GroupBox2.Controls.Add(Me.txtWriteChannel)
        Me.GroupBox2.Controls.Add(Me.label5)
        Me.GroupBox2.Location = New System.Drawing.Point(350, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 214)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step2"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label9.Location = New System.Drawing.Point(11, 18)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(257, 44)
        Me.label9.TabIndex = 22
        Me.label9.Text = "input your write channel and press button to write ao value"
        '
        'btnWriteData
        '
        Me.btnWriteData.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWriteData.Location = New System.Drawing.Point(15, 148)
        Me.btnWriteData.Name = "btnWriteData"
        Me.btnWriteData.Size = New System.Drawing.Size(111, 46)
        Me.btnWriteData.TabIndex = 26
        Me.btnWriteData.Text = "Write AO"
        '
        'label6
        '
        Me.label6.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label6.Location = New System.Drawing.Point(15, 104)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(108, 29)
        Me.label6.TabIndex = 27
        Me.label6.Text = "AO value"
        '
        'txtWriteData
        '
        Me.txtWriteData.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtWriteData.Location = New System.Drawing.Point(156, 102)
        Me.txtWriteData.Name = "txtWriteData"
        Me.txtWriteData.Size = New System.Drawing.Size(120, 30)
        Me.txtWriteData.TabIndex = 25
        '
        'txtWriteChannel
        '
        Me.txtWriteChannel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtWriteChannel.Location = New System.Drawing.Point(156, 64)
        Me.txtWriteChannel.Name = "txtWriteChannel"
        Me.txtWriteChannel.Size = New System.Drawing.Size(120, 30)
        Me.txtWriteChannel.TabIndex = 24
        Me.txtWriteChannel.Text = "1"
        '
        'label5
        '
        Me.label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label5.Location = New System.Drawing.Point(15, 64)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(180, 29)
        Me.label5.TabIndex = 28
        Me.label5.Text = "Write channel"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 348)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "7K87K ao demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents btnCloseCom As System.Windows.Forms.Button
    Private WithEvents btnOpenCom As System.Windows.Forms.Button
    Private WithEvents txtChannel As System.Windows.Forms.TextBox
    Private WithEvents txtBaudRate As System.Windows.Forms.TextBox
    Private WithEvents txtAddress As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents cmbComPort As System.Windows.Forms.ComboBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents btnWriteData As System.Windows.Forms.Button
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtWriteData As System.Windows.Forms.TextBox
    Private WithEvents txtWriteChannel As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label

#End Region

End Class
