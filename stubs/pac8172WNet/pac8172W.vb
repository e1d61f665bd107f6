' Stand-in for the pac8172WNet device library: a card whose two ports reach groups 8-15 of
' analog I/O modules, each with channels 0-15. The rack keys of a module are
' <slot>.P<port>.G<group>.<NAME>: AI<n> the count its input channel n reports (0 at the range's
' low end, all bits set at its high end), AO<n> what was written to output channel n, ONLINE 1
' when its input group answers.
Namespace pac8172WNet

    Public Class pac8172W

        Private Const NoCard As Short = -1
        Private Const InvalidChannel As Short = -2
        Private Const OutOfRange As Short = -3

        ' The range codes of the forms' lists and their spans, in the unit each list names.
        Private Shared ReadOnly Spans As New Dictionary(Of Integer, Single()) From {
            {&H7, {4, 20}}, {&H8, {-10, 10}}, {&H9, {-5, 5}}, {&HA, {-1, 1}}, {&HB, {-500, 500}},
            {&HC, {-150, 150}}, {&HD, {-20, 20}}, {&H1A, {0, 20}},
            {&H30, {0, 20}}, {&H31, {4, 20}}, {&H32, {0, 10}}, {&H33, {-10, 10}}, {&H34, {0, 5}}, {&H35, {-5, 5}}}

        Public Shared Function Init(ByVal slot As Integer) As Integer
            Return If(CardSlot.Holds(slot, 8172), 0, NoCard)
        End Function

        ' 0 when the module's channel can be reached, else the error code.
        Private Shared Function Check(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal ch As Integer) As Short
            If Init(slot) <> 0 Then Return NoCard
            If port < 0 OrElse port > 1 OrElse group < 8 OrElse group > 15 OrElse ch < 0 OrElse ch > 15 Then Return InvalidChannel
            Return 0
        End Function

        Private Shared Function Name(ByVal port As Integer, ByVal group As Integer, ByVal key As String) As String
            Return "P" & port & ".G" & group & "." & key
        End Function

        Public Shared Function ReadInputGroupStatus(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer) As Integer
            Dim ret As Short = Check(slot, port, group, 0)
            If ret <> 0 Then Return ret
            Return CInt(Rack.Read(slot, Name(port, group, "ONLINE")))
        End Function

        ' Reports the channels in turn, one a call, with the count read at bitMode bits.
        Public Shared Function ReadAIHex(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As Short,
                                         ByRef ch As Short, ByRef value As Short) As Short
            Dim ret As Short = Check(slot, port, group, 0)
            If ret <> 0 Then Return ret
            ch = CShort(Rack.Read(slot, Name(port, group, "NEXT")))
            Rack.Write(slot, Name(port, group, "NEXT"), (ch + 1) Mod 16)
            value = Count(slot, port, group, bitMode, ch)
            Return 0
        End Function

        ' The count of input channel ch at bitMode bits, as the Short the calls carry it in.
        Private Shared Function Count(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As Short, ByVal ch As Integer) As Short
            Dim bits As Integer = CInt(CLng(Rack.Read(slot, Name(port, group, "AI" & ch))) And ((1L << bitMode) - 1))
            Return CShort(If(bits > 32767, bits - 65536, bits))
        End Function

        ' The count over the range's span: 0 gives its low end, all bitMode bits set its high end.
        Public Shared Function AIHexToFloat(ByVal hex As Short, ByVal range As Integer, ByVal bitMode As Short, ByRef value As Single) As Short
            If Not Spans.ContainsKey(range) OrElse (bitMode <> 12 AndAlso bitMode <> 16) Then Return OutOfRange
            Dim full As Integer = (1 << bitMode) - 1
            value = Spans(range)(0) + (hex And full) * (Spans(range)(1) - Spans(range)(0)) / full
            Return 0
        End Function

        Public Shared Function ReadAI_Ch(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As Short,
                                         ByVal range As Integer, ByVal ch As Short, ByRef value As Single) As Short
            Dim ret As Short = Check(slot, port, group, ch)
            If ret <> 0 Then Return ret
            Return AIHexToFloat(Count(slot, port, group, bitMode, ch), range, bitMode, value)
        End Function

        ' Reads 8 channels wired differentially (jumper 0), 16 single-ended, 1 at 16 bits; returns
        ' how many it read.
        Public Shared Function ReadAI_All(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As Short,
                                          ByVal jumper As Short, ByVal ranges() As Short, ByVal values() As Single) As Short
            Dim total As Short = If(bitMode = 16, 1S, If(jumper = 0, 8S, 16S))
            For ch As Short = 0 To CShort(total - 1)
                Dim ret As Short = ReadAI_Ch(slot, port, group, bitMode, ranges(ch), ch, values(ch))
                If ret <> 0 Then Return ret
            Next
            Return total
        End Function

        ' The forms pass 0 as the last argument.
        Public Shared Function WriteAOFloat(ByVal slot As Integer, ByVal port As Integer, ByVal group As Integer, ByVal bitMode As Short,
                                            ByVal ch As Short, ByVal range As Short, ByVal value As Single, ByVal reserved As Integer) As Short
            Dim ret As Short = Check(slot, port, group, ch)
            If ret <> 0 Then Return ret
            If Not Spans.ContainsKey(range) OrElse value < Spans(range)(0) OrElse value > Spans(range)(1) Then Return OutOfRange
            Rack.Write(slot, Name(port, group, "AO" & ch), value)
            Return 0
        End Function
    End Class
End Namespace
