' Handles clicks on the colour and grey swatches of the ColoriNewPuntaMouse form. Each click
' copies Label3's text into GroupBox1's caption, switches Tempo off, and paints Label4, Label6,
' Label8 and the form background with the clicked swatch's BackColor as a preview. It then shows a
' Yes/No prompt built from that caption and stores the answer in the form-level I. Yes passes
' control to ButtonUscita_Click with the swatch as sender, while No turns Tempo back on.
' _Colori_218 to _Colori_237 and _Grigio_0 to _Grigio_15 each have their own handler, and
' _Colori_238 and _Colori_239 share one.
Partial Friend Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler previews the swatch, asks for confirmation, then either hands off or resumes. It
    ''' reads the colour from the _Colori_218 field by name rather than from sender, so the preview
    ''' always shows that swatch's colour whatever control raised the event.
    ''' </summary>
    Private Sub _Colori_218_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_218.Click
        ' The caption is copied from Label3 on every click, so the prompt shows whatever Label3
        ' holds at that moment, not a name tied to this swatch. For example, with Label3 showing
        ' T, the box body is the fixed question, a line break, then T.
        GroupBox1.Text = Label3.Text
        ' Tempo is switched off before any repainting and before the modal prompt opens. Only the
        ' No branch below turns it back on.
        Tempo.Enabled = False
        ' The three labels and the form take the swatch's BackColor together, so the colour is
        ' already shown in place while the Yes/No box is up.
        Label4.BackColor = _Colori_218.BackColor
        Label6.BackColor = _Colori_218.BackColor
        Label8.BackColor = _Colori_218.BackColor
        ' Me.BackColor is the form's own background. It changes last, but still before the prompt,
        ' so all four targets show the colour when the question is asked.
        Me.BackColor = _Colori_218.BackColor
        ' The prompt reads GroupBox1.Text, so the assignment above must stay before this call.
        ' The answer goes into the form-level I, which every swatch handler overwrites.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        ' This branch runs only when Yes is pressed. A YesNo box has its close button disabled, so
        ' in practice the Else branch means No.
        If I = vbYes Then
            ' The swatch, not ButtonUscita, is passed as sender, so anything in ButtonUscita_Click
            ' that inspects sender sees the clicked swatch. The timer stays off on this path unless
            ' that handler turns it back on.
            ButtonUscita_Click(sender, e)
        Else
            ' On No, the timer resumes, but Label4, Label6, Label8 and the form keep the previewed
            ' colour. Nothing in these handlers restores their earlier BackColor.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This is the same sequence as _Colori_218_Click, apart from the swatch field it reads. The
    ''' handlers share no code, so any change to the preview or prompt steps must be repeated in
    ''' each of them.
    ''' </summary>
    Private Sub _Colori_219_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_219.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_219.BackColor
        Label6.BackColor = _Colori_219.BackColor
        Label8.BackColor = _Colori_219.BackColor
        Me.BackColor = _Colori_219.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' ButtonUscita_Click is called as an ordinary method, not through the button's
            ' PerformClick. It therefore runs even when ButtonUscita could not itself be clicked,
            ' for example when it is disabled.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_220_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_220.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_220.BackColor
        Label6.BackColor = _Colori_220.BackColor
        Label8.BackColor = _Colori_220.BackColor
        Me.BackColor = _Colori_220.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' sender here is _Colori_220 itself, because only that control's Click is routed to
            ' this handler by its Handles clause.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A click on another swatch after answering No simply repaints the same four targets. The
    ''' earlier preview is overwritten, not combined, so only the latest swatch's colour remains.
    ''' </summary>
    Private Sub _Colori_221_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_221.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_221.BackColor
        Label6.BackColor = _Colori_221.BackColor
        Label8.BackColor = _Colori_221.BackColor
        Me.BackColor = _Colori_221.BackColor
        ' The prompt text and title are the same fixed strings in every handler. Only the line
        ' taken from GroupBox1, and through it from Label3, can differ between calls.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The colour is read at click time, not captured in advance. If a swatch's BackColor is
    ''' changed elsewhere, the preview shows its current colour rather than the one it started with.
    ''' </summary>
    Private Sub _Colori_222_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_222.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_222.BackColor
        Label6.BackColor = _Colori_222.BackColor
        Label8.BackColor = _Colori_222.BackColor
        Me.BackColor = _Colori_222.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        ' vbYes is the Visual Basic constant matching the Yes result that MsgBox returns. It is
        ' compared with I, which is assigned on the previous line, so the test always sees this
        ' click's answer.
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_223_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_223.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_223.BackColor
        Label6.BackColor = _Colori_223.BackColor
        Label8.BackColor = _Colori_223.BackColor
        Me.BackColor = _Colori_223.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' MsgBoxStyle.Information only chooses the icon. MsgBoxStyle.YesNo limits the answers to the
    ''' two that the branch below separates.
    ''' </summary>
    Private Sub _Colori_224_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_224.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_224.BackColor
        Label6.BackColor = _Colori_224.BackColor
        Label8.BackColor = _Colori_224.BackColor
        Me.BackColor = _Colori_224.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' Tempo.Enabled is assigned rather than toggled. Even if Tempo was already off before
            ' the click, answering No always leaves it on.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Besides being painted onto the four targets, the swatch's colour is not stored in any
    ''' variable here. Whatever ButtonUscita_Click needs about the choice, it must take from sender
    ''' or from the controls painted above.
    ''' </summary>
    Private Sub _Colori_225_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_225.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_225.BackColor
        Label6.BackColor = _Colori_225.BackColor
        Label8.BackColor = _Colori_225.BackColor
        Me.BackColor = _Colori_225.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Renaming _Colori_226 in the designer means updating the Handles clause and all four
    ''' BackColor reads in this handler, because the swatch is named explicitly rather than taken
    ''' from sender.
    ''' </summary>
    Private Sub _Colori_226_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_226.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_226.BackColor
        Label6.BackColor = _Colori_226.BackColor
        Label8.BackColor = _Colori_226.BackColor
        Me.BackColor = _Colori_226.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The prompt's title and first line do not depend on which of _Colori_218 to _Colori_237 was
    ''' clicked. The colour painted behind the prompt is what shows the difference.
    ''' </summary>
    Private Sub _Colori_227_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_227.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_227.BackColor
        Label6.BackColor = _Colori_227.BackColor
        Label8.BackColor = _Colori_227.BackColor
        Me.BackColor = _Colori_227.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Pressing Yes calls ButtonUscita_Click inside this Click handler, so that handler runs before
    ''' this one returns, with _Colori_228 as its sender.
    ''' </summary>
    Private Sub _Colori_228_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_228.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_228.BackColor
        Label6.BackColor = _Colori_228.BackColor
        Label8.BackColor = _Colori_228.BackColor
        Me.BackColor = _Colori_228.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The body is the same as in the neighbouring handlers. Only the swatch field changes, so a
    ''' correction applied to one handler has to be checked against all the others.
    ''' </summary>
    Private Sub _Colori_229_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_229.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_229.BackColor
        Label6.BackColor = _Colori_229.BackColor
        Label8.BackColor = _Colori_229.BackColor
        Me.BackColor = _Colori_229.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_230_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_230.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_230.BackColor
        Label6.BackColor = _Colori_230.BackColor
        Label8.BackColor = _Colori_230.BackColor
        Me.BackColor = _Colori_230.BackColor
        ' The question is built from GroupBox1.Text just after it is refreshed. If the caption
        ' step were moved below this call, the prompt would show the previous click's caption.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The per-swatch handlers run in the same order: caption, timer off, paint, prompt, branch.
    ''' That order matches _Colori_218_Click, where the ordering reasons are recorded.
    ''' </summary>
    Private Sub _Colori_231_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_231.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_231.BackColor
        Label6.BackColor = _Colori_231.BackColor
        Label8.BackColor = _Colori_231.BackColor
        Me.BackColor = _Colori_231.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_232_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_232.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_232.BackColor
        Label6.BackColor = _Colori_232.BackColor
        Label8.BackColor = _Colori_232.BackColor
        Me.BackColor = _Colori_232.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Answering Yes here never reaches the Else branch, so Tempo keeps the False set above unless
    ''' ButtonUscita_Click changes it.
    ''' </summary>
    Private Sub _Colori_233_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_233.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_233.BackColor
        Label6.BackColor = _Colori_233.BackColor
        Label8.BackColor = _Colori_233.BackColor
        Me.BackColor = _Colori_233.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When the four paint steps for _Colori_234 run, each reads the same property of the same
    ''' control, so all four targets receive an identical colour.
    ''' </summary>
    Private Sub _Colori_234_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_234.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_234.BackColor
        Label6.BackColor = _Colori_234.BackColor
        Label8.BackColor = _Colori_234.BackColor
        Me.BackColor = _Colori_234.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Colori_235_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_235.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_235.BackColor
        Label6.BackColor = _Colori_235.BackColor
        Label8.BackColor = _Colori_235.BackColor
        Me.BackColor = _Colori_235.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any control added to this handler's Handles clause would still preview _Colori_236's colour,
    ''' because the reads below use the field name, not sender.
    ''' </summary>
    Private Sub _Colori_236_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_236.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_236.BackColor
        Label6.BackColor = _Colori_236.BackColor
        Label8.BackColor = _Colori_236.BackColor
        Me.BackColor = _Colori_236.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' _Colori_237 is the last colour swatch with its own handler. The next two colour swatches are
    ''' handled together in the shared handler that reads sender.
    ''' </summary>
    Private Sub _Colori_237_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_237.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_237.BackColor
        Label6.BackColor = _Colori_237.BackColor
        Label8.BackColor = _Colori_237.BackColor
        Me.BackColor = _Colori_237.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as _Colori_218_Click for the last two colour swatches, previewing the colour
    ''' of the one clicked.
    ''' </summary>
    Private Sub _Colori_238_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Colori_238.Click, _Colori_239.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' sender is declared as Object, so sender.BackColor is late-bound and resolved at run
        ' time. This compiles only with Option Strict Off, and only a control that exposes
        ' BackColor can raise this event without a run-time error.
        Label4.BackColor = sender.BackColor
        Label6.BackColor = sender.BackColor
        Label8.BackColor = sender.BackColor
        ' Example: clicking _Colori_239 paints all four targets with _Colori_239's colour, and
        ' clicking _Colori_238 paints them with _Colori_238's colour, through the same lines.
        Me.BackColor = sender.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ' sender is whichever of _Colori_238 or _Colori_239 was clicked. ButtonUscita_Click
            ' can tell the two apart only through that argument.
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Grey swatches go through the same steps as the colour swatches. The prompt and its title do
    ''' not tell a grey apart from a colour, and ButtonUscita_Click gets the grey swatch as sender.
    ''' </summary>
    Private Sub _Grigio_0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_0.Click
        ' The caption still comes from Label3, so a grey click produces the same prompt text as a
        ' colour click when Label3 is unchanged.
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        ' Grey swatches are read by field name, like the numbered colour handlers, not through
        ' sender as the shared _Colori_238 handler does.
        Label4.BackColor = _Grigio_0.BackColor
        Label6.BackColor = _Grigio_0.BackColor
        Label8.BackColor = _Grigio_0.BackColor
        Me.BackColor = _Grigio_0.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' As for colours, No resumes Tempo and leaves the grey preview on the labels and the
            ' form.
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_1.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_1.BackColor
        Label6.BackColor = _Grigio_1.BackColor
        Label8.BackColor = _Grigio_1.BackColor
        Me.BackColor = _Grigio_1.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Worked case: click _Grigio_2, then answer Yes. The four targets show _Grigio_2's colour,
    ''' Tempo stays off, and ButtonUscita_Click runs with _Grigio_2 as sender.
    ''' </summary>
    Private Sub _Grigio_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_2.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_2.BackColor
        Label6.BackColor = _Grigio_2.BackColor
        Label8.BackColor = _Grigio_2.BackColor
        Me.BackColor = _Grigio_2.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_3.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_3.BackColor
        Label6.BackColor = _Grigio_3.BackColor
        Label8.BackColor = _Grigio_3.BackColor
        Me.BackColor = _Grigio_3.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The grey handlers follow the swatch numbering from _Grigio_0 upward, one handler per swatch,
    ''' and each Handles clause lists a single control.
    ''' </summary>
    Private Sub _Grigio_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_4.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_4.BackColor
        Label6.BackColor = _Grigio_4.BackColor
        Label8.BackColor = _Grigio_4.BackColor
        Me.BackColor = _Grigio_4.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_5.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_5.BackColor
        Label6.BackColor = _Grigio_5.BackColor
        Label8.BackColor = _Grigio_5.BackColor
        Me.BackColor = _Grigio_5.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Nothing in this handler marks the choice as grey. Any distinction ButtonUscita_Click makes
    ''' has to come from the sender it receives.
    ''' </summary>
    Private Sub _Grigio_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_6.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_6.BackColor
        Label6.BackColor = _Grigio_6.BackColor
        Label8.BackColor = _Grigio_6.BackColor
        Me.BackColor = _Grigio_6.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_7.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_7.BackColor
        Label6.BackColor = _Grigio_7.BackColor
        Label8.BackColor = _Grigio_7.BackColor
        Me.BackColor = _Grigio_7.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The modal prompt keeps this handler waiting, so the timer stays off for as long as the
    ''' question is open, whichever answer follows.
    ''' </summary>
    Private Sub _Grigio_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_8.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_8.BackColor
        Label6.BackColor = _Grigio_8.BackColor
        Label8.BackColor = _Grigio_8.BackColor
        Me.BackColor = _Grigio_8.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_9.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_9.BackColor
        Label6.BackColor = _Grigio_9.BackColor
        Label8.BackColor = _Grigio_9.BackColor
        Me.BackColor = _Grigio_9.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every grey handler from _Grigio_0 up to this one repeats the same six steps. A change to the
    ''' preview targets, for example adding a fourth label, must be made in each one.
    ''' </summary>
    Private Sub _Grigio_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_10.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_10.BackColor
        Label6.BackColor = _Grigio_10.BackColor
        Label8.BackColor = _Grigio_10.BackColor
        Me.BackColor = _Grigio_10.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_11.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_11.BackColor
        Label6.BackColor = _Grigio_11.BackColor
        Label8.BackColor = _Grigio_11.BackColor
        Me.BackColor = _Grigio_11.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' _Grigio_12's colour is applied to the form background as well as to the three labels, so the
    ''' whole window takes the grey while the prompt is open.
    ''' </summary>
    Private Sub _Grigio_12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_12.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_12.BackColor
        Label6.BackColor = _Grigio_12.BackColor
        Label8.BackColor = _Grigio_12.BackColor
        Me.BackColor = _Grigio_12.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_13.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_13.BackColor
        Label6.BackColor = _Grigio_13.BackColor
        Label8.BackColor = _Grigio_13.BackColor
        Me.BackColor = _Grigio_13.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub _Grigio_14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_14.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_14.BackColor
        Label6.BackColor = _Grigio_14.BackColor
        Label8.BackColor = _Grigio_14.BackColor
        Me.BackColor = _Grigio_14.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' _Grigio_15 is the last grey swatch handled here. Like every handler in this class, its Yes
    ''' path goes through ButtonUscita_Click and its No path re-enables Tempo.
    ''' </summary>
    Private Sub _Grigio_15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Grigio_15.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Grigio_15.BackColor
        Label6.BackColor = _Grigio_15.BackColor
        Label8.BackColor = _Grigio_15.BackColor
        Me.BackColor = _Grigio_15.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

End Class
