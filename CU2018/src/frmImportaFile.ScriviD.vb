' Copies records parsed from an import file into the CT and D tables through ADO recordsets on the
' shared Base connection. ScriviCT always appends one CT row per call, while ScriviD edits the D
' row matching an ID and progressive number, or creates it if there is none. Callers pass the
' record's items as strings in Dato, each holding an eight-character field code followed by a
' sixteen-character value. Both methods scan entries 1 to 75, dispatch on the code, and write the
' value into the matching column. ScriviD also reads the DDato array, so that array must already
' hold the current record's values.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------
    'Gestione di T e CT
    '-----------------------------------------------------------------------------------
    Private Sub ScriviCT(ByVal ID As Long, ByVal CodiceAz As String, ByVal ParamArray Dato() As String)
        ' Any runtime error jumps to Errore, for example a missing column or a non-numeric CLng
        ' argument.
        On Error GoTo Errore
        Dim RS As New ADODB.Recordset
        Dim Cont As Integer
        Dim NRec As Long
        'Cerco di leggere i record relativi a CT con quel ID
        NRec = 0
        ' A keyset cursor with pessimistic locking gives an updatable recordset, so the AddNew and
        ' Update calls below can write through it.
        RS.Open("SELECT * FROM CT WHERE ID=" & ID & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        If Not RS.EOF Then
            ' Moving to the end and back makes every row fetched so RecordCount is accurate; on an
            ' empty result EOF is already true and NRec stays 0.
            RS.MoveLast()
            RS.MoveFirst()
            NRec = RS.RecordCount
        End If
        ' Missing ParamArray items arrive as Nothing; replacing them with empty strings gives Mid
        ' and Trim a value, and an empty slot matches no Case.
        For Cont = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(Cont)) Then
                Dato(Cont) = ""
            End If
        Next
        'Prendo la riga d'interesse e la scrivo
        RS.AddNew()
        ' A row is added on every call without looking for an existing one, and each column gets a
        ' default, so codes absent from Dato leave it empty, False or, for FIRMASOSTITUTO, True.
        RS.Fields("ID").Value = ID
        RS.Fields("CodiceAz").Value = CodiceAz
        RS.Fields("CELLULARE").Value = ""
        RS.Fields("EMAIL").Value = ""
        RS.Fields("FISCONLINE").Value = False
        RS.Fields("CODSEDEENTRATEL").Value = ""
        'Intermediario
        RS.Fields("INTCF").Value = ""
        RS.Fields("INTCODSEDEENTRATEL").Value = ""
        RS.Fields("INTCELLULARE").Value = ""
        RS.Fields("INTEMAIL").Value = ""
        RS.Fields("FIRMASOSTITUTO").Value = True

        For Cont = 1 To 75
            ' Characters 1 to 8 select the column and characters 9 to 24 carry the value, so a
            ' slot with code "CT002002" followed by "ABC" padded to sixteen characters sets
            ' CODSEDEENTRATEL to "ABC".
            Select Case Trim(Mid(Dato(Cont), 1, 8))
                Case "CT001002"
                    RS.Fields("CELLULARE").Value = RS.Fields("CELLULARE").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", "")
                Case "CT001003"
                    RS.Fields("EMAIL").Value = RS.Fields("EMAIL").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", "")
                Case "CT002001"
                    ' Non-zero numbers become True and "0" becomes False; a non-numeric value
                    ' raises an error handled at Errore.
                    RS.Fields("FISCONLINE").Value = CLng(Trim(Mid(Dato(Cont), 9, 16))) <> 0
                Case "CT002002"
                    RS.Fields("CODSEDEENTRATEL").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "CT003001"
                    RS.Fields("INTCF").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "CT003002"
                    RS.Fields("INTCODSEDEENTRATEL").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "CT003003"
                    RS.Fields("INTCELLULARE").Value = RS.Fields("INTCELLULARE").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", "")
                Case "CT003004"
                    RS.Fields("INTEMAIL").Value = RS.Fields("INTEMAIL").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", "")
            End Select
        Next
        RS.Update()
        RS.Close()
        Exit Sub
Errore:
        ' Any answer other than "N" resumes after the failing statement, so the later fields are
        ' still written and the row may be saved with partial data; "N" ends the whole
        ' application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviCT", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub ScriviD(ByVal ID As Long, ByVal sdProgressivo As Long, ByVal CodiceAz As String, ByVal ParamArray Dato() As String)
        On Error GoTo Errore
        Dim RS As New ADODB.Recordset
        Dim Cont As Integer
        'Cerco di leggere i record relativi a D con quel ID
        RS.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & sdProgressivo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        For Cont = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(Cont)) Then
                Dato(Cont) = ""
            End If
        Next
        ' If no D row matches this ID and PROGRESSIVO, a new one is created with defaults;
        ' otherwise the first match stays current and is edited in place, keeping the values no
        ' slot overwrites.
        If RS.EOF Then
            'Prendo la riga d'interesse e la scrivo
            RS.AddNew()
            RS.Fields("ID").Value = ID
            RS.Fields("PROGRESSIVO").Value = sdProgressivo
            RS.Fields("CodiceAz").Value = CodiceAz
            'DECLARANT
            RS.Fields("CF").Value = ""
            RS.Fields("COGNOME").Value = ""
            RS.Fields("NOME").Value = ""
            RS.Fields("SESSO").Value = ""
            RS.Fields("DATANASCITA").Value = ""
            RS.Fields("COMUNENASCITA").Value = ""
            RS.Fields("PRNASCITA").Value = ""
            'QUADRO A
            RS.Fields("CATECORIEPARTICOLARI").Value = ""
            RS.Fields("EVENTIECCEZ").Value = "0"
            RS.Fields("CASIDIESCLUSIONE").Value = ""
            'SEDE PER LA CORRISPONDENZA, OCCORRENDO, INDIVIDUATA DAL CONTRIBUENTE
            'ANNO 2017
            RS.Fields("COMUNE2017").Value = ""
            RS.Fields("PR2017").Value = ""
            RS.Fields("CODICECOMUNE2017").Value = ""
            RS.Fields("FUSIONECOMUNI2017").Value = ""
            'ANNO 2018
            RS.Fields("COMUNE2018").Value = ""
            RS.Fields("PR2018").Value = ""
            RS.Fields("CODICECOMUNE2018").Value = ""
            RS.Fields("FUSIONECOMUNI2018").Value = ""
            'RESIDENZA ESTERO DEL CONTRIBUENTE
            RS.Fields("RCF").Value = ""
            RS.Fields("ECF").Value = ""
            RS.Fields("ELOCALITA").Value = ""
            RS.Fields("EINDIRIZZO").Value = ""
            RS.Fields("ENORESSHUMAKER").Value = False
            RS.Fields("ECODICESTATO").Value = ""
        End If
        ' Multi-slot text is appended to the column's current content and then cut with Mid:
        ' COGNOME to 24 characters, NOME to 20, place names to 35, foreign locality and address to
        ' 40, and state code to 16.
        For Cont = 1 To 75
            Select Case Trim(Mid(Dato(Cont), 1, 8))
                Case "DA002001"
                    'DECLARANT
                    RS.Fields("CF").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002002"
                    'DECLARANT
                    RS.Fields("COGNOME").Value = Mid(RS.Fields("COGNOME").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 24)
                Case "DA002003"
                    'DECLARANT
                    RS.Fields("NOME").Value = Mid(RS.Fields("NOME").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 20)
                Case "DA002004"
                    'DECLARANT
                    RS.Fields("SESSO").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002005"
                    'DECLARANT
                    RS.Fields("DATANASCITA").Value = csData(Trim(Mid(Dato(Cont), 9, 16)))
                Case "DA002006"
                    'DECLARANT
                    RS.Fields("COMUNENASCITA").Value = Mid(RS.Fields("COMUNENASCITA").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 35)
                Case "DA002007"
                    'DECLARANT
                    RS.Fields("PRNASCITA").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002008"
                    'QUADRO A
                    RS.Fields("CATECORIEPARTICOLARI").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002009"
                    'QUADRO A
                    RS.Fields("EVENTIECCEZ").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002010"
                    'QUADRO A
                    RS.Fields("CASIDIESCLUSIONE").Value = Trim(Mid(Dato(Cont), 9, 16))
                    'SEDE PER LA CORRISPONDENZA, OCCORRENDO, INDIVIDUATA DAL CONTRIBUENTE
                    'ANNO 2017
                Case "DA002020"
                    RS.Fields("COMUNE2017").Value = Mid(RS.Fields("COMUNE2017").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 35)
                Case "DA002021"
                    RS.Fields("PR2017").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002022"
                    RS.Fields("CODICECOMUNE2017").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002023"
                    RS.Fields("FUSIONECOMUNI2017").Value = Trim(Mid(Dato(Cont), 9, 16))
                    'ANNO 2018
                Case "DA002024"
                    RS.Fields("COMUNE2018").Value = Mid(RS.Fields("COMUNE2018").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 35)
                Case "DA002025"
                    RS.Fields("PR2018").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002026"
                    RS.Fields("CODICECOMUNE2018").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002027"
                    RS.Fields("FUSIONECOMUNI2018").Value = Trim(Mid(Dato(Cont), 9, 16))
                    'RESIDENZA ESTERO DEL CONTRIBUENTE
                Case "DA002030"
                    RS.Fields("RCF").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002040"
                    RS.Fields("ECF").Value = Trim(Mid(Dato(Cont), 9, 16))
                Case "DA002041"
                    RS.Fields("ELOCALITA").Value = Mid(RS.Fields("ELOCALITA").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 40)
                Case "DA002042"
                    RS.Fields("EINDIRIZZO").Value = Mid(RS.Fields("EINDIRIZZO").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 40)
                Case "DA002043"
                    ' Stored as True whenever csLong's result is non-zero.
                    RS.Fields("ENORESSHUMAKER").Value = csLong(Trim(Mid(Dato(Cont), 9, 16))) <> 0
                Case "DA002044"
                    RS.Fields("ECODICESTATO").Value = Mid(RS.Fields("ECODICESTATO").Value + Replace(Trim(Mid(Dato(Cont), 9, 16)), "+", ""), 1, 16)
            End Select
        Next
        ' These flags, module counts and the internal order field are reset after the slot loop on
        ' every call, for new and existing rows alike.
        RS.Fields("QUADROG").Value = False
        RS.Fields("QUADROH").Value = False
        RS.Fields("QUADROL").Value = False

        RS.Fields("DatoAnomalo").Value = False
        RS.Fields("ORDINEINTERNO").Value = ""
        RS.Fields("NMODULIG").Value = 0
        RS.Fields("NMODULIH").Value = 0
        RS.Fields("NMODULIL").Value = 0
        ' The submission type comes from DDato(9): "A" is stored as "2", "S" as "1", and anything
        ' else as "0".
        If DDato(9) = "A" Then
            RS.Fields("TIPOINVIO").Value = "2"
        Else
            If DDato(9) = "S" Then
                RS.Fields("TIPOINVIO").Value = "1"
            Else
                RS.Fields("TIPOINVIO").Value = "0"
            End If
        End If

        ' Both protocol columns are copied unchanged from DDato.
        RS.Fields("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        RS.Fields("PROTOCOLLO").Value = DDato(7)
        RS.Update()
        RS.Close()
        Exit Sub
Errore:
        ' As in ScriviCT, an answer other than "N" resumes after the failing statement, and "N"
        ' terminates the program.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviD", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
End Class
