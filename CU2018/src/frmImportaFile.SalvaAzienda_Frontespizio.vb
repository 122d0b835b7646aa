' Converts imported field strings and saves an imported header record: the cs helpers turn raw
' text into flags, numbers and slash-separated dates. SalvaAzienda_Frontespizio reads the shared
' BDato and DDato arrays, passes company fields to SalvaAB_AZIENDE, then appends one
' AB_FRONTESPIZIO row and leaves its ID in IDcom. EliminaModelloImportato removes, by that same
' ID, the rows in the AB_FRONTESPIZIO table and in the tables built from the suffixes H, G1, G2,
' G3, L, D and CT. Both subs hand errors to GestioneERRORE, which decides between skipping the
' failing statement and ending the program.
Imports Chilkat
Imports ADODB

Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    'VARIABILI DENUNCE TRASMISSIONE

    Private Function csX(val As String) As String
        Dim Result As String = ""
        If val = "1" Then
            Result = "X"
        End If
        Return Result
    End Function
    ''' <summary>
    ''' Blank or non-numeric text becomes 0. Numeric text goes to CLng, which rounds fractions to
    ''' even ("2.5" gives 2) and throws on values outside Long range.
    ''' </summary>
    Private Function csLong(val As String) As Long
        Dim Result As Long = 0
        If Trim(val) = "" Then
            val = "0"
        End If
        If Not IsNumeric(val) Then
            val = "0"
        End If
        Result = CLng(val)
        Return Result
    End Function
    Private Function csDbl(val As String) As Double
        Dim Result As Double = 0
        If Trim(val) = "" Then
            val = "0"
        End If
        If Not IsNumeric(val) Then
            val = "0"
        End If
        Result = CDbl(val)
        Return Result
    End Function
    ''' <summary>
    ''' An all-zero or non-numeric value yields "". Eight digits are split 2/2/4, so "12345678"
    ''' gives "12/34/5678". Four digits are split 2/2, so "1234" gives "12/34". Other lengths pass
    ''' through unchanged.
    ''' </summary>
    Private Function csData(val As String) As String
        Dim Result As String = ""
        If Trim(val) = "00000000" Then
            val = ""
        End If
        If Not IsNumeric(val) Then
            val = ""
        End If
        If Len(val) = 8 Then
            val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2) & "/" & Mid(val, 5, 4)
        End If
        If Len(val) = 4 Then
            val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2)
        End If
        Result = val
        Return Result
    End Function

    Private Sub EliminaModelloImportato(ByVal IDimportato As Long)
        On Error GoTo errori

        Base.Execute(strDELETE("SQL") & "H WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "L WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "D WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "CT WHERE ID=" & IDimportato)
        Base.Execute(strDELETE("SQL") & "AB_FRONTESPIZIO WHERE ID=" & IDimportato)

        Exit Sub

errori:
        ' A reply other than "N" makes Resume Next carry on with the next DELETE. "N" ends the
        ' whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " EliminaModelloAnnualeEsistente") <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub SalvaAzienda_Frontespizio()
        Dim RSTV As Recordset

        On Error GoTo errori

        ' TipoInvio becomes "1" if either flag is "1". Otherwise it keeps whatever value it
        ' already had.
        If BDato(10) = "1" Then
            TipoInvio = "1"
        End If
        If BDato(11) = "1" Then
            TipoInvio = "1"
        End If

        Dim AnaAziendaPresente As Boolean = True
        If BDato(12) = "" Then
            AnaAziendaPresente = False
        End If

        SalvaAB_AZIENDE(BDato(2), AnaAziendaPresente, BDato(12), BDato(13), BDato(14), DDato(12), DDato(13), DDato(14), DDato(15), BDato(16), BDato(15), DDato(18), DDato(19), BDato(18), BDato(19), BDato(20), BDato(21), BDato(22), BDato(27), False, "")

        RSTV = New ADODB.Recordset
        RSTV.Open("SELECT * FROM AB_FRONTESPIZIO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        RSTV.AddNew()
        ' CodAnaAzienda is read only after SalvaAB_AZIENDE has run above.
        RSTV("CodiceAz").Value = CodAnaAzienda
        RSTV("TIPOINVIO").Value = TipoInvio
        RSTV("NG").Value = csLong(BDato(24))
        RSTV("NH").Value = csLong(BDato(24))
        RSTV("NL").Value = csLong(BDato(24))
        RSTV("CT").Value = CBool(csLong(BDato(25)))
        RSTV("TIPO_IMPEGNO").Value = BDato(28)
        RSTV("DATAIMPEGNO").Value = csData(BDato(29))

        If BDato(28) = "2" Then
            RSTV("IMPEGNO").Value = True
        Else
            RSTV("IMPEGNO").Value = False
        End If

        RSTV("INVIATO").Value = False

        ' A protocol that is zero, blank or non-numeric, such as "000", is stored as "". Otherwise
        ' the raw text is kept.
        If csLong(DDato(6)) <> 0 Then
            RSTV("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        Else
            RSTV("PROTOCOLLO_SOST_ANN").Value = ""
        End If

        If csLong(DDato(7)) <> 0 Then
            RSTV("PROTOCOLLO").Value = DDato(7)
        Else
            RSTV("PROTOCOLLO").Value = ""
        End If

        RSTV("DATAFIRMA").Value = csData(DDato(20))

        RSTV("FIRMA").Value = CBool(csLong(DDato(21)))
        RSTV("FIRMASTINT").Value = ""
        RSTV("FIRMAST").Value = ""
        RSTV("EVENTIECCEZIONALI").Value = 0
        If IsNumeric(BDato(17)) Then
            RSTV("EVENTIECCEZIONALI").Value = BDato(17)
        End If

        RSTV("DATACREAZIONEMOD").Value = CDate(FormatDateTime(Now, DateFormat.ShortDate))

        RSTV.Update()
        ' The new row's ID is read after Update, so IDcom refers to this record.
        IDcom = RSTV.Fields("ID").Value
        RSTV.Close()

        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " SalvaAzienda_Frontespizio") <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class
