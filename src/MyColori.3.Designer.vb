Partial Friend Class MyColori
#Region "Codice generato da Progettazione Windows Form "
	Inherits System.Windows.Forms.Form
	
	Public WithEvents Colori As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Grigio As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Picture2 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
#End Region
End Class
