Imports NUnit.Framework

<TestFixture>
Public Class Part027Tests
    Inherits FormHarness(Of _8K_di.Form1)

    <Test>
    Public Sub ReadDIShowsTheInputsInDecimal()
        ' Unlike the hex reads of the other forms, this one shows &H1234 in decimal as 4660.
        Rack.Write(4, "DI", &H1234)
        Find(Of ComboBox)("cmbSlot").Text = "4"
        Click("btnRead")
        Assert.That(Text("txtValue"), [Is].EqualTo("4660"))
    End Sub

    <Test>
    Public Sub AFailedReadShowsTheError()
        Find(Of ComboBox)("cmbSlot").Text = "4"
        ' Channel count 33 fails with the form's own fixed text instead of an error name and code.
        SetText("txtChannel", "33")
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("Read data error"))
    End Sub

    <Test>
    Public Sub ReadingBeforePickingASlotIsReported()
        Assert.That(ClickForMessage("btnRead"), Does.Contain(""""""))
        Assert.That(Text("txtValue"), [Is].Empty)
    End Sub
End Class
