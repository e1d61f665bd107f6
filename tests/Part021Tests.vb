Imports NUnit.Framework

<TestFixture>
Public Class Part021Tests
    Inherits DOPowerOnSafeTests(Of _87k_do_poweron_safe.Form1)

    Protected Overrides ReadOnly Property Slot As Integer
        Get
            Return 2
        End Get
    End Property

    ''' <summary>
    ''' Picks list index 1, which the rack keeps as slot 2, and types the channel count.
    ''' </summary>
    Protected Overrides Sub Prepare(ByVal channels As String)
        Find(Of ComboBox)("cmbSlot").SelectedIndex = 1
        SetText("txtChannels", channels)
    End Sub

    <Test>
    Public Sub AValueWiderThanTheChannelsShowsTheError()
        Prepare("8")
        ' 1FF needs nine bits, one more than the eight channels, so the write is refused.
        SetText("txtValue", "1ff")
        Assert.That(ClickForMessage("btnWriteSafe"), [Is].EqualTo("OutOfRange" & vbLf & "Error Code: 0x4"))
    End Sub
End Class
