Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound by Handles to _Colori_74 only. It names that swatch directly instead of reading
    ''' sender, so a copied handler needs all five _Colori_74 references renamed, or it would
    ''' preview another swatch's colour.
    ''' </summary>
    Private Sub _Colori_74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_74.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_74.BackColor
        Label6.BackColor = _Colori_74.BackColor
        Label8.BackColor = _Colori_74.BackColor
        Me.BackColor = _Colori_74.BackColor
        ' vbYesNo + vbInformation is 4 + 64 = 68: Yes and No buttons with the information icon.
        ' MsgBox returns 6 (vbYes) or 7 (vbNo), and with no third button these are the only two
        ' results.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' The swatch that was clicked is passed on as sender, together with this click's
            ' EventArgs. So ButtonUscita_Click receives the swatch, not ButtonUscita, as its sender.
            ' It runs while the timer is still disabled.
            ButtonUscita_Click(sender, e)
        Else
            ' Only a No answer reaches here. The timer resumes, but the labels and the form keep
            ' the previewed colour, because nothing restores the colours they had before the
            ' click.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_75.Click
        ' The caption is set before the prompt because the prompt's second line is read back from
        ' GroupBox1.Text. Label3 supplies the same text for every swatch, so that line does not
        ' tell swatches apart, and an empty Label3 leaves it blank.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_75.BackColor
        Label6.BackColor = _Colori_75.BackColor
        Label8.BackColor = _Colori_75.BackColor
        ' The form background changes together with the three labels before the question is asked,
        ' so the colour shows behind the modal box while the user decides.
        Me.BackColor = _Colori_75.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' Applying the choice happens inside this click handler. Any exception thrown by
            ' ButtonUscita_Click comes back through here, and the timer stays disabled.
            ButtonUscita_Click(sender, e)
        Else
            ' After No the form is back in its waiting state: another swatch click starts the same
            ' sequence again from the caption.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_76.Click
        GroupBox1.Text = Label3.Text
        ' Stopping Tempo first keeps it from ticking while the preview is up and MsgBox waits for
        ' an answer.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_76.BackColor
        Label6.BackColor = _Colori_76.BackColor
        Label8.BackColor = _Colori_76.BackColor
        Me.BackColor = _Colori_76.BackColor
        ' Every swatch handler writes this same I, so after this line it holds this answer and the
        ' previous click's answer is gone.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_77.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Label4, Label6 and Label8 are painted in this order, then the form, all before any
        ' question is asked.
        Label4.BackColor = _Colori_77.BackColor
        Label6.BackColor = _Colori_77.BackColor
        Label8.BackColor = _Colori_77.BackColor
        Me.BackColor = _Colori_77.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        ' The test is against vbYes (6). vbNo (7) is the only other value a Yes/No box returns,
        ' and it goes to the Else branch.
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When the Click event raises this handler, sender is _Colori_78 itself, and that is the
    ''' object ButtonUscita_Click receives on Yes.
    ''' </summary>
    Private Sub _Colori_78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_78.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_78.BackColor
        Label6.BackColor = _Colori_78.BackColor
        Label8.BackColor = _Colori_78.BackColor
        Me.BackColor = _Colori_78.BackColor
        ' vbCrLf splits the prompt over two lines: the fixed question, then the caption copied
        ' from Label3 at the top of this handler.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Tempo is turned back on only here, so the two branches leave it in different states:
            ' enabled after No, disabled after Yes.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_79.Click
        GroupBox1.Text = Label3.Text
        ' Tempo is switched off before any colour changes, so it is already stopped when the
        ' preview is painted and the prompt opens.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_79.BackColor
        Label6.BackColor = _Colori_79.BackColor
        Label8.BackColor = _Colori_79.BackColor
        Me.BackColor = _Colori_79.BackColor
        ' MsgBox is modal, so this line blocks until the user picks Yes or No, and the previewed
        ' colours stay on screen during the wait.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The colour is read from _Colori_80.BackColor at click time, so if that swatch's colour
    ''' changes at run time, the preview follows the new value.
    ''' </summary>
    Private Sub _Colori_80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_80.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_80.BackColor
        Label6.BackColor = _Colori_80.BackColor
        Label8.BackColor = _Colori_80.BackColor
        Me.BackColor = _Colori_80.BackColor
        ' Flags 68 (4 for Yes/No plus 64 for the icon). The title is the same for every swatch.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_81.Click
        ' GroupBox1.Text is rewritten on every click, so the prompt picks up any change Label3 had
        ' between clicks.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_81.BackColor
        Label6.BackColor = _Colori_81.BackColor
        Label8.BackColor = _Colori_81.BackColor
        Me.BackColor = _Colori_81.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' On Yes, control passes to ButtonUscita_Click before this handler returns.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_82.Click
        GroupBox1.Text = Label3.Text
        ' On the Yes path this handler never re-enables Tempo.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_82.BackColor
        Label6.BackColor = _Colori_82.BackColor
        Label8.BackColor = _Colori_82.BackColor
        ' Me is the form itself, and its background takes the same colour as the three labels.
        Me.BackColor = _Colori_82.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Else covers only No, since a Yes/No box offers no third button.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Uses GroupBox1, Tempo, Label4, Label6, Label8, the form and I, the same members as every
    ''' handler in this class.
    ''' </summary>
    Private Sub _Colori_83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_83.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_83.BackColor
        Label6.BackColor = _Colori_83.BackColor
        Label8.BackColor = _Colori_83.BackColor
        Me.BackColor = _Colori_83.BackColor
        ' Example: if Label3 holds the text X, the box shows the fixed question on one line and X
        ' on the next.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_84.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_84.BackColor
        Label6.BackColor = _Colori_84.BackColor
        Label8.BackColor = _Colori_84.BackColor
        ' The form background is the last colour set, so all four surfaces match when the box
        ' appears.
        Me.BackColor = _Colori_84.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' This handler's own sender and e are forwarded as they are; no new EventArgs is
            ' built.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_85.Click
        ' The caption must come first, because the MsgBox line below concatenates GroupBox1.Text.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_85.BackColor
        Label6.BackColor = _Colori_85.BackColor
        Label8.BackColor = _Colori_85.BackColor
        Me.BackColor = _Colori_85.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each handler in this class differs only in the swatch name it is bound to and reads.
    ''' </summary>
    Private Sub _Colori_86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_86.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_86.BackColor
        Label6.BackColor = _Colori_86.BackColor
        Label8.BackColor = _Colori_86.BackColor
        Me.BackColor = _Colori_86.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' On No the timer restarts while Label4, Label6, Label8 and the form still show
            ' _Colori_86's colour.
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_87.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_87.BackColor
        Label6.BackColor = _Colori_87.BackColor
        Label8.BackColor = _Colori_87.BackColor
        Me.BackColor = _Colori_87.BackColor
        ' 68 = vbYesNo (4) + vbInformation (64). The returned 6 or 7 goes into I.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Re-enabling happens only after No, never before the question is answered.
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_88.Click
        GroupBox1.Text = Label3.Text
        ' Tempo stays off from here, and only this handler's No branch turns it back on.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_88.BackColor
        Label6.BackColor = _Colori_88.BackColor
        Label8.BackColor = _Colori_88.BackColor
        Me.BackColor = _Colori_88.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' Yes hands over to ButtonUscita_Click, and this handler does nothing after that call
            ' returns.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_89.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Each label reads the swatch's BackColor on its own line, so removing one line leaves the
        ' others previewing.
        Label4.BackColor = _Colori_89.BackColor
        Label6.BackColor = _Colori_89.BackColor
        Label8.BackColor = _Colori_89.BackColor
        Me.BackColor = _Colori_89.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' No leaves the form showing _Colori_89's colour even though it was not chosen.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_90.Click
        ' The second line of the prompt comes from this copy of Label3's text.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_90.BackColor
        Label6.BackColor = _Colori_90.BackColor
        Label8.BackColor = _Colori_90.BackColor
        Me.BackColor = _Colori_90.BackColor
        ' The answer overwrites I, whatever an earlier swatch click had stored there.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Bound to _Colori_91.Click; the colour comes from that control by name, not from sender.
    ''' </summary>
    Private Sub _Colori_91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_91.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_91.BackColor
        Label6.BackColor = _Colori_91.BackColor
        Label8.BackColor = _Colori_91.BackColor
        Me.BackColor = _Colori_91.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' The timer resumes only when the user declines this colour.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_92.Click
        GroupBox1.Text = Label3.Text
        ' Tempo is stopped before the preview, as in every swatch handler.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_92.BackColor
        Label6.BackColor = _Colori_92.BackColor
        Label8.BackColor = _Colori_92.BackColor
        Me.BackColor = _Colori_92.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        ' Only an answer of 6 (vbYes) reaches the call below.
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_93.Click
        GroupBox1.Text = Label3.Text
        ' Tempo is off from here until the No branch turns it back on.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_93.BackColor
        Label6.BackColor = _Colori_93.BackColor
        Label8.BackColor = _Colori_93.BackColor
        Me.BackColor = _Colori_93.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' On Yes, ButtonUscita_Click runs inside this click handler with _Colori_93 as sender.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_94.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_94.BackColor
        Label6.BackColor = _Colori_94.BackColor
        Label8.BackColor = _Colori_94.BackColor
        ' Setting the form colour last finishes the preview before MsgBox opens.
        Me.BackColor = _Colori_94.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' On No, Tempo restarts and the previewed colour stays.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the other swatch handlers, fixed to _Colori_95 through its Handles clause.
    ''' </summary>
    Private Sub _Colori_95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_95.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_95.BackColor
        Label6.BackColor = _Colori_95.BackColor
        Label8.BackColor = _Colori_95.BackColor
        Me.BackColor = _Colori_95.BackColor
        ' Blocks until answered; the result is 6 for Yes or 7 for No.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_96.Click
        ' The same Label3 text is copied for every swatch, so the prompt names the same caption
        ' whichever swatch was clicked.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_96.BackColor
        Label6.BackColor = _Colori_96.BackColor
        Label8.BackColor = _Colori_96.BackColor
        Me.BackColor = _Colori_96.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Only the No answer reaches this line.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_97.Click
        GroupBox1.Text = Label3.Text
        ' Tempo stays off while the prompt is open.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_97.BackColor
        Label6.BackColor = _Colori_97.BackColor
        Label8.BackColor = _Colori_97.BackColor
        Me.BackColor = _Colori_97.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        ' Yes (6) forwards this click's sender and e unchanged.
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handles only _Colori_98.Click; its five swatch references must stay in step with that name.
    ''' </summary>
    Private Sub _Colori_98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_98.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_98.BackColor
        Label6.BackColor = _Colori_98.BackColor
        Label8.BackColor = _Colori_98.BackColor
        Me.BackColor = _Colori_98.BackColor
        ' 68 selects the Yes and No buttons and the information icon.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_99.Click
        ' Caption first, since the prompt text is built from GroupBox1.Text.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_99.BackColor
        Label6.BackColor = _Colori_99.BackColor
        Label8.BackColor = _Colori_99.BackColor
        Me.BackColor = _Colori_99.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' The timer restarts and the preview colours remain after No.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_100; it previews that swatch's BackColor before asking.
    ''' </summary>
    Private Sub _Colori_100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_100.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_100.BackColor
        Label6.BackColor = _Colori_100.BackColor
        Label8.BackColor = _Colori_100.BackColor
        Me.BackColor = _Colori_100.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_101.Click
        GroupBox1.Text = Label3.Text
        ' Tempo goes off before the labels change colour.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_101.BackColor
        Label6.BackColor = _Colori_101.BackColor
        Label8.BackColor = _Colori_101.BackColor
        Me.BackColor = _Colori_101.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' On Yes control moves to ButtonUscita_Click while Tempo is still off.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_102.Click
        ' GroupBox1's caption is refreshed from Label3 before it is shown in the prompt.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_102.BackColor
        Label6.BackColor = _Colori_102.BackColor
        Label8.BackColor = _Colori_102.BackColor
        Me.BackColor = _Colori_102.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Tempo is re-enabled only on the No path.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_103.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_103.BackColor
        Label6.BackColor = _Colori_103.BackColor
        Label8.BackColor = _Colori_103.BackColor
        ' The form and the three labels now all show _Colori_103's colour.
        Me.BackColor = _Colori_103.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Declining keeps the preview and restarts the timer.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Bound to _Colori_104.Click, with the same sequence as the other swatch handlers.
    ''' </summary>
    Private Sub _Colori_104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_104.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_104.BackColor
        Label6.BackColor = _Colori_104.BackColor
        Label8.BackColor = _Colori_104.BackColor
        Me.BackColor = _Colori_104.BackColor
        ' The two-line prompt ends with GroupBox1's caption, which was just copied from Label3.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_105.Click
        ' The caption is copied before MsgBox reads it.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_105.BackColor
        Label6.BackColor = _Colori_105.BackColor
        Label8.BackColor = _Colori_105.BackColor
        Me.BackColor = _Colori_105.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' No restarts Tempo without restoring the earlier colours.
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_106.Click
        GroupBox1.Text = Label3.Text
        ' Tempo is off before the preview and the modal prompt.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_106.BackColor
        Label6.BackColor = _Colori_106.BackColor
        Label8.BackColor = _Colori_106.BackColor
        Me.BackColor = _Colori_106.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        ' Only vbYes (6) leads to ButtonUscita_Click.
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handler for _Colori_107; every read of the swatch colour uses that name.
    ''' </summary>
    Private Sub _Colori_107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_107.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_107.BackColor
        Label6.BackColor = _Colori_107.BackColor
        Label8.BackColor = _Colori_107.BackColor
        Me.BackColor = _Colori_107.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If

    End Sub

    Private Sub _Colori_108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_108.Click
        ' The prompt's second line is this copied caption.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_108.BackColor
        Label6.BackColor = _Colori_108.BackColor
        Label8.BackColor = _Colori_108.BackColor
        Me.BackColor = _Colori_108.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' After No, Tempo runs again and the preview stays.
            Tempo.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The last swatch handler; it repeats the same preview, ask and confirm steps.
    ''' </summary>
    Private Sub _Colori_109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_109.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_109.BackColor
        Label6.BackColor = _Colori_109.BackColor
        Label8.BackColor = _Colori_109.BackColor
        Me.BackColor = _Colori_109.BackColor
        ' 68 = 4 (Yes/No) + 64 (information icon); the answer is stored in I.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ' As in every handler, the confirm action gets this swatch as sender. Code that reads
            ' sender there sees _Colori_109 and not ButtonUscita.
            ButtonUscita_Click(sender, e)
        Else
            ' The timer restarts only on No, so after Yes it is left off.
            Tempo.Enabled = True
        End If

    End Sub
End Class
