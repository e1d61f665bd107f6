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
        Me.btnReadSafe_MF = New System.Windows.Forms.Button
        Me.btnReadPower_Mf = New System.Windows.Forms.Button
        Me.btnWritePower_MF = New System.Windows.Forms.Button
        Me.btnWriteSafe_MF = New System.Windows.Forms.Button
        Me.btnRead_MF = New System.Windows.Forms.Button
        Me.btnClear_MF = New System.Windows.Forms.Button
        Me.btnWrite_MF = New System.Windows.Forms.Button
        Me.btnGetWDT = New System.Windows.Forms.Button
        Me.btnReadSafe = New System.Windows.Forms.Button
        Me.btnReadPower = New System.Windows.Forms.Button
        Me.btnCfgWDT = New System.Windows.Forms.Button
        Me.btnRestWDT = New System.Windows.Forms.Button
        Me.txtRead = New System.Windows.Forms.TextBox
        Me.labWTDTimeout = New System.Windows.Forms.Label
        Me.txtbWTDTimeout = New System.Windows.Forms.TextBox
        Me.btnWritePower = New System.Windows.Forms.Button
        Me.btnRefreshWDT = New System.Windows.Forms.Button
        Me.btnWriteSafe = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.txtChannels = New System.Windows.Forms.TextBox
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'textBox2
        '
        Me.textBox2.Location = New System.Drawing.Point(439, 18)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBox2.Size = New System.Drawing.Size(286, 187)
        Me.textBox2.TabIndex = 117
        Me.textBox2.Text = resources.GetString("textBox2.Text")
        '
        'btnReadSafe_MF
        '
        Me.btnReadSafe_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnReadSafe_MF.Location = New System.Drawing.Point(472, 336)
        Me.btnReadSafe_MF.Name = "btnReadSafe_MF"
        Me.btnReadSafe_MF.Size = New System.Drawing.Size(196, 39)
        Me.btnReadSafe_MF.TabIndex = 116
        Me.btnReadSafe_MF.Text = "Read Safe ValueDO_MF"
        '
        'btnReadPower_Mf
        '
        Me.btnReadPower_Mf.ForeColor = System.Drawing.Color.Blue
        Me.btnReadPower_Mf.Location = New System.Drawing.Point(472, 225)
        Me.btnReadPower_Mf.Name = "btnReadPower_Mf"
        Me.btnReadPower_Mf.Size = New System.Drawing.Size(196, 39)
        Me.btnReadPower_Mf.TabIndex = 115
        Me.btnReadPower_Mf.Text = "Read PowerOn ValueDO_MF"
        '
        'btnWritePower_MF
        '
        Me.btnWritePower_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWritePower_MF.Location = New System.Drawing.Point(472, 270)
        Me.btnWritePower_MF.Name = "btnWritePower_MF"
        Me.btnWritePower_MF.Size = New System.Drawing.Size(196, 39)
        Me.btnWritePower_MF.TabIndex = 114
        Me.btnWritePower_MF.Text = "Write PowerOn ValueDO_MF"
        '
        'btnWriteSafe_MF
        '
        Me.btnWriteSafe_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWriteSafe_MF.Location = New System.Drawing.Point(472, 381)
        Me.btnWriteSafe_MF.Name = "btnWriteSafe_MF"
        Me.btnWriteSafe_MF.Size = New System.Drawing.Size(196, 39)
        Me.btnWriteSafe_MF.TabIndex = 113
        Me.btnWriteSafe_MF.Text = "Write Safe ValueDO_MF"
        '
        'btnRead_MF
        '
        Me.btnRead_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnRead_MF.Location = New System.Drawing.Point(285, 290)
        Me.btnRead_MF.Name = "btnRead_MF"
        Me.btnRead_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnRead_MF.TabIndex = 112
        Me.btnRead_MF.Text = "Read DO_MF"
        '
        'btnClear_MF
        '
        Me.btnClear_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnClear_MF.Location = New System.Drawing.Point(285, 376)
        Me.btnClear_MF.Name = "btnClear_MF"
        Me.btnClear_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnClear_MF.TabIndex = 111
        Me.btnClear_MF.Text = "Clear_MF"
        '
        'btnWrite_MF
        '
        Me.btnWrite_MF.ForeColor = System.Drawing.Color.Blue
        Me.btnWrite_MF.Location = New System.Drawing.Point(285, 333)
        Me.btnWrite_MF.Name = "btnWrite_MF"
        Me.btnWrite_MF.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite_MF.TabIndex = 110
        Me.btnWrite_MF.Text = "Write DO_MF"
        '
        'btnGetWDT
        '
        Me.btnGetWDT.Location = New System.Drawing.Point(140, 343)
        Me.btnGetWDT.Name = "btnGetWDT"
        Me.btnGetWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnGetWDT.TabIndex = 109
        Me.btnGetWDT.Text = "Get WDT Config"
        '
        'btnReadSafe
        '
        Me.btnReadSafe.Location = New System.Drawing.Point(276, 121)
        Me.btnReadSafe.Name = "btnReadSafe"
        Me.btnReadSafe.Size = New System.Drawing.Size(157, 39)
        Me.btnReadSafe.TabIndex = 108
        Me.btnReadSafe.Text = "Read Safe ValueDO"
        '
        'btnReadPower
        '
        Me.btnReadPower.Location = New System.Drawing.Point(276, 10)
        Me.btnReadPower.Name = "btnReadPower"
        Me.btnReadPower.Size = New System.Drawing.Size(157, 39)
        Me.btnReadPower.TabIndex = 107
        Me.btnReadPower.Text = "Read PowerOn ValueDO"
        '
        'btnCfgWDT
        '
        Me.btnCfgWDT.Location = New System.Drawing.Point(12, 343)
        Me.btnCfgWDT.Name = "btnCfgWDT"
        Me.btnCfgWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnCfgWDT.TabIndex = 106
        Me.btnCfgWDT.Text = "Config WDT"
        '
        'btnRestWDT
        '
        Me.btnRestWDT.Location = New System.Drawing.Point(12, 388)
        Me.btnRestWDT.Name = "btnRestWDT"
        Me.btnRestWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnRestWDT.TabIndex = 105
        Me.btnRestWDT.Text = "Reset WDT"
        '
        'txtRead
        '
        Me.txtRead.Location = New System.Drawing.Point(12, 136)
        Me.txtRead.Multiline = True
        Me.txtRead.Name = "txtRead"
        Me.txtRead.Size = New System.Drawing.Size(246, 39)
        Me.txtRead.TabIndex = 104
        '
        'labWTDTimeout
        '
        Me.labWTDTimeout.Location = New System.Drawing.Point(12, 288)
        Me.labWTDTimeout.Name = "labWTDTimeout"
        Me.labWTDTimeout.Size = New System.Drawing.Size(125, 25)
        Me.labWTDTimeout.TabIndex = 118
        Me.labWTDTimeout.Text = "WTDTimeout (0.1s)"
        '
        'txtbWTDTimeout
        '
        Me.txtbWTDTimeout.Location = New System.Drawing.Point(140, 287)
        Me.txtbWTDTimeout.Name = "txtbWTDTimeout"
        Me.txtbWTDTimeout.Size = New System.Drawing.Size(113, 22)
        Me.txtbWTDTimeout.TabIndex = 103
        Me.txtbWTDTimeout.Text = "50"
        '
        'btnWritePower
        '
        Me.btnWritePower.Location = New System.Drawing.Point(276, 55)
        Me.btnWritePower.Name = "btnWritePower"
        Me.btnWritePower.Size = New System.Drawing.Size(157, 39)
        Me.btnWritePower.TabIndex = 102
        Me.btnWritePower.Text = "Write PowerOn ValueDO"
        '
        'btnRefreshWDT
        '
        Me.btnRefreshWDT.Location = New System.Drawing.Point(140, 388)
        Me.btnRefreshWDT.Name = "btnRefreshWDT"
        Me.btnRefreshWDT.Size = New System.Drawing.Size(113, 39)
        Me.btnRefreshWDT.TabIndex = 101
        Me.btnRefreshWDT.Text = "Refresh WTD"
        '
        'btnWriteSafe
        '
        Me.btnWriteSafe.Location = New System.Drawing.Point(276, 166)
        Me.btnWriteSafe.Name = "btnWriteSafe"
        Me.btnWriteSafe.Size = New System.Drawing.Size(157, 39)
        Me.btnWriteSafe.TabIndex = 100
        Me.btnWriteSafe.Text = "Write Safe ValueDO"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(140, 190)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(118, 37)
        Me.btnRead.TabIndex = 99
        Me.btnRead.Text = "Read DO"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(12, 233)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(118, 37)
        Me.btnClear.TabIndex = 98
        Me.btnClear.Text = "Clear"
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(12, 190)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite.TabIndex = 97
        Me.btnWrite.Text = "Write DO"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(140, 94)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(118, 22)
        Me.txtValue.TabIndex = 96
        Me.txtValue.Text = "ffff"
        '
        'txtChannels
        '
        Me.txtChannels.Location = New System.Drawing.Point(140, 52)
        Me.txtChannels.Name = "txtChannels"
        Me.txtChannels.Size = New System.Drawing.Size(118, 22)
        Me.txtChannels.TabIndex = 95
        Me.txtChannels.Text = "16"
        '
        'cmbSlot
        '
        Me.cmbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot.Location = New System.Drawing.Point(140, 10)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(118, 20)
        Me.cmbSlot.TabIndex = 94
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 93)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(96, 25)
        Me.label3.TabIndex = 119
        Me.label3.Text = "DO Value(Hex)"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 51)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(96, 25)
        Me.label2.TabIndex = 120
        Me.label2.Text = "Total Channels"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(81, 25)
        Me.label1.TabIndex = 121
        Me.label1.Text = "Slot"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 443)
        Me.Controls.Add(Me.textBox2)
        Me.Controls.Add(Me.btnReadSafe_MF)
        Me.Controls.Add(Me.btnReadPower_Mf)
        Me.Controls.Add(Me.btnWritePower_MF)
        Me.Controls.Add(Me.btnWriteSafe_MF)
        Me.Controls.Add(Me.btnRead_MF)
        Me.Controls.Add(Me.btnClear_MF)
        Me.Controls.Add(Me.btnWrite_MF)
        Me.Controls.Add(Me.btnGetWDT)
        Me.Controls.Add(Me.btnReadSafe)
        Me.Controls.Add(Me.btnReadPower)
        Me.Controls.Add(Me.btnCfgWDT)
        Me.Controls.Add(Me.btnRestWDT)
        Me.Controls.Add(Me.txtRead)
        Me.Controls.Add(Me.labWTDTimeout)
        Me.Controls.Add(Me.txtbWTDTimeout)
        Me.Controls.Add(Me.btnWritePower)
        Me.Controls.Add(Me.btnRefreshWDT)
        Me.Controls.Add(Me.btnWriteSafe)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.txtChannels)
        Me.Controls.Add(Me.cmbSlot)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "87k DO poweron safe demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents btnReadSafe_MF As System.Windows.Forms.Button
    Private WithEvents btnReadPower_Mf As System.Windows.Forms.Button
    Private WithEvents btnWritePower_MF As System.Windows.Forms.Button
    Private WithEvents btnWriteSafe_MF As System.Windows.Forms.Button
    Private WithEvents btnRead_MF As System.Windows.Forms.Button
    Private WithEvents btnClear_MF As System.Windows.Forms.Button
    Private WithEvents btnWrite_MF As System.Windows.Forms.Button
    Private WithEvents btnGetWDT As System.Windows.Forms.Button
    Private WithEvents btnReadSafe As System.Windows.Forms.Button
    Private WithEvents btnReadPower As System.Windows.Forms.Button
    Private WithEvents btnCfgWDT As System.Windows.Forms.Button
    Private WithEvents btnRestWDT As System.Windows.Forms.Button
    Private WithEvents txtRead As System.Windows.Forms.TextBox
    Private WithEvents labWTDTimeout As System.Windows.Forms.Label
    Private WithEvents txtbWTDTimeout As System.Windows.Forms.TextBox
    Private WithEvents btnWritePower As System.Windows.Forms.Button
    Private WithEvents btnRefreshWDT As System.Windows.Forms.Button
    Private WithEvents btnWriteSafe As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents btnWrite As System.Windows.Forms.Button
    Private WithEvents txtValue As System.Windows.Forms.TextBox
    Private WithEvents txtChannels As System.Windows.Forms.TextBox
    Private WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
