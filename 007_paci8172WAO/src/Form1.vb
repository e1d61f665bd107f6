' Writes analog output values through the pac8172W library from a Windows form. The slot, port and
' group combo boxes store their choices in shared fields. Each of four buttons reads its channel's
' textbox and type combo, then calls WriteAOFloat with those shared settings and a fixed bit mode
' of 12.
Imports pac8172WNet.pac8172W

Public Class Form1

    Private Shared slotIndex As Integer = 0
    Private Shared port As Integer = 0
    Private Shared group As Integer = 0
    Private Shared bitMode As Short = 12

    Private Sub cboSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlot.SelectedIndexChanged
        Dim iRet As Integer = -1
        ' Only a return of 0 from Init updates slotIndex; any other result keeps the previous slot
        ' and shows a message.
        iRet = Init(cboSlot.SelectedIndex)
        If iRet = 0 Then
            slotIndex = cboSlot.SelectedIndex
        Else
            MessageBox.Show("I-8172W is not at slot " + cboSlot.SelectedIndex.ToString)
        End If
    End Sub

    Private Sub cboPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPort.SelectedIndexChanged
        port = cboPort.SelectedIndex()
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        ' The index is offset by 8, so the first entry sends group 8.
        group = cboGroup.SelectedIndex() + 8
    End Sub

    Private Sub Write_AO(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAO0.Click, btnAO1.Click, btnAO2.Click, btnAO3.Click

        Dim txtBox() As TextBox = New TextBox() {txtAO0, txtAO1, txtAO2, txtAO3}
        Dim cboBox() As ComboBox = New ComboBox() {cboType0, cboType1, cboType2, cboType3}
        ' Each button's Tag holds a channel number from 0 to 3, which also indexes the textbox and
        ' combo arrays above.
        Dim CH As Short = Short.Parse(CType(sender, Button).Tag.ToString())
        ' The index is offset by 48, so the default index 3 set at load sends type 51.
        Dim type As Short = CShort(cboBox(CH).SelectedIndex() + 48)
        ' Non-numeric or empty text is reported and nothing is written.
        Dim value As Single
        Try
            value = Convert.ToSingle(txtBox(CH).Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        WriteAOFloat(slotIndex, port, group, bitMode, CH, type, value, 0)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cboArray() As ComboBox = New ComboBox() {cboType0, cboType1, cboType2, cboType3}
        cboPort.SelectedIndex = 0
        ' Setting these indexes fires the change handlers, so port starts at 0 and group at 8
        ' before any write.
        cboGroup.SelectedIndex = 0
        Dim i As Integer = 0
        For i = 0 To 3
            cboArray(i).SelectedIndex = 3
        Next


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

End Class
