' A colour-chooser form. Clicking a swatch saves its Tag code, prefixed with "&", to
' ColoreGriglia.ini, shows the code in Label1 and previews the colour in Label3. Two buttons copy
' that code into two row boxes. Once both rows hold text, Command1 parses each "(r.g.b)" code and
' overwrites the ini with a two-block record, by way of a temporary file. A backup routine copies
' the project's source files into a folder named from the current date and hour.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility


Partial Friend Class MyColori
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the full Tag code of the swatch clicked last; Button1 and Button2 copy their row text
    ''' from here.
    ''' </summary>
    Public WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Preview area whose BackColor shows the RGB value parsed from the chosen swatch.
    ''' </summary>
    Public WithEvents Label3 As System.Windows.Forms.Label

    Private Sub MyColori_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Load
        ' The swatch codes are the Tags that LeggiDefault sets.
        LeggiDefault()
    End Sub

    Private Sub Button1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Button1.Click
        ' "Prima Riga" takes the code of the swatch last chosen.
        TextBox1.Text = Label1.Text
    End Sub

    Private Sub Button2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Button2.Click
        ' "Seconda Riga" takes the code of the swatch last chosen.
        TextBox2.Text = Label1.Text
    End Sub

    Private Sub TextBox_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged
        ' "Scrivi LOG e salva" writes both rows, so it waits until both hold text.
        Command1.Enabled = Len(TextBox1.Text) > 0 And Len(TextBox2.Text) > 0
    End Sub

    Private Sub Colori_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Colori.Click
        ' Any failed parse skips just that statement, so the ini is rewritten even when the Tag
        ' cannot be parsed. A number above 255 makes CByte fail, which leaves the previous preview
        ' colour in place.
        On Error Resume Next
        Dim index As Short = Colori.GetIndex(eventSender)
        Dim Rosso As Long
        Dim Verde As Long
        Dim Blue As Long

        FileOpen(1, MyAppPath & "\INI\ColoreGriglia.ini", OpenMode.Output)
        PrintLine(1, "&" & Colori(index).Tag)

        FileClose(1)

        Label1.Text = Colori(index).Tag

        Dim Stringa As String
        Dim Posizione As Integer
        Rosso = 0
        Verde = 0
        Blue = 0

        ' Example Tag "X (12.34.56)": "(" is at 3, so Stringa becomes "12.34.56)" and then
        ' "12.34.56" once the last character is cut. Red is 12, then "34.56" gives green 34 and
        ' blue "56".
        Posizione = InStr(Colori(index).Tag, "(", CompareMethod.Binary)

        Stringa = Mid(Colori(index).Tag, Posizione + 1, Len(Colori(index).Tag))
        Stringa = Mid(Stringa, 1, Len(Stringa) - 1)
        Posizione = InStr(Stringa, ".", CompareMethod.Binary)
        Rosso = CLng(Mid(Stringa, 1, Posizione - 1))
        Stringa = Mid(Stringa, Posizione + 1, Len(Stringa))
        Stringa = Replace(Stringa, ")", "")
        Posizione = InStr(Stringa, ".", CompareMethod.Binary)
        Verde = CLng(Mid(Stringa, 1, Posizione - 1))
        ' Blue is everything after the second dot, up to five characters.
        Blue = CLng(Mid(Stringa, Posizione + 1, 5))


        Label3.BackColor = System.Drawing.Color.FromArgb(CByte(Rosso), CByte(Verde), CByte(Blue))
    End Sub

    Private Sub Command1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command1.Click
        Dim GreenValue As Long
        Dim BlueValue As String
        Dim RedValue As Long
        RedValue = 0
        GreenValue = 0
        On Error GoTo ErrorWriting
        ' The rows go to a new file first, which takes the place of ColoreGriglia.ini only once both
        ' are written. Each colour writes six lines in order: full text, name part, check state,
        ' red, green, blue, with a star line between the two colours.
        FileOpen(1, MyAppPath & "\INI\ColoreGriglia.tmp", OpenMode.Output)

        PrintLine(1, TextBox1.Text)

        ' The name part keeps text up to and including the space before " -". For "A - (1.2.3)", i
        ' is 2, so it writes "A ". Without " -", i is 0 and an empty line is written.
        i = InStr(TextBox1.Text, " -", CompareMethod.Binary)

        PrintLine(1, Mid(TextBox1.Text, 1, i))

        PrintLine(1, CheckBox1.CheckState)

        i = InStr(TextBox1.Text, "(", CompareMethod.Binary)

        Stringa = Mid(TextBox1.Text, i + 1, Len(TextBox1.Text))
        ' Cutting the last character removes the closing ")". The Replace then drops any other ")"
        ' that is left.
        Stringa = Mid(Stringa, 1, Len(Stringa) - 1)
        Stringa = Replace(Stringa, ")", "")

        i = InStr(Stringa, ".", CompareMethod.Binary)
        RedValue = CLng(Mid(Stringa, 1, i - 1))
        Stringa = Mid(Stringa, i + 1, Len(Stringa))

        i = InStr(Stringa, ".", CompareMethod.Binary)
        GreenValue = CLng(Mid(Stringa, 1, i - 1))
        ' Blue is written as text, not converted, so a non-numeric tail is written as it stands
        ' and raises no error here.
        BlueValue = Mid(Stringa, i + 1, 5)
        PrintLine(1, RedValue)
        PrintLine(1, GreenValue)
        PrintLine(1, BlueValue)
        PrintLine(1, "****************************")

        PrintLine(1, TextBox2.Text)
        i = InStr(TextBox2.Text, " -", CompareMethod.Binary)

        PrintLine(1, Mid(TextBox2.Text, 1, i))

        PrintLine(1, CheckBox2.CheckState)

        i = InStr(TextBox2.Text, "(", CompareMethod.Binary)

        Stringa = Mid(TextBox2.Text, i + 1, Len(TextBox2.Text))
        Stringa = Mid(Stringa, 1, Len(Stringa) - 1)
        Stringa = Replace(Stringa, ")", "")

        i = InStr(Stringa, ".", CompareMethod.Binary)
        RedValue = CLng(Mid(Stringa, 1, i - 1))
        Stringa = Mid(Stringa, i + 1, Len(Stringa))

        i = InStr(Stringa, ".", CompareMethod.Binary)
        GreenValue = CLng(Mid(Stringa, 1, i - 1))
        BlueValue = Mid(Stringa, i + 1, 5)

        PrintLine(1, RedValue)
        PrintLine(1, GreenValue)
        PrintLine(1, BlueValue)

        FileClose(1)
        ' The move overwrites the existing ini only after both blocks are complete, so a failure
        ' partway through leaves the previous ini as it was.
        My.Computer.FileSystem.MoveFile(MyAppPath & "\INI\ColoreGriglia.tmp", MyAppPath & "\INI\ColoreGriglia.ini", True)

        MsgBox("Scrittura Log eseguita con successo", MsgBoxStyle.Information, "OK")
        Me.Close()

        Exit Sub
        'gestione dell'errore di scrittura del log
ErrorWriting:
        ' After this message the file is closed and End stops the whole application, not just this
        ' form.
        MsgBox("Qualcosa non ha funzionato nella scrittura del log. Ricarica l'applicazione", MsgBoxStyle.Critical, "KO")
        FileClose(1)
        End

    End Sub

    Private Sub Command2_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Command2.Click
        Me.Close()
    End Sub


    Private Sub FaiBackup()
        Dim DirDestino As String
        Dim PathDirDestino As String
        Dim PathOld As String
        Dim PosBin As Integer

        ' The project folder is found by stripping "\bin\Debug" and then anything from the first
        ' "\bin" onward.
        PathOld = Replace(My.Application.Info.DirectoryPath, "\bin\Debug", "")
        PosBin = InStr(PathOld, "\bin", CompareMethod.Binary)

        If PosBin > 0 Then
            PathOld = Mid(PathOld, 1, PosBin - 1)
        End If
        'prendo data e ora e lo formatto in maniera da non avere caratteri strani che vanno a triggerare il create dir
        DirDestino = Replace(Mid(Now, 1, 10), "/", "")
        DirDestino = DirDestino & "_" & Mid(TimeOfDay, 1, 2)

        If Dir("D:\Procedure\BackupGenerale\ColoriNew", FileAttribute.Directory) = "" Then
            MkDir("D:\Procedure\BackupGenerale\ColoriNew")
        End If

        ' The copy runs only when the dated folder is new, so a second call in the same hour
        ' copies nothing.
        If Dir("D:\Procedure\BackupGenerale\ColoriNew\" & DirDestino, FileAttribute.Directory) = "" Then
            MkDir("D:\Procedure\BackupGenerale\ColoriNew\" & DirDestino)
            PathDirDestino = "D:\Procedure\BackupGenerale\ColoriNew\" & DirDestino
            Call Verifica(PathOld & "\ColoriNew.vbproj", PathDirDestino & "\ColoriNew.vbproj")
            Call Verifica(PathOld & "\MyColori.Designer.vb", PathDirDestino & "\MyColori.Designer.vb")
            Call Verifica(PathOld & "\MyColori.resX", PathDirDestino & "\MyColori.resX")
            Call Verifica(PathOld & "\MyColori.vb", PathDirDestino & "\MyColori.vb")
            Call Verifica(PathOld & "\ColoriNewPuntaMouse.vb", PathDirDestino & "\ColoriNewPuntaMouse.vb")
            Call Verifica(PathOld & "\ColoriNewPuntaMouse.designer.vb", PathDirDestino & "\ColoriNewPuntaMouse.designer.vb")
            Call Verifica(PathOld & "\ColoriNewPuntaMouse.resX", PathDirDestino & "\ColoriNewPuntaMouse.ResX")
            Call Verifica(PathOld & "\Module1PuntaColori.vb", PathDirDestino & "\Module1PuntaColori.vb")
        End If
    End Sub

    Private Sub Verifica(ByVal PercorsoFile As String, ByVal DirDestinoNomefile As String)
        ' Dir returns an empty string when nothing matches, so files that are absent are skipped
        ' rather than raising an error in FileCopy.
        If Dir(PercorsoFile, FileAttribute.Archive) <> "" Then
            FileCopy(PercorsoFile, DirDestinoNomefile)
        End If
    End Sub

    Public Sub Crea_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Crea.Click

        ' Hands a web address to Explorer so the user can look up RGB values to put into swatch
        ' codes.
        Shell("Explorer.exe https://www.justfreetools.com/en/rgb-color", AppWinStyle.NormalFocus)

    End Sub
End Class
