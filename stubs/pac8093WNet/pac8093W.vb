' Stand-in for the pac8093WNet library: the 3-channel encoder card in a controller slot. The rack
' holds each channel's position ENC<n> (the card's counter: a person turns the encoder by editing
' it; a preset or a reset loads it), its index input INDEX<n> (0 or 1) and its frequency FREQ<n>
' in Hz. An enabled index latch holds an index seen on its input until the latch is set again.
Namespace pac8093WNet

    Public Class pac8093W

        Private Const Card As Integer = 8093
        Private Const Channels As Integer = 3

        Private Shared Function Check(ByVal slot As Integer, ByVal channel As Integer) As Short
            Return CardSlot.Check(slot, Card, channel, Channels)
        End Function

        Private Shared Function Store(ByVal slot As Integer, ByVal channel As Integer, ByVal name As String, ByVal value As Integer, ByVal max As Integer) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 AndAlso (value < 0 OrElse value > max) Then code = CardSlot.OutOfRange
            If code = 0 Then Rack.Write(slot, name & channel, value)
            Return code
        End Function

        Private Shared Function Read(ByVal slot As Integer, ByVal channel As Integer, ByVal name As String, ByRef value As Integer) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 Then value = CInt(Rack.Read(slot, name & channel))
            Return code
        End Function

        Public Shared Function Init(ByVal slot As Integer) As Short
            Return Check(slot, 0)
        End Function

        Public Shared Function LibVersion() As Integer
            Return &H100
        End Function

        Public Shared Function LibDate() As String
            Return "2026/12/15"
        End Function

        Public Shared Function FirmwareVersion(ByVal slot As Integer) As Integer
            Return CInt(Rack.Read(slot, "FIRMWARE"))
        End Function

        ' 0: stop, 1: CW/CCW, 2: dir/pulse, 3: A/B phase.
        Public Shared Function SetChannelMode(ByVal slot As Integer, ByVal channel As Integer, ByVal mode As Integer) As Short
            Return Store(slot, channel, "MODE", mode, 3)
        End Function

        Public Shared Function SetPreset(ByVal slot As Integer, ByVal channel As Short, ByVal value As Integer) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 Then Rack.Write(slot, "ENC" & channel, value)
            Return code
        End Function

        Public Shared Function ResetEncoder(ByVal slot As Integer, ByVal channel As Integer) As Short
            Return SetPreset(slot, CShort(channel), 0)
        End Function

        Public Shared Function ReadEncoder(ByVal slot As Integer, ByVal channel As Integer, ByRef position As Integer) As Short
            Return Read(slot, channel, "ENC", position)
        End Function

        Public Shared Function ReadIndex(ByVal slot As Integer, ByVal channel As Integer, ByRef index As Integer) As Short
            Return Read(slot, channel, "INDEX", index)
        End Function

        Public Shared Function ReadFreq(ByVal slot As Integer, ByVal channel As Integer, ByRef frequency As Single) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 Then frequency = CSng(Rack.Read(slot, "FREQ" & channel))
            Return code
        End Function

        Public Shared Function SetXor(ByVal slot As Integer, ByVal channel As Short, ByVal value As Integer) As Short
            Return Store(slot, channel, "XOR", value, 1)
        End Function

        Public Shared Function ReadXor(ByVal slot As Integer, ByVal channel As Integer, ByRef value As Integer) As Short
            Return Read(slot, channel, "XOR", value)
        End Function

        ' Setting the latch, on or off, lets go of the index it held.
        Public Shared Function SetIndexLatchStatus(ByVal slot As Integer, ByVal channel As Short, ByVal enable As Integer) As Short
            Dim code As Short = Store(slot, channel, "LATCH", enable, 1)
            If code = 0 Then Rack.Write(slot, "LATCHED" & channel, 0)
            Return code
        End Function

        Public Shared Function GetIndexLatchStatus(ByVal slot As Integer, ByVal channel As Integer, ByRef enable As Integer, ByRef latched As Integer) As Short
            Dim code As Short = Read(slot, channel, "LATCH", enable)
            If code <> 0 Then Return code
            ' This stub latches the index only when this call finds INDEX at 1, so an index that
            ' comes and goes between two calls is lost. The card's latch, unlike this, holds an
            ' index seen on its input at any time.
            If enable <> 0 AndAlso Rack.Read(slot, "INDEX" & channel) <> 0 Then Rack.Write(slot, "LATCHED" & channel, 1)
            Return Read(slot, channel, "LATCHED", latched)
        End Function
    End Class
End Namespace
