' Reads a module's digital inputs, outputs and their low and high latch states through the XPac
' library, shows them as numbers, and draws them on panel1 as round lamps with small H and L
' glyphs. Each button opens a handle with uart_Open, makes its library calls and closes the handle
' before returning. The read button stores its results in form fields that panel1_Paint reads
' later, so the drawing reflects the last read. The checkboxes and textBox3 mirror each other, and
' button2 writes textBox3's number to the outputs. The channel combo boxes decide how many
' checkboxes, labels and lamps are shown.
Imports XPacNET.XPac
Public Class Form1
    Private Const DI_MAX_TOTAL_CH As Integer = 8
    Private Const DO_MAX_TOTAL_CH As Integer = 8
    Private Const DIAMETER As Integer = 60
    Private Const GAP_CIRCLE_HL As Integer = 5
    ''' <summary>
    ''' Side in pixels of one cell of the 3x3 glyph grid, so each H or L glyph is 27 pixels square.
    ''' </summary>
    Private Const LENGTH_CUBE_HL_DIVIDED_3 As Integer = 9
    Private Const GAP_H_L As Integer = 6
    Private Const GAP_HL_LABEL As Integer = 5
    Private Const LABEL_WIDTH As Integer = 60
    Private Const LABEL_HEIGHT As Integer = 20
    Private Const GAP_DI_DO As Integer = 10
    Private Const CHECKBOX_WIDTH As Integer = 60
    Private Const CHECKBOX_HEIGHT As Integer = 20
    Private Const GAP_CHECKBOX_HL As Integer = 5
    Private Const GAP_HORIZONTAL As Integer = 10
    ''/---- global variables -------------------/
    Private diValue As UInt32
    Private doValue As UInt32
    Private DILowLatchValue, DIHighLatchValue As UInt32
    Private DOLowLatchValue, DOHighLatchValue As UInt32
    ''' <summary>
    ''' Both masks are read row by row at index column + 3 * row: Hshape gives rows X.X, XXX, X.X
    ''' and Lshape gives X.., X.., XXX.
    ''' </summary>
    Private Hshape() As Boolean = New Boolean() {True, False, True, True, True, True, True, False, True}
    Private Lshape() As Boolean = New Boolean() {True, False, False, True, False, False, True, True, True}
    ''' <summary>
    ''' The controls are created once in the constructor and reused. The channel handlers only move
    ''' them and show or hide them, so a channel count above 8 would index past these arrays.
    ''' </summary>
    Private cbArr(DO_MAX_TOTAL_CH - 1) As CheckBox
    Private lbArr(DI_MAX_TOTAL_CH - 1) As Label

    Public Sub New()
        InitializeComponent()
        For i As Integer = 0 To DO_MAX_TOTAL_CH - 1
            cbArr(i) = New CheckBox()
            ' One handler serves every checkbox and rebuilds the whole output number each time,
            ' whichever box changed.
            AddHandler cbArr(i).CheckStateChanged, New EventHandler(AddressOf checkBox_CheckStateChanged)
            panel1.Controls.Add(cbArr(i))
        Next
        For i As Integer = 0 To DI_MAX_TOTAL_CH - 1
            lbArr(i) = New Label()
            panel1.Controls.Add(lbArr(i))
        Next
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Dim handle As IntPtr
        Dim slot As Integer
        Dim DIChannel, DOChannel As Integer
        Dim strCommand As String = ""
        ' The channel count is parsed from the combo item text. Form1_Load sets every
        ' SelectedIndex to 0 first, so a selection exists before any click.
        DIChannel = Integer.Parse(cbbDICh.Items(cbbDICh.SelectedIndex).ToString())
        DOChannel = Integer.Parse(cbbDOCh.Items(cbbDOCh.SelectedIndex).ToString())
        slot = (cbbSlot.SelectedIndex + 1)
        handle = uart_Open(strCommand)
        ' Each field is reset to 0 before its read, so the text boxes and lamps do not keep a
        ' value from an earlier read.
        diValue = 0
        doValue = 0
        pac_ReadDIO(handle, slot, DIChannel, DOChannel, diValue, doValue)
        textBox1.Text = (diValue.ToString())
        textBox2.Text = (doValue.ToString())
        DILowLatchValue = 0
        DOLowLatchValue = 0
        ' The fifth argument picks the latch: 0 fills the low-latch fields and 1 fills the
        ' high-latch fields, each shown in its own pair of text boxes.
        pac_ReadDIOLatch(handle, slot, DIChannel, DOChannel, 0, DILowLatchValue, DOLowLatchValue)
        textBox7.Text = (DILowLatchValue.ToString())
        textBox6.Text = (DOLowLatchValue.ToString())
        DOHighLatchValue = 0
        DIHighLatchValue = 0
        pac_ReadDIOLatch(handle, slot, DIChannel, DOChannel, 1, DIHighLatchValue, DOHighLatchValue)
        textBox5.Text = (DIHighLatchValue.ToString())
        textBox4.Text = (DOHighLatchValue.ToString())
        uart_Close(handle)
        ' Repainting lets panel1_Paint pick up the fields just read.
        panel1.Refresh()
    End Sub

    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        Dim handle As IntPtr
        Dim strCommand As String = ""
        Dim slot As Integer
        slot = (cbbSlot.SelectedIndex + 1)
        handle = uart_Open(strCommand)
        ' Only the module is cleared; the form's latch fields and text boxes keep their old values
        ' until the next read.
        pac_ClearDIOLatch(handle, slot)
        uart_Close(handle)
    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Dim handle As IntPtr
        Dim slot As Integer
        Dim DOChannel As Integer
        Dim strCommand As String = ""
        Dim DOWriteValue As UInt32
        slot = (cbbSlot.SelectedIndex + 1)
        DOChannel = Integer.Parse(cbbDOCh.Items(cbbDOCh.SelectedIndex).ToString())
        ' The value comes from textBox3 as typed or as built from the checkboxes. Empty or
        ' non-numeric text is reported and nothing is written.
        Try
            DOWriteValue = UInt32.Parse(textBox3.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        handle = uart_Open(strCommand)
        ' The whole parsed value is passed along with the selected output channel count.
        pac_WriteDO(handle, slot, DOChannel, DOWriteValue)
        uart_Close(handle)
    End Sub

    Private Sub cbbDOCh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbDOCh.SelectedIndexChanged
        Dim totalChannel As Integer
        totalChannel = Integer.Parse(cbbDOCh.Items(cbbDOCh.SelectedIndex).ToString())
        ' The checkboxes are placed before the repaint.
        printCheckBoxs(totalChannel)
        panel1.Refresh()
    End Sub

    Private Sub cbbDICh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbDICh.SelectedIndexChanged
        Dim totalChannel As Integer
        totalChannel = Integer.Parse(cbbDICh.Items(cbbDICh.SelectedIndex).ToString())
        panel1.Refresh()
        printLabels(totalChannel)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DIChannel, DOChannel As Integer
        cbbSlot.SelectedIndex = 0
        cbbDICh.SelectedIndex = 0
        cbbDOCh.SelectedIndex = 0
        DIChannel = Integer.Parse(cbbDICh.Items(cbbDICh.SelectedIndex).ToString())
        DOChannel = Integer.Parse(cbbDOCh.Items(cbbDOCh.SelectedIndex).ToString())
        printCheckBoxs(DOChannel)
        printLabels(DIChannel)
    End Sub

    Private Sub printCheckBoxs(ByVal channel As Integer)
        Dim startX, startY, yGap As Integer

        startX = 10
        startY = 137
        yGap = 152
        Dim xGap As Integer = 70
        For i As Integer = 0 To channel - 1
            ' The column is i Mod 8 and the row is i \ 8, 152 pixels apart. For example, i = 3
            ' gives x = 10 + 70 * 3 = 220 in row 0. With at most 8 channels everything stays in
            ' row 0.
            cbArr(i).Location = New Point((startX + xGap * (i Mod 8)), startY + yGap * (i \ 8))
            cbArr(i).Size = New Size(CHECKBOX_WIDTH, CHECKBOX_HEIGHT)
            cbArr(i).Text = "DO_" + i.ToString("00")
            cbArr(i).Visible = True
        Next

        ' Boxes past the selected count are hidden, and checkBox_CheckStateChanged then leaves
        ' them out of the number.
        For j As Integer = channel To DO_MAX_TOTAL_CH - 1
            cbArr(j).Visible = False
        Next
    End Sub

    Private Sub checkBox_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim value As UInt32 = 0
        Dim data As UInt32 = 1
        For i As Integer = 0 To DO_MAX_TOTAL_CH - 1
            If cbArr(i).Visible AndAlso cbArr(i).Checked Then
                ' Bit i stands for DO_i. For example, checking DO_00 and DO_02 gives 1 + 4 = 5.
                value += (data << i)
            End If
        Next
        textBox3.Text = value.ToString()
    End Sub

    Private Sub printLabels(ByVal channel As Integer)
        Dim startX, startY, yGap As Integer

        startX = 10
        ' The labels sit 30 pixels above the checkboxes, on the same 70-pixel columns.
        startY = 107
        yGap = 152
        Dim xGap As Integer = 70
        For i As Integer = 0 To channel - 1
            lbArr(i).Location = New Point((startX + xGap * (i Mod 8)), startY + yGap * (i \ 8))
            lbArr(i).Size = New Size(LABEL_WIDTH, LABEL_HEIGHT)
            lbArr(i).Text = "DI_" + i.ToString("00")
            lbArr(i).Visible = True
        Next

        For j As Integer = channel To DI_MAX_TOTAL_CH - 1
            lbArr(j).Visible = False
        Next
    End Sub

    Private Sub panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panel1.Paint
        Dim bRed, bBlack, bBlue, bGreen As System.Drawing.Brush
        Dim bCurrentColor As System.Drawing.Brush
        Dim startX, startY, DIshapeYGap, DILshapeXGap, yGap, DOstartY, DOLshapeXGap As Integer
        Dim xGap As Integer
        Dim pRectangle As System.Drawing.Pen
        Dim DIChannel, DOChannel As Integer
        startX = 10
        startY = 10
        xGap = 70
        yGap = 152
        DIshapeYGap = 65
        DILshapeXGap = 33
        DOstartY = 152
        DOLshapeXGap = 33
        ' The loops below draw only as many channels as the combo boxes currently select.
        DIChannel = Integer.Parse(cbbDICh.Items(cbbDICh.SelectedIndex).ToString())
        DOChannel = Integer.Parse(cbbDOCh.Items(cbbDOCh.SelectedIndex).ToString())
        pRectangle = New System.Drawing.Pen(Color.Black)
        bBlack = New System.Drawing.SolidBrush(Color.Black)
        bBlue = New System.Drawing.SolidBrush(Color.Blue)
        bGreen = New System.Drawing.SolidBrush(Color.Green)
        bRed = New System.Drawing.SolidBrush(Color.Red)

        bCurrentColor = bBlack

        'DI
        For i As Integer = 0 To DIChannel - 1
            ' The UInt32 field is turned into an Integer through its text because pac_GetBit takes
            ' an Integer. A set bit paints the lamp red and a clear bit paints it black.
            If XPacNET.XPac.pac_GetBit(Integer.Parse(diValue.ToString()), i) Then
                bCurrentColor = bRed
            Else
                bCurrentColor = bBlack
            End If

            ' The lamp is a 60-pixel circle. Its glyphs sit 65 pixels lower, with H at the lamp's
            ' left edge and L shifted 33 pixels right.
            e.Graphics.FillEllipse(bCurrentColor, startX + xGap * (i Mod 8), startY + yGap * (i \ 8), DIAMETER, DIAMETER)

            If XPacNET.XPac.pac_GetBit(Integer.Parse(DILowLatchValue.ToString()), i) Then
                bCurrentColor = bGreen
            Else
                bCurrentColor = bBlack
            End If
            ' L turns green when the low-latch bit is set, and H, drawn next, turns blue when the
            ' high-latch bit is set.
            printShape(e, bCurrentColor, startX + DILshapeXGap + xGap * (i Mod 8), startY + DIshapeYGap + yGap * (i \ 8), LENGTH_CUBE_HL_DIVIDED_3, Lshape)

            If XPacNET.XPac.pac_GetBit(Integer.Parse(DIHighLatchValue.ToString()), i) Then
                bCurrentColor = bBlue
            Else
                bCurrentColor = bBlack
            End If
            printShape(e, bCurrentColor, startX + xGap * (i Mod 8), startY + DIshapeYGap + yGap * (i \ 8), LENGTH_CUBE_HL_DIVIDED_3, Hshape)
        Next

        'DO
        For j As Integer = 0 To DOChannel - 1
            ' Outputs get no lamp, only the two latch glyphs, drawn 152 pixels below the input
            ' rows.
            If XPacNET.XPac.pac_GetBit(Integer.Parse(DOLowLatchValue.ToString()), j) Then
                bCurrentColor = bGreen
            Else
                bCurrentColor = bBlack
            End If
            printShape(e, bCurrentColor, startX + DOLshapeXGap + xGap * (j Mod 8), startY + DOstartY + yGap * (j \ 8), LENGTH_CUBE_HL_DIVIDED_3, Lshape)

            If XPacNET.XPac.pac_GetBit(Integer.Parse(DOHighLatchValue.ToString()), j) Then
                bCurrentColor = bBlue
            Else
                bCurrentColor = bBlack
            End If
            printShape(e, bCurrentColor, startX + xGap * (j Mod 8), startY + DOstartY + yGap * (j \ 8), LENGTH_CUBE_HL_DIVIDED_3, Hshape)
        Next
        ' The pen and brushes are created on every paint, so they are disposed at its end.
        pRectangle.Dispose()
        bBlack.Dispose()
        bBlue.Dispose()
        bGreen.Dispose()
        bRed.Dispose()
    End Sub

    Private Sub printShape(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal b As System.Drawing.Brush, ByVal x As Integer, ByVal y As Integer, ByVal length As Integer, ByVal shape As Boolean())
        For i As Integer = 0 To 2
            For j As Integer = 0 To 2
                ' Row i and column j put cell (i, j) at x + 9j, y + 9i when length is 9. For
                ' example, Lshape cell (2, 1) is drawn at x + 9, y + 18.
                If (shape(j + 3 * i)) Then
                    e.Graphics.FillRectangle(b, x + length * j, y + length * i, length, length)
                End If
            Next j
        Next i
    End Sub

    Private Sub textBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textBox3.KeyDown
        Dim data As UInt32
        ' Only Enter applies the typed number to the checkboxes; other keys just edit the text.
        If e.KeyData = Keys.Return Then
            Try
                data = UInt32.Parse(textBox3.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return
            End Try
            For i As Integer = 0 To DO_MAX_TOTAL_CH - 1
                ' This tests bit i. For example, with data = 5 and i = 2, 5 >> 2 = 1 and 1 And 1 =
                ' 1, so DO_02 is checked. Each Checked change raises checkBox_CheckStateChanged,
                ' which rewrites textBox3 from the visible boxes, so bits of hidden or absent
                ' channels drop out of the text.
                If (CType(1, UInt32) = (CType(1, UInt32) And (data >> i))) Then
                    cbArr(i).Checked = True
                Else
                    cbArr(i).Checked = False
                End If
            Next
        End If
    End Sub

End Class
