' Declares a form's controls and manages its construction and disposal. The controls are a menu
' strip, a menu item, two command buttons and seventy-six buttons numbered 0 to 75. Every control
' is a public WithEvents field, so Handles clauses can bind to its events and other code can reach
' it directly. The constructor sets Stringa before InitializeComponent runs. Dispose releases the
' components container, when there is one, and then lets the base Form finish cleanup.
Partial Friend Class MyColori
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The base Form is built first and Stringa is set next, so both are ready before
    ''' InitializeComponent creates and configures the controls. DebuggerNonUserCode makes the
    ''' debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        ' Stringa is assigned before InitializeComponent, so it already holds an empty string
        ' rather than Nothing while the controls are being set up.
        Stringa = ""
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposing is True on an explicit Dispose call, and only then is the managed components
    ''' container released. When it is False, that step is skipped and only the base cleanup runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' This guard prevents a NullReferenceException when no components container was ever
            ' assigned.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs for both values of Disposing, so the Form always gets to release its
        ' own resources.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Crea is declared WithEvents, so a handler can bind to its Click event.
    ''' </summary>
    Public WithEvents Crea As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Command2 and Command1 are separate WithEvents fields, so each needs its own handler or must
    ''' be listed in a shared Handles clause.
    ''' </summary>
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The _Colori_ buttons are seventy-six separate fields numbered 0 through 75, not an array.
    ''' Code that treats them as a group must name each field or find the buttons by name at run
    ''' time.
    ''' </summary>
    Public WithEvents _Colori_0 As System.Windows.Forms.Button
    Public WithEvents _Colori_1 As System.Windows.Forms.Button
    Public WithEvents _Colori_2 As System.Windows.Forms.Button
    Public WithEvents _Colori_3 As System.Windows.Forms.Button
    Public WithEvents _Colori_4 As System.Windows.Forms.Button
    Public WithEvents _Colori_5 As System.Windows.Forms.Button
    Public WithEvents _Colori_6 As System.Windows.Forms.Button
    Public WithEvents _Colori_7 As System.Windows.Forms.Button
    Public WithEvents _Colori_8 As System.Windows.Forms.Button
    Public WithEvents _Colori_9 As System.Windows.Forms.Button
    Public WithEvents _Colori_10 As System.Windows.Forms.Button
    Public WithEvents _Colori_11 As System.Windows.Forms.Button
    Public WithEvents _Colori_12 As System.Windows.Forms.Button
    Public WithEvents _Colori_13 As System.Windows.Forms.Button
    Public WithEvents _Colori_14 As System.Windows.Forms.Button
    Public WithEvents _Colori_15 As System.Windows.Forms.Button
    Public WithEvents _Colori_16 As System.Windows.Forms.Button
    Public WithEvents _Colori_17 As System.Windows.Forms.Button
    Public WithEvents _Colori_18 As System.Windows.Forms.Button
    Public WithEvents _Colori_19 As System.Windows.Forms.Button
    Public WithEvents _Colori_20 As System.Windows.Forms.Button
    Public WithEvents _Colori_21 As System.Windows.Forms.Button
    Public WithEvents _Colori_22 As System.Windows.Forms.Button
    Public WithEvents _Colori_23 As System.Windows.Forms.Button
    Public WithEvents _Colori_24 As System.Windows.Forms.Button
    Public WithEvents _Colori_25 As System.Windows.Forms.Button
    Public WithEvents _Colori_26 As System.Windows.Forms.Button
    Public WithEvents _Colori_27 As System.Windows.Forms.Button
    Public WithEvents _Colori_28 As System.Windows.Forms.Button
    Public WithEvents _Colori_29 As System.Windows.Forms.Button
    Public WithEvents _Colori_30 As System.Windows.Forms.Button
    Public WithEvents _Colori_31 As System.Windows.Forms.Button
    Public WithEvents _Colori_32 As System.Windows.Forms.Button
    Public WithEvents _Colori_33 As System.Windows.Forms.Button
    Public WithEvents _Colori_34 As System.Windows.Forms.Button
    Public WithEvents _Colori_35 As System.Windows.Forms.Button
    Public WithEvents _Colori_36 As System.Windows.Forms.Button
    Public WithEvents _Colori_37 As System.Windows.Forms.Button
    Public WithEvents _Colori_38 As System.Windows.Forms.Button
    Public WithEvents _Colori_39 As System.Windows.Forms.Button
    Public WithEvents _Colori_40 As System.Windows.Forms.Button
    Public WithEvents _Colori_41 As System.Windows.Forms.Button
    Public WithEvents _Colori_42 As System.Windows.Forms.Button
    Public WithEvents _Colori_43 As System.Windows.Forms.Button
    Public WithEvents _Colori_44 As System.Windows.Forms.Button
    Public WithEvents _Colori_45 As System.Windows.Forms.Button
    Public WithEvents _Colori_46 As System.Windows.Forms.Button
    Public WithEvents _Colori_47 As System.Windows.Forms.Button
    Public WithEvents _Colori_48 As System.Windows.Forms.Button
    Public WithEvents _Colori_49 As System.Windows.Forms.Button
    Public WithEvents _Colori_50 As System.Windows.Forms.Button
    Public WithEvents _Colori_51 As System.Windows.Forms.Button
    Public WithEvents _Colori_52 As System.Windows.Forms.Button
    Public WithEvents _Colori_53 As System.Windows.Forms.Button
    Public WithEvents _Colori_54 As System.Windows.Forms.Button
    Public WithEvents _Colori_55 As System.Windows.Forms.Button
    Public WithEvents _Colori_56 As System.Windows.Forms.Button
    Public WithEvents _Colori_57 As System.Windows.Forms.Button
    Public WithEvents _Colori_58 As System.Windows.Forms.Button
    Public WithEvents _Colori_59 As System.Windows.Forms.Button
    Public WithEvents _Colori_60 As System.Windows.Forms.Button
    Public WithEvents _Colori_61 As System.Windows.Forms.Button
    Public WithEvents _Colori_62 As System.Windows.Forms.Button
    Public WithEvents _Colori_63 As System.Windows.Forms.Button
    Public WithEvents _Colori_64 As System.Windows.Forms.Button
    Public WithEvents _Colori_65 As System.Windows.Forms.Button
    Public WithEvents _Colori_66 As System.Windows.Forms.Button
    Public WithEvents _Colori_67 As System.Windows.Forms.Button
    Public WithEvents _Colori_68 As System.Windows.Forms.Button
    Public WithEvents _Colori_69 As System.Windows.Forms.Button
    Public WithEvents _Colori_70 As System.Windows.Forms.Button
    Public WithEvents _Colori_71 As System.Windows.Forms.Button
    Public WithEvents _Colori_72 As System.Windows.Forms.Button
    Public WithEvents _Colori_73 As System.Windows.Forms.Button
    Public WithEvents _Colori_74 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the highest index in the series, which makes seventy-six buttons in all when
    ''' counting from 0.
    ''' </summary>
    Public WithEvents _Colori_75 As System.Windows.Forms.Button
End Class
