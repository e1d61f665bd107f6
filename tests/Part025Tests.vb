Imports NUnit.Framework

<TestFixture>
Public Class Part025Tests
    Inherits FormHarness(Of _87K_PWM.Form1)

    <Test>
    Public Sub ApplyUsesThePickedSlotAndReadsBack()
        ' List index 2 is the module the rack keeps under slot 3. The other tests use the form's
        ' starting slot, which the rack keeps under 7.
        Find(Of ComboBox)("cboSlot").SelectedIndex = 2
        SetText("txtHz2", "2500")
        SetText("txtDuty2", "7.5")
        SetText("txtCnt2", "300")
        Find(Of ComboBox)("cboMode2").SelectedIndex = 1
        Click("btnPWM2")
        Assert.That(Rack.Read(3, "PWM_FREQ2"), [Is].EqualTo(2500))
        Assert.That(Rack.Read(3, "PWM_COUNT2"), [Is].EqualTo(300))
        Assert.That(Rack.Read(3, "PWM_MODE2"), [Is].EqualTo(1))
        ' The duty is read back and shown with a leading zero, so 7.5 turns into "07.5".
        Assert.That(Text("txtDuty2"), [Is].EqualTo("07.5"))
    End Sub

    <Test>
    Public Sub AFrequencyOutOfRangeShowsTheError()
        ' A frequency of 0 is refused with code 4, and no duty is sent.
        SetText("txtHz0", "0")
        Assert.That(ClickForMessage("btnPWM0"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        Assert.That(Rack.Read(7, "PWM_DUTY0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub CheckBoxesSendTheStartMaskOnceTheFormIsActive()
        ' What a click into the window does on a desktop (Xvfb has no window manager to do it).
        Raise(Form, "OnActivated", EventArgs.Empty)
        ' Reading first loads the running mask, 0 here, that the boxes then add their bits to.
        ' Checking boxes 1 and 2 gives 6, and unchecking box 2 leaves 2.
        Click("btnRead")
        ' A click on a box sets its CheckState.
        Find(Of CheckBox)("ckEnPWM1").CheckState = CheckState.Checked
        Find(Of CheckBox)("ckEnPWM2").CheckState = CheckState.Checked
        Assert.That(Rack.Read(7, "PWM_START"), [Is].EqualTo(6))
        Find(Of CheckBox)("ckEnPWM2").CheckState = CheckState.Unchecked
        Assert.That(Rack.Read(7, "PWM_START"), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub ReadShowsTheRunningChannelsAndTheInputs()
        ' Mask 5 sets bits 0 and 2, so channels 0 and 2 show ON and box 2 gets checked. DI &H82
        ' sets bits 1 and 7, and reading changes no start bit.
        Rack.Write(7, "PWM_START", 5)
        Rack.Write(7, "DI", &H82)
        Click("btnRead")
        Assert.That({Text("pwm0"), Text("pwm1"), Text("pwm2")}, [Is].EqualTo({"ON", "OFF", "ON"}))
        Assert.That(Find(Of CheckBox)("ckEnPWM2").Checked, [Is].True)
        Assert.That({Text("lbDI0"), Text("lbDI1"), Text("lbDI7")}, [Is].EqualTo({"OFF", "ON", "ON"}))
        Assert.That(Rack.Read(7, "PWM_START"), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub SaveKeepsTheSettings()
        ' Applied without edits, channel 4 uses the form's starting values, which Save keeps as
        ' 1000 and 50.
        Click("btnPWM4")
        Click("btnSavePWM")
        Assert.That(Rack.Read(7, "SAVED_PWM_FREQ4"), [Is].EqualTo(1000))
        Assert.That(Rack.Read(7, "SAVED_PWM_DUTY4"), [Is].EqualTo(50))
    End Sub

    <Test>
    Public Sub ACheckBoxAfterReadKeepsTheChannelsReadAsRunning()
        Rack.Write(7, "PWM_START", 5)
        ' Mask 5 from the read plus box 1, worth 2, gives 7.
        Raise(Form, "OnActivated", EventArgs.Empty)
        Click("btnRead")
        Find(Of CheckBox)("ckEnPWM1").CheckState = CheckState.Checked
        Assert.That(Rack.Read(7, "PWM_START"), [Is].EqualTo(7))
    End Sub

    <Test>
    Public Sub AnEmptyFrequencyIsReportedAndNothingIsSent()
        ' An empty frequency brings up a message, and no duty reaches the module.
        SetText("txtHz3", "")
        Assert.That(ClickForMessage("btnPWM3"), [Is].Not.Null)
        Assert.That(Rack.Read(7, "PWM_DUTY3"), [Is].EqualTo(0))
    End Sub
End Class
