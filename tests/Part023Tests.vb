Imports NUnit.Framework

<TestFixture>
Public Class Part023Tests
    Inherits FormHarness(Of _87K_ao.Form1)

    <SetUp>
    Public Sub PickChannel()
        ' Slot index 2 is the module the rack keeps under slot 3. Total channels is picked before
        ' the single channel because changing it refills the channel list.
        Find(Of ComboBox)("cbbSlot").SelectedIndex = 2
        Find(Of ComboBox)("cbbChannel").SelectedIndex = 1
        Find(Of ComboBox)("cbbSingleCh").SelectedIndex = 5
    End Sub

    <Test>
    Public Sub WriteAOSetsTheChannel()
        SetText("textBox1", "2.5")
        Click("button1")
        Assert.That(Rack.Read(3, "AO5"), [Is].EqualTo(2.5))
    End Sub

    <Test>
    Public Sub ReadAOShowsTheChannel()
        Rack.Write(3, "AO5", -1.25)
        Click("button2")
        ' Formatted with Single.ToString so the expected text follows the current culture's
        ' decimal sign.
        Assert.That(Text("textBox2"), [Is].EqualTo((-1.25F).ToString()))
    End Sub

    <Test>
    Public Sub TotalChannelsRefillTheChannelList()
        ' Index 0 gives four channels, 0 to 3, and the pick returns to the first channel.
        Find(Of ComboBox)("cbbChannel").SelectedIndex = 0
        Dim channels As ComboBox = Find(Of ComboBox)("cbbSingleCh")
        Assert.That(channels.Items.Cast(Of Object)().Select(Function(item) CInt(item)), [Is].EqualTo({0, 1, 2, 3}))
        Assert.That(channels.SelectedIndex, [Is].EqualTo(0))
    End Sub
End Class
