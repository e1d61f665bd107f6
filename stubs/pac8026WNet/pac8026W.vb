' Stand-in for the pac8026WNet library: the multifunction card in a controller slot. Six AI
' channels read from the rack's <slot>.AI<channel> (V or mA), clipped to the gain's range; two AO
' channels written to <slot>.AO<channel>; two DO lines written to <slot>.DO and wired back to
' <slot>.DI. The firmware version is <slot>.FIRMWARE. Non-zero returns are PACNET.ErrCode.
Namespace pac8026WNet

    Public Class pac8026W

        Private Const Card As Integer = 8026

        ' The AI gains 0-4: +/-10 V, +/-5 V, +/-2.5 V, +/-1.25 V, +/-20 mA.
        Private Shared ReadOnly aiRange() As Double = {10, 5, 2.5, 1.25, 20}
        ' The AO gains 0-4: +/-10 V, +/-5 V, 0-10 V, 0-5 V, 0-20 mA.
        Private Shared ReadOnly aoLow() As Double = {-10, -5, 0, 0, 0}
        Private Shared ReadOnly aoHigh() As Double = {10, 5, 10, 5, 20}

        Public Shared Function LibVersion() As Integer
            Return &H100
        End Function

        Public Shared Function LibDate() As String
            Return "2026/12/15"
        End Function

        Public Shared Function Init(ByVal slot As Integer) As Integer
            If Not CardSlot.Holds(slot, Card) Then Return PACNET.ErrCode.InvalidSlot
            Return 0
        End Function

        Public Shared Function FirmwareVersion(ByVal slot As Integer) As Integer
            Return CInt(Rack.Read(slot, "FIRMWARE"))
        End Function

        Public Shared Function ReadAI(ByVal slot As Integer, ByVal channel As Integer, ByVal gain As Short, ByRef value As Single) As Integer
            If Init(slot) <> 0 Then Return PACNET.ErrCode.InvalidSlot
            If channel < 0 OrElse channel > 5 Then Return PACNET.ErrCode.InvalidChannel
            If gain < 0 OrElse gain > 4 Then Return PACNET.ErrCode.OutOfRange
            value = CSng(Math.Max(-aiRange(gain), Math.Min(aiRange(gain), Rack.Read(slot, "AI" & channel))))
            Return 0
        End Function

        Public Shared Function WriteAO(ByVal slot As Integer, ByVal channel As Short, ByVal gain As Short, ByVal value As Single) As Integer
            If Init(slot) <> 0 Then Return PACNET.ErrCode.InvalidSlot
            If channel < 0 OrElse channel > 1 Then Return PACNET.ErrCode.InvalidChannel
            If gain < 0 OrElse gain > 4 OrElse value < aoLow(gain) OrElse value > aoHigh(gain) Then Return PACNET.ErrCode.OutOfRange
            Rack.Write(slot, "AO" & channel, value)
            Return 0
        End Function

        Public Shared Function WriteDO(ByVal slot As Integer, ByVal value As Short) As Integer
            If Init(slot) <> 0 Then Return PACNET.ErrCode.InvalidSlot
            If value < 0 OrElse value > 3 Then Return PACNET.ErrCode.OutOfRange
            Rack.Write(slot, "DO", value)
            Rack.Write(slot, "DI", value)
            Return 0
        End Function

        ' diIn and doOut get the DI and DO values; diBits one byte a DI line. The card's DIO has
        ' no gain: that array is left as given.
        Public Shared Function ReadDIO(ByVal slot As Integer, ByRef diIn As Short, ByRef doOut As Short, ByVal gain() As Byte, ByVal diBits() As Byte) As Integer
            If Init(slot) <> 0 Then Return PACNET.ErrCode.InvalidSlot
            diIn = CShort(Rack.Read(slot, "DI"))
            doOut = CShort(Rack.Read(slot, "DO"))
            For i As Integer = 0 To diBits.Length - 1
                diBits(i) = CByte((diIn >> i) And 1)
            Next
            Return 0
        End Function
    End Class
End Namespace
