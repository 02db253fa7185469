' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' to be had on this machine: the control arrays with only the members that ColoriNew calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' Controls of one kind, each set in under an index; the designer fills it between BeginInit and
    ''' EndInit.
    ''' </summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Indici As New Dictionary(Of T, Short)
        Private ReadOnly Controlli As New Dictionary(Of Short, T)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Controllo As T, ByVal Index As Short)
            Indici(Controllo) = Index
            Controlli(Index) = Controllo
            Collega(Controllo)
        End Sub

        Public Function GetIndex(ByVal Controllo As T) As Short
            Return Indici(Controllo)
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Controlli(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overridable Sub Collega(ByVal Controllo As T)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)

        ''' <summary>
        ''' Raised with the clicked button as sender, whichever button of the array it is.
        ''' </summary>
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub Collega(ByVal Controllo As Button)
            AddHandler Controllo.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits ControlArray(Of PictureBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits ControlArray(Of Panel)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
