Imports PACNET

Public Class Form1

    ''' <summary>
    ''' Reads one value for each of two slot/channel pairs: the first through a UART handle that
    ''' this click opens and closes, the second with Nothing as the handle. Each result goes to its
    ''' own text box as hex.
    ''' </summary>
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        
        Dim slot As Integer
        Dim channel As Integer

        ' The slot list starts with nothing selected. Empty or non-numeric text is reported and
        ' ends the click before its module is read.
        Try
            ' CInt rounds half to even, so "2.5" parses as slot 2 and "3.5" as slot 4, with no
            ' error shown.
            slot = CInt(Me.cmbSlot.Text)
            channel = CInt(Me.txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        Dim uartHandle As IntPtr
        uartHandle = UART.Open("")
        Dim ok As Boolean
        Dim value As UInt32

        ok = PAC_IO.ReadDI(uartHandle, slot, channel, value)
        ' The handle is closed straight after the read, before the result is checked, so no port
        ' stays open between clicks.
        UART.Close(uartHandle)

        If ok = False Then
            Dim lasterror As UInt32
            lasterror = ErrHandling.GetLastError
            ' The cast shows the enum name when the code is a defined ErrCode member and the
            ' decimal number otherwise; the second line always adds hex, so 255 ends in "0xFF".
            MessageBox.Show(CType(lasterror, ErrCode).ToString() & vbLf & _
                "Error Code: 0x" & lasterror.ToString("X"))
        Else
            ' ToString("X") writes hex without a prefix or padding, so a value of 10 shows as "A".
            Me.txtValue.Text = value.ToString("X")
        End If

        ' The second pair is read even if the first read failed; a bad second entry returns early
        ' but leaves the first result on screen.
        Try
            slot = CInt(Me.cmbSlot2.Text)
            channel = CInt(Me.txtChannel2.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ok = PAC_IO.ReadDI(Nothing, slot, channel, value)

        If ok = False Then
            Dim lasterror As UInt32
            lasterror = ErrHandling.GetLastError
            MessageBox.Show(CType(lasterror, ErrCode).ToString() & vbLf & _
                "Error Code: 0x" & lasterror.ToString("X"))
        Else
            Me.txtValue2.Text = value.ToString("X")
        End If

    End Sub

    ''' <summary>
    ''' Same flow as btnRead_Click, but the first pair is read with ReadDI_MF over the opened UART
    ''' handle.
    ''' </summary>
    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click
        
        Dim slot As Integer
        Dim channel As Integer

        Try
            slot = CInt(Me.cmbSlot.Text)
            channel = CInt(Me.txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        Dim uartHandle As IntPtr
        uartHandle = UART.Open("")
        Dim ok As Boolean
        Dim value As UInt32

        ok = PAC_IO.ReadDI_MF(uartHandle, slot, channel, value)
        UART.Close(uartHandle)

        If ok = False Then
            Dim lasterror As UInt32
            lasterror = ErrHandling.GetLastError
            MessageBox.Show(CType(lasterror, ErrCode).ToString() & vbLf & _
                "Error Code: 0x" & lasterror.ToString("X"))
        Else
            Me.txtValue.Text = value.ToString("X")
        End If

        Try
            slot = CInt(Me.cmbSlot2.Text)
            channel = CInt(Me.txtChannel2.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ok = PAC_IO.ReadDI(Nothing, slot, channel, value)

        If ok = False Then
            Dim lasterror As UInt32
            lasterror = ErrHandling.GetLastError
            MessageBox.Show(CType(lasterror, ErrCode).ToString() & vbLf & _
                "Error Code: 0x" & lasterror.ToString("X"))
        Else
            Me.txtValue2.Text = value.ToString("X")
        End If

    End Sub

End Class
