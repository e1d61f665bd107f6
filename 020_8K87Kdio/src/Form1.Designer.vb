<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnRead_MF = New System.Windows.Forms.Button
        Me.btnClear_MF = New System.Windows.Forms.Button
        Me.btnWrite_MF = New System.Windows.Forms.Button
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDIValue2 = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtDOValue2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtDOChannel2 = New System.Windows.Forms.TextBox
        Me.txtDIChannel2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbSlot2 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtDIValue = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtDOValue = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtDOChannel = New System.Windows.Forms.TextBox
        Me.txtDIChannel = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRead_MF
        '
        Me.btnRead_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnRead_MF.Location = New System.Drawing.Point(441, 483)
        Me.btnRead_MF.Name = "btnRead_MF"
        Me.btnRead_MF.Size = New System.Drawing.Size(144, 39)
        Me.btnRead_MF.TabIndex = 30
        Me.btnRead_MF.Text = "Read DI_MF"
        '
        'btnClear_MF
        '
        Me.btnClear_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClear_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClear_MF.Location = New System.Drawing.Point(591, 428)
        Me.btnClear_MF.Name = "btnClear_MF"
        Me.btnClear_MF.Size = New System.Drawing.Size(144, 39)
        Me.btnClear_MF.TabIndex = 29
        Me.btnClear_MF.Text = "Clear_MF"
        '
        'btnWrite_MF
        '
        Me.btnWrite_MF.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWrite_MF.Location = New System.Drawing.Point(441, 428)
        Me.btnWrite_MF.Name = "btnWrite_MF"
        Me.btnWrite_MF.Size = New System.Drawing.Size(144, 39)
        Me.btnWrite_MF.TabIndex = 28
        Me.btnWrite_MF.Text = "Write DO_MF"
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(741, 12)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(208, 401)
        Me.textBox2.TabIndex = 27
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'btnRead
        '
        Me.btnRead.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead.Location = New System.Drawing.Point(21, 483)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(107, 39)
        Me.btnRead.TabIndex = 26
        Me.btnRead.Text = "Read DI"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClear.Location = New System.Drawing.Point(151, 428)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(107, 39)
        Me.btnClear.TabIndex = 25
        Me.btnClear.Text = "Clear"
        '
        'btnWrite
        '
        Me.btnWrite.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite.Location = New System.Drawing.Point(21, 428)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(107, 39)
        Me.btnWrite.TabIndex = 24
        Me.btnWrite.Text = "Write DO"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Location = New System.Drawing.Point(378, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(357, 401)
        Me.Panel5.TabIndex = 31
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label2.Location = New System.Drawing.Point(14, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "8k module"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.txtDIValue2)
        Me.Panel6.Location = New System.Drawing.Point(14, 302)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(329, 78)
        Me.Panel6.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label12.Location = New System.Drawing.Point(21, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(161, 30)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "DI Value(HEX)"
        '
        'txtDIValue2
        '
        Me.txtDIValue2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIValue2.Location = New System.Drawing.Point(193, 19)
        Me.txtDIValue2.Name = "txtDIValue2"
        Me.txtDIValue2.Size = New System.Drawing.Size(117, 33)
        Me.txtDIValue2.TabIndex = 15
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel7.Controls.Add(Me.txtDOValue2)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Location = New System.Drawing.Point(14, 211)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(329, 72)
        Me.Panel7.TabIndex = 2
        '
        'txtDOValue2
        '
        Me.txtDOValue2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOValue2.Location = New System.Drawing.Point(192, 12)
        Me.txtDOValue2.Name = "txtDOValue2"
        Me.txtDOValue2.Size = New System.Drawing.Size(117, 33)
        Me.txtDOValue2.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label7.Location = New System.Drawing.Point(21, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(161, 30)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "DO Value(HEX)"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel8.Controls.Add(Me.txtDOChannel2)
        Me.Panel8.Controls.Add(Me.txtDIChannel2)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Controls.Add(Me.cmbSlot2)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Location = New System.Drawing.Point(14, 48)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(329, 144)
        Me.Panel8.TabIndex = 3
        '
        'txtDOChannel2
        '
        Me.txtDOChannel2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOChannel2.Location = New System.Drawing.Point(193, 98)
        Me.txtDOChannel2.Name = "txtDOChannel2"
        Me.txtDOChannel2.Size = New System.Drawing.Size(117, 33)
        Me.txtDOChannel2.TabIndex = 10
        Me.txtDOChannel2.Text = "8"
        '
        'txtDIChannel2
        '
        Me.txtDIChannel2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIChannel2.Location = New System.Drawing.Point(193, 60)
        Me.txtDIChannel2.Name = "txtDIChannel2"
        Me.txtDIChannel2.Size = New System.Drawing.Size(117, 33)
        Me.txtDIChannel2.TabIndex = 9
        Me.txtDIChannel2.Text = "8"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label8.Location = New System.Drawing.Point(4, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(185, 30)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "DO Total Channel"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label9.Location = New System.Drawing.Point(4, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(185, 30)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "DI Total Channel"
        '
        'cmbSlot2
        '
        Me.cmbSlot2.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cmbSlot2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot2.Location = New System.Drawing.Point(193, 19)
        Me.cmbSlot2.Name = "cmbSlot2"
        Me.cmbSlot2.Size = New System.Drawing.Size(117, 33)
        Me.cmbSlot2.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label10.Location = New System.Drawing.Point(23, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 30)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "slot"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 401)
        Me.Panel1.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "87k module"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtDIValue)
        Me.Panel3.Location = New System.Drawing.Point(14, 302)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(332, 78)
        Me.Panel3.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label11.Location = New System.Drawing.Point(21, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 30)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "DI Value(HEX)"
        '
        'txtDIValue
        '
        Me.txtDIValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIValue.Location = New System.Drawing.Point(193, 17)
        Me.txtDIValue.Name = "txtDIValue"
        Me.txtDIValue.Size = New System.Drawing.Size(117, 33)
        Me.txtDIValue.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.Controls.Add(Me.txtDOValue)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(14, 211)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(332, 72)
        Me.Panel2.TabIndex = 2
        '
        'txtDOValue
        '
        Me.txtDOValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOValue.Location = New System.Drawing.Point(192, 13)
        Me.txtDOValue.Name = "txtDOValue"
        Me.txtDOValue.Size = New System.Drawing.Size(117, 33)
        Me.txtDOValue.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label6.Location = New System.Drawing.Point(21, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 30)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "DO Value(HEX)"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel4.Controls.Add(Me.txtDOChannel)
        Me.Panel4.Controls.Add(Me.txtDIChannel)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.cmbSlot)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(14, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(332, 144)
        Me.Panel4.TabIndex = 3
        '
        'txtDOChannel
        '
        Me.txtDOChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOChannel.Location = New System.Drawing.Point(193, 98)
        Me.txtDOChannel.Name = "txtDOChannel"
        Me.txtDOChannel.Size = New System.Drawing.Size(117, 33)
        Me.txtDOChannel.TabIndex = 10
        Me.txtDOChannel.Text = "8"
        '
        'txtDIChannel
        '
        Me.txtDIChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIChannel.Location = New System.Drawing.Point(193, 60)
        Me.txtDIChannel.Name = "txtDIChannel"
        Me.txtDIChannel.Size = New System.Drawing.Size(117, 33)
        Me.txtDIChannel.TabIndex = 9
        Me.txtDIChannel.Text = "8"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label5.Location = New System.Drawing.Point(4, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 30)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "DO Total Channel"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label4.Location = New System.Drawing.Point(4, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 30)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "DI Total Channel"
        '
        'cmbSlot
        '
        Me.cmbSlot.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cmbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot.Location = New System.Drawing.Point(193, 19)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(117, 33)
        Me.cmbSlot.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label3.Location = New System.Drawing.Point(23, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 30)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "slot"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(966, 533)
        Me.Controls.Add(Me.btnRead_MF)
        Me.Controls.Add(Me.btnClear_MF)
        Me.Controls.Add(Me.btnWrite_MF)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "8K and 87K DIO demo"
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRead_MF As System.Windows.Forms.Button
    Friend WithEvents btnClear_MF As System.Windows.Forms.Button
    Friend WithEvents btnWrite_MF As System.Windows.Forms.Button
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDIValue2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtDOValue2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtDOChannel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDIChannel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbSlot2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDIValue As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtDOValue As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtDOChannel As System.Windows.Forms.TextBox
    Friend WithEvents txtDIChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

#End Region

End Class
