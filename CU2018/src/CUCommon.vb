Imports ADODB

''' <summary>
''' Look-ups in the municipalities table _COMUNI (COMUNE, PR, CODICECOMUNE) of the CU2018 database.
''' </summary>
Module CUCommon

    ''' <summary>
    ''' Province of a municipality, e.g. "ROMA" gives "RM"; "" when the name is empty or unknown.
    ''' </summary>
    Public Function ProvinciaDaComune(ByVal Comune As String) As String
        Return CercaComune("PR", "COMUNE", Comune)
    End Function

    ''' <summary>
    ''' Cadastral code of a municipality, e.g. "ROMA" gives "H501"; "" when unknown.
    ''' </summary>
    Public Function CodiceComuneDaComune(ByVal Comune As String) As String
        Return CercaComune("CODICECOMUNE", "COMUNE", Comune)
    End Function

    ''' <summary>
    ''' Column Campo of the first _COMUNI row whose column Chiave equals Valore, ignoring case and
    ''' surrounding spaces. "" when Valore is empty, nothing matches or the look-up fails.
    ''' </summary>
    Friend Function CercaComune(ByVal Campo As String, ByVal Chiave As String, ByVal Valore As String) As String
        Dim rs As ADODB.Recordset
        Dim Risultato As String = ""

        If Trim(Valore & "") = "" Then Return ""

        Try
            rs = ApriRecordset("SELECT " & Campo & " FROM _COMUNI WHERE " & Chiave & "=? COLLATE NOCASE", LockTypeEnum.adLockReadOnly, Trim(Valore))
            If Not rs.EOF Then
                If Not IsDBNull(rs.Fields(Campo).Value) Then Risultato = Trim(rs.Fields(Campo).Value)
            End If
            rs.Close()
        Catch
            Risultato = ""
        End Try

        Return Risultato
    End Function

End Module
