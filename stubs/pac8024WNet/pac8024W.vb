' Stand-in for the pac8024WNet library: the analog output card in a controller slot (four
' channels, +/-10 V or 0-20 mA). An output is written to the rack as <slot>.AO<channel>, in V or
' mA; the hex forms are scaled to them (32768 is full scale). Non-zero returns are PACNET.ErrCode.
Namespace pac8024WNet

    Public Class pac8024W

        Private Const Card As Integer = 8024

        Public Shared Function LibVersion() As Short
            Return &H100S
        End Function

        Public Shared Function LibDate() As String
            Return "2026/12/15"
        End Function

        Public Shared Function Init(ByVal slot As Short) As Short
            If Not CardSlot.Holds(slot, Card) Then Return PACNET.ErrCode.InvalidSlot
            Return 0
        End Function

        Public Shared Function VoltageOut(ByVal slot As Short, ByVal channel As Short, ByVal value As Single) As Short
            Return Output(slot, channel, value, -10, 10)
        End Function

        Public Shared Function CurrentOut(ByVal slot As Short, ByVal channel As Short, ByVal value As Single) As Short
            Return Output(slot, channel, value, 0, 20)
        End Function

        Public Shared Function VoltageOut_Hex(ByVal slot As Short, ByVal channel As Short, ByVal value As Short) As Short
            Return Output(slot, channel, value * 10.0 / 32768, -10, 10)
        End Function

        Public Shared Function CurrentOut_Hex(ByVal slot As Short, ByVal channel As Short, ByVal value As Short) As Short
            Return Output(slot, channel, value * 20.0 / 32768, 0, 20)
        End Function

        Private Shared Function Output(ByVal slot As Short, ByVal channel As Short, ByVal value As Double, ByVal low As Double, ByVal high As Double) As Short
            If Init(slot) <> 0 Then Return PACNET.ErrCode.InvalidSlot
            If channel < 0 OrElse channel > 3 Then Return PACNET.ErrCode.InvalidChannel
            If value < low OrElse value > high Then Return PACNET.ErrCode.OutOfRange
            Rack.Write(slot, "AO" & channel, value)
            Return 0
        End Function
    End Class
End Namespace
