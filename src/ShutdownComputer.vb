' Ends the session by starting the Windows shutdown command: -s powers off and -r restarts, each
' with no delay, and -l logs off.
Imports System.Diagnostics
Imports System.Management
Imports System.Windows.Forms

Public Class ShutdownComputer
    Sub Shutdown()

        Process.Start("shutdown", "-s -t 00")
    End Sub

    Sub Restart()
        Process.Start("shutdown", "-r -t 00")
    End Sub

    Sub LogOff()
        Process.Start("shutdown", "-l")
    End Sub

End Class
