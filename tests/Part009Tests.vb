Imports NUnit.Framework

<TestFixture>
Public Class Part009Tests
    Inherits FormHarness(Of _7K87K_ao_poweron_safe.Form1)

    ' The module at the default address 00.
    Private Const Slot As Integer = 1000

    Private Sub Open()
        Find(Of ComboBox)("cmbCOMPort").Text = "COM3"
        Click("btnOpen")
    End Sub

    <Test>
    Public Sub OpenEnablesTheModulePanelAndCloseDisablesIt()
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Open()
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].True)
        Click("btnClose")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub WriteReadAndClearAO()
        Open()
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
        Open()
        SetText("txtValue", "12")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        SetText("txtValue", "1")
        SetText("txtCurrentCH", "4")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub

    <Test>
    Public Sub ConfigureAndReadTheWatchdog()
        Open()
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
    End Sub

    <Test>
    Public Sub RefreshKeepsTheOutputsAndAfterATripResetArmsTheWatchdogAgain()
        Open()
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
        Open()
        SetText("txtValue", "4.5")
        Click("btnWritePower")
        Click("btnReadPower")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueAO: 4.5"))
        Assert.That(Rack.Read(Slot, "AO0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub WriteAndReadTheSafeValue()
        Open()
        SetText("txtValue", "-2.25")
        Click("btnWriteSafe")
        Click("btnReadSafe")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueAO: -2.25"))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsSent()
        Open()
        SetText("txtValue", "")
        Assert.That(ClickForMessage("btnWrite"), [Is].Not.Null.And.Not.Contains("Error Code"))
        SetText("txtValue", "1")
        SetText("txtbWTDTimeout", "x")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].Not.Null.And.Not.Contains("Error Code"))
        Assert.That(Rack.Read(Slot, "AO0"), [Is].EqualTo(0))
    End Sub
End Class
