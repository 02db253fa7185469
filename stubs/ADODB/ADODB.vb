' Stand-in for ADODB, which is COM and not to be had on this machine: only the members that
' ColoriNew calls, doing the work through SQLite (Mono.Data.Sqlite). The .mdb files it opens are
' SQLite databases.

Public Enum CursorLocationEnum
    adUseServer = 2
End Enum

Public Enum CursorTypeEnum
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockOptimistic = 3
End Enum

Public Class Connection
    Public Property CursorLocation As CursorLocationEnum
    Public Property ConnectionString As String = ""
    Friend Database As SqliteConnection

    ''' <summary>
    ''' Opens the database named by the "data source=" part of the connection string; a text given
    ''' to Open takes the place of the connection string, as in ADO.
    ''' </summary>
    Public Sub Open(Optional ByVal Testo As String = "")
        If Testo <> "" Then ConnectionString = Testo
        Dim Origine As String = Nothing
        For Each Parte In ConnectionString.Split(";"c)
            Dim Coppia = Parte.Split(New Char() {"="c}, 2)
            If Coppia.Length = 2 AndAlso Coppia(0).Trim().Equals("data source", StringComparison.OrdinalIgnoreCase) Then
                Origine = Coppia(1).Trim()
            End If
        Next
        If Origine Is Nothing Then Throw New ArgumentException("The connection string names no data source: " & ConnectionString)
        ' SQLite does not see MONO_IOMAP, so the Windows separators are turned here.
        Database = New SqliteConnection("Data Source=" & Origine.Replace("\", "/") & ";FailIfMissing=True")
        Database.Open()
    End Sub

    Public Sub Close()
        Database.Close()
    End Sub
End Class

Public Class Field
    Private ReadOnly Riga As Object()
    Private ReadOnly Indice As Integer

    Friend Sub New(ByVal Riga As Object(), ByVal Indice As Integer)
        Me.Riga = Riga
        Me.Indice = Indice
    End Sub

    Public Property Value As Object
        Get
            Return Riga(Indice)
        End Get
        Set(ByVal Valore As Object)
            Riga(Indice) = Valore
        End Set
    End Property
End Class

''' <summary>
''' A static cursor: a statement that returns rows loads them all; one that returns none runs and
''' leaves the recordset closed.
''' </summary>
Public Class Recordset
    Private Connessione As Connection
    Private Tabella As String
    Private Colonne As New List(Of String)
    Private Righe As New List(Of Object())
    Private Posizione As Integer
    Private Nuova As Object()

    Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
        ' Jet writes "delete * from", SQLite "delete from".
        Dim Sql = Regex.Replace(Source, "^\s*delete\s+\*\s+from\b", "delete from", RegexOptions.IgnoreCase)
        Using Comando As New SqliteCommand(Sql, ActiveConnection.Database), Lettore = Comando.ExecuteReader()
            If Lettore.FieldCount = 0 Then Return
            Connessione = ActiveConnection
            Tabella = Regex.Match(Sql, "\bfrom\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Colonne = Enumerable.Range(0, Lettore.FieldCount).Select(Function(i) Lettore.GetName(i)).ToList()
            Righe = New List(Of Object())
            While Lettore.Read()
                Dim Riga(Lettore.FieldCount - 1) As Object
                Lettore.GetValues(Riga)
                Righe.Add(Riga)
            End While
            Posizione = 0
            Nuova = Nothing
        End Using
    End Sub

    Public ReadOnly Property EOF As Boolean
        Get
            Return Posizione >= Righe.Count
        End Get
    End Property

    Public Sub MoveFirst()
        If Righe.Count = 0 Then Throw New InvalidOperationException("Either BOF or EOF is True: the recordset has no rows.")
        Posizione = 0
    End Sub

    Public Sub MoveNext()
        Posizione += 1
    End Sub

    Public ReadOnly Property Fields(ByVal Nome As String) As Field
        Get
            Dim Indice = Colonne.FindIndex(Function(c) c.Equals(Nome, StringComparison.OrdinalIgnoreCase))
            If Indice < 0 Then Throw New IndexOutOfRangeException("Item cannot be found: " & Nome)
            Return New Field(If(Nuova, Righe(Posizione)), Indice)
        End Get
    End Property

    ''' <summary>Lets the rows go; the recordset can be opened again.</summary>
    Public Sub Close()
        Righe = New List(Of Object())
    End Sub

    Public Sub AddNew()
        ReDim Nuova(Colonne.Count - 1)
    End Sub

    ''' <summary>
    ''' Inserts the row begun by AddNew into the table of the open select, its values as
    ''' parameters.
    ''' </summary>
    Public Sub Update()
        Dim Impostate = Enumerable.Range(0, Colonne.Count).Where(Function(i) Nuova(i) IsNot Nothing).ToList()
        Dim Sql = "INSERT INTO [" & Tabella & "] (" & String.Join(", ", Impostate.Select(Function(i) "[" & Colonne(i) & "]")) &
                  ") VALUES (" & String.Join(", ", Impostate.Select(Function(i) "@p" & i)) & ")"
        Using Comando As New SqliteCommand(Sql, Connessione.Database)
            For Each i In Impostate
                Comando.Parameters.AddWithValue("@p" & i, Nuova(i))
            Next
            Comando.ExecuteNonQuery()
        End Using
        Righe.Add(Nuova)
        Posizione = Righe.Count - 1
        Nuova = Nothing
    End Sub
End Class
