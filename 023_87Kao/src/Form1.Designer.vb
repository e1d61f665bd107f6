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
        Me.textBox2 = New System.Windows.Forms.TextBox
        Me.label5 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.cbbSingleCh = New System.Windows.Forms.ComboBox
        Me.button2 = New System.Windows.Forms.Button
        Me.label3 = New System.Windows.Forms.Label
        Me.cbbChannel = New System.Windows.Forms.ComboBox
        Me.cbbSlot = New System.Windows.Forms.ComboBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'textBox2
        '
        Me.textBox2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox2.Location = New System.Drawing.Point(203, 94)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(132, 26)
        Me.textBox2.TabIndex = 40
        Me.textBox2.Text = "0"
        '
        'label5
        '
        Me.label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label5.Location = New System.Drawing.Point(19, 99)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(178, 20)
        Me.label5.TabIndex = 41
        Me.label5.Text = "AO Value Readback = "
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label4.Location = New System.Drawing.Point(341, 15)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(81, 20)
        Me.label4.TabIndex = 42
        Me.label4.Text = "Single Ch"
        '
        'cbbSingleCh
        '
        Me.cbbSingleCh.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbbSingleCh.Location = New System.Drawing.Point(423, 12)
        Me.cbbSingleCh.Name = "cbbSingleCh"
        Me.cbbSingleCh.Size = New System.Drawing.Size(83, 27)
        Me.cbbSingleCh.TabIndex = 39
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.button2.Location = New System.Drawing.Point(345, 94)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(158, 25)
        Me.button2.TabIndex = 38
        Me.button2.Text = "Read AO back"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label3.Location = New System.Drawing.Point(19, 66)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(158, 20)
        Me.label3.TabIndex = 43
        Me.label3.Text = "AO Value to Write = "
        '
        'cbbChannel
        '
        Me.cbbChannel.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbChannel.Items.AddRange(New Object() {"4", "8"})
        Me.cbbChannel.Location = New System.Drawing.Point(257, 10)
        Me.cbbChannel.Name = "cbbChannel"
        Me.cbbChannel.Size = New System.Drawing.Size(78, 26)
        Me.cbbChannel.TabIndex = 37
        '
        'cbbSlot
        '
        Me.cbbSlot.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.cbbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cbbSlot.Location = New System.Drawing.Point(74, 10)
        Me.cbbSlot.Name = "cbbSlot"
        Me.cbbSlot.Size = New System.Drawing.Size(51, 26)
        Me.cbbSlot.TabIndex = 36
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label2.Location = New System.Drawing.Point(131, 15)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(120, 20)
        Me.label2.TabIndex = 44
        Me.label2.Text = "Total Channels"
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.label1.Location = New System.Drawing.Point(19, 15)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(49, 20)
        Me.label1.TabIndex = 45
        Me.label1.Text = "Slot"
        '
        'textBox1
        '
        Me.textBox1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.textBox1.Location = New System.Drawing.Point(203, 61)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(132, 26)
        Me.textBox1.TabIndex = 35
        Me.textBox1.Text = "0"
        '
        'button1
        '
        Me.button1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.button1.Location = New System.Drawing.Point(345, 61)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(158, 25)
        Me.button1.TabIndex = 34
        Me.button1.Text = "Write AO"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 141)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cbbSingleCh)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.cbbChannel)
        Me.Controls.Add(Me.cbbSlot)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.button1)
        Me.Name = "Form1"
        Me.Text = "87K ao demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cbbSingleCh As System.Windows.Forms.ComboBox
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents cbbChannel As System.Windows.Forms.ComboBox
    Private WithEvents cbbSlot As System.Windows.Forms.ComboBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents button1 As System.Windows.Forms.Button
End Class
