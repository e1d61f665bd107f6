Imports NUnit.Framework

''' <summary>
''' Tests the 87K DI-counter form, which works on a slot picked before each test (2 here) and has no
''' port to open. Counters are read into textBox1 and the DI value into txtValue in hex.
''' </summary>
<TestFixture>
Public Class Part003Tests
    Inherits FormHarness(Of _87K_di_cnt.Form1)

    <SetUp>
    Public Sub PickSlot()
        ' NUnit runs the base class's SetUp before this one, so the form already exists when the
        ' slot is picked.
        Find(Of ComboBox)("cmbSlot").Text = "2"
    End Sub

    <Test>
    Public Sub ReadDIShowsTheSlotInputsInHex()
        Rack.Write(2, "DI", &H1A5)
        Click("btnReadDI")
        Assert.That(Text("txtValue"), [Is].EqualTo("1A5"))
        SetText("txtValue", "")
        Click("btnReadDI_MF")
        Assert.That(Text("txtValue"), [Is].EqualTo("1A5"))
    End Sub

    <Test>
    Public Sub ReadDICounterShowsTheCountOfTheCounterChannel()
        Rack.Write(2, "CNT1", 4321)
        Rack.Write(2, "CNT3", 12)
        Click("btnReadCnt")
        ' With no channel typed, the count comes from channel 1; channel 3 is read only through
        ' the _MF button.
        Assert.That(Text("textBox1"), [Is].EqualTo("4321"))
        SetText("txtDICNTChannel", "3")
        Click("btnReadCnt_MF")
        Assert.That(Text("textBox1"), [Is].EqualTo("12"))
    End Sub

    <Test>
    Public Sub ClearSetsTheCounterToZeroAndBlanksItsBox()
        Rack.Write(2, "CNT1", 4321)
        Rack.Write(2, "CNT3", 12)
        Click("btnReadCnt")
        Click("btnClearCnt")
        ' Clearing also blanks the count box, which is checked before any new read.
        Assert.That(Text("textBox1"), [Is].EqualTo(""))
        Assert.That(Rack.Read(2, "CNT1"), [Is].EqualTo(0))
        SetText("txtDICNTChannel", "3")
        Click("btnClearCnt_MF")
        Click("btnReadCnt")
        Assert.That(Text("textBox1"), [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub ABadTotalChannelCountShowsTheError()
        SetText("txtChannel", "0")
        ' A total channel count of 0 leaves no valid counter channel, so Clear fails with
        ' InvalidChannel.
        Assert.That(ClickForMessage("btnClearCnt"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub
End Class
