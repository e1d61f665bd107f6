Imports NUnit.Framework

<TestFixture>
Public Class Part026Tests
    Inherits FormHarness(Of _7K87K_do_poweron_safe.Form1)

    ' The module at address 3; Open enables the panel of module buttons.
    Private Const Slot As Integer = 1003

    Private Sub Open(ByVal channels As String)
        Find(Of ComboBox)("cmbCOMPort").Text = "COM3"
        Click("btnOpen")
        SetText("txtAddress", "3")
        SetText("txtChannels", channels)
    End Sub

    <Test>
    Public Sub OpenEnablesTheModulePanelAndCloseDisablesIt()
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Open("8")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].True)
        Click("btnClose")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub WriteReadAndClearDO()
        Open("8")
        SetText("txtValue", "a5")
        Click("btnWrite")
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(&HA5))
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): a5"))
        Click("btnClear")
        Click("btnRead_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): 0"))
        SetText("txtValue", "5a")
        Click("btnWrite_MF")
        Click("btnRead_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): 5a"))
        Click("btnClear_MF")
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): 0"))
    End Sub

    <Test>
    Public Sub ABadPortOrValueShowsTheError()
        Find(Of ComboBox)("cmbCOMPort").Text = ""
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("OpenFailed" & vbLf & "Error Code: 0x5"))
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Open("8")
        SetText("txtValue", "1ff")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub

    <Test>
    Public Sub ConfigureAndReadTheWatchdog()
        Open("16")
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
    End Sub

    <Test>
    Public Sub RefreshKeepsTheOutputsAndAfterATripResetArmsTheWatchdogAgain()
        Open("8")
        SetText("txtValue", "0f")
        Click("btnWriteSafe")
        SetText("txtValue", "ff")
        Click("btnWrite")
        SetText("txtbWTDTimeout", "5")
        Click("btnCfgWDT")
        Threading.Thread.Sleep(300)
        Click("btnRefreshWDT")
        Threading.Thread.Sleep(300)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): ff"))
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): f"))
        Click("btnRestWDT")
        Click("btnWrite")
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): f"))
    End Sub

    <Test>
    Public Sub WriteAndReadThePowerOnValue()
        Open("16")
        SetText("txtValue", "c3")
        Click("btnWritePower")
        Click("btnReadPower_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueDO(HEX): c3"))
        SetText("txtValue", "1234")
        Click("btnWritePower_MF")
        Click("btnReadPower")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueDO(HEX): 1234"))
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub WriteAndReadTheSafeValue()
        Open("16")
        SetText("txtValue", "c3")
        Click("btnWriteSafe")
        Click("btnReadSafe_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueDO(HEX): c3"))
        SetText("txtValue", "1234")
        Click("btnWriteSafe_MF")
        Click("btnReadSafe")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueDO(HEX): 1234"))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsSent()
        Open("8")
        SetText("txtValue", "")
        Assert.That(ClickForMessage("btnWrite"), [Is].Not.Null.And.Not.Contains("Error Code"))
        SetText("txtValue", "1")
        SetText("txtbWTDTimeout", "x")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].Not.Null.And.Not.Contains("Error Code"))
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(0))
    End Sub
End Class
