Imports NUnit.Framework

<TestFixture>
Public Class Part022Tests
    Inherits FormHarness(Of pac_i8014W_ReadAI_VB.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
    End Sub

    <Test>
    Public Sub PickingTheSlotShowsVersionFirmwareAndWiring()
        Rack.Write(6, "FIRMWARE_L1", 3)
        Rack.Write(6, "FIRMWARE_L2", 7)
        ' A jumper value of 1 shows as single-ended wiring.
        Rack.Write(6, "JUMPER", 1)
        Pick("cboSlot", 6)
        Assert.That({Text("lbVer"), Text("lbFirm1"), Text("lbFirm2"), Text("lbJumper")}, [Is].EqualTo({"100", "3", "7", "Single Ended"}))
    End Sub

    <Test>
    Public Sub PickingTheRangeShowsItsGainAndOffset()
        Rack.Write(2, "GAIN2", 33000)
        Rack.Write(2, "OFFSET2", -12)
        Pick("cboSlot", 2)
        ' Range index 2 shows the gain and offset stored under that index for the slot.
        Pick("cboType0", 2)
        Assert.That({Text("lbGain"), Text("lbOffset")}, [Is].EqualTo({"33000", "-12"}))
    End Sub

    <Test>
    Public Sub ReadAIShowsEightChannelsWiredDifferentially()
        ' With no jumper value stored, the card is read as differential. Eight channels show with
        ' three decimals, and box 8 stays empty.
        Rack.Write(2, "AI0", 1.5)
        Rack.Write(2, "AI7", -2)
        Pick("cboSlot", 2)
        Pick("cboType0", 2)    ' +/- 2.5 V
        Click("btnAI")
        Assert.That({Text("txtAI0"), Text("txtAI7"), Text("txtAI8")}, [Is].EqualTo({"1.500", "-2.000", ""}))
    End Sub

    <Test>
    Public Sub SingleEndedReadsSixteenChannelsAndAChannelPastItsRangeShowsTheError()
        ' Single-ended wiring fills all sixteen boxes. AI3 at 3 is past the range picked, so its
        ' box shows the error code -3 while the others keep their readings.
        Rack.Write(2, "JUMPER", 1)
        Rack.Write(2, "AI3", 3)
        Rack.Write(2, "AI15", 0.25)
        Pick("cboSlot", 2)
        Pick("cboType0", 2)
        Click("btnAI")
        Assert.That({Text("txtAI3"), Text("txtAI15")}, [Is].EqualTo({"ReadAI Error = -3", "0.250"}))
    End Sub

    <Test>
    Public Sub ASlotWithoutTheCardShowsTheFailure()
        Rack.Write(5, "CARD", 8172)
        ' The failure message comes up during the slot pick itself, so ForMessage wraps the pick
        ' instead of a click.
        Assert.That(ForMessage(Sub() Pick("cboSlot", 5)), [Is].EqualTo("I-8014W is not at slot 5"))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub
End Class
