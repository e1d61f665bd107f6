Imports System.IO
Imports NUnit.Framework

<TestFixture>
Public Class Part032Tests
    Inherits FormHarness(Of pac_i8014W_MagicScanBlock_VB.Form1)

    Private Sub Pick(ByVal name As String, ByVal index As Integer)
        ' Setting SelectedIndex raises the combo box's SelectedIndexChanged event when the index
        ' changes, so the form's handler runs as it would for a user's choice.
        Find(Of ComboBox)(name).SelectedIndex = index
    End Sub

    ' The Start, Save and Exit buttons are on the scan tab.
    Private Sub ShowScanTab()
        Find(Of TabControl)("tb14w").SelectedIndex = 1
        ' DoEvents lets the form handle the pending messages from the tab switch before the next
        ' click.
        Application.DoEvents()
    End Sub

    ' Slot 3 scans channel 3 at +/-10 V and channel 5 at +/-5 V.
    Private Sub SetScan(ByVal target As String)
        ' The expected samples in the later tests repeat these values: 10 for channel 3 and -5 for
        ' channel 5.
        Rack.Write(3, "AI3", 10)
        Rack.Write(3, "AI5", -5)
        Pick("cboSlot", 3)
        Pick("cboChCnt", 1)
        Pick("cboChArr0", 3)
        Pick("cboChArr1", 5)
        Pick("cboType1", 1)
        SetText("txtSampleRate", "3000")
        SetText("txtTargetCnt", target)
        Click("btnSet")
        ShowScanTab()
    End Sub

    <Test>
    Public Sub PickingTheSlotShowsTheWiring()
        Rack.Write(3, "JUMPER", 1)
        Pick("cboSlot", 3)
        Assert.That(Text("lbJumper"), [Is].EqualTo("Single Ended"))
    End Sub

    <Test>
    Public Sub ASlotWithoutTheCardShowsTheFailure()
        Rack.Write(4, "CARD", 8172)
        Assert.That(ForMessage(Sub() Pick("cboSlot", 4)), [Is].EqualTo("I-8014W is not at slot 4"))
    End Sub

    <Test>
    Public Sub SetListsTheScanWithTheRealSampleRate()
        SetScan("200")
        Dim lines As ListBox.ObjectCollection = Find(Of ListBox)("lstMsg").Items
        Assert.That(lines, Has.Member("CH[1]= 5 Gain[1]= 1 ( +/-5V )"))
        Assert.That(lines, Has.Member("Set Sample Rate = 3000  Real Sample Rate = 3000.3"))
    End Sub

    <Test>
    Public Sub StartShowsTheSamplesTheirCountAndTime()
        SetScan("300")
        Click("btnStart")
        Dim samples As ListBox.ObjectCollection = Find(Of ListBox)("lstData").Items
        ' The two channels alternate in the list. Index 0 is even, so it is channel 3. Index 299
        ' is odd, so it is channel 5.
        Assert.That({samples.Count, samples(0), samples(299)}, [Is].EqualTo({300, "CH[3]= 10", "CH[5]= -5"}))
        Assert.That(Text("txtDataCnt"), [Is].EqualTo("300"))
        ' The lower bound of 95 sits just under 100, which is 300 samples at 3000 per second,
        ' counted in milliseconds. The upper bound leaves room for a slow machine.
        Assert.That(CInt(Text("txtTicks")), [Is].InRange(95, 2000))
    End Sub

    <Test>
    Public Sub StartBeforeSetAsksForTheConfiguration()
        ShowScanTab()
        Assert.That(ClickForMessage("btnStart"), [Is].EqualTo("Please Configure the Magic Scan Parameters first"))
    End Sub

    <Test>
    Public Sub SaveWritesTheSamplesAsCsvBesideTheProgram()
        ' Argument 0 of the command line is the running program, so this is the folder that Save
        ' is expected to write into.
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(Environment.GetCommandLineArgs()(0)))
        SetScan("5")
        Click("btnStart")
        Click("btnSave")
        ' The pattern matches any SampleData*.csv file. A leftover file from an earlier run would
        ' fail the length check, and the Finally block deletes every match even when an assertion
        ' fails.
        Dim saved() As String = Directory.GetFiles(folder, "SampleData*.csv")
        Try
            Assert.That(saved, Has.Length.EqualTo(1))
            ' Five samples give rows of two. The first column is the index of the row's first
            ' sample: 0, 2 and 4. The fifth sample starts a row on its own.
            Assert.That(File.ReadAllLines(saved(0)), [Is].EqualTo({"0,10,-5", "2,10,-5", "4,10"}))
        Finally
            Array.ForEach(saved, AddressOf File.Delete)
        End Try
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        ShowScanTab()
        Click("btnExit")
        Assert.That(Form.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub ACountPastTheBufferIsRefusedAndStartAsksForTheConfiguration()
        Pick("cboSlot", 3)
        SetText("txtTargetCnt", "9000")
        Assert.That(ClickForMessage("btnSet"), [Is].EqualTo("The total sample count can be at most 8192"))
        SetText("txtTargetCnt", "")
        ' An empty count must also be refused, though the exact message text is not checked.
        Assert.That(ClickForMessage("btnSet"), [Is].Not.Null)
        ShowScanTab()
        ' After both refusals, Start still asks for the configuration, so a refused Set leaves the
        ' form unconfigured.
        Assert.That(ClickForMessage("btnStart"), [Is].EqualTo("Please Configure the Magic Scan Parameters first"))
    End Sub
End Class
