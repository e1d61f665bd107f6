Imports NUnit.Framework

<TestFixture>
Public Class Part024Tests
    Inherits FormHarness(Of _8K_87K_do.Form1)

    <SetUp>
    Public Sub PickSlots()
        ' Slot 0 gets BEEF and slot 6 gets 1234, both four hex digits wide.
        Find(Of ComboBox)("cmbSlot").Text = "0"
        Find(Of ComboBox)("cmbSlot2").Text = "6"
        SetText("txtValue", "BEEF")
        SetText("txtValue2", "1234")
    End Sub

    <Test>
    Public Sub WriteDOSetsBothModules()
        Click("btnWrite")
        Assert.That(Rack.Read(0, "DO"), [Is].EqualTo(&HBEEF))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(&H1234))
        SetText("txtValue", "F00D")
        SetText("txtValue2", "4321")
        Click("btnWrite_MF")
        Assert.That(Rack.Read(0, "DO"), [Is].EqualTo(&HF00D))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(&H4321))
    End Sub

    <Test>
    Public Sub ClearSetsBothModulesToZero()
        Click("btnWrite")
        Click("btnClear")
        Assert.That(Rack.Read(0, "DO"), [Is].EqualTo(0))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(0))
        Click("btnWrite")
        Click("btnClear_MF")
        Assert.That(Rack.Read(0, "DO"), [Is].EqualTo(0))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub AValueBeyondTheChannelsShowsTheError()
        ' Eight channels hold at most FF, so BEEF is refused as out of range. Slot 6 still gets
        ' 1234.
        SetText("txtChannel", "8")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(&H1234))
    End Sub

    <Test>
    Public Sub AnEmptySlotIsReportedAndNothingIsWritten()
        ' An empty first slot stops the write before either module is touched, so slot 6 keeps 0.
        Find(Of ComboBox)("cmbSlot").Text = ""
        Assert.That(ClickForMessage("btnWrite"), Does.Contain(""""""))
        Assert.That(Rack.Read(6, "DO"), [Is].EqualTo(0))
        Find(Of ComboBox)("cmbSlot").Text = "0"
        ' A non-hex second value stops btnWrite_MF only after slot 0 got BEEF, so slot 6 stays 0.
        SetText("txtValue2", "xyz")
        Assert.That(ClickForMessage("btnWrite_MF"), [Is].Not.Null)
        Assert.That({Rack.Read(0, "DO"), Rack.Read(6, "DO")}, [Is].EqualTo({&HBEEF, 0}))
    End Sub
End Class
