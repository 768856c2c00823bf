Public Class StartTest
    ''' <summary>
    ''' Starts the built FahrMal.exe as the README does and waits for its main window under the
    ''' test's X display, then makes sure the process is still alive.
    ''' </summary>
    <Fact>
    Public Sub ProgrammStartetMitHauptfenster()
        Dim programm As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(FahrMal.Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            Dim fensterDa As Boolean = False
            Dim ende As DateTime = DateTime.Now.AddSeconds(60)
            While Not fensterDa And Not programm.HasExited And DateTime.Now < ende
                Threading.Thread.Sleep(500)
                Dim fenster As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                fensterDa = fenster.StandardOutput.ReadToEnd().Contains("FahrMal. V02")
                fenster.WaitForExit()
            End While
            Assert.True(fensterDa, "Das Hauptfenster ist nicht erschienen.")
            Threading.Thread.Sleep(3000)
            Assert.False(programm.HasExited, "Das Programm ist beendet worden.")
        Finally
            If Not programm.HasExited Then programm.Kill()
            programm.WaitForExit()
        End Try
    End Sub
End Class
