' Stand-in for the station logger DX4Win (dx4win.exe) and the virtual serial port emulator
' (VSPEmulator.exe), host programs that these machines lack. It does nothing but stay running
' until it is ended, so that the starter can start it, find it by name and end it.
Module Standin

    Sub Main()
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

End Module
