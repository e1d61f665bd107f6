Imports XPacNET.XPac
Public Class Form1

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim iSlot, iChannel As Integer
        Dim DI_value As UInt32
        Dim ret As Boolean

        ' CInt throws on empty or non-numeric text; the slot box also accepts typed entries.
        iSlot = CInt(Me.cmbSlot.Text)
        iChannel = CInt(Me.txtChannel.Text)
        ret = pac_ReadDI(IntPtr.Zero, iSlot, iChannel, DI_value)

        ' On failure txtValue keeps its previous reading.
        If ret = False Then
            MessageBox.Show("Read data error")
            Return
        End If

        Me.txtValue.Text = DI_value

    End Sub

End Class
