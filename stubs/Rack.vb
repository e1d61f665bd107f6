' Stand-in: the state of every device stand-in in this folder, kept in one plain text file,
' the rack. Its path is PAC_RACK, else pac_rack.txt in the temp folder; one key=value line each,
' key <slot>.<NAME>, numbers in the invariant culture, a missing key reads 0. It is read anew at
' every call and written back after every change.
Imports System.Globalization
Imports System.IO

Public Module Rack

    Public Function FilePath() As String
        Dim name As String = Environment.GetEnvironmentVariable("PAC_RACK")
        If String.IsNullOrEmpty(name) Then name = Path.Combine(Path.GetTempPath(), "pac_rack.txt")
        Return name
    End Function

    Private Function Load() As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        If File.Exists(FilePath()) Then
            For Each line As String In File.ReadAllLines(FilePath())
                Dim cut As Integer = line.IndexOf("="c)
                If cut > 0 Then values(line.Substring(0, cut).Trim()) = line.Substring(cut + 1).Trim()
            Next
        End If
        Return values
    End Function

    Public Function Read(ByVal slot As Integer, ByVal name As String) As Double
        Dim text As String = Nothing
        Dim value As Double
        If Load().TryGetValue(slot & "." & name, text) AndAlso
           Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, value) Then Return value
        Return 0
    End Function

    Public Sub Write(ByVal slot As Integer, ByVal name As String, ByVal value As Double)
        Dim values As Dictionary(Of String, String) = Load()
        values(slot & "." & name) = value.ToString("R", CultureInfo.InvariantCulture)
        File.WriteAllLines(FilePath(), values.Select(Function(pair) pair.Key & "=" & pair.Value))
    End Sub
End Module
