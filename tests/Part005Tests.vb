Imports NUnit.Framework

''' <summary>
''' Tests the form that reads two DI modules in one click, slot 1 into txtValue and slot 4 into
''' txtValue2, each in hex. The two reads are independent, so a failure on one still lets the other
''' show.
''' </summary>
<TestFixture>
Public Class Part005Tests
    Inherits FormHarness(Of _8k_87K_di.Form1)

    <SetUp>
    Public Sub PickSlots()
        Find(Of ComboBox)("cmbSlot").Text = "1"
        Find(Of ComboBox)("cmbSlot2").Text = "4"
    End Sub

    <Test>
    Public Sub ReadDIShowsBothModulesInHex()
        Rack.Write(1, "DI", &H1234)
        Rack.Write(4, "DI", &HBEEF)
        Click("btnRead")
        Assert.That(Text("txtValue"), [Is].EqualTo("1234"))
        Assert.That(Text("txtValue2"), [Is].EqualTo("BEEF"))
        ' New values are written before the _MF read to prove it fetches again rather than leaving
        ' the first result.
        Rack.Write(1, "DI", &H4321)
        Rack.Write(4, "DI", &HF00D)
        Click("btnRead_MF")
        Assert.That(Text("txtValue"), [Is].EqualTo("4321"))
        Assert.That(Text("txtValue2"), [Is].EqualTo("F00D"))
    End Sub

    <Test>
    Public Sub AFailedFirstReadStillReadsThe8kModule()
        Rack.Write(4, "DI", &HBEEF)
        ' Channel 33 is refused for the first module only; the second module's read still fills
        ' txtValue2.
        SetText("txtChannel", "33")
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
        Assert.That(Text("txtValue2"), [Is].EqualTo("BEEF"))
    End Sub

    <Test>
    Public Sub AnEmptySlotIsReportedAndThatModuleIsNotRead()
        Rack.Write(1, "DI", &H1234)
        Find(Of ComboBox)("cmbSlot2").Text = ""
        ' An empty second slot is named in a message, yet the first module is still read.
        Assert.That(ClickForMessage("btnRead"), Does.Contain(""""""))
        Assert.That(Text("txtValue"), [Is].EqualTo("1234"))
        Find(Of ComboBox)("cmbSlot").Text = ""
        Assert.That(ClickForMessage("btnRead_MF"), Does.Contain(""""""))
    End Sub
End Class
