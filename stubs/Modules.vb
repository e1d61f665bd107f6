' Stand-in: what the PACNET and XPacNET stand-ins share for the modules they address: the
' handles of UART.Open / uart_Open, the slot codes, channel counts, the last error and the DI/DO
' lines kept in the rack.
Friend Module Modules

    ' PAC_REMOTE_IO(address) gives RemoteBase + address: the slot code of a remote module.
    Friend Const RemoteBase As Integer = 1000

    Private ReadOnly openHandles As New HashSet(Of IntPtr)
    Private lastHandle As Integer = 0

    Friend Property LastError As PACNET.ErrCode

    Friend Function Fail(ByVal code As PACNET.ErrCode) As Boolean
        LastError = code
        Return False
    End Function

    ' "" gives the controller's bus, "PORT,BAUD" a serial port; anything else IntPtr(-1).
    Friend Function Open(ByVal connection As String) As IntPtr
        Dim parts() As String = If(connection, "").Split(","c)
        Dim baud As Integer
        If connection <> "" AndAlso Not (parts.Length = 2 AndAlso parts(0).Trim() <> "" AndAlso
                                          Integer.TryParse(parts(1), baud) AndAlso baud > 0) Then
            Fail(PACNET.ErrCode.OpenFailed)
            Return New IntPtr(-1)
        End If
        lastHandle += 1
        openHandles.Add(New IntPtr(lastHandle))
        Return New IntPtr(lastHandle)
    End Function

    Friend Function Close(ByVal handle As IntPtr) As Boolean
        Return openHandles.Remove(handle) OrElse Fail(PACNET.ErrCode.InvalidHandle)
    End Function

    Friend Function IsOpen(ByVal handle As IntPtr) As Boolean
        Return openHandles.Contains(handle) OrElse Fail(PACNET.ErrCode.InvalidHandle)
    End Function

    ' IntPtr.Zero serves the slots 0-7 of the controller; an open handle serves them and the
    ' remote modules. A channel count is the number of bits read or written, 1-32.
    Friend Function Check(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer) As Boolean
        Dim isLocal As Boolean = slot >= 0 AndAlso slot <= 7
        If Not isLocal AndAlso (slot < RemoteBase OrElse slot > RemoteBase + 255) Then Return Fail(PACNET.ErrCode.InvalidSlot)
        If Not openHandles.Contains(handle) AndAlso Not (handle = IntPtr.Zero AndAlso isLocal) Then Return Fail(PACNET.ErrCode.InvalidHandle)
        If total < 1 OrElse total > 32 Then Return Fail(PACNET.ErrCode.InvalidChannel)
        Watchdog.Trip(slot)
        LastError = PACNET.ErrCode.NoError
        Return True
    End Function

    Friend Function Mask(ByVal total As Integer) As UInteger
        Return CUInt((1UL << total) - 1UL)
    End Function

    Friend Function ReadBits(ByVal slot As Integer, ByVal name As String, ByVal total As Integer) As UInteger
        Return CUInt(CULng(Rack.Read(slot, name)) And Mask(total))
    End Function

    ' A module's outputs are wired back to its inputs: what is written to DO is read on DI.
    Friend Function WriteDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
        If Not Check(handle, slot, total) Then Return False
        If (value And Not Mask(total)) <> 0 Then Return Fail(PACNET.ErrCode.OutOfRange)
        Rack.Write(slot, "DO", value)
        Rack.Write(slot, "DI", value)
        Return True
    End Function

    ' AO channel n of a module is AO<n> (its power-on and safe values POWERON_AO<n> and
    ' SAFE_AO<n>), within +-AORange (volts).
    Friend Const AORange As Single = 10

    Friend Function WriteAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByVal value As Single, Optional ByVal name As String = "AO") As Boolean
        If Not Check(handle, slot, total) Then Return False
        If channel < 0 OrElse channel >= total Then Return Fail(PACNET.ErrCode.InvalidChannel)
        If Not (Math.Abs(value) <= AORange) Then Return Fail(PACNET.ErrCode.OutOfRange)
        Rack.Write(slot, name & channel, CDbl(CDec(value)))
        Return True
    End Function

    Friend Function ReadAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As Single, Optional ByVal name As String = "AO") As Boolean
        If Not Check(handle, slot, total) Then Return False
        If channel < 0 OrElse channel >= total Then Return Fail(PACNET.ErrCode.InvalidChannel)
        value = CSng(Rack.Read(slot, name & channel))
        Return True
    End Function
End Module
