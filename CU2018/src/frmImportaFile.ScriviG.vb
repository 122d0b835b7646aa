Imports ADODB
Imports System.Reflection

Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ' Text fields of section G that hold a date ("ddmmyyyy" in the file) or a month/year ("mmyy").
    Private Const CAMPI_DATA_G As String = "DB001008 DB001009 DB001415 DC001073 DC001074 DF001814 DF001815"

    ''' <summary>
    ''' Writes the G1, G2 and G3 rows of one recipient module, creating them if needed, from the coded
    ''' items in Dato, then marks the parent D record. Each item holds an 8-character field code in
    ''' columns 1-8 and its value in columns 9-24. The code names the column, and the column's table
    ''' is the one CreaRecordG1/G2/G3 fill: G1 DB001001-DB001501 and DB001A89/B89, G2 DB001511-DB001713,
    ''' DB601-DB610 and DC, G3 DF and DN. Values are converted by the type of the section value of the
    ''' same name: flags and whole numbers as ScriviL does, amounts with csDbl, dates with csData.
    ''' </summary>
    Private Sub ScriviG(ByVal ID As Long,
                        ByVal sgProgressivo As Long,
                        ByVal sgModulo As Long,
                        ByVal CodiceAz As String,
                        ByVal CFPercipiente As String,
                        ByVal ParamArray Dato() As String)
        Const MSG_SCRIVIG As String = " ScriviG"
        On Error GoTo Errore_ScriviG

        Dim rsG As ADODB.Recordset
        Dim Codice As String
        Dim Valore As String
        Dim Campo As FieldInfo
        Dim k As Integer

        For k = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(k)) Then
                Dato(k) = ""
            End If
        Next

        For Each Tabella As String In New String() {"G1", "G2", "G3"}
            rsG = ApriRecordset("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=? AND MODULO=?", LockTypeEnum.adLockOptimistic, ID, sgProgressivo, sgModulo)

            ' A new row gets the empty value of every column of its table; an existing row keeps
            ' the values of the codes not present in Dato.
            If rsG.EOF = True Then
                rsG.AddNew()
                rsG.Fields("ID").Value = ID
                rsG.Fields("PROGRESSIVO").Value = sgProgressivo
                rsG.Fields("CodiceAz").Value = CodiceAz
                rsG.Fields("CF").Value = CFPercipiente
                rsG.Fields("MODULO").Value = sgModulo
                For Each Globale As FieldInfo In GetType(basModulo).GetFields()
                    If CampoQuadro(Globale.Name) IsNot Nothing AndAlso TabellaG(Globale.Name) = Tabella Then
                        rsG.Fields(Globale.Name).Value = ValoreVuoto(Globale.FieldType)
                    End If
                Next
            End If

            For k = 1 To 75
                Codice = Trim(Mid(Dato(k), 1, 8))
                Campo = CampoQuadro(Codice)
                If Campo IsNot Nothing AndAlso TabellaG(Codice) = Tabella Then
                    Valore = Trim(Mid(Dato(k), 9, 16))
                    If Campo.FieldType Is GetType(Boolean) Then
                        rsG.Fields(Codice).Value = csLong(Valore) <> 0
                    ElseIf Campo.FieldType Is GetType(Integer) Then
                        rsG.Fields(Codice).Value = csLong(Valore)
                    ElseIf Campo.FieldType Is GetType(Double) Then
                        rsG.Fields(Codice).Value = csDbl(Valore)
                    ElseIf InStr(CAMPI_DATA_G, Codice) > 0 Then
                        rsG.Fields(Codice).Value = csData(Valore)
                    ElseIf Strings.Left(Valore, 1) = "+" Then
                        ' A text longer than one item goes on in the next items of the same code,
                        ' each starting with "+".
                        rsG.Fields(Codice).Value = rsG.Fields(Codice).Value & Mid(Valore, 2)
                    Else
                        rsG.Fields(Codice).Value = Valore
                    End If
                End If
            Next

            rsG.Update()
            rsG.Close()
        Next

        Dim rsDLocal As ADODB.Recordset
        rsDLocal = ApriRecordset("SELECT * FROM D WHERE ID=? AND PROGRESSIVO=?", LockTypeEnum.adLockOptimistic, ID, sgProgressivo)
        ' If no D row exists, the G rows are still saved but nothing is flagged or counted.
        If rsDLocal.EOF = False Then
            rsDLocal.Fields("QUADROG").Value = True
            ' Unlike H and L, a G module usually takes several records (75 items each), so the
            ' count is the highest module number met rather than one more per call.
            If IsDBNull(rsDLocal.Fields("NMODULIG").Value) OrElse rsDLocal.Fields("NMODULIG").Value < sgModulo Then
                rsDLocal.Fields("NMODULIG").Value = sgModulo
            End If
            rsDLocal.Update()
        End If
        rsDLocal.Close()

        Exit Sub
Errore_ScriviG:
        ' As in ScriviL: "N" ends the application, any other answer resumes after the failing
        ' statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & MSG_SCRIVIG, False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Table of a section G code: "G1", "G2" or "G3", "" for a code of another section.
    ''' </summary>
    Private Function TabellaG(ByVal Codice As String) As String
        Select Case UCase(Strings.Left(Codice, 2))
            Case "DF", "DN", "AN"
                Return "G3"
            Case "DC"
                Return "G2"
            Case "DB"
                ' DB601-DB610 and the boxes from 511 of DB001 are in G2; DB001A89/B89 in G1.
                If Mid(Codice, 3, 3) <> "001" Then Return "G2"
                If IsNumeric(Mid(Codice, 6, 3)) AndAlso Val(Mid(Codice, 6, 3)) >= 511 Then Return "G2"
                Return "G1"
        End Select
        Return ""
    End Function

End Class
