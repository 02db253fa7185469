' Handles clicks on a fixed block of colour swatches, _Colori_182 through _Colori_217, each with
' its own handler running the same steps. A click copies Label3's text into GroupBox1's caption
' and disables Tempo. It then previews the swatch's BackColor on Label4, Label6, Label8 and the
' form itself. A Yes/No message box uses that caption to ask for confirmation, and the answer is
' stored in I. Yes forwards the same sender and EventArgs to ButtonUscita_Click, while any other
' answer re-enables Tempo and leaves the preview colours in place.
Imports ADODB

Partial Friend Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    'Cliccato Colori fisso
    Private Sub _Colori_182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_182.Click
        ' The caption is set first because the prompt below reads GroupBox1.Text, so the dialog
        ' shows whatever Label3 holds at the moment of the click.
        GroupBox1.Text = Label3.Text
        ' Tempo is switched off before the modal prompt appears, and only the No branch switches
        ' it back on.
        Tempo.Enabled = False
        ' All three labels and the form get the swatch colour before the question is asked, so the
        ' user sees the choice applied while answering.
        Label4.BackColor = _Colori_182.BackColor
        Label6.BackColor = _Colori_182.BackColor
        Label8.BackColor = _Colori_182.BackColor
        Me.BackColor = _Colori_182.BackColor
        ' The button flags add up as vbYesNo (4) + vbInformation (64) = 68, which gives Yes and No
        ' buttons with the information icon. MsgBox then returns vbYes (6) or vbNo (7) into I.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' The swatch, not ButtonUscita, is passed on as sender, along with this click's
            ' EventArgs. The timer stays disabled on this path; only the No branch turns it back on.
            Call ButtonUscita_Click(sender, e)
        Else
            ' Declining restores Tempo but not the colours. Label4, Label6, Label8 and the form
            ' keep the rejected swatch until another click repaints them.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs the same steps as the _Colori_182 handler, with _Colori_183 as the colour source. The
    ''' Handles clause is what binds it, so renaming the swatch control means updating that clause
    ''' too.
    ''' </summary>
    Private Sub _Colori_183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_183.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' The colour is read from the swatch's BackColor at click time, so the colour the swatch
        ' carries when clicked is the one previewed and offered.
        Label4.BackColor = _Colori_183.BackColor
        Label6.BackColor = _Colori_183.BackColor
        Label8.BackColor = _Colori_183.BackColor
        Me.BackColor = _Colori_183.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_184.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_184.BackColor
        Label6.BackColor = _Colori_184.BackColor
        Label8.BackColor = _Colori_184.BackColor
        Me.BackColor = _Colori_184.BackColor
        ' The prompt text joins the fixed question, a carriage-return/line-feed pair and the
        ' caption just copied from Label3, so the caption appears on its own second line.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_185, identical apart from the control it reads. On Yes, sender is this
    ''' swatch, and that is what ButtonUscita_Click receives.
    ''' </summary>
    Private Sub _Colori_185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_185.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_185.BackColor
        Label6.BackColor = _Colori_185.BackColor
        Label8.BackColor = _Colori_185.BackColor
        ' Painting Me.BackColor changes the form's background. Child controls whose BackColor is
        ' not set explicitly follow it as an ambient property, so they show the preview as well.
        Me.BackColor = _Colori_185.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_186 uses the same order as every other handler: caption, Tempo, colours, then
    ''' prompt. Keeping that order the same keeps the dialog text and the preview consistent from
    ''' swatch to swatch.
    ''' </summary>
    Private Sub _Colori_186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_186.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_186.BackColor
        Label6.BackColor = _Colori_186.BackColor
        Label8.BackColor = _Colori_186.BackColor
        Me.BackColor = _Colori_186.BackColor
        ' If Label3 shows some text T, the dialog body is the question line followed by T, under
        ' the title "Colore selezionato".
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_187. After a No, the user can click it again, and the whole sequence
    ''' simply reruns: the same colours are reassigned, Tempo is disabled again and a fresh prompt
    ''' appears.
    ''' </summary>
    Private Sub _Colori_187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_187.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_187.BackColor
        Label6.BackColor = _Colori_187.BackColor
        Label8.BackColor = _Colori_187.BackColor
        Me.BackColor = _Colori_187.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_188 handler. Clicking a different swatch after declining replaces the previous
    ''' preview on all four targets, because each assignment overwrites the colour rather than
    ''' combining it.
    ''' </summary>
    Private Sub _Colori_188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_188.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_188.BackColor
        Label6.BackColor = _Colori_188.BackColor
        Label8.BackColor = _Colori_188.BackColor
        Me.BackColor = _Colori_188.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' The click's own EventArgs are passed through unchanged, so ButtonUscita_Click
            ' receives the swatch click's arguments rather than arguments from a click on its own
            ' button.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for _Colori_189. Nothing here checks the colour or the caption first, so
    ''' whatever Label3 and the swatch hold is shown and offered as is.
    ''' </summary>
    Private Sub _Colori_189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_189.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_189.BackColor
        Label6.BackColor = _Colori_189.BackColor
        Label8.BackColor = _Colori_189.BackColor
        ' The form background is set last among the colour assignments, just before the modal
        ' prompt appears.
        Me.BackColor = _Colori_189.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_190. The prompt is modal, so the rest of this method, including the
    ''' Tempo restore, does not run until the user answers.
    ''' </summary>
    Private Sub _Colori_190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_190.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_190.BackColor
        Label6.BackColor = _Colori_190.BackColor
        Label8.BackColor = _Colori_190.BackColor
        Me.BackColor = _Colori_190.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' Confirming hands control to ButtonUscita_Click inside this handler, so its work
            ' completes before this method returns.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_191 repeats the shared sequence. Its only input is this swatch's BackColor, plus
    ''' Label3.Text for the caption.
    ''' </summary>
    Private Sub _Colori_191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_191.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_191.BackColor
        Label6.BackColor = _Colori_191.BackColor
        Label8.BackColor = _Colori_191.BackColor
        Me.BackColor = _Colori_191.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Re-enabling here returns Tempo to the state it needs for the user to keep browsing
            ' swatches after declining.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_192. Like the others, it changes GroupBox1.Text before asking, and the
    ''' caption is not put back if the user says No.
    ''' </summary>
    Private Sub _Colori_192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_192.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_192.BackColor
        Label6.BackColor = _Colori_192.BackColor
        Label8.BackColor = _Colori_192.BackColor
        Me.BackColor = _Colori_192.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' A Yes answer leaves Tempo disabled while control passes on.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_193 handler, identical flow. Any change to the prompt wording has to be made in all
    ''' thirty-six of these methods to stay consistent.
    ''' </summary>
    Private Sub _Colori_193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_193.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_193.BackColor
        Label6.BackColor = _Colori_193.BackColor
        Label8.BackColor = _Colori_193.BackColor
        Me.BackColor = _Colori_193.BackColor
        ' The dialog title is fixed text. Only the second line of the body changes, through
        ' GroupBox1.Text.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_194. The Handles keyword wires it at compile time to the WithEvents
    ''' control, so no manual event subscription is needed for this swatch.
    ''' </summary>
    Private Sub _Colori_194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_194.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_194.BackColor
        Label6.BackColor = _Colori_194.BackColor
        Label8.BackColor = _Colori_194.BackColor
        ' This is the last colour assignment before the question is asked.
        Me.BackColor = _Colori_194.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_195 follows the shared sequence. A No answer leaves the screen showing this swatch's
    ''' colour, even though it was not confirmed.
    ''' </summary>
    Private Sub _Colori_195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_195.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_195.BackColor
        Label6.BackColor = _Colori_195.BackColor
        Label8.BackColor = _Colori_195.BackColor
        Me.BackColor = _Colori_195.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_196. Two quick clicks on different swatches cannot overlap, because the
    ''' modal prompt blocks further clicks on the form until it is answered.
    ''' </summary>
    Private Sub _Colori_196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_196.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_196.BackColor
        Label6.BackColor = _Colori_196.BackColor
        Label8.BackColor = _Colori_196.BackColor
        Me.BackColor = _Colori_196.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' Forwarding sender lets ButtonUscita_Click see which swatch triggered the
            ' confirmation, if it examines its sender.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_197 handler. Its effects are limited to form controls and I.
    ''' </summary>
    Private Sub _Colori_197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_197.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_197.BackColor
        Label6.BackColor = _Colori_197.BackColor
        Label8.BackColor = _Colori_197.BackColor
        Me.BackColor = _Colori_197.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Tempo resumes only here, after the user has explicitly declined.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps for _Colori_198. The caption assignment comes before disabling Tempo, but neither
    ''' depends on the other.
    ''' </summary>
    Private Sub _Colori_198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_198.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_198.BackColor
        Label6.BackColor = _Colori_198.BackColor
        Label8.BackColor = _Colori_198.BackColor
        Me.BackColor = _Colori_198.BackColor
        ' Worked case: with buttons 68, answering No returns 7. That value is not vbYes (6), so
        ' execution goes to the Else and Tempo is re-enabled.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_199, one of the thirty-six swatch handlers that differ only in the
    ''' control name.
    ''' </summary>
    Private Sub _Colori_199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_199.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_199.BackColor
        Label6.BackColor = _Colori_199.BackColor
        Label8.BackColor = _Colori_199.BackColor
        ' The form takes the same colour as the three labels, so the labels blend into the
        ' background during the preview.
        Me.BackColor = _Colori_199.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_200 handler. Like its neighbours, it reads the swatch colour four times rather than
    ''' caching it; each read returns the same value because nothing in between changes it.
    ''' </summary>
    Private Sub _Colori_200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_200.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_200.BackColor
        Label6.BackColor = _Colori_200.BackColor
        Label8.BackColor = _Colori_200.BackColor
        Me.BackColor = _Colori_200.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' The same sender and e objects are forwarded unchanged.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_201, following the shared steps.
    ''' </summary>
    Private Sub _Colori_201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_201.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_201.BackColor
        Label6.BackColor = _Colori_201.BackColor
        Label8.BackColor = _Colori_201.BackColor
        ' After this line, the form and all three labels display the swatch colour while the
        ' question is pending.
        Me.BackColor = _Colori_201.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_202. Clicking this swatch while another swatch's preview is showing simply replaces
    ''' it; the earlier colour is not remembered anywhere.
    ''' </summary>
    Private Sub _Colori_202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_202.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_202.BackColor
        Label6.BackColor = _Colori_202.BackColor
        Label8.BackColor = _Colori_202.BackColor
        Me.BackColor = _Colori_202.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' The Yes path ends the handler as soon as ButtonUscita_Click returns, with nothing
            ' further done here.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_203, identical to the others apart from the source control.
    ''' </summary>
    Private Sub _Colori_203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_203.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_203.BackColor
        Label6.BackColor = _Colori_203.BackColor
        Label8.BackColor = _Colori_203.BackColor
        Me.BackColor = _Colori_203.BackColor
        ' The question is asked only after the preview is fully applied, so the user sees the
        ' result before confirming.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_204 handler. If Label3.Text is empty, the caption and the second line of the prompt
    ''' are empty too, and the flow is otherwise unchanged.
    ''' </summary>
    Private Sub _Colori_204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_204.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_204.BackColor
        Label6.BackColor = _Colori_204.BackColor
        Label8.BackColor = _Colori_204.BackColor
        Me.BackColor = _Colori_204.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_205, following the same caption, Tempo, preview and prompt sequence.
    ''' </summary>
    Private Sub _Colori_205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_205.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_205.BackColor
        Label6.BackColor = _Colori_205.BackColor
        Label8.BackColor = _Colori_205.BackColor
        Me.BackColor = _Colori_205.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Declining returns the form to browsing mode with Tempo active again.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_206.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_206.BackColor
        Label6.BackColor = _Colori_206.BackColor
        Label8.BackColor = _Colori_206.BackColor
        Me.BackColor = _Colori_206.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_207, with the same steps as the rest of the block.
    ''' </summary>
    Private Sub _Colori_207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_207.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_207.BackColor
        Label6.BackColor = _Colori_207.BackColor
        Label8.BackColor = _Colori_207.BackColor
        Me.BackColor = _Colori_207.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' On confirmation, the swatch that was just previewed is the sender passed to
            ' ButtonUscita_Click.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_208 handler. Every handler in this block reads GroupBox1.Text for the prompt
    ''' immediately after writing it from Label3.
    ''' </summary>
    Private Sub _Colori_208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_208.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_208.BackColor
        Label6.BackColor = _Colori_208.BackColor
        Label8.BackColor = _Colori_208.BackColor
        Me.BackColor = _Colori_208.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_209, following the shared flow.
    ''' </summary>
    Private Sub _Colori_209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_209.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_209.BackColor
        Label6.BackColor = _Colori_209.BackColor
        Label8.BackColor = _Colori_209.BackColor
        Me.BackColor = _Colori_209.BackColor
        ' The information icon and the Yes/No buttons come from the combined flag value 68.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_210. The three labels are always painted together, never one without the others.
    ''' </summary>
    Private Sub _Colori_210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_210.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_210.BackColor
        Label6.BackColor = _Colori_210.BackColor
        Label8.BackColor = _Colori_210.BackColor
        Me.BackColor = _Colori_210.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_211, following the same sequence.
    ''' </summary>
    Private Sub _Colori_211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_211.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_211.BackColor
        Label6.BackColor = _Colori_211.BackColor
        Label8.BackColor = _Colori_211.BackColor
        Me.BackColor = _Colori_211.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Any answer other than Yes re-enables Tempo here.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_212 handler, identical steps with this swatch as the colour source.
    ''' </summary>
    Private Sub _Colori_212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_212.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_212.BackColor
        Label6.BackColor = _Colori_212.BackColor
        Label8.BackColor = _Colori_212.BackColor
        Me.BackColor = _Colori_212.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_213, with the same preview-then-confirm flow.
    ''' </summary>
    Private Sub _Colori_213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_213.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_213.BackColor
        Label6.BackColor = _Colori_213.BackColor
        Label8.BackColor = _Colori_213.BackColor
        Me.BackColor = _Colori_213.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_214. Clicking it runs the same four colour assignments before asking.
    ''' </summary>
    Private Sub _Colori_214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_214.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_214.BackColor
        Label6.BackColor = _Colori_214.BackColor
        Label8.BackColor = _Colori_214.BackColor
        Me.BackColor = _Colori_214.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_215, following the shared steps.
    ''' </summary>
    Private Sub _Colori_215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_215.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_215.BackColor
        Label6.BackColor = _Colori_215.BackColor
        Label8.BackColor = _Colori_215.BackColor
        Me.BackColor = _Colori_215.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' _Colori_216 handler. The preview and prompt match the other swatches.
    ''' </summary>
    Private Sub _Colori_216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_216.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_216.BackColor
        Label6.BackColor = _Colori_216.BackColor
        Label8.BackColor = _Colori_216.BackColor
        Me.BackColor = _Colori_216.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Last handler in the block, for _Colori_217, with the same flow as _Colori_182.
    ''' </summary>
    Private Sub _Colori_217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_217.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_217.BackColor
        Label6.BackColor = _Colori_217.BackColor
        Label8.BackColor = _Colori_217.BackColor
        Me.BackColor = _Colori_217.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' As in every handler here, declining re-enables Tempo and leaves the previewed colour
            ' showing.
            Tempo.Enabled = True
        End If

    End Sub

End Class
