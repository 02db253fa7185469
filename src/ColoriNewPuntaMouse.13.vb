' Builds two HTML pages of colour swatches from the COlori table in an Access database and opens
' each in Explorer, and lets the user pick a colour to apply to the form. Button11 opens one ADODB
' connection and a static recordset and makes two passes over it. The first pass writes the hex
' field to ColoriHEX.HTML and the second writes the html field to ColoriHTML.HTML. Button12 stores
' a ColorDialog choice in Button13.BackColor, and Button13 spreads that colour to the labels and
' form. Button13 then asks for confirmation, and either calls ButtonUscita_Click or re-enables
' Tempo.
Imports ADODB

Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two 32-bit integers laid out as x followed by y.
    ''' </summary>
    Private Structure POINTAPI
        Public x As Integer
        Public y As Integer
    End Structure

    ''' <summary>
    ''' Both pages share file number 1, so the first file must be closed before the second is
    ''' opened. The static cursor is what allows the recordset to be rewound with MoveFirst for the
    ''' second pass.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim cn As New ADODB.Connection  ' Variabile per la connessione.
        Dim rs As ADODB.Recordset        ' Variabile per il recordset.
        ' The Data Source is a relative name, so it is resolved against the current working
        ' directory.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=myCOlore.mdb"
        cn.Open()
        rs = New ADODB.Recordset
        ' Apre il recordset dichiarato.
        rs.Open("Select * FROM COlori ORDER BY R, G", cn, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)

        ' OpenMode.Output creates the file or empties an existing one.
        FileOpen(1, "ColoriHEX.HTML", OpenMode.Output)
        PrintLine(1, "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd""> ")
        PrintLine(1, "<html xmlns=""http://www.w3.org/1999/xhtml""> ")
        PrintLine(1, "<head> ")
        PrintLine(1, "<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" /> ")
        PrintLine(1, "<title>Documento senza titolo</title> ")
        PrintLine(1, "<style type=""text/css""> ")
        PrintLine(1, "td { ")
        PrintLine(1, "	color: #CC0; ")
        PrintLine(1, "} ")
        PrintLine(1, "</style> ")
        PrintLine(1, "</head> ")
        PrintLine(1, "<body > ")
        PrintLine(1, "<H1 Align=""Center""> VALORI HEX</H1> <BR><BR>")

        Dim Colonna As Long
        PrintLine(1, "<table width=""90%"" align=""center""> ")
        Colonna = 1
        ' If the table has no rows, ADO raises an error here because there is no record to move
        ' to.
        rs.MoveFirst()
        PrintLine(1, "<table width=""90%"" align=""center""> ")

        ' Colonna counts the cells in the current row, with ten cells per row and then </tr>. With
        ' 23 records, two rows close and three cells stay in an open row.
        Do While Not rs.EOF
            If Colonna = 1 Then PrintLine(1, "<tr> ")
            ' The hex value is used twice without change: after "#" as the cell background and as
            ' the visible text. For example, FF0000 gives bgcolor="#FF0000" with the label FF0000.
            PrintLine(1, "	<td width=""9%"" bgcolor=""#" & rs.Fields("hex").Value & """ align=" & """" & "center" & """" & ">" & rs.Fields("hex").Value & "</td> ")
            rs.MoveNext()
            Colonna = Colonna + 1
            ' The tenth cell brings Colonna to 11, so the row is closed and the next record opens
            ' a new one.
            If Colonna = 11 Then
                Colonna = 1
                PrintLine(1, "</tr> ")
            End If
        Loop
        PrintLine(1, "</table> ")
        PrintLine(1, "</body> ")
        PrintLine(1, "</html> ")
        FileClose(1)

        ' Shell returns without waiting, so the second page is written while the first is being
        ' shown.
        Shell("Explorer.exe ColoriHEX.HTML", AppWinStyle.MaximizedFocus)
        FileOpen(1, "ColoriHTML.HTML", OpenMode.Output)
        PrintLine(1, "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd""> ")
        PrintLine(1, "<html xmlns=""http://www.w3.org/1999/xhtml""> ")
        PrintLine(1, "<head> ")
        PrintLine(1, "<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" /> ")
        PrintLine(1, "<title>Documento senza titolo</title> ")
        PrintLine(1, "<style type=""text/css""> ")
        PrintLine(1, "td { ")
        PrintLine(1, "	color: #CC0; ")
        PrintLine(1, "} ")
        PrintLine(1, "</style> ")
        PrintLine(1, "</head> ")
        PrintLine(1, "<body > ")
        PrintLine(1, "<H1 Align=""Center""> VALORI HTML</H1> <BR><BR>")


        PrintLine(1, "<table width=""90%"" align=""center""> ")
        Colonna = 1
        ' Rewinds the same recordset so the second page lists the same rows in the same order.
        rs.MoveFirst()
        PrintLine(1, "<table width=""90%"" align=""center""> ")
        Do While Not rs.EOF
            If Colonna = 1 Then PrintLine(1, "<tr> ")
            ' Same layout as the hex page, but both the background and the text come from the html
            ' field.
            PrintLine(1, "	<td width=""9%"" bgcolor=""#" & rs.Fields("html").Value & """ align=" & """" & "center" & """" & ">" & rs.Fields("html").Value & "</td> ")
            rs.MoveNext()
            Colonna = Colonna + 1
            If Colonna = 11 Then
                Colonna = 1
                PrintLine(1, "</tr> ")
            End If
        Loop
        PrintLine(1, "</table> ")
        PrintLine(1, "</body> ")
        PrintLine(1, "</html> ")
        FileClose(1)
        ' The recordset and connection stay open until both passes have finished reading them.
        rs.Close()
        cn.Close()

        Shell("Explorer.exe ColoriHTML.HTML", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Button13 changes colour only on OK, so Cancel keeps the earlier choice.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Button13.BackColor = ColorDialog1.Color
        End If

    End Sub


    ''' <summary>
    ''' Button13.BackColor, set by Button12, is the single source of the colour applied below.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles Button13.Click
        GroupBox1.Text = Label3.Text

        Label4.BackColor = Button13.BackColor
        Label6.BackColor = Button13.BackColor

        Label8.BackColor = Button13.BackColor
        Me.BackColor = Button13.BackColor
        ' Tempo stays stopped while the question is open. Only No restarts it, and Yes passes
        ' control to ButtonUscita_Click with it still stopped.
        Tempo.Enabled = False
        ' The icon and button flags are added together, so the box shows the Information icon with
        ' Yes and No buttons.
        I = MsgBox("Vuoi selezionare questo colore" & vbCrLf & Label3.Text, MsgBoxStyle.Information + vbYesNo, "Colore selezionato")
        If I = vbYes Then
            Call ButtonUscita_Click(sender, e)
        Else
            Tempo.Enabled = True
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
            Handles LinkLabel1.LinkClicked
        Shell("Explorer.exe http://www.palette-site.example/" & _
              "palette/palette.html", AppWinStyle.MaximizedFocus)
    End Sub

End Class
