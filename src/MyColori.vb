' Declares a Windows Forms form's tooltip, file, font, colour and print dialogs, text boxes,
' buttons, check boxes, labels and menu items, plus private fields for one colour held as an
' Integer, its red, green and blue parts as Short, and three matching strings.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MyColori
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' These dialog fields are plain Public fields without WithEvents, so no Handles clause can
	''' attach to their events.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CommonDialog1Font As System.Windows.Forms.FontDialog
	Public CommonDialog1Color As System.Windows.Forms.ColorDialog
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
	''' <summary>
	''' WithEvents lets Handles clauses bind to these controls, and assigning a new object to a
	''' field moves those handlers to it.
	''' </summary>
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents NoteApplicazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents ColoriPuntaMouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
	Dim lngColour As Integer
	''' <summary>
	''' Short holds only -32768 to 32767, and with Option Strict Off a wider value assigned here
	''' converts implicitly, throwing OverflowException when out of range.
	''' </summary>
	Dim intRed, intGreen, intBlue As Short
	Dim sEsarosso, sEsaverde, sEsablu As String
	Dim TagColore As String
	Dim i As Integer
	Dim Stringa As String

End Class
