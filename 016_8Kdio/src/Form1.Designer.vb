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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDOChannel = New System.Windows.Forms.TextBox
        Me.txtDIChannel = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.txtDOValue = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtDIValue = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDOChannel)
        Me.GroupBox1.Controls.Add(Me.txtDIChannel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbSlot)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(317, 147)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step1"
        '
        'txtDOChannel
        '
        Me.txtDOChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOChannel.Location = New System.Drawing.Point(185, 99)
        Me.txtDOChannel.Name = "txtDOChannel"
        Me.txtDOChannel.Size = New System.Drawing.Size(117, 33)
        Me.txtDOChannel.TabIndex = 16
        Me.txtDOChannel.Text = "8"
        '
        'txtDIChannel
        '
        Me.txtDIChannel.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIChannel.Location = New System.Drawing.Point(185, 61)
        Me.txtDIChannel.Name = "txtDIChannel"
        Me.txtDIChannel.Size = New System.Drawing.Size(117, 33)
        Me.txtDIChannel.TabIndex = 15
        Me.txtDIChannel.Text = "8"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.Location = New System.Drawing.Point(14, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 30)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "DO Total Channel"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label4.Location = New System.Drawing.Point(15, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 30)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "DI Total Channel"
        '
        'cmbSlot
        '
        Me.cmbSlot.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cmbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbSlot.Location = New System.Drawing.Point(185, 20)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(117, 33)
        Me.cmbSlot.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label3.Location = New System.Drawing.Point(15, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 30)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "slot"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRead)
        Me.GroupBox2.Controls.Add(Me.txtDIValue)
        Me.GroupBox2.Controls.Add(Me.btnClear)
        Me.GroupBox2.Controls.Add(Me.btnWrite)
        Me.GroupBox2.Controls.Add(Me.txtDOValue)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(317, 200)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step2"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnClear.Location = New System.Drawing.Point(127, 61)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(107, 39)
        Me.btnClear.TabIndex = 18
        Me.btnClear.Text = "Clear"
        '
        'btnWrite
        '
        Me.btnWrite.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnWrite.Location = New System.Drawing.Point(14, 61)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(107, 39)
        Me.btnWrite.TabIndex = 17
        Me.btnWrite.Text = "Write DO"
        '
        'txtDOValue
        '
        Me.txtDOValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDOValue.Location = New System.Drawing.Point(185, 16)
        Me.txtDOValue.Name = "txtDOValue"
        Me.txtDOValue.Size = New System.Drawing.Size(117, 33)
        Me.txtDOValue.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label6.Location = New System.Drawing.Point(14, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 30)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "DO Value(HEX)"
        '
        'btnRead
        '
        Me.btnRead.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRead.Location = New System.Drawing.Point(14, 150)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(107, 39)
        Me.btnRead.TabIndex = 21
        Me.btnRead.Text = "Read DI"
        '
        'txtDIValue
        '
        Me.txtDIValue.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtDIValue.Location = New System.Drawing.Point(127, 153)
        Me.txtDIValue.Name = "txtDIValue"
        Me.txtDIValue.Size = New System.Drawing.Size(117, 33)
        Me.txtDIValue.TabIndex = 20
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 394)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "8K dio demo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDOChannel As System.Windows.Forms.TextBox
    Friend WithEvents txtDIChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents txtDOValue As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents txtDIValue As System.Windows.Forms.TextBox

End Class
