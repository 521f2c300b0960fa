' Stand-in for Capture.exe, the reader of the weighbridge indicator (a device that is not here).
' The real reader runs until it is stopped and writes the live weight into poids.ini; with no
' indicator there is no weight to read, so this one only keeps running, leaving poids.ini as it
' is (tests and tries write it themselves), until it is killed.
Imports System.Threading

Module Capture
    Sub Main()
        Do
            Thread.Sleep(Timeout.Infinite)
        Loop
    End Sub
End Module
