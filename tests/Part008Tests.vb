Imports NUnit.Framework

''' <summary>
''' Tests the I-8088W PWM demo form. Picking a slot checks the card and shows library and firmware
''' versions, and a timer keeps the DI and channel status labels current. Buttons set frequency,
''' duty, burst count and trigger state, and start or stop channels singly or in sync. Because the
''' labels follow a timer, their checks go through WaitFor. Pick pumps messages so the slot's change
''' handler has run before the next step.
''' </summary>
<TestFixture>
Public Class Part008Tests
    Inherits FormHarness(Of pac_i8088WDemo.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
        Application.DoEvents()
    End Sub

    <Test>
    Public Sub PickingASlotShowsTheLibraryAndFirmwareVersions()
        Rack.Write(2, "FIRMWARE", &H123)
        Pick("cboSlotIndex", 2)
        ' Firmware 0x123 shows as four hex digits, 0123; the library version and date are fixed
        ' text.
        Assert.That({Text("txtLibVer"), Text("txtLibDate"), Text("txtFirmware")}, [Is].EqualTo({"0100", "2026/12/15", "0123"}))
    End Sub

    <Test>
    Public Sub ASlotWithoutThe8088WShowsNoneAndTheCardIsLeftAlone()
        Rack.Write(4, "CARD", 8084)
        Pick("cboSlotIndex", 4)
        ' Another card at slot 4 gives -1 and none, and the trigger pick falls back to index 0, so
        ' nothing reaches the card.
        Assert.That({Text("txtLibVer"), Text("txtLibDate"), Text("txtFirmware")}, [Is].EqualTo({"-1", "none", "-1"}))
        Pick("cboTrigState0", 1)
        Assert.That(Find(Of ComboBox)("cboTrigState0").SelectedIndex, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TheDIStatusLabelsFollowTheCardsDI()
        Rack.Write(2, "DI", 5)
        Pick("cboSlotIndex", 2)
        ' DI 5 sets bits 0 and 2; the later 2 sets bit 1 only.
        Assert.That(WaitFor(Function() Text("lbDI0") = "ON" AndAlso Text("lbDI2") = "ON"))
        Assert.That(Text("lbDI1"), [Is].EqualTo("OFF"))
        Rack.Write(2, "DI", 2)
        Assert.That(WaitFor(Function() Text("lbDI0") = "OFF" AndAlso Text("lbDI1") = "ON" AndAlso Text("lbDI2") = "OFF"))
    End Sub

    <Test>
    Public Sub SetHzDutyShowsWhatTheCardClockGives()
        Pick("cboSlotIndex", 0)
        SetText("txtHz2", "3000000")
        Click("button3")
        ' The boxes show what the card's clock can give, not the typed 3000000. Applying that
        ' read-back again gives the same pair, so the values are stable.
        Assert.That({Text("txtHz2"), Text("txtDuty2")}, [Is].EqualTo({"3076923.1", "46.2"}))
        Click("button3")
        Assert.That({Text("txtHz2"), Text("txtDuty2")}, [Is].EqualTo({"3076923.1", "46.2"}), "set again from the read-back")
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsSet()
        Pick("cboSlotIndex", 0)
        SetText("txtHz2", "")
        Assert.That(ClickForMessage("button3"), Does.Contain(""""""))
        SetText("txtCnt2", "x")
        ' A non-number in the count box is refused too, and neither the frequency nor the burst
        ' count reaches slot 0.
        Assert.That(ClickForMessage("btnSetCnt_2"), [Is].Not.Null)
        Assert.That({Rack.Read(0, "HZ2"), Rack.Read(0, "BURST2")}, [Is].EqualTo({0, 0}))
    End Sub

    <Test>
    Public Sub AContinuousChannelRunsFromStartToStop()
        Pick("cboSlotIndex", 0)
        Pick("cboMode1", 1)
        Click("btnStart1")
        ' Mode index 1 makes channel 1 run until it is stopped.
        Assert.That(WaitFor(Function() Text("pwm1") = "ON"))
        Click("btnStop1")
        Assert.That(WaitFor(Function() Text("pwm1") = "OFF"))
    End Sub

    <Test>
    Public Sub ABurstEndsWhenItsCountIsSent()
        Pick("cboSlotIndex", 0)
        Click("button1")
        SetText("txtCnt0", "500")
        Click("btnSetCnt_0")
        Click("btnStart0")
        Assert.That(WaitFor(Function() Text("pwm0") = "ON"))
        ' The burst of 500 runs out by itself, so the label turns ON and then back OFF without a
        ' stop click.
        Assert.That(WaitFor(Function() Text("pwm0") = "OFF"))
    End Sub

    <Test>
    Public Sub TheTriggerStateIsSetAndShownAsReadBack()
        Pick("cboSlotIndex", 0)
        Pick("cboTrigState3", 2)
        ' The pick is written to the card, and the list shows the value read back from it.
        Assert.That(Rack.Read(0, "TRIG3"), [Is].EqualTo(2))
        Assert.That(Find(Of ComboBox)("cboTrigState3").SelectedIndex, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub SyncStartAndStopActOnTheSyncChannels()
        Pick("cboSlotIndex", 0)
        Pick("cboMode1", 1)
        Pick("cboMode2", 1)
        ' ClickBox toggles only the sync boxes of channels 1 and 2, so channel 0 stays OFF.
        ClickBox("ckSync1")
        ClickBox("ckSync2")
        Click("btnSyncStart")
        Assert.That(WaitFor(Function() Text("pwm1") = "ON" AndAlso Text("pwm2") = "ON"))
        Assert.That(Text("pwm0"), [Is].EqualTo("OFF"))
        Click("btnSyncStop")
        Assert.That(WaitFor(Function() Text("pwm1") = "OFF" AndAlso Text("pwm2") = "OFF"))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        ' Exit closes the form, so it is no longer visible.
        Assert.That(Form.Visible, [Is].False)
    End Sub
End Class
