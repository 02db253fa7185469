' Handles clicks on the colour swatches numbered 146 through 181, and every handler runs the same
' preview-then-confirm sequence. A click copies Label3's text into GroupBox1's caption, switches
' Tempo off, and paints Label4, Label6, Label8 and the form with that swatch's BackColor. It then
' asks in a modal Yes/No box whether to keep that colour and stores the answer in the shared field
' I. Yes hands control to ButtonUscita_Click with the swatch as sender, and any other answer turns
' Tempo back on. The caption has to be set before the prompt is built, because the prompt reads
' it.
Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound only to _Colori_146, and the colour is read from that named control rather than from
    ''' sender, so adding another control to the Handles clause would still apply _Colori_146's
    ''' colour.
    ''' </summary>
    Private Sub _Colori_146_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_146.Click
        ' The caption is copied from Label3 at the moment of the click, so the prompt names
        ' whatever Label3 shows then; this must come before the MsgBox call, which reads
        ' GroupBox1.Text.
        GroupBox1.Text = Label3.Text
        ' Tempo is switched off before any colour is applied and before the dialog opens, and it
        ' stays off for as long as the user takes to answer.
        Tempo.Enabled = False
        ' The three labels and the form all take the same colour, so the user sees a preview of
        ' the swatch before confirming it.
        Label4.BackColor = _Colori_146.BackColor
        Label6.BackColor = _Colori_146.BackColor
        Label8.BackColor = _Colori_146.BackColor
        Me.BackColor = _Colori_146.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        ' This branch runs only for a Yes answer, and every other result falls to Else.
        If I = vbYes Then
            ' The clicked swatch, not ButtonUscita, is passed on as sender, so ButtonUscita_Click
            ' sees the swatch as the source of the event. The timer is not switched back on along
            ' this path.
            Call ButtonUscita_Click(sender, e)
        Else
            ' Only this path turns Tempo back on; the preview colours applied above are not
            ' reverted and stay until something else repaints them.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as _Colori_146_Click, bound to _Colori_147 and reading _Colori_147.BackColor
    ''' for all four colour targets.
    ''' </summary>
    Private Sub _Colori_147_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_147.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_147.BackColor
        Label6.BackColor = _Colori_147.BackColor
        Label8.BackColor = _Colori_147.BackColor
        Me.BackColor = _Colori_147.BackColor
        ' The prompt is the fixed question, a line break from vbCrLf, then GroupBox1's caption, so
        ' the caption appears on its own line under the question.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' On Yes, ButtonUscita_Click receives _Colori_147 as sender and the original click
            ' arguments as e.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The signature matches the standard EventHandler shape, which is why sender and e can be
    ''' forwarded unchanged to ButtonUscita_Click.
    ''' </summary>
    Private Sub _Colori_148_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_148.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_148.BackColor
        Label6.BackColor = _Colori_148.BackColor
        Label8.BackColor = _Colori_148.BackColor
        Me.BackColor = _Colori_148.BackColor
        ' MsgBoxStyle.YesNo and MsgBoxStyle.Information are flag values added together: one picks
        ' the Yes and No buttons, the other picks the information icon.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking several swatches in a row repaints the same four targets each time, so the last
    ''' swatch clicked is the one shown.
    ''' </summary>
    Private Sub _Colori_149_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_149.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_149.BackColor
        Label6.BackColor = _Colori_149.BackColor
        Label8.BackColor = _Colori_149.BackColor
        ' Setting the form's BackColor also recolours child controls that have no BackColor of
        ' their own, because BackColor is an ambient property in Windows Forms.
        Me.BackColor = _Colori_149.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Worked case: clicking _Colori_150 and answering No stores vbNo in I, skips the Yes branch
    ''' and re-enables Tempo, while the labels and form keep _Colori_150's colour.
    ''' </summary>
    Private Sub _Colori_150_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_150.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_150.BackColor
        Label6.BackColor = _Colori_150.BackColor
        Label8.BackColor = _Colori_150.BackColor
        Me.BackColor = _Colori_150.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        ' vbYes is the Visual Basic constant for MsgBoxResult.Yes, so this test is true only when
        ' the Yes button was pressed.
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_151; this handler and its neighbours differ only in the control they name,
    ''' so a change to the sequence has to be made in every one of them.
    ''' </summary>
    Private Sub _Colori_151_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_151.Click
        GroupBox1.Text = Label3.Text
        ' Tempo is disabled before the labels change, so Tempo is already off by the time the
        ' preview colour is on screen.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_151.BackColor
        Label6.BackColor = _Colori_151.BackColor
        Label8.BackColor = _Colori_151.BackColor
        Me.BackColor = _Colori_151.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_152; GroupBox1's caption is overwritten on every click, so it never keeps
    ''' text from an earlier swatch.
    ''' </summary>
    Private Sub _Colori_152_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_152.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_152.BackColor
        Label6.BackColor = _Colori_152.BackColor
        Label8.BackColor = _Colori_152.BackColor
        Me.BackColor = _Colori_152.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Control passes to ButtonUscita_Click while Tempo is still disabled, because the Yes
            ' branch never re-enables it.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_153 with the same four colour targets; the order of the four colour
    ''' assignments among themselves does not affect the result.
    ''' </summary>
    Private Sub _Colori_153_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_153.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_153.BackColor
        Label6.BackColor = _Colori_153.BackColor
        Label8.BackColor = _Colori_153.BackColor
        Me.BackColor = _Colori_153.BackColor
        ' The dialog title is the fixed text "Colore selezionato" for every swatch; only the
        ' caption line in the body changes from one click to the next.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_154; any result from the dialog other than Yes leads to the Else branch
    ''' below.
    ''' </summary>
    Private Sub _Colori_154_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_154.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_154.BackColor
        Label6.BackColor = _Colori_154.BackColor
        Label8.BackColor = _Colori_154.BackColor
        Me.BackColor = _Colori_154.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' After a No answer the form is ready for another click, with Tempo running again and
            ' the previewed colour still showing.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_155; its BackColor is read four times, once for each target, so all four get
    ''' the same value.
    ''' </summary>
    Private Sub _Colori_155_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_155.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_155.BackColor
        Label6.BackColor = _Colori_155.BackColor
        Label8.BackColor = _Colori_155.BackColor
        Me.BackColor = _Colori_155.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes path for _Colori_155: ButtonUscita_Click runs with _Colori_155 as sender, after
            ' the preview colours have already been applied.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_156_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_156.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_156.BackColor
        Label6.BackColor = _Colori_156.BackColor
        Label8.BackColor = _Colori_156.BackColor
        ' The form takes the swatch colour last, after the three labels, so all four targets match
        ' before the prompt appears.
        Me.BackColor = _Colori_156.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_157 with the same sequence; the four colour targets are fixed and do not
    ''' depend on which swatch is clicked.
    ''' </summary>
    Private Sub _Colori_157_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_157.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_157.BackColor
        Label6.BackColor = _Colori_157.BackColor
        Label8.BackColor = _Colori_157.BackColor
        Me.BackColor = _Colori_157.BackColor
        ' Because the dialog is modal, nothing after this line runs until the user answers, and
        ' Tempo stays disabled for that whole time.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_158; if Label3's text is empty, the caption and the second line of the
    ''' prompt are empty too.
    ''' </summary>
    Private Sub _Colori_158_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_158.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_158.BackColor
        Label6.BackColor = _Colori_158.BackColor
        Label8.BackColor = _Colori_158.BackColor
        Me.BackColor = _Colori_158.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Resuming Tempo here balances the earlier disable for the No case.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_159; the click sets the preview first and asks second, so the colour is
    ''' visible on screen while the user decides.
    ''' </summary>
    Private Sub _Colori_159_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_159.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_159.BackColor
        Label6.BackColor = _Colori_159.BackColor
        Label8.BackColor = _Colori_159.BackColor
        Me.BackColor = _Colori_159.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Forwarding sender lets ButtonUscita_Click tell which swatch led to it, here
            ' _Colori_159.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_160; the same steps run in the same order as in every other swatch handler
    ''' in this class.
    ''' </summary>
    Private Sub _Colori_160_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_160.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_160.BackColor
        Label6.BackColor = _Colori_160.BackColor
        Label8.BackColor = _Colori_160.BackColor
        Me.BackColor = _Colori_160.BackColor
        ' Worked case: with Label3 showing some text T, the box reads the question, then T on the
        ' next line, under the title "Colore selezionato".
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_161; the caption, Tempo state and four colours are all changed before the
    ''' user is asked anything.
    ''' </summary>
    Private Sub _Colori_161_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_161.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_161.BackColor
        Label6.BackColor = _Colori_161.BackColor
        Label8.BackColor = _Colori_161.BackColor
        Me.BackColor = _Colori_161.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_162; its colour comes from _Colori_162.BackColor, whatever that control
    ''' currently holds.
    ''' </summary>
    Private Sub _Colori_162_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_162.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_162.BackColor
        Label6.BackColor = _Colori_162.BackColor
        Label8.BackColor = _Colori_162.BackColor
        Me.BackColor = _Colori_162.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' The Call keyword is optional in Visual Basic; the invocation behaves the same
            ' without it.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_163 with the shared preview-and-confirm steps.
    ''' </summary>
    Private Sub _Colori_163_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_163.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_163.BackColor
        Label6.BackColor = _Colori_163.BackColor
        Label8.BackColor = _Colori_163.BackColor
        Me.BackColor = _Colori_163.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_164; the swatch colour is copied, not tied, to the targets, so a later
    ''' change to _Colori_164.BackColor leaves the targets as they are.
    ''' </summary>
    Private Sub _Colori_164_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_164.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_164.BackColor
        Label6.BackColor = _Colori_164.BackColor
        Label8.BackColor = _Colori_164.BackColor
        Me.BackColor = _Colori_164.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Tempo restarts only after a No answer; the Yes path leaves it off.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_165; the steps before the dialog run unconditionally on every click.
    ''' </summary>
    Private Sub _Colori_165_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_165.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_165.BackColor
        Label6.BackColor = _Colori_165.BackColor
        Label8.BackColor = _Colori_165.BackColor
        Me.BackColor = _Colori_165.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes on _Colori_165 forwards this click to ButtonUscita_Click with the swatch as
            ' sender.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_166; the same three labels are painted as in every other swatch handler.
    ''' </summary>
    Private Sub _Colori_166_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_166.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_166.BackColor
        Label6.BackColor = _Colori_166.BackColor
        Label8.BackColor = _Colori_166.BackColor
        Me.BackColor = _Colori_166.BackColor
        ' The prompt always reads the caption set a few lines above, so Label3's text at click
        ' time is what the user is asked to confirm.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_167 with the shared sequence.
    ''' </summary>
    Private Sub _Colori_167_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_167.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_167.BackColor
        Label6.BackColor = _Colori_167.BackColor
        Label8.BackColor = _Colori_167.BackColor
        Me.BackColor = _Colori_167.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' The Else branch covers every answer other than Yes, and only Tempo is touched in it.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_168; Tempo is disabled here even if it was already off, which leaves it
    ''' off.
    ''' </summary>
    Private Sub _Colori_168_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_168.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_168.BackColor
        Label6.BackColor = _Colori_168.BackColor
        Label8.BackColor = _Colori_168.BackColor
        Me.BackColor = _Colori_168.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' ButtonUscita_Click is called directly, not raised as an event, so it runs at once on
            ' this same call path.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_169; only the control named in each handler changes from one to the next.
    ''' </summary>
    Private Sub _Colori_169_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_169.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_169.BackColor
        Label6.BackColor = _Colori_169.BackColor
        Label8.BackColor = _Colori_169.BackColor
        ' The form background follows the swatch as part of the preview, just like the three
        ' labels.
        Me.BackColor = _Colori_169.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_170; the steps are the same as in _Colori_146_Click.
    ''' </summary>
    Private Sub _Colori_170_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_170.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_170.BackColor
        Label6.BackColor = _Colori_170.BackColor
        Label8.BackColor = _Colori_170.BackColor
        Me.BackColor = _Colori_170.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes path: sender is _Colori_170, so ButtonUscita_Click does not see ButtonUscita as
            ' the source.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_171; the caption is written before the four colours are applied.
    ''' </summary>
    Private Sub _Colori_171_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_171.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_171.BackColor
        Label6.BackColor = _Colori_171.BackColor
        Label8.BackColor = _Colori_171.BackColor
        Me.BackColor = _Colori_171.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' A No answer re-enables Tempo and leaves the preview colours showing.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_172; the prompt waits for an answer before anything else in this handler
    ''' runs.
    ''' </summary>
    Private Sub _Colori_172_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_172.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_172.BackColor
        Label6.BackColor = _Colori_172.BackColor
        Label8.BackColor = _Colori_172.BackColor
        Me.BackColor = _Colori_172.BackColor
        ' The answer goes into the shared field I, overwriting whatever an earlier swatch click
        ' stored there.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_173 with the same four colour targets as every other swatch handler.
    ''' </summary>
    Private Sub _Colori_173_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_173.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_173.BackColor
        Label6.BackColor = _Colori_173.BackColor
        Label8.BackColor = _Colori_173.BackColor
        Me.BackColor = _Colori_173.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Tempo is turned back on only here, after the user declines.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_174; its BackColor is what the labels and the form take.
    ''' </summary>
    Private Sub _Colori_174_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_174.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_174.BackColor
        Label6.BackColor = _Colori_174.BackColor
        Label8.BackColor = _Colori_174.BackColor
        Me.BackColor = _Colori_174.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes for _Colori_174 goes to ButtonUscita_Click while Tempo is still disabled.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_175; Tempo is switched off on every click, whatever the answer turns out to
    ''' be.
    ''' </summary>
    Private Sub _Colori_175_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_175.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_175.BackColor
        Label6.BackColor = _Colori_175.BackColor
        Label8.BackColor = _Colori_175.BackColor
        Me.BackColor = _Colori_175.BackColor
        ' The YesNo style offers only the Yes and No buttons, so the test below decides between
        ' just those two answers.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_176; the handler runs the full sequence each time the swatch is clicked.
    ''' </summary>
    Private Sub _Colori_176_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_176.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_176.BackColor
        Label6.BackColor = _Colori_176.BackColor
        Label8.BackColor = _Colori_176.BackColor
        Me.BackColor = _Colori_176.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Declining this swatch resumes Tempo and leaves its colour on the labels and the
            ' form.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_177 with the shared preview-and-confirm steps.
    ''' </summary>
    Private Sub _Colori_177_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_177.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_177.BackColor
        Label6.BackColor = _Colori_177.BackColor
        Label8.BackColor = _Colori_177.BackColor
        Me.BackColor = _Colori_177.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' ButtonUscita_Click receives _Colori_177 and the original event arguments.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_178; the caption copied from Label3 is also what the user sees in the
    ''' dialog.
    ''' </summary>
    Private Sub _Colori_178_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_178.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_178.BackColor
        Label6.BackColor = _Colori_178.BackColor
        Label8.BackColor = _Colori_178.BackColor
        Me.BackColor = _Colori_178.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Only the No outcome re-enables Tempo.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_179; all four colour targets show the swatch before the prompt appears.
    ''' </summary>
    Private Sub _Colori_179_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_179.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_179.BackColor
        Label6.BackColor = _Colori_179.BackColor
        Label8.BackColor = _Colori_179.BackColor
        Me.BackColor = _Colori_179.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes path with _Colori_179 as sender.
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to _Colori_180; the sequence matches its neighbours.
    ''' </summary>
    Private Sub _Colori_180_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_180.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_180.BackColor
        Label6.BackColor = _Colori_180.BackColor
        Label8.BackColor = _Colori_180.BackColor
        Me.BackColor = _Colori_180.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            ' Tempo is turned back on after a No answer and left off after Yes.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles _Colori_181, the highest-numbered swatch here, with the same steps as _Colori_146.
    ''' </summary>
    Private Sub _Colori_181_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_181.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_181.BackColor
        Label6.BackColor = _Colori_181.BackColor
        Label8.BackColor = _Colori_181.BackColor
        Me.BackColor = _Colori_181.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' Yes on _Colori_181 hands control to ButtonUscita_Click with this swatch as sender.
            Call ButtonUscita_Click(sender, e)
        Else
            ' A No answer turns Tempo back on, so the form resumes waiting for clicks with Tempo
            ' running.
            Tempo.Enabled = True
        End If
    End Sub

End Class
