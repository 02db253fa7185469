' Turns each of the swatches _Colori_2 through _Colori_37 into a preview-and-confirm button for
' the form. A click copies Label3's current text into GroupBox1 and stops the Tempo timer. It then
' paints Label4, Label6, Label8 and the form itself with the swatch's BackColor, and asks a modal
' Yes/No question whose second line is that GroupBox1 text. The answer goes into the field I,
' which every handler here shares and each click overwrites. Yes passes control to
' ButtonUscita_Click with the click's own sender and arguments, while No restarts Tempo and leaves
' the preview colors in place.
Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause binds this routine to _Colori_2 only, so when the event raises it, sender
    ''' is that swatch. The body reads _Colori_2.BackColor by name instead of through sender, which
    ''' is why every swatch has its own copy of this routine.
    ''' </summary>
    Private Sub _Colori_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_2.Click
        ' This has to run before the MsgBox line, because the prompt is built from GroupBox1.Text
        ' rather than from Label3 directly. This handler never writes Label3, so the caption shown
        ' is whatever Label3 holds at the moment of the click.
        GroupBox1.Text = Label3.Text
        ' The timer is stopped before the preview and the modal prompt. While the dialog is open,
        ' Tempo cannot fire and act on the form. On Yes it is left disabled when ButtonUscita_Click
        ' runs.
        Tempo.Enabled = False
        ' All three labels and the form take the same color from the swatch, so the choice is
        ' visible before it is confirmed. For example, if the swatch's BackColor is Color.Red, all
        ' four controls become Color.Red.
        Label4.BackColor = _Colori_2.BackColor
        Label6.BackColor = _Colori_2.BackColor
        Label8.BackColor = _Colori_2.BackColor
        Me.BackColor = _Colori_2.BackColor
        ' A Yes/No box offers no Cancel, so the result can only be Yes or No.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        ' The style is vbYesNo (4) plus vbInformation (64), that is 68: two buttons and an
        ' information icon. vbYes is 6, so a Yes press makes this test true, and No (7) takes the
        ' Else branch.
        If I = vbYes Then
            ' sender here is the clicked swatch, not ButtonUscita. ButtonUscita_Click receives the
            ' swatch and this click's EventArgs.
            ButtonUscita_Click(sender, e)
        Else
            ' Only the No path reaches here. The preview colors set above remain, because nothing
            ' in this handler puts the previous colors back.
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the _Colori_2 handler, bound to _Colori_3. The handlers share no helper
    ''' method, so any change to the preview or prompt logic has to be repeated in each one.
    ''' </summary>
    Private Sub _Colori_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_3.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_3.BackColor
        Label6.BackColor = _Colori_3.BackColor
        Label8.BackColor = _Colori_3.BackColor
        Me.BackColor = _Colori_3.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_4. The preview color comes from _Colori_4.BackColor, so recoloring that
    ''' swatch in the designer changes both what is previewed and what the user confirms.
    ''' </summary>
    Private Sub _Colori_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_4.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Label4 is painted first, then Label6, Label8 and the form. The order does not change the
        ' outcome, because each assignment reads the same unchanged swatch color.
        Label4.BackColor = _Colori_4.BackColor
        Label6.BackColor = _Colori_4.BackColor
        Label8.BackColor = _Colori_4.BackColor
        Me.BackColor = _Colori_4.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_5. Adding another swatch to this Handles list would not work as
    ''' expected: the body reads _Colori_5.BackColor by name, so the other swatch would preview and
    ''' confirm this swatch's color.
    ''' </summary>
    Private Sub _Colori_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_5.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_5.BackColor
        Label6.BackColor = _Colori_5.BackColor
        Label8.BackColor = _Colori_5.BackColor
        ' Me.BackColor recolors the form background. Child controls that inherit the form's
        ' BackColor and have none set of their own follow it too.
        Me.BackColor = _Colori_5.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_6. It behaves like its neighbors, apart from the swatch it reads.
    ''' </summary>
    Private Sub _Colori_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_6.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_6.BackColor
        Label6.BackColor = _Colori_6.BackColor
        Label8.BackColor = _Colori_6.BackColor
        Me.BackColor = _Colori_6.BackColor
        ' vbCrLf joins the fixed question and GroupBox1.Text, so the caption copied from Label3
        ' appears on the prompt's second line, under the question.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_7. Each click rewrites GroupBox1.Text, the three label colors, the form
    ''' color and I. Clicking another swatch after answering No therefore just repeats the preview
    ''' with the new color.
    ''' </summary>
    Private Sub _Colori_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_7.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_7.BackColor
        Label6.BackColor = _Colori_7.BackColor
        Label8.BackColor = _Colori_7.BackColor
        Me.BackColor = _Colori_7.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_8. The timer state does not gate this routine, so clicks are handled
    ''' whether Tempo is running or not.
    ''' </summary>
    Private Sub _Colori_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_8.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_8.BackColor
        Label6.BackColor = _Colori_8.BackColor
        Label8.BackColor = _Colori_8.BackColor
        Me.BackColor = _Colori_8.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_9. The swatch is only read, never modified, so its BackColor stays the
    ''' reference color after any number of previews.
    ''' </summary>
    Private Sub _Colori_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_9.Click
        GroupBox1.Text = Label3.Text
        ' Assigning False to a timer that is already stopped has no further effect, so no check is
        ' needed before this line.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_9.BackColor
        Label6.BackColor = _Colori_9.BackColor
        Label8.BackColor = _Colori_9.BackColor
        Me.BackColor = _Colori_9.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    Private Sub _Colori_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_10.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_10.BackColor
        Label6.BackColor = _Colori_10.BackColor
        Label8.BackColor = _Colori_10.BackColor
        Me.BackColor = _Colori_10.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_11, with the same preview, prompt and confirm order.
    ''' </summary>
    Private Sub _Colori_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_11.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Label4, Label6 and Label8 are the only labels repainted. Label3, whose text appears in
        ' the prompt, keeps its own color.
        Label4.BackColor = _Colori_11.BackColor
        Label6.BackColor = _Colori_11.BackColor
        Label8.BackColor = _Colori_11.BackColor
        Me.BackColor = _Colori_11.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_12. The caption in GroupBox1 does not come from this swatch, so two
    ''' swatches clicked while Label3 is unchanged give prompts with the same text but different
    ''' preview colors.
    ''' </summary>
    Private Sub _Colori_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_12.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_12.BackColor
        Label6.BackColor = _Colori_12.BackColor
        Label8.BackColor = _Colori_12.BackColor
        Me.BackColor = _Colori_12.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_13.
    ''' </summary>
    Private Sub _Colori_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_13.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_13.BackColor
        Label6.BackColor = _Colori_13.BackColor
        Label8.BackColor = _Colori_13.BackColor
        Me.BackColor = _Colori_13.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Several swatches clicked in a row, each answered No, leave Tempo enabled after the
            ' last one, because every No re-enables it.
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_14. Like every handler here, it does not look at e; it forwards e
    ''' unchanged, and only on the Yes path.
    ''' </summary>
    Private Sub _Colori_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_14.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_14.BackColor
        Label6.BackColor = _Colori_14.BackColor
        Label8.BackColor = _Colori_14.BackColor
        Me.BackColor = _Colori_14.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_15. Nothing here catches exceptions, so an exception thrown inside
    ''' ButtonUscita_Click on the Yes path propagates out of this Click handler.
    ''' </summary>
    Private Sub _Colori_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_15.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_15.BackColor
        Label6.BackColor = _Colori_15.BackColor
        Label8.BackColor = _Colori_15.BackColor
        Me.BackColor = _Colori_15.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    Private Sub _Colori_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_16.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_16.BackColor
        Label6.BackColor = _Colori_16.BackColor
        Label8.BackColor = _Colori_16.BackColor
        Me.BackColor = _Colori_16.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_17, matching the others line for line.
    ''' </summary>
    Private Sub _Colori_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_17.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_17.BackColor
        Label6.BackColor = _Colori_17.BackColor
        Label8.BackColor = _Colori_17.BackColor
        Me.BackColor = _Colori_17.BackColor
        ' The title literal is the same for every swatch. Only GroupBox1.Text, which comes from
        ' Label3, varies the prompt's wording.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_18. The preview assignments run before the prompt, so the dialog opens
    ''' over a form that is already recolored.
    ''' </summary>
    Private Sub _Colori_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_18.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_18.BackColor
        Label6.BackColor = _Colori_18.BackColor
        Label8.BackColor = _Colori_18.BackColor
        Me.BackColor = _Colori_18.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_19. A Yes answer calls ButtonUscita_Click directly, so this routine
    ''' returns only after that call has finished.
    ''' </summary>
    Private Sub _Colori_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_19.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_19.BackColor
        Label6.BackColor = _Colori_19.BackColor
        Label8.BackColor = _Colori_19.BackColor
        Me.BackColor = _Colori_19.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_20. vbYes is the constant 6, the same value as MsgBoxResult.Yes, which
    ''' MsgBox returns for the Yes button.
    ''' </summary>
    Private Sub _Colori_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_20.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_20.BackColor
        Label6.BackColor = _Colori_20.BackColor
        Label8.BackColor = _Colori_20.BackColor
        Me.BackColor = _Colori_20.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_21. The question and the title are separate string literals repeated in
    ''' every routine, so changing the wording means editing each handler.
    ''' </summary>
    Private Sub _Colori_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_21.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_21.BackColor
        Label6.BackColor = _Colori_21.BackColor
        Label8.BackColor = _Colori_21.BackColor
        Me.BackColor = _Colori_21.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_22. If its BackColor already equals the form's current color, the
    ''' preview looks unchanged, but the prompt still appears and Tempo is still stopped.
    ''' </summary>
    Private Sub _Colori_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_22.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_22.BackColor
        Label6.BackColor = _Colori_22.BackColor
        Label8.BackColor = _Colori_22.BackColor
        Me.BackColor = _Colori_22.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_23. GroupBox1 keeps Label3's text after the routine ends, whichever
    ''' answer is given.
    ''' </summary>
    Private Sub _Colori_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_23.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_23.BackColor
        Label6.BackColor = _Colori_23.BackColor
        Label8.BackColor = _Colori_23.BackColor
        Me.BackColor = _Colori_23.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_24. The two branches are exclusive: an answer either runs
    ''' ButtonUscita_Click or restarts Tempo, never both.
    ''' </summary>
    Private Sub _Colori_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_24.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_24.BackColor
        Label6.BackColor = _Colori_24.BackColor
        Label8.BackColor = _Colori_24.BackColor
        Me.BackColor = _Colori_24.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_25. The swatch name appears in the Handles clause and in the four
    ''' BackColor reads, so renaming the control means updating all five places.
    ''' </summary>
    Private Sub _Colori_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_25.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_25.BackColor
        Label6.BackColor = _Colori_25.BackColor
        Label8.BackColor = _Colori_25.BackColor
        Me.BackColor = _Colori_25.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_26. No handler uses its numeric suffix, so the numbering of the swatches
    ''' has no meaning to the code.
    ''' </summary>
    Private Sub _Colori_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_26.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_26.BackColor
        Label6.BackColor = _Colori_26.BackColor
        Label8.BackColor = _Colori_26.BackColor
        Me.BackColor = _Colori_26.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_27. Label6 and Label8 get the same color as Label4, so after a preview
    ''' the three labels cannot be told apart by color.
    ''' </summary>
    Private Sub _Colori_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_27.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_27.BackColor
        Label6.BackColor = _Colori_27.BackColor
        Label8.BackColor = _Colori_27.BackColor
        Me.BackColor = _Colori_27.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_28. Handles wires the event through the WithEvents field _Colori_28, so
    ''' assigning a different control to that field at run time rebinds this handler to the new
    ''' control.
    ''' </summary>
    Private Sub _Colori_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_28.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_28.BackColor
        Label6.BackColor = _Colori_28.BackColor
        Label8.BackColor = _Colori_28.BackColor
        Me.BackColor = _Colori_28.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_29. This routine stores the chosen color only in the BackColor of the
    ''' three labels and the form, and in the sender it passes on Yes.
    ''' </summary>
    Private Sub _Colori_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_29.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_29.BackColor
        Label6.BackColor = _Colori_29.BackColor
        Label8.BackColor = _Colori_29.BackColor
        Me.BackColor = _Colori_29.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_30. Click handlers run on the UI thread, so these control property
    ''' writes need no Invoke.
    ''' </summary>
    Private Sub _Colori_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_30.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_30.BackColor
        Label6.BackColor = _Colori_30.BackColor
        Label8.BackColor = _Colori_30.BackColor
        Me.BackColor = _Colori_30.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_31. MsgBox gets no owner argument, so it is shown against the active
    ''' window, which during this click is this form.
    ''' </summary>
    Private Sub _Colori_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_31.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_31.BackColor
        Label6.BackColor = _Colori_31.BackColor
        Label8.BackColor = _Colori_31.BackColor
        Me.BackColor = _Colori_31.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_32. Answering No twice in a row on this swatch stops and restarts Tempo
    ''' twice, with the same colors and caption each time.
    ''' </summary>
    Private Sub _Colori_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_32.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_32.BackColor
        Label6.BackColor = _Colori_32.BackColor
        Label8.BackColor = _Colori_32.BackColor
        Me.BackColor = _Colori_32.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_33. Putting MsgBox before the BackColor lines would show the prompt over
    ''' the old colors. Moving the GroupBox1 assignment after MsgBox would show the previous
    ''' caption.
    ''' </summary>
    Private Sub _Colori_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_33.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_33.BackColor
        Label6.BackColor = _Colori_33.BackColor
        Label8.BackColor = _Colori_33.BackColor
        Me.BackColor = _Colori_33.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_34. It is Private, so it is reached only through the Click event of
    ''' _Colori_34 or by a call from inside this class.
    ''' </summary>
    Private Sub _Colori_34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_34.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_34.BackColor
        Label6.BackColor = _Colori_34.BackColor
        Label8.BackColor = _Colori_34.BackColor
        Me.BackColor = _Colori_34.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_35. The same property is read four times, and nothing between the reads
    ''' changes it, so all four targets get the same value.
    ''' </summary>
    Private Sub _Colori_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_35.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_35.BackColor
        Label6.BackColor = _Colori_35.BackColor
        Label8.BackColor = _Colori_35.BackColor
        Me.BackColor = _Colori_35.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_36. The Else branch sets Tempo.Enabled to True whatever its state before
    ''' the click, so a timer that was off before the click is on after a No.
    ''' </summary>
    Private Sub _Colori_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_36.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_36.BackColor
        Label6.BackColor = _Colori_36.BackColor
        Label8.BackColor = _Colori_36.BackColor
        Me.BackColor = _Colori_36.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for _Colori_37, the last swatch handled here. It follows the same stop, preview,
    ''' prompt and branch sequence as the others.
    ''' </summary>
    Private Sub _Colori_37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_37.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_37.BackColor
        Label6.BackColor = _Colori_37.BackColor
        Label8.BackColor = _Colori_37.BackColor
        Me.BackColor = _Colori_37.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, vbYesNo + vbInformation, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' After a No here, Tempo is running, the form shows _Colori_37's color, and GroupBox1
            ' holds Label3's text.
            Tempo.Enabled = True
        End If
    End Sub
End Class
