''' <summary>
''' Form for writing and reading one channel value on an I/O module through the XPacNET.XPac
''' library. Each button reads the slot, channel count and channel index from three combo boxes,
''' opens a handle with uart_Open(""), calls pac_WriteAO or pac_ReadAO, and then closes the handle.
''' The channel-index list is rebuilt on load and whenever the channel-count selection changes, so
''' its entries run from 0 to count minus one.
''' </summary>
Public Class Form1

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' Slot numbers are one-based, so the first combo entry gives slot 1.
        Dim Slot As Integer = cbbSlot.SelectedIndex + 1
        Dim NCh As Integer = Integer.Parse(Me.cbbChannel.Items(cbbChannel.SelectedIndex).ToString)
        Dim SingleCh As Integer = Integer.Parse(Me.cbbSingleCh.Items(cbbSingleCh.SelectedIndex).ToString)
        ' Text that is not a number makes Single.Parse throw here, before the handle is opened.
        Dim AoOut As Single = Single.Parse(textBox1.Text)
        Dim hd As IntPtr = XPacNET.XPac.uart_Open("")
        XPacNET.XPac.pac_WriteAO(hd, Slot, SingleCh, NCh, AoOut)
        XPacNET.XPac.uart_Close(hd)
    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Dim Slot As Integer = cbbSlot.SelectedIndex + 1
        Dim NCh As Integer = Integer.Parse(Me.cbbChannel.Items(cbbChannel.SelectedIndex).ToString)
        Dim SingleCh As Integer = Integer.Parse(Me.cbbSingleCh.Items(cbbSingleCh.SelectedIndex).ToString)
        Dim AoIn As Single = 0
        Dim hd As IntPtr = XPacNET.XPac.uart_Open("")
        XPacNET.XPac.pac_ReadAO(hd, Slot, SingleCh, NCh, AoIn)
        textBox2.Text = AoIn.ToString()
        XPacNET.XPac.uart_Close(hd)
    End Sub
    Private Sub addItems2cbbSingleCh(ByVal total_ch As Integer)
        ' Clearing first drops indices from a larger count, so switching from 8 to 4 leaves only 0
        ' to 3.
        cbbSingleCh.Items.Clear()     'clear previous items added
        For i As Integer = 0 To total_ch - 1
            cbbSingleCh.Items.Add(i)
        Next
    End Sub


    Private Sub cbbChannel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbChannel.SelectedIndexChanged
        Dim total_ch As Integer = Integer.Parse(Me.cbbChannel.Items(Me.cbbChannel.SelectedIndex).ToString)
        addItems2cbbSingleCh(total_ch)
        ' Selecting index 0 gives the button handlers a valid SelectedIndex, as long as the count
        ' is at least 1.
        cbbSingleCh.SelectedIndex = 0
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbbSlot.SelectedIndex = 0
        ' Changing the index from -1 to 0 also raises cbbChannel_SelectedIndexChanged, so the list
        ' is built there as well.
        cbbChannel.SelectedIndex = 0
        Dim total_ch As Integer = Integer.Parse(Me.cbbChannel.Items(Me.cbbChannel.SelectedIndex).ToString)
        addItems2cbbSingleCh(total_ch)
        cbbSingleCh.SelectedIndex = 0
    End Sub
End Class
