' Stand-in for the outside CSV reader Chilkat.Csv, which can't be had here: only the members the
' program calls, reading the file through Microsoft.VisualBasic.FileIO.TextFieldParser.
Imports Microsoft.VisualBasic.FileIO

Public Class Csv

    Private Righe As New List(Of String())
    Private Colonne As Integer

    Public Property HasColumnNames As Boolean
    Public Property Delimiter As String = ","
    Public ReadOnly Property LastErrorText As String = ""

    Public ReadOnly Property NumRows As Integer
        Get
            Return Righe.Count
        End Get
    End Property

    Public ReadOnly Property NumColumns As Integer
        Get
            Return Colonne
        End Get
    End Property

    Public Function LoadFile(ByVal path As String) As Boolean
        Righe.Clear()
        Colonne = 0
        Try
            Using Parser As New TextFieldParser(path, System.Text.Encoding.UTF8, True)
                Parser.TextFieldType = FieldType.Delimited
                Parser.SetDelimiters(Delimiter)
                Parser.HasFieldsEnclosedInQuotes = True
                Parser.TrimWhiteSpace = False
                Dim Prima As Boolean = True
                While Not Parser.EndOfData
                    Dim Campi As String() = Parser.ReadFields()
                    If Campi Is Nothing Then Continue While
                    If Prima Then Colonne = Campi.Length
                    If Not (Prima And HasColumnNames) Then Righe.Add(Campi)
                    Prima = False
                End While
            End Using
            ' LastErrorText is emptied here on success and holds only the exception's message on
            ' failure, whereas Chilkat fills it with a log of the last call even when that call
            ' succeeds.
            _LastErrorText = ""
            Return True
        Catch ex As Exception
            _LastErrorText = ex.Message
            Return False
        End Try
    End Function

    Public Function GetCell(ByVal row As Integer, ByVal col As Integer) As String
        If row < 0 OrElse row >= Righe.Count OrElse col < 0 OrElse col >= Righe(row).Length Then Return ""
        Return Righe(row)(col)
    End Function

End Class
