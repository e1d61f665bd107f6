' Stand-in: the module watchdog that the PACNET and XPacNET stand-ins share. While a module's
' watchdog is enabled (WDT_ENABLE), a module not refreshed within WDT_TIMEOUT (0.1 s) of its last
' refresh (WDT_LAST, seconds of this stand-in's clock) trips: WDT_STATUS 1, and its outputs take
' their safe values (SAFE_DO on DO and DI, SAFE_AO<n> on AO<n>). ResetModuleWDT clears the trip.
Friend Module Watchdog

    Friend Function Clock() As Double
        Return DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond
    End Function

    ' Modules.Check calls this before every call on a slot, so each call sees a trip that is due.
    Friend Sub Trip(ByVal slot As Integer)
        If Rack.Read(slot, "WDT_ENABLE") = 0 OrElse Rack.Read(slot, "WDT_STATUS") <> 0 Then Return
        If Clock() - Rack.Read(slot, "WDT_LAST") < Rack.Read(slot, "WDT_TIMEOUT") / 10 Then Return
        Rack.Write(slot, "WDT_STATUS", 1)
        Dim safe As Double = Rack.Read(slot, "SAFE_DO")
        If safe <> Rack.Read(slot, "DO") Then
            Rack.Write(slot, "DO", safe)
            Rack.Write(slot, "DI", safe)
        End If
        For channel As Integer = 0 To 31
            safe = Rack.Read(slot, "SAFE_AO" & channel)
            If safe <> Rack.Read(slot, "AO" & channel) Then Rack.Write(slot, "AO" & channel, safe)
        Next
    End Sub
End Module
