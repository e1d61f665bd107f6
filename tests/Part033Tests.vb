Imports NUnit.Framework

<TestFixture>
Public Class Part033Tests
    Inherits FormHarness(Of pac_i8026W_VBNet.Form1)

    ' The form polls once a second after Start: pump the display until the name's text changes.
    Private Function Polled(ByVal name As String) As String
        ' The loop stops when the text changes or after 2.5 seconds, which covers one poll plus
        ' some slack. The text is returned either way, so callers that expect no change wait the
        ' full 2.5 seconds.
        Dim before As String = Text(name)
        Dim deadline As Date = Now.AddSeconds(2.5)
        Do While Text(name) = before AndAlso Now < deadline
            Application.DoEvents()
            ' Sleeping between message pumps stops the wait from spinning the processor.
            Threading.Thread.Sleep(20)
        Loop
        Return Text(name)
    End Function

    <Test>
    Public Sub PickingASlotShowsTheVersionsOrNoCard()
        ' The firmware value &H105 is expected to show as "0105", four hex digits. The library
        ' version shows as "0100".
        Rack.Write(2, "FIRMWARE", &H105)
        ' Slot 6 reports card 8024, so the form is expected to show -1 and "none" for it.
        Rack.Write(6, "CARD", 8024)
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 2
        Assert.That({Text("txtLibVer"), Text("txtLibDate"), Text("txtFirmware")},
                    [Is].EqualTo({"0100", pac8026WNet.pac8026W.LibDate(), "0105"}))
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 6
        Assert.That({Text("txtLibVer"), Text("txtLibDate"), Text("txtFirmware")}, [Is].EqualTo({"-1", "none", "-1"}))
    End Sub

    <Test>
    Public Sub StartPollsTheAIChannelsAndDIOUntilStop()
        For channel As Integer = 0 To 5
            ' Channel c gets c - 2.5, so channel 0 reads -2.5 and channel 5 reads 2.5. The form
            ' shows each value in brackets.
            Rack.Write(4, "AI" & channel, channel - 2.5)
        Next
        Rack.Write(4, "DI", 1)
        Rack.Write(4, "DO", 2)
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 4
        Find(Of ComboBox)("cboAIGain").SelectedIndex = 0
        Click("btnStart")
        ' Waiting for "2" confirms that at least one poll ran before the other boxes are checked.
        Assert.That(Polled("lbDOVal"), [Is].EqualTo("2"))
        Assert.That({Text("txtAI0"), Text("txtAI1"), Text("txtAI2"), Text("txtAI3"), Text("txtAI4"), Text("txtAI5"), Text("lbDIVal")},
                    [Is].EqualTo({"[-2.5]", "[-1.5]", "[-0.5]", "[0.5]", "[1.5]", "[2.5]", "1"}))
        Click("btnStop")
        Rack.Write(4, "DO", 3)
        ' After Stop, the new DO value of 3 must never appear. Polled waits out its deadline and
        ' the label keeps the old "2".
        Assert.That(Polled("lbDOVal"), [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub WriteAOWritesChannel0AndChannel1()
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 1
        Find(Of TabControl)("tabControl1").SelectedIndex = 3
        Find(Of ComboBox)("cboAOGain").SelectedIndex = 0
        SetText("txtAO0", "2.5")
        SetText("txtAO1", "-3.5")
        ' button1 and button2 write the same two channels as btnAO0 and btnAO1. Different values
        ' for each pair show which pair did the writing.
        Click("button1")
        Click("button2")
        Assert.That({Rack.Read(1, "AO0"), Rack.Read(1, "AO1")}, [Is].EqualTo({2.5, -3.5}))
        SetText("txtAO0", "4.5")
        SetText("txtAO1", "-1.5")
        Click("btnAO0")
        Click("btnAO1")
        Assert.That({Rack.Read(1, "AO0"), Rack.Read(1, "AO1")}, [Is].EqualTo({4.5, -1.5}))
    End Sub

    <Test>
    Public Sub WriteDOSetsTheOutputs()
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 7
        Find(Of TabControl)("tabControl1").SelectedIndex = 1
        SetText("txtDOOut", "3")
        Click("btnWriteDO")
        Assert.That(Rack.Read(7, "DO"), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub StartBeforePickingASlotReadsNoSlot()
        Rack.Write(0, "DO", 2)
        Click("btnStart")
        ' Slot 0 holds DO 2, but before a slot is picked the polled label must not show it.
        Assert.That(Polled("lbDOVal"), [Is].Not.EqualTo("2"))
    End Sub

    <Test>
    Public Sub AnEmptyAOValueIsReportedAndNothingIsWritten()
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 1
        Find(Of TabControl)("tabControl1").SelectedIndex = 3
        Find(Of ComboBox)("cboAOGain").SelectedIndex = 0
        SetText("txtAO0", "")
        ' Both write buttons must report the empty value, and channel 0 of slot 1 must stay at 0.
        Assert.That(ClickForMessage("btnAO0"), [Is].Not.Null)
        Assert.That(ClickForMessage("button1"), [Is].Not.Null)
        Assert.That(Rack.Read(1, "AO0"), [Is].EqualTo(0))
    End Sub
End Class
