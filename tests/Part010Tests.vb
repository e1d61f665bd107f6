Imports NUnit.Framework

''' <summary>
''' Tests the I-8084W counter demo. Picking a slot checks the card and shows the library version and
''' date, and picking a mode sets every channel's mode and clears its counter. Read starts polling
''' each channel into its box, with an overflow count beside it, so the checks go through WaitFor.
''' </summary>
<TestFixture>
Public Class Part010Tests
    Inherits FormHarness(Of pac_i8084WDemo.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        Find(Of ComboBox)(name).SelectedIndex = index
        Application.DoEvents()
    End Sub

    <Test>
    Public Sub PickingASlotShowsTheLibraryVersionAndDate()
        Pick("cboSlotIndex", 1)
        Assert.That({Text("txtLibVer"), Text("txtLibDate")}, [Is].EqualTo({"0100", "2026/12/15"}))
    End Sub

    <Test>
    Public Sub ASlotWithoutThe8084ShowsAMessageAndNone()
        Rack.Write(6, "CARD", 8088)
        ' Slot 6 holds another card, so the form names the missing card and shows -1 and none.
        Assert.That(ForMessage(Sub() Pick("cboSlotIndex", 6)), [Is].EqualTo("Can not find I-8084 at Slot 6"))
        Assert.That({Text("txtLibVer"), Text("txtLibDate")}, [Is].EqualTo({"-1", "none"}))
    End Sub

    <Test>
    Public Sub PickingAModeSetsAndClearsEveryChannel()
        Rack.Write(1, "CNT0", 5)
        Rack.Write(1, "CNT7", 9)
        Pick("cboSlotIndex", 1)
        Pick("cboMode", 4)
        ' Mode 4 reaches channels 0 and 7, and both of their counters end at 0.
        Assert.That({Rack.Read(1, "MODE0"), Rack.Read(1, "MODE7"), Rack.Read(1, "CNT0"), Rack.Read(1, "CNT7")}, [Is].EqualTo({4, 4, 0, 0}))
    End Sub

    <Test>
    Public Sub ReadPollsEachChannelAsTheModeReadsIt()
        Pick("cboSlotIndex", 1)
        Pick("cboMode", 1)
        Click("btnRead")
        Rack.Write(1, "CNT0", -5)
        ' 4294967296 is 2^32, so in mode 1 the box shows the low 32 bits, 3, with overflow 1,
        ' while -5 shows as itself.
        Rack.Write(1, "CNT7", 4294967296.0 + 3)
        Assert.That(WaitFor(Function() Text("txtCH00") = "-5" AndAlso Text("txtCH07") = "3" AndAlso Text("txtOv7") = "1"))
        Pick("cboMode", 3)
        Rack.Write(1, "CNT2", 2 * 4294967296.0 + 9)
        ' In mode 3, 2·2^32 + 9 shows as 9 with overflow 2.
        Assert.That(WaitFor(Function() Text("txtCH02") = "9" AndAlso Text("txtOv2") = "2"))
        Pick("cboMode", 2)
        Rack.Write(1, "FREQ4", 1234)
        ' Mode 2 reads a frequency, so channel 4 shows 1234 with no overflow count.
        Assert.That(WaitFor(Function() Text("txtCH04") = "1234" AndAlso Text("txtOv4") = "-none-"))
    End Sub

    <Test>
    Public Sub ClearZeroesEveryCounter()
        Rack.Write(1, "CNT0", 42)
        Rack.Write(1, "CNT7", 7)
        Pick("cboSlotIndex", 1)
        Click("btnClr")
        ' Clear reaches every channel from 0 to 7.
        Assert.That({Rack.Read(1, "CNT0"), Rack.Read(1, "CNT7")}, [Is].EqualTo({0, 0}))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub
End Class
