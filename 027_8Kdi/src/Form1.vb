' Reads a slot's digital inputs when the button is clicked and shows the value, stopping with a
' message box on bad input or a failed read.
Imports XPacNET.XPac
Public Class Form1

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim iSlot, iTotalCh As Integer
        Dim DI_value As UInt32
        Dim ret As Boolean

        ' The slot box also accepts typed entries; empty or non-numeric text is reported.
        Try
            ' CInt also accepts decimal text and rounds it, so "2.6" becomes slot 3.
            iSlot = CInt(Me.cmbSlot.Text)
            iTotalCh = CInt(Me.txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ret = pac_ReadDI(IntPtr.Zero, iSlot, iTotalCh, DI_value)

        If ret = False Then
            MessageBox.Show("Read data error")
            Return
        End If

        ' The UInt32 is shown as decimal text through implicit conversion.
        Me.txtValue.Text = DI_value

    End Sub

End Class
