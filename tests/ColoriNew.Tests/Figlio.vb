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
    ''' Answers the next message box with Risposta from a timer started before the click, and
    ''' prints its title and text.
    ''' </summary>
    Public Sub Rispondi(ByVal Risposta As DialogResult)
        Dim Orologio As New Timer With {.Interval = 200}
        AddHandler Orologio.Tick,
            Sub()
                For Each Finestra As Form In Application.OpenForms
                    If Finestra.GetType().Name = "MessageBoxForm" Then
                        Orologio.Stop()
                        Console.WriteLine(Finestra.Text & ": " & Finestra.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Finestra))
                        Finestra.DialogResult = Risposta
                        Exit For
                    End If
                Next
            End Sub
        Orologio.Start()
    End Sub
End Module
