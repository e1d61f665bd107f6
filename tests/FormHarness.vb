' What every form test needs: a fresh rack, a part's Form1 shown on the display, its controls
' found by name, clicks, and the text of the MessageBox a click shows.
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Public MustInherit Class FormHarness(Of TForm As {Form, New})

    Protected Form As TForm

    <SetUp>
    Public Sub ShowForm()
        Dim rack As String = Path.Combine(Path.GetTempPath(), "pac_rack_" & Guid.NewGuid().ToString("N") & ".txt")
        Environment.SetEnvironmentVariable("PAC_RACK", rack)
        Form = New TForm()
        Form.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        Form.Dispose()
        File.Delete(Rack.FilePath())
    End Sub

    Protected Function Find(Of T As Control)(ByVal name As String) As T
        Dim found() As Control = Form.Controls.Find(name, True)
        Assert.That(found, Has.Length.EqualTo(1), "control " & name)
        Return CType(found(0), T)
    End Function

    Protected Function Text(ByVal name As String) As String
        Return Find(Of Control)(name).Text
    End Function

    Protected Sub SetText(ByVal name As String, ByVal value As String)
        Find(Of Control)(name).Text = value
    End Sub

    Protected Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
        Application.DoEvents()
    End Sub

    ' Clicks and returns the text of the MessageBox the click showed, closing it; Nothing when
    ' none was shown.
    Protected Function ClickForMessage(ByVal name As String) As String
        Return ForMessage(Sub() Click(name))
    End Function

    ' The same for any action, e.g. picking an item that shows a MessageBox.
    Protected Function ForMessage(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    Dim field As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If field IsNot Nothing Then
                        message = CStr(field.GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function

    ' Calls a control's protected On<Event> as the user's click, key or activation would.
    Protected Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    ' Clicks a check box as a user does: it toggles and raises Click.
    Protected Sub ClickBox(ByVal name As String)
        Raise(Find(Of CheckBox)(name), "OnClick", EventArgs.Empty)
    End Sub

    ' Lets the form's timers run until the condition holds (True) or 3 s have passed (False).
    Protected Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > 3000 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function
End Class
