Imports NUnit.Framework

''' <summary>
''' Runs the shared AOPowerOnSafeTests base tests on the 7K/87K AO power-on/safe form, supplying the
''' module's rack key and how to open its port. It adds tests of this form's panel, range errors,
''' watchdog and input checks.
''' </summary>
<TestFixture>
Public Class Part009Tests
    Inherits AOPowerOnSafeTests(Of _7K87K_ao_poweron_safe.Form1)

    ' The module at the default address 00.
    Protected Overrides ReadOnly Property Slot As Integer
        Get
            Return 1000
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base's Prepare: opening needs only the port name, and the other boxes keep
    ''' their defaults.
    ''' </summary>
    Protected Overrides Sub Prepare()
        Find(Of ComboBox)("cmbCOMPort").Text = "COM3"
        Click("btnOpen")
    End Sub

    <Test>
    Public Sub OpenEnablesTheModulePanelAndCloseDisablesIt()
        ' The module panel stays disabled until the port opens.
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
        Prepare()
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].True)
        Click("btnClose")
        Assert.That(Find(Of Panel)("panel1").Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub AValueOrChannelOutOfRangeShowsTheError()
        Prepare()
        SetText("txtValue", "12")
        ' 12 is out of the output range; once the value is valid, channel 4 is rejected as
        ' InvalidChannel.
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        SetText("txtValue", "1")
        SetText("txtCurrentCH", "4")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
    End Sub

    <Test>
    Public Sub ConfigureAndReadTheWatchdog()
        Prepare()
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        ' The box is blanked before reading, so the 30 shown came back from the module.
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndNothingIsSent()
        Prepare()
        SetText("txtValue", "")
        ' An empty or non-numeric box gives the form's own message with no library error code, and
        ' nothing reaches AO0.
        Assert.That(ClickForMessage("btnWrite"), [Is].Not.Null.And.Not.Contains("Error Code"))
        SetText("txtValue", "1")
        SetText("txtbWTDTimeout", "x")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].Not.Null.And.Not.Contains("Error Code"))
        Assert.That(Rack.Read(Slot, "AO0"), [Is].EqualTo(0))
    End Sub
End Class
