' Stand-in for ADODB's Connection (ActiveX Data Objects, COM), which can't be had here. It opens an
' SQLite file through Mono.Data.Sqlite: the Data Source of the (Jet) connection string names the file,
' the other keys are ignored. SQLite creates the file when it is missing. Every statement commits on
' its own, so a write is seen at once by another connection on the same file.
Imports Mono.Data.Sqlite

Public Class Connection

    Private Db As SqliteConnection

    Public Property ConnectionString As String = ""
    Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

    Public ReadOnly Property State As ObjectStateEnum
        Get
            Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    Public Sub Open(Optional ByVal ConnectionString As String = "")
        If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
        Close()
        Db = New SqliteConnection("Data Source=" & FileDatabase(Me.ConnectionString))
        Db.Open()
    End Sub

    ''' <summary>Runs a statement (or several, separated by ";") that returns no rows.</summary>
    Public Function Execute(ByVal CommandText As String) As Recordset
        Using Comando As SqliteCommand = NuovoComando(CommandText, Nothing)
            Comando.ExecuteNonQuery()
        End Using
        ' Like ADO, a statement without rows gives back a closed recordset.
        Return New Recordset
    End Function

    Public Sub Close()
        If Db IsNot Nothing Then Db.Close()
        Db = Nothing
    End Sub

    ''' <summary>A command on this connection, with the values of its "?" placeholders in order.</summary>
    Friend Function NuovoComando(ByVal Sql As String, ByVal Valori As IEnumerable(Of Object)) As SqliteCommand
        If Db Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
        Dim Comando As SqliteCommand = Db.CreateCommand()
        Comando.CommandText = Sql
        If Valori IsNot Nothing Then
            For Each Valore As Object In Valori
                Comando.Parameters.Add(New SqliteParameter With {.Value = Field.PerSqlite(Valore)})
            Next
        End If
        Return Comando
    End Function

    ' The file named by "Data Source=" in a connection string. A Windows path that doesn't exist as
    ' given is taken with "/" for "\".
    Private Shared Function FileDatabase(ByVal Stringa As String) As String
        For Each Parte As String In Stringa.Split(";"c)
            Dim Uguale As Integer = Parte.IndexOf("="c)
            If Uguale > 0 AndAlso String.Equals(Parte.Substring(0, Uguale).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                Dim Percorso As String = Parte.Substring(Uguale + 1).Trim().Trim(""""c)
                If Not IO.File.Exists(Percorso) Then Percorso = Percorso.Replace("\"c, "/"c)
                Return Percorso
            End If
        Next
        Throw New ArgumentException("The connection string names no Data Source.")
    End Function

End Class
