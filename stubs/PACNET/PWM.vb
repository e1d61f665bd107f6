' Stand-in for the PACNET device library: the PWM modules, eight channels each, kept in the rack
' as PWM_FREQ<n> (1-500000 Hz), PWM_DUTY<n> (0-100 %), PWM_COUNT<n> (burst count 1-65535),
' PWM_MODE<n> (0 burst count, 1 continuous) and PWM_START (the mask of running channels);
' SavePWMConfig keeps the settings as SAVED_PWM_*<n>. Settings outside these ranges fail.
Namespace PACNET

    Public Class PWM

        Private Const Channels As Integer = 8

        Private Shared Function SetValue(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal name As String, ByVal value As Double, ByVal low As Double, ByVal high As Double) As Boolean
            If Not Modules.Check(handle, slot, Channels) Then Return False
            If channel < 0 OrElse channel >= Channels Then Return Modules.Fail(ErrCode.InvalidChannel)
            If Not (value >= low AndAlso value <= high) Then Return Modules.Fail(ErrCode.OutOfRange)
            Rack.Write(slot, name & channel, value)
            Return True
        End Function

        Private Shared Function GetValue(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal name As String, ByRef value As Double) As Boolean
            If Not Modules.Check(handle, slot, Channels) Then Return False
            If channel < 0 OrElse channel >= Channels Then Return Modules.Fail(ErrCode.InvalidChannel)
            value = Rack.Read(slot, name & channel)
            Return True
        End Function

        Public Shared Function SetPWMFrequency(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal frequency As UInteger) As Boolean
            Return SetValue(handle, slot, channel, "PWM_FREQ", frequency, 1, 500000)
        End Function

        Public Shared Function GetPWMFrequency(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef frequency As UInteger) As Boolean
            Dim value As Double
            If Not GetValue(handle, slot, channel, "PWM_FREQ", value) Then Return False
            frequency = CUInt(value)
            Return True
        End Function

        Public Shared Function SetPWMDuty(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal duty As Single) As Boolean
            Return SetValue(handle, slot, channel, "PWM_DUTY", CDbl(CDec(duty)), 0, 100)
        End Function

        Public Shared Function GetPWMDuty(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef duty As Single) As Boolean
            Dim value As Double
            If Not GetValue(handle, slot, channel, "PWM_DUTY", value) Then Return False
            duty = CSng(value)
            Return True
        End Function

        Public Shared Function SetPWMPulseCount(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal count As Integer) As Boolean
            Return SetValue(handle, slot, channel, "PWM_COUNT", count, 1, 65535)
        End Function

        Public Shared Function GetPWMPulseCount(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef count As Integer) As Boolean
            Dim value As Double
            If Not GetValue(handle, slot, channel, "PWM_COUNT", value) Then Return False
            count = CInt(value)
            Return True
        End Function

        Public Shared Function SetPWMMode(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByVal mode As Short) As Boolean
            Return SetValue(handle, slot, channel, "PWM_MODE", mode, 0, 1)
        End Function

        Public Shared Function GetPWMMode(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef mode As Integer) As Boolean
            Dim value As Double
            If Not GetValue(handle, slot, channel, "PWM_MODE", value) Then Return False
            mode = CInt(value)
            Return True
        End Function

        ''' <summary>
        ''' This stub only stores the mask in the rack and generates no pulses. The PACNET library
        ''' instead starts the module's PWM outputs on the channels the mask selects.
        ''' </summary>
        Public Shared Function SetPWMStart(ByVal handle As IntPtr, ByVal slot As Integer, ByVal mask As Short) As Boolean
            If Not Modules.Check(handle, slot, Channels) Then Return False
            If (mask And Not Modules.Mask(Channels)) <> 0 Then Return Modules.Fail(ErrCode.OutOfRange)
            Rack.Write(slot, "PWM_START", mask)
            Return True
        End Function

        ' One byte a channel, 1 or 0: the channels running by the start mask, and the DI bits.
        Public Shared Function GetPWMDIOStatus(ByVal handle As IntPtr, ByVal slot As Integer, ByVal running() As Byte, ByVal di() As Byte) As Boolean
            If Not Modules.Check(handle, slot, Channels) Then Return False
            Dim start As UInteger = Modules.ReadBits(slot, "PWM_START", Channels)
            Dim inputs As UInteger = Modules.ReadBits(slot, "DI", Channels)
            For channel As Integer = 0 To Channels - 1
                running(channel) = CByte((start >> channel) And 1UI)
                di(channel) = CByte((inputs >> channel) And 1UI)
            Next
            Return True
        End Function

        Public Shared Function SavePWMConfig(ByVal handle As IntPtr, ByVal slot As Integer) As Boolean
            If Not Modules.Check(handle, slot, Channels) Then Return False
            For channel As Integer = 0 To Channels - 1
                For Each name As String In {"PWM_FREQ", "PWM_DUTY", "PWM_COUNT", "PWM_MODE"}
                    Rack.Write(slot, "SAVED_" & name & channel, Rack.Read(slot, name & channel))
                Next
            Next
            Return True
        End Function
    End Class
End Namespace
