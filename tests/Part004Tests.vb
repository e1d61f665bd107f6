Imports NUnit.Framework

''' <summary>
''' Tests the 87K DIO latch form at rack slot 1. panel1 holds the DO check boxes, labels and a
''' drawing of the inputs. WriteDO types a decimal value into textBox3 and presses button2. button1
''' reads data and latches, and button3 clears the latches.
''' </summary>
<TestFixture>
Public Class Part004Tests
    Inherits FormHarness(Of _87K_dio_latch.Form1)

    Private Function Boxes() As CheckBox()
        ' Boxes come back in the panel's control order, which the tests treat as bit order: box 0
        ' is bit 0.
        Return Find(Of Panel)("panel1").Controls.OfType(Of CheckBox)().ToArray()
    End Function

    Private Sub WriteDO(ByVal value As String)
        SetText("textBox3", value)
        Click("button2")
    End Sub

    <Test>
    Public Sub ReadShowsDIODataAndLatchesInTheBoxesAndTheDrawing()
        WriteDO("3")
        WriteDO("1")
        Click("button1")
        ' Writing 3 and then 1 means bits 0 and 1 were both high at some point, so the high
        ' latches read 3 even though only bit 0 is still on.
        Assert.That({Text("textBox1"), Text("textBox2")}, [Is].EqualTo({"1", "1"}))
        Assert.That({Text("textBox7"), Text("textBox6")}, [Is].EqualTo({"14", "14"}), "low latches")
        Assert.That({Text("textBox5"), Text("textBox4")}, [Is].EqualTo({"3", "3"}), "high latches")
        Dim panel As Panel = Find(Of Panel)("panel1")
        Using picture As New Bitmap(panel.Width, panel.Height)
            panel.DrawToBitmap(picture, New Rectangle(0, 0, panel.Width, panel.Height))
            ' The test samples two fixed points of the drawing, one per input as the messages name
            ' them. Only bit 0 of the value 1 is on, so DI_00 is red and DI_01 black.
            Assert.That(picture.GetPixel(40, 40).ToArgb(), [Is].EqualTo(Color.Red.ToArgb()), "DI_00 on")
            Assert.That(picture.GetPixel(110, 40).ToArgb(), [Is].EqualTo(Color.Black.ToArgb()), "DI_01 off")
        End Using
    End Sub

    <Test>
    Public Sub WriteDOTakesTheValueTypedOrBuiltFromTheCheckBoxes()
        ' Raising OnClick toggles a box as a user click would; bits 0 and 2 give 1 + 4 = 5.
        Raise(Boxes()(0), "OnClick", EventArgs.Empty)
        Raise(Boxes()(2), "OnClick", EventArgs.Empty)
        Assert.That(Text("textBox3"), [Is].EqualTo("5"))
        Click("button2")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(5))
        SetText("textBox3", "10")
        ' Enter in the box sets the boxes from the typed value: 10 is binary 1010, so bits 1 and 3
        ' are checked.
        Raise(Find(Of TextBox)("textBox3"), "OnKeyDown", New KeyEventArgs(Keys.Return))
        Assert.That(Boxes().Take(4).Select(Function(box) box.Checked), [Is].EqualTo({False, True, False, True}))
        Click("button2")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(10))
    End Sub

    <Test>
    Public Sub ClearLeavesOnlyTheCurrentStateInTheLatches()
        WriteDO("3")
        WriteDO("1")
        Click("button3")
        Click("button1")
        ' After the clear, the high latch keeps only bit 0, the bit still on, so it reads 1
        ' instead of the earlier 3.
        Assert.That({Text("textBox5"), Text("textBox4")}, [Is].EqualTo({"1", "1"}))
    End Sub

    <Test>
    Public Sub ChannelCountsShowThatManyLabelsAndBoxes()
        Find(Of ComboBox)("cbbDICh").SelectedIndex = 1
        Find(Of ComboBox)("cbbDOCh").SelectedIndex = 1
        Dim shown = Find(Of Panel)("panel1").Controls.Cast(Of Control)().Where(Function(c) c.Visible)
        ' With index 1 picked in both lists the panel shows 8 labels and 8 boxes; hidden controls
        ' are filtered out through Visible.
        Assert.That(shown.OfType(Of Label)().Count(), [Is].EqualTo(8))
        Assert.That(shown.OfType(Of CheckBox)().Count(), [Is].EqualTo(8))
    End Sub

    <Test>
    Public Sub AnEmptyValueIsReportedAndNothingIsWritten()
        WriteDO("3")
        SetText("textBox3", "")
        Assert.That(ClickForMessage("button2"), [Is].Not.Null)
        ' The empty write is refused, so DO keeps 3 from the first write; Enter on the empty box
        ' is refused as well.
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(3))
        Assert.That(ForMessage(Sub() Raise(Find(Of TextBox)("textBox3"), "OnKeyDown", New KeyEventArgs(Keys.Return))), [Is].Not.Null)
    End Sub
End Class
