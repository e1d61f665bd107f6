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

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnClear_MF = New System.Windows.Forms.Button
        Me.btnWrite_MF = New System.Windows.Forms.Button
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtValue2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtChannel2 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbSlot2 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnWrite = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClear_MF
        '
        Me.btnClear_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClear_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClear_MF.Location = New System.Drawing.Point(576, 463)
        Me.btnClear_MF.Name = "btnClear_MF"
        Me.btnClear_MF.Size = New System.Drawing.Size(150, 41)
        Me.btnClear_MF.TabIndex = 28
        Me.btnClear_MF.Text = "Clear_MF"
        '
        'btnWrite_MF
        '
        Me.btnWrite_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWrite_MF.Location = New System.Drawing.Point(414, 463)
        Me.btnWrite_MF.Name = "btnWrite_MF"
        Me.btnWrite_MF.Size = New System.Drawing.Size(149, 41)
        Me.btnWrite_MF.TabIndex = 27
        Me.btnWrite_MF.Text = "Write DO_MF"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(670, 12)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(208, 439)
        Me.textBox2.TabIndex = 26
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClear.Location = New System.Drawing.Point(185, 463)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(122, 41)
        Me.btnClear.TabIndex = 25
        Me.btnClear.Text = "Clear"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Location = New System.Drawing.Point(341, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(323, 439)
        Me.Panel5.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label11.Location = New System.Drawing.Point(14, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(131, 30)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "87k module"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel6.Controls.Add(Me.txtValue2)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Location = New System.Drawing.Point(14, 311)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(281, 117)
        Me.Panel6.TabIndex = 1
        '
        'txtValue2
        '
        Me.txtValue2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtValue2.Location = New System.Drawing.Point(174, 74)
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.Size = New System.Drawing.Size(100, 30)
        Me.txtValue2.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label12.Location = New System.Drawing.Point(7, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(161, 30)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "DO Value(HEX)"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(103, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 44)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "click button to read data"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label14.Location = New System.Drawing.Point(7, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 30)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Step 3:"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel7.Controls.Add(Me.txtChannel2)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Location = New System.Drawing.Point(14, 174)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(283, 122)
        Me.Panel7.TabIndex = 2
        '
        'txtChannel2
        '
        Me.txtChannel2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtChannel2.Location = New System.Drawing.Point(170, 71)
        Me.txtChannel2.Name = "txtChannel2"
        Me.txtChannel2.Size = New System.Drawing.Size(100, 30)
        Me.txtChannel2.TabIndex = 8
        Me.txtChannel2.Text = "16"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label15.Location = New System.Drawing.Point(12, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 30)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Total Channel"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label16.Location = New System.Drawing.Point(105, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 30)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "input your channel"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label17.Location = New System.Drawing.Point(12, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 30)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Step 2:"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.cmbSlot2)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Location = New System.Drawing.Point(14, 52)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(283, 100)
        Me.Panel8.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label18.Location = New System.Drawing.Point(48, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 30)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "slot"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(117, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(138, 30)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Select insert slot"
        '
        'cmbSlot2
        '
        Me.cmbSlot2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbSlot2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot2.Location = New System.Drawing.Point(117, 57)
        Me.cmbSlot2.Name = "cmbSlot2"
        Me.cmbSlot2.Size = New System.Drawing.Size(126, 31)
        Me.cmbSlot2.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label20.Location = New System.Drawing.Point(12, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 30)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Step 1:"
        '
        'btnWrite
        '
        Me.btnWrite.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite.Location = New System.Drawing.Point(23, 463)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(121, 41)
        Me.btnWrite.TabIndex = 24
        Me.btnWrite.Text = "Write DO"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Location = New System.Drawing.Point(12, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(323, 439)
        Me.Panel4.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label10.Location = New System.Drawing.Point(14, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(131, 30)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "87k module"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel3.Controls.Add(Me.txtValue)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(14, 311)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(281, 117)
        Me.Panel3.TabIndex = 1
        '
        'txtValue
        '
        Me.txtValue.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtValue.Location = New System.Drawing.Point(174, 74)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(100, 30)
        Me.txtValue.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label9.Location = New System.Drawing.Point(7, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 30)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "DO Value(HEX)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(102, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 44)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "click button to read data"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label8.Location = New System.Drawing.Point(7, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 30)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Step 3:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.Controls.Add(Me.txtChannel)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(14, 174)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 122)
        Me.Panel2.TabIndex = 2
        '
        'txtChannel
        '
        Me.txtChannel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtChannel.Location = New System.Drawing.Point(170, 71)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(100, 30)
        Me.txtChannel.TabIndex = 8
        Me.txtChannel.Text = "16"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label6.Location = New System.Drawing.Point(4, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 30)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Total Channel"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(105, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 30)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "input your channel"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label4.Location = New System.Drawing.Point(12, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 30)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Step 2:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbSlot)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(14, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(283, 100)
        Me.Panel1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label3.Location = New System.Drawing.Point(48, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "slot"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(117, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Select insert slot"
        '
        'cmbSlot
        '
        Me.cmbSlot.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.cmbSlot.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot.Location = New System.Drawing.Point(117, 57)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(126, 31)
        Me.cmbSlot.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 30)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Step 1:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 518)
        Me.Controls.Add(Me.btnClear_MF)
        Me.Controls.Add(Me.btnWrite_MF)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "Form1"
        Me.Text = "8K and 87K DO demo"
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClear_MF As System.Windows.Forms.Button
    Friend WithEvents btnWrite_MF As System.Windows.Forms.Button
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtValue2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtChannel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbSlot2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
