' Write, Clear and Read buttons take the slot and channel numbers from the form, then call
' pac_WriteDO or pac_ReadDIO with a first argument of 0. A failed call shows a message box.
Imports XPacNET.XPac
Public Class Form1
    
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim slot As Integer = cmbSlot.Text        
        Dim DOChannel As Integer = txtDOChannel.Text        
        ' Value is parsed as hexadecimal, so "FF" becomes 255.
        Dim DoValue As UInt32 = Convert.ToUInt32(txtDOValue.Text, 16)        
        Dim ret As Boolean = pac_WriteDO(0, slot, DOChannel, DoValue)

        If (Not ret) Then
            MessageBox.Show("Write Do Error")
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        Dim slot As Integer = cmbSlot.Text
        Dim DOChannel As Integer = txtDOChannel.Text

        Dim ret As Boolean = pac_WriteDO(0, slot, DOChannel, 0)

        If (Not ret) Then
            MessageBox.Show("Clear Do data Error")
        End If
        ' The value box is reset to "0" even when the write fails.
        txtDOValue.Text = "0"
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        
        Dim slot As Integer = cmbSlot.Text
        Dim DOChannel As Integer = txtDOChannel.Text
        Dim DIChannel As Integer = txtDIChannel.Text

        Dim DIValue, DOValue As UInt32 

        Dim ret As Boolean = pac_ReadDIO(0, slot, DIChannel, DOChannel, DIValue, DOValue)

        If (Not ret) Then
            MessageBox.Show("read data error")
        Else
            ' DI value is shown in hex, so 10 appears as "A".
            txtDIValue.Text = DIValue.ToString("X")
        End If
    End Sub
End Class
