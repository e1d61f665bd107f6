' Windows Forms click handlers that read digital inputs and read or clear input counters on an I/O
' module through the PACNET library. Each handler parses the slot from cmbSlot and the channel
' numbers from text boxes, opens a UART handle with an empty name, makes one PAC_IO call, and
' closes the handle before inspecting the result. On failure it shows the error from
' ErrHandling.GetLastError. No state is kept between clicks, because every handler opens and
' closes its own handle.
Imports PACNET

Public Class Form1

    'read DI
    Private Sub btnReadDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadDI.Click
        ' CInt throws on empty or non-numeric text, so a bad field stops the handler before any
        ' port is opened.
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        bSuccess = PAC_IO.ReadDI(hUart, slot, iChannel, nValue)
        ' The handle is closed before the result is checked, so both the success and error paths
        ' leave no port open.
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            ' The message shows the ErrCode name, then the raw code in hex; for example, 255
            ' appears as "0xFF", and a code with no matching ErrCode member prints as its decimal
            ' number in the name line.
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            ' The input value is shown in hexadecimal, so 10 displays as "A" and 255 as "FF".
            txtValue.Text = nValue.ToString("X")
        End If
    End Sub

    Private Sub btnClearCnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCnt.Click
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim iDIcntChannel As Integer = CInt(txtDICNTChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        ' Note the argument order: the counter channel from txtDICNTChannel comes before the
        ' channel from txtChannel, the reverse of the field order in the parsing lines above.
        bSuccess = PAC_IO.ClearDICNT(hUart, slot, iDIcntChannel, iChannel)
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            ' A successful clear blanks the count box instead of re-reading the counter, so it
            ' shows no stale count.
            textBox1.Text = ""
        End If
    End Sub

    Private Sub btnReadCnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCnt.Click
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim iDIcntChannel As Integer = CInt(txtDICNTChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        bSuccess = PAC_IO.ReadDICNT(hUart, slot, iDIcntChannel, iChannel, nValue)
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            ' Counts are shown in decimal, unlike the hex display of the input values.
            textBox1.Text = nValue.ToString
        End If
    End Sub

    Private Sub btnReadDI_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadDI_MF.Click
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        ' This follows the same open, call, close, report flow as btnReadDI_Click, using the _MF
        ' call instead.
        bSuccess = PAC_IO.ReadDI_MF(hUart, slot, iChannel, nValue)
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            txtValue.Text = nValue.ToString("X")
        End If
    End Sub

    Private Sub btnClearCnt_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCnt_MF.Click
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim iDIcntChannel As Integer = CInt(txtDICNTChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        ' The argument order is the same as in btnClearCnt_Click, with the counter channel before
        ' the channel.
        bSuccess = PAC_IO.ClearDICNT_MF(hUart, slot, iDIcntChannel, iChannel)
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            textBox1.Text = ""
        End If
    End Sub

    Private Sub btnReadCnt_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCnt_MF.Click
        Dim slot As Integer = CInt(cmbSlot.Text)
        Dim iChannel As Integer = CInt(txtChannel.Text)
        Dim iDIcntChannel As Integer = CInt(txtDICNTChannel.Text)
        Dim hUart As IntPtr
        hUart = UART.Open("")

        Dim bSuccess As Boolean
        Dim nValue As UInteger = 0
        Dim nRetCode As UInteger
        bSuccess = PAC_IO.ReadDICNT_MF(hUart, slot, iDIcntChannel, iChannel, nValue)
        UART.Close(hUart)
        If Not bSuccess Then
            nRetCode = ErrHandling.GetLastError()
            MessageBox.Show(CType(nRetCode, ErrCode).ToString + ControlChars.Lf + "Error Code: 0x" + nRetCode.ToString("X"))
        Else
            ' As with the plain counter read, the value is written in decimal to the shared count
            ' box.
            textBox1.Text = nValue.ToString
        End If
    End Sub

End Class
