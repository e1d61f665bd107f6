Imports NUnit.Framework

<TestFixture>
Public Class Part030Tests
    Inherits FormHarness(Of _7K87K_do.Form1)

    Private Function Open(ByVal baud As String) As String
        ' The port is given here as a bare number.
        Find(Of ComboBox)("cmbPort").Text = "3"
        SetText("txtBuadRate", baud)
        Return ClickForMessage("btnOpen")
    End Function

    Private Sub WriteDO(ByVal value As String)
        ' Writes to address 2 with eight channels; the value is typed in hex.
        SetText("txtAddress", "2")
        SetText("txtChannel", "8")
        SetText("txtWriteData", value)
        Click("btnWrite")
    End Sub

    <Test>
    Public Sub OpenAndCloseThePort()
        Assert.That(Open("9600"), [Is].Null)
        Assert.That(Find(Of Button)("btnClose").Enabled, [Is].True)
        Click("btnClose")
        Assert.That(Find(Of Button)("btnOpen").Enabled, [Is].True)
        ' A write after Close changes nothing, and an empty baud rate fails to open with code 5.
        WriteDO("1F")
        Assert.That(Rack.Read(1002, "DO"), [Is].EqualTo(0), "no write on a closed port")
        Assert.That(Open(""), [Is].EqualTo("open com error,error code 5"))
    End Sub

    <Test>
    Public Sub WriteDOSetsTheRemoteOutputsFromHex()
        Open("9600")
        WriteDO("1F")
        Assert.That(Rack.Read(1002, "DO"), [Is].EqualTo(&H1F))
    End Sub
End Class
