Imports NUnit.Framework

<TestFixture>
Public Class Part031Tests
    Inherits FormHarness(Of _7K87K_ao.Form1)

    Private Function Open(ByVal baud As String) As String
        Find(Of ComboBox)("cmbComPort").Text = "COM4"
        SetText("txtBaudRate", baud)
        Return ClickForMessage("btnOpenCom")
    End Function

    Private Function WriteAO(ByVal value As String) As String
        ' Writes to address 1 with eight channels, targeting channel 1.
        SetText("txtAddress", "1")
        SetText("txtChannel", "8")
        SetText("txtWriteChannel", "1")
        SetText("txtWriteData", value)
        Return ClickForMessage("btnWriteData")
    End Function

    <Test>
    Public Sub OpenAndCloseThePort()
        Assert.That(Open("115200"), [Is].Null)
        Assert.That(Find(Of Button)("btnCloseCom").Enabled, [Is].True)
        Click("btnCloseCom")
        Assert.That(Find(Of Button)("btnOpenCom").Enabled, [Is].True)
        ' The same "Write data error" text covers both a closed port and a value out of range such
        ' as 11.
        Assert.That(WriteAO("3.5"), [Is].EqualTo("Write data error"), "closed port")
        Assert.That(Open("x"), [Is].EqualTo("open com error,error code 5"))
    End Sub

    <Test>
    Public Sub WriteAOSetsTheRemoteChannel()
        Open("115200")
        Assert.That(WriteAO("3.5"), [Is].Null)
        Assert.That(Rack.Read(1001, "AO1"), [Is].EqualTo(3.5))
        Assert.That(WriteAO("11"), [Is].EqualTo("Write data error"), "out of range")
    End Sub

    <Test>
    Public Sub AnEmptyValueIsReportedAndNothingIsWritten()
        Open("115200")
        ' An empty value gets a different message and AO1 keeps 0, so the form checks the box
        ' before the write.
        Assert.That(WriteAO(""), [Is].Not.Null.And.Not.EqualTo("Write data error"))
        Assert.That(Rack.Read(1001, "AO1"), [Is].EqualTo(0))
    End Sub
End Class
