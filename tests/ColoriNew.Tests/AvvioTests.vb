Imports System.Diagnostics

Public Class AvvioTests
    ''' <summary>
    ''' Started as the README starts it, the program comes up with its main window and keeps
    ''' running.
    ''' </summary>
    <Fact> Public Sub TheProgramStartsWithItsMainWindow()
        ' The program is run with mono from the build folder, with standard error captured so that
        ' the failure message can show what it printed.
        Dim Avvio As New ProcessStartInfo("mono", "ColoriNew.exe") With {.UseShellExecute = False, .WorkingDirectory = Cartella, .RedirectStandardError = True}
        Using Programma = Process.Start(Avvio)
            Dim Errori = Programma.StandardError.ReadToEndAsync()
            Dim Trovata = False
            ' The loop checks every half second, up to 60 times, for a window with the main title;
            ' any output from xdotool counts as a match, and the loop stops early if the program
            ' exits.
            For Prova = 1 To 60
                Threading.Thread.Sleep(500)
                Using Cerca = Process.Start(New ProcessStartInfo("xdotool", "search --name ""Seleziona il Colore e clicca""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Trovata = Cerca.StandardOutput.ReadToEnd().Trim() <> ""
                End Using
                If Trovata OrElse Programma.HasExited Then Exit For
            Next
            ' The extra second checks that the program stays alive after its window appears; a
            ' live program is killed so that no window outlives the test.
            Threading.Thread.Sleep(1000)
            Dim Vivo = Not Programma.HasExited
            If Vivo Then Programma.Kill()
            Assert.True(Trovata AndAlso Vivo, "window found: " & Trovata & ", still running: " & Vivo & vbLf & Errori.Result)
        End Using
    End Sub
End Class
