''' <summary>
''' Tests of the MyColori swatch window, each run in a child process through Esegui so that a path
''' that ends the program cannot end the test run. They click swatches and buttons and check the
''' labels, the text boxes and the lines left in the INI file. Modal boxes are answered by Rispondi,
''' set up before each click, and the parent reads what the child printed. The file path is shared
''' by the tests, so a test that writes it first, as the one about bad rows does, sets what both
''' processes see.
''' </summary>
Public Class MyColoriTests
    ''' <summary>
    ''' The child runs with the build folder as its working folder, so this is the file the form
    ''' writes.
    ''' </summary>
    Private ReadOnly Ini As String = Path.Combine(Cartella, "INI", "ColoreGriglia.ini")

    Private Function Finestra() As MyColori
        Dim Form As New MyColori
        Form.Show()
        Return Form
    End Function

    <Fact> Public Sub ASwatchShowsItsCodeAndColourAndSavesTheCode()
        If Esegui(Me) IsNot Nothing Then Return
        Dim Form = Finestra()
        Form._Colori_10.PerformClick()
        Assert.Equal("#FF7300 -/- RGB(255.115.0)", Form.Label1.Text)
        Assert.Equal(Color.FromArgb(255, 115, 0).ToArgb(), Form.Label3.BackColor.ToArgb())
        ' The saved line is the shown code with a leading "&", and each click replaces the file
        ' with that one line.
        Assert.Equal({"&#FF7300 -/- RGB(255.115.0)"}, File.ReadAllLines(Ini))
        ' The greys from 235 on carry a trailing space in their code.
        Form._Colori_236.PerformClick()
        Assert.Equal("#404040 -/- RGB(64.64.64) ", Form.Label1.Text)
        Assert.Equal(Color.FromArgb(64, 64, 64).ToArgb(), Form.Label3.BackColor.ToArgb())
        Assert.Equal({"&#404040 -/- RGB(64.64.64) "}, File.ReadAllLines(Ini))
        ' Each swatch's code names its own colour, the same in hex and in RGB, and no two swatches
        ' share one.
        Dim Codici As New HashSet(Of String)
        ' There are 241 swatches, numbered 0 to 240; the first seven characters, "#RRGGBB", must
        ' parse back to the swatch's own colour.
        For Indice As Short = 0 To 240
            Form.Colori(Indice).PerformClick()
            Dim Codice = Form.Label1.Text
            Assert.True(Codici.Add(Codice), Codice & " repeats")
            Assert.Equal(Form.Colori(Indice).BackColor.ToArgb(), ColorTranslator.FromHtml(Codice.Substring(0, 7)).ToArgb())
            Assert.Equal(Form.Colori(Indice).BackColor.ToArgb(), Form.Label3.BackColor.ToArgb())
        Next
    End Sub

    <Fact> Public Sub TheTwoRowsAreWrittenToTheLog()
        If Esegui(Me) IsNot Nothing Then Return
        Dim Form = Finestra()
        Form._Colori_0.PerformClick()
        Form.Button1.PerformClick()
        ' Command1 stays disabled until both rows are filled.
        Assert.False(Form.Command1.Enabled)
        Form._Colori_238.PerformClick()
        Form.Button2.PerformClick()
        Assert.Equal("#F50000 -/- RGB(245.0.0)", Form.TextBox1.Text)
        Assert.Equal("#000032 -/- RGB(0.0.50) ", Form.TextBox2.Text)
        Assert.True(Form.Command1.Enabled)
        Form.CheckBox2.CheckState = CheckState.Checked
        Rispondi(DialogResult.OK)
        Form.Command1.PerformClick()
        ' Print writes a number with a space on each side.
        Assert.Equal({"#F50000 -/- RGB(245.0.0)", "#F50000 ", " 0 ", " 245 ", " 0 ", "0", "****************************",
                      "#000032 -/- RGB(0.0.50) ", "#000032 ", " 1 ", " 0 ", " 0 ", "50"}, File.ReadAllLines(Ini))
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact> Public Sub ARowThatIsNoSwatchCodeEndsTheProgram()
        ' The file is written before Esegui, so the child starts from it and the parent can check
        ' afterwards that it was not changed.
        File.WriteAllLines(Ini, {"&#F50000 -/- RGB(245.0.0)"})
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("KO: Qualcosa non ha funzionato nella scrittura del log", Uscita)
            Assert.DoesNotContain("still running", Uscita)
            ' The saved file is left as it was.
            Assert.Equal({"&#F50000 -/- RGB(245.0.0)"}, File.ReadAllLines(Ini))
            Return
        End If
        Dim Form = Finestra()
        ' Texts that are not swatch codes make the write fail. The child then shows the KO box and
        ' ends before printing "still running", but Esegui still requires exit code 0.
        Form.TextBox1.Text = "rosso"
        Form.TextBox2.Text = "verde"
        Rispondi(DialogResult.OK)
        Form.Command1.PerformClick()
        Console.WriteLine("still running")
    End Sub

    <Fact> Public Sub ChiudiClosesTheWindow()
        If Esegui(Me) IsNot Nothing Then Return
        Dim Form = Finestra()
        Form.Command2.PerformClick()
        ' Closing the window disposes it, not only hides it.
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact> Public Sub NoteApplicazioneShowsItsNote()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("OK: L'applicazione ColoriNew è compilato in formato VB.net", Uscita)
            Return
        End If
        Rispondi(DialogResult.OK)
        ' The note box is modal, so its answer is set up before the click.
        Finestra().NoteApplicazioneToolStripMenuItem.PerformClick()
    End Sub

    <Fact> Public Sub PaginaHtmlColoriOpensTheRgbPage()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("Explorer.exe: https://www.justfreetools.com/en/rgb-color", Uscita)
            Return
        End If
        Finestra().Crea.PerformClick()
    End Sub

    <Fact> Public Sub ColoriPuntaMouseOpensThePointerColourWindow()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            ' Rispondi prints the title of the pointer-colour window when it answers it as a
            ' dialog.
            Assert.Contains("Colore del pixel: ", Uscita)
            Return
        End If
        ' The pointer-colour window opens as a modal dialog, so it is closed as one.
        Rispondi(DialogResult.Cancel)
        Finestra().ColoriPuntaMouseToolStripMenuItem.PerformClick()
    End Sub
End Class
