Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents sBar As System.Windows.Forms.StatusBar
    Private WithEvents cboChIndex As System.Windows.Forms.ComboBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents lbID As System.Windows.Forms.Label
    Private WithEvents txtLibDate As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtLibVer As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cboRange As System.Windows.Forms.ComboBox
    Private WithEvents cboSlotIndex As System.Windows.Forms.ComboBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnAO As System.Windows.Forms.Button
    Private WithEvents txtAO As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

    'Windows Form 設計工具所需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.sBar = New System.Windows.Forms.StatusBar()
        Me.cboChIndex = New System.Windows.Forms.ComboBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.lbID = New System.Windows.Forms.Label()
        Me.txtLibDate = New System.Windows.Forms.TextBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.txtLibVer = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.cboRange = New System.Windows.Forms.ComboBox()
        Me.cboSlotIndex = New System.Windows.Forms.ComboBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAO = New System.Windows.Forms.Button()
        Me.txtAO = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'sBar
        '
        Me.sBar.Location = New System.Drawing.Point(0, 193)
        Me.sBar.Name = "sBar"
        Me.sBar.Size = New System.Drawing.Size(540, 24)
        '
        'cboChIndex
        '
        Me.cboChIndex.Location = New System.Drawing.Point(201, 92)
        Me.cboChIndex.Name = "cboChIndex"
        Me.cboChIndex.Size = New System.Drawing.Size(325, 23)
        Me.cboChIndex.TabIndex = 138
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(10, 92)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(185, 28)
        Me.label5.Text = "Select 8024W output channel"
        '
        'lbID
        '
        Me.lbID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbID.Location = New System.Drawing.Point(380, 34)
        Me.lbID.Name = "lbID"
        Me.lbID.Size = New System.Drawing.Size(146, 24)
        '
        'txtLibDate
        '
        Me.txtLibDate.Location = New System.Drawing.Point(366, 5)
        Me.txtLibDate.Name = "txtLibDate"
        Me.txtLibDate.ReadOnly = True
        Me.txtLibDate.Size = New System.Drawing.Size(129, 23)
        Me.txtLibDate.TabIndex = 137
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(284, 5)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(100, 24)
        Me.label6.Text = "Library Date"
        '
        'txtLibVer
        '
        Me.txtLibVer.Location = New System.Drawing.Point(130, 4)
        Me.txtLibVer.Name = "txtLibVer"
        Me.txtLibVer.ReadOnly = True
        Me.txtLibVer.Size = New System.Drawing.Size(129, 23)
        Me.txtLibVer.TabIndex = 136
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(11, 3)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(100, 24)
        Me.label4.Text = "Library Version"
        '
        'cboRange
        '
        Me.cboRange.Location = New System.Drawing.Point(201, 64)
        Me.cboRange.Name = "cboRange"
        Me.cboRange.Size = New System.Drawing.Size(325, 23)
        Me.cboRange.TabIndex = 135
        '
        'cboSlotIndex
        '
        Me.cboSlotIndex.Location = New System.Drawing.Point(201, 34)
        Me.cboSlotIndex.Name = "cboSlotIndex"
        Me.cboSlotIndex.Size = New System.Drawing.Size(173, 23)
        Me.cboSlotIndex.TabIndex = 134
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(150, 156)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(109, 29)
        Me.btnExit.TabIndex = 133
        Me.btnExit.Text = "Exit"
        '
        'btnAO
        '
        Me.btnAO.Location = New System.Drawing.Point(11, 156)
        Me.btnAO.Name = "btnAO"
        Me.btnAO.Size = New System.Drawing.Size(125, 29)
        Me.btnAO.TabIndex = 132
        Me.btnAO.Text = "AO Output"
        '
        'txtAO
        '
        Me.txtAO.Location = New System.Drawing.Point(99, 121)
        Me.txtAO.Name = "txtAO"
        Me.txtAO.Size = New System.Drawing.Size(259, 23)
        Me.txtAO.TabIndex = 131
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(10, 121)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(100, 17)
        Me.label10.Text = "Output Value"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(10, 64)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(171, 28)
        Me.label3.Text = "Select 8024W output type"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(10, 34)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(171, 28)
        Me.label1.Text = "Select 8024W slot Index"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(540, 217)
        Me.Controls.Add(Me.sBar)
        Me.Controls.Add(Me.cboChIndex)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.lbID)
        Me.Controls.Add(Me.txtLibDate)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.txtLibVer)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cboRange)
        Me.Controls.Add(Me.cboSlotIndex)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAO)
        Me.Controls.Add(Me.txtAO)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

End Class
