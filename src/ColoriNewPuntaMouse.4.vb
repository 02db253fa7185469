' Samples the screen colour under the mouse pointer and lets the user confirm it as the chosen
' colour. Load opens the colour database into the shared DbConn and Rs, then takes a device
' context for the whole screen, which FormClosed gives back. While the Tempo timer runs, each tick
' reads the pixel at the cursor and shows it in the preview labels and as a hex code. Escape or a
' swatch button stops the timer and asks for confirmation: Yes hands off to ButtonUscita_Click,
' and No restarts sampling.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Partial Friend Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

#Region "Codice generato da Progettazione Windows Form "
    Public WithEvents _Colori_218 As System.Windows.Forms.Button
    Public WithEvents _Colori_219 As System.Windows.Forms.Button
    Public WithEvents _Grigio_21 As System.Windows.Forms.Button
    Public WithEvents _Colori_220 As System.Windows.Forms.Button
    Public WithEvents _Colori_221 As System.Windows.Forms.Button
    Public WithEvents _Colori_222 As System.Windows.Forms.Button
    Public WithEvents _Colori_223 As System.Windows.Forms.Button
    Public WithEvents _Colori_224 As System.Windows.Forms.Button
    Public WithEvents _Colori_225 As System.Windows.Forms.Button
    Public WithEvents _Colori_226 As System.Windows.Forms.Button
    Public WithEvents _Colori_227 As System.Windows.Forms.Button
    Public WithEvents _Colori_228 As System.Windows.Forms.Button
    Public WithEvents _Colori_229 As System.Windows.Forms.Button
    Public WithEvents _Grigio_22 As System.Windows.Forms.Button
    Public WithEvents _Colori_230 As System.Windows.Forms.Button
    Public WithEvents _Colori_231 As System.Windows.Forms.Button
    Public WithEvents _Colori_232 As System.Windows.Forms.Button
    Public WithEvents _Colori_233 As System.Windows.Forms.Button
    Public WithEvents _Colori_234 As System.Windows.Forms.Button
    Public WithEvents _Colori_235 As System.Windows.Forms.Button
    Public WithEvents _Colori_236 As System.Windows.Forms.Button
    Public WithEvents _Colori_237 As System.Windows.Forms.Button
    Public WithEvents _Colori_238 As System.Windows.Forms.Button
    Public WithEvents _Colori_239 As System.Windows.Forms.Button
    Public WithEvents _Grigio_23 As System.Windows.Forms.Button
    Public WithEvents _Grigio_24 As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Public WithEvents _Colori_0 As System.Windows.Forms.Button
#End Region

    Sub ApriDb()
        Dim strConn As String
        ' The Jet 4.0 OLE DB provider opens the .mdb file from the DataBase folder under
        ' MyAppPath.
        strConn = "Provider=Microsoft.jet.oledb.4.0;data source=" & MyAppPath & "\DataBase\Mycolore.mdb"
        Cursor.Current = Cursors.WaitCursor
        DbConn.CursorLocation = ADODB.CursorLocationEnum.adUseServer
        DbConn.ConnectionString = strConn
        DbConn.Open()
        Rs = New ADODB.Recordset
        ' A static cursor gives a scrollable snapshot of every colour row sorted by its HEX
        ' column, and optimistic locking allows edits to it.
        Rs.Open("Select * from Colori order by HEX", DbConn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
    End Sub

    Private Sub ColoriNewPuntaMouse_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Escape freezes the colour while sampling runs, and resumes sampling when already frozen.
        If Asc(e.KeyChar) = Keys.Escape Then
            If Tempo.Enabled = True Then
                Button8.Text = "Sblocca"
                Tempo.Enabled = False
                I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & Label3.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
                If I = vbYes Then
                    ButtonUscita_Click(sender, e)
                    ' Keeps sampling stopped once the exit handler has returned.
                    Tempo.Enabled = False
                Else
                    Tempo.Enabled = True
                End If
            Else
                Button8.Text = "blocca"
                Tempo.Enabled = True
            End If
        End If
    End Sub

    Private Sub ColoriNewPuntaMouse_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ApriDb()
        ' Handle 0 asks for the DC of the whole screen, so GetPixel can read any point. It must be
        ' released with the same handle 0, which FormClosed does.
        ScreenDC = GetDC(0)
    End Sub

    Private Sub ColoriNewPuntaMouse_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ReleaseDC(0, ScreenDC)
    End Sub

    Private Sub Tempo_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Tempo.Tick
        ' Errors are ignored statement by statement so the timer handler never raises. If a call
        ' fails, the remaining lines still run with whatever values they hold.
        On Error Resume Next
        Dim rtn As Integer
        GetCursorPos(Coord)
        rtn = GetPixel(ScreenDC, Coord.x, Coord.y)
        ' GetPixel returns a COLORREF laid out as 0x00BBGGRR, so red is the low byte. For example,
        ' rtn = &H336699 gives red &H99 = 153, green &H6600/256 = 102 and blue &H330000/65536 =
        ' 51.
        intRed = rtn And &HFF
        intGreen = (rtn And &HFF00) / 256
        intBlue = (rtn And &HFF0000) / 65536
        Blocca = True
        ' FromOle takes the same BGR-ordered integer, so the preview matches the pixel without any
        ' byte reordering.
        ColorePixel.BackColor = System.Drawing.ColorTranslator.FromOle(rtn)
        ' Dec2HexColor reads the COLORREF's bytes in R, G, B order, so the code is RRGGBB as
        ' everywhere else in the program, e.g. rtn = &HFF (pure red) gives "FF0000".
        Colore.Text = Mid(Dec2HexColor(rtn), 2)
        Label3.Text = "#" & Colore.Text
        Label4.BackColor = System.Drawing.ColorTranslator.FromOle(rtn)
        Label6.BackColor = System.Drawing.ColorTranslator.FromOle(rtn)
        Label8.BackColor = System.Drawing.ColorTranslator.FromOle(rtn)
    End Sub

    Private Sub _Colori_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_0.Click
        ' The confirmation shows Label3's text, which the most recent Tempo_Tick set.
        GroupBox1.Text = Label3.Text
        ' Stopping the timer first keeps Tempo_Tick from overwriting the swatch colour in the
        ' labels while the dialog is open.
        Tempo.Enabled = False
        Label4.BackColor = _Colori_0.BackColor
        Label6.BackColor = _Colori_0.BackColor
        Label8.BackColor = _Colori_0.BackColor
        Me.BackColor = _Colori_0.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            ' On No, sampling resumes and the next tick replaces the swatch colour in the labels.
            ' The form's BackColor keeps the swatch colour.
            Tempo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as _Colori_0_Click, using the _Colori_1 swatch's colour.
    ''' </summary>
    Private Sub _Colori_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Colori_1.Click
        GroupBox1.Text = Label3.Text
        Tempo.Enabled = False
        Label4.BackColor = _Colori_1.BackColor
        Label6.BackColor = _Colori_1.BackColor
        Label8.BackColor = _Colori_1.BackColor
        Me.BackColor = _Colori_1.BackColor
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & GroupBox1.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Colore selezionato")
        If I = vbYes Then
            ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub
End Class
