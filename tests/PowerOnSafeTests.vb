' What the power-on and safe value parts share: the same buttons and boxes acting on one AO or
' DO module at Slot, once Prepare has made its buttons usable.
Imports NUnit.Framework

''' <summary>
''' Each test calls Prepare first. Every Rack access uses Slot, so the concrete fixture decides
''' which module the assertions check.
''' </summary>
Public MustInherit Class AOPowerOnSafeTests(Of TForm As {Form, New})
    Inherits FormHarness(Of TForm)

    Protected MustOverride ReadOnly Property Slot As Integer

    Protected MustOverride Sub Prepare()

    <Test>
    Public Sub WriteReadAndClearAO()
        Prepare()
        SetText("txtCurrentCH", "1")
        SetText("txtValue", "2.5")
        Click("btnWrite")
        Assert.That(Rack.Read(Slot, "AO1"), [Is].EqualTo(2.5))
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 2.5"))
        Click("btnClear")
        Click("btnRead")
        ' Clear brings the channel's read-back to 0.
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 0"))
    End Sub

    <Test>
    Public Sub RefreshKeepsTheOutputsAndAfterATripResetArmsTheWatchdogAgain()
        Prepare()
        SetText("txtValue", "1.5")
        ' The safe value of 1.5 differs from the written output of 3, so a watchdog trip shows as
        ' a change in the read-back.
        Click("btnWriteSafe")
        SetText("txtValue", "3")
        Click("btnWrite")
        SetText("txtbWTDTimeout", "5")
        Click("btnCfgWDT")
        Threading.Thread.Sleep(300)
        ' The refresh at 300 ms restarts the watchdog, and the read 300 ms later still sees 3. The
        ' test passes only if a timeout of 5 lasts longer than 300 ms and expires within 1000 ms.
        Click("btnRefreshWDT")
        Threading.Thread.Sleep(300)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 3"))
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 1.5"))
        Click("btnRestWDT")
        ' This writes 3 again after the reset. Reading 1.5 700 ms later shows that the reset armed
        ' the watchdog again and it tripped a second time.
        Click("btnWrite")
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 1.5"))
    End Sub

    <Test>
    Public Sub WriteAndReadThePowerOnValue()
        Prepare()
        SetText("txtValue", "4.5")
        Click("btnWritePower")
        Click("btnReadPower")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueAO: 4.5"))
        ' Writing the power-on value must leave the live output unchanged, so channel 0 still
        ' reads 0.
        Assert.That(Rack.Read(Slot, "AO0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub WriteAndReadTheSafeValue()
        Prepare()
        SetText("txtValue", "-2.25")
        Click("btnWriteSafe")
        Click("btnReadSafe")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueAO: -2.25"))
    End Sub
End Class

Public MustInherit Class DOPowerOnSafeTests(Of TForm As {Form, New})
    Inherits FormHarness(Of TForm)

    Protected MustOverride ReadOnly Property Slot As Integer

    ' Makes the module's buttons usable with the given channel count.
    Protected MustOverride Sub Prepare(ByVal channels As String)

    <Test>
    Public Sub WriteReadAndClearDO()
        Prepare("8")
        ' Values are hex text, so "a5" writes 165 (&HA5). Read-backs show lowercase hex with no
        ' leading zeros, so 0 reads as "0".
        SetText("txtValue", "a5")
        Click("btnWrite")
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(&HA5))
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): a5"))
        Click("btnClear")
        ' The test mixes the plain and _MF variants, writing with one and reading with the other,
        ' so both must act on the same module state.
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
    Public Sub ConfigureAndReadTheWatchdog()
        ' Sixteen channels leave room for the four-digit value "1234" used in the power-on and
        ' safe tests.
        Prepare("16")
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        ' Clearing the box means the "30" shown after GetWDT must come back from the module.
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
    End Sub

    <Test>
    Public Sub RefreshKeepsTheOutputsAndAfterATripResetArmsTheWatchdogAgain()
        Prepare("8")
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
        ' After the trip the safe value "0f" reads back as "f", with its leading zero dropped.
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): f"))
        Click("btnRestWDT")
        Click("btnWrite")
        Threading.Thread.Sleep(700)
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("ReadDO(HEX): f"))
    End Sub

    <Test>
    Public Sub WriteAndReadThePowerOnValue()
        Prepare("16")
        SetText("txtValue", "c3")
        Click("btnWritePower")
        Click("btnReadPower_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueDO(HEX): c3"))
        SetText("txtValue", "1234")
        Click("btnWritePower_MF")
        Click("btnReadPower")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read PowerOn ValueDO(HEX): 1234"))
        ' Writing power-on values must leave the live outputs at 0.
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub WriteAndReadTheSafeValue()
        Prepare("16")
        SetText("txtValue", "c3")
        Click("btnWriteSafe")
        Click("btnReadSafe_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueDO(HEX): c3"))
        SetText("txtValue", "1234")
        Click("btnWriteSafe_MF")
        Click("btnReadSafe")
        Assert.That(Text("txtRead"), [Is].EqualTo("Read Safe ValueDO(HEX): 1234"))
    End Sub
End Class
