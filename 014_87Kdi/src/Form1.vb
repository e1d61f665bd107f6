''' <summary>
''' Reads the state of a digital input from a slot and channel typed into the form, and shows it in
''' hex. Both button handlers follow the same path. They parse the slot and channel, open the UART
''' with an empty port name, call the read, close the handle and then check the result. On failure,
''' each shows the error name and its hex code.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnReadDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadDI.Click
        Dim intSlot As Integer
        Dim intChannel As Integer
        Dim hCOM As IntPtr
        Dim bRtn As Boolean
        Dim value As UInteger = Nothing

        ' The slot box starts empty and accepts typed text. An empty or non-numeric entry is
        ' reported and nothing is read.
        Try
            intSlot = CInt(cmbSlot.Text)
            intChannel = CInt(txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        hCOM = PACNET.UART.Open("")
        bRtn = PACNET.PAC_IO.ReadDI(hCOM, intSlot, intChannel, value)
        ' The handle is closed before the result is checked, so each click opens and closes its
        ' own connection.
        PACNET.UART.Close(hCOM)

        If Not bRtn Then
            Dim lastError As UInteger = PACNET.ErrHandling.GetLastError
            ' If the code matches no ErrCode member, the enum's ToString gives the number itself.
            MessageBox.Show(CType(lastError, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lastError.ToString("X"))
            Return
        End If

        ' Hex without leading zeros, so a value of 10 shows as "A".
        txtValue.Text = value.ToString("X")

    End Sub

    Private Sub btnReadDI_MF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadDI_MF.Click

        Dim intSlot As Integer
        Dim intChannel As Integer
        Dim hCOM As IntPtr
        Dim bRtn As Boolean
        Dim value As UInteger = Nothing

        Try
            intSlot = CInt(cmbSlot.Text)
            intChannel = CInt(txtChannel.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try

        hCOM = PACNET.UART.Open("")
        ' Same open-read-close sequence as btnReadDI_Click; only the read call differs.
        bRtn = PACNET.PAC_IO.ReadDI_MF(hCOM, intSlot, intChannel, value)
        PACNET.UART.Close(hCOM)

        If Not bRtn Then
            Dim lastError As UInteger = PACNET.ErrHandling.GetLastError
            MessageBox.Show(CType(lastError, PACNET.ErrCode).ToString + vbLf + "Error Code: 0x" + lastError.ToString("X"))
            Return
        End If

        txtValue.Text = value.ToString("X")

    End Sub

End Class
