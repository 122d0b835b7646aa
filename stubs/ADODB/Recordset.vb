' Stand-in for ADODB's Recordset (ActiveX Data Objects, COM), which can't be had here. Open reads
' every row of the statement into memory and closes the SQLite reader at once. When the statement
' reads one table (SELECT ... FROM T [WHERE ...] [ORDER BY ...]) each row's rowid is read alongside,
' so that a recordset opened with a lock other than read-only can AddNew (INSERT of the columns set)
' and edit rows (UPDATE ... WHERE rowid = ?); Update then reads the row back, an AutoNumber ID included.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class RecordsetClass

    Private Const ColonnaRiga As String = "ROWID_RECORDSET"
    Private Const NessunaRiga As String = "Either BOF or EOF is True, or the current record has been deleted."

    Private Conn As Connection
    Private Tabella As String = ""
    Private Colonne As String = ""
    Private Scrivibile As Boolean
    Private mFields As New Fields
    Private ReadOnly Righe As New List(Of Object())
    Private ReadOnly IdRighe As New List(Of Long)
    Private Posizione As Integer
    Private Nuova As Boolean
    Private ReadOnly Modificate As New SortedSet(Of Integer)
    Private Aperto As Boolean

    Public ReadOnly Property Fields As Fields
        Get
            Return mFields
        End Get
    End Property

    ''' <summary>rs("X") and rs!X: the Field; assigning a value (or another Field) sets its value.</summary>
    Default Public Property Item(ByVal Index As Object) As Object
        Get
            Return mFields(Index)
        End Get
        Set(ByVal value As Object)
            mFields(Index).Value = value
        End Set
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return Posizione >= Righe.Count
        End Get
    End Property

    Public ReadOnly Property State As ObjectStateEnum
        Get
            Return If(Aperto, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
        End Get
    End Property

    Public ReadOnly Property RecordCount As Integer
        Get
            Return Righe.Count
        End Get
    End Property

    ''' <summary>Source is an SQL text (with ActiveConnection) or a Command.</summary>
    Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
        Dim Sql As String
        Dim Valori As List(Of Object) = Nothing

        Close()
        If TypeOf Source Is Command Then
            Dim Cmd As Command = DirectCast(Source, Command)
            Conn = Cmd.ActiveConnection
            Sql = Cmd.CommandText
            Valori = Cmd.Parameters.Valori()
        Else
            Conn = DirectCast(ActiveConnection, Connection)
            Sql = CStr(Source)
        End If
        If Conn Is Nothing Then Throw New InvalidOperationException("The connection cannot be used to perform this operation.")
        Scrivibile = LockType = LockTypeEnum.adLockPessimistic OrElse LockType = LockTypeEnum.adLockOptimistic

        Dim Singola As Match = Regex.Match(Sql, "^\s*SELECT\s+(.+?)\s+FROM\s+\[?(\w+)\]?(\s+(WHERE|ORDER\s+BY)\s.*)?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Singola.Success AndAlso Not Regex.IsMatch(Sql, "\b(GROUP\s+BY|JOIN|UNION|DISTINCT)\b", RegexOptions.IgnoreCase) Then
            Colonne = Singola.Groups(1).Value
            Tabella = Singola.Groups(2).Value
            Sql = "SELECT rowid AS " & ColonnaRiga & ", " & Sql.Substring(Singola.Groups(1).Index)
        End If

        Using Comando As SqliteCommand = Conn.NuovoComando(Sql, Valori)
            Using Lettore As SqliteDataReader = Comando.ExecuteReader()
                Dim Primo As Integer = If(Tabella = "", 0, 1)
                For I As Integer = Primo To Lettore.FieldCount - 1
                    mFields.Aggiungi(New Field(Me, I - Primo, Lettore.GetName(I), Lettore.GetDataTypeName(I)))
                Next
                Do While Lettore.Read()
                    Righe.Add(LeggiRiga(Lettore, Primo))
                    IdRighe.Add(If(Primo = 1, Lettore.GetInt64(0), 0))
                Loop
            End Using
        End Using
        Aperto = True
    End Sub

    Public Sub MoveFirst()
        Update()
        Posizione = 0
    End Sub

    Public Sub MoveLast()
        Update()
        Posizione = Math.Max(Righe.Count - 1, 0)
    End Sub

    Public Sub MoveNext()
        Update()
        If Posizione < Righe.Count Then Posizione += 1
    End Sub

    ''' <summary>Adds an empty row (all Null) and makes it current; Update inserts it.</summary>
    Public Sub AddNew()
        Update()
        Aggiornabile()
        Dim Riga(mFields.Count - 1) As Object
        For I As Integer = 0 To Riga.Length - 1
            Riga(I) = DBNull.Value
        Next
        Righe.Add(Riga)
        IdRighe.Add(0)
        Posizione = Righe.Count - 1
        Nuova = True
    End Sub

    ''' <summary>Writes the new row, or the changed columns of the current row, and reads it back.</summary>
    Public Sub Update()
        If Not Nuova AndAlso Modificate.Count = 0 Then Return
        Dim Nomi As New List(Of String)
        Dim Valori As New List(Of Object)
        For Each I As Integer In Modificate
            Nomi.Add("[" & mFields(I).Name & "]")
            Valori.Add(Righe(Posizione)(I))
        Next
        If Nuova Then
            If Nomi.Count = 0 Then
                Esegui("INSERT INTO [" & Tabella & "] DEFAULT VALUES", Valori)
            Else
                Esegui("INSERT INTO [" & Tabella & "] (" & String.Join(", ", Nomi) & ") VALUES (" & String.Join(", ", Nomi.Select(Function(N) "?")) & ")", Valori)
            End If
            Using Comando As SqliteCommand = Conn.NuovoComando("SELECT last_insert_rowid()", Nothing)
                IdRighe(Posizione) = CLng(Comando.ExecuteScalar())
            End Using
        Else
            Valori.Add(IdRighe(Posizione))
            Esegui("UPDATE [" & Tabella & "] SET " & String.Join(", ", Nomi.Select(Function(N) N & " = ?")) & " WHERE rowid = ?", Valori)
        End If
        Nuova = False
        Modificate.Clear()

        Using Comando As SqliteCommand = Conn.NuovoComando("SELECT " & Colonne & " FROM [" & Tabella & "] WHERE rowid = ?", New Object() {IdRighe(Posizione)})
            Using Lettore As SqliteDataReader = Comando.ExecuteReader()
                If Lettore.Read() Then Righe(Posizione) = LeggiRiga(Lettore, 0)
            End Using
        End Using
    End Sub

    ''' <summary>Drops the rows (and a new or changed row not yet written).</summary>
    Public Sub Close()
        Righe.Clear()
        IdRighe.Clear()
        Modificate.Clear()
        mFields = New Fields
        Posizione = 0
        Nuova = False
        Tabella = ""
        Colonne = ""
        Aperto = False
    End Sub

    Friend Function LeggiValore(ByVal Indice As Integer) As Object
        If EOF Then Throw New InvalidOperationException(NessunaRiga)
        Return Righe(Posizione)(Indice)
    End Function

    Friend Sub ScriviValore(ByVal Indice As Integer, ByVal Valore As Object)
        Aggiornabile()
        If EOF Then Throw New InvalidOperationException(NessunaRiga)
        Righe(Posizione)(Indice) = Valore
        Modificate.Add(Indice)
    End Sub

    Private Sub Aggiornabile()
        If Not Scrivibile OrElse Tabella = "" Then
            Throw New InvalidOperationException("Current Recordset does not support updating. This may be a limitation of the provider, or of the selected locktype.")
        End If
    End Sub

    Private Sub Esegui(ByVal Sql As String, ByVal Valori As List(Of Object))
        Using Comando As SqliteCommand = Conn.NuovoComando(Sql, Valori)
            Comando.ExecuteNonQuery()
        End Using
    End Sub

    ' The values of the current reader row from column Primo on: Null as DBNull, yes/no as Boolean,
    ' integers as Integer when they fit.
    Private Shared Function LeggiRiga(ByVal Lettore As SqliteDataReader, ByVal Primo As Integer) As Object()
        Dim Riga(Lettore.FieldCount - Primo - 1) As Object
        For I As Integer = Primo To Lettore.FieldCount - 1
            Dim Valore As Object
            If Lettore.IsDBNull(I) Then
                Valore = DBNull.Value
            Else
                Try
                    Valore = Lettore.GetValue(I)
                Catch ex As FormatException
                    ' A date column holding text that is no date.
                    Valore = Lettore.GetString(I)
                End Try
                If TypeOf Valore Is Long Then Valore = Field.Intero(CLng(Valore))
            End If
            Riga(I - Primo) = Valore
        Next
        Return Riga
    End Function

End Class

Public Class Recordset
    Inherits RecordsetClass
End Class
