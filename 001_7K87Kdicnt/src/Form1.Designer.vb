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
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnClear_MF = New System.Windows.Forms.Button
        Me.btnReadCnt_MF = New System.Windows.Forms.Button
        Me.btnRead_MF = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.btnReadCnt = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDICNTChannel = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtRead = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.txtBuadRate = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbPort = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(12, 404)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(858, 148)
        Me.textBox2.TabIndex = 11
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnClear_MF)
        Me.Panel2.Controls.Add(Me.btnReadCnt_MF)
        Me.Panel2.Controls.Add(Me.btnRead_MF)
        Me.Panel2.Controls.Add(Me.btnClear)
        Me.Panel2.Controls.Add(Me.textBox1)
        Me.Panel2.Controls.Add(Me.btnReadCnt)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtDICNTChannel)
        Me.Panel2.Controls.Add(Me.label11)
        Me.Panel2.Controls.Add(Me.btnRead)
        Me.Panel2.Controls.Add(Me.txtRead)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtChannel)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(337, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(533, 386)
        Me.Panel2.TabIndex = 12
        '
        'btnClear_MF
        '
        Me.btnClear_MF.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnClear_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClear_MF.Location = New System.Drawing.Point(397, 260)
        Me.btnClear_MF.Name = "btnClear_MF"
        Me.btnClear_MF.Size = New System.Drawing.Size(122, 43)
        Me.btnClear_MF.TabIndex = 36
        Me.btnClear_MF.Text = "Clear_MF"
        '
        'btnReadCnt_MF
        '
        Me.btnReadCnt_MF.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnReadCnt_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadCnt_MF.Location = New System.Drawing.Point(286, 304)
        Me.btnReadCnt_MF.Name = "btnReadCnt_MF"
        Me.btnReadCnt_MF.Size = New System.Drawing.Size(233, 43)
        Me.btnReadCnt_MF.TabIndex = 35
        Me.btnReadCnt_MF.Text = "Read DI Counter_MF"
        '
        'btnRead_MF
        '
        Me.btnRead_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnRead_MF.Location = New System.Drawing.Point(183, 220)
        Me.btnRead_MF.Name = "btnRead_MF"
        Me.btnRead_MF.Size = New System.Drawing.Size(189, 34)
        Me.btnRead_MF.TabIndex = 34
        Me.btnRead_MF.Text = "Read DI(HEX)_MF"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnClear.Location = New System.Drawing.Point(12, 304)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(82, 43)
        Me.btnClear.TabIndex = 27
        Me.btnClear.Text = "Clear"
        '
        'textBox1
        '
        Me.textBox1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.textBox1.Location = New System.Drawing.Point(194, 266)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(98, 33)
        Me.textBox1.TabIndex = 25
        Me.textBox1.Text = "0"
        '
        'btnReadCnt
        '
        Me.btnReadCnt.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnReadCnt.Location = New System.Drawing.Point(95, 305)
        Me.btnReadCnt.Name = "btnReadCnt"
        Me.btnReadCnt.Size = New System.Drawing.Size(185, 43)
        Me.btnReadCnt.TabIndex = 26
        Me.btnReadCnt.Text = "Read DI Counter"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label10.Location = New System.Drawing.Point(31, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 32)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "DI Counter Value"
        '
        'txtDICNTChannel
        '
        Me.txtDICNTChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDICNTChannel.Location = New System.Drawing.Point(256, 138)
        Me.txtDICNTChannel.Name = "txtDICNTChannel"
        Me.txtDICNTChannel.Size = New System.Drawing.Size(52, 33)
        Me.txtDICNTChannel.TabIndex = 22
        Me.txtDICNTChannel.Text = "1"
        '
        'label11
        '
        Me.label11.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label11.Location = New System.Drawing.Point(25, 138)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(225, 32)
        Me.label11.TabIndex = 38
        Me.label11.Text = "Current Counter Channel"
        '
        'btnRead
        '
        Me.btnRead.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead.Location = New System.Drawing.Point(28, 220)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(149, 34)
        Me.btnRead.TabIndex = 13
        Me.btnRead.Text = "Read DI(HEX)"
        '
        'txtRead
        '
        Me.txtRead.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtRead.Location = New System.Drawing.Point(183, 181)
        Me.txtRead.Name = "txtRead"
        Me.txtRead.Size = New System.Drawing.Size(125, 33)
        Me.txtRead.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label8.Location = New System.Drawing.Point(25, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 29)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Read data"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(99, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(205, 67)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "input your write channel and press button to read data"
        '
        'txtChannel
        '
        Me.txtChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtChannel.Location = New System.Drawing.Point(256, 100)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(52, 33)
        Me.txtChannel.TabIndex = 15
        Me.txtChannel.Text = "16"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label7.Location = New System.Drawing.Point(7, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 32)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Step 2:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label9.Location = New System.Drawing.Point(25, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 29)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Read Channel"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnOpen)
        Me.Panel1.Controls.Add(Me.txtBuadRate)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtAddress)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbPort)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 386)
        Me.Panel1.TabIndex = 13
        '
        'btnClose
        '
        Me.btnClose.Enabled = False
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClose.Location = New System.Drawing.Point(155, 251)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 34)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close COM"
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnOpen.Location = New System.Drawing.Point(20, 251)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(116, 34)
        Me.btnOpen.TabIndex = 11
        Me.btnOpen.Text = "Open COM"
        '
        'txtBuadRate
        '
        Me.txtBuadRate.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtBuadRate.Location = New System.Drawing.Point(128, 206)
        Me.txtBuadRate.Name = "txtBuadRate"
        Me.txtBuadRate.Size = New System.Drawing.Size(125, 33)
        Me.txtBuadRate.TabIndex = 10
        Me.txtBuadRate.Text = "38400"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.Location = New System.Drawing.Point(20, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 29)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Buad Rate"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtAddress.Location = New System.Drawing.Point(128, 161)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(125, 33)
        Me.txtAddress.TabIndex = 7
        Me.txtAddress.Text = "01"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label4.Location = New System.Drawing.Point(20, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 29)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Address"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label3.Location = New System.Drawing.Point(20, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 29)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "COM Port"
        '
        'cmbPort
        '
        Me.cmbPort.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbPort.Location = New System.Drawing.Point(128, 110)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(125, 31)
        Me.cmbPort.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(104, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 67)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Select com port and input address, baud rate to open com port"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(3, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 32)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Step 1:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 567)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "7K87K DI Count demo"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents btnClear_MF As System.Windows.Forms.Button
    Private WithEvents btnReadCnt_MF As System.Windows.Forms.Button
    Friend WithEvents btnRead_MF As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents btnReadCnt As System.Windows.Forms.Button
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents txtDICNTChannel As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents txtRead As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents txtBuadRate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
