<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.label8 = New System.Windows.Forms.Label
        Me.btnClosePort = New System.Windows.Forms.Button
        Me.btnOpenPort = New System.Windows.Forms.Button
        Me.txtBaurdRate = New System.Windows.Forms.TextBox
        Me.cmbPort = New System.Windows.Forms.ComboBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.label9 = New System.Windows.Forms.Label
        Me.btnSend = New System.Windows.Forms.Button
        Me.label4 = New System.Windows.Forms.Label
        Me.txtResponseValue = New System.Windows.Forms.TextBox
        Me.txtSendValue = New System.Windows.Forms.TextBox
        Me.label3 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.label8)
        Me.GroupBox1.Controls.Add(Me.btnClosePort)
        Me.GroupBox1.Controls.Add(Me.btnOpenPort)
        Me.GroupBox1.Controls.Add(Me.txtBaurdRate)
        Me.GroupBox1.Controls.Add(Me.cmbPort)
        Me.GroupBox1.Controls.Add(Me.label2)
        Me.GroupBox1.Controls.Add(Me.label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 217)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step1"
        '
        'label8
        '
        Me.label8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label8.Location = New System.Drawing.Point(9, 18)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(286, 45)
        Me.label8.TabIndex = 9
        Me.label8.Text = "Select com port and input baud rate to open com port"
        '
        'btnClosePort
        '
        Me.btnClosePort.Enabled = False
        Me.btnClosePort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClosePort.Location = New System.Drawing.Point(147, 169)
        Me.btnClosePort.Name = "btnClosePort"
        Me.btnClosePort.Size = New System.Drawing.Size(120, 40)
        Me.btnClosePort.TabIndex = 13
        Me.btnClosePort.Text = "Close port"
        '
        'btnOpenPort
        '
        Me.btnOpenPort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnOpenPort.Location = New System.Drawing.Point(11, 170)
        Me.btnOpenPort.Name = "btnOpenPort"
        Me.btnOpenPort.Size = New System.Drawing.Size(120, 40)
        Me.btnOpenPort.TabIndex = 12
        Me.btnOpenPort.Text = "Open port"
        '
        'txtBaurdRate
        '
        Me.txtBaurdRate.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtBaurdRate.Location = New System.Drawing.Point(147, 124)
        Me.txtBaurdRate.Name = "txtBaurdRate"
        Me.txtBaurdRate.Size = New System.Drawing.Size(120, 30)
        Me.txtBaurdRate.TabIndex = 11
        Me.txtBaurdRate.Text = "115200"
        '
        'cmbPort
        '
        Me.cmbPort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbPort.Location = New System.Drawing.Point(147, 71)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(120, 31)
        Me.cmbPort.TabIndex = 10
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label2.Location = New System.Drawing.Point(11, 125)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(103, 29)
        Me.label2.TabIndex = 14
        Me.label2.Text = "Baurd rate"
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label1.Location = New System.Drawing.Point(11, 72)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(91, 29)
        Me.label1.TabIndex = 15
        Me.label1.Text = "Com port"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.label9)
        Me.GroupBox2.Controls.Add(Me.btnSend)
        Me.GroupBox2.Controls.Add(Me.label4)
        Me.GroupBox2.Controls.Add(Me.txtResponseValue)
        Me.GroupBox2.Controls.Add(Me.txtSendValue)
        Me.GroupBox2.Controls.Add(Me.label3)
        Me.GroupBox2.Location = New System.Drawing.Point(337, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(307, 215)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step2"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label9.Location = New System.Drawing.Point(8, 19)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(281, 43)
        Me.label9.TabIndex = 16
        Me.label9.Text = "input your command and click 'send' button to send data"
        '
        'btnSend
        '
        Me.btnSend.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnSend.Location = New System.Drawing.Point(12, 154)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(120, 40)
        Me.btnSend.TabIndex = 19
        Me.btnSend.Text = "Send"
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label4.Location = New System.Drawing.Point(15, 122)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(94, 29)
        Me.label4.TabIndex = 20
        Me.label4.Text = "Response"
        '
        'txtResponseValue
        '
        Me.txtResponseValue.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtResponseValue.Location = New System.Drawing.Point(116, 119)
        Me.txtResponseValue.Name = "txtResponseValue"
        Me.txtResponseValue.Size = New System.Drawing.Size(120, 30)
        Me.txtResponseValue.TabIndex = 18
        '
        'txtSendValue
        '
        Me.txtSendValue.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtSendValue.Location = New System.Drawing.Point(116, 78)
        Me.txtSendValue.Name = "txtSendValue"
        Me.txtSendValue.Size = New System.Drawing.Size(120, 30)
        Me.txtSendValue.TabIndex = 17
        Me.txtSendValue.Text = "$01M"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.label3.Location = New System.Drawing.Point(15, 81)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(94, 29)
        Me.label3.TabIndex = 21
        Me.label3.Text = "Command"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 245)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "7K87K Basic demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents btnClosePort As System.Windows.Forms.Button
    Private WithEvents btnOpenPort As System.Windows.Forms.Button
    Private WithEvents txtBaurdRate As System.Windows.Forms.TextBox
    Private WithEvents cmbPort As System.Windows.Forms.ComboBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents btnSend As System.Windows.Forms.Button
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents txtResponseValue As System.Windows.Forms.TextBox
    Private WithEvents txtSendValue As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label

End Class
