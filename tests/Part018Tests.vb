Imports NUnit.Framework

<TestFixture>
Public Class Part018Tests
    Inherits FormHarness(Of _7K87K_Cnt.Form1)

    ''' <summary>
    ''' Rack key under which the tests seed and read the remote module's counters.
    ''' </summary>
    Private Const Remote As Integer = 1001

    ''' <summary>
    ''' Opens COM3 with whatever baud rate the form's box already holds.
    ''' </summary>
    Private Sub OpenPort()
        SetText("cmbPort", "COM3")
        Click("btnOpen")
    End Sub

    <Test>
    Public Sub ThePortStaysOpenUntilClose()
        Rack.Write(Remote, "CNT0", 42)
        OpenPort()
        ' The button3 click before the read shows the port stays usable across calls until Close.
        ' After Close the same read reports an invalid handle.
        Click("button3")
        Assert.That(ClickForMessage("btnReadCnt"), [Is].Null)
        Assert.That(Text("txtCntValue"), [Is].EqualTo("42"))
        Click("btnClose")
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        Assert.That(ClickForMessage("btnReadCnt"), [Is].EqualTo("InvalidHandle" & vbLf & "Error Code: 0x1"))
    End Sub

    <Test>
    Public Sub ReadCountShowsTheChannelCount()
        ' 65540 is past 16 bits and still shows in full.
        Rack.Write(Remote, "CNT2", 65540)
        OpenPort()
        SetText("txtChannel", "2")
        Click("btnReadCnt")
        Assert.That(Text("txtCntValue"), [Is].EqualTo("65540"))
    End Sub

    <Test>
    Public Sub ClearCountSaysClearSuccessAndZeroesTheCount()
        Rack.Write(Remote, "CNT0", 42)
        OpenPort()
        Assert.That(ClickForMessage("btnClearCnt"), [Is].EqualTo("Clear Success"))
        Click("btnReadCnt")
        Assert.That(Text("txtCntValue"), [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub ReadCountOverflowShowsTheOverflow()
        ' Here button3 fills the count box from OVF1, the overflow value of the channel typed in.
        Rack.Write(Remote, "OVF1", 3)
        OpenPort()
        SetText("txtChannel", "1")
        Click("button3")
        Assert.That(Text("txtCntValue"), [Is].EqualTo("3"))
    End Sub

    <Test>
    Public Sub AChannelPastTheModuleShowsTheError()
        OpenPort()
        SetText("txtChannel", "32")
        Assert.That(ClickForMessage("btnClearCnt"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub

    <Test>
    Public Sub AFailedOpenShowsTheErrorAndLeavesThePortClosed()
        SetText("cmbPort", "COM3")
        ' A non-numeric baud rate makes the open fail with code 5, and the open button stays
        ' enabled for a retry.
        SetText("txtBuadRate", "fast")
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("OpenFailed" & vbLf & "Error Code: 0x5"))
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsRead()
        Rack.Write(Remote, "CNT0", 42)
        OpenPort()
        SetText("txtChannel", "")
        ' Empty boxes bring up a message without an error code, so the form stops before the
        ' library call. The clear is not done and CNT0 keeps 42.
        Assert.That(ClickForMessage("btnReadCnt"), [Is].Not.Null.And.Not.Contains("Error Code"))
        SetText("txtAddress", "")
        Assert.That(ClickForMessage("btnClearCnt"), [Is].Not.Null.And.Not.Contains("Error Code"))
        Assert.That(Rack.Read(Remote, "CNT0"), [Is].EqualTo(42))
    End Sub
End Class
