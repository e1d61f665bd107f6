Imports NUnit.Framework

<TestFixture>
Public Class Part028Tests
    Inherits FormHarness(Of _7K87K_Basic.Form1)

    ''' <summary>
    ''' Returns the message box text when the send raises one, else the reply box. One value thus
    ''' covers both success and failure.
    ''' </summary>
    Private Function Send(ByVal command As String) As String
        SetText("txtSendValue", command)
        Dim message As String = ClickForMessage("btnSend")
        Return If(message, Text("txtResponseValue"))
    End Function

    Private Function Open(ByVal baud As String) As String
        Find(Of ComboBox)("cmbPort").Text = "COM3"
        SetText("txtBaurdRate", baud)
        ' Returns Nothing when the port opened without a message.
        Return ClickForMessage("btnOpenPort")
    End Function

    <Test>
    Public Sub OpenAndCloseThePort()
        Assert.That(Open("115200"), [Is].Null)
        Assert.That(Find(Of Button)("btnOpenPort").Enabled, [Is].False)
        ' While the port is open the open button is disabled. After Close, a send gets the form's
        ' send-error text.
        Assert.That(Send("@05"), [Is].EqualTo(">0"))
        Click("btnClosePort")
        Assert.That(Find(Of Button)("btnOpenPort").Enabled, [Is].True)
        Assert.That(Send("@05"), [Is].EqualTo("send error"))
    End Sub

    <Test>
    Public Sub ABadOpenShowsTheError()
        Assert.That(Open("fast"), [Is].EqualTo("open com error,error code 5"))
        Assert.That(Find(Of Button)("btnOpenPort").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub SendShowsTheModuleReply()
        ' DI &H2A comes back as ">2A". The command ending in F0 gets a bare ">" reply and sets DO
        ' to F0.
        Rack.Write(1005, "DI", &H2A)
        Open("9600")
        Assert.That(Send("@05"), [Is].EqualTo(">2A"))
        Assert.That(Send("@05F0"), [Is].EqualTo(">"))
        Assert.That(Rack.Read(1005, "DO"), [Is].EqualTo(&HF0))
    End Sub
End Class
