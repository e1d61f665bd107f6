Imports NUnit.Framework

<TestFixture>
Public Class Part016Tests
    Inherits FormHarness(Of _8K_dio.Form1)

    <SetUp>
    Public Sub PickSlot()
        ' Every test here works on the module typed in as slot 2.
        Find(Of ComboBox)("cmbSlot").Text = "2"
    End Sub

    <Test>
    Public Sub WriteDOSetsTheOutputsFromHex()
        SetText("txtDOValue", "A5")
        ' A Nothing result means no message box came up for the write.
        Assert.That(ClickForMessage("btnWrite"), [Is].Null)
        Assert.That(Rack.Read(2, "DO"), [Is].EqualTo(&HA5))
    End Sub

    <Test>
    Public Sub ClearSetsTheOutputsToZero()
        Rack.Write(2, "DO", &HFF)
        Click("btnClear")
        Assert.That(Rack.Read(2, "DO"), [Is].EqualTo(0))
        ' Clear also resets the value box to "0", besides zeroing the outputs.
        Assert.That(Text("txtDOValue"), [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub ReadDIShowsTheInputsInHex()
        Rack.Write(2, "DI", &H3C)
        Click("btnRead")
        Assert.That(Text("txtDIValue"), [Is].EqualTo("3C"))
    End Sub

    <Test>
    Public Sub FailedCallsShowTheirMessages()
        ' Each failing call shows its own fixed text: the value 1FF is refused on write, channel
        ' count 33 on read, and channel count 0 on clear.
        SetText("txtDOValue", "1FF")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("Write Do Error"))
        SetText("txtDIChannel", "33")
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("read data error"))
        SetText("txtDOChannel", "0")
        Assert.That(ClickForMessage("btnClear"), [Is].EqualTo("Clear Do data Error"))
    End Sub
End Class
