Imports NUnit.Framework

''' <summary>
''' Tests the I-8172W AI form, which reads the analog inputs of the picked slot, port and group and
''' scales 12- or 16-bit counts to each channel's range. Reads run as a group scan, channel by
''' channel, or all at once, and the group status is shown as Online or Offline.
''' </summary>
<TestFixture>
Public Class Part011Tests
    Inherits FormHarness(Of pac_i8172W_ReadAI.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
    End Sub

    ' Slot 4, port 1, group 9; counts of 12 bits over the ranges picked.
    Private Sub PickModule()
        Pick("cboSlot", 4)
        Pick("cboPort", 1)
        Pick("cboGroup", 1)
        ' 4095 is the top 12-bit count and 0 the bottom, so they map to the ends of the range
        ' picked.
        Rack.Write(4, "P1.G9.AI0", 4095)
        Rack.Write(4, "P1.G9.AI1", 4095)
        Rack.Write(4, "P1.G9.AI15", 0)
        Pick("cboType1", 7)    ' 0 ~ 20 mA
    End Sub

    <Test>
    Public Sub ReadAIScansTheGroupsChannelsAndShowsItsStatus()
        PickModule()
        Rack.Write(4, "P1.G9.AI7", 0)
        Click("btnAI")
        ' Without ONLINE set, the group shows Offline.
        Assert.That(Text("lbGroupStatus"), [Is].EqualTo("Offline"))
        Rack.Write(4, "P1.G9.ONLINE", 1)
        Click("btnAI")
        Assert.That(Text("lbGroupStatus"), [Is].EqualTo("Online"))
        ' 4095 shows as 10 on channel 0 and as 20 on channel 1's 0 ~ 20 mA range, and 0 shows as
        ' -10. txtAI8 stays blank because it lies past the channels this scan fills.
        Assert.That({Text("txtAI0"), Text("txtAI1"), Text("txtAI7"), Text("txtAI8")}, [Is].EqualTo({"10", "20", "-10", ""}))
    End Sub

    <Test>
    Public Sub ReadAIChannelByChannelReadsSixteenChannelsSingleEnded()
        PickModule()
        ' Jumper index 1 gives 16 single-ended channels, so channel 15 is read too.
        Pick("cboJumper", 1)
        Click("btnAICh")
        Assert.That({Text("txtAI0"), Text("txtAI1"), Text("txtAI15")}, [Is].EqualTo({"10", "20", "-10"}))
    End Sub

    <Test>
    Public Sub ReadAllAtOnceAtSixteenBitsReadsChannelZeroOnly()
        PickModule()
        Rack.Write(4, "P1.G9.AI0", 65535)
        Pick("cboBit", 1)
        ' At 16 bits, 65535 is full scale and gives 10, and only channel 0 is filled.
        Click("btnAIAll")
        Assert.That({Text("txtAI0"), Text("txtAI1")}, [Is].EqualTo({"10", ""}))
    End Sub

    <Test>
    Public Sub ASlotWithoutTheCardShowsTheFailureAndKeepsThePreviousSlot()
        Rack.Write(6, "CARD", 8014)
        PickModule()
        ' Slot 6 holds another card, so slot 4 stays picked and the next read still shows 10.
        Assert.That(ForMessage(Sub() Pick("cboSlot", 6)), [Is].EqualTo("I-8172W is not at slot 6"))
        Click("btnAIAll")
        Assert.That(Text("txtAI0"), [Is].EqualTo("10"))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub

    ''' <summary>
    ''' NUnit fails the test if it runs longer than 5000 ms.
    ''' </summary>
    <Test, Timeout(5000)>
    Public Sub ReadAIOnASlotWithoutTheCardLeavesTheBoxes()
        Pick("cboSlot", 3)
        ' The card is replaced after the pick, so the read meets a slot without the I-8172W and
        ' leaves the boxes empty.
        Rack.Write(3, "CARD", 8014)
        Click("btnAI")
        Assert.That(Text("txtAI0"), [Is].Empty)
    End Sub
End Class
