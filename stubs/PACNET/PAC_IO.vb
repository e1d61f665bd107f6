' Stand-in for the PACNET device library: the I/O calls of the modules in the controller's slots
' and on serial ports, computed from the rack (see Modules.vb).
Namespace PACNET

    Partial Public Class PAC_IO

        Public Shared Function PAC_REMOTE_IO(ByVal address As Integer) As Integer
            Return Modules.RemoteBase + address
        End Function

        ''' <summary>
        ''' This stub takes the DI bits from the rack file, masked to the low total bits. The PACNET
        ''' library reads them from the module's input lines instead, so here they change only when
        ''' the rack is written.
        ''' </summary>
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

        Public Shared Function ReadDIO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal diTotal As Integer, ByVal doTotal As Integer, ByRef diValue As UInteger, ByRef doValue As UInteger) As Boolean
            If Not Modules.Check(handle, slot, diTotal) OrElse Not Modules.Check(handle, slot, doTotal) Then Return False
            diValue = Modules.ReadBits(slot, "DI", diTotal)
            doValue = Modules.ReadBits(slot, "DO", doTotal)
            Return True
        End Function

        Public Shared Function ReadDIO_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal diTotal As Integer, ByVal doTotal As Integer, ByRef diValue As UInteger, ByRef doValue As UInteger) As Boolean
            Return ReadDIO(handle, slot, diTotal, doTotal, diValue, doValue)
        End Function

        ' The counter calls take (channel, total): the counter is rack key CNT<channel>, and the
        ' channel must be below the module's channel count.
        Private Shared Function CheckCounter(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            Return (channel >= 0 AndAlso channel < total) OrElse Modules.Fail(ErrCode.InvalidChannel)
        End Function

        Public Shared Function ReadDICNT(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            If Not CheckCounter(handle, slot, channel, total) Then Return False
            value = CUInt(Rack.Read(slot, "CNT" & channel))
            Return True
        End Function

        Public Shared Function ReadDICNT_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            Return ReadDICNT(handle, slot, channel, total, value)
        End Function

        Public Shared Function ClearDICNT(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer) As Boolean
            If Not CheckCounter(handle, slot, channel, total) Then Return False
            Rack.Write(slot, "CNT" & channel, 0)
            Return True
        End Function

        Public Shared Function ClearDICNT_MF(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer) As Boolean
            Return ClearDICNT(handle, slot, channel, total)
        End Function

        ' The counter module's calls take only the channel: any of the 32 a module can have.
        Public Shared Function ReadCNT(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef count As UInteger) As Boolean
            Return ReadDICNT(handle, slot, channel, 32, count)
        End Function

        Public Shared Function ClearCNT(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short) As Boolean
            Return ClearDICNT(handle, slot, channel, 32)
        End Function

        ' The overflow of counter <channel> is rack key OVF<channel>.
        Public Shared Function ReadCNTOverflow(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Short, ByRef overflow As Integer) As Boolean
            If Not CheckCounter(handle, slot, channel, 32) Then Return False
            overflow = CInt(Rack.Read(slot, "OVF" & channel))
            Return True
        End Function
    End Class
End Namespace
