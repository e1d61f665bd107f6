' Stand-in for the PACNET device library: the I/O calls of the modules in the controller's slots
' and on serial ports, computed from the rack (see Modules.vb).
Namespace PACNET

    Partial Public Class PAC_IO

        Public Shared Function PAC_REMOTE_IO(ByVal address As Integer) As Integer
            Return Modules.RemoteBase + address
        End Function

        Public Shared Function ReadDI(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            value = Modules.ReadBits(slot, "DI", total)
            Return True
        End Function

        Public Shared Function ReadDI_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            Return ReadDI(handle, slot, total, value)
        End Function

        Public Shared Function WriteDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return Modules.WriteDO(handle, slot, total, value)
        End Function

        Public Shared Function WriteDO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            Return Modules.WriteDO(handle, slot, total, value)
        End Function
    End Class
End Namespace
