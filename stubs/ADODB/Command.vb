' Stand-in for ADODB's Command, Parameters and Parameter (ActiveX Data Objects, COM), which can't be
' had here: a statement with "?" placeholders filled in the order the parameters are appended.
' SQLite needs no parameter types or sizes, so CreateParameter keeps only the name and the value.

Public Class Command

    Public Property ActiveConnection As Connection
    Public Property CommandText As String = ""
    Public ReadOnly Property Parameters As New Parameters

    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter(Name, Value)
    End Function

End Class

Public Class Parameters

    Friend ReadOnly Elenco As New List(Of Parameter)

    Public Sub Append(ByVal Parametro As Parameter)
        Elenco.Add(Parametro)
    End Sub

    Friend Function Valori() As List(Of Object)
        Return Elenco.Select(Function(P) P.Value).ToList()
    End Function

End Class

Public Class Parameter

    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal Name As String, ByVal Value As Object)
        Me.Name = Name
        Me.Value = Value
    End Sub

End Class
