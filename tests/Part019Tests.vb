Imports NUnit.Framework

<TestFixture>
Public Class Part019Tests
    Inherits AOPowerOnSafeTests(Of _87k_ao_poweron_safe.Form1)

    ' The form picks slot 4 on load, so nothing needs preparing.
    Protected Overrides ReadOnly Property Slot As Integer
        Get
            Return 4
        End Get
    End Property

    Protected Overrides Sub Prepare()
    End Sub

    <Test>
    Public Sub AValueOrChannelOutOfRangeShowsTheError()
        ' -12 is refused on write as out of range. Channel 4 is then refused on read, and the read
        ' box shows 0.
        SetText("txtValue", "-12")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
        SetText("txtValue", "1")
        SetText("txtCurrentCH", "4")
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
        Assert.That(Text("txtRead"), [Is].EqualTo("Read AO: 0"))
    End Sub

    <Test>
    Public Sub ConfigureAndReadTheWatchdog()
        ' Index 1 of the slot list is the module the rack keeps under slot 2, where the watchdog
        ' enable flag is checked.
        Find(Of ComboBox)("cmbSlot").SelectedIndex = 1
        SetText("txtbWTDTimeout", "30")
        Click("btnCfgWDT")
        Assert.That(Rack.Read(2, "WDT_ENABLE"), [Is].EqualTo(1))
        ' The box is emptied before Get, so the 30 shown afterwards comes from the module. A
        ' timeout of 0 is refused as out of range.
        SetText("txtbWTDTimeout", "")
        Click("btnGetWDT")
        Assert.That(Text("txtbWTDTimeout"), [Is].EqualTo("30"))
        SetText("txtbWTDTimeout", "0")
        Assert.That(ClickForMessage("btnCfgWDT"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub
End Class
