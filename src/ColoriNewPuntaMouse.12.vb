' Lets the user pick a color on a form. A clicked swatch's color is shown on the form's background
' and on three sample labels. Each gray-swatch click and the picture click stop the Tempo timer
' and ask for confirmation. They then either leave through ButtonUscita_Click or restart the
' timer. ButtonUscita_Click closes normally only when Label3 holds text; otherwise it falls
' through to ButtonAnnulla_Click, which empties MyColor. Other buttons write the source of the
' swatch handlers to a text file, search every RGB triple for the color shown in Label4, and fill
' the COlori table of a Jet database with 65,536 colors, using Dec2HexColor for the HTML column.
Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caption copied into GroupBox1 comes from Label3, not from the swatch, so the prompt
    ''' shows whatever text Label3 already holds. The timer is stopped before the modal prompt and
    ''' restarted only when the user answers No, so it stays off once the form is leaving.
    ''' </summary>
    Private Sub _Grigio_16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_16.Click
        GroupBox1.Text = Label3.Text

        Tempo.Enabled = False
        ' The swatch color goes to the three sample labels and the form itself, so Label4 then
        ' holds the color that Button9 searches for.
        Label4.BackColor = _Grigio_16.BackColor
        Label6.BackColor = _Grigio_16.BackColor
        Label8.BackColor = _Grigio_16.BackColor
        Me.BackColor = _Grigio_16.BackColor

        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the swatch 16 handler. These handlers follow the template that Button1 writes
    ''' out, so a change to one belongs in all of them and in that template.
    ''' </summary>
    Private Sub _Grigio_17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_17.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_17.BackColor
        Label6.BackColor = _Grigio_17.BackColor
        Label8.BackColor = _Grigio_17.BackColor
        Me.BackColor = _Grigio_17.BackColor

        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_18.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_18.BackColor
        Label6.BackColor = _Grigio_18.BackColor
        Label8.BackColor = _Grigio_18.BackColor
        Me.BackColor = _Grigio_18.BackColor

        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else

            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_19.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False

        Label4.BackColor = _Grigio_19.BackColor
        Label6.BackColor = _Grigio_19.BackColor
        Label8.BackColor = _Grigio_19.BackColor
        Me.BackColor = _Grigio_19.BackColor

        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Swatch 20, same steps as the others with the prompt following the repaint directly.
    ''' </summary>
    Private Sub _Grigio_20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_20.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_20.BackColor
        Label6.BackColor = _Grigio_20.BackColor
        Label8.BackColor = _Grigio_20.BackColor
        Me.BackColor = _Grigio_20.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_21.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_21.BackColor
        Label6.BackColor = _Grigio_21.BackColor
        Label8.BackColor = _Grigio_21.BackColor
        Me.BackColor = _Grigio_21.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_22.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_22.BackColor
        Label6.BackColor = _Grigio_22.BackColor
        Label8.BackColor = _Grigio_22.BackColor
        Me.BackColor = _Grigio_22.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Swatch 23, same steps; the prompt still shows Label3's text, not anything tied to this
    ''' swatch.
    ''' </summary>
    Private Sub _Grigio_23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_23.Click

        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_23.BackColor
        Label6.BackColor = _Grigio_23.BackColor
        Label8.BackColor = _Grigio_23.BackColor
        Me.BackColor = _Grigio_23.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Grigio_24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_24.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_24.BackColor
        Label6.BackColor = _Grigio_24.BackColor
        Label8.BackColor = _Grigio_24.BackColor
        Me.BackColor = _Grigio_24.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else

            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stopping the timer first keeps it from firing during the warning box or while the form
    ''' closes.
    ''' </summary>
    Private Sub ButtonUscita_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUscita.Click
        Tempo.Enabled = False

        ' An empty Label3 counts as no color chosen. The user is warned and the form is closed
        ' through the cancel path, which also empties MyColor.
        If Len(Label3.Text) = 0 Then
            MsgBox("Attenzione non hai selezionati nessun Colore", MsgBoxStyle.Information, "Nessun colore selezionato")
            ButtonAnnulla_Click(sender, e)
            Tempo.Enabled = True
        Else
            ' Close comes before Hide, and MyColor is left as it is here, unlike in the cancel
            ' path.
            Me.Close()
            Me.Hide()
        End If
    End Sub

    Private Sub ButtonAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAnnulla.Click
        ' MyColor is emptied only on this path; the normal exit through ButtonUscita_Click leaves
        ' it unchanged.
        MyColor = ""
        Me.Close()
        Me.Hide()
    End Sub

    Private Sub Picture1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture1.Click


        ' Unlike the swatch handlers, this one repaints nothing, so the prompt offers whatever
        ' color and Label3 text are already shown.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)

        Else
            Tempo.Enabled = True

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' File number 1 is opened for output, so any earlier Comandi.txt in the application folder
        ' is overwritten.
        FileOpen(1, My.Application.Info.DirectoryPath & "\Comandi.txt", OpenMode.Output)
        Dim Indice As Long = 0
        ' Indice runs from 0 to 24, giving 25 handlers for the names _Grigio_0 through _Grigio_24.
        ' Their text matches the swatch handlers above apart from spacing and casing.
        For Indice = 0 To 24
            PrintLine(1, "Private Sub _Grigio_" & Indice & "_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_" & Indice & ".Click")
            PrintLine(1, "")
            PrintLine(1, "GroupBox1.Text = Label3.Text")
            PrintLine(1, "        Tempo.enabled = False ")
            PrintLine(1, "  Label4.BackColor = _Grigio_" & Indice & ".BackColor")
            PrintLine(1, "  Label6.BackColor = _Grigio_" & Indice & ".BackColor")
            PrintLine(1, "  Label8.BackColor = _Grigio_" & Indice & ".BackColor")
            PrintLine(1, "        Me.BackColor = _Grigio_" & Indice & ".BackColor  ")
            PrintLine(1, "")
            ' Doubled quotes inside the literal write single quotes to the file, so the generated
            ' MsgBox line is valid source.
            PrintLine(1, "        I = MsgBox(""Vuoi selezionare questo colore"" & vbCrLf &   GroupBox1.Text , MsgBoxStyle.Information + MsgBoxStyle.YesNo, ""Colore selezionato"") ")
            PrintLine(1, "        If I = vbYes Then ")
            PrintLine(1, "            ButtonUscita_Click(sender, e) ")
            PrintLine(1, "        Else ")
            PrintLine(1, "            Tempo.enabled = True ")
            PrintLine(1, "        End If ")
            PrintLine(1, "")
            PrintLine(1, "End Sub")
            PrintLine(1, "")
        Next
        FileClose(1)
        ' The file is closed before Notepad is started, so every written line is on disk when it
        ' opens.
        Shell("Notepad.exe " & My.Application.Info.DirectoryPath & "\Comandi.txt", AppWinStyle.MaximizedFocus)
    End Sub

    ''' <summary>
    ''' The button caption holds the search state. The first click changes it to "Stoppa" and starts
    ''' the search. A click while the caption is "Stoppa" puts the caption back, and the running
    ''' search stops at its next step.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Red counts down from 255 while green and blue count up. A full pass therefore tries all
        ' 16,777,216 triples, with a DoEvents call for each one.
        Dim Blu, G, R As Long
        If Button9.Text = "Trova RGB" Then
            Button9.Text = "Stoppa"
        Else
            Button9.Text = "Trova RGB"
            Exit Sub
        End If
        Tempo.Enabled = False
        Cursor.Current = Cursors.WaitCursor

        For R = 255 To 0 Step -1
            TextBox7.Text = R
            ' DoEvents at each loop level keeps the text boxes repainting and lets the stop click
            ' reach Button9_Click while this loop runs.
            Application.DoEvents()
            For G = 0 To 255
                TextBox8.Text = G
                Application.DoEvents()
                For Blu = 0 To 255
                    Application.DoEvents()


                    TextBox9.Text = Blu
                    ' A second click has put the caption back: the search stops here.
                    If Button9.Text <> "Stoppa" Then Exit Sub
                    ' FromArgb with three channels gives full alpha, so the ToArgb comparison
                    ' matches only when Label4's color is opaque and has exactly these channels.
                    If System.Drawing.Color.FromArgb(R, G, Blu).ToArgb() = Label4.BackColor.ToArgb() Then
                        ' RGB packs red in the low byte, the same order an OLE color uses, so
                        ' FromOle returns the found color. The values are reread from the text
                        ' boxes, which hold R, G and Blu at this point.
                        GroupBox1.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(Int(TextBox7.Text), Int(TextBox8.Text), Int(TextBox9.Text)))
                        Cursor.Current = Cursors.Default
                        Button9.Text = "Trova RGB"
                        Exit Sub
                    End If
                Next Blu
            Next G
        Next R
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The timer stays off for the whole fill, and nothing in this method turns it back on.
        Tempo.Enabled = False

        Cursor.Current = Cursors.WaitCursor
        Dim Conta, G, R As Long
        Dim dbs As ADODB.Connection
        Dim db As ADODB.Recordset
        Dim EsaBlu, EsaRosso, EsaVerde As String
        Dim htmlColor As String
        dbs = New ADODB.Connection
        dbs.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=myCOlore.mdb"
        dbs.Open()
        db = New ADODB.Recordset
        ' The COlori table is emptied first, so rows from an earlier run don't remain alongside
        ' the new ones.
        db.Open("delete * FROM COlori", dbs, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        db.Open("Select * FROM COlori", dbs, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)

        ' Only red and green are walked while blue stays fixed at 0, so 256 × 256 = 65,536 rows
        ' are added.
        For R = 255 To 0 Step -1
            TextBox7.Text = R
            Application.DoEvents()
            For G = 0 To 255
                TextBox8.Text = G
                Application.DoEvents()
                Application.DoEvents()


                TextBox9.Text = 0
                'Calcolo dei colori
                If Len(TextBox7.Text) > 0 Then
                    ' Each channel's hex is padded to two digits, so 10 becomes "A" and then "0A".
                    EsaRosso = Hex(Int(TextBox7.Text))
                    If Len(EsaRosso) < 2 Then EsaRosso = "0" & EsaRosso
                    EsaVerde = Hex(Int(TextBox8.Text))
                    If Len(EsaVerde) < 2 Then EsaVerde = "0" & EsaVerde
                    EsaBlu = Hex(Int(TextBox9.Text))
                    If Len(EsaBlu) < 2 Then EsaBlu = "0" & EsaBlu
                End If
                ' Each row stores the three channels read from the text boxes, the six-digit hex
                ' string and the HTML string. Update saves the row before the next AddNew.
                db.AddNew()
                db.Fields("R").Value = (TextBox7.Text)
                db.Fields("G").Value = (TextBox8.Text)
                db.Fields("B").Value = (TextBox9.Text)
                ' For R=10, G=200, B=0 the hex column becomes "0AC800" and Label3 shows "#0AC800".
                db.Fields("hex").Value = EsaRosso & EsaVerde & EsaBlu
                Label3.Text = "#" & EsaRosso & EsaVerde & EsaBlu
                ' RGB puts red in the low byte and Dec2HexColor writes the low byte first, so
                ' htmlColor is "#RRGGBB". Mid from position 2 then drops the "#", leaving the same
                ' six digits as the hex column.
                htmlColor = Dec2HexColor(RGB(Int(TextBox7.Text), Int(TextBox8.Text), Int(TextBox9.Text)))
                htmlColor = Mid(htmlColor, 2, 10)
                db.Fields("html").Value = (htmlColor)
                db.Update()
                Label8.Text = "HTML #" & htmlColor

                ' Conta counts the rows added and reaches 65,536 after the last pass.
                Conta = Conta + 1
                Blocca = True
            Next G
        Next R
        db.Close()
        dbs.Close()
    End Sub

    ''' <summary>
    ''' Input is clamped to 0 through 16777215 (FFFFFF), so no byte above the third is ever written
    ''' and negative input gives "#000000".
    ''' </summary>
    Public Function Dec2HexColor(ByVal decColor As Long) As String
        If decColor > 16777215 Then
            decColor = 16777215
        End If
        If decColor < 0 Then
            decColor = 0
        End If
        ' The bytes are written low, middle, high. For RGB(255, 16, 0) = 255 + 16 × 256 = 4351:
        ' 4351 Mod 256 = 255 gives "FF", 4351 \ 256 = 16 then Mod 256 gives "10", and 4351 \ 65536
        ' = 0 gives "00", so the result is "#FF1000". Right("00" & …, 2) pads single digits.
        Dec2HexColor = "#" & Strings.Right("00" & Hex(decColor Mod 256), 2) & _
                             Strings.Right("00" & Hex(decColor \ 256 Mod 256), 2) & _
                             Strings.Right("00" & Hex(decColor \ 65536), 2)
    End Function


End Class
