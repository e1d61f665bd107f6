<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label7 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.txtOv7 = New System.Windows.Forms.TextBox
        Me.txtOv6 = New System.Windows.Forms.TextBox
        Me.txtOv5 = New System.Windows.Forms.TextBox
        Me.txtOv4 = New System.Windows.Forms.TextBox
        Me.txtOv3 = New System.Windows.Forms.TextBox
        Me.txtOv2 = New System.Windows.Forms.TextBox
        Me.txtOv1 = New System.Windows.Forms.TextBox
        Me.txtOv0 = New System.Windows.Forms.TextBox
        Me.btnClr = New System.Windows.Forms.Button
        Me.txtFirmware = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.txtLibDate = New System.Windows.Forms.TextBox
        Me.label6 = New System.Windows.Forms.Label
        Me.txtLibVer = New System.Windows.Forms.TextBox
        Me.label4 = New System.Windows.Forms.Label
        Me.cboMode = New System.Windows.Forms.ComboBox
        Me.cboSlotIndex = New System.Windows.Forms.ComboBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtCH07 = New System.Windows.Forms.TextBox
        Me.label17 = New System.Windows.Forms.Label
        Me.txtCH06 = New System.Windows.Forms.TextBox
        Me.label16 = New System.Windows.Forms.Label
        Me.txtCH05 = New System.Windows.Forms.TextBox
        Me.label15 = New System.Windows.Forms.Label
        Me.txtCH04 = New System.Windows.Forms.TextBox
        Me.label14 = New System.Windows.Forms.Label
        Me.txtCH03 = New System.Windows.Forms.TextBox
        Me.label13 = New System.Windows.Forms.Label
        Me.txtCH02 = New System.Windows.Forms.TextBox
        Me.label12 = New System.Windows.Forms.Label
        Me.txtCH01 = New System.Windows.Forms.TextBox
        Me.label11 = New System.Windows.Forms.Label
        Me.txtCH00 = New System.Windows.Forms.TextBox
        Me.label10 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.SuspendLayout()
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(171, 109)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(66, 16)
        Me.label7.Text = "Overflow"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(72, 109)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(100, 16)
        Me.label5.Text = "Counter Value"
        '
        'txtOv7
        '
        Me.txtOv7.Location = New System.Drawing.Point(174, 303)
        Me.txtOv7.Name = "txtOv7"
        Me.txtOv7.Size = New System.Drawing.Size(63, 23)
        Me.txtOv7.TabIndex = 163
        '
        'txtOv6
        '
        Me.txtOv6.Location = New System.Drawing.Point(174, 278)
        Me.txtOv6.Name = "txtOv6"
        Me.txtOv6.Size = New System.Drawing.Size(63, 23)
        Me.txtOv6.TabIndex = 162
        '
        'txtOv5
        '
        Me.txtOv5.Location = New System.Drawing.Point(174, 253)
        Me.txtOv5.Name = "txtOv5"
        Me.txtOv5.Size = New System.Drawing.Size(63, 23)
        Me.txtOv5.TabIndex = 161
        '
        'txtOv4
        '
        Me.txtOv4.Location = New System.Drawing.Point(174, 228)
        Me.txtOv4.Name = "txtOv4"
        Me.txtOv4.Size = New System.Drawing.Size(63, 23)
        Me.txtOv4.TabIndex = 160
        '
        'txtOv3
        '
        Me.txtOv3.Location = New System.Drawing.Point(174, 203)
        Me.txtOv3.Name = "txtOv3"
        Me.txtOv3.Size = New System.Drawing.Size(63, 23)
        Me.txtOv3.TabIndex = 159
        '
        'txtOv2
        '
        Me.txtOv2.Location = New System.Drawing.Point(174, 178)
        Me.txtOv2.Name = "txtOv2"
        Me.txtOv2.Size = New System.Drawing.Size(63, 23)
        Me.txtOv2.TabIndex = 158
        '
        'txtOv1
        '
        Me.txtOv1.Location = New System.Drawing.Point(174, 153)
        Me.txtOv1.Name = "txtOv1"
        Me.txtOv1.Size = New System.Drawing.Size(63, 23)
        Me.txtOv1.TabIndex = 157
        '
        'txtOv0
        '
        Me.txtOv0.Location = New System.Drawing.Point(174, 128)
        Me.txtOv0.Name = "txtOv0"
        Me.txtOv0.Size = New System.Drawing.Size(63, 23)
        Me.txtOv0.TabIndex = 156
        '
        'btnClr
        '
        Me.btnClr.Location = New System.Drawing.Point(243, 168)
        Me.btnClr.Name = "btnClr"
        Me.btnClr.Size = New System.Drawing.Size(129, 34)
        Me.btnClr.TabIndex = 155
        Me.btnClr.Text = "Clear Counter"
        '
        'txtFirmware
        '
        Me.txtFirmware.Location = New System.Drawing.Point(220, 85)
        Me.txtFirmware.Name = "txtFirmware"
        Me.txtFirmware.ReadOnly = True
        Me.txtFirmware.Size = New System.Drawing.Size(90, 23)
        Me.txtFirmware.TabIndex = 153
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(210, 65)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(117, 17)
        Me.label2.Text = "Firmware Version"
        '
        'txtLibDate
        '
        Me.txtLibDate.Location = New System.Drawing.Point(114, 85)
        Me.txtLibDate.Name = "txtLibDate"
        Me.txtLibDate.ReadOnly = True
        Me.txtLibDate.Size = New System.Drawing.Size(90, 23)
        Me.txtLibDate.TabIndex = 152
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(114, 65)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(100, 24)
        Me.label6.Text = "Library Date"
        '
        'txtLibVer
        '
        Me.txtLibVer.Location = New System.Drawing.Point(6, 84)
        Me.txtLibVer.Name = "txtLibVer"
        Me.txtLibVer.ReadOnly = True
        Me.txtLibVer.Size = New System.Drawing.Size(90, 23)
        Me.txtLibVer.TabIndex = 151
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(6, 65)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(100, 24)
        Me.label4.Text = "Library Version"
        '
        'cboMode
        '
        Me.cboMode.Location = New System.Drawing.Point(130, 36)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(150, 23)
        Me.cboMode.TabIndex = 150
        '
        'cboSlotIndex
        '
        Me.cboSlotIndex.Location = New System.Drawing.Point(130, 8)
        Me.cboSlotIndex.Name = "cboSlotIndex"
        Me.cboSlotIndex.Size = New System.Drawing.Size(150, 23)
        Me.cboSlotIndex.TabIndex = 149
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(243, 208)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(129, 33)
        Me.btnExit.TabIndex = 148
        Me.btnExit.Text = "Exit"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(243, 128)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(129, 34)
        Me.btnRead.TabIndex = 147
        Me.btnRead.Text = "Read Value"
        '
        'txtCH07
        '
        Me.txtCH07.Location = New System.Drawing.Point(51, 303)
        Me.txtCH07.Name = "txtCH07"
        Me.txtCH07.Size = New System.Drawing.Size(111, 23)
        Me.txtCH07.TabIndex = 146
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(5, 303)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(42, 23)
        Me.label17.Text = "CH:07"
        '
        'txtCH06
        '
        Me.txtCH06.Location = New System.Drawing.Point(51, 278)
        Me.txtCH06.Name = "txtCH06"
        Me.txtCH06.Size = New System.Drawing.Size(111, 23)
        Me.txtCH06.TabIndex = 145
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(5, 278)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(42, 18)
        Me.label16.Text = "CH:06"
        '
        'txtCH05
        '
        Me.txtCH05.Location = New System.Drawing.Point(51, 253)
        Me.txtCH05.Name = "txtCH05"
        Me.txtCH05.Size = New System.Drawing.Size(111, 23)
        Me.txtCH05.TabIndex = 144
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(5, 253)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 23)
        Me.label15.Text = "CH:05"
        '
        'txtCH04
        '
        Me.txtCH04.Location = New System.Drawing.Point(51, 228)
        Me.txtCH04.Name = "txtCH04"
        Me.txtCH04.Size = New System.Drawing.Size(111, 23)
        Me.txtCH04.TabIndex = 143
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(5, 228)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(42, 23)
        Me.label14.Text = "CH:04"
        '
        'txtCH03
        '
        Me.txtCH03.Location = New System.Drawing.Point(51, 203)
        Me.txtCH03.Name = "txtCH03"
        Me.txtCH03.Size = New System.Drawing.Size(111, 23)
        Me.txtCH03.TabIndex = 142
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(5, 203)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(42, 23)
        Me.label13.Text = "CH:03"
        '
        'txtCH02
        '
        Me.txtCH02.Location = New System.Drawing.Point(51, 178)
        Me.txtCH02.Name = "txtCH02"
        Me.txtCH02.Size = New System.Drawing.Size(111, 23)
        Me.txtCH02.TabIndex = 141
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(5, 180)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(42, 21)
        Me.label12.Text = "CH:02"
        '
        'txtCH01
        '
        Me.txtCH01.Location = New System.Drawing.Point(51, 153)
        Me.txtCH01.Name = "txtCH01"
        Me.txtCH01.Size = New System.Drawing.Size(111, 23)
        Me.txtCH01.TabIndex = 140
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(5, 153)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(42, 23)
        Me.label11.Text = "CH:01"
        '
        'txtCH00
        '
        Me.txtCH00.Location = New System.Drawing.Point(51, 128)
        Me.txtCH00.Name = "txtCH00"
        Me.txtCH00.Size = New System.Drawing.Size(111, 23)
        Me.txtCH00.TabIndex = 139
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(5, 128)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(42, 23)
        Me.label10.Text = "CH:00"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(6, 36)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(118, 23)
        Me.label3.Text = "Operation Mode"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(6, 8)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(118, 28)
        Me.label1.Text = "Select slot Index"
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(445, 345)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.txtOv7)
        Me.Controls.Add(Me.txtOv6)
        Me.Controls.Add(Me.txtOv5)
        Me.Controls.Add(Me.txtOv4)
        Me.Controls.Add(Me.txtOv3)
        Me.Controls.Add(Me.txtOv2)
        Me.Controls.Add(Me.txtOv1)
        Me.Controls.Add(Me.txtOv0)
        Me.Controls.Add(Me.btnClr)
        Me.Controls.Add(Me.txtFirmware)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.txtLibDate)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.txtLibVer)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.cboMode)
        Me.Controls.Add(Me.cboSlotIndex)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.txtCH07)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.txtCH06)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.txtCH05)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.txtCH04)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.txtCH03)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.txtCH02)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.txtCH01)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.txtCH00)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents txtOv7 As System.Windows.Forms.TextBox
    Private WithEvents txtOv6 As System.Windows.Forms.TextBox
    Private WithEvents txtOv5 As System.Windows.Forms.TextBox
    Private WithEvents txtOv4 As System.Windows.Forms.TextBox
    Private WithEvents txtOv3 As System.Windows.Forms.TextBox
    Private WithEvents txtOv2 As System.Windows.Forms.TextBox
    Private WithEvents txtOv1 As System.Windows.Forms.TextBox
    Private WithEvents txtOv0 As System.Windows.Forms.TextBox
    Private WithEvents btnClr As System.Windows.Forms.Button
    Private WithEvents txtFirmware As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents txtLibDate As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents txtLibVer As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents cboMode As System.Windows.Forms.ComboBox
    Private WithEvents cboSlotIndex As System.Windows.Forms.ComboBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents txtCH07 As System.Windows.Forms.TextBox
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents txtCH06 As System.Windows.Forms.TextBox
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents txtCH05 As System.Windows.Forms.TextBox
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents txtCH04 As System.Windows.Forms.TextBox
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents txtCH03 As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents txtCH02 As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents txtCH01 As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents txtCH00 As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
