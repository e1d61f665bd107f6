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
        Me.btnWritePower = New System.Windows.Forms.Button
        Me.btnReadPower = New System.Windows.Forms.Button
        Me.btnWriteSafe = New System.Windows.Forms.Button
        Me.btnReadSafe = New System.Windows.Forms.Button
        Me.txtCurrentCH = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.btnGetWDT = New System.Windows.Forms.Button
        Me.btnCfgWDT = New System.Windows.Forms.Button
        Me.btnRestWDT = New System.Windows.Forms.Button
        Me.txtRead = New System.Windows.Forms.TextBox
        Me.labWTDTimeout = New System.Windows.Forms.Label
        Me.txtbWTDTimeout = New System.Windows.Forms.TextBox
        Me.btnRefreshWDT = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.txtTotalCH = New System.Windows.Forms.TextBox
        Me.cmbSlot = New System.Windows.Forms.ComboBox
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnWritePower
        '
        Me.btnWritePower.Location = New System.Drawing.Point(278, 60)
        Me.btnWritePower.Name = "btnWritePower"
        Me.btnWritePower.Size = New System.Drawing.Size(166, 37)
        Me.btnWritePower.TabIndex = 124
        Me.btnWritePower.Text = "Write PowerOn ValueAO"
        '
        'btnReadPower
        '
        Me.btnReadPower.Location = New System.Drawing.Point(278, 17)
        Me.btnReadPower.Name = "btnReadPower"
        Me.btnReadPower.Size = New System.Drawing.Size(166, 37)
        Me.btnReadPower.TabIndex = 123
        Me.btnReadPower.Text = "Read PowerOn ValueAO"
        '
        'btnWriteSafe
        '
        Me.btnWriteSafe.Location = New System.Drawing.Point(278, 183)
        Me.btnWriteSafe.Name = "btnWriteSafe"
        Me.btnWriteSafe.Size = New System.Drawing.Size(166, 37)
        Me.btnWriteSafe.TabIndex = 122
        Me.btnWriteSafe.Text = "Write Safe ValueAO"
        '
        'btnReadSafe
        '
        Me.btnReadSafe.Location = New System.Drawing.Point(278, 140)
        Me.btnReadSafe.Name = "btnReadSafe"
        Me.btnReadSafe.Size = New System.Drawing.Size(166, 37)
        Me.btnReadSafe.TabIndex = 121
        Me.btnReadSafe.Text = "Read Safe ValueAO"
        '
        'txtCurrentCH
        '
        Me.txtCurrentCH.Location = New System.Drawing.Point(140, 99)
        Me.txtCurrentCH.Name = "txtCurrentCH"
        Me.txtCurrentCH.Size = New System.Drawing.Size(118, 22)
        Me.txtCurrentCH.TabIndex = 120
        Me.txtCurrentCH.Text = "0"
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 98)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(113, 25)
        Me.label4.TabIndex = 125
        Me.label4.Text = "Current Channel"
        '
        'btnGetWDT
        '
        Me.btnGetWDT.Location = New System.Drawing.Point(140, 384)
        Me.btnGetWDT.Name = "btnGetWDT"
        Me.btnGetWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnGetWDT.TabIndex = 119
        Me.btnGetWDT.Text = "Get WDT Config"
        '
        'btnCfgWDT
        '
        Me.btnCfgWDT.Location = New System.Drawing.Point(12, 384)
        Me.btnCfgWDT.Name = "btnCfgWDT"
        Me.btnCfgWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnCfgWDT.TabIndex = 118
        Me.btnCfgWDT.Text = "Config WDT"
        '
        'btnRestWDT
        '
        Me.btnRestWDT.Location = New System.Drawing.Point(12, 429)
        Me.btnRestWDT.Name = "btnRestWDT"
        Me.btnRestWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnRestWDT.TabIndex = 117
        Me.btnRestWDT.Text = "Reset WDT"
        '
        'txtRead
        '
        Me.txtRead.Location = New System.Drawing.Point(12, 181)
        Me.txtRead.Multiline = True
        Me.txtRead.Name = "txtRead"
        Me.txtRead.Size = New System.Drawing.Size(246, 37)
        Me.txtRead.TabIndex = 116
        '
        'labWTDTimeout
        '
        Me.labWTDTimeout.Location = New System.Drawing.Point(12, 329)
        Me.labWTDTimeout.Name = "labWTDTimeout"
        Me.labWTDTimeout.Size = New System.Drawing.Size(125, 25)
        Me.labWTDTimeout.TabIndex = 126
        Me.labWTDTimeout.Text = "WTDTimeout (0.1s)"
        '
        'txtbWTDTimeout
        '
        Me.txtbWTDTimeout.Location = New System.Drawing.Point(140, 328)
        Me.txtbWTDTimeout.Name = "txtbWTDTimeout"
        Me.txtbWTDTimeout.Size = New System.Drawing.Size(113, 22)
        Me.txtbWTDTimeout.TabIndex = 115
        Me.txtbWTDTimeout.Text = "50"
        '
        'btnRefreshWDT
        '
        Me.btnRefreshWDT.Location = New System.Drawing.Point(140, 429)
        Me.btnRefreshWDT.Name = "btnRefreshWDT"
        Me.btnRefreshWDT.Size = New System.Drawing.Size(118, 37)
        Me.btnRefreshWDT.TabIndex = 114
        Me.btnRefreshWDT.Text = "Refresh WTD"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(140, 231)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(118, 37)
        Me.btnRead.TabIndex = 113
        Me.btnRead.Text = "Read AO"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(12, 274)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(118, 37)
        Me.btnClear.TabIndex = 112
        Me.btnClear.Text = "Clear"
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(12, 231)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(118, 37)
        Me.btnWrite.TabIndex = 111
        Me.btnWrite.Text = "Write AO"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(140, 140)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(118, 22)
        Me.txtValue.TabIndex = 110
        Me.txtValue.Text = "1.23"
        '
        'txtTotalCH
        '
        Me.txtTotalCH.Location = New System.Drawing.Point(140, 58)
        Me.txtTotalCH.Name = "txtTotalCH"
        Me.txtTotalCH.Size = New System.Drawing.Size(118, 22)
        Me.txtTotalCH.TabIndex = 109
        Me.txtTotalCH.Text = "4"
        '
        'cmbSlot
        '
        Me.cmbSlot.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbSlot.Location = New System.Drawing.Point(140, 17)
        Me.cmbSlot.Name = "cmbSlot"
        Me.cmbSlot.Size = New System.Drawing.Size(118, 20)
        Me.cmbSlot.TabIndex = 108
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 139)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(113, 25)
        Me.label3.TabIndex = 127
        Me.label3.Text = "AO Value(folat)"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 57)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(96, 25)
        Me.label2.TabIndex = 128
        Me.label2.Text = "Total Channels"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 16)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(81, 25)
        Me.label1.TabIndex = 129
        Me.label1.Text = "Slot"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 489)
        Me.Controls.Add(Me.btnWritePower)
        Me.Controls.Add(Me.btnReadPower)
        Me.Controls.Add(Me.btnWriteSafe)
        Me.Controls.Add(Me.btnReadSafe)
        Me.Controls.Add(Me.txtCurrentCH)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.btnGetWDT)
        Me.Controls.Add(Me.btnCfgWDT)
        Me.Controls.Add(Me.btnRestWDT)
        Me.Controls.Add(Me.txtRead)
        Me.Controls.Add(Me.labWTDTimeout)
        Me.Controls.Add(Me.txtbWTDTimeout)
        Me.Controls.Add(Me.btnRefreshWDT)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.txtTotalCH)
        Me.Controls.Add(Me.cmbSlot)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "87K AO poweron_safe demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnWritePower As System.Windows.Forms.Button
    Private WithEvents btnReadPower As System.Windows.Forms.Button
    Private WithEvents btnWriteSafe As System.Windows.Forms.Button
    Private WithEvents btnReadSafe As System.Windows.Forms.Button
    Private WithEvents txtCurrentCH As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents btnGetWDT As System.Windows.Forms.Button
    Private WithEvents btnCfgWDT As System.Windows.Forms.Button
    Private WithEvents btnRestWDT As System.Windows.Forms.Button
    Private WithEvents txtRead As System.Windows.Forms.TextBox
    Private WithEvents labWTDTimeout As System.Windows.Forms.Label
    Private WithEvents txtbWTDTimeout As System.Windows.Forms.TextBox
    Private WithEvents btnRefreshWDT As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents btnWrite As System.Windows.Forms.Button
    Private WithEvents txtValue As System.Windows.Forms.TextBox
    Private WithEvents txtTotalCH As System.Windows.Forms.TextBox
    Private WithEvents cmbSlot As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
