' Stand-in for the pac8084WNet library: the 8-channel counter card in a controller slot. The
' rack holds each channel's count CNT<n> (what it counted in its mode since its last clear) and
' its frequency FREQ<n> in Hz. The card reads a count as a 32-bit value (signed but in the up
' counter mode) and the number of times the count passed the 32-bit range (its overflow).
Namespace pac8084WNet

    Public Class pac8084W

        Private Const Card As Integer = 8084
        Private Const Channels As Integer = 8
        Private Const Wrap As Double = 4294967296.0

        ' The count of a channel as the 32-bit value from low on and the times it passed them.
        Private Shared Function Count(ByVal slot As Integer, ByVal channel As Integer, ByVal low As Double, ByRef value As Double, ByRef overflow As Double) As Short
            Dim code As Short = CardSlot.Check(slot, Card, channel, Channels)
            If code <> 0 Then Return code
            Dim counted As Double = Rack.Read(slot, "CNT" & channel)
            overflow = Math.Floor((counted - low) / Wrap)
            value = counted - overflow * Wrap
            Return 0
        End Function

        Private Shared Function ReadSigned(ByVal slot As Integer, ByVal channel As Integer, ByRef value As Integer, ByRef overflow As Short) As Short
            Dim counted, over As Double
            Dim code As Short = Count(slot, channel, Integer.MinValue, counted, over)
            If code = 0 Then
                value = CInt(counted)
                overflow = CShort(over)
            End If
            Return code
        End Function

        Public Shared Function Init(ByVal slot As Integer) As Short
            Return CardSlot.Check(slot, Card, 0, Channels)
        End Function

        Public Shared Function LibVersion() As Integer
            Return &H100
        End Function

        Public Shared Function LibDate() As String
            Return "2026/12/15"
        End Function

        ' 0: pulse/dir, 1: up/down, 2: frequency, 3: up counter, 4: A/B phase.
        Public Shared Function SetChannelMode(ByVal slot As Integer, ByVal channel As Integer, ByVal mode As Short) As Short
            Dim code As Short = CardSlot.Check(slot, Card, channel, Channels)
            If code = 0 AndAlso (mode < 0 OrElse mode > 4) Then code = CardSlot.OutOfRange
            If code = 0 Then Rack.Write(slot, "MODE" & channel, mode)
            Return code
        End Function

        Public Shared Function ClrCnt(ByVal slot As Integer, ByVal channel As Integer) As Short
            Dim code As Short = CardSlot.Check(slot, Card, channel, Channels)
            If code = 0 Then Rack.Write(slot, "CNT" & channel, 0)
            Return code
        End Function

        Public Shared Function ReadPulseDir(ByVal slot As Integer, ByVal channel As Integer, ByRef value As Integer, ByRef overflow As Short) As Short
            Return ReadSigned(slot, channel, value, overflow)
        End Function

        Public Shared Function ReadUpDown(ByVal slot As Integer, ByVal channel As Integer, ByRef value As Integer, ByRef overflow As Short) As Short
            Return ReadSigned(slot, channel, value, overflow)
        End Function

        Public Shared Function ReadABPhase(ByVal slot As Integer, ByVal channel As Integer, ByRef value As Integer, ByRef overflow As Short) As Short
            Return ReadSigned(slot, channel, value, overflow)
        End Function

        ' The up counter's overflow is a 16-bit count of its own.
        Public Shared Function ReadUpCnt(ByVal slot As Integer, ByVal channel As Integer, ByRef value As UInteger, ByRef overflow As UShort) As Short
            Dim counted, over As Double
            Dim code As Short = Count(slot, channel, 0, counted, over)
            If code = 0 Then
                value = CUInt(counted)
                overflow = CUShort(CLng(over) And &HFFFFL)
            End If
            Return code
        End Function

        Public Shared Function ReadFreq(ByVal slot As Integer, ByVal channel As Integer, ByRef frequency As UInteger) As Short
            Dim code As Short = CardSlot.Check(slot, Card, channel, Channels)
            If code = 0 Then frequency = CUInt(Math.Round(Rack.Read(slot, "FREQ" & channel)))
            Return code
        End Function
    End Class
End Namespace
