' Stand-in for the pac8014WNet device library: an analog input card of 16 single-ended or 8
' differential channels (rack key JUMPER 1 or 0) with a 16-bit converter and a sampling FIFO
' that a magic scan fills from a list of channels. Inputs: AI<n> in volts (mA at gain 4),
' FIRMWARE_L1, FIRMWARE_L2, and the calibration GAIN<g> and OFFSET<g> of each gain code; the
' scan's configuration and state are kept under SCAN.*.
Namespace pac8014WNet

    Public Class pac8014W

        Private Const NoCard As Short = -1
        Private Const InvalidChannel As Short = -2
        Private Const OutOfRange As Short = -3
        Private Const NotStarted As Short = -4

        ' The scan's sample clock: a sample rate is the clock over a whole divisor.
        Private Const Clock As Double = 10000000

        ' The full scale of gain codes 0-4: +/-10 V, 5 V, 2.5 V, 1.25 V and +/-20 mA.
        Private Shared ReadOnly FullScale() As Single = {10, 5, 2.5, 1.25, 20}

        Public Shared Function Init(ByVal slot As Short) As Integer
            Return If(CardSlot.Holds(slot, 8014), 0, NoCard)
        End Function

        Public Shared Function LibVersion() As Short
            Return &H100
        End Function

        Public Shared Function FirmwareVer_L1(ByVal slot As Short) As Short
            Return CShort(Rack.Read(slot, "FIRMWARE_L1"))
        End Function

        Public Shared Function FirmwareVer_L2(ByVal slot As Short) As Short
            Return CShort(Rack.Read(slot, "FIRMWARE_L2"))
        End Function

        ' 1 single-ended, 0 differential.
        Public Shared Function SingleEndJumper(ByVal slot As Short) As Short
            Return If(Rack.Read(slot, "JUMPER") = 1, 1S, 0S)
        End Function

        Private Shared Function Channels(ByVal slot As Short) As Short
            Return If(SingleEndJumper(slot) = 1, 16S, 8S)
        End Function

        Public Shared Function ReadGainOffset(ByVal slot As Short, ByVal gain As Short, ByRef gainValue As UShort, ByRef offset As Short) As Short
            If Init(slot) <> 0 Then Return NoCard
            If gain < 0 OrElse gain > 4 Then Return OutOfRange
            gainValue = CUShort(Rack.Read(slot, "GAIN" & gain))
            offset = CShort(Rack.Read(slot, "OFFSET" & gain))
            Return 0
        End Function

        ' What the converter gives for channel ch under a gain: full scale is +/-32767.
        Private Shared Function Sample(ByVal slot As Short, ByVal ch As Short, ByVal gain As Short) As Short
            Return CShort(Math.Max(-32767, Math.Min(32767, Math.Round(Rack.Read(slot, "AI" & ch) / FullScale(gain) * 32767))))
        End Function

        Public Shared Function CalibrateData(ByVal slot As Short, ByVal gain As Short, ByVal hex As Short, ByRef value As Single) As Short
            If gain < 0 OrElse gain > 4 Then Return OutOfRange
            value = CSng(hex * FullScale(gain) / 32767)
            Return 0
        End Function

        Public Shared Function ReadAI(ByVal slot As Short, ByVal ch As Short, ByVal gain As Short, ByRef value As Single) As Short
            If Init(slot) <> 0 Then Return NoCard
            If ch < 0 OrElse ch >= Channels(slot) Then Return InvalidChannel
            If gain < 0 OrElse gain > 4 OrElse Math.Abs(Rack.Read(slot, "AI" & ch)) > FullScale(gain) Then Return OutOfRange
            Return CalibrateData(slot, gain, Sample(slot, ch, gain), value)
        End Function

        ' Keeps the scan list and gives the sample rate the clock makes of the one asked for.
        Public Shared Function ConfigMagicScan(ByVal slot As Short, ByVal chs() As Short, ByVal gains() As Short, ByVal count As Short,
                                               ByVal rate As Single, ByVal mode As Short, ByVal source As Short, ByVal state As Short,
                                               ByRef realRate As Single) As Short
            If Init(slot) <> 0 Then Return NoCard
            If count < 1 OrElse count > 16 Then Return InvalidChannel
            For i As Integer = 0 To count - 1
                If chs(i) < 0 OrElse chs(i) >= Channels(slot) Then Return InvalidChannel
                If gains(i) < 0 OrElse gains(i) > 4 Then Return OutOfRange
            Next
            If rate <= 0 OrElse rate > Clock OrElse mode < 1 OrElse mode > 2 OrElse source < 0 OrElse source > 2 OrElse state < 0 OrElse state > 1 Then Return OutOfRange
            realRate = CSng(Clock / Math.Round(Clock / rate))
            For i As Integer = 0 To count - 1
                Rack.Write(slot, "SCAN.CH" & i, chs(i))
                Rack.Write(slot, "SCAN.GAIN" & i, gains(i))
            Next
            Rack.Write(slot, "SCAN.COUNT", count)
            Rack.Write(slot, "SCAN.RATE", realRate)
            Rack.Write(slot, "SCAN.RUN", 0)
            Return 0
        End Function

        Public Shared Function StartMagicScan(ByVal slot As Short) As Short
            If Init(slot) <> 0 Then Return NoCard
            If Rack.Read(slot, "SCAN.COUNT") = 0 Then Return NotStarted
            Rack.Write(slot, "SCAN.RUN", 1)
            Return 0
        End Function

        Public Shared Function StopMagicScan(ByVal slot As Short) As Short
            If Init(slot) <> 0 Then Return NoCard
            Rack.Write(slot, "SCAN.RUN", 0)
            Return 0
        End Function

        ' Fills the buffer with target samples of the scan list in turn, taking the time the
        ' card takes to sample them at the scan's rate.
        Public Shared Function ReadFIFO_BlockMode(ByVal slot As Short, ByVal buffer() As Short, ByVal target As Short, ByRef count As Long) As Short
            count = 0
            If Init(slot) <> 0 Then Return NoCard
            If Rack.Read(slot, "SCAN.RUN") <> 1 Then Return NotStarted
            If target < 1 OrElse target > buffer.Length Then Return OutOfRange
            Dim total As Integer = CInt(Rack.Read(slot, "SCAN.COUNT"))
            Dim samples(total - 1) As Short
            For i As Integer = 0 To total - 1
                samples(i) = Sample(slot, CShort(Rack.Read(slot, "SCAN.CH" & i)), CShort(Rack.Read(slot, "SCAN.GAIN" & i)))
            Next
            For i As Integer = 0 To target - 1
                buffer(i) = samples(i Mod total)
            Next
            Threading.Thread.Sleep(CInt(target * 1000 / Rack.Read(slot, "SCAN.RATE")))
            count = target
            Return 0
        End Function
    End Class
End Namespace
