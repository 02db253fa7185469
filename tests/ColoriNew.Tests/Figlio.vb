Imports System.Diagnostics
Imports System.Runtime.CompilerServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs its steps in a child process, as the program would run them: the windows get a
''' thread and a process of their own, and a path that ends the program ends only the child.
''' </summary>
Public Module Figlio
    Private Const Segno As String = "COLORINEW_TEST_CHILD"

    ''' <summary>
    ''' In the test process: runs the calling test again in a child process and gives back what the
    ''' child printed, its exit code checked. In the child: Nothing, and the test goes on.
    ''' </summary>
    Public Function Esegui(ByVal Test As Object, <CallerMemberName> Optional ByVal Metodo As String = Nothing) As String
        If Environment.GetEnvironmentVariable(Segno) = "1" Then Return Nothing
        Dim Avvio As New ProcessStartInfo("mono", """" & GetType(Figlio).Assembly.Location & """ " & Test.GetType().FullName & " " & Metodo)
        Avvio.UseShellExecute = False
        Avvio.RedirectStandardOutput = True
        Avvio.RedirectStandardError = True
        Avvio.WorkingDirectory = Cartella
        Avvio.EnvironmentVariables(Segno) = "1"
        Using Processo = Process.Start(Avvio)
            Dim Errori = Processo.StandardError.ReadToEndAsync()
            Dim Uscita = Processo.StandardOutput.ReadToEndAsync()
            If Not Processo.WaitForExit(60000) Then Processo.Kill()
            Processo.WaitForExit()
            Assert.True(Processo.ExitCode = 0, Metodo & " ended with " & Processo.ExitCode & ":" & vbLf & Uscita.Result & Errori.Result)
            Return Uscita.Result
        End Using
    End Function

    ''' <summary>The folder of the built program, beside the tests.</summary>
    Public ReadOnly Property Cartella As String
        Get
            Return Path.GetDirectoryName(GetType(Figlio).Assembly.Location)
        End Get
    End Property

    ''' <summary>The child process: runs the test named on its command line.</summary>
    <STAThread> Public Function Main(ByVal Argomenti As String()) As Integer
        Try
            Dim Classe = GetType(Figlio).Assembly.GetType(Argomenti(0))
            Classe.GetMethod(Argomenti(1)).Invoke(Activator.CreateInstance(Classe), Nothing)
            Return 0
        Catch Errore As Reflection.TargetInvocationException
            Console.WriteLine(Errore.InnerException)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs (message boxes, a colour dialog, a window shown as a dialog) in
    ''' turn with Risposte, from a timer started before the click, and prints the title and text of
    ''' each.
    ''' </summary>
    Public Sub Rispondi(ByVal ParamArray Risposte As DialogResult())
        Dim DaDare As New Queue(Of DialogResult)(Risposte)
        Dim Risposta As Form = Nothing
        Dim Orologio As New Timer With {.Interval = 200}
        AddHandler Orologio.Tick,
            Sub()
                For Each Finestra As Form In Application.OpenForms
                    If Finestra.Modal AndAlso Finestra IsNot Risposta Then
                        Risposta = Finestra
                        Dim Testo = Finestra.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        Console.WriteLine(Finestra.Text & ": " & If(Testo Is Nothing, "", Testo.GetValue(Finestra)))
                        Finestra.DialogResult = DaDare.Dequeue()
                        If DaDare.Count = 0 Then Orologio.Stop()
                        Exit For
                    End If
                Next
            End Sub
        Orologio.Start()
    End Sub

    ''' <summary>Raises an event of a control that has no Perform method, as a user's action would.</summary>
    Public Sub Solleva(ByVal Controllo As Control, ByVal Evento As String, ByVal Argomenti As EventArgs)
        Controllo.GetType().GetMethod("On" & Evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Argomenti.GetType()}, Nothing).Invoke(Controllo, {Argomenti})
    End Sub

    ''' <summary>Lets the windows work, and their timers tick, for the given time.</summary>
    Public Sub Attendi(ByVal Millisecondi As Integer)
        Dim Fine = Date.Now.AddMilliseconds(Millisecondi)
        While Date.Now < Fine
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub
End Module
