' Declares a Windows Forms form's controls (picture boxes, labels, a timer and two
' VB6-compatibility control arrays) and an ADO recordset and connection, and provides the
' constructor and Dispose that create and release them.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ADODB

Partial Friend Class ColoriNewPuntaMouse
	Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public WithEvents _ColoriRGB_2 As System.Windows.Forms.PictureBox
    Public WithEvents _ColoriRGB_1 As System.Windows.Forms.PictureBox
    Public WithEvents _ColoriRGB_0 As System.Windows.Forms.PictureBox
    Public WithEvents Tempo As System.Windows.Forms.Timer
    Public WithEvents ColorePixel As System.Windows.Forms.PictureBox
    Public WithEvents Colore As System.Windows.Forms.Label
    Public WithEvents _NumeriRGB_2 As System.Windows.Forms.Label
    Public WithEvents _NumeriRGB_1 As System.Windows.Forms.Label
    Public WithEvents _NumeriRGB_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' VB6 compatibility control arrays group several controls under one name and pass an index to
    ''' shared event handlers.
    ''' </summary>
    Public WithEvents ColoriRGB As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents NumeriRGB As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    ''' <summary>
    ''' As New creates both ADO objects when the form is constructed.
    ''' </summary>
    Public Rs As New Recordset
    Public DbConn As New Connection

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be built before InitializeComponent creates the controls.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The component container is disposed only on an explicit Dispose; the base call always
        ' runs.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
End Class
