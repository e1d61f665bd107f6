<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Clean up any resources being used.
    '''</summary>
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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.button3 = New System.Windows.Forms.Button
        Me.textBox6 = New System.Windows.Forms.TextBox
        Me.label10 = New System.Windows.Forms.Label
        Me.label11 = New System.Windows.Forms.Label
        Me.textBox7 = New System.Windows.Forms.TextBox
        Me.textBox4 = New System.Windows.Forms.TextBox
        Me.label7 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.button2 = New System.Windows.Forms.Button
        Me.textBox5 = New System.Windows.Forms.TextBox
        Me.textBox3 = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.cbbDOCh = New System.Windows.Forms.ComboBox
        Me.label3 = New System.Windows.Forms.Label
        Me.panel1 = New System.Windows.Forms.Panel
        Me.cbbDICh = New System.Windows.Forms.ComboBox
        Me.cbbSlot = New System.Windows.Forms.ComboBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'button3
        '
        Me.button3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.button3.Location = New System.Drawing.Point(269, 179)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(319, 34)
        Me.button3.TabIndex = 71
        Me.button3.Text = "Clear DIO Latch Values"
        '
        'textBox6
        '
        Me.textBox6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox6.Location = New System.Drawing.Point(456, 145)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.Size = New System.Drawing.Size(132, 26)
        Me.textBox6.TabIndex = 70
        '
        'label10
        '
        Me.label10.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label10.Location = New System.Drawing.Point(269, 91)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(181, 20)
        Me.label10.TabIndex = 72
        Me.label10.Text = "DI Low Latch Value = "
        '
        'label11
        '
        Me.label11.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label11.Location = New System.Drawing.Point(269, 150)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(181, 20)
        Me.label11.TabIndex = 73
        Me.label11.Text = "DO Low Latch Value = "
        '
        'textBox7
        '
        Me.textBox7.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox7.Location = New System.Drawing.Point(456, 86)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New System.Drawing.Size(132, 26)
        Me.textBox7.TabIndex = 69
        '
        'textBox4
        '
        Me.textBox4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox4.Location = New System.Drawing.Point(456, 115)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(132, 26)
        Me.textBox4.TabIndex = 68
        '
        'label7
        '
        Me.label7.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label7.Location = New System.Drawing.Point(19, 230)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(302, 20)
        Me.label7.TabIndex = 74
        Me.label7.Text = "Press Enter to check DOs automatically!"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label9.Location = New System.Drawing.Point(269, 60)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(181, 20)
        Me.label9.TabIndex = 75
        Me.label9.Text = "DI High Latch Value = "
        '
        'label8
        '
        Me.label8.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label8.Location = New System.Drawing.Point(269, 120)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(181, 20)
        Me.label8.TabIndex = 76
        Me.label8.Text = "DO High Latch Value = "
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.button2.Location = New System.Drawing.Point(327, 230)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(129, 48)
        Me.button2.TabIndex = 66
        Me.button2.Text = "Write DO"
        '
        'textBox5
        '
        Me.textBox5.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox5.Location = New System.Drawing.Point(456, 55)
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New System.Drawing.Size(132, 26)
        Me.textBox5.TabIndex = 67
        '
        'textBox3
        '
        Me.textBox3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox3.Location = New System.Drawing.Point(189, 253)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(132, 26)
        Me.textBox3.TabIndex = 65
        Me.textBox3.Text = "0"
        '
        'label6
        '
        Me.label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label6.Location = New System.Drawing.Point(19, 255)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(164, 20)
        Me.label6.TabIndex = 77
        Me.label6.Text = "DO Value to Write = "
        '
        'textBox2
        '
        Me.textBox2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox2.Location = New System.Drawing.Point(123, 115)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(132, 26)
        Me.textBox2.TabIndex = 64
        '
        'label5
        '
        Me.label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label5.Location = New System.Drawing.Point(19, 120)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(98, 20)
        Me.label5.TabIndex = 78
        Me.label5.Text = "DO Value = "
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label4.Location = New System.Drawing.Point(368, 21)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(139, 20)
        Me.label4.TabIndex = 79
        Me.label4.Text = "Total DO Channel"
        '
        'cbbDOCh
        '
        Me.cbbDOCh.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbDOCh.Items.AddRange(New Object() {"4", "8"})
        Me.cbbDOCh.Location = New System.Drawing.Point(510, 16)
        Me.cbbDOCh.Name = "cbbDOCh"
        Me.cbbDOCh.Size = New System.Drawing.Size(78, 26)
        Me.cbbDOCh.TabIndex = 63
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label3.Location = New System.Drawing.Point(19, 60)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(88, 20)
        Me.label3.TabIndex = 80
        Me.label3.Text = "DI Value = "
        '
        'panel1
        '
        Me.panel1.Location = New System.Drawing.Point(19, 293)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(569, 215)
        Me.panel1.TabIndex = 81
        '
        'cbbDICh
        '
        Me.cbbDICh.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbDICh.Items.AddRange(New Object() {"4", "8"})
        Me.cbbDICh.Location = New System.Drawing.Point(284, 16)
        Me.cbbDICh.Name = "cbbDICh"
        Me.cbbDICh.Size = New System.Drawing.Size(78, 26)
        Me.cbbDICh.TabIndex = 62
        '
        'cbbSlot
        '
        Me.cbbSlot.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cbbSlot.Location = New System.Drawing.Point(62, 16)
        Me.cbbSlot.Name = "cbbSlot"
        Me.cbbSlot.Size = New System.Drawing.Size(78, 26)
        Me.cbbSlot.TabIndex = 61
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label2.Location = New System.Drawing.Point(146, 21)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(132, 20)
        Me.label2.TabIndex = 82
        Me.label2.Text = "Total DI Channel"
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label1.Location = New System.Drawing.Point(19, 21)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(37, 20)
        Me.label1.TabIndex = 83
        Me.label1.Text = "Slot"
        '
        'textBox1
        '
        Me.textBox1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox1.Location = New System.Drawing.Point(123, 55)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(132, 26)
        Me.textBox1.TabIndex = 60
        '
        'button1
        '
        Me.button1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.button1.Location = New System.Drawing.Point(19, 179)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(236, 34)
        Me.button1.TabIndex = 59
        Me.button1.Text = "Read DIO and its Latch Values"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 524)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.textBox6)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.textBox7)
        Me.Controls.Add(Me.textBox4)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.textBox5)
        Me.Controls.Add(Me.textBox3)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cbbDOCh)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.cbbDICh)
        Me.Controls.Add(Me.cbbSlot)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.button1)
        Me.Name = "Form1"
        Me.Text = "87K dio demo for latch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents textBox6 As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents textBox7 As System.Windows.Forms.TextBox
    Private WithEvents textBox4 As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents textBox5 As System.Windows.Forms.TextBox
    Private WithEvents textBox3 As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cbbDOCh As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents cbbDICh As System.Windows.Forms.ComboBox
    Private WithEvents cbbSlot As System.Windows.Forms.ComboBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents button1 As System.Windows.Forms.Button
End Class
