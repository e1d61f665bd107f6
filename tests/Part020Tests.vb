Imports NUnit.Framework

<TestFixture>
Public Class Part020Tests
    Inherits FormHarness(Of _8K_87K_dio.Form1)

    <SetUp>
    Public Sub PickSlots()
        ' Sets up both modules: slot 1 with value A5 and slot 5 with 3C. Each test starts with two
        ' distinct bytes.
        Find(Of ComboBox)("cmbSlot").Text = "1"
        Find(Of ComboBox)("cmbSlot2").Text = "5"
        SetText("txtDOValue", "A5")
        SetText("txtDOValue2", "3C")
    End Sub

    <Test>
    Public Sub WriteDOSetsBothModules()
        Click("btnWrite")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(&HA5))
        Assert.That(Rack.Read(5, "DO"), [Is].EqualTo(&H3C))
        SetText("txtDOValue", "5A")
        SetText("txtDOValue2", "C3")
        ' The _MF buttons do the same work as the plain ones; new values prove the second write
        ' really happened.
        Click("btnWrite_MF")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(&H5A))
        Assert.That(Rack.Read(5, "DO"), [Is].EqualTo(&HC3))
    End Sub

    <Test>
    Public Sub ClearSetsBothModulesToZero()
        Click("btnWrite")
        Click("btnClear")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(0))
        Assert.That(Rack.Read(5, "DO"), [Is].EqualTo(0))
        Click("btnWrite")
        Click("btnClear_MF")
        Assert.That(Rack.Read(1, "DO"), [Is].EqualTo(0))
        Assert.That(Rack.Read(5, "DO"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ReadDIShowsBothModulesInHex()
        ' Input &H1E1 shows as "E1" in the first box, so only the low byte of that module is
        ' shown.
        Rack.Write(1, "DI", &H1E1)
        Rack.Write(5, "DI", &H77)
        Click("btnRead")
        Assert.That(Text("txtDIValue"), [Is].EqualTo("E1"))
        Assert.That(Text("txtDIValue2"), [Is].EqualTo("77"))
        Rack.Write(1, "DI", &H12)
        Rack.Write(5, "DI", &H34)
        Click("btnRead_MF")
        Assert.That(Text("txtDIValue"), [Is].EqualTo("12"))
        Assert.That(Text("txtDIValue2"), [Is].EqualTo("34"))
    End Sub

    <Test>
    Public Sub AFailedWriteShowsTheErrorAndStillWritesThe8kModule()
        ' Channel count 33 makes the first module's write fail with InvalidChannel. Slot 5 still
        ' receives 3C, so the second write does not depend on the first.
        SetText("txtDOChannel", "33")
        Assert.That(ClickForMessage("btnWrite"), [Is].EqualTo("InvalidChannel" & vbLf & "Error Code: 0x3"))
        Assert.That(Rack.Read(5, "DO"), [Is].EqualTo(&H3C))
    End Sub

    <Test>
    Public Sub AFailed8kReadShowsTheErrorAndNotThe87kValue()
        Rack.Write(1, "DI", &H1E1)
        ' Slot 9 fails for the second module with InvalidSlot on both read buttons. The first box
        ' still gets E1 from slot 1, while the second stays empty.
        Find(Of ComboBox)("cmbSlot2").Text = "9"
        Assert.That(ClickForMessage("btnRead"), [Is].EqualTo("InvalidSlot" & vbLf & "Error Code: 0x2"))
        Assert.That(ClickForMessage("btnRead_MF"), [Is].EqualTo("InvalidSlot" & vbLf & "Error Code: 0x2"))
        Assert.That({Text("txtDIValue"), Text("txtDIValue2")}, [Is].EqualTo({"E1", ""}))
    End Sub

    <Test>
    Public Sub AnEmptyBoxIsReportedAndThatModuleIsLeftAlone()
        ' With the first slot empty, both buttons report it. With slot 1 back but the second
        ' channel box empty, btnWrite_MF writes A5 to slot 1 before reporting the empty box, and
        ' slot 5 stays 0.
        Find(Of ComboBox)("cmbSlot").Text = ""
        Assert.That(ClickForMessage("btnWrite"), Does.Contain(""""""))
        Assert.That(ClickForMessage("btnRead_MF"), Does.Contain(""""""))
        Find(Of ComboBox)("cmbSlot").Text = "1"
        SetText("txtDOChannel2", "")
        Assert.That(ClickForMessage("btnWrite_MF"), Does.Contain(""""""))
        Assert.That({Rack.Read(1, "DO"), Rack.Read(5, "DO")}, [Is].EqualTo({&HA5, 0}))
    End Sub
End Class
