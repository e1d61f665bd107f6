' Stand-in for the PACNET device library: the outputs of the modules (AO, DO read back, their
' power-on and safe values) and the module watchdog, kept in the rack (see Modules.vb and
' Watchdog.vb). AO values are within -10 to +10; a watchdog timeout is 1-255 (0.1 s).
Namespace PACNET

    Partial Public Class PAC_IO

        Public Shared Function WriteAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByVal value As Single) As Boolean
            Return Modules.WriteAO(handle, slot, channel, total, value)
        End Function

        Public Shared Function ReadAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As Single) As Boolean
            Return Modules.ReadAO(handle, slot, channel, total, value)
        End Function

        Public Shared Function WriteModulePowerOnValueAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByVal value As Single) As Boolean
            Return Modules.WriteAO(handle, slot, channel, total, value, "POWERON_AO")
        End Function

        Public Shared Function ReadModulePowerOnValueAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As Single) As Boolean
            Return Modules.ReadAO(handle, slot, channel, total, value, "POWERON_AO")
        End Function

        Public Shared Function WriteModuleSafeValueAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByVal value As Single) As Boolean
            Return Modules.WriteAO(handle, slot, channel, total, value, "SAFE_AO")
        End Function

        Public Shared Function ReadModuleSafeValueAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As Single) As Boolean
            Return Modules.ReadAO(handle, slot, channel, total, value, "SAFE_AO")
        End Function

        Public Shared Function ReadDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            value = Modules.ReadBits(slot, "DO", total)
            Return True
        End Function

        Public Shared Function ReadDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            Return ReadDO(handle, slot, total, value)
        End Function

        Private Shared Function SetDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal name As String, ByVal value As UInteger) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            If (value And Not Modules.Mask(total)) <> 0 Then Return Modules.Fail(ErrCode.OutOfRange)
            Rack.Write(slot, name, value)
            Return True
        End Function

        Private Shared Function GetDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal name As String, ByRef value As Long) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            value = Modules.ReadBits(slot, name, total)
            Return True
        End Function

        Public Shared Function WriteModulePowerOnValueDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return SetDO(handle, slot, total, "POWERON_DO", value)
        End Function

        Public Shared Function WriteModulePowerOnValueDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return SetDO(handle, slot, total, "POWERON_DO", value)
        End Function

        Public Shared Function ReadModulePowerOnValueDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As Long) As Boolean
            Return GetDO(handle, slot, total, "POWERON_DO", value)
        End Function

        Public Shared Function ReadModulePowerOnValueDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As Long) As Boolean
            Return GetDO(handle, slot, total, "POWERON_DO", value)
        End Function

        Public Shared Function WriteModuleSafeValueDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return SetDO(handle, slot, total, "SAFE_DO", value)
        End Function

        Public Shared Function WriteModuleSafeValueDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return SetDO(handle, slot, total, "SAFE_DO", value)
        End Function

        Public Shared Function ReadModuleSafeValueDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As Long) As Boolean
            Return GetDO(handle, slot, total, "SAFE_DO", value)
        End Function

        Public Shared Function ReadModuleSafeValueDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As Long) As Boolean
            Return GetDO(handle, slot, total, "SAFE_DO", value)
        End Function

        ' Configuring starts the count from now. The callers pass 0 for ifail, whose role they leave
        ' open; it is not used.
        Public Shared Function SetModuleWDTConfig(ByVal handle As IntPtr, ByVal slot As Integer, ByVal enable As Short, ByVal timeout As Integer, ByVal ifail As Integer) As Boolean
            ' In this stub a timeout is noticed only when a later call checks this slot, because
            ' Watchdog.Trip runs from Modules.Check; a real module's watchdog counts down on its
            ' own, with no call from the host needed.
            If Not Modules.Check(handle, slot, 1) Then Return False
            If timeout < 1 OrElse timeout > 255 Then Return Modules.Fail(ErrCode.OutOfRange)
            Rack.Write(slot, "WDT_ENABLE", If(enable <> 0, 1, 0))
            Rack.Write(slot, "WDT_TIMEOUT", timeout)
            Rack.Write(slot, "WDT_LAST", Watchdog.Clock())
            Return True
        End Function

        Public Shared Function GetModuleWDTConfig(ByVal handle As IntPtr, ByVal slot As Integer, ByRef enable As Short, ByRef timeout As Integer, ByRef status As Integer) As Boolean
            If Not Modules.Check(handle, slot, 1) Then Return False
            enable = CShort(Rack.Read(slot, "WDT_ENABLE"))
            timeout = CInt(Rack.Read(slot, "WDT_TIMEOUT"))
            status = CInt(Rack.Read(slot, "WDT_STATUS"))
            Return True
        End Function

        Public Shared Function ResetModuleWDT(ByVal handle As IntPtr, ByVal slot As Integer) As Boolean
            If Not Modules.Check(handle, slot, 1) Then Return False
            Rack.Write(slot, "WDT_STATUS", 0)
            Rack.Write(slot, "WDT_LAST", Watchdog.Clock())
            Return True
        End Function

        Public Shared Function RefreshModuleWDT(ByVal handle As IntPtr, ByVal slot As Integer) As Boolean
            If Not Modules.Check(handle, slot, 1) Then Return False
            Rack.Write(slot, "WDT_LAST", Watchdog.Clock())
            Return True
        End Function
    End Class
End Namespace
