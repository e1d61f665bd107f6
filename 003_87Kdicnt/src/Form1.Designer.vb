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
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnClearCnt_MF = New System.Windows.Forms.Button
        Me.btnReadCnt_MF = New System.Windows.Forms.Button
        Me.btnReadDI_MF = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnClearCnt = New System.Windows.Forms.Button
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.btnReadCnt = New System.Windows.Forms.Button
        Me.label10 = New System.Windows.Forms.Label
        Me.btnReadDI = New System.Windows.Forms.Button
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtDICNTChannel = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.txtChannel = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(321, 12)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(303, 225)
        Me.textBox2.TabIndex = 12
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel4.Controls.Add(Me.btnClearCnt_MF)
        Me.Panel4.Controls.Add(Me.btnReadCnt_MF)
        Me.Panel4.Controls.Add(Me.btnReadDI_MF)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(321, 243)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(303, 218)
        Me.Panel4.TabIndex = 13
        '
        'btnClearCnt_MF
        '
        Me.btnClearCnt_MF.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnClearCnt_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClearCnt_MF.Location = New System.Drawing.Point(160, 131)
        Me.btnClearCnt_MF.Name = "btnClearCnt_MF"
        Me.btnClearCnt_MF.Size = New System.Drawing.Size(133, 32)
        Me.btnClearCnt_MF.TabIndex = 21
        Me.btnClearCnt_MF.Text = "Clear_MF"
        '
        'btnReadCnt_MF
        '
        Me.btnReadCnt_MF.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnReadCnt_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadCnt_MF.Location = New System.Drawing.Point(46, 169)
        Me.btnReadCnt_MF.Name = "btnReadCnt_MF"
        Me.btnReadCnt_MF.Size = New System.Drawing.Size(247, 32)
        Me.btnReadCnt_MF.TabIndex = 20
        Me.btnReadCnt_MF.Text = "Read DI Counter_MF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnReadDI_MF
        '
        Me.btnReadDI_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnReadDI_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadDI_MF.Location = New System.Drawing.Point(131, 89)
        Me.btnReadDI_MF.Name = "btnReadDI_MF"
        Me.btnReadDI_MF.Size = New System.Drawing.Size(162, 32)
        Me.btnReadDI_MF.TabIndex = 6
        Me.btnReadDI_MF.Text = "Read DI_MF"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label14.Location = New System.Drawing.Point(93, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(194, 30)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "click button to read data"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label15.Location = New System.Drawing.Point(18, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 30)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Step 3:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel3.Controls.Add(Me.btnClearCnt)
        Me.Panel3.Controls.Add(Me.textBox1)
        Me.Panel3.Controls.Add(Me.btnReadCnt)
        Me.Panel3.Controls.Add(Me.label10)
        Me.Panel3.Controls.Add(Me.btnReadDI)
        Me.Panel3.Controls.Add(Me.txtValue)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(12, 243)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(303, 218)
        Me.Panel3.TabIndex = 14
        '
        'btnClearCnt
        '
        Me.btnClearCnt.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnClearCnt.Location = New System.Drawing.Point(3, 169)
        Me.btnClearCnt.Name = "btnClearCnt"
        Me.btnClearCnt.Size = New System.Drawing.Size(101, 32)
        Me.btnClearCnt.TabIndex = 21
        Me.btnClearCnt.Text = "Clear "
        '
        'textBox1
        '
        Me.textBox1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.textBox1.Location = New System.Drawing.Point(167, 131)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(126, 33)
        Me.textBox1.TabIndex = 19
        Me.textBox1.Text = "0"
        '
        'btnReadCnt
        '
        Me.btnReadCnt.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnReadCnt.Location = New System.Drawing.Point(109, 169)
        Me.btnReadCnt.Name = "btnReadCnt"
        Me.btnReadCnt.Size = New System.Drawing.Size(184, 32)
        Me.btnReadCnt.TabIndex = 20
        Me.btnReadCnt.Text = "Read DI Counter"
        '
        'label10
        '
        Me.label10.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label10.Location = New System.Drawing.Point(11, 131)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(160, 32)
        Me.label10.TabIndex = 22
        Me.label10.Text = "DI Counter Value"
        '
        'btnReadDI
        '
        Me.btnReadDI.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnReadDI.Location = New System.Drawing.Point(176, 89)
        Me.btnReadDI.Name = "btnReadDI"
        Me.btnReadDI.Size = New System.Drawing.Size(94, 32)
        Me.btnReadDI.TabIndex = 6
        Me.btnReadDI.Text = "Read DI"
        '
        'txtValue
        '
        Me.txtValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtValue.Location = New System.Drawing.Point(160, 51)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(131, 33)
        Me.txtValue.TabIndex = 5
        Me.txtValue.Text = "0"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label9.Location = New System.Drawing.Point(18, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 34)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "DI Value(HEX)"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(93, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(194, 30)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "click button to read data"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label7.Location = New System.Drawing.Point(18, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 30)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Step 3:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.Controls.Add(Me.txtDICNTChannel)
        Me.Panel2.Controls.Add(Me.label11)
        Me.Panel2.Controls.Add(Me.txtChannel)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(12, 108)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(303, 129)
        Me.Panel2.TabIndex = 15
        '
        'txtDICNTChannel
        '
        Me.txtDICNTChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDICNTChannel.Location = New System.Drawing.Point(242, 86)
        Me.txtDICNTChannel.Name = "txtDICNTChannel"
        Me.txtDICNTChannel.Size = New System.Drawing.Size(52, 33)
        Me.txtDICNTChannel.TabIndex = 9
        Me.txtDICNTChannel.Text = "1"
        '
        'label11
        '
        Me.label11.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.label11.Location = New System.Drawing.Point(11, 92)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(225, 20)
        Me.label11.TabIndex = 10
        Me.label11.Text = "Current Counter Channel"
        '
        'txtChannel
        '
        Me.txtChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtChannel.Location = New System.Drawing.Point(242, 48)
        Me.txtChannel.Name = "txtChannel"
        Me.txtChannel.Size = New System.Drawing.Size(52, 33)
        Me.txtChannel.TabIndex = 4
        Me.txtChannel.Text = "16"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label6.Location = New System.Drawing.Point(11, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Total Channel"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(93, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "input your output channel"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label4.Location = New System.Drawing.Point(18, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 30)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Step 2:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.Controls.Add(Me.cmbSlot)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(13, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 90)
        Me.Panel1.TabIndex = 16
        '
        'cmbSlot
        '
        Me.cmbSlot.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cmbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot.Location = New System.Drawing.Point(116, 40)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(119, 33)
        Me.cmbSlot.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label3.Location = New System.Drawing.Point(59, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 34)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "slot"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(93, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "select insert slot"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(18, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 30)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Step 1:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 476)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "87K DI count demo"
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents btnClearCnt_MF As System.Windows.Forms.Button
    Private WithEvents btnReadCnt_MF As System.Windows.Forms.Button
    Friend WithEvents btnReadDI_MF As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Private WithEvents btnClearCnt As System.Windows.Forms.Button
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents btnReadCnt As System.Windows.Forms.Button
    Private WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents btnReadDI As System.Windows.Forms.Button
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents txtDICNTChannel As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents txtChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
