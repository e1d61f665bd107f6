' Stand-in for the XPacNET device library: the same modules as PACNET (see Modules.vb), plus the
' DIO latches, AO, the raw commands of a remote module on a serial port and its string bytes.
Imports System.Globalization
Imports System.Text

Namespace XPacNET

    Public Class XPac

        Public Shared Function uart_Open(ByVal connection As String) As IntPtr
            Return Modules.Open(connection)
        End Function

        Public Shared Function uart_Close(ByVal handle As IntPtr) As Boolean
            Return Modules.Close(handle)
        End Function

        Public Shared Function pac_GetLastError() As UInteger
            Return Modules.LastError
        End Function

        Public Shared Function PAC_REMOTE_IO(ByVal address As Integer) As Integer
            Return Modules.RemoteBase + address
        End Function

        Public Shared Function pac_GetBit(ByVal value As Integer, ByVal bit As Integer) As Boolean
            Return ((value >> bit) And 1) = 1
        End Function

        Public Shared Function pac_ReadDI(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByRef value As UInteger) As Boolean
            If Not Modules.Check(handle, slot, total) Then Return False
            value = Modules.ReadBits(slot, "DI", total)
            Return True
        End Function

        Public Shared Function pac_ReadDIO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal diTotal As Integer, ByVal doTotal As Integer, ByRef diValue As UInteger, ByRef doValue As UInteger) As Boolean
            If Not (Modules.Check(handle, slot, diTotal) AndAlso Modules.Check(handle, slot, doTotal)) Then Return False
            Latch(slot)
            diValue = Modules.ReadBits(slot, "DI", diTotal)
            doValue = Modules.ReadBits(slot, "DO", doTotal)
            Return True
        End Function

        Public Shared Function pac_WriteDO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal total As Integer, ByVal value As UInteger) As Boolean
            If Not Modules.WriteDO(handle, slot, total, value) Then Return False
            Latch(slot)
            Return True
        End Function

        ' Since the last clear, a bit of the high latch (DIHIGH, DOHIGH) is set once the line was
        ' seen 1, a bit of the low latch (DILOW, DOLOW) once it was seen 0; every DIO call sees them.
        Private Shared Sub Latch(ByVal slot As Integer)
            For Each name As String In {"DI", "DO"}
                Dim value As UInteger = Modules.ReadBits(slot, name, 32)
                Rack.Write(slot, name & "HIGH", Modules.ReadBits(slot, name & "HIGH", 32) Or value)
                Rack.Write(slot, name & "LOW", Modules.ReadBits(slot, name & "LOW", 32) Or Not value)
            Next
        End Sub

        ' latchType 0 reads the low latches, 1 the high ones.
        Public Shared Function pac_ReadDIOLatch(ByVal handle As IntPtr, ByVal slot As Integer, ByVal diTotal As Integer, ByVal doTotal As Integer, ByVal latchType As Integer, ByRef diLatch As UInteger, ByRef doLatch As UInteger) As Boolean
            If Not (Modules.Check(handle, slot, diTotal) AndAlso Modules.Check(handle, slot, doTotal)) Then Return False
            If latchType <> 0 AndAlso latchType <> 1 Then Return Modules.Fail(PACNET.ErrCode.OutOfRange)
            Latch(slot)
            Dim kind As String = If(latchType = 1, "HIGH", "LOW")
            diLatch = Modules.ReadBits(slot, "DI" & kind, diTotal)
            doLatch = Modules.ReadBits(slot, "DO" & kind, doTotal)
            Return True
        End Function

        Public Shared Function pac_ClearDIOLatch(ByVal handle As IntPtr, ByVal slot As Integer) As Boolean
            If Not Modules.Check(handle, slot, 1) Then Return False
            For Each name As String In {"DIHIGH", "DILOW", "DOHIGH", "DOLOW"}
                Rack.Write(slot, name, 0)
            Next
            Return True
        End Function

        Public Shared Function pac_WriteAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByVal value As Single) As Boolean
            Return Modules.WriteAO(handle, slot, channel, total, value)
        End Function

        Public Shared Function pac_ReadAO(ByVal handle As IntPtr, ByVal slot As Integer, ByVal channel As Integer, ByVal total As Integer, ByRef value As Single) As Boolean
            Return Modules.ReadAO(handle, slot, channel, total, value)
        End Function

        ' Answers as a remote module: "@AA" gives ">" and its DI in hex, "@AA" and hex digits sets
        ' its DO and gives ">", anything else "?AA". The reply goes into response, NUL-terminated.
        Public Shared Function uart_SendCmd(ByVal handle As IntPtr, ByVal command() As Byte, ByVal response() As Byte) As Boolean
            ' This stub sends nothing on a serial port and answers only the @AA forms, building
            ' the reply itself from the rack, whereas the library writes the command to the port
            ' and returns what the module on it answers.
            If Not Modules.IsOpen(handle) Then Return False
            Dim text As String = WideString(command)
            Dim reply As String = "?" & Mid(text, 2, 2)
            Dim address As Integer
            Dim value As UInteger
            If text.StartsWith("@") AndAlso text.Length >= 3 AndAlso
               Integer.TryParse(text.Substring(1, 2), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, address) Then
                Dim slot As Integer = PAC_REMOTE_IO(address)
                If text.Length = 3 Then
                    reply = ">" & Modules.ReadBits(slot, "DI", 32).ToString("X")
                ElseIf UInteger.TryParse(text.Substring(3), NumberStyles.AllowHexSpecifier, CultureInfo.InvariantCulture, value) AndAlso
                       Modules.WriteDO(handle, slot, 32, value) Then
                    reply = ">"
                End If
            End If
            Dim bytes() As Byte = AnsiString(reply)
            Array.Copy(bytes, response, Math.Min(bytes.Length, response.Length))
            Return True
        End Function

        Public Shared Function AnsiString(ByVal text As String) As Byte()
            Return Encoding.ASCII.GetBytes(text & ControlChars.NullChar)
        End Function

        Public Shared Function WideString(ByVal bytes() As Byte) As String
            Dim length As Integer = Array.IndexOf(bytes, CByte(0))
            Return Encoding.ASCII.GetString(bytes, 0, If(length < 0, bytes.Length, length))
        End Function
    End Class
End Namespace
