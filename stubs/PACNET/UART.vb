' Stand-in for the PACNET device library: the codes of the last error that this stand-in sets.
Namespace PACNET

    Public Enum ErrCode As UInteger
        NoError = 0
        InvalidHandle = 1
        InvalidSlot = 2
        InvalidChannel = 3
        OutOfRange = 4
        OpenFailed = 5
    End Enum

    Public Class ErrHandling
        Public Shared Function GetLastError() As UInteger
            Return Modules.LastError
        End Function
    End Class

    Public Class UART
        Public Shared Function Open(ByVal connection As String) As IntPtr
            Return Modules.Open(connection)
        End Function

        Public Shared Function Close(ByVal handle As IntPtr) As Boolean
            Return Modules.Close(handle)
        End Function
    End Class
End Namespace
