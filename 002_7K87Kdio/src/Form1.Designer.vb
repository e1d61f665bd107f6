<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請勿使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.txtDOChannel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDIChannel = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBaudRate = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbPort = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnWrite = New System.Windows.Forms.Button
        Me.txtDOValue = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtDIValue = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.btnRead_MF = New System.Windows.Forms.Button
        Me.btnWrite_MF = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnOpen)
        Me.GroupBox1.Controls.Add(Me.txtDOChannel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtDIChannel)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtBaudRate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAddress)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbPort)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 371)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step1"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClose.Location = New System.Drawing.Point(197, 315)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(107, 42)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "Close port"
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnOpen.Location = New System.Drawing.Point(16, 315)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(107, 42)
        Me.btnOpen.TabIndex = 31
        Me.btnOpen.Text = "Open port"
        '
        'txtDOChannel
        '
        Me.txtDOChannel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDOChannel.Location = New System.Drawing.Point(190, 267)
        Me.txtDOChannel.Name = "txtDOChannel"
        Me.txtDOChannel.Size = New System.Drawing.Size(114, 30)
        Me.txtDOChannel.TabIndex = 30
        Me.txtDOChannel.Text = "8"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label7.Location = New System.Drawing.Point(16, 267)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 29)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "DO channel"
        '
        'txtDIChannel
        '
        Me.txtDIChannel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDIChannel.Location = New System.Drawing.Point(190, 221)
        Me.txtDIChannel.Name = "txtDIChannel"
        Me.txtDIChannel.Size = New System.Drawing.Size(114, 30)
        Me.txtDIChannel.TabIndex = 29
        Me.txtDIChannel.Text = "4"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label6.Location = New System.Drawing.Point(16, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 29)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "DI channel"
        '
        'txtBaudRate
        '
        Me.txtBaudRate.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtBaudRate.Location = New System.Drawing.Point(190, 176)
        Me.txtBaudRate.Name = "txtBaudRate"
        Me.txtBaudRate.Size = New System.Drawing.Size(114, 30)
        Me.txtBaudRate.TabIndex = 28
        Me.txtBaudRate.Text = "115200"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.Location = New System.Drawing.Point(16, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 29)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Baud rate"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtAddress.Location = New System.Drawing.Point(190, 131)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(114, 30)
        Me.txtAddress.TabIndex = 27
        Me.txtAddress.Text = "1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label4.Location = New System.Drawing.Point(16, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 29)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Address(0~255)"
        '
        'cmbPort
        '
        Me.cmbPort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbPort.Location = New System.Drawing.Point(190, 88)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(114, 31)
        Me.cmbPort.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 29)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "COM Port"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(11, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(306, 62)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Select com port and then input address, baud rate, DI channel and DO channel to o" & _
            "pen com port"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnWrite_MF)
        Me.GroupBox2.Controls.Add(Me.btnRead_MF)
        Me.GroupBox2.Controls.Add(Me.btnWrite)
        Me.GroupBox2.Controls.Add(Me.txtDOValue)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.btnRead)
        Me.GroupBox2.Controls.Add(Me.txtDIValue)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(337, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(307, 218)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step2"
        '
        'btnWrite
        '
        Me.btnWrite.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite.Location = New System.Drawing.Point(14, 162)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(107, 42)
        Me.btnWrite.TabIndex = 27
        Me.btnWrite.Text = "Write DO"
        '
        'txtDOValue
        '
        Me.txtDOValue.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDOValue.Location = New System.Drawing.Point(158, 126)
        Me.txtDOValue.Name = "txtDOValue"
        Me.txtDOValue.Size = New System.Drawing.Size(114, 30)
        Me.txtDOValue.TabIndex = 28
        Me.txtDOValue.Text = "1"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label11.Location = New System.Drawing.Point(10, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 29)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "DO value(HEX)"
        '
        'btnRead
        '
        Me.btnRead.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead.Location = New System.Drawing.Point(9, 65)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(107, 42)
        Me.btnRead.TabIndex = 24
        Me.btnRead.Text = "Read DI"
        '
        'txtDIValue
        '
        Me.txtDIValue.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDIValue.Location = New System.Drawing.Point(167, 19)
        Me.txtDIValue.Name = "txtDIValue"
        Me.txtDIValue.Size = New System.Drawing.Size(114, 30)
        Me.txtDIValue.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label9.Location = New System.Drawing.Point(6, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 29)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "DI value(HEX)"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(337, 250)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(332, 133)
        Me.textBox2.TabIndex = 8
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'btnRead_MF
        '
        Me.btnRead_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead_MF.Location = New System.Drawing.Point(122, 65)
        Me.btnRead_MF.Name = "btnRead_MF"
        Me.btnRead_MF.Size = New System.Drawing.Size(132, 42)
        Me.btnRead_MF.TabIndex = 30
        Me.btnRead_MF.Text = "Read DI_MF"
        '
        'btnWrite_MF
        '
        Me.btnWrite_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite_MF.Location = New System.Drawing.Point(137, 163)
        Me.btnWrite_MF.Name = "btnWrite_MF"
        Me.btnWrite_MF.Size = New System.Drawing.Size(135, 42)
        Me.btnWrite_MF.TabIndex = 31
        Me.btnWrite_MF.Text = "Write DO_MF"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 401)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "7K87K dio demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents txtDOChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDIChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBaudRate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents txtDOValue As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents txtDIValue As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btnWrite_MF As System.Windows.Forms.Button
    Friend WithEvents btnRead_MF As System.Windows.Forms.Button

End Class
