Imports NUnit.Framework

''' <summary>
''' Tests the 7K/87K PWM form. btnOpen opens the port from the boxes' defaults, and each btnPWMn
''' applies channel n's frequency, duty, count and mode. Check boxes build a start mask of running
''' channels, and btnRead shows the running channels and the digital inputs. The check boxes send
''' the mask only after the form has been activated, so tests that use them raise OnActivated first.
''' </summary>
<TestFixture>
Public Class Part006Tests
    Inherits FormHarness(Of _7K87K_PWM.Form1)

    ' The module at address 1 on the default port COM5, 9600 baud.
    Private Const Slot As Integer = 1001

    <Test>
    Public Sub OpenApplyAndCloseThePort()
        Click("btnOpen")
        SetText("txtHz2", "2500")
        SetText("txtDuty2", "7.5")
        SetText("txtCnt2", "300")
        Find(Of ComboBox)("cboMode2").SelectedIndex = 1
        Click("btnPWM2")
        ' Channel 2's settings land in the rack, with mode index 1 stored as 1.
        Assert.That(Rack.Read(Slot, "PWM_FREQ2"), [Is].EqualTo(2500))
        Assert.That(Rack.Read(Slot, "PWM_COUNT2"), [Is].EqualTo(300))
        Assert.That(Rack.Read(Slot, "PWM_MODE2"), [Is].EqualTo(1))
        ' The duty comes back padded to "07.5", so the box holds the form's formatted value after
        ' applying.
        Assert.That(Text("txtDuty2"), [Is].EqualTo("07.5"))
        Click("btnClose")
        ' After Close, applying fails with InvalidHandle, code 0x1.
        Assert.That(ClickForMessage("btnPWM2"), [Is].EqualTo("InvalidHandle" & vbLf & "Error Code: 0x1"))
    End Sub

    <Test>
    Public Sub ABadPortOrFrequencyShowsTheError()
        SetText("txtBaudrate", "fast")
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("OpenFailed" & vbLf & "Error Code: 0x5"))
        SetText("txtBaudrate", "9600")
        Click("btnOpen")
        SetText("txtHz0", "600000")
        ' 600000 Hz is out of range, so OutOfRange is shown and channel 0's duty is never written.
        Assert.That(ClickForMessage("btnPWM0"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        Assert.That(Rack.Read(Slot, "PWM_DUTY0"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub CheckBoxesSendTheStartMaskOnceTheFormIsActive()
        Click("btnOpen")
        ' What a click into the window does on a desktop (Xvfb has no window manager to do it).
        Raise(Form, "OnActivated", EventArgs.Empty)
        Click("btnRead")
        ' A click on a box sets its CheckState.
        Find(Of CheckBox)("ckEnPWM0").CheckState = CheckState.Checked
        Find(Of CheckBox)("ckEnPWM3").CheckState = CheckState.Checked
        ' Boxes 0 and 3 give the mask 1 + 8 = 9, and clearing box 0 leaves 8.
        Assert.That(Rack.Read(Slot, "PWM_START"), [Is].EqualTo(9))
        Find(Of CheckBox)("ckEnPWM0").CheckState = CheckState.Unchecked
        Assert.That(Rack.Read(Slot, "PWM_START"), [Is].EqualTo(8))
    End Sub

    <Test>
    Public Sub ReadShowsTheRunningChannelsAndTheInputs()
        ' 5 is binary 101, so channels 0 and 2 run; DI 0x82 sets bits 1 and 7, leaving bit 0 off.
        Rack.Write(Slot, "PWM_START", 5)
        Rack.Write(Slot, "DI", &H82)
        Click("btnOpen")
        Click("btnRead")
        Assert.That({Text("pwm0"), Text("pwm1"), Text("pwm2")}, [Is].EqualTo({"ON", "OFF", "ON"}))
        Assert.That(Find(Of CheckBox)("ckEnPWM2").Checked, [Is].True)
        Assert.That({Text("lbDI0"), Text("lbDI1"), Text("lbDI7")}, [Is].EqualTo({"OFF", "ON", "ON"}))
        ' Reading only shows the state: the start mask stays 5.
        Assert.That(Rack.Read(Slot, "PWM_START"), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub SaveKeepsTheSettings()
        Click("btnOpen")
        Click("btnPWM4")
        Click("btnSavePWM")
        ' Channel 4 is applied with the boxes' starting values before saving, so the saved
        ' frequency and duty are 1000 and 50.
        Assert.That(Rack.Read(Slot, "SAVED_PWM_FREQ4"), [Is].EqualTo(1000))
        Assert.That(Rack.Read(Slot, "SAVED_PWM_DUTY4"), [Is].EqualTo(50))
    End Sub

    <Test>
    Public Sub ACheckBoxAfterReadKeepsTheChannelsReadAsRunning()
        Rack.Write(Slot, "PWM_START", 5)
        Click("btnOpen")
        Raise(Form, "OnActivated", EventArgs.Empty)
        Click("btnRead")
        Find(Of CheckBox)("ckEnPWM1").CheckState = CheckState.Checked
        ' The read checked boxes 0 and 2, so checking box 1 sends 5 + 2 = 7 and both channels keep
        ' running.
        Assert.That(Rack.Read(Slot, "PWM_START"), [Is].EqualTo(7))
    End Sub

    <Test>
    Public Sub AnEmptyAddressOrValueIsReportedAndNothingIsSent()
        Click("btnOpen")
        SetText("txtHz1", "")
        Assert.That(ClickForMessage("btnPWM1"), [Is].Not.Null)
        SetText("txtAddress", "")
        Assert.That(ClickForMessage("btnRead"), [Is].Not.Null)
        Assert.That(ClickForMessage("btnSavePWM"), [Is].Not.Null)
        ' Each refused click leaves channel 1's frequency unwritten at 0.
        Assert.That(Rack.Read(Slot, "PWM_FREQ1"), [Is].EqualTo(0))
    End Sub
End Class
