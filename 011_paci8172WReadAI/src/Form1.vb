''' <summary>
''' Lets the user choose a slot, port, group, jumper setting and bit mode in combo boxes, then reads
''' analog inputs through pac8172WNet.pac8172W in one of three ways and shows the values in sixteen
''' text boxes. Each selector's handler stores its choice in a shared field, and the read handlers
''' use those fields as they stand at click time. The slot only changes once Init succeeds for it,
''' while the other settings are stored without any check. Each read handler turns the per-channel
''' type boxes into range codes and decides how many channels to read from bitMode and jumper. It
''' writes results only to the boxes for those channels. Form1_Load seeds the selectors, which sets
''' the shared fields before any read.
''' </summary>
Public Class Form1
    Private Shared slotIndex As Integer = 0
    Private Shared port As Integer = 0
    ''' <summary>
    ''' Starts at 8 to match cboGroup index 0, because the group handler adds 8 to the selected
    ''' index.
    ''' </summary>
    Private Shared group As Integer = 8
    Private Shared bitMode As Short = 12
    Private Shared jumper As Short = 0

    Private Sub cboSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlot.SelectedIndexChanged
        Dim i As Integer = -1

        ' A return of 0 from Init counts as success. Any other value shows a message and leaves
        ' slotIndex at its previous slot, so later reads keep going to that slot.
        i = pac8172WNet.pac8172W.Init(cboSlot.SelectedIndex)
        If i = 0 Then
            slotIndex = cboSlot.SelectedIndex
        Else
            MessageBox.Show("I-8172W is not at slot " & cboSlot.SelectedIndex.ToString)
        End If

    End Sub

    Private Sub cboPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPort.SelectedIndexChanged
        port = cboPort.SelectedIndex
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        ' Maps list position to group number by adding 8, so index 0 gives 8 and index 1 gives 9.
        group = cboGroup.SelectedIndex + 8
    End Sub

    Private Sub cboJumper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJumper.SelectedIndexChanged
        jumper = cboJumper.SelectedIndex
    End Sub

    Private Sub cboBit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBit.SelectedIndexChanged
        If cboBit.SelectedIndex = 0 Then    '0 - 12 bit
            bitMode = 12
        Else    '1 - 16 bits
            bitMode = 16
        End If
    End Sub

    Private Sub btnAI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAI.Click
        Dim counter() As Short
        Dim i As Integer
        Dim aiFloat As Single = 0
        Dim aiHex() As Short
        Dim aiCh As Short
        Dim ret As Short = -1
        Dim value As Short = 0
        Dim txt(15) As TextBox
        Dim cbo(15) As ComboBox
        Dim chNum As Integer = 8
        Dim userRange() As Integer

        txt(0) = txtAI0
        txt(1) = txtAI1
        txt(2) = txtAI2
        txt(3) = txtAI3
        txt(4) = txtAI4
        txt(5) = txtAI5
        txt(6) = txtAI6
        txt(7) = txtAI7
        txt(8) = txtAI8
        txt(9) = txtAI9
        txt(10) = txtAI10
        txt(11) = txtAI11
        txt(12) = txtAI12
        txt(13) = txtAI13
        txt(14) = txtAI14
        txt(15) = txtAI15

        cbo(0) = cboType0
        cbo(1) = cboType1
        cbo(2) = cboType2
        cbo(3) = cboType3
        cbo(4) = cboType4
        cbo(5) = cboType5
        cbo(6) = cboType6
        cbo(7) = cboType7
        cbo(8) = cboType8
        cbo(9) = cboType9
        cbo(10) = cboType10
        cbo(11) = cboType11
        cbo(12) = cboType12
        cbo(13) = cboType13
        cbo(14) = cboType14
        cbo(15) = cboType15

        ReDim counter(15)
        ReDim userRange(15)
        ReDim aiHex(15)

        ' Only a status of exactly 1 counts as online. The label is updated, but the read goes
        ' ahead either way.
        i = pac8172WNet.pac8172W.ReadInputGroupStatus(slotIndex, port, group)
        If i = 1 Then
            lbGroupStatus.Text = "Online"
        Else
            lbGroupStatus.Text = "Offline"
        End If

        ' In 16-bit mode only channel 0 is read. In 12-bit mode, 8 channels are read with jumper
        ' index 0 and 16 otherwise. The other two read handlers repeat the same rule.
        If bitMode = 16 Then
            chNum = 1
        Else
            If jumper = 0 Then
                chNum = 8
            Else
                chNum = 16
            End If
        End If

        For i = 0 To chNum - 1 Step 1
            aiHex(i) = 0
            counter(i) = 0

            ' Type index 7 maps to code 26, and every other index maps to the index plus 7, so
            ' index 1 gives 8.
            If cbo(i).SelectedIndex = 7 Then
                userRange(i) = 26
            Else
                userRange(i) = cbo(i).SelectedIndex + 7
            End If
        Next

        ' Loops until every channel from 0 to chNum-1 has been read at least once, or a read fails.
        ' A channel read more than once keeps only its latest value.
        While (1)
            ' ReadAIHex reports which channel it returned through aiCh. Values therefore land in
            ' aiHex in whatever order the calls give them, not in channel order.
            ret = pac8172WNet.pac8172W.ReadAIHex(slotIndex, port, group, bitMode, aiCh, value)
            ' A failed read ends the loop and leaves every box showing its previous value.
            If ret >= 0 Then
                ' Sets success to exactly 1 so the check below can lower it to -1 while any
                ' channel is still unread. That keeps the loop running instead of showing partial
                ' results.
                ret = 1
                aiHex(aiCh) = value
                counter(aiCh) += 1
            Else
                Exit While
            End If

            For i = 0 To chNum - 1 Step 1
                If counter(i) = 0 Then
                    ret = -1
                    Exit For
                End If
            Next

            If ret = 1 Then
                For i = 0 To chNum - 1 Step 1
                    ' Conversion happens only once every channel has a value, so all boxes change
                    ' together, each using the range code from its own type box.
                    pac8172WNet.pac8172W.AIHexToFloat(aiHex(i), userRange(i), bitMode, aiFloat)
                    txt(i).Text = aiFloat.ToString
                Next
                Exit While
            End If
        End While

    End Sub

    Private Sub btnAICh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAICh.Click
        Dim userRange(15) As Integer
        Dim i As Short
        Dim chIndex As Short
        Dim aiFloat(15) As Single
        Dim c As Single = 0
        Dim ret As Short
        Dim txt(15) As TextBox
        Dim cbo(15) As ComboBox
        Dim chNum As Integer = 8

        txt(0) = txtAI0
        txt(1) = txtAI1
        txt(2) = txtAI2
        txt(3) = txtAI3
        txt(4) = txtAI4
        txt(5) = txtAI5
        txt(6) = txtAI6
        txt(7) = txtAI7
        txt(8) = txtAI8
        txt(9) = txtAI9
        txt(10) = txtAI10
        txt(11) = txtAI11
        txt(12) = txtAI12
        txt(13) = txtAI13
        txt(14) = txtAI14
        txt(15) = txtAI15

        cbo(0) = cboType0
        cbo(1) = cboType1
        cbo(2) = cboType2
        cbo(3) = cboType3
        cbo(4) = cboType4
        cbo(5) = cboType5
        cbo(6) = cboType6
        cbo(7) = cboType7
        cbo(8) = cboType8
        cbo(9) = cboType9
        cbo(10) = cboType10
        cbo(11) = cboType11
        cbo(12) = cboType12
        cbo(13) = cboType13
        cbo(14) = cboType14
        cbo(15) = cboType15

        If bitMode = 16 Then
            chNum = 1
        Else
            If jumper = 0 Then
                chNum = 8
            Else
                chNum = 16
            End If
        End If

        For i = 0 To CShort(chNum - 1) Step 1
            If cbo(i).SelectedIndex = 7 Then
                userRange(i) = 26
            Else
                userRange(i) = cbo(i).SelectedIndex + 7
            End If
        Next

        chIndex = 0
        For i = 0 To CShort(chNum - 1) Step 1
            chIndex = i
            ' Reads one channel at a time with that channel's range code. A negative return skips
            ' only that box and the loop moves on, so one failing channel does not stop the rest,
            ' and a failed box keeps its old text.
            ret = pac8172WNet.pac8172W.ReadAI_Ch(slotIndex, port, group, bitMode, userRange(chIndex), chIndex, c)
            If ret >= 0 Then
                txt(chIndex).Text = c.ToString
            End If
        Next
    End Sub

    Private Sub btnAIAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAIAll.Click
        Dim chIndex As Short
        ' Ranges are Short here, unlike the Integer ranges in the other two handlers, which is why
        ' the fill loop below converts with CShort.
        Dim userRange(15) As Short
        Dim i As Short
        Dim aiFloat(15) As Single
        Dim ret As Short
        Dim txt(15) As TextBox
        Dim cbo(15) As ComboBox
        Dim chNum As Short = 8

        txt(0) = txtAI0
        txt(1) = txtAI1
        txt(2) = txtAI2
        txt(3) = txtAI3
        txt(4) = txtAI4
        txt(5) = txtAI5
        txt(6) = txtAI6
        txt(7) = txtAI7
        txt(8) = txtAI8
        txt(9) = txtAI9
        txt(10) = txtAI10
        txt(11) = txtAI11
        txt(12) = txtAI12
        txt(13) = txtAI13
        txt(14) = txtAI14
        txt(15) = txtAI15

        cbo(0) = cboType0
        cbo(1) = cboType1
        cbo(2) = cboType2
        cbo(3) = cboType3
        cbo(4) = cboType4
        cbo(5) = cboType5
        cbo(6) = cboType6
        cbo(7) = cboType7
        cbo(8) = cboType8
        cbo(9) = cboType9
        cbo(10) = cboType10
        cbo(11) = cboType11
        cbo(12) = cboType12
        cbo(13) = cboType13
        cbo(14) = cboType14
        cbo(15) = cboType15

        If bitMode = 16 Then
            chNum = 1
        Else
            If jumper = 0 Then
                chNum = 8
            Else
                chNum = 16
            End If
        End If

        For i = 0 To CShort(chNum - 1) Step 1
            If cbo(i).SelectedIndex = 7 Then
                userRange(i) = 26
            Else
                userRange(i) = CShort(cbo(i).SelectedIndex + 7)
            End If
        Next

        ' One call fills aiFloat for all channels and also takes jumper. Only a return above 0
        ' updates the boxes, so here a return of 0 leaves every box unchanged, unlike the
        ' per-channel handler, which accepts 0.
        ret = pac8172WNet.pac8172W.ReadAI_All(slotIndex, port, group, bitMode, jumper, userRange, aiFloat)
        If ret > 0 Then
            chIndex = 0
            For i = 0 To CShort(chNum - 1) Step 1
                chIndex = i
                txt(chIndex).Text = aiFloat(chIndex).ToString
            Next
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cbo(15) As ComboBox
        Dim i As Integer

        cbo(0) = cboType0
        cbo(1) = cboType1
        cbo(2) = cboType2
        cbo(3) = cboType3
        cbo(4) = cboType4
        cbo(5) = cboType5
        cbo(6) = cboType6
        cbo(7) = cboType7
        cbo(8) = cboType8
        cbo(9) = cboType9
        cbo(10) = cboType10
        cbo(11) = cboType11
        cbo(12) = cboType12
        cbo(13) = cboType13
        cbo(14) = cboType14
        cbo(15) = cboType15

        ' Setting these indexes raises each box's SelectedIndexChanged, which runs the handlers
        ' above and sets port, group, jumper and bitMode. cboSlot is not set here, so Init does
        ' not run until the user picks a slot, and slotIndex stays 0 until then.
        cboPort.SelectedIndex = 0
        cboGroup.SelectedIndex = 0
        cboJumper.SelectedIndex = 0
        cboBit.SelectedIndex = 0

        i = 0
        ' Every type box starts at index 1, which the read handlers turn into range code 8.
        For i = 0 To 15
            cbo(i).SelectedIndex = 1    '+/-10V
        Next
    End Sub
End Class
