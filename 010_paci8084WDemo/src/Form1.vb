' Runs a demo window for an I-8084 counter module, calling routines from pac8084W without
' qualification. Choosing a slot stores it in slotIndex and calls Init; every later hardware call
' uses that slot. Choosing a mode writes it to all eight channels and clears them. Read starts a
' timer whose ticks read each channel in the selected mode. The mode combo's index is passed
' straight through as the mode value, so the order of typeStr sets which number each mode name
' sends.
Imports pac8084WNet.pac8084W

Public Class Form1
    ' Define operation mode
    Dim typeStr(4) As String
    ' Define every slot index
    Dim slotStr(7) As String
    ' Define selected slot index ( default = -1, no device is assigned )
    Dim slotIndex As Integer = -1


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        typeStr(0) = "Pulse / Dir"
        typeStr(1) = "Up / Down"
        typeStr(2) = "Frequency"
        typeStr(3) = "Up Counter"
        typeStr(4) = "A/B Phase"

        slotStr(0) = "Slot 0"
        slotStr(1) = "Slot 1"
        slotStr(2) = "Slot 2"
        slotStr(3) = "Slot 3"
        slotStr(4) = "Slot 4"
        slotStr(5) = "Slot 5"
        slotStr(6) = "Slot 6"
        slotStr(7) = "Slot 7"

        ' Insert operation mode into combo box control
        For i = 0 To 4
            ' Each item's combo position equals its typeStr index, and that position later becomes
            ' the mode value.
            cboMode.Items.Add(typeStr(i))
        Next

        ' Insert every slot index into combo box control
        For i = 0 To 7
            cboSlotIndex.Items.Add(slotStr(i))
        Next

    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        ' Ticks keep firing until the form closes; clicking again only sets the 100 ms interval
        ' again.
        Timer1.Enabled = True
        Timer1.Interval = 100
    End Sub

    Private Sub btnClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClr.Click
        Dim i As Integer
        ' clear all channels counter value
        For i = 0 To 7
            ClrCnt(slotIndex, i)
        Next
    End Sub

    Private Sub cboSlotIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlotIndex.SelectedIndexChanged
        Dim rc As Integer

        ' slotIndex is set before Init runs, so it holds the new slot even when Init returns
        ' nonzero.
        slotIndex = cboSlotIndex.SelectedIndex

        rc = Init(slotIndex)

        If rc = 0 Then
            ' The version is shown as four uppercase hex digits; for example, 258 displays as
            ' 0102.
            txtLibVer.Text = String.Format("{0:X4}", LibVersion())
            txtLibDate.Text = (LibDate())
        Else
            MessageBox.Show("Can not find I-8084 at Slot " & cboSlotIndex.SelectedIndex.ToString)
            txtLibVer.Text = "-1"
            txtLibDate.Text = "none"
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub cboMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMode.SelectedIndexChanged
        Dim i As Integer, typeVal As Integer

        If slotIndex = -1 Then
            ' device is not assigned, return
            Return
        End If

        ' The mode value is the combo position 0 to 4; for example, choosing "Frequency" gives 2.
        typeVal = cboMode.SelectedIndex

        For i = 0 To 7
            SetChannelMode(slotIndex, i, CShort(typeVal))
            ' Each channel is cleared right after its mode is set, so the next readings start from
            ' zero in the new mode.
            ClrCnt(slotIndex, i)
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer, typeVal As Short, frqVal As UInt32, cntVal As UInt16, ovfVal As Short

        Dim i32Val As Int32

        ' Both arrays are rebuilt on every tick, and position i maps to channel i's display boxes.
        Dim boxCh() As TextBox = New TextBox(7) {txtCH00, txtCH01, txtCH02, txtCH03, txtCH04, txtCH05, txtCH06, txtCH07}

        Dim boxOv() As TextBox = New TextBox(7) {txtOv0, txtOv1, txtOv2, txtOv3, txtOv4, txtOv5, txtOv6, txtOv7}

        ' initialze some variables
        frqVal = 0
        cntVal = 0
        i32Val = 0
        ovfVal = 0

        ' If device has not assigned , return !!
        If slotIndex = -1 Then
            Return
        End If

        ' Get current mode
        typeVal = CShort(cboMode.SelectedIndex)

        ' According as current mode to read counter value
        For i = 0 To 7
            Select Case typeVal
                ' Read counter value at Pulse/Dir Mode
                Case 0
                    ReadPulseDir(slotIndex, i, i32Val, ovfVal)
                    boxCh(i).Text = i32Val.ToString
                    boxOv(i).Text = ovfVal.ToString

                    ' Read counter value at Up/Down Mode
                Case 1
                    ReadUpDown(slotIndex, i, i32Val, ovfVal)
                    boxCh(i).Text = i32Val.ToString
                    boxOv(i).Text = ovfVal.ToString

                    ' Read counter value at Frequency Mode
                Case 2
                    ReadFreq(slotIndex, i, frqVal)
                    boxCh(i).Text = frqVal.ToString
                    ' Frequency mode gives only one value, so the second column shows a
                    ' placeholder.
                    boxOv(i).Text = "-none-"

                    ' Read counter value at Counter Mode
                Case 3
                    ' In this mode the first value goes to the channel box and the second goes to
                    ' the column used for overflow in the other modes.
                    ReadUpCnt(slotIndex, i, frqVal, cntVal)
                    boxCh(i).Text = frqVal.ToString
                    boxOv(i).Text = cntVal.ToString

                    ' Read counter value at A/B Phase Mode
                Case 4
                    ReadABPhase(slotIndex, i, i32Val, ovfVal)
                    boxCh(i).Text = i32Val.ToString
                    boxOv(i).Text = ovfVal.ToString

            End Select
        Next

    End Sub

    Private Sub Form1_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Stopping the timer here prevents ticks from reading hardware or writing to text boxes
        ' while the form closes.
        Timer1.Enabled = False
    End Sub
End Class
