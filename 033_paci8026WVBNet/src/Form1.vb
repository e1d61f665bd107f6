' Provides a form for one pac8026W module, passing the chosen combo-box index to the library as
' the slot number. Picking a slot calls Init; on success the slot is kept in slotIndex and the
' library and firmware versions are shown, otherwise slotIndex returns to -1. Start runs a
' one-second timer that reads six analog inputs and the digital I/O state into the form, and the
' buttons write analog and digital outputs. Every I/O handler checks slotIndex first, so nothing
' reaches the module until Init has returned 0.
Imports pac8026WNet

Public Class Form1
    ''' <summary>
    ''' Holds the eight combo-box labels, indices 0 to 7.
    ''' </summary>
    Dim slotStr(7) As String
    ''' <summary>
    ''' -1 means no usable slot; only cboSlotIndex_SelectedIndexChanged_1 changes it.
    ''' </summary>
    Dim slotIndex As Int32 = -1

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set 8 slots
        Dim i As Int32 = 0
        slotStr(0) = "Slot 0"
        slotStr(1) = "Slot 1"
        slotStr(2) = "Slot 2"
        slotStr(3) = "Slot 3"
        slotStr(4) = "Slot 4"
        slotStr(5) = "Slot 5"
        slotStr(6) = "Slot 6"
        slotStr(7) = "Slot 7"

        ' Adds the labels in order, so combo item i is slot i.
        While i < 8
            cboSlotIndex.Items.Add(slotStr(i))
            i += 1
        End While

    End Sub

    Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
        Dim i As Int32 = 0
        Dim gain(2) As Byte
        Dim diVal(2) As Byte
        Dim diIn As Int16 = 0
        Dim doOut As Int16 = 0
        Dim fValue As Single = 0
        Dim gain1 As Int16 = 0

        ' Maps analog input channel i to the text box that shows it.
        Dim txtArray As TextBox() = New TextBox(5) {}
        txtArray(0) = txtAI0
        txtArray(1) = txtAI1
        txtArray(2) = txtAI2
        txtArray(3) = txtAI3
        txtArray(4) = txtAI4
        txtArray(5) = txtAI5
        ' The gain combo's position is used as the gain code; with no item picked it is -1.
        gain1 = cboAIGain.SelectedIndex
        ' A slot index of -1 means no slot was picked or Init failed, so no reads are made.
        If slotIndex <> -1 Then
            i = 0
            While i < 6
                Try

                    Console.WriteLine("rai")
                    ' Reads channel i at the chosen gain, and the value is shown in brackets, e.g.
                    ' 2.5 shows as [2.5].
                    pac8026W.ReadAI(slotIndex, i, gain1, fValue)
                    txtArray(i).Text = [String].Format("[{0}]", fValue)
                Catch [error] As Exception
                    Console.WriteLine([error].Message)
                    ' Stops later ticks, but the remaining channels of this tick are still tried.
                    timer1.Enabled = False
                End Try
                i += 1
            End While

            Try
                ' Reads the digital state, and the values in diIn and doOut afterwards are shown
                ' in decimal.
                pac8026W.ReadDIO(slotIndex, diIn, doOut, gain, diVal)
                lbDIVal.Text = diIn.ToString()
                lbDOVal.Text = doOut.ToString()
            Catch [error] As Exception
                Console.WriteLine([error].Message)
                timer1.Enabled = False
            End Try
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs)
        timer1.Enabled = True
        ' The tick fires every 1000 ms while the timer is enabled.
        timer1.Interval = 1000
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs)
        timer1.Enabled = False
    End Sub

    Private Sub WriteAO(ByVal sender As Object, ByVal e As EventArgs) Handles btnAO0.Click, btnAO1.Click
        ' As in timer1_Tick, nothing is sent while no slot is picked or Init failed.
        If slotIndex = -1 Then Return
        Dim gain As Int16
        Dim txtArray As TextBox() = New TextBox(1) {}
        txtArray(0) = txtAO0
        txtArray(1) = txtAO1
        gain = cboAOGain.SelectedIndex
        ' The clicked button's Tag picks both the channel and the text box, so it must be 0 or 1.
        Dim channel As Int16 = Int16.Parse(DirectCast(sender, Control).Tag.ToString)
        ' Text that is not a number is reported and nothing is written.
        Try
            pac8026W.WriteAO(slotIndex, channel, gain, Convert.ToSingle(txtArray(channel).Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnWriteDO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWriteDO.Click
        If slotIndex = -1 Then Return
        Try
            ' Text such as "5" writes 5; text outside the Int16 range throws and is reported.
            pac8026W.WriteDO(slotIndex, Convert.ToInt16(txtDOOut.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cboSlotIndex_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles cboSlotIndex.SelectedIndexChanged
        ' Only a return of 0 from Init counts as success.
        If pac8026W.Init(cboSlotIndex.SelectedIndex) = 0 Then
            slotIndex = cboSlotIndex.SelectedIndex
            ' X4 gives four hex digits, e.g. 258 shows as 0102.
            txtLibVer.Text = [String].Format("{0:X4}", pac8026W.LibVersion())
            txtLibDate.Text = pac8026W.LibDate()
            txtFirmware.Text = String.Format("{0:X4}", pac8026W.FirmwareVersion(slotIndex))
        Else
            ' Resetting to -1 makes every I/O handler and the timer do nothing.
            slotIndex = -1
            txtLibVer.Text = "-1"

            txtLibDate.Text = "none"
            txtFirmware.Text = "-1"
        End If
    End Sub

    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click

        If slotIndex = -1 Then Return
        Dim gain As Int16 = cboAOGain.SelectedIndex
        Try
            ' Always writes channel 0 from txtAO0.
            pac8026W.WriteAO(slotIndex, 0, gain, Convert.ToSingle(txtAO0.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click

        If slotIndex = -1 Then Return
        Dim gain As Int16 = cboAOGain.SelectedIndex
        Try
            ' Always writes channel 1 from txtAO1.
            pac8026W.WriteAO(slotIndex, 1, gain, Convert.ToSingle(txtAO1.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub button2_Click_1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click

    End Sub

    Private Sub btnStart_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click
        ' Starting the timer again while it runs keeps the same 1000 ms interval.
        timer1.Enabled = True
        timer1.Interval = 1000
    End Sub

    Private Sub btnStop_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop.Click
        timer1.Enabled = False
    End Sub

End Class
