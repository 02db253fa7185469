Imports System.Text.RegularExpressions

Public Class ColoriNewPuntaMouseTests
    ''' <summary>
    ''' In hex, 200, 100 and 50 are C8, 64 and 32, which gives the "#C86432" that the sampling tests
    ''' expect.
    ''' </summary>
    Private Shared ReadOnly Arancio As Color = Color.FromArgb(200, 100, 50)

    ''' <summary>The pointer-colour window, shown over a patch of a known colour under the pointer.</summary>
    Private Function Finestra() As ColoriNewPuntaMouse
        ' A borderless 200×200 patch of Arancio sits at the screen origin, so the pointer at (100,
        ' 100) falls on its middle; the one-second wait lets the window's timer sample that pixel.
        Dim Campione As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(0, 0),
                                       .Size = New Size(200, 200), .BackColor = Arancio, .FormBorderStyle = FormBorderStyle.None}
        Campione.Show()
        Cursor.Position = New Point(100, 100)
        Dim Form As New ColoriNewPuntaMouse
        Form.Show()
        Attendi(1000)
        Return Form
    End Function

    <Fact> Public Sub ThePixelUnderThePointerIsSampled()
        ' In the test process, Esegui runs this test again in a child and checks its exit code; in
        ' the child it returns Nothing, so the assertions below run there.
        If Esegui(Me) IsNot Nothing Then Return
        Dim Form = Finestra()
        Assert.Equal("#C86432", Form.Label3.Text)
        For Each Anteprima In {Form.Label4, Form.Label6, Form.Label8}
            Assert.Equal(Arancio.ToArgb(), Anteprima.BackColor.ToArgb())
        Next
    End Sub

    <Fact> Public Sub EscapeStopsAndResumesSamplingAndAsks()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            ' Rispondi in the child prints each dialog's title, a colon and its text, and the
            ' parent checks that output for the prompt with the sampled code.
            Assert.Contains("Colore selezionato: Vuoi selezionare questo colore" & vbCrLf & "#C86432", Uscita)
            Return
        End If
        Dim Form = Finestra()
        Dim Escape As New KeyPressEventArgs(Chr(27))
        ' The answer is set up before the event because the message box is modal: the raised event
        ' returns only once the box is closed.
        Rispondi(DialogResult.No)
        Solleva(Form, "KeyPress", Escape)
        Assert.True(Form.Tempo.Enabled)
        Assert.Equal("Sblocca", Form.Button8.Text)
        ' With the timer switched off by hand, the next Escape turns it back on and sets the
        ' caption to "blocca". The first Escape, answered No, leaves the caption at "Sblocca".
        Form.Tempo.Enabled = False
        Solleva(Form, "KeyPress", Escape)
        Assert.True(Form.Tempo.Enabled)
        Assert.Equal("blocca", Form.Button8.Text)
        Rispondi(DialogResult.Yes)
        Solleva(Form, "KeyPress", Escape)
        Assert.False(Form.Visible)
    End Sub

    <Fact> Public Sub APaletteSwatchOrPicture1IsOfferedForSelection()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            ' There are three prompts, one for each selection (the swatch, Picture1 and the grey),
            ' and each carries the sampled code, so exactly three matches are expected.
            Assert.Equal(3, Regex.Matches(Uscita, "Colore selezionato: Vuoi selezionare questo colore" & vbCrLf & "#C86432").Count)
            Return
        End If
        Dim Form = Finestra()
        Rispondi(DialogResult.No)
        ' A swatch answered No copies its colour to the three previews and to the form, and
        ' sampling stays on.
        Form._Colori_239.PerformClick()
        For Each Anteprima In {Form.Label4, Form.Label6, Form.Label8, Form}
            Assert.Equal(Form._Colori_239.BackColor, Anteprima.BackColor)
        Next
        Assert.True(Form.Tempo.Enabled)
        Rispondi(DialogResult.No)
        ' Picture1 has no PerformClick, so Solleva calls its protected OnClick through reflection.
        Solleva(Form.Picture1, "Click", EventArgs.Empty)
        Assert.True(Form.Tempo.Enabled)
        Rispondi(DialogResult.Yes)
        Form._Grigio_3.PerformClick()
        Assert.Equal(Form._Grigio_3.BackColor, Form.Label8.BackColor)
        Assert.False(Form.Visible)
    End Sub

    <Fact> Public Sub ControlloColoreTakesTheDialogsChoiceForButton13()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("Colore selezionato: Vuoi selezionare questo colore", Uscita)
            Return
        End If
        Dim Form = Finestra()
        Dim Scelto = Color.FromArgb(10, 20, 30)
        ' The dialog is answered automatically and keeps whatever colour it holds, so the colour
        ' is preset. OK copies it to Button13, and Cancel leaves Button13 as it was even though
        ' the dialog then held White.
        Form.ColorDialog1.Color = Scelto
        Rispondi(DialogResult.OK)
        Form.Button12.PerformClick()
        Assert.Equal(Scelto.ToArgb(), Form.Button13.BackColor.ToArgb())
        Form.ColorDialog1.Color = Color.White
        Rispondi(DialogResult.Cancel)
        Form.Button12.PerformClick()
        Assert.Equal(Scelto.ToArgb(), Form.Button13.BackColor.ToArgb())
        Rispondi(DialogResult.No)
        Form.Button13.PerformClick()
        Assert.Equal(Scelto.ToArgb(), Form.Label4.BackColor.ToArgb())
        Assert.True(Form.Tempo.Enabled)
    End Sub

    <Fact> Public Sub TheColourTableIsExportedToTwoPages()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("Explorer.exe: ColoriHEX.HTML", Uscita)
            Assert.Contains("Explorer.exe: ColoriHTML.HTML", Uscita)
            Return
        End If
        ' The old pages are deleted so that the reads below see only what this click wrote.
        File.Delete("ColoriHEX.HTML")
        File.Delete("ColoriHTML.HTML")
        Finestra().Button11.PerformClick()
        Dim Attesi As New List(Of String)
        ' Red is the outer loop and blue is always 00, which gives 65536 codes: "000000",
        ' "000100", and so on up to "FFFF00".
        For Rosso = 0 To 255
            For Verde = 0 To 255
                Attesi.Add(Rosso.ToString("X2") & Verde.ToString("X2") & "00")
            Next
        Next
        For Each Pagina In {"ColoriHEX.HTML", "ColoriHTML.HTML"}
            Dim Testo = File.ReadAllText(Pagina)
            ' The backreference \1 requires each cell's text to equal its bgcolor code.
            Dim Celle = Regex.Matches(Testo, "bgcolor=""#(\w+)"" align=""center"">\1</td>")
            Assert.Equal(Attesi, Celle.Cast(Of Match).Select(Function(Cella) Cella.Groups(1).Value))
            ' 65536 \ 10 = 6553, so the assertion requires one closing tag per full row of ten
            ' cells, and the six cells left over add none.
            Assert.Equal(Attesi.Count \ 10, Regex.Matches(Testo, "</tr>").Count)
        Next
    End Sub

    <Fact> Public Sub TheLinkOpensItsPage()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("Explorer.exe: http://www.palette-site.example/palette/palette.html", Uscita)
            Return
        End If
        Dim Form = Finestra()
        ' LinkClicked is raised for the label's first link; the parent checks the child's output
        ' for the line naming Explorer.exe and the page.
        Solleva(Form.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(Form.LinkLabel1.Links(0)))
    End Sub

    <Fact> Public Sub SelezionaColoreAndAnnullaCloseTheWindow()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("still running", Uscita)
            Return
        End If
        ' ButtonUscita and ButtonAnnulla are each tried on a fresh window, and both must hide it.
        For Each Pulsante As Func(Of ColoriNewPuntaMouse, Button) In {Function(F As ColoriNewPuntaMouse) F.ButtonUscita, Function(F As ColoriNewPuntaMouse) F.ButtonAnnulla}
            Dim Form = Finestra()
            Pulsante(Form).PerformClick()
            Assert.False(Form.Visible)
        Next
        ' This line is reached only if neither button ended the process, so the parent looks for
        ' it.
        Console.WriteLine("still running")
    End Sub

    <Fact> Public Sub TrovaRgbFindsTheColourOfLabel4AndAClickStopsIt()
        If Esegui(Me) IsNot Nothing Then Return
        Dim Form = Finestra()
        Form.Label4.BackColor = Color.FromArgb(255, 0, 50)
        ' The search run by Button9 ends with GroupBox1 set to Label4's colour.
        Solleva(Form.Button9, "Click", EventArgs.Empty)
        Assert.Equal(Color.FromArgb(255, 0, 50).ToArgb(), Form.GroupBox1.BackColor.ToArgb())
        ' The last colour of the search; a second click stops it long before.
        Form.Label4.BackColor = Color.FromArgb(0, 255, 255)
        ' The stop comes from a timer because the raised click does not return until the search
        ' ends. After the stop, the caption reads "Trova RGB" again and GroupBox1 still holds the
        ' earlier colour.
        Dim Ferma As New Timer With {.Interval = 500}
        AddHandler Ferma.Tick, Sub()
                                   Ferma.Stop()
                                   Solleva(Form.Button9, "Click", EventArgs.Empty)
                               End Sub
        Ferma.Start()
        Solleva(Form.Button9, "Click", EventArgs.Empty)
        Assert.Equal("Trova RGB", Form.Button9.Text)
        Assert.Equal(Color.FromArgb(255, 0, 50).ToArgb(), Form.GroupBox1.BackColor.ToArgb())
    End Sub

    <Fact> Public Sub SelectingBeforeAnyColourIsSampledWarnsAndCloses()
        Dim Uscita = Esegui(Me)
        If Uscita IsNot Nothing Then
            Assert.Contains("Nessun colore selezionato: Attenzione non hai selezionati nessun Colore", Uscita)
            Return
        End If
        ' No patch and no wait: nothing has been sampled yet. The first answer (Yes) goes to the
        ' selection prompt, and the second (OK) to the warning that follows.
        Dim Form As New ColoriNewPuntaMouse
        Form.Show()
        Rispondi(DialogResult.Yes, DialogResult.OK)
        Form._Colori_0.PerformClick()
        Assert.False(Form.Visible)
    End Sub
End Class
