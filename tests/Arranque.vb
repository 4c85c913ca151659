Imports System.Diagnostics

''' <summary>
''' Smoke test: runs the built program under mono and expects it still running after five seconds.
''' </summary>
Public Class Arranque
    <Fact>
    Public Sub ElProgramaArrancaYSigueAbierto()
        Dim programa As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AplicacinFinal.exe") & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False on timeout, so a crash at start fails here.
            Assert.False(programa.WaitForExit(5000), "the program ended on start")
        Finally
            ' Kills the process only if it is still running, leaving none behind.
            If Not programa.HasExited Then programa.Kill()
        End Try
    End Sub
End Class
