Imports NUnit.Framework

<TestFixture>
Public Class Part026Tests
    Inherits DOPowerOnSafeTests(Of _7K87K_do_poweron_safe.Form1)

    ' The module at address 3; Open enables the panel of module buttons.
    Protected Overrides ReadOnly Property Slot As Integer
        Get
            Return 1003
        End Get
    End Property

    ''' <summary>
    ''' Opens COM3 before typing the address and channel count; each test that sends to the module
    ''' calls it first.
    ''' </summary>
    Protected Overrides Sub Prepare(ByVal channels As String)
        Find(Of ComboBox)("cmbCOMPort").Text = "COM3"
        Click("btnOpen")
        SetText("txtAddress", "3")
        SetText("txtChannels", channels)
    End Sub

    <Test>
    Public Sub OpenEnablesTheModulePanelAndCloseDisablesIt()
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Prepare("8")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].True)
        Click("btnClose")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub ABadPortOrValueShowsTheError()
        ' An empty port name fails to open with code 5, and the panel stays disabled. Once open,
        ' 1FF is too wide for eight channels.
        Find(Of ComboBox)("cmbCOMPort").Text = ""
        Assert.That(ClickForMessage("btnOpen"), [Is].EqualTo("OpenFailed" & vbLf & "Error Code: 0x5"))
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Prepare("8")
        SetText("txtValue", "1ff")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsSent()
        Prepare("8")
        ' An empty value and a non-numeric watchdog timeout each bring up a message with no error
        ' code, so the form checks them itself. DO stays 0.
        SetText("txtValue", "")
        Assert.That(ClickForMessage("btnWrite"), [Is].Not.Null.And.Not.Contains("Error Code"))
        SetText("txtValue", "1")
        SetText("txtbWTDTimeout", "x")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].Not.Null.And.Not.Contains("Error Code"))
        Assert.That(Rack.Read(Slot, "DO"), [Is].EqualTo(0))
    End Sub
End Class
