Imports NUnit.Framework

''' <summary>
''' Tests the I-8172W AO form, which writes an output value to the channel of the picked slot, port
''' and group, keeping it inside that channel's picked range. Rack keys spell out port and group,
''' with group index 0 as G8.
''' </summary>
<TestFixture>
Public Class Part007Tests
    Inherits FormHarness(Of pac_i8172W_AO.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
    End Sub

    <Test>
    Public Sub WriteAOWritesTheChannelOfThePickedSlotPortAndGroupInItsRange()
        Pick("cboSlot", 2)
        Pick("cboPort", 1)
        Pick("cboGroup", 3)
        SetText("txtAO2", "-7.5")
        Click("btnAO2")
        ' Group index 3 becomes G11 (8 + 3), and the starting range accepts -7.5.
        Assert.That(Rack.Read(2, "P1.G11.AO2"), [Is].EqualTo(-7.5))
        Pick("cboType2", 4)    ' 0 V ~ +5 V
        SetText("txtAO2", "7.5")
        Click("btnAO2")
        ' 7.5 is outside 0 ~ +5 V, so nothing is written and -7.5 stays.
        Assert.That(Rack.Read(2, "P1.G11.AO2"), [Is].EqualTo(-7.5))
        SetText("txtAO2", "4.5")
        Click("btnAO2")
        Assert.That(Rack.Read(2, "P1.G11.AO2"), [Is].EqualTo(4.5))
    End Sub

    <Test>
    Public Sub ASlotWithoutTheCardShowsTheFailureAndKeepsThePreviousSlot()
        ' Slot 5 holds another card, so picking it is refused and slot 1 stays current; the next
        ' write lands there with the box's starting value of 5.
        Rack.Write(5, "CARD", 8024)
        Pick("cboSlot", 1)
        Assert.That(ForMessage(Sub() Pick("cboSlot", 5)), [Is].EqualTo("I-8172W is not at slot 5"))
        Click("btnAO0")
        Assert.That(Rack.Read(1, "P0.G8.AO0"), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub AnEmptyValueIsReportedAndNothingIsWritten()
        Pick("cboSlot", 2)
        SetText("txtAO1", "")
        Assert.That(ClickForMessage("btnAO1"), [Is].Not.Null)
        Assert.That(Rack.Read(2, "P0.G8.AO1"), [Is].EqualTo(0))
    End Sub
End Class
