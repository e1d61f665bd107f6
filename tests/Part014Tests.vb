Imports NUnit.Framework

<TestFixture>
Public Class Part014Tests
    Inherits FormHarness(Of _87K_di.Form1)

    <Test>
    Public Sub ReadDIShowsTheSlotInputsInHex()
        Rack.Write(3, "DI", &H1A5)
        ' The slot is typed into the combo text rather than picked by index.
        Find(Of ComboBox)("cmbSlot").Text = "3"
        Click("btnReadDI")
        Assert.That(Text("txtValue"), [Is].EqualTo("1A5"))
        ' Clearing the box first proves the second button wrote "1A5" itself; all three hex digits
        ' are kept.
        SetText("txtValue", "")
        Click("btnReadDI_MF")
        Assert.That(Text("txtValue"), [Is].EqualTo("1A5"))
    End Sub

    <Test>
    Public Sub ReadDIWithABadChannelCountShowsTheError()
        Find(Of ComboBox)("cmbSlot").Text = "3"
        SetText("txtChannel", "33")
        Assert.That(ClickForMessage("btnReadDI"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub

    <Test>
    Public Sub ReadingBeforePickingASlotIsReported()
        ' With no slot chosen, each button shows a message holding a pair of quote marks and
        ' leaves the value box empty.
        Assert.That(ClickForMessage("btnReadDI"), Does.Contain(""""""))
        Assert.That(ClickForMessage("btnReadDI_MF"), Does.Contain(""""""))
        Assert.That(Text("txtValue"), [Is].Empty)
    End Sub
End Class
