Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form
#Region "User Declarations"
    ''' <summary>
    ''' This handles a click on swatch _Colori_38. Every handler from _Colori_38 to _Colori_73 runs
    ''' the same steps and differs only in the swatch it reads. A copied block must name the same
    ''' swatch in its Handles clause and in all four BackColor reads, or a click paints another
    ''' swatch's color.
    ''' </summary>
    Private Sub _Colori_38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_38.Click
        ' This copy must come before the MsgBox line because the prompt reads GroupBox1.Text.
        ' Moved below it, the question would still show the previous text.
        GroupBox1.Text = Label3.Text
        ' Tempo is stopped before anything is painted, so the live preview cannot change these
        ' colors while the modal question is open. On Yes this code never turns it back on.
        Tempo.Enabled = False
        ' Label4, Label6, Label8 and the form all take the swatch color before the question
        ' appears, so the choice is asked over the painted window.
        Label4.BackColor = _Colori_38.BackColor
        ' Label6 and Label8 each read the swatch again instead of copying Label4, so the three
        ' label lines can be put in any order without changing the result.
        Label6.BackColor = _Colori_38.BackColor
        Label8.BackColor = _Colori_38.BackColor
        ' BackColor without a qualifier belongs to the form itself, because the class inherits
        ' Form. A child control with no BackColor of its own follows this value. Label4, Label6
        ' and Label8 keep the color that was set on them directly.
        BackColor = _Colori_38.BackColor
        ' The prompt is the fixed question, a line break from vbNewLine, and then GroupBox1's new
        ' caption. An empty Label3.Text leaves the dialog's second line blank. The style flags add
        ' up to 68: Information is 64 and YesNo is 4.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' Only Yes accepts. With the YesNo style the only other answer is No, which takes the Else
        ' branch.
        If I = MsgBoxResult.Yes Then
            ' Accepting goes through the same routine as ButtonUscita. The clicked swatch, not
            ' ButtonUscita, is passed on as sender.
            ButtonUscita_Click(sender, e)
        Else
            ' No restarts Tempo but leaves Label4, Label6, Label8 and the form in the swatch
            ' color. Nothing here puts the earlier colors back.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_39.
    ''' </summary>
    Private Sub _Colori_39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_39.Click
        ' Label3.Text is read at the moment of the click. GroupBox1 keeps that caption after the
        ' dialog closes, whichever button is pressed, so its earlier caption is lost on both Yes
        ' and No.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_39.BackColor
        Label6.BackColor = _Colori_39.BackColor
        Label8.BackColor = _Colori_39.BackColor
        BackColor = _Colori_39.BackColor
        ' MsgBox does not return until a button is pressed. The dialog is modal, so no other
        ' swatch handler can start while this question is open.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_40.
    ''' </summary>
    Private Sub _Colori_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_40.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Only the swatch's BackColor is read, and sender is never used for the color. Two
        ' swatches that share a color therefore give exactly the same outcome.
        Label4.BackColor = _Colori_40.BackColor
        Label6.BackColor = _Colori_40.BackColor
        Label8.BackColor = _Colori_40.BackColor
        BackColor = _Colori_40.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' e is passed on unchanged along with sender, so ButtonUscita_Click receives the
            ' EventArgs of this swatch's Click event.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_41.
    ''' </summary>
    Private Sub _Colori_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_41.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_41.BackColor
        Label6.BackColor = _Colori_41.BackColor
        Label8.BackColor = _Colori_41.BackColor
        ' This is the last of the four paints. By the time the question appears, the form and all
        ' three labels already show _Colori_41's color.
        BackColor = _Colori_41.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' In MsgBoxResult, Yes is 6 and No is 7. Any value other than 6 goes to the Else branch.
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Setting Enabled to True when it is already True has no further effect, so a No
            ' answer simply leaves Tempo on.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_42.
    ''' </summary>
    Private Sub _Colori_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_42.Click
        ' Clicking this swatch again after a No repeats every step, including this copy, so the
        ' caption is refreshed from Label3 on each click.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_42.BackColor
        Label6.BackColor = _Colori_42.BackColor
        Label8.BackColor = _Colori_42.BackColor
        BackColor = _Colori_42.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' ButtonUscita_Click runs to the end before control comes back here. The handler then
            ' returns, because nothing follows End If.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_43.
    ''' </summary>
    Private Sub _Colori_43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_43.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' The last click wins. Answer No on _Colori_42, then click this swatch: these four lines
        ' replace the earlier color, and the labels and form end in _Colori_43's color.
        Label4.BackColor = _Colori_43.BackColor
        Label6.BackColor = _Colori_43.BackColor
        Label8.BackColor = _Colori_43.BackColor
        BackColor = _Colori_43.BackColor
        ' The arguments are the prompt, the button and icon style, and the title. The title
        ' "Colore selezionato" is the same in every handler, so only the caption line tells two
        ' questions apart.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_44.
    ''' </summary>
    Private Sub _Colori_44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_44.Click
        GroupBox1.Text = Label3.Text
        ' Setting Enabled to False when it is already False changes nothing, so this step holds
        ' even for a click that arrives while Tempo is off.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_44.BackColor
        Label6.BackColor = _Colori_44.BackColor
        Label8.BackColor = _Colori_44.BackColor
        ' Painting happens before the answer is known and nothing checks the color first. Every
        ' click recolors the window, even when the answer turns out to be No.
        BackColor = _Colori_44.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_45.
    ''' </summary>
    Private Sub _Colori_45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_45.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' All four reads return the same value, because nothing between them touches _Colori_45.
        ' Copying the color into a local first would give the same result.
        Label4.BackColor = _Colori_45.BackColor
        Label6.BackColor = _Colori_45.BackColor
        Label8.BackColor = _Colori_45.BackColor
        BackColor = _Colori_45.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' The answer is tested only once. Within this handler, the only way to be asked again is
        ' to click a swatch again.
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_46.
    ''' </summary>
    Private Sub _Colori_46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_46.Click
        ' When this block is copied for a new swatch, the caption step stays unchanged. Only the
        ' Handles clause and the four BackColor reads name the swatch.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_46.BackColor
        Label6.BackColor = _Colori_46.BackColor
        Label8.BackColor = _Colori_46.BackColor
        BackColor = _Colori_46.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' No color is passed as an argument here. The colors just painted on the labels and
            ' the form are the state in place when the call begins.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_47.
    ''' </summary>
    Private Sub _Colori_47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_47.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' _Colori_47 must stay declared WithEvents for the Handles clause to compile. A rename
        ' must reach this read and the three below it as well.
        Label4.BackColor = _Colori_47.BackColor
        Label6.BackColor = _Colori_47.BackColor
        Label8.BackColor = _Colori_47.BackColor
        BackColor = _Colori_47.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Tempo runs again while the window still shows _Colori_47's color. Whatever Tempo
            ' does next starts from that state, not from the colors seen before the click.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_48.
    ''' </summary>
    Private Sub _Colori_48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_48.Click
        ' The caption copied here is the same for every swatch. The dialog's second line depends
        ' on Label3, not on which swatch was clicked.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_48.BackColor
        Label6.BackColor = _Colori_48.BackColor
        Label8.BackColor = _Colori_48.BackColor
        BackColor = _Colori_48.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        ' Only this comparison chooses the branch. Neither branch repeats or undoes the painting
        ' above.
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_49.
    ''' </summary>
    Private Sub _Colori_49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_49.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' The labels are set one at a time, but the modal question appears only after all four
        ' assignments. The user is never asked over a half-painted set.
        Label4.BackColor = _Colori_49.BackColor
        Label6.BackColor = _Colori_49.BackColor
        Label8.BackColor = _Colori_49.BackColor
        BackColor = _Colori_49.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' A Yes here and a click on ButtonUscita itself reach the same routine. Any change to
            ' ButtonUscita_Click also changes what accepting this swatch does.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_50.
    ''' </summary>
    Private Sub _Colori_50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_50.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_50.BackColor
        Label6.BackColor = _Colori_50.BackColor
        Label8.BackColor = _Colori_50.BackColor
        BackColor = _Colori_50.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' After a No the handler returns and the form waits for the next click. Nothing here
            ' disables the swatches, so they can still be clicked.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_51.
    ''' </summary>
    Private Sub _Colori_51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_51.Click
        ' Each click overwrites GroupBox1.Text unconditionally, even when Label3.Text already
        ' equals the current caption.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_51.BackColor
        Label6.BackColor = _Colori_51.BackColor
        Label8.BackColor = _Colori_51.BackColor
        ' Neither branch puts the form's color back. After a Yes, the window still shows
        ' _Colori_51's color when ButtonUscita_Click starts.
        BackColor = _Colori_51.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_52.
    ''' </summary>
    Private Sub _Colori_52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_52.Click
        GroupBox1.Text = Label3.Text
        ' Tempo stays off for as long as the question is open, however long the user waits before
        ' answering.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_52.BackColor
        Label6.BackColor = _Colori_52.BackColor
        Label8.BackColor = _Colori_52.BackColor
        BackColor = _Colori_52.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' The same line closes the No branch of every handler, so Tempo's state after a No
            ' never depends on which swatch was clicked.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_53.
    ''' </summary>
    Private Sub _Colori_53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_53.Click
        ' Label3 supplies the caption. If Label3 shows old text at the moment of the click, that
        ' old text goes into both GroupBox1 and the prompt.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_53.BackColor
        Label6.BackColor = _Colori_53.BackColor
        Label8.BackColor = _Colori_53.BackColor
        ' The window and the three labels now match. A No answer leaves them matching until
        ' another swatch is clicked or other code changes them.
        BackColor = _Colori_53.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_54.
    ''' </summary>
    Private Sub _Colori_54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_54.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Example: answer No here, then click _Colori_55 and answer Yes. The labels and form pass
        ' through _Colori_54's color and end in _Colori_55's, and ButtonUscita_Click is called
        ' only for the second click.
        Label4.BackColor = _Colori_54.BackColor
        Label6.BackColor = _Colori_54.BackColor
        Label8.BackColor = _Colori_54.BackColor
        BackColor = _Colori_54.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' This calls the method directly instead of raising ButtonUscita's Click event, so
            ' other handlers attached to that button's Click do not run.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_55.
    ''' </summary>
    Private Sub _Colori_55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_55.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' None of the three labels depends on another. Painting one more label with this color
        ' needs only one more line that reads the same swatch.
        Label4.BackColor = _Colori_55.BackColor
        Label6.BackColor = _Colori_55.BackColor
        Label8.BackColor = _Colori_55.BackColor
        BackColor = _Colori_55.BackColor
        ' The keyboard gives the same result. Enter picks the default first button, Yes, and the
        ' answer is compared below just as a mouse answer is.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_56.
    ''' </summary>
    Private Sub _Colori_56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_56.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_56.BackColor
        Label6.BackColor = _Colori_56.BackColor
        Label8.BackColor = _Colori_56.BackColor
        ' If _Colori_56.BackColor were Color.Transparent, this assignment would throw, because a
        ' form does not accept a transparent background. The three labels above would already be
        ' painted by then.
        BackColor = _Colori_56.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' This line is the only place in the handler that turns Tempo back on.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_57.
    ''' </summary>
    Private Sub _Colori_57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_57.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_57.BackColor
        Label6.BackColor = _Colori_57.BackColor
        Label8.BackColor = _Colori_57.BackColor
        BackColor = _Colori_57.BackColor
        ' If Label3.Text contains its own line breaks, the prompt just grows by those lines.
        ' Nothing here trims or limits the caption.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_58.
    ''' </summary>
    Private Sub _Colori_58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_58.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Example: if _Colori_58 is red, Label4, Label6, Label8 and the form are all red after
        ' this line and the next three, before the question appears.
        Label4.BackColor = _Colori_58.BackColor
        Label6.BackColor = _Colori_58.BackColor
        Label8.BackColor = _Colori_58.BackColor
        BackColor = _Colori_58.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' sender arrives as an Object and is passed on without a cast, so no conversion can
            ' fail at this call.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_59.
    ''' </summary>
    Private Sub _Colori_59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_59.Click
        ' After a No, GroupBox1 still shows the caption, so it holds Label3's text from the last
        ' click, which was not necessarily accepted.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_59.BackColor
        Label6.BackColor = _Colori_59.BackColor
        Label8.BackColor = _Colori_59.BackColor
        BackColor = _Colori_59.BackColor
        ' The prompt string is built again on every click, and nothing keeps it between clicks.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_60.
    ''' </summary>
    Private Sub _Colori_60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_60.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' The color comes from the _Colori_60 field, not from sender. If another swatch were added
        ' to this Handles clause, clicks on that swatch would still paint _Colori_60's color.
        Label4.BackColor = _Colori_60.BackColor
        Label6.BackColor = _Colori_60.BackColor
        Label8.BackColor = _Colori_60.BackColor
        BackColor = _Colori_60.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_61.
    ''' </summary>
    Private Sub _Colori_61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_61.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_61.BackColor
        Label6.BackColor = _Colori_61.BackColor
        Label8.BackColor = _Colori_61.BackColor
        BackColor = _Colori_61.BackColor
        ' The dialog's icon and buttons are the same for every swatch. The chosen color never
        ' changes the dialog itself.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_62.
    ''' </summary>
    Private Sub _Colori_62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_62.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Example: after a No on _Colori_61 and then a click here, the labels change straight from
        ' _Colori_61's color to _Colori_62's, with no state in between.
        Label4.BackColor = _Colori_62.BackColor
        Label6.BackColor = _Colori_62.BackColor
        Label8.BackColor = _Colori_62.BackColor
        BackColor = _Colori_62.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' A Yes on this swatch and a Yes on any other reach the same routine with the same
            ' kind of arguments. The routine can tell them apart only through sender or the
            ' painted colors.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_63.
    ''' </summary>
    Private Sub _Colori_63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_63.Click
        GroupBox1.Text = Label3.Text
        ' From here Tempo stays off until a No is answered or other code enables it.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_63.BackColor
        Label6.BackColor = _Colori_63.BackColor
        Label8.BackColor = _Colori_63.BackColor
        BackColor = _Colori_63.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_64.
    ''' </summary>
    Private Sub _Colori_64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_64.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_64.BackColor
        Label6.BackColor = _Colori_64.BackColor
        Label8.BackColor = _Colori_64.BackColor
        ' Color equality is not checked. Clicking a swatch whose color the form already has still
        ' runs every step and still asks the question.
        BackColor = _Colori_64.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_65.
    ''' </summary>
    Private Sub _Colori_65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_65.Click
        ' Like every other handler here, this one overwrites GroupBox1.Text without reading it
        ' first.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_65.BackColor
        Label6.BackColor = _Colori_65.BackColor
        Label8.BackColor = _Colori_65.BackColor
        BackColor = _Colori_65.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_66.
    ''' </summary>
    Private Sub _Colori_66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_66.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_66.BackColor
        Label6.BackColor = _Colori_66.BackColor
        Label8.BackColor = _Colori_66.BackColor
        BackColor = _Colori_66.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ' ButtonUscita_Click is called as an ordinary method, so any exception it raises
            ' propagates out of this Click handler.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_67.
    ''' </summary>
    Private Sub _Colori_67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_67.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_67.BackColor
        Label6.BackColor = _Colori_67.BackColor
        Label8.BackColor = _Colori_67.BackColor
        BackColor = _Colori_67.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_68.
    ''' </summary>
    Private Sub _Colori_68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_68.Click
        ' The handlers in this file only read Label3 and never write it.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_68.BackColor
        Label6.BackColor = _Colori_68.BackColor
        Label8.BackColor = _Colori_68.BackColor
        BackColor = _Colori_68.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_69.
    ''' </summary>
    Private Sub _Colori_69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_69.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_69.BackColor
        Label6.BackColor = _Colori_69.BackColor
        Label8.BackColor = _Colori_69.BackColor
        BackColor = _Colori_69.BackColor
        ' The first line of the prompt is the same literal in every handler, so a change of
        ' wording must be made in all thirty-six copies, from _Colori_38 to _Colori_73.
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_70.
    ''' </summary>
    Private Sub _Colori_70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_70.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_70.BackColor
        Label6.BackColor = _Colori_70.BackColor
        Label8.BackColor = _Colori_70.BackColor
        ' The Transparent rule holds for every swatch: the labels accept a transparent color, and
        ' the form does not.
        BackColor = _Colori_70.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_71.
    ''' </summary>
    Private Sub _Colori_71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_71.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_71.BackColor
        Label6.BackColor = _Colori_71.BackColor
        Label8.BackColor = _Colori_71.BackColor
        BackColor = _Colori_71.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_72.
    ''' </summary>
    Private Sub _Colori_72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_72.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_72.BackColor
        Label6.BackColor = _Colori_72.BackColor
        Label8.BackColor = _Colori_72.BackColor
        BackColor = _Colori_72.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Nothing follows the If block, so after either branch the handler returns and the
            ' form goes back to waiting for input.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps as _Colori_38_Click, for swatch _Colori_73.
    ''' </summary>
    Private Sub _Colori_73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_73.Click
        ' This handler ends the range that begins at _Colori_38. Each handler here is bound to a
        ' single control, so a swatch outside the range needs its own handler with the same steps.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_73.BackColor
        Label6.BackColor = _Colori_73.BackColor
        Label8.BackColor = _Colori_73.BackColor
        BackColor = _Colori_73.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbNewLine & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = MsgBoxResult.Yes Then
            ButtonUscita_Click(sender, e)
        Else
            ' As in every handler above, only a No reaches this line, and it is the only step that
            ' enables Tempo again.
            Tempo.Enabled = True
        End If
    End Sub

#End Region
End Class
