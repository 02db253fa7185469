' Handles clicks on the colour swatches _Colori_110 through _Colori_145, with one near-identical
' handler for each swatch. A click copies Label3's text into GroupBox1's caption, turns Tempo off,
' and previews the swatch's colour on Label4, Label6, Label8 and the form itself. A modal Yes/No
' box then asks for confirmation, and the answer is stored in the shared I. Yes passes the
' original sender and event args to ButtonUscita_Click, while No turns Tempo back on and leaves
' the preview in place. Each handler names its swatch in the Handles clause and in four BackColor
' reads, so adding or renaming a swatch means editing all five spots in its own handler.
Partial Friend Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound to _Colori_110 only through its Handles clause, which the language accepts only for a
    ''' control declared WithEvents. The colour is taken from the swatch by name, and sender is used
    ''' only to be passed on.
    ''' </summary>
    Private Sub _Colori_110_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_110.Click
        ' The caption is set first because the prompt below reads GroupBox1.Text rather than
        ' Label3.Text. Swapping these steps would make the box show whatever caption the previous
        ' click left.
        GroupBox1.Text = Label3.Text
        ' Tempo goes off before any colour changes and stays off while MsgBox blocks this handler
        ' waiting for an answer.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_110.BackColor
        Label6.BackColor = _Colori_110.BackColor
        Label8.BackColor = _Colori_110.BackColor
        ' The labels are recoloured before the form. A Form rejects a colour with alpha below 255
        ' by throwing ArgumentException, so such a swatch would leave the labels recoloured, Tempo
        ' off and no question asked.
        Me.BackColor = _Colori_110.BackColor
        ' Adding the style flags combines them: Information (64) plus YesNo (4) gives 68, which
        ' shows an information icon with Yes and No buttons.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' Only Yes confirms the choice, and any other result resumes the timer.
        If I = vbYes Then
            ' The swatch's own sender and event args are passed on, so ButtonUscita_Click receives
            ' the swatch as sender, not ButtonUscita. On this branch the handler leaves Tempo
            ' disabled.
            ButtonUscita_Click(sender, eventArgs)
        Else
            ' Only Tempo is restored here. The preview colours and the caption set above stay
            ' until another swatch is clicked.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the _Colori_110 handler, so any change to the confirmation flow has to be
    ''' copied into every swatch handler by hand.
    ''' </summary>
    Private Sub _Colori_111_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_111.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_111.BackColor
        Label6.BackColor = _Colori_111.BackColor
        Label8.BackColor = _Colori_111.BackColor
        Me.BackColor = _Colori_111.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' vbYes is MsgBoxResult.Yes (6). A No answer returns 7 and falls to the Else branch.
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_112_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_112.Click
        ' The caption is a snapshot of Label3.Text at click time. Later changes to Label3 do not
        ' reach GroupBox1 until a swatch is clicked again.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_112.BackColor
        Label6.BackColor = _Colori_112.BackColor
        Label8.BackColor = _Colori_112.BackColor
        Me.BackColor = _Colori_112.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' Called as an ordinary method, so only ButtonUscita_Click runs. Other handlers
            ' attached to ButtonUscita.Click are not raised by this call.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_113_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_113.Click
        GroupBox1.Text = Label3.Text
        ' MsgBox does not return until answered, so on a No answer Tempo is off exactly while the
        ' question is on screen.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_113.BackColor
        Label6.BackColor = _Colori_113.BackColor
        Label8.BackColor = _Colori_113.BackColor
        Me.BackColor = _Colori_113.BackColor
        ' The prompt is the fixed question, a line break from vbCrLf, then GroupBox1.Text. A
        ' Label3 text of "A" gives two lines: the question, then "A".
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_114_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_114.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_114.BackColor
        ' The three labels get the same Color value, so after these lines they and the form all
        ' match _Colori_114.
        Label6.BackColor = _Colori_114.BackColor
        Label8.BackColor = _Colori_114.BackColor
        Me.BackColor = _Colori_114.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            ' Tempo is turned on regardless of its state before the click, so a No answer leaves
            ' it running even if it was off when _Colori_114 was clicked.
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_115_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_115.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Color is a structure, so each assignment copies the value. Recolouring _Colori_115 later
        ' would not change the labels already set here.
        Label4.BackColor = _Colori_115.BackColor
        Label6.BackColor = _Colori_115.BackColor
        Label8.BackColor = _Colori_115.BackColor
        Me.BackColor = _Colori_115.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Trace of a click on _Colori_116 answered No: the form and three labels take its colour,
    ''' GroupBox1 shows Label3's text, and Tempo ends up enabled again.
    ''' </summary>
    Private Sub _Colori_116_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_116.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_116.BackColor
        Label6.BackColor = _Colori_116.BackColor
        Label8.BackColor = _Colori_116.BackColor
        Me.BackColor = _Colori_116.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' Trace of the Yes answer instead: the same colours and caption remain, and control
            ' passes to ButtonUscita_Click with _Colori_116 as sender.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_117_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_117.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_117.BackColor
        Label6.BackColor = _Colori_117.BackColor
        Label8.BackColor = _Colori_117.BackColor
        Me.BackColor = _Colori_117.BackColor
        ' MsgBox shows an application-modal box by default. No other swatch can be clicked while
        ' it is open, so I, GroupBox1 and the colours cannot change under this handler.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_118_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_118.Click
        ' Every swatch writes the same Label3 text into the caption, so the caption never
        ' identifies which swatch was clicked; only the preview colours do.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_118.BackColor
        Label6.BackColor = _Colori_118.BackColor
        Label8.BackColor = _Colori_118.BackColor
        Me.BackColor = _Colori_118.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_119_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_119.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_119.BackColor
        Label6.BackColor = _Colori_119.BackColor
        Label8.BackColor = _Colori_119.BackColor
        ' WinForms treats BackColor as an ambient property, so child controls without a BackColor
        ' of their own follow the form's new colour too.
        Me.BackColor = _Colori_119.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking _Colori_120 twice in a row repeats the same steps: the preview is unchanged and the
    ''' question is asked again.
    ''' </summary>
    Private Sub _Colori_120_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_120.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_120.BackColor
        Label6.BackColor = _Colori_120.BackColor
        Label8.BackColor = _Colori_120.BackColor
        Me.BackColor = _Colori_120.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_121_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_121.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' The swatch's BackColor is read four times, and nothing between the reads changes it, so
        ' all four targets receive one colour.
        Label4.BackColor = _Colori_121.BackColor
        Label6.BackColor = _Colori_121.BackColor
        Label8.BackColor = _Colori_121.BackColor
        Me.BackColor = _Colori_121.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_122_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_122.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_122.BackColor
        Label6.BackColor = _Colori_122.BackColor
        Label8.BackColor = _Colori_122.BackColor
        Me.BackColor = _Colori_122.BackColor
        ' The title "Colore selezionato" is fixed. Only the second line of the prompt varies, and
        ' it varies with Label3, not with the swatch.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Private, so it can be reached only through its Handles binding or by a call from inside the
    ''' class.
    ''' </summary>
    Private Sub _Colori_123_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_123.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_123.BackColor
        Label6.BackColor = _Colori_123.BackColor
        Label8.BackColor = _Colori_123.BackColor
        Me.BackColor = _Colori_123.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' The call is the last step on the Yes path, so this handler does no further work
            ' after ButtonUscita_Click returns.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' After a No on _Colori_124, another swatch can be picked straight away; this preview stays on
    ''' screen until that click recolours everything.
    ''' </summary>
    Private Sub _Colori_124_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_124.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_124.BackColor
        Label6.BackColor = _Colori_124.BackColor
        Label8.BackColor = _Colori_124.BackColor
        Me.BackColor = _Colori_124.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' An exception thrown inside ButtonUscita_Click is not caught here and propagates out
            ' of this click handler.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_125_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_125.Click
        GroupBox1.Text = Label3.Text
        ' Disabling Tempo when it is already off has no effect, so repeated clicks need no guard.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_125.BackColor
        Label6.BackColor = _Colori_125.BackColor
        Label8.BackColor = _Colori_125.BackColor
        Me.BackColor = _Colori_125.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_126_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_126.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Me is this form instance, so only its own background and labels change, not those of any
        ' other open form.
        Label4.BackColor = _Colori_126.BackColor
        Label6.BackColor = _Colori_126.BackColor
        Label8.BackColor = _Colori_126.BackColor
        Me.BackColor = _Colori_126.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' MsgBox, vbYes and vbCrLf come from the Microsoft.VisualBasic runtime, which this handler
    ''' uses directly rather than MessageBox.
    ''' </summary>
    Private Sub _Colori_127_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_127.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_127.BackColor
        Label6.BackColor = _Colori_127.BackColor
        Label8.BackColor = _Colori_127.BackColor
        Me.BackColor = _Colori_127.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_128_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_128.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_128.BackColor
        Label6.BackColor = _Colori_128.BackColor
        Label8.BackColor = _Colori_128.BackColor
        ' The form is recoloured last, after the labels, so the whole preview is in place before
        ' the question appears.
        Me.BackColor = _Colori_128.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Apart from the swatch name, this handler matches the others line for line, so one edit
    ''' pattern applies to all of them.
    ''' </summary>
    Private Sub _Colori_129_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_129.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_129.BackColor
        Label6.BackColor = _Colori_129.BackColor
        Label8.BackColor = _Colori_129.BackColor
        Me.BackColor = _Colori_129.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' With Yes, the swatch colour stays applied, so any colour read from Label4, Label6,
        ' Label8 or the form at this point is _Colori_129's.
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sequence trace: _Colori_130 is answered No, then _Colori_131 is clicked. The preview moves
    ''' to _Colori_131's colour, the caption is rewritten from Label3, and the second answer
    ''' replaces the first in I.
    ''' </summary>
    Private Sub _Colori_130_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_130.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_130.BackColor
        Label6.BackColor = _Colori_130.BackColor
        Label8.BackColor = _Colori_130.BackColor
        Me.BackColor = _Colori_130.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reached after a No on another swatch, this handler turns off the Tempo that the earlier Else
    ''' branch switched on, before showing its own question.
    ''' </summary>
    Private Sub _Colori_131_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_131.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_131.BackColor
        Label6.BackColor = _Colori_131.BackColor
        Label8.BackColor = _Colori_131.BackColor
        Me.BackColor = _Colori_131.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_132_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_132.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_132.BackColor
        Label6.BackColor = _Colori_132.BackColor
        Label8.BackColor = _Colori_132.BackColor
        Me.BackColor = _Colori_132.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' A Yes here after earlier No answers is the first time any swatch handler in that
            ' sequence calls ButtonUscita_Click; the earlier swatches only changed the preview.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_133_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_133.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_133.BackColor
        Label6.BackColor = _Colori_133.BackColor
        Label8.BackColor = _Colori_133.BackColor
        Me.BackColor = _Colori_133.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles refers to _Colori_134 by name, so removing that swatch from the form breaks
    ''' compilation until this handler goes too.
    ''' </summary>
    Private Sub _Colori_134_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_134.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_134.BackColor
        Label6.BackColor = _Colori_134.BackColor
        Label8.BackColor = _Colori_134.BackColor
        Me.BackColor = _Colori_134.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_135_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_135.Click
        GroupBox1.Text = Label3.Text
        ' A No on _Colori_135 followed by Yes on another swatch still ends with Tempo off, since
        ' every handler disables it first.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_135.BackColor
        Label6.BackColor = _Colori_135.BackColor
        Label8.BackColor = _Colori_135.BackColor
        Me.BackColor = _Colori_135.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_136_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_136.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_136.BackColor
        Label6.BackColor = _Colori_136.BackColor
        Label8.BackColor = _Colori_136.BackColor
        ' If _Colori_136 has the same colour as the current background, these assignments change
        ' nothing visible, but the question is still asked.
        Me.BackColor = _Colori_136.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_137_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_137.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_137.BackColor
        Label6.BackColor = _Colori_137.BackColor
        Label8.BackColor = _Colori_137.BackColor
        Me.BackColor = _Colori_137.BackColor
        ' The question text is rebuilt on every click, so a change to Label3 between two clicks
        ' shows up in the second prompt.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_138_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_138.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_138.BackColor
        Label6.BackColor = _Colori_138.BackColor
        Label8.BackColor = _Colori_138.BackColor
        Me.BackColor = _Colori_138.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_139_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_139.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_139.BackColor
        Label6.BackColor = _Colori_139.BackColor
        Label8.BackColor = _Colori_139.BackColor
        Me.BackColor = _Colori_139.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' eventArgs is forwarded unchanged, so ButtonUscita_Click gets the same object that
            ' the swatch's Click event supplied.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_140_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_140.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_140.BackColor
        Label6.BackColor = _Colori_140.BackColor
        Label8.BackColor = _Colori_140.BackColor
        Me.BackColor = _Colori_140.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            ' Re-enabling Tempo is the last step on the No path. The form keeps _Colori_140's
            ' colour while Tempo runs again.
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_141_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_141.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_141.BackColor
        Label6.BackColor = _Colori_141.BackColor
        Label8.BackColor = _Colori_141.BackColor
        Me.BackColor = _Colori_141.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ' Yes on _Colori_141 is the only way out of this handler that reaches
            ' ButtonUscita_Click; No never does.
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_142_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_142.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_142.BackColor
        Label6.BackColor = _Colori_142.BackColor
        Label8.BackColor = _Colori_142.BackColor
        ' The form takes _Colori_142's BackColor before confirmation, so answering No does not
        ' undo the colour change on screen.
        Me.BackColor = _Colori_142.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_143_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_143.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_143.BackColor
        Label6.BackColor = _Colori_143.BackColor
        Label8.BackColor = _Colori_143.BackColor
        Me.BackColor = _Colori_143.BackColor
        ' The prompt string is built fresh from literals and GroupBox1.Text on each call, and no
        ' prompt text is kept between clicks.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_144_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_144.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_144.BackColor
        Label6.BackColor = _Colori_144.BackColor
        Label8.BackColor = _Colori_144.BackColor
        Me.BackColor = _Colori_144.BackColor
        ' Swatches 110 to 145 all reach this same MsgBox call with the same title and caption
        ' source, so the prompt alone never tells them apart.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_145_Click(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles _Colori_145.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_145.BackColor
        Label6.BackColor = _Colori_145.BackColor
        Label8.BackColor = _Colori_145.BackColor
        Me.BackColor = _Colori_145.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, eventArgs)
        Else
            Tempo.Enabled = True
        End If
    End Sub
End Class
