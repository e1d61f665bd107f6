' Reads analog input channels from a card in a chosen slot through the pac8014W library and shows
' the results on the form. Picking a slot runs Init and, on success, stores the slot and its
' wiring jumper in shared fields. Picking an input type stores the gain code, and the AI button
' then reads each channel with that slot, gain and jumper. The slot should be picked first, or
' reads use the defaults of slot 0, gain 0 and differential.
Imports pac8014WNet.pac8014W
Imports System.Windows.Forms


Public Class Form1
    ''' <summary>
    ''' Wiring code from SingleEndJumper, used to index jumperStr: 0 is differential and 1 is single
    ''' ended.
    ''' </summary>
    Private Shared jumper As Int16 = 0
    Private Shared maxCh As Int16 = 8
    Private Shared gain As Int16 = 0
    Private Shared slotIndex As Int16 = 0
    Private Sub cboSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlot.SelectedIndexChanged
        Dim ret As Integer = -1
        Dim jumperStr(1) As String

        jumperStr(0) = "Differential"
        jumperStr(1) = "Single Ended"
        ' Init returns 0 on success; on failure the shared fields keep the last good slot's
        ' values.
        ret = Init(cboSlot.SelectedIndex)

        If ret = 0 Then
            slotIndex = cboSlot.SelectedIndex
            ' The library version is shown in hexadecimal.
            lbVer.Text = LibVersion().ToString("X")
            lbFirm1.Text = FirmwareVer_L1(slotIndex).ToString
            lbFirm2.Text = FirmwareVer_L2(slotIndex).ToString
            jumper = SingleEndJumper(slotIndex)
            lbJumper.Text = jumperStr(jumper)
        Else
            MessageBox.Show("I-8014W is not at slot " + cboSlot.SelectedIndex.ToString)
        End If
    End Sub

    Private Sub cboType0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType0.SelectedIndexChanged
        Dim gainValue As UInt16 = 0
        Dim offsetvalue As Int16 = 0

        ' The combo index doubles as the gain code for ReadGainOffset here and for ReadAI later.
        gain = cboType0.SelectedIndex
        ReadGainOffset(slotIndex, gain, gainValue, offsetvalue)
        lbGain.Text = gainValue.ToString
        lbOffset.Text = offsetvalue.ToString
    End Sub

    Private Sub btnAI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAI.Click
        Dim txtAI(15) As TextBox
        Dim data As Single = 0
        Dim ch As Int16
        Dim ret As Int16

        txtAI(0) = txtAI0
        txtAI(1) = txtAI1
        txtAI(2) = txtAI2
        txtAI(3) = txtAI3
        txtAI(4) = txtAI4
        txtAI(5) = txtAI5
        txtAI(6) = txtAI6
        txtAI(7) = txtAI7
        txtAI(8) = txtAI8
        txtAI(9) = txtAI9
        txtAI(10) = txtAI10
        txtAI(11) = txtAI11
        txtAI(12) = txtAI12
        txtAI(13) = txtAI13
        txtAI(14) = txtAI14
        txtAI(15) = txtAI15
        ' Single-ended wiring reads 16 channels and differential reads 8. maxCh must stay at 16 or
        ' below, since txtAI has only 16 boxes.
        If jumper = 1 Then
            maxCh = 16
        Else
            maxCh = 8
        End If

        ' With jumper 1, channels 0 to 15 are read; otherwise channels 0 to 7 are read and boxes 8
        ' to 15 keep their old text.
        For ch = 0 To maxCh - 1
            ret = ReadAI(slotIndex, ch, gain, data)
            If ret = 0 Then
                ' F03 gives three decimals, so 1.2 shows as 1.200.
                txtAI(ch).Text = data.ToString("F03")
            Else
                txtAI(ch).Text = "ReadAI Error = " + ret.ToString
            End If
        Next
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

End Class
