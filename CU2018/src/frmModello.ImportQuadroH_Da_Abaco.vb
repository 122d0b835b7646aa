' Imports each contributor's withholding-tax movements for the year from the archive opened by
' ApriDBAbaco and adds one grid row per contributor and tax type. A grouped query over MovRA
' yields the distinct CodiceAna/TipoTributo pairs. For each pair, personal data comes from
' Anagrafiche and AnaPerFis into the ImportoQuadro buffer, and the pair's detail movements are
' summed. The results are copied, truncated, into the Dato and AU001 fields outside this method.
' Validation sets the anomaly flag, then AggiungiRiga is called. Once the loop ends, the
' connection is closed and the filter and anomaly label routines run.
Imports ADODB
Partial Public Class frmModello
    Inherits Form

    Private Sub ImportQuadroH_Da_Abaco()
        ' On any runtime error, control jumps to the handler at the end, which may resume at the
        ' statement after the one that failed.
        On Error GoTo errImportQuadroH_Da_Abaco

        ' The wait cursor stays up for the whole import and is reset on normal exit and in the
        ' error handler.
        Cursor.Current = Cursors.WaitCursor

        ' Only movements whose DataOperazione falls within these two bounds, inclusive, are
        ' imported.
        Dim DataInizio As Date = "01/01/2017"
        Dim DataFine As Date = "31/12/2017"

        ' Shows the tab at index 2 and repaints the form before the long-running import starts.
        tabModello.TabPages(2).Selected = True
        Me.Refresh()

        Dim RegMovRA As New ADODB.Recordset
        Dim RegAna As New ADODB.Recordset
        Dim RegAnaFis As New ADODB.Recordset
        Dim RegMovRAAppoggio As New ADODB.Recordset

        ' Slots 1 to 21 hold one contributor's registry data and are cleared at the start of each
        ' pair; slot 0 is never used.
        Dim ImportoQuadro(0 To 21) As String
        Dim TipoTributo As String = ""
        Dim AnnoRitenuta As String = "2017"
        ' Server type read from the registry settings, defaulting to ACCESS; it is passed to DQ
        ' with the date format when the query builds its date literals.
        Dim tiposerver As String = GetSetting("AbaAziendale", "Costanti", "TipoServer", "ACCESS")
        ' If the archive cannot be opened, the method shows a message and stops before running any
        ' query.
        If ApriDBAbaco() = False Then
            MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.", MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
            Exit Sub
        End If

        'Cerco da Abaco enterprise i movimenti
        RegMovRA.Open("SELECT CodiceAna, TipoTributo FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda, "'", "''") & "' AND DataOperazione>=" & DQ(DataInizio, "MM/dd/yyyy", tiposerver) & " and DataOperazione<=" & DQ(DataFine, "MM/dd/yyyy", tiposerver) & " And AzioneSuRitenuta='R' GROUP BY CodiceAna, TipoTributo", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' With no matching movements the message is shown, the loop body is skipped, and the
        ' method still closes the connection and refreshes the filter.
        If RegMovRA.EOF Then
            MsgBox("Nessun dato da importare.", MsgBoxStyle.Information, "Importazione da Abaco Enterprise")
        End If

        ' One pass per distinct CodiceAna and TipoTributo pair, so a contributor with two tax
        ' types produces two separate rows.
        Do While Not RegMovRA.EOF
            Dim i1 As Integer

            For i1 = 1 To 21
                ImportoQuadro(i1) = ""
            Next

            ' Pauses in the debugger only for this one contributor code, and only when a debugger
            ' is attached.
            If RegMovRA.Fields("CODICEANA").Value = "ONDEGG" AndAlso System.Diagnostics.Debugger.IsAttached Then
                Stop
            End If
            'Leggo in anagrafica
            RegAna.Open("SELECT * FROM Anagrafiche where CodiceAna='" & Replace(RegMovRA.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            If Not RegAna.EOF Then
                '03/09/2019 Devo prendere SEMPRE il codice fiscale da anagrafica.
                If Not IsDBNull(RegAna.Fields("CodiceFiscale").Value) Then
                    ' The fiscal code from Anagrafiche takes precedence; AnaPerFis fills it only
                    ' when this one is empty.
                    ImportoQuadro(1) = RegAna.Fields("CodiceFiscale").Value
                End If
                If Not IsDBNull(RegAna.Fields("RagioneSociale").Value) Then
                    ' Embedded CR/LF pairs are removed so the name stays on a single line.
                    ImportoQuadro(2) = Replace(RegAna.Fields("RagioneSociale").Value, vbCrLf, "")
                End If
                If Not IsDBNull(RegAna.Fields("Nome").Value) Then
                    ImportoQuadro(3) = Replace(RegAna.Fields("Nome").Value, vbCrLf, "")
                End If
                ' Default sex, overwritten by AnaPerFis or by the value derived from the fiscal
                ' code.
                ImportoQuadro(4) = "M"
                ImportoQuadro(5) = ""
                ImportoQuadro(6) = ""
                ImportoQuadro(7) = ""
                ImportoQuadro(8) = ""
                ImportoQuadro(9) = ""
                ImportoQuadro(10) = ""
                If Not IsDBNull(RegAna.Fields("Comune").Value) Then
                    ImportoQuadro(11) = RegAna.Fields("Comune").Value
                End If
                If Not IsDBNull(RegAna.Fields("Provincia").Value) Then
                    ImportoQuadro(12) = RegAna.Fields("Provincia").Value
                End If
                ' A blank province is looked up from the comune name.
                If Trim(ImportoQuadro(12)) = "" Then
                    ImportoQuadro(12) = ProvinciaDaComune(ImportoQuadro(11))
                End If
                ' Domicile (slots 11 to 13) and residence (slots 14 to 16) are both filled from
                ' the same Comune and Provincia fields.
                ImportoQuadro(13) = CodiceComuneDaComune(ImportoQuadro(11))
                If Not IsDBNull(RegAna.Fields("Comune").Value) Then
                    ImportoQuadro(14) = RegAna.Fields("Comune").Value
                End If
                If Not IsDBNull(RegAna.Fields("Provincia").Value) Then
                    ImportoQuadro(15) = RegAna.Fields("Provincia").Value
                End If
                If Trim(ImportoQuadro(15)) = "" Then
                    ImportoQuadro(15) = ProvinciaDaComune(ImportoQuadro(14))
                End If
                ImportoQuadro(16) = CodiceComuneDaComune(ImportoQuadro(14))
                ImportoQuadro(17) = ""
                ImportoQuadro(18) = ""
                ImportoQuadro(19) = ""
                ImportoQuadro(20) = ""
                ImportoQuadro(21) = ""

                ' Queried only when an Anagrafiche row exists; a natural-person record overrides
                ' the name data taken from the general registry.
                RegAnaFis.Open("SELECT * FROM AnaPerFis where CodiceAna='" & Replace(RegMovRA.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                If Not RegAnaFis.EOF Then
                    '03/09/2019 Devo prendere SEMPRE il codice fiscale da anagrafica.
                    If ImportoQuadro(1) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("CodiceFiscale").Value) Then
                            ImportoQuadro(1) = RegAnaFis.Fields("CodiceFiscale").Value
                        End If
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("Cognome").Value) Then
                        ' Surname replaces the company name in slot 2, so a natural person is
                        ' reported by surname.
                        ImportoQuadro(2) = Replace(RegAnaFis.Fields("Cognome").Value, vbCrLf, "")
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("Nome").Value) Then
                        ImportoQuadro(3) = Replace(RegAnaFis.Fields("Nome").Value, vbCrLf, "")
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("Sesso").Value) Then
                        ImportoQuadro(4) = RegAnaFis.Fields("Sesso").Value
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("DataNascita").Value) Then
                        ' The date is formatted in the short date pattern of the current culture.
                        ImportoQuadro(5) = FormatDateTime(RegAnaFis.Fields("DataNascita").Value, vbShortDate)
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("ComuneNascita").Value) Then
                        ImportoQuadro(6) = RegAnaFis.Fields("ComuneNascita").Value
                    End If
                    If Not IsDBNull(RegAnaFis.Fields("ProvinciaNascita").Value) Then
                        ImportoQuadro(7) = RegAnaFis.Fields("ProvinciaNascita").Value
                    End If
                    ' If no birth province is stored, it is derived from the comune of birth.
                    If Trim(ImportoQuadro(7)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("ComuneNascita").Value) Then
                            ImportoQuadro(7) = ProvinciaDaComune(RegAnaFis.Fields("ComuneNascita").Value)
                        End If
                    End If
                    ' Address slots are filled from AnaPerFis only if Anagrafiche left them blank.
                    If Trim(ImportoQuadro(11)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Comune").Value) Then
                            ImportoQuadro(11) = RegAnaFis.Fields("Comune").Value
                        End If
                    End If
                    If Trim(ImportoQuadro(12)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Provincia").Value) Then
                            ImportoQuadro(12) = RegAnaFis.Fields("Provincia").Value
                        End If
                    End If
                    If Trim(ImportoQuadro(12)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Comune").Value) Then
                            ImportoQuadro(12) = ProvinciaDaComune(RegAnaFis.Fields("Comune").Value)
                        End If
                    End If
                    ' The municipality code is recomputed because slot 11 may have just been
                    ' filled.
                    ImportoQuadro(13) = CodiceComuneDaComune(ImportoQuadro(11))
                    If Trim(ImportoQuadro(14)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Comune").Value) Then
                            ImportoQuadro(14) = RegAnaFis.Fields("Comune").Value
                        End If
                    End If
                    If Trim(ImportoQuadro(15)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Provincia").Value) Then
                            ImportoQuadro(15) = RegAnaFis.Fields("Provincia").Value
                        End If
                    End If
                    If Trim(ImportoQuadro(15)) = "" Then
                        If Not IsDBNull(RegAnaFis.Fields("Comune").Value) Then
                            ImportoQuadro(15) = ProvinciaDaComune(RegAnaFis.Fields("Comune").Value)
                        End If
                    End If
                    ImportoQuadro(16) = CodiceComuneDaComune(ImportoQuadro(14))
                End If
                ' Closed inside the outer If because it is opened only there; RegAna is closed on
                ' every pass.
                RegAnaFis.Close()
            End If
            RegAna.Close()

            ' A non-blank fiscal code overrides sex, birth date and comune of birth with values
            ' derived from it, whatever the tables held; the birth province is not derived.
            If Trim(ImportoQuadro(1)) <> "" Then
                ImportoQuadro(4) = SessoDaCodiceFiscale(ImportoQuadro(1)) 'Sesso
            End If
            If Trim(ImportoQuadro(1)) <> "" Then
                ImportoQuadro(5) = DataNascitaDaCodiceFicale(ImportoQuadro(1)) 'Data di Nascita
            End If
            If Trim(ImportoQuadro(1)) <> "" Then
                ImportoQuadro(6) = ComuneNascitaDaCodiceFiscale(ImportoQuadro(1)) 'Comune di Nascita
            End If

            ' Totals are reset for each pair, so the amounts never carry over between
            ' contributors.
            Dim TotaleCorrisposto As Decimal = 0
            Dim SommaNonSoggettaConv As Decimal = 0
            Dim SommaNonSoggetta As Decimal = 0
            Dim Imponibile As Decimal = 0
            Dim RitenuteOperate As Decimal = 0
            Dim RitenuteSospese As Decimal = 0

            ' Reads the detail movements for this pair, using the same company, period and
            ' AzioneSuRitenuta filter as the grouped query.
            RegMovRAAppoggio.Open("SELECT * FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda, "'", "''") & "' AND DataOperazione>=" & DQ(DataInizio, "MM/dd/yyyy", tiposerver) & " and DataOperazione<=" & DQ(DataFine, "MM/dd/yyyy", tiposerver) & " And AzioneSuRitenuta='R' AND CodiceAna='" & Replace(RegMovRA.Fields("CodiceAna").Value & "", "'", "''") & "' AND TipoTributo='" & Replace(RegMovRA.Fields("TipoTributo").Value & "", "'", "''") & "'", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            Do While Not RegMovRAAppoggio.EOF
                ' TipoTributo and AnnoRitenuta keep the value from the last row read.
                If Not IsDBNull(RegMovRAAppoggio.Fields("TipoTributo").Value) Then TipoTributo = RegMovRAAppoggio.Fields("TipoTributo").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("DataOperazione").Value) Then AnnoRitenuta = Year(RegMovRAAppoggio.Fields("DataOperazione").Value)
                If Not IsDBNull(RegMovRAAppoggio.Fields("TotaleCorrisposto").Value) Then TotaleCorrisposto += RegMovRAAppoggio.Fields("TotaleCorrisposto").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("SommaNonSoggetta").Value) Then SommaNonSoggetta += RegMovRAAppoggio.Fields("SommaNonSoggetta").Value
                ' Commission share is added to the non-subject total; for example,
                ' SommaNonSoggetta 50 plus QuotaProvvigioni 30 gives 80.
                If Not IsDBNull(RegMovRAAppoggio.Fields("QuotaProvvigioni").Value) Then SommaNonSoggetta += RegMovRAAppoggio.Fields("QuotaProvvigioni").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("SommaNonSoggettaConv").Value) Then SommaNonSoggettaConv += RegMovRAAppoggio.Fields("SommaNonSoggettaConv").Value
                ' Advanced expenses are added to the conventional non-subject total.
                If Not IsDBNull(RegMovRAAppoggio.Fields("SpeseAnticipate").Value) Then SommaNonSoggettaConv += RegMovRAAppoggio.Fields("SpeseAnticipate").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("Imponibile").Value) Then Imponibile += RegMovRAAppoggio.Fields("Imponibile").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("ImportoRitenuta").Value) Then RitenuteOperate += RegMovRAAppoggio.Fields("ImportoRitenuta").Value
                If Not IsDBNull(RegMovRAAppoggio.Fields("RitenutaSospesa").Value) Then RitenuteSospese += RegMovRAAppoggio.Fields("RitenutaSospesa").Value

                RegMovRAAppoggio.MoveNext()
            Loop
            RegMovRAAppoggio.Close()

            ' An anomaly only flags the row; the row is still added to the grid.
            Dim Anomalia As Boolean = False
            'Controlli:
            '1) se manca nel quadro una delle tre denominazioni (cognome, nome o ragione sociale) 
            If Trim(ImportoQuadro(1)) = "" Then
                Anomalia = True
            End If
            If Not CheckCodFiscale(ImportoQuadro(1)) Then
                Anomalia = True
            End If
            If Trim(ImportoQuadro(2)) = "" Then
                Anomalia = True
            End If
            ' A purely numeric fiscal code skips the personal checks on name, sex, birth date and
            ' birth place.
            If Not IsNumeric(ImportoQuadro(1)) Then
                If Trim(ImportoQuadro(3)) = "" Then
                    Anomalia = True
                End If
                If Trim(ImportoQuadro(4)) = "" Then
                    Anomalia = True
                End If
                If Trim(ImportoQuadro(5)) = "" Then
                    Anomalia = True
                End If
                If Not IsDate(ImportoQuadro(5)) Then
                    Anomalia = True
                End If
                If Trim(ImportoQuadro(6)) = "" Then
                    Anomalia = True
                End If
                If Trim(ImportoQuadro(7)) = "" Then
                    Anomalia = True
                End If
            End If
            ' If the domicile comune is blank, its province and code are cleared. For tax types
            ' starting with N, a missing domicile or residence also counts as an anomaly.
            If Trim(Dato(11)) = "" Then
                Dato(12) = ""
                Dato(13) = ""
                If Mid(Trim(TipoTributo), 1, 2) = "N" Then Anomalia = True
            End If
            If Trim(ImportoQuadro(14)) = "" Then
                Dato(15) = ""
                Dato(16) = ""
                If Mid(Trim(TipoTributo), 1, 2) = "N" Then Anomalia = True
            End If
            If TotaleCorrisposto = 0 Then
                Anomalia = True
            End If
            If Imponibile = 0 Then
                Anomalia = True
            End If
            ' Domicile slots are emptied, so only residence data (slots 14 to 16) reaches the row.
            ImportoQuadro(11) = ""
            ImportoQuadro(12) = ""
            ImportoQuadro(13) = ""

            ' Each value is trimmed and cut to its field width with Mid; for example, a
            ' 30-character surname keeps its first 24 characters, and shorter values pass through
            ' unchanged.
            Dato(0) = "1"
            Dato(1) = Mid(Trim(ImportoQuadro(1)), 1, 16) 'CodiceFiscale(i)
            Dato(2) = Mid(Trim(ImportoQuadro(2)), 1, 24) 'RagioneSociale(i)
            Dato(3) = Mid(Trim(ImportoQuadro(3)), 1, 20) 'Nome(i)
            Dato(4) = Mid(Trim(ImportoQuadro(4)), 1, 1) 'Sesso(i)
            Dato(5) = Mid(Trim(ImportoQuadro(5)), 1, 10) 'DataNascita(i)
            Dato(6) = Mid(Trim(ImportoQuadro(6)), 1, 35) 'ComuneNascita(i)
            Dato(7) = Mid(Trim(ImportoQuadro(7)), 1, 2) 'ProvinciaNascita(i)
            Dato(8) = Mid(Trim(ImportoQuadro(8)), 1, 3) 'StatoEsteroNascita(i)
            Dato(9) = Mid(Trim(ImportoQuadro(9)), 1, 1) 'VariazioneDatidomicilioFiscale(i)
            Dato(10) = Mid(Trim(ImportoQuadro(10)), 1, 1) 'CausaleVariazione(i)
            Dato(11) = Mid(Trim(ImportoQuadro(11)), 1, 35) 'ComuneDomicilioFiscale(i)
            Dato(12) = Mid(Trim(ImportoQuadro(12)), 1, 2) 'ProvinciaDomicilioFiscale(i)
            Dato(13) = Mid(Trim(ImportoQuadro(13)), 1, 4) 'CodiceComuneDomicilioFiscale(i)
            Dato(14) = Mid(Trim(ImportoQuadro(14)), 1, 35) 'ComuneResidenzaFiscale(i)
            Dato(15) = Mid(Trim(ImportoQuadro(15)), 1, 2) 'ProvinciaResidenzaFiscale(i)
            Dato(16) = Mid(Trim(ImportoQuadro(16)), 1, 4) 'CodiceComuneResidenzaFiscale(i)
            Dato(17) = Mid(Trim(ImportoQuadro(17)), 1, 16) 'CodiceFiscaleDipendente(i)
            Dato(18) = Mid(Trim(ImportoQuadro(18)), 1, 16) 'CodiceFiscalePercettoreNuovo(i)
            Dato(19) = Mid(Trim(ImportoQuadro(19)), 1, 40) 'CognomeDipendenteOrganoDistributore(i) 
            Dato(20) = Mid(Trim(ImportoQuadro(20)), 1, 40) 'NomeDipendenteOrganoDistributore(i)
            Dato(21) = Mid(Trim(ImportoQuadro(21)), 1, 16) 'CodiceFiscaleDipendenteOrganoDistributore(i)
            ' The row is marked new and unmodified; the anomaly flag stored here is provisional
            ' and is overwritten after the second round of checks.
            Dato(32) = False
            Dato(22) = False 'CheckModificato(i)
            Dato(23) = True 'CheckNuovo(i)
            Dato(35) = False 'CheckModificatoAbaco(i)
            Dato(24) = Anomalia 'CheckAnomalia(i)
            Dato(25) = ""
            Dato(26) = 0
            Dato(27) = 1
            Dato(36) = 0 'IDANAArchi(i)

            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"

            ' Tax type is the first two characters of the last TipoTributo read.
            AU001001 = Mid(Trim(TipoTributo), 1, 2) 'Tipo Tributo
            AU001002 = "" 'Tipo Lavoro(i)
            AU001003 = False 'SomministratoDaAgenzia(i)
            AU001004 = TotaleCorrisposto 'Imponibile previdenziale(i)
            AU001005 = SommaNonSoggettaConv 'Somma non soggetta(i)
            ' Type code 7 is set only when a non-subject sum exists, so the later check that
            ' AU001006 is set whenever AU001007 is nonzero is always met here.
            If SommaNonSoggetta <> 0 Then
                AU001006 = 7
            Else
                AU001006 = 0
            End If
            AU001007 = SommaNonSoggetta 'Tipo somma non soggetta(i)
            AU001008 = Imponibile 'Imponibile fiscale(i)
            AU001009 = RitenuteOperate 'Ritenute operate(i)
            AU001010 = 0 'Ritenuta accreditata da terzi(i)
            AU001011 = RitenuteSospese 'Ritenute sospese(i)
            AU001012 = 0 'ImportoTrattenuto(i)
            AU001013 = 0
            AU001014 = 0 'ImportoTrattenutoSecondaTrancheMinorato(i)
            AU001015 = 0 'AccontoGiaEseguito(i)
            AU001016 = 0 'Arretrati(i) 
            AU001017 = 0 'Ritenuta in Acconto da operare(i)
            AU001018 = 0 'Detrazione spettante(i)
            AU001019 = 0 'Detrazione fruita(i)
            AU001020 = 0 'Eccedenza di detrazione da dipendente(i)
            AU001021 = 0 'Eccedenza di detrazione da pensionato (i)
            AU001029 = "" 'AU001029(i)
            AU001030 = "" 'AU001030(i)
            AU001032 = "" 'AU001032(i)
            AU001033 = "" 'AU001033(i)
            AU001034 = 0 'AU001034(i)
            AU001035 = 0 'AU001035(i)
            AU001036 = False 'AU001036(i)
            AU001037 = 0 'AU001037(i)
            AU001038 = 0 'AU001038(i)
            AU001039 = 0 'AU001039(i)
            AU001041 = 0 'AU001041(i)
            AU001042 = 0 'AU001042(i)
            AU001052 = "" 'AU001052(i)
            AU001053 = 0 'AU001053(i)
            AU001054 = 0 'AU001054(i)
            AU001055 = 0 'AU001055(i)
            AU001056 = 0 'AU001056(i)
            AU001057 = 0 'AU001057(i)
            AU001058 = 0 'AU001058(i)
            AU001059 = 0 'AU001059(i)
            AU001060 = 0 'AU001060(i)
            AU001061 = 0 'AU001061(i)
            AU001062 = 0 'AU001062(i)
            AU001071 = "" 'AU001071(i)
            AU001072 = "" 'AU001072(i)
            AU001073 = "" 'AU001073(i)
            AU001101 = "" 'AU001101(i)
            AU001102 = 0 'AU001102(i)
            AU001103 = 0 'AU001103(i)
            AU001104 = 0 'AU001104(i)
            AU001105 = "" 'AU001105(i)
            AU001106 = 0 'AU001106(i)
            AU001107 = 0 'AU001107(i)
            AU001108 = 0 'AU001108(i)
            AU001131 = 0 'AU001131(i)
            AU001132 = 0 'AU001132(i)
            AU001133 = 0 'AU001133(i)
            AU001134 = 0 'AU001134(i)
            AU001135 = 0 'AU001135(i)
            AU001136 = 0 'AU001136(i)
            AU001137 = 0 'AU001137(i)
            AU001138 = 0 'AU001138(i)
            '25/08/2020 Controlli che sono presenti 
            'Esempio: AU002001 (cognome), AU002002 (nome) e AU002003 (sesso) con codice fiscale persona fisica, ovvero 
            'AU002003 (sesso) e AU002004 e AU002005 (comune e provincia di nascita) o estero di nascita (AU002006) 
            'con codice fiscale non censito
            'Nome e Cognome obbligatori
            If Trim(Dato(1)) = "" Then
                Anomalia = True
            End If
            If Not CheckCodFiscale(Dato(1)) Then
                Anomalia = True
            End If
            If Trim(Dato(2)) = "" Then
                Anomalia = True
            End If
            If Not IsNumeric(Dato(1)) Then
                If Trim(Dato(3)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(4)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(5)) = "" Then
                    Anomalia = True
                End If
                If Not IsDate(Dato(5)) Then
                    Anomalia = True
                End If
                If Trim(Dato(6)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(7)) = "" Then
                    Anomalia = True
                End If
            End If
            If AU001001 = "" Then
                Anomalia = True
            End If

            If Trim(AU001002) = "" Then
                If AU001001 = "G" Or AU001001 = "H" Or AU001001 = "I" Or AU001003 Then
                    Anomalia = True
                End If
            End If

            ' Types X and Y are exempt from this nonzero check, but the unconditional check that
            ' follows flags a zero AU001004 for every type.
            If AU001001 <> "X" Then
                If AU001001 <> "Y" Then
                    If AU001003 = False Then
                        If AU001004 = 0 Then
                            Anomalia = True
                        End If
                    End If
                End If
            End If
            If CDec(AU001004) = 0 Then
                Anomalia = True
            End If

            ' The taxable amount must equal total paid minus both non-subject sums; for example,
            ' 1000 - 100 - 50 = 850, so an Imponibile of 840 is flagged.
            Dim SommaSoggetta As Decimal = CDec(AU001004) - CDec(AU001005) - CDec(AU001007)
            If CDec(AU001008) <> SommaSoggetta Then
                Anomalia = True
            End If
            If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
                Anomalia = True
            End If
            If AU001007 <> 0 Then
                If AU001006 = 0 Then
                    Anomalia = True
                End If
            End If

            ' Withholdings operated plus third-party credit (0 here) may not exceed the taxable
            ' amount; for example, 200 on an Imponibile of 850 passes.
            If AU001009 + AU001010 > AU001008 Then
                Anomalia = True
            End If
            ' With the zeros assigned above, this check and the following trattenuto, acconto and
            ' detrazione checks always pass for imported rows.
            If AU001001 <> "N" Then
                If AU001012 <> 0 Then
                    Anomalia = True
                End If
            End If
            If AU001014 > (AU001012 + AU001013) Then
                Anomalia = True
            End If

            If AU001017 > (AU001015 + AU001016) Then
                Anomalia = True
            End If

            If AU001019 > AU001018 Then
                Anomalia = True
            End If
            ' Stores the final flag just before AggiungiRiga, which is called once all Dato and
            ' AU001 fields for the row are set.
            Dato(24) = Anomalia 'CheckAnomalia(i)
            AggiungiRiga(False, 1, 0, 0, True)

            ' Advances to the next pair; RegAna and RegMovRAAppoggio were closed on this pass, so
            ' they can be reopened on the next one.
            RegMovRA.MoveNext()
        Loop

        ' The connection is closed only after all pairs are processed, because each pass runs its
        ' own queries on it.
        RegMovRA.Close()
        BaseAbaco.Close()

        ' Runs once after all rows are added, not after each row.
        AttivaFiltro()

        AccendiLBLAnomalie()

        Cursor.Current = Cursors.Default

        Exit Sub

' Restores the cursor and re-enables the form. Unless GestioneERRORE returns N, execution resumes
' after the failing statement, which may continue the import loop.
errImportQuadroH_Da_Abaco:
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportQuadroH_Da_Abaco", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub

End Class
