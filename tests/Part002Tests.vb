Imports NUnit.Framework

''' <summary>
''' Follows the same pattern for the 7K/87K DIO form at rack key 1001. This form reports open and
''' write failures as its own plain text, while range errors still come from the library with their
''' code. Writes are checked in the rack's DO value and reads in the txtDIValue box.
''' </summary>
<TestFixture>
Public Class Part002Tests
    Inherits FormHarness(Of _7K87K_dio.Form1)

    Private Const Remote As Integer = 1001

    Private Sub OpenPort()
        SetText("cmbPort", "COM3")
        Click("btnOpen")
    End Sub

    <Test>
    Public Sub ABadOpenStringShowsOpenComErrorAndKeepsOpenEnabled()
        SetText("cmbPort", "COM3")
        SetText("txtBaudRate", "fast")
        ' Baud "fast" makes the open string invalid, and both buttons stay as they were before the
        ' click.
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("open com error,error code 5"))
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        Assert.That(Find(Of Button)("btnClose").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub AClosedPortFailsTheWrite()
        OpenPort()
        ' A write on an open port shows no MessageBox, so ClickForMessage returns Nothing.
        Assert.That(ClickForMessage("btnWrite"), [Is].Null)
        Click("btnClose")
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("Write data error"))
    End Sub

    <Test>
    Public Sub WriteDOSetsTheModuleOutputs()
        OpenPort()
        SetText("txtDOValue", "A5")
        Click("btnWrite")
        Assert.That(Rack.Read(Remote, "DO"), [Is].EqualTo(&HA5))
        SetText("txtDOValue", "3C")
        Click("btnWrite_MF")
        Assert.That(Rack.Read(Remote, "DO"), [Is].EqualTo(&H3C))
    End Sub

    <Test>
    Public Sub ReadDIShowsTheDIChannelsInHex()
        ' The expected E is 0x3E reduced to its low four bits.
        Rack.Write(Remote, "DI", &H3E)
        OpenPort()
        Click("btnRead")
        Assert.That(Text("txtDIValue"), [Is].EqualTo("E"))
        SetText("txtDIValue", "")
        Click("btnRead_MF")
        Assert.That(Text("txtDIValue"), [Is].EqualTo("E"))
    End Sub

    <Test>
    Public Sub ADOValueBeyondTheDOChannelsShowsTheError()
        OpenPort()
        SetText("txtDOValue", "100")
        ' Hex 100 is 256, which needs a ninth bit beyond the DO channels, so the library returns
        ' OutOfRange, code 0x4.
        Assert.That(ClickForMessage("btnWrite_MF"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsReadOrWritten()
        OpenPort()
        SetText("txtAddress", "")
        Assert.That(ClickForMessage("btnRead"), Does.Contain(""""""))
        Assert.That(ClickForMessage("btnWrite"), Does.Contain(""""""))
        SetText("txtAddress", "1")
        SetText("txtDOValue", "xyz")
        ' "xyz" is not hex, so the form's input message appears instead of the write failure text,
        ' and DO keeps its starting 0.
        Assert.That(ClickForMessage("btnWrite_MF"), [Is].Not.Null.And.Not.EqualTo("Write data error"))
        Assert.That(Rack.Read(Remote, "DO"), [Is].EqualTo(0))
    End Sub
End Class
