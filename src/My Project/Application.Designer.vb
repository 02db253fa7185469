Namespace My
    Partial Friend Class MyApplication
        ' MyColori, the window titled "Seleziona il Colore e clicca", is the main form; its menu
        ' opens the pointer-colour window.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ColoriNew.MyColori
        End Sub
    End Class
End Namespace
