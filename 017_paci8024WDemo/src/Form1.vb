' Windows Forms panel that drives an analog output module through the pac8024W library. On load it
' fills the range, slot and channel lists and shows the library version and date. Choosing a slot
' calls Init and records the slot in slotIndex, which the output button reads later. A slot and a
' channel must be chosen before the button writes anything. The button then checks the typed value
' against the chosen range and calls the matching voltage or current output routine.
Imports pac8024WNet


Public Class Form1

    Dim typeStr(4) As String
    Dim slotStr(7) As String
    Dim chStr(3) As String
    ''' <summary>
    ''' Holds the last chosen slot. It is kept even when Init finds no module there, so the output
    ''' button still uses that slot.
    ''' </summary>
    Dim slotIndex As Integer = -1

    Public Shared Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0

        typeStr(0) = "Voltage(+/- 10.0)(unit: V)"
        typeStr(1) = "Current(0.0 ~ 20.0)(unit: mA)"
        typeStr(2) = "Voltage(-32768~32767)(unit: none)"
        typeStr(3) = "Current(0~32768)(unit: none)"

        slotStr(0) = "Slot 0"
        slotStr(1) = "Slot 1"
        slotStr(2) = "Slot 2"
        slotStr(3) = "Slot 3"
        slotStr(4) = "Slot 4"
        slotStr(5) = "Slot 5"
        slotStr(6) = "Slot 6"
        slotStr(7) = "Slot 7"

        chStr(0) = "Channel 0"
        chStr(1) = "Channel 1"
        chStr(2) = "Channel 2"
        chStr(3) = "Channel 3"

        ' Items are added in array order, so each list's SelectedIndex equals the array index.
        ' btnAO_Click relies on this: range index 0 to 3 selects the Case, and the slot and
        ' channel indexes are passed straight to the library.
        For i = 0 To 3
            cboRange.Items.Add(typeStr(i))
        Next i

        For i = 0 To 7
            cboSlotIndex.Items.Add(slotStr(i))
        Next i

        For i = 0 To 3
            cboChIndex.Items.Add(chStr(i))
        Next i

        ' X4 shows the version as four uppercase hex digits, zero padded, so a value of 0x123
        ' shows as 0123.
        txtLibVer.Text = String.Format("{0:X4}", pac8024W.LibVersion())
        txtLibDate.Text = pac8024W.LibDate() '顯示Dll函式庫釋出日期

    End Sub


    Private Sub cboSlotIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlotIndex.SelectedIndexChanged
        Dim Ret As Short = -1

        slotIndex = cboSlotIndex.SelectedIndex '選擇slot index
        ' The list index is the slot number itself, so picking "Slot 3" calls Init(3).
        Ret = pac8024W.Init(CShort(slotIndex)) '設定8024W模組在slot index, Ret若等於零表示存在

        If Ret = 0 Then
            lbID.Text = "Find a 8024W at slot " + slotIndex.ToString
        Else
            lbID.Text = "No 8024W at slot " + slotIndex.ToString
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click 'Exit Program
        Application.Exit()
    End Sub

    Private Sub btnAO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAO.Click

        Dim chidx As Integer = 0

        ' slotIndex stays -1 until a slot is chosen, so the button does nothing before then, nor
        ' while no channel is chosen.
        If slotIndex <> -1 AndAlso cboChIndex.SelectedIndex <> -1 Then
            chidx = cboChIndex.SelectedIndex

            Try
                ' If no range is chosen, SelectedIndex is -1, no Case matches, nothing is written
                ' and the status bar is left unchanged.
                Select Case cboRange.SelectedIndex

                    Case 0
                        ' Empty or non-numeric text is shown as not a number in the status bar.
                        If (Convert.ToSingle(txtAO.Text) > 10 OrElse Convert.ToSingle(txtAO.Text) < -10) Then
                            sBar.Text = "Output Data out of range"
                            Return
                        Else
                            pac8024W.VoltageOut(CShort(slotIndex), CShort(chidx), Convert.ToSingle(txtAO.Text))
                            sBar.Text = ""
                        End If

                    Case 1
                        If (Convert.ToSingle(txtAO.Text) > 20 OrElse Convert.ToSingle(txtAO.Text) < 0) Then
                            sBar.Text = "Output Data out of range"
                            Return
                        Else
                            pac8024W.CurrentOut(CShort(slotIndex), CShort(chidx), Convert.ToSingle(txtAO.Text))
                            sBar.Text = ""
                        End If

                    Case 2
                        ' The value is parsed as Int32 first, so an entry such as 40000 reaches
                        ' the range check instead of failing in ToInt16. Text with a decimal
                        ' point, such as 1.5, raises FormatException, so the raw modes accept only
                        ' integers.
                        If (Convert.ToInt32(txtAO.Text) > 32767 OrElse Convert.ToInt32(txtAO.Text) < -32768) Then
                            sBar.Text = "Output Data out of range"
                            Return
                        Else
                            pac8024W.VoltageOut_Hex(CShort(slotIndex), CShort(chidx), Convert.ToInt16(txtAO.Text))
                            sBar.Text = ""
                        End If

                    Case 3
                        If (Convert.ToInt32(txtAO.Text) > 32767 OrElse Convert.ToInt32(txtAO.Text) < 0) Then
                            sBar.Text = "Output Data out of range"
                            Return
                        Else
                            pac8024W.CurrentOut_Hex(CShort(slotIndex), CShort(chidx), Convert.ToInt16(txtAO.Text))
                            sBar.Text = ""
                        End If
                End Select
            Catch ex As FormatException
                sBar.Text = "Output Data is not a number"
            Catch ex As OverflowException
                sBar.Text = "Output Data out of range"
            End Try
        End If
    End Sub
End Class
