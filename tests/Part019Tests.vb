Imports NUnit.Framework

<TestFixture>
Public Class Part019Tests
    Inherits FormHarness(Of _87k_ao_poweron_safe.Form1)

    ' The form picks slot 4 on load.
    Private Const Slot As Integer = 4

    <Test>
    Public Sub WriteReadAndClearAO()
        SetText("txtCurrentCH", "1")
        SetText("txtValue", "2.5")
        Click("btnWrite")
        Assert.That(Rack.Read(Slot, "AO1"), [Is].EqualTo(2.5))
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 2.5"))
        Click("btnClear")
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 0"))
    End Sub

    <Test>
    Public Sub AValueOrChannelOutOfRangeShowsTheError()
        SetText("txtValue", "-12")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        SetText("txtValue", "1")
        SetText("txtCurrentCH", "4")
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 0"))
    End Sub

    <Test>
    Public Sub ConfigureAndReadTheWatchdog()
        Find(Of ComboBox)("cmbDOSlot").SelectedIndex = 1
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        Assert.That(Rack.Read(2, "WDT_ENABLE"), [Is].EqualTo(1))
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
        SetText("txtbWTDTimeout", "0")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub

    <Test>
    Public Sub RefreshKeepsTheOutputsAndAfterATripResetArmsTheWatchdogAgain()
        SetText("txtValue", "1.5")
        Click("btnWriteSafe")
        SetText("txtValue", "3")
        Click("btnWrite")
        SetText("txtbWTDTimeout", "5")
        Click("btnCfgWDT")
        Threading.Thread.Sleep(300)
        Click("btnRefreshWDT")
        Threading.Thread.Sleep(300)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 3"))
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 1.5"))
        Click("btnRestWDT")
        Click("btnWrite")
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 1.5"))
    End Sub

    <Test>
    Public Sub WriteAndReadThePowerOnValue()
        SetText("txtValue", "4.5")
        Click("btnWritePower")
        Click("btnReadPower")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueAO: 4.5"))
        Assert.That(Rack.Read(Slot, "AO0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub WriteAndReadTheSafeValue()
        SetText("txtValue", "-2.25")
        Click("btnWriteSafe")
        Click("btnReadSafe")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueAO: -2.25"))
    End Sub
End Class
