' Stand-in for ADODB's Fields and Field (ActiveX Data Objects, COM), which can't be had here. A Field
' is one column of a Recordset and reads and writes that column of the current row. A value given to
' a Field is converted at once to the column's declared SQLite type: yes/no columns (BOOLEAN) hold
' Boolean and never Null, integers Integer (Long when too big), reals Double, dates Date, text String.
' rs!X without .Value is a Field too: it compares (>=), adds (+) and concatenates (&) as its value,
' assigning it to another field copies the value, and IsDBNull (below) looks at its value.
Imports System.Globalization
Imports System.Runtime.CompilerServices

<Assembly: InternalsVisibleTo("OleDbDataAdapter")>

Public Class Fields
    Implements IEnumerable

    Private ReadOnly Elenco As New List(Of Field)
    Private ReadOnly PerNome As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

    Public ReadOnly Property Count As Integer
        Get
            Return Elenco.Count
        End Get
    End Property

    ''' <summary>A field by name (any case) or by position from 0.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            Dim Campo As Field = Nothing
            If TypeOf Index Is String Then
                If PerNome.TryGetValue(CStr(Index), Campo) Then Return Campo
            ElseIf CInt(Index) >= 0 AndAlso CInt(Index) < Elenco.Count Then
                Return Elenco(CInt(Index))
            End If
            Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal: " & CStr(Index))
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Elenco.GetEnumerator()
    End Function

    Friend Sub Aggiungi(ByVal Campo As Field)
        Elenco.Add(Campo)
        If Not PerNome.ContainsKey(Campo.Name) Then PerNome.Add(Campo.Name, Campo)
    End Sub

End Class

Public Class Field

    Private ReadOnly Recordset As RecordsetClass
    Private ReadOnly Indice As Integer
    ' "B" yes/no, "I" integer, "R" real, "D" date, "T" text, "" anything (no declared type).
    Private ReadOnly Tipo As String

    Public ReadOnly Property Name As String

    Friend Sub New(ByVal Recordset As RecordsetClass, ByVal Indice As Integer, ByVal Name As String, ByVal TipoDichiarato As String)
        Me.Recordset = Recordset
        Me.Indice = Indice
        Me.Name = Name
        Tipo = Affinita(TipoDichiarato)
    End Sub

    Public Property Value As Object
        Get
            Return Recordset.LeggiValore(Indice)
        End Get
        Set(ByVal value As Object)
            Recordset.ScriviValore(Indice, Converti(value))
        End Set
    End Property

    ''' <summary>The .NET type of the column's values (for OleDbDataAdapter.Fill).</summary>
    Friend ReadOnly Property TipoDati As Type
        Get
            Select Case Tipo
                Case "B" : Return GetType(Boolean)
                Case "I" : Return GetType(Integer)
                Case "R" : Return GetType(Double)
                Case "D" : Return GetType(Date)
                Case "T" : Return GetType(String)
                Case Else : Return GetType(Object)
            End Select
        End Get
    End Property

    Public Shared Operator >=(ByVal Campo As Field, ByVal Altro As Object) As Object
        Return Campo.Value >= Altro
    End Operator

    Public Shared Operator <=(ByVal Campo As Field, ByVal Altro As Object) As Object
        Return Campo.Value <= Altro
    End Operator

    Public Shared Operator +(ByVal Campo As Field, ByVal Altro As Object) As Object
        Return Campo.Value + Altro
    End Operator

    Public Shared Operator &(ByVal Campo As Field, ByVal Altro As Object) As Object
        Return Campo.Value & Altro
    End Operator

    Public Shared Operator &(ByVal Altro As Object, ByVal Campo As Field) As Object
        Return Altro & Campo.Value
    End Operator

    ' A value given to the field, in the type of the column; a bad value fails here, as in ADO.
    Private Function Converti(ByVal Valore As Object) As Object
        If TypeOf Valore Is Field Then Valore = DirectCast(Valore, Field).Value
        Dim Nullo As Boolean = Valore Is Nothing OrElse TypeOf Valore Is DBNull
        Dim Vuoto As Boolean = Nullo OrElse (TypeOf Valore Is String AndAlso Trim(CStr(Valore)) = "")
        If TypeOf Valore Is Boolean AndAlso Tipo <> "B" Then Valore = If(CBool(Valore), 1, 0)
        Select Case Tipo
            Case "B"
                Return Not Vuoto AndAlso CBool(Valore)
            Case "I"
                If Vuoto Then Return DBNull.Value
                Return Intero(CLng(Valore))
            Case "R"
                If Vuoto Then Return DBNull.Value
                Return CDbl(Valore)
            Case "D"
                If Vuoto Then Return DBNull.Value
                Return CDate(Valore)
            Case "T"
                If Nullo Then Return DBNull.Value
                Return CStr(Valore)
            Case Else
                If Nullo Then Return DBNull.Value
                Return Valore
        End Select
    End Function

    Friend Shared Function Intero(ByVal Numero As Long) As Object
        If Numero >= Integer.MinValue AndAlso Numero <= Integer.MaxValue Then Return CInt(Numero)
        Return Numero
    End Function

    ''' <summary>A value as SQLite stores it: yes/no as 1/0, dates as ISO text, Null as DBNull.</summary>
    Friend Shared Function PerSqlite(ByVal Valore As Object) As Object
        If Valore Is Nothing Then Return DBNull.Value
        If TypeOf Valore Is Boolean Then Return If(CBool(Valore), 1, 0)
        If TypeOf Valore Is Date Then Return CDate(Valore).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        If TypeOf Valore Is Decimal Then Return CDbl(Valore)
        Return Valore
    End Function

    ' The kind of a declared SQLite column type, after SQLite's own affinity rules.
    Private Shared Function Affinita(ByVal TipoDichiarato As String) As String
        Dim T As String = UCase(TipoDichiarato)
        If T.Contains("BOOL") Then Return "B"
        If T.Contains("INT") Then Return "I"
        If T.Contains("CHAR") OrElse T.Contains("CLOB") OrElse T.Contains("TEXT") Then Return "T"
        If T.Contains("DATE") OrElse T.Contains("TIME") Then Return "D"
        If T.Contains("REAL") OrElse T.Contains("FLOA") OrElse T.Contains("DOUB") Then Return "R"
        Return ""
    End Function

End Class

''' <summary>
''' In the files that import ADODB, IsDBNull(rs!X) tests the field's value (rs!X is a Field);
''' any other argument is tested as by Microsoft.VisualBasic's IsDBNull.
''' </summary>
Public Module FieldNull

    Public Function IsDBNull(ByVal Expression As Object) As Boolean
        If TypeOf Expression Is Field Then Expression = DirectCast(Expression, Field).Value
        Return TypeOf Expression Is DBNull
    End Function

End Module
