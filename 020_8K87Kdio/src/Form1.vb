' Drives digital outputs and reads digital inputs on I/O modules through the PACNET library, with
' one button per action. Each handler parses a slot and channels from the first set of controls,
' opens a handle with UART.Open, makes the call and closes the handle. It then repeats the action
' for the second set of controls (the ones ending in 2), passing IntPtr.Zero as the handle. A
' failed call is reported by reading ErrHandling.GetLastError and showing its ErrCode name with
' the code in hex. The first action runs before the second controls are parsed, so bad input in
' the second set leaves the first action already done.
Imports PACNET

Public Class Form1

    'sub create button write DO
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim Channel As Integer
        Dim Slot As Integer
        Dim DoVal As UInt32
        ' Empty or non-numeric text is reported, so no handle is opened when no slot is chosen.
        Try
            ' CType on a string uses VB's numeric conversion, so "3" gives 3, "&H10" gives 16 and
            ' "2.5" rounds to even, giving 2; text that is not a number throws and lands in the
            ' Catch.
            Slot = CType(cmbSlot.Text, Integer)
            Channel = CType(txtDOChannel.Text, Integer)
            ' The DO value is read as hexadecimal, so "1A" gives 26. Empty or non-hex text is
            ' reported here, before any I/O.
            DoVal = Convert.ToUInt32(txtDOValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' The handle is opened just for this one write and closed right after, so nothing stays
        ' open between clicks.
        Dim hComm As IntPtr = UART.Open("")
        Dim ret As Boolean = PAC_IO.WriteDO(hComm, Slot, Channel, DoVal)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            ' CType to ErrCode gives the enum member's name when the code matches one; otherwise
            ' Enum.ToString prints the number in decimal, so code 255 with no matching member
            ' shows "255", a line feed, then "Error Code: 0xFF".
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If

        ' The second controls are parsed only after the first write; a parse failure here returns
        ' with the first write already applied.
        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel = CType(txtDOChannel2.Text, Integer)
            DoVal = Convert.ToUInt32(txtDOValue2.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' The second write passes IntPtr.Zero rather than an opened handle, so no Open and Close
        ' pair surrounds it.
        ret = PAC_IO.WriteDO(IntPtr.Zero, Slot, Channel, DoVal)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
    End Sub
    'sub create button clear DO
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim Channel As Integer
        Dim Slot As Integer
        Try
            Slot = CType(cmbSlot.Text, Integer)
            Channel = CType(txtDOChannel.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim hComm As IntPtr = UART.Open("")
        ' Clearing writes the literal 0, widened to UInt32, so this button never reads the hex
        ' value boxes and cannot fail on them.
        Dim ret As Boolean = PAC_IO.WriteDO(hComm, Slot, Channel, 0)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If

        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel = CType(txtDOChannel2.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' The second clear also writes 0, using IntPtr.Zero as the handle, as in btnWrite_Click.
        ret = PAC_IO.WriteDO(IntPtr.Zero, Slot, Channel, 0)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
    End Sub
    'sub create button read DI
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim Slot, Channel_DO, Channel_Di As Integer
        Try
            Slot = CType(cmbSlot.Text, Integer)
            Channel_DO = CType(txtDOChannel.Text, Integer)
            Channel_Di = CType(txtDIChannel.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim DiVal As UInt32, DoVal As UInt32
        Dim hComm As IntPtr = UART.Open("")
        ' ReadDIO fills DiVal and DoVal through its last two arguments; the DO channel from the
        ' text box is passed too, but only DiVal is displayed.
        Dim ret As Boolean = PAC_IO.ReadDIO(hComm, Slot, Channel_Di, Channel_DO, DiVal, DoVal)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
        ' This assignment runs whether or not the read succeeded; DiVal starts at 0 from its
        ' declaration and is shown in hex, so 26 appears as "1A".
        txtDIValue.Text = DiVal.ToString("X")

        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel_DO = CType(txtDOChannel2.Text, Integer)
            Channel_Di = CType(txtDIChannel2.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' DiVal still holds the first read's value until this call changes it.
        ret = PAC_IO.ReadDIO(IntPtr.Zero, Slot, Channel_Di, Channel_DO, DiVal, DoVal)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        Else
            ' Unlike txtDIValue, this box is updated only on success, so it keeps its old text
            ' when the read fails.
            txtDIValue2.Text = DiVal.ToString("X")
        End If
    End Sub
    'sub create button write DO_MF
    Private Sub btnWrite_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_MF.Click
        Dim Channel As Integer
        Dim Slot As Integer
        Dim DoVal As UInt32
        Try
            Slot = CType(cmbSlot.Text, Integer)
            Channel = CType(txtDOChannel.Text, Integer)
            DoVal = Convert.ToUInt32(txtDOValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim hComm As IntPtr = UART.Open("")
        ' Same flow as btnWrite_Click, except that the first set of controls goes through
        ' WriteDO_MF, while the second set below goes through WriteDO.
        Dim ret As Boolean = PAC_IO.WriteDO_MF(hComm, Slot, Channel, DoVal)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If

        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel = CType(txtDOChannel2.Text, Integer)
            DoVal = Convert.ToUInt32(txtDOValue2.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ret = PAC_IO.WriteDO(IntPtr.Zero, Slot, Channel, DoVal)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
    End Sub
    'sub create button clear DO_MF
    Private Sub btnClear_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear_MF.Click
        Dim Channel As Integer
        Dim Slot As Integer
        Try
            Slot = CType(cmbSlot.Text, Integer)
            Channel = CType(txtDOChannel.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim hComm As IntPtr = UART.Open("")
        ' Writes 0 through WriteDO_MF for the first controls; the second controls are cleared with
        ' WriteDO and IntPtr.Zero.
        Dim ret As Boolean = PAC_IO.WriteDO_MF(hComm, Slot, Channel, 0)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If

        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel = CType(txtDOChannel2.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ret = PAC_IO.WriteDO(IntPtr.Zero, Slot, Channel, 0)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
    End Sub
    'sub create button read DI_MF
    Private Sub btnRead_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead_MF.Click
        Dim Slot, Channel_DO, Channel_Di As Integer
        Try
            Slot = CType(cmbSlot.Text, Integer)
            Channel_DO = CType(txtDOChannel.Text, Integer)
            Channel_Di = CType(txtDIChannel.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        Dim DiVal As UInt32, DoVal As UInt32
        Dim hComm As IntPtr = UART.Open("")
        ' ReadDIO_MF serves the first controls, while the second set below uses ReadDIO with
        ' IntPtr.Zero; output handling matches btnRead_Click.
        Dim ret As Boolean = PAC_IO.ReadDIO_MF(hComm, Slot, Channel_Di, Channel_DO, DiVal, DoVal)
        UART.Close(hComm)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        End If
        ' As in btnRead_Click, the first box is set even after a failed read, showing DiVal in
        ' hex.
        txtDIValue.Text = DiVal.ToString("X")

        Try
            Slot = CType(cmbSlot2.Text, Integer)
            Channel_DO = CType(txtDOChannel2.Text, Integer)
            Channel_Di = CType(txtDIChannel2.Text, Integer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ret = PAC_IO.ReadDIO(IntPtr.Zero, Slot, Channel_Di, Channel_DO, DiVal, DoVal)
        If Not ret Then
            Dim ec As UInt32 = ErrHandling.GetLastError()
            MessageBox.Show(CType(ec, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + ec.ToString("X"))
        Else
            ' txtDIValue2 changes only when the second read succeeds.
            txtDIValue2.Text = DiVal.ToString("X")
        End If
    End Sub
End Class
