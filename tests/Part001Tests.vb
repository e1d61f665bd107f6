Imports NUnit.Framework

''' <summary>
''' Drives the 7K/87K DI-counter form against a fresh rack file, with the module at rack key 1001.
''' Each test types into boxes and clicks buttons, then checks the text the form shows, the
''' MessageBox it raises, or the values the rack then holds. Reads and clears are expected to work
''' only after OpenPort. Without it the form reports the library's error as a name, a line feed and
''' a hex code. Each button has an _MF twin that the tests expect to give the same result.
''' </summary>
<TestFixture>
Public Class Part001Tests
    Inherits FormHarness(Of _7K87K_di_cnt.Form1)

    Private Const Remote As Integer = 1001

    Private Sub OpenPort()
        SetText("cmbPort", "COM3")
        Click("btnOpen")
    End Sub

    <Test>
    Public Sub ReadsNeedThePortOpen()
        ' With the port still closed, the read fails with InvalidHandle, code 0x1. After Close the
        ' same message returns, so closing drops the handle again.
        Rack.Write(Remote, "DI", 5)
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidHandle" & vbLf & "Error Code: 0x1"))
        OpenPort()
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("5"))
        Click("btnClose")
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidHandle" & vbLf & "Error Code: 0x1"))
    End Sub

    <Test>
    Public Sub ReadDIShowsTheReadChannelsInHex()
        ' With 8 channels only the low 8 bits count: 0x31A5 masked to 8 bits is 0xA5, shown in hex
        ' as A5.
        Rack.Write(Remote, "DI", &H31A5)
        OpenPort()
        SetText("txtChannel", "8")
        Click("btnRead")
        Assert.That(Text("txtRead"), [Is].EqualTo("A5"))
        ' Blanking the box proves the _MF read writes it again rather than leaving the first
        ' result in place.
        SetText("txtRead", "")
        Click("btnRead_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("A5"))
    End Sub

    <Test>
    Public Sub ReadDICounterShowsTheCountOfTheCounterChannel()
        Rack.Write(Remote, "CNT1", 1234)
        Rack.Write(Remote, "CNT0", 7)
        OpenPort()
        ' No counter channel is typed here, so the 1234 shown comes from channel 1, the box's
        ' starting value.
        Click("btnReadCnt")
        Assert.That(Text("txtRead"), [Is].EqualTo("1234"))
        SetText("txtDICNTChannel", "0")
        Click("btnReadCnt_MF")
        Assert.That(Text("txtRead"), [Is].EqualTo("7"))
    End Sub

    <Test>
    Public Sub ClearSetsTheCounterToZero()
        Rack.Write(Remote, "CNT1", 1234)
        Rack.Write(Remote, "CNT2", 99)
        OpenPort()
        ' Channel 1 is cleared first and channel 2 through the _MF button; only channel 1 is read
        ' back.
        Click("btnClear")
        SetText("txtDICNTChannel", "2")
        Click("btnClear_MF")
        Click("btnReadCnt")
        Assert.That(Text("txtRead"), [Is].EqualTo("0"))
        Assert.That(Rack.Read(Remote, "CNT1"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ACounterChannelNotBelowTheReadChannelsShowsTheError()
        OpenPort()
        SetText("txtDICNTChannel", "16")
        ' 16 is not below the count of read channels, so the form shows InvalidChannel, code 0x3.
        Assert.That(ClickForMessage("btnReadCnt"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub

    <Test>
    Public Sub AFailedOpenShowsTheErrorAndLeavesThePortClosed()
        SetText("txtBuadRate", "fast")
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("OpenFailed" & vbLf & "Error Code: 0x5"))
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        Assert.That(Find(Of Button)("btnClose").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsRead()
        Rack.Write(Remote, "DI", 5)
        OpenPort()
        SetText("txtAddress", "")
        ' In VB a doubled quote pair is the two-character string "", so the message must quote the
        ' empty value; "x" is quoted the same way below.
        Assert.That(ClickForMessage("btnRead"), Does.Contain(""""""))
        Assert.That(Text("txtRead"), [Is].Empty)
        SetText("txtAddress", "1")
        SetText("txtDICNTChannel", "x")
        Assert.That(ClickForMessage("btnReadCnt"), Does.Contain("""x"""))
        Assert.That(Text("txtRead"), [Is].Empty)
    End Sub
End Class
