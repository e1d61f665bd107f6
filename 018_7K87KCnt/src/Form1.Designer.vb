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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.button3 = New System.Windows.Forms.Button
        Me.txtCntValue = New System.Windows.Forms.TextBox
        Me.btnClearCnt = New System.Windows.Forms.Button
        Me.btnReadCnt = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.Controls.Add(Me.button3)
        Me.Panel2.Controls.Add(Me.txtCntValue)
        Me.Panel2.Controls.Add(Me.btnClearCnt)
        Me.Panel2.Controls.Add(Me.btnReadCnt)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.txtChannel)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(337, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 298)
        Me.Panel2.TabIndex = 2
        '
        'button3
        '
        Me.button3.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.button3.Location = New System.Drawing.Point(12, 231)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(284, 43)
        Me.button3.TabIndex = 27
        Me.button3.Text = "Read Count Overflow"
        '
        'txtCntValue
        '
        Me.txtCntValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtCntValue.Location = New System.Drawing.Point(179, 144)
        Me.txtCntValue.Name = "txtCntValue"
        Me.txtCntValue.Size = New System.Drawing.Size(85, 33)
        Me.txtCntValue.TabIndex = 24
        Me.txtCntValue.Text = "0"
        '
        'btnClearCnt
        '
        Me.btnClearCnt.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnClearCnt.Location = New System.Drawing.Point(154, 183)
        Me.btnClearCnt.Name = "btnClearCnt"
        Me.btnClearCnt.Size = New System.Drawing.Size(142, 43)
        Me.btnClearCnt.TabIndex = 26
        Me.btnClearCnt.Text = "Clear Count"
        '
        'btnReadCnt
        '
        Me.btnReadCnt.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnReadCnt.Location = New System.Drawing.Point(12, 183)
        Me.btnReadCnt.Name = "btnReadCnt"
        Me.btnReadCnt.Size = New System.Drawing.Size(142, 43)
        Me.btnReadCnt.TabIndex = 25
        Me.btnReadCnt.Text = "Read Count"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label9.Location = New System.Drawing.Point(18, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 32)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Count Value"
        '
        'txtChannel
        '
        Me.txtChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtChannel.Location = New System.Drawing.Point(179, 106)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(85, 33)
        Me.txtChannel.TabIndex = 21
        Me.txtChannel.Text = "0"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label8.Location = New System.Drawing.Point(16, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 33)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Current Channel"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(99, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(205, 67)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "input your write channel and press button to read data"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label7.Location = New System.Drawing.Point(7, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 32)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Step 2:"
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
        Me.Panel1.Size = New System.Drawing.Size(320, 298)
        Me.Panel1.TabIndex = 3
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
        Me.Label2.Location = New System.Drawing.Point(126, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 67)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Select com port and input address, baud rate to open com port"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 32)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Step 1:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 327)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "7K87K Count demo"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents txtCntValue As System.Windows.Forms.TextBox
    Private WithEvents btnClearCnt As System.Windows.Forms.Button
    Private WithEvents btnReadCnt As System.Windows.Forms.Button
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents txtChannel As System.Windows.Forms.TextBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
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
