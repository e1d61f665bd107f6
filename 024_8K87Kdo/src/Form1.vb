' Form button handlers that set or clear the digital outputs of two modules through the PACNET
' library. Each handler parses module 1's slot, channel count and, for the write buttons, a hex
' value from the form. It then opens a UART handle with an empty name, writes with WriteDO or
' WriteDO_MF, and closes the handle. After that it parses module 2's boxes and writes with WriteDO
' on handle 0, without opening a port. A False result shows the library's last error by its
' ErrCode name and in hex. Handlers share no fields and read the boxes afresh on each click.
Imports PACNET
Imports PACNET.ErrCode
Imports PACNET.ErrHandling
Imports PACNET.PAC_IO
Imports PACNET.UART
Imports PACNET.Ethernet
Public Class Form1
    ''' <summary>
    ''' Writes module 1, then module 2. A failed write on module 1 only shows a message, so module 2
    ''' is still written. Input that cannot be parsed is reported and ends the click, so a bad
    ''' entry for module 1 leaves both unwritten.
    ''' </summary>
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click

        'write DO module 1
        Dim Slot As Integer
        Dim Total_Channel As Integer
        Dim hComm As IntPtr
        Dim Result As Boolean
        Dim Value As UInteger

        ' The slot box starts with no selection, and an empty box is reported. The box also
        ' accepts typed text outside 0 to 7.
        Try
            Slot = CInt(Me.cmbSlot.Text)
            ' CInt rounds numeric text to the nearest even integer, so "2.5" gives 2 and "3.5"
            ' gives 4. Non-numeric text throws and lands in the Catch.
            Total_Channel = CInt(Me.txtChannel.Text)
            ' Parses hex text; for example, "1F" gives 31. Empty or non-hex text, or more than
            ' eight hex digits, is reported below.
            Value = Convert.ToUInt32(Me.txtValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' The handle is opened for each click and closed right after the single write, so no port
        ' stays open between clicks.
        hComm = PACNET.UART.Open("")
        Result = WriteDO(hComm, Slot, Total_Channel, Value)
        UART.Close(hComm)

        If Result = False Then
            ' The library reports failure only as False, so the cause is fetched from its
            ' last-error value here.
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            ' The number is cast to the ErrCode enum to show its member name, and is also printed
            ' in hex. For example, 26 prints as "Error Code: 0x1A".
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If

        'write DO module 2
        Try
            Slot = CInt(Me.cmbSlot2.Text)
            Total_Channel = CInt(Me.txtChannel2.Text)
            Value = Convert.ToUInt32(Me.txtValue2.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Module 1 has already been written by this point, so a bad module 2 entry leaves
            ' module 1 in its new state.
            Return
        End Try

        ' Module 2 is written through handle 0 rather than an opened UART handle.
        Result = WriteDO(0, Slot, Total_Channel, Value)
        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If
    End Sub

    ''' <summary>
    ''' Has the same flow as the write button but sends 0, turning every output off, so no hex value
    ''' is parsed.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        'write DO module 1
        Dim Slot As Integer
        Dim Total_Channel As Integer
        Dim hComm As IntPtr
        Dim Result As Boolean

        Try
            Slot = CInt(Me.cmbSlot.Text)
            Total_Channel = CInt(Me.txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        hComm = PACNET.UART.Open("")
        ' Passing 0 as the value switches every channel of module 1 off.
        Result = WriteDO(hComm, Slot, Total_Channel, 0)
        UART.Close(hComm)

        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If

        'write DO module 2
        Try
            Slot = CInt(Me.cmbSlot2.Text)
            Total_Channel = CInt(Me.txtChannel2.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' As in the write handler, module 1 is already cleared when module 2's input fails to
            ' parse.
            Return
        End Try

        ' Module 2 is cleared through handle 0, the same way module 2 is written.
        Result = WriteDO(0, Slot, Total_Channel, 0)

        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If
    End Sub


    ''' <summary>
    ''' Has the same flow as btnWrite_Click, except that module 1 goes through WriteDO_MF.
    ''' </summary>
    Private Sub btnWrite_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_MF.Click
        'write DO module 1
        Dim Slot As Integer
        Dim Total_Channel As Integer
        Dim hComm As IntPtr
        Dim Result As Boolean
        Dim Value As UInteger

        Try
            Slot = CInt(Me.cmbSlot.Text)
            Total_Channel = CInt(Me.txtChannel.Text)
            Value = Convert.ToUInt32(Me.txtValue.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        hComm = PACNET.UART.Open("")
        ' Only module 1 uses WriteDO_MF here, with the same slot, count and value arguments as
        ' WriteDO.
        Result = WriteDO_MF(hComm, Slot, Total_Channel, Value)
        UART.Close(hComm)

        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If

        'write DO module 2
        Try
            Slot = CInt(Me.cmbSlot2.Text)
            Total_Channel = CInt(Me.txtChannel2.Text)
            Value = Convert.ToUInt32(Me.txtValue2.Text, 16)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' Module 2 goes through plain WriteDO on handle 0, not WriteDO_MF.
        Result = WriteDO(0, Slot, Total_Channel, Value)
        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If
    End Sub

    ''' <summary>
    ''' Clears module 1 with WriteDO_MF and value 0, then clears module 2 with WriteDO on handle 0.
    ''' </summary>
    Private Sub btnClear_MF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear_MF.Click

        'write DO module 1
        Dim Slot As Integer
        Dim Total_Channel As Integer
        Dim hComm As IntPtr
        Dim Result As Boolean

        Try
            Slot = CInt(Me.cmbSlot.Text)
            Total_Channel = CInt(Me.txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        hComm = PACNET.UART.Open("")
        ' A value of 0 clears module 1 through the WriteDO_MF call.
        Result = WriteDO_MF(hComm, Slot, Total_Channel, 0)
        UART.Close(hComm)

        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If

        'write DO module 2
        Try
            Slot = CInt(Me.cmbSlot2.Text)
            Total_Channel = CInt(Me.txtChannel2.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        ' Module 2 is cleared with plain WriteDO, which matches the other three handlers.
        Result = WriteDO(0, Slot, Total_Channel, 0)

        If Result = False Then
            Dim ErrCode As UInteger = ErrHandling.GetLastError()
            MessageBox.Show(CType(ErrCode, PACNET.ErrCode).ToString & vbLf & _
                            "Error Code: 0x" & ErrCode.ToString("X"))

        End If
    End Sub
End Class
