' Declares the controls, colour fields and Win32 imports a form can use to read the screen
' position of the mouse cursor and the colour of a pixel from a device context. The usual order
' with these imports is: GetCursorPos fills a POINTAPI, GetDC yields a context, GetPixel reads the
' colour at that point, then ReleaseDC frees the context.
Option Strict Off
Option Explicit On
Imports ADODB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class ColoriNewPuntaMouse
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Button9 As System.Windows.Forms.Button
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents Button11 As System.Windows.Forms.Button
	Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
	Friend WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents Button13 As System.Windows.Forms.Button
	Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

	Dim MyColor As String
	''' <summary>
	''' GetPixel returns a COLORREF laid out as 0x00BBGGRR, so red is the low byte.
	''' </summary>
	Dim lngColour As Integer
	Dim intRed As Short
	Dim intGreen As Short
	Dim intBlue As Short
	Dim sEsarosso As String
	Dim sEsaverde As String
	Dim sEsablu As String
	Private TagColore As Integer
	Private I As Long
	Private Blocca As Boolean
	' hold handle to window device context
	Dim ScreenDC As Integer
	Private Coord As POINTAPI

	''' <summary>
	''' Fills the point with the cursor position in screen coordinates, not form coordinates.
	''' </summary>
	Private Declare Function GetCursorPos Lib "USER32" (ByRef lpPoint As POINTAPI) As Integer
	''' <summary>
	''' Passing 0 as hwnd returns a context covering the entire screen.
	''' </summary>
	Private Declare Function GetDC Lib "USER32" (ByVal hwnd As Integer) As Integer
	''' <summary>
	''' Every context obtained from GetDC must be released with this call.
	''' </summary>
	Private Declare Function ReleaseDC Lib "USER32" (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer
	''' <summary>
	''' X and y are logical coordinates within the context.
	''' </summary>
	Private Declare Function GetPixel Lib "GDI32" (ByVal hdc As Integer, ByVal x As Integer, ByVal y As Integer) As Integer
	Private Declare Function GetSysColor Lib "user32" (ByVal nIndex As Long) As Long
End Class
