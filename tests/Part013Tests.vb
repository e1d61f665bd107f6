Imports NUnit.Framework

<TestFixture>
Public Class Part013Tests
    Inherits FormHarness(Of pac_i8093Demo.Form1)

    ''' <summary>
    ''' Selects a combo entry by index and then pumps the message queue. Any work the selection
    ''' change left queued has then run before the test reads controls or the rack.
    ''' </summary>
    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
        Application.DoEvents()
    End Sub

    Private Function Checked(ByVal name As String) As Boolean
        Return Find(Of CheckBox)(name).Checked
    End Function

    <Test>
    Public Sub PickingASlotShowsTheVersionsAndXorBits()
        ' Seeds the firmware and one XOR bit at slot 5. Picking the slot then shows &H210 as the
        ' four-digit text "0210" and checks only the XOR1 box, so the boxes mirror the stored
        ' bits.
        Rack.Write(5, "FIRMWARE", &H210)
        Rack.Write(5, "XOR1", 1)
        Pick("cboSlotIndex", 5)
        Assert.That({Text("txtLibVer"), Text("txtLibDate"), Text("txtFirmware")}, [Is].EqualTo({"0100", "2026/12/15", "0210"}))
        Assert.That({Checked("ckXOR0"), Checked("ckXOR1"), Checked("ckXOR2")}, [Is].EqualTo({False, True, False}))
    End Sub

    <Test>
    Public Sub ASlotWithoutThe8093ShowsItInTheTitleAndKeepsNoXorBit()
        ' With another card code stored at slot 5, the title names the slot. A click on an XOR box
        ' is then undone, because the box follows what is read back.
        Rack.Write(5, "CARD", 8084)
        Pick("cboSlotIndex", 5)
        Assert.That(Form.Text, [Is].EqualTo("Can not find 8093W at slot 5"))
        ClickBox("ckXOR0")
        Assert.That(Checked("ckXOR0"), [Is].False)
    End Sub

    <Test>
    Public Sub PickingAModeSetsAndResetsEveryChannel()
        Rack.Write(0, "ENC0", 10)
        Rack.Write(0, "ENC2", 30)
        Pick("cboSlotIndex", 0)
        ' Mode index 3 is written to channels 0 and 2 alike. The same pick zeroes the encoders
        ' seeded with 10 and 30.
        Pick("cboMode", 3)
        Assert.That({Rack.Read(0, "MODE0"), Rack.Read(0, "MODE2"), Rack.Read(0, "ENC0"), Rack.Read(0, "ENC2")}, [Is].EqualTo({3, 3, 0, 0}))
    End Sub

    <Test>
    Public Sub APresetLoadsTheEncoder()
        Pick("cboSlotIndex", 0)
        SetText("txtPreset1", "1234")
        ' The preset in box 1 lands on channel 1, so a later read shows 1234 in the CH01 box.
        Click("cmdPreset1")
        Click("btnRead")
        Assert.That(Text("txtCH01"), [Is].EqualTo("1234"))
    End Sub

    <Test>
    Public Sub AnEnabledLatchHoldsTheIndexUntilSetAgain()
        Pick("cboSlotIndex", 0)
        ' With the latch on, an index pulse of 1 followed by 0 leaves Z0 at 0 but L0 at 1. Turning
        ' the latch off clears both En0 and L0 on the next read.
        ClickBox("ckLatch0")
        Rack.Write(0, "INDEX0", 1)
        Click("btnRead")
        Rack.Write(0, "INDEX0", 0)
        Click("btnRead")
        Assert.That({Text("txtEn0"), Text("txtZ0"), Text("txtL0")}, [Is].EqualTo({"1", "0", "1"}))
        ClickBox("ckLatch0")
        Click("btnRead")
        Assert.That({Text("txtEn0"), Text("txtL0")}, [Is].EqualTo({"0", "0"}))
    End Sub

    <Test>
    Public Sub XorIsSetAndShownAsReadBack()
        Pick("cboSlotIndex", 0)
        ClickBox("ckXOR2")
        Assert.That({Rack.Read(0, "XOR2"), Checked("ckXOR2")}, [Is].EqualTo({1, True}))
        ClickBox("ckXOR2")
        Assert.That({Rack.Read(0, "XOR2"), Checked("ckXOR2")}, [Is].EqualTo({0, False}))
    End Sub

    <Test>
    Public Sub ResetZeroesTheEncoders()
        Rack.Write(0, "ENC0", 7)
        Rack.Write(0, "ENC2", -9)
        Pick("cboSlotIndex", 0)
        Click("btnReset")
        Assert.That({Rack.Read(0, "ENC0"), Rack.Read(0, "ENC2")}, [Is].EqualTo({0, 0}))
    End Sub

    <Test>
    Public Sub ReadShowsPositionIndexAndFrequency()
        ' ENC0 -25 shows in CH00, INDEX1 in Z1 and FREQ2 12.5 in Freq2, so each reading goes to
        ' the box with its channel number.
        Rack.Write(0, "ENC0", -25)
        Rack.Write(0, "INDEX1", 1)
        Rack.Write(0, "FREQ2", 12.5)
        Pick("cboSlotIndex", 0)
        Click("btnRead")
        Assert.That({Text("txtCH00"), Text("txtZ1"), Text("txtFreq2")}, [Is].EqualTo({"-25", "1", "12.5"}))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AnEmptyPresetIsReportedAndNotSent()
        Rack.Write(0, "ENC0", 7)
        Pick("cboSlotIndex", 0)
        ' An empty preset box brings up a message and leaves the seeded 7 in ENC0 untouched.
        SetText("txtPreset0", "")
        Assert.That(ClickForMessage("cmdPreset0"), [Is].Not.Null)
        Assert.That(Rack.Read(0, "ENC0"), [Is].EqualTo(7))
    End Sub
End Class
