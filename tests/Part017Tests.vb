Imports NUnit.Framework

<TestFixture>
Public Class Part017Tests
    Inherits FormHarness(Of pac_i8024WDemo.Form1)

    ''' <summary>
    ''' Sets slot, range and channel by index, in that order, for the AO tests.
    ''' </summary>
    Private Sub Pick(ByVal slot As Integer, ByVal range As Integer, ByVal channel As Integer)
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = slot
        Find(Of ComboBox)("cboRange").SelectedIndex = range
        Find(Of ComboBox)("cboChIndex").SelectedIndex = channel
    End Sub

    <Test>
    Public Sub LoadShowsTheLibraryVersionAndDate()
        Assert.That(Text("txtLibVer"), [Is].EqualTo("0100"))
        ' The date is compared with the library's own LibDate result, so the test holds for
        ' whatever date the library reports.
        Assert.That(Text("txtLibDate"), [Is].EqualTo(pac8024WNet.pac8024W.LibDate()))
    End Sub

    <Test>
    Public Sub PickingASlotTellsWhetherTheCardIsThere()
        Rack.Write(5, "CARD", 8026)
        ' Index 4 holds the expected card and shows the found text. Slot 5 was seeded with another
        ' card code and shows the not-found text.
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 4
        Assert.That(Text("lbID"), [Is].EqualTo("Find a 8024W at slot 4"))
        Find(Of ComboBox)("cboSlotIndex").SelectedIndex = 5
        Assert.That(Text("lbID"), [Is].EqualTo("No 8024W at slot 5"))
    End Sub

    ''' <summary>
    ''' Ranges 0 and 1 store the typed value as it is. In ranges 2 and 3 the channel gets a
    ''' converted value: -16384 gives -5.0 and 8192 gives 5.0.
    ''' </summary>
    <TestCase(0, "-7.5", -7.5)>
    <TestCase(1, "12.5", 12.5)>
    <TestCase(2, "-16384", -5.0)>
    <TestCase(3, "8192", 5.0)>
    Public Sub AOOutputWritesTheChannelInEachRange(ByVal range As Integer, ByVal typed As String, ByVal expected As Double)
        Pick(2, range, 3)
        SetText("txtAO", typed)
        Click("btnAO")
        Assert.That(Rack.Read(2, "AO3"), [Is].EqualTo(expected))
    End Sub

    ''' <summary>
    ''' Each case lies just past its range: 10.5 in range 0, -0.5 in range 1 (which still takes
    ''' 12.5), 32768 in range 2 and -1 in range 3. The status bar reports it and AO1 keeps 0.
    ''' </summary>
    <TestCase(0, "10.5")>
    <TestCase(1, "-0.5")>
    <TestCase(2, "32768")>
    <TestCase(3, "-1")>
    Public Sub AOPastTheRangeIsRefused(ByVal range As Integer, ByVal typed As String)
        Pick(2, range, 1)
        SetText("txtAO", typed)
        Click("btnAO")
        Assert.That(Text("sBar"), [Is].EqualTo("Output Data out of range"))
        Assert.That(Rack.Read(2, "AO1"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AOThatIsNoNumberIsReportedAndWritesNothing()
        Pick(2, 2, 1)
        SetText("txtAO", "")
        Click("btnAO")
        Assert.That(Text("sBar"), [Is].EqualTo("Output Data is not a number"))
        ' A digit string too large for the range still parses as a number. It therefore gets the
        ' out-of-range text, not the not-a-number text that the empty box got.
        SetText("txtAO", "99999999999")
        Click("btnAO")
        Assert.That(Text("sBar"), [Is].EqualTo("Output Data out of range"))
        Assert.That(Rack.Read(2, "AO1"), [Is].EqualTo(0))
    End Sub
End Class
