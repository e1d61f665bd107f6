' Stand-in for the pac8088WNet library: the 8-channel PWM output card in a controller slot, its
' settings and run state kept in the rack. The card times its pulses with a 40 MHz clock: a
' period and its high time are whole counts of it, which gives the real frequency and duty that
' GetRealPWMDuty_Deci reads back. A channel runs from its start until its stop, or in burst mode
' (mode 0) until its burst count has been sent at its real frequency.
Namespace pac8088WNet

    Public Class pac8088W

        Private Const Card As Integer = 8088
        Private Const Channels As Integer = 8
        Private Const Clock As Double = 40000000.0

        Private Shared Function Check(ByVal slot As Integer, ByVal channel As Integer) As Short
            Return CardSlot.Check(slot, Card, channel, Channels)
        End Function

        Private Shared Function Now() As Double
            Return DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond
        End Function

        ' The clock counts of one period; 0 while the channel has no frequency.
        Private Shared Function Period(ByVal slot As Integer, ByVal channel As Integer) As Double
            Dim hz As Double = Rack.Read(slot, "HZ" & channel)
            Return If(hz = 0, 0, Math.Round(Clock / hz))
        End Function

        Private Shared Function Running(ByVal slot As Integer, ByVal channel As Integer) As Boolean
            If Rack.Read(slot, "RUN" & channel) = 0 Then Return False
            If Rack.Read(slot, "MODE" & channel) = 1 Then Return True
            Dim ticks As Double = Period(slot, channel)
            Dim sent As Double = If(ticks = 0, 0, (Now() - Rack.Read(slot, "START" & channel)) * Clock / ticks)
            Return sent < Rack.Read(slot, "BURST" & channel)
        End Function

        Private Shared Sub Start(ByVal slot As Integer, ByVal channel As Integer, ByVal time As Double)
            Rack.Write(slot, "START" & channel, time)
            Rack.Write(slot, "RUN" & channel, 1)
        End Sub

        Private Shared Function Store(ByVal slot As Integer, ByVal channel As Short, ByVal name As String, ByVal value As Double, ByVal max As Double) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 AndAlso (value < 0 OrElse value > max) Then code = CardSlot.OutOfRange
            If code = 0 Then Rack.Write(slot, name & channel, value)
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

        Public Shared Function GetDI(ByVal slot As Integer, ByRef di As UShort, ByVal diArray() As Short) As Short
            Dim code As Short = Check(slot, 0)
            If code <> 0 Then Return code
            di = CUShort(CULng(Rack.Read(slot, "DI")) And &HFFUL)
            For channel As Integer = 0 To Channels - 1
                diArray(channel) = CShort((di >> channel) And 1)
            Next
            Return 0
        End Function

        Public Shared Function GetPWMActiveState(ByVal slot As Integer, ByRef active As Integer, ByVal states() As Integer) As Short
            Dim code As Short = Check(slot, 0)
            If code <> 0 Then Return code
            active = 0
            For channel As Integer = 0 To Channels - 1
                states(channel) = If(Running(slot, channel), 1, 0)
                active = active Or (states(channel) << channel)
            Next
            Return 0
        End Function

        Public Shared Function PWM_Start(ByVal slot As Integer, ByVal channel As Short) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 Then Start(slot, channel, Now())
            Return code
        End Function

        Public Shared Function PWM_Stop(ByVal slot As Integer, ByVal channel As Short) As Short
            Return Store(slot, channel, "RUN", 0, 0)
        End Function

        Public Shared Function SetBurstCount(ByVal slot As Integer, ByVal channel As Short, ByVal count As UShort) As Short
            Return Store(slot, channel, "BURST", count, UShort.MaxValue)
        End Function

        ' 0: disabled, 1: a trigger starts the channel, 2: a trigger stops it.
        Public Shared Function SetHardwareTrigChannel(ByVal slot As Integer, ByVal channel As Short, ByVal state As Integer) As Short
            ' TRIG is only stored here and read back by GetHardwareTrigChannel. Nothing in this
            ' stub starts or stops a channel when a trigger arrives, unlike the card, whose
            ' hardware trigger starts or stops the channel as set.
            Return Store(slot, channel, "TRIG", state, 2)
        End Function

        Public Shared Function GetHardwareTrigChannel(ByVal slot As Integer, ByVal channel As Short, ByRef state As Integer) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 Then state = CInt(Rack.Read(slot, "TRIG" & channel))
            Return code
        End Function

        ' 0: burst count, 1: continuous.
        Public Shared Function SetPWMCountMode(ByVal slot As Integer, ByVal channel As Short, ByVal mode As Byte) As Short
            Return Store(slot, channel, "MODE", mode, 1)
        End Function

        ' hz in Hz, duty in percent.
        Public Shared Function SetPWMDuty(ByVal slot As Integer, ByVal channel As Short, ByVal hz As UInteger, ByVal duty As UShort) As Short
            Dim code As Short = Check(slot, channel)
            If code = 0 AndAlso (hz = 0 OrElse hz > Clock / 2 OrElse duty > 100) Then code = CardSlot.OutOfRange
            If code <> 0 Then Return code
            Rack.Write(slot, "HZ" & channel, hz)
            Rack.Write(slot, "DUTY" & channel, duty)
            Return 0
        End Function

        ' The frequency and the duty the clock gives, in tenths of Hz and of a percent.
        Public Shared Function GetRealPWMDuty_Deci(ByVal slot As Integer, ByVal channel As Short, ByRef hz As UInteger, ByRef duty As UShort) As Short
            Dim code As Short = Check(slot, channel)
            If code <> 0 Then Return code
            Dim ticks As Double = Period(slot, channel)
            Dim high As Double = Math.Round(ticks * Rack.Read(slot, "DUTY" & channel) / 100)
            hz = If(ticks = 0, 0UI, CUInt(Math.Round(Clock / ticks * 10)))
            duty = If(ticks = 0, 0US, CUShort(Math.Round(high / ticks * 1000)))
            Return 0
        End Function

        Public Shared Function SetSyncChannel(ByVal slot As Integer, ByVal channel As Short, ByVal enable As Integer) As Short
            Return Store(slot, channel, "SYNC", enable, 1)
        End Function

        ' Starts all sync channels at one time.
        Public Shared Function Sync_Start(ByVal slot As Integer) As Short
            Dim code As Short = Check(slot, 0)
            If code <> 0 Then Return code
            Dim time As Double = Now()
            For channel As Integer = 0 To Channels - 1
                If Rack.Read(slot, "SYNC" & channel) = 1 Then Start(slot, channel, time)
            Next
            Return 0
        End Function

        Public Shared Function Sync_Stop(ByVal slot As Integer) As Short
            Dim code As Short = Check(slot, 0)
            If code <> 0 Then Return code
            For channel As Integer = 0 To Channels - 1
                If Rack.Read(slot, "SYNC" & channel) = 1 Then Rack.Write(slot, "RUN" & channel, 0)
            Next
            Return 0
        End Function
    End Class
End Namespace
