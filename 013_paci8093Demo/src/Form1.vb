' A Windows Forms panel that drives a three-channel encoder module through the imported pac8093W
' routines. Choosing a slot in cboSlotIndex stores it in slotIndex and calls Init, and every other
' handler sends its calls to that stored slot, so the slot should be picked first. Until then
' slotIndex keeps its default of 0. Each per-channel handler is shared by three controls and reads
' its channel number, 0 to 2, from the clicked control's Tag.
Imports pac8093WNet.pac8093W

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Dim typeStr(2) As String
    Dim slotStr(7) As String
    ''' <summary>
    ''' Slot that all library calls address; only the slot combo box changes it.
    ''' </summary>
    Dim slotIndex As Integer

    Public Shared Sub Main()
        ' Runs the form's My.Forms default instance as the application's main window.
        System.Windows.Forms.Application.Run(My.Forms.Form1)
    End Sub 'Main

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub 'New

    Private Sub SetPresetValue(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPreset0.Click, _
     cmdPreset1.Click, cmdPreset2.Click
        Dim nCH As Short
        Dim txtPreset As TextBox() = New TextBox(2) {txtPreset0, txtPreset1, txtPreset2}
        ' Tag must parse to 0, 1 or 2, because it indexes the three-element txtPreset array; Tag
        ' "2" picks txtPreset2. This parse sits outside the Try below.
        nCH = Short.Parse(CType(sender, Button).Tag.ToString())
        ' Empty or non-numeric text is reported and no preset is sent.
        Dim preset As Integer
        Try
            preset = Convert.ToInt32(txtPreset(nCH).Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' The parsed preset goes to channel nCH of the currently selected slot.
        SetPreset(slotIndex, nCH, preset)

    End Sub

    Private Sub SetLatchIndex(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckLatch0.Click, ckLatch1.Click, _
    ckLatch2.Click
        Dim nChIndex As Short = Short.Parse(CType(sender, CheckBox).Tag.ToString())
        Dim ckChBox As CheckBox

        ckChBox = CType(sender, CheckBox)
        ' The checked state becomes the flag value: checked sends 1, unchecked sends 0.
        If ckChBox.Checked = True Then
            SetIndexLatchStatus(slotIndex, nChIndex, 1)
        Else
            SetIndexLatchStatus(slotIndex, nChIndex, 0)
        End If

    End Sub

    Private Sub cboSlotIndex_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    cboSlotIndex.SelectedIndexChanged
        slotIndex = cboSlotIndex.SelectedIndex

        ' Only a return of 0 fills in the version fields; any other value leaves them as they were
        ' and reports the slot in the window title.
        Dim ret As Short = Init(slotIndex)
        If (ret = 0) Then
            '// show library version number
            txtLibVer.Text = String.Format("{0:X4}", LibVersion())
            '// show the library release date
            txtLibDate.Text = LibDate()
            '//get firmware version
            txtFirmware.Text = String.Format("{0:X4}", FirmwareVersion(slotIndex))

            ' Brings the XOR checkboxes in line with the newly selected slot.
            GetChannelXOR()
        Else
            Me.Text = "Can not find 8093W at slot " + slotIndex.ToString()
        End If
    End Sub

    Private Sub cboMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMode.SelectedIndexChanged
        Dim mode As Integer = cboMode.SelectedIndex
        Dim nCH As Integer
        nCH = 0
        ' The one selected mode is applied to all three channels, and each channel's encoder is
        ' reset right after its mode is set.
        For nCH = 0 To 2

            SetChannelMode(slotIndex, nCH, mode)
            ResetEncoder(slotIndex, nCH)
        Next

    End Sub

    Private Sub SetXorState(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckXOR2.Click, ckXOR1.Click, ckXOR0.Click
        Dim nChIndex As Short = Short.Parse(CType(sender, CheckBox).Tag.ToString())
        Dim ckChBox As CheckBox

        ckChBox = CType(sender, CheckBox)
        If ckChBox.Checked = True Then
            SetXor(slotIndex, nChIndex, 1)
        Else
            SetXor(slotIndex, nChIndex, 0)

        End If
        ' Reads the XOR settings back so all three boxes show what the module reports, not just
        ' the click.
        GetChannelXOR()

    End Sub

    Private Sub GetChannelXOR()
        Dim nCH As Integer
        Dim nXOR As Integer
        Dim ckXor As CheckBox() = New CheckBox(2) {ckXOR0, ckXOR1, ckXOR2}
        nXOR = 0
        nCH = 0
        For nCH = 0 To 2
            ReadXor(slotIndex, nCH, nXOR)
            ' Zero clears the box and any nonzero value checks it.
            If nXOR = 0 Then
                ckXor(nCH).Checked = False
            Else
                ckXor(nCH).Checked = True
            End If
        Next
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Windows.Forms.Application.Exit()
    End Sub

    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim nCH As Integer
        ' Resets the encoder on every channel of the current slot.
        For nCH = 0 To 2
            ResetEncoder(slotIndex, nCH)
        Next
    End Sub

    Private Sub btnRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim nZ As Integer
        nZ = 0
        Dim latch_en As Integer
        latch_en = 0
        Dim latched_index As Integer
        latched_index = 0
        Dim encoder As Integer

        Dim nCH As Integer
        Dim txtCH As TextBox() = New TextBox(2) {txtCH00, txtCH01, txtCH02}

        Dim txtEn As TextBox() = New TextBox(2) {txtEn0, txtEn1, txtEn2}
        Dim txtL As TextBox() = New TextBox(2) {txtL0, txtL1, txtL2}
        Dim txtZ As TextBox() = New TextBox(2) {txtZ0, txtZ1, txtZ2}
        Dim txtFreq As TextBox() = New TextBox(2) {txtFreq0, txtFreq1, txtFreq2}
        encoder = 0
        Dim fFreq As Single
        fFreq = 0.0
        ' For each channel, four reads fill one row of text boxes: the count, the index, the latch
        ' enable with the latched index, and the frequency, which uses Single's default string
        ' format.
        For nCH = 0 To 2
            '//read encoder
            ReadEncoder(slotIndex, nCH, encoder)
            txtCH(nCH).Text = encoder.ToString()
            '//read index
            ReadIndex(slotIndex, nCH, nZ)
            txtZ(nCH).Text = nZ.ToString()
            '//get latch status
            GetIndexLatchStatus(slotIndex, nCH, latch_en, latched_index)
            txtEn(nCH).Text = latch_en.ToString()
            txtL(nCH).Text = latched_index.ToString()
            '//get frequency
            ReadFreq(slotIndex, nCH, fFreq)
            txtFreq(nCH).Text = fFreq.ToString()
        Next

    End Sub


End Class
