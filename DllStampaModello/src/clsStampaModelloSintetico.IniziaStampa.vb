' Builds a printed form, page by page, from database rows: it fills fixed-position string arrays
' and passes each one to the CreaFoglio1 to CreaFoglio9 methods. If a CU2018.sln file sits beside
' the executable, every page is drawn once, with runs of "X" in place of data. Otherwise, after
' ApriDataBase and a model check, each D row for the given ID and company produces page 1. Each G1
' module of that row then gives pages 2–5, using G2 and G3 rows with the same progressive and
' module. H modules give page 6, or pages 8 and 9 when there are none, and L modules give page 7.
' Class-level fields such as Base, CFAZ, CFSPEZZATO, FIRMA and FiltroSingoloprogessivo carry state
' between this method and the helpers it calls.
Imports System.Windows.Forms

Partial Public Class clsStampaModelloSintetico

    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean
        ' Default result. The model check at 68 replaces it. If an error is answered with "N", the
        ' function returns whichever value was set last.
        IniziaStampa = True
        ' From here on, any runtime error jumps to L1. There the handler either resumes at the
        ' statement after the failing one or closes everything and ends.
        On Error GoTo L1
        Dim TemplateStampa() As String
        ' ReDim bounds are inclusive in VB, so TemplateStampa has slots 0 to 40. The index of each
        ' slot is the field number on the page, which is why the array has gaps.
        ReDim TemplateStampa(40)
        Dim CampiDatiGeneraliDocumento() As String
        ' The upper bound 444 is the highest DB001 column copied below. Index kk always maps to
        ' column "DB001" & Format(kk, "000"), so CampiDatiGeneraliDocumento(444) holds DB001444.
        ReDim CampiDatiGeneraliDocumento(444)
        ' CampiQuadroMD uses indexes 455 to 706 from G1 and G2. Fq goes up to 920 because its last
        ' slot takes column DF001920.
        Dim CampiQuadroMD(813) As String
        Dim Fq(920) As String
        Dim appoggio(1) As String
        Dim ImpDer() As String
        ' ImpDer is filled in blocks of 16 at 1, 101, 201, 301 and 401, so most of its 714 slots
        ' stay empty.
        ReDim ImpDer(713)
        Dim CampiFirmaStampa() As String
        ' Slots 1 to 66 take the signature groups DB601 to DB609, and slot 67 takes DB610001.
        ReDim CampiFirmaStampa(67)
        Dim rb1() As String
        ' Slot 0 of each rb array is never filled. Slots 1 to 12 are the twelve boxes made from
        ' one 12-character Fq code.
        ReDim rb1(12)
        Dim rb2() As String
        ReDim rb2(12)
        Dim rb5() As String
        ReDim rb5(12)
        Dim rb6() As String
        ReDim rb6(12)
        Dim rb11() As String
        ReDim rb11(12)
        Dim CampiQuadroCR() As String
        ReDim CampiQuadroCR(416)
        Dim CampiQuadroAU() As String
        ReDim CampiQuadroAU(138)
        Dim RcfSpezzato() As String
        ' Slots 1 to 16 take one character each of a 16-character tax code.
        ReDim RcfSpezzato(16)
        Dim CampiCodiciFiscaliSpezzati() As String
        ReDim CampiCodiciFiscaliSpezzati(16)

        ' These start as "" so that pages get empty text, not Nothing, when the company row is
        ' missing.
        Dim CodiceFiscaleDichiarante As String = ""
        Dim CodiceCaricaDichiarante As String = ""
        Dim CognomeDichiarante As String = ""
        Dim NomeDichiarante As String = ""
        Dim RecordCodiceFiscaleDelIntermediario As String = ""
        Dim ComuneIntermediario As String = ""
        Dim ProvinciaIntermediario As String = ""
        Dim CapIntermediario As String = ""
        Dim IndirizzoIntermediatio As String = ""
        Dim CodiceATTIVITA As String = ""
        Dim CodiceSede As String = ""
        Dim DataFirma As String = ""


        ' The recordsets are created up front so that the handler at L1 can test each one for
        ' Nothing and for its open state.
        Dim rsAZ As New ADODB.Recordset
        Dim rsGenerali As New ADODB.Recordset
        Dim rs As New ADODB.Recordset
        Dim rsFirma As New ADODB.Recordset
        ' MD records whether the current D row has at least one H row. When it has none, pages 8
        ' and 9 are drawn instead.
        Dim MD As Boolean = False

        ' Clears the list on FrmL and resets the shared PDF and path fields before a new run. Path
        ' and Idc are kept in fields, not locals.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing
        PathModelli = Path
        IDs = Idc


        ' Must run before any query, because every Open below uses Base as its connection.
        Call ApriDataBase(iStringaConnessioneDB)


        ' The return value becomes the result of the model check. Only the non-test branch acts on
        ' it, at 127.
        IniziaStampa = ControllaEsistenzaModelli(Path)

        'Il Solution CU2018.sln indica l'azienda fictitia usata per le prove
        If IO.File.Exists(Application.StartupPath & "\CU2018.sln") Then
            ' Test branch. Each company and declarant value gets a fixed-length run of "X", with
            ' no database reads at all.
            Prova = True
            'Azienda Prova
            CFAZINTERO = "XXXXXXXXXXXXXXXX"
            ' CFAZ holds one character per slot, from 1 to 16.
            For k1 As Integer = 1 To 16
                CFAZ(k1) = "X"
            Next
            DENOMINAZIONEAZ = "XXXXXXXXXXXXXXX"
            NOMEAZ = "XXXXXXXXXXXXXXX"
            TELAZ = "XXXXXXXXXXXXXXX"
            EMAILAZ = "XXXXXXXXXXXXXXX"
            For k1 As Integer = 1 To 16
                RcfSpezzato(k1) = "X"
            Next
            CodiceFiscaleDichiarante = "XXXXXXXXXXXXXXXX"
            CodiceCaricaDichiarante = "XXXXXX"
            CognomeDichiarante = "XXXXXXXXXXXXXXX"
            NomeDichiarante = "XXXXXXXXXXXXXXX"
            CFINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
            ComuneIntermediario = "XXXXXXXXXXXXXXXX"
            ProvinciaIntermediario = "XX"
            CapIntermediario = "XXXXX"
            IndirizzoIntermediatio = "XXXXXXXXXXXXXXXX"
            CodiceATTIVITA = "XXX"
            CodiceSede = "XXX"

            ' Each array is cleared from 0 through its Length before use. All test pages then get
            ' "0" as progressive and "XX" as module.
            Call SvuotaCampi(TemplateStampa, 0, CShort(TemplateStampa.Length))
            Call SvuotaCampi(CampiDatiGeneraliDocumento, 0, CShort(CampiDatiGeneraliDocumento.Length))
            Call SvuotaCampi(CampiQuadroMD, 0, CShort(CampiQuadroMD.Length))
            Call SvuotaCampi(Fq, 0, CShort(Fq.Length))
            Call SvuotaCampi(appoggio, 0, CShort(appoggio.Length))
            Call SvuotaCampi(CampiFirmaStampa, 0, CShort(CampiFirmaStampa.Length))
            Call SvuotaCampi(ImpDer, 0, CShort(ImpDer.Length))
            Call SvuotaCampi(CampiQuadroAU, 0, CShort(CampiQuadroAU.Length))
            Call SvuotaCampi(rb1, 0, CShort(rb1.Length))
            Call SvuotaCampi(rb2, 0, CShort(rb2.Length))
            Call SvuotaCampi(rb5, 0, CShort(rb5.Length))
            Call SvuotaCampi(rb6, 0, CShort(rb6.Length))
            Call SvuotaCampi(rb11, 0, CShort(rb11.Length))
            Call SvuotaCampi(CampiQuadroCR, 0, CShort(CampiQuadroCR.Length))

            Call CreaFoglio1(TemplateStampa)
            Call CreaFoglio2(CampiDatiGeneraliDocumento, "0", "XX", CFAZINTERO)
            Call CreaFoglio3(CampiQuadroMD, "0", "XX", CFAZINTERO, CampiFirmaStampa)
            Call CreaFoglio4(Fq, "0", "XX", CFAZINTERO, rb1, rb2, rb5, rb6, rb11)

            ' Builds a 1024-character run of "X" to fill the annotation page.
            Dim _x As String = ""
            For Idx As Integer = 1 To 1024
                _x &= "X"
            Next
            Call CreaFoglio5(_x, "0", "XX", CFAZINTERO) 'Annotazioni
            Call CreaFoglio6(CampiQuadroAU, "0", "XX", CFAZINTERO)
            Call CreaFoglio7(ImpDer, "0", "XX", CFAZINTERO)
            ' The test branch draws all nine pages once. Page 9 gets the company tax code CFAZ,
            ' while the data branch passes the recipient's CFSPEZZATO.
            Call CreaFoglio8(TemplateStampa)
            Call CreaFoglio9(CFAZ)
        Else
            ' Only here does a failed model check stop the run. Fine still closes Base and
            ' restores the cursor.
            If IniziaStampa = False Then
                GoTo Fine
            End If

            ' Doubling single quotes keeps the company code inside its quoted SQL literal, so
            ' "D'A" becomes "D''A". Val keeps only the leading number of Idc: "12abc" gives "12",
            ' and text with no digits gives "0".
            Dim CodiceAziendaSql As String = Replace(CodiceAzienda, "'", "''")
            Dim IdcSql As String = CStr(Val(Idc))

            For i As Integer = 0 To 16
                CampiCodiciFiscaliSpezzati(i) = ""
            Next i

            ' A Progressivo of 0 adds no filter, and the field keeps whatever value it already
            ' holds. Any other value limits the D query to that single progressive.
            If Progressivo <> 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            End If

            Cursor.Current = Cursors.WaitCursor



            '*************************
            frmProg = New frmProgresso
            frmProg.Show()

            rsAZ = New ADODB.Recordset
            ' Reads the company row. If it is missing, CFAZ, DENOMINAZIONEAZ and the other shared
            ' fields keep their earlier values.
            Call rsAZ.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsAZ.EOF Then
                ' CFAZINTERO keeps the whole code, and CFAZ gets one character per slot. An
                ' 11-character code fills CFAZ(1) to CFAZ(11) and leaves 12 to 16 as they were.
                CFAZINTERO = rsAZ.Fields("CF").Value
                Dim lung As Integer
                Dim LungRS As Integer
                If Len(rsAZ.Fields("CF").Value) > 0 Then
                    lung = Len(rsAZ.Fields("CF").Value)
                    For k1 As Integer = 1 To lung
                        CFAZ(k1) = Mid$(rsAZ.Fields("CF").Value, k1, 1)
                    Next
                End If
                ' For a natural person the surname and first name are used. Otherwise the RS
                ' company name is used with an empty first name.
                If rsAZ.Fields("PERSONA").Value = True Then
                    DENOMINAZIONEAZ = rsAZ.Fields("COGNOME").Value
                    NOMEAZ = rsAZ.Fields("NOME").Value
                Else
                    DENOMINAZIONEAZ = rsAZ.Fields("RS").Value
                    NOMEAZ = ""
                End If
                TELAZ = rsAZ.Fields("TEL_FAX").Value
                EMAILAZ = rsAZ.Fields("EMAIL").Value
                ' The RCFRS code is split into RcfSpezzato the same way as CF.
                If Len(rsAZ.Fields("RCFRS").Value) > 0 Then
                    LungRS = Len(rsAZ.Fields("RCFRS").Value)
                    For k1 As Integer = 1 To LungRS
                        RcfSpezzato(k1) = Mid$(rsAZ.Fields("RCFRS").Value, k1, 1)
                    Next
                End If

                CodiceFiscaleDichiarante = rsAZ.Fields("RCF").Value
                CodiceCaricaDichiarante = rsAZ.Fields("RCODICECARICA").Value
                CognomeDichiarante = rsAZ.Fields("RCOGNOME").Value
                NomeDichiarante = rsAZ.Fields("RNOME").Value
                CFINTERMEDIARIO = rsAZ.Fields("INTCF").Value
                ComuneIntermediario = rsAZ.Fields("COMUNE").Value
                ProvinciaIntermediario = rsAZ.Fields("PR").Value
                CapIntermediario = rsAZ.Fields("CAP").Value
                IndirizzoIntermediatio = rsAZ.Fields("INDIRIZZO").Value
                CodiceATTIVITA = rsAZ.Fields("CODICEATTIVITA").Value
                CodiceSede = rsAZ.Fields("CODICESEDE").Value


            End If
            ' Each recordset is closed and set to Nothing before the variable is reused, so L1
            ' only ever sees a closed or a current one.
            rsAZ.Close()
            rsAZ = Nothing

            rsAZ = New ADODB.Recordset
            ' The frontispiece row gives the signature date and FIRMA. A DBNull in FIRMAST gives
            ' "".
            Call rsAZ.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rsAZ.EOF Then
                DataFirma = rsAZ.Fields("DATAFIRMA").Value
                If Not IsDBNull(rsAZ.Fields("FIRMAST").Value) Then FIRMA = rsAZ.Fields("FIRMAST").Value Else FIRMA = ""
            End If

            rsAZ.Close()
            rsAZ = Nothing

            ' CFSPEZZATO is also cleared inside the loop for every D row before it is split.
            For i As Integer = 1 To 16
                CFSPEZZATO(i) = ""
            Next

            Cursor.Current = Cursors.WaitCursor


            rs = New ADODB.Recordset()

            Dim ApTutti As String = ""
            ' A non-empty CampoOrdinamentoDaStampare keeps only rows whose CampoDOrdinamento
            ' column equals it. For example, "COGNOME" and "A" add AND COGNOME='A'. The value has
            ' its quotes doubled, but the column name goes in as given. A non-empty
            ' CampoDOrdinamento also sets the ORDER BY.
            If CampoOrdinamentoDaStampare <> "" Then
                ApTutti = " AND " & CampoDOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
            End If

            Call rs.Open("SELECT * FROM D WHERE ID=" & IdcSql & "  AND CodiceAz='" & CodiceAziendaSql & "'" & FiltroSingoloprogessivo & ApTutti & If(CampoDOrdinamento <> "", " ORDER BY " & CampoDOrdinamento, ""), Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            'Carica campi fissi nel Foglio1
            '*******************************
            While Not rs.EOF
                ' Each D row is one recipient. Slots 0 to 37 are cleared here and slots 38 to 40
                ' are set below, so no value carries over from the previous row. Slot 0 gets a
                ' fixed literal.
                Call SvuotaCampi(TemplateStampa, 0, 37)
                TemplateStampa(0) = "2017"
                TemplateStampa(1) = CFAZINTERO
                TemplateStampa(2) = DENOMINAZIONEAZ
                TemplateStampa(3) = NOMEAZ
                TemplateStampa(4) = ComuneIntermediario
                TemplateStampa(5) = ProvinciaIntermediario
                TemplateStampa(6) = CapIntermediario
                TemplateStampa(7) = IndirizzoIntermediatio
                TemplateStampa(8) = TELAZ
                TemplateStampa(9) = EMAILAZ
                TemplateStampa(10) = CodiceATTIVITA
                TemplateStampa(11) = CodiceSede
                TemplateStampa(12) = rs.Fields("CF").Value
                ' Clearing comes before splitting so that a shorter code does not keep characters.
                ' After a 16-character code, an 11-character one leaves slots 12 to 16 empty.
                For k1 As Integer = 1 To 16
                    CFSPEZZATO(k1) = ""
                Next
                If Len(rs.Fields("CF").Value) > 0 Then
                    Dim lung As Integer = Len(rs.Fields("CF").Value)
                    For k1 As Integer = 1 To lung
                        CFSPEZZATO(k1) = Mid$(rs.Fields("CF").Value, k1, 1)
                    Next
                End If

                TemplateStampa(13) = rs.Fields("COGNOME").Value
                TemplateStampa(14) = rs.Fields("NOME").Value
                TemplateStampa(15) = rs.Fields("SESSO").Value
                TemplateStampa(16) = ""
                TemplateStampa(17) = ""
                TemplateStampa(18) = ""

                ' The birth date is split only when it parses as a date. Day 5 and month 3 become
                ' "05" and "03", with the year in full. Otherwise slots 16 to 18 stay "".
                If Len(rs.Fields("DATANASCITA").Value) > 0 Then
                    If IsDate(rs.Fields("DATANASCITA").Value) Then
                        TemplateStampa(16) = Format$(CDate(rs.Fields("DATANASCITA").Value).Day, "00")
                        TemplateStampa(17) = Format$(CDate(rs.Fields("DATANASCITA").Value).Month, "00")
                        TemplateStampa(18) = CDate(rs.Fields("DATANASCITA").Value).Year
                    End If
                End If


                TemplateStampa(19) = rs.Fields("COMUNENASCITA").Value
                TemplateStampa(20) = rs.Fields("PRNASCITA").Value
                TemplateStampa(21) = rs.Fields("CATECORIEPARTICOLARI").Value
                TemplateStampa(22) = rs.Fields("EVENTIECCEZ").Value
                TemplateStampa(23) = rs.Fields("CASIDIESCLUSIONE").Value

                TemplateStampa(24) = rs.Fields("COMUNE2017").Value
                TemplateStampa(25) = rs.Fields("PR2017").Value
                TemplateStampa(26) = rs.Fields("CODICECOMUNE2017").Value
                ' Only the two merge columns are tested for DBNull. When they are null, slots 27
                ' and 31 keep the "" left by the clearing at 224.
                If Not IsDBNull(rs.Fields("FUSIONECOMUNI2017").Value) Then TemplateStampa(27) = rs.Fields("FUSIONECOMUNI2017").Value
                TemplateStampa(28) = rs.Fields("COMUNE2018").Value
                TemplateStampa(29) = rs.Fields("PR2018").Value
                TemplateStampa(30) = rs.Fields("CODICECOMUNE2018").Value
                If Not IsDBNull(rs.Fields("FUSIONECOMUNI2018").Value) Then TemplateStampa(31) = rs.Fields("FUSIONECOMUNI2018").Value
                TemplateStampa(32) = rs.Fields("RCF").Value
                TemplateStampa(33) = rs.Fields("ECF").Value
                TemplateStampa(34) = rs.Fields("ELOCALITA").Value
                TemplateStampa(35) = rs.Fields("EINDIRIZZO").Value
                TemplateStampa(36) = rs.Fields("ENORESSHUMAKER").Value
                TemplateStampa(37) = rs.Fields("ECODICESTATO").Value

                TemplateStampa(38) = ""
                TemplateStampa(39) = ""
                TemplateStampa(40) = ""
                ' The signature date comes from the frontispiece row and is split like the birth
                ' date. It is the same for every D row.
                If Len(DataFirma) > 0 Then
                    If IsDate(DataFirma) Then
                        TemplateStampa(38) = Format$(CDate(DataFirma).Day, "00")
                        TemplateStampa(39) = Format$(CDate(DataFirma).Month, "00")
                        TemplateStampa(40) = CDate(DataFirma).Year
                    End If
                End If

                ' Page 1 is drawn once for each D row, before any of its modules.
                Call CreaFoglio1(TemplateStampa)


                rsGenerali = New ADODB.Recordset()
                ' G1 rows for this recipient's progressive, ordered by MODULO. Each one produces
                ' pages 2 to 5. The progressive is inserted without quotes.
                Call rsGenerali.Open("SELECT * FROM G1 WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                While Not rsGenerali.EOF


                    '****************
                    'CAMPI COMPILAZIONE 
                    Call SvuotaCampi(CampiDatiGeneraliDocumento, 0, 444)
                    ' Only some parts of the arrays are cleared for each module. Fq 801 to 920 is
                    ' cleared because G3 may have no row to refill it.
                    Call SvuotaCampi(CampiFirmaStampa, 0, 77)

                    Call SvuotaCampi(Fq, 0, 76)
                    Call SvuotaCampi(Fq, 801, 920)

                    'Sezione Dichiarante
                    '**********************************
                    Call SvuotaCampi(rb1, 0, 12)
                    Call SvuotaCampi(rb2, 0, 12)
                    Call SvuotaCampi(rb5, 0, 12)
                    Call SvuotaCampi(rb6, 0, CShort(rb6.Length))
                    Call SvuotaCampi(rb11, 0, CShort(rb11.Length))
                    Call SvuotaCampi(appoggio, 0, 1)

                    Dim Annotazioni

                    '*****************************************
                    'CARICAMENTO DATI DA STAMPARE
                    '*****************************************

                    'FO1
                    '**********************************
                    For kk As Integer = 1 To 11
                        ' Column names are "DB001" plus a three-digit index, so kk = 7 reads
                        ' DB001007. The gaps between the loops stay cleared.
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 21 To 36
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next
                    CampiDatiGeneraliDocumento(51) = rsGenerali.Fields("DB001051").Value
                    CampiDatiGeneraliDocumento(52) = rsGenerali.Fields("DB001052").Value
                    CampiDatiGeneraliDocumento(53) = rsGenerali.Fields("DB001053").Value
                    CampiDatiGeneraliDocumento(54) = rsGenerali.Fields("DB001054").Value
                    CampiDatiGeneraliDocumento(55) = rsGenerali.Fields("DB001055").Value
                    CampiDatiGeneraliDocumento(64) = rsGenerali.Fields("DB001064").Value
                    CampiDatiGeneraliDocumento(74) = rsGenerali.Fields("DB001074").Value
                    CampiDatiGeneraliDocumento(84) = rsGenerali.Fields("DB001084").Value
                    CampiDatiGeneraliDocumento(94) = rsGenerali.Fields("DB001094").Value


                    For kk As Integer = 121 To 127
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 131 To 133
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next

                    CampiDatiGeneraliDocumento(264) = rsGenerali.Fields("DB001264").Value
                    CampiDatiGeneraliDocumento(274) = rsGenerali.Fields("DB001274").Value
                    CampiDatiGeneraliDocumento(284) = rsGenerali.Fields("DB001284").Value
                    CampiDatiGeneraliDocumento(294) = rsGenerali.Fields("DB001294").Value
                    CampiDatiGeneraliDocumento(321) = rsGenerali.Fields("DB001321").Value
                    CampiDatiGeneraliDocumento(322) = rsGenerali.Fields("DB001322").Value
                    CampiDatiGeneraliDocumento(324) = rsGenerali.Fields("DB001324").Value
                    CampiDatiGeneraliDocumento(326) = rsGenerali.Fields("DB001326").Value
                    CampiDatiGeneraliDocumento(327) = rsGenerali.Fields("DB001327").Value
                    CampiDatiGeneraliDocumento(331) = rsGenerali.Fields("DB001331").Value
                    CampiDatiGeneraliDocumento(332) = rsGenerali.Fields("DB001332").Value
                    CampiDatiGeneraliDocumento(333) = rsGenerali.Fields("DB001333").Value


                    For kk As Integer = 341 To 352
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 361 To 378
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 391 To 393
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 411 To 423
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 431 To 437
                        CampiDatiGeneraliDocumento(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next


                    CampiDatiGeneraliDocumento(440) = rsGenerali.Fields("DB001440").Value
                    CampiDatiGeneraliDocumento(441) = rsGenerali.Fields("DB001441").Value
                    CampiDatiGeneraliDocumento(442) = rsGenerali.Fields("DB001442").Value
                    CampiDatiGeneraliDocumento(444) = rsGenerali.Fields("DB001444").Value
                    ' Page 2 is drawn per module and gets the progressive, the module and the
                    ' recipient's code.
                    Call CreaFoglio2(CampiDatiGeneraliDocumento, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value)


                    '**********************
                    'FQ
                    Call SvuotaCampi(CampiQuadroMD, 451, 813)


                    For kk As Integer = 455 To 478
                        CampiQuadroMD(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 481 To 483
                        CampiQuadroMD(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next


                    For kk As Integer = 496 To 501
                        CampiQuadroMD(kk) = rsGenerali.Fields("DB001" & Format(kk, "000").ToString).Value
                    Next

                    '**********************
                    'CampiQuadroMD  
                    '**********************
                    rsFirma = New ADODB.Recordset()
                    ' G2 row for the same module. If there is none, pages 3 and 4 are skipped for
                    ' this module, but page 5 is still drawn.
                    Call rsFirma.Open("SELECT * FROM G2 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " AND MODULO=" & rsGenerali.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)


                    If Not rsFirma.EOF Then

                        For kk As Integer = 511 To 514
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next

                        For kk As Integer = 531 To 546
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next


                        For kk As Integer = 561 To 564
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next

                        For kk As Integer = 571 To 579
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next

                        For kk As Integer = 581 To 589
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next
                        For kk As Integer = 591 To 592
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next

                        ' Boolean flags are copied only when True. Otherwise the slot keeps its
                        ' cleared value.
                        If rsFirma.Fields("DB601001").Value = True Then CampiFirmaStampa(1) = rsFirma.Fields("DB601001").Value
                        CampiFirmaStampa(2) = rsFirma.Fields("DB601004").Value
                        CampiFirmaStampa(3) = rsFirma.Fields("DB601005").Value


                        ' A single-letter code ticks exactly one box with "X". Any other value
                        ' ticks none. The 602 group has boxes only for F and D, so it uses slots 4
                        ' to 10.
                        Select Case rsFirma.Fields("DB602001").Value
                            Case "F"
                                CampiFirmaStampa(4) = "X"
                            Case "D"
                                CampiFirmaStampa(5) = "X"

                        End Select
                        CampiFirmaStampa(6) = rsFirma.Fields("DB602004").Value
                        CampiFirmaStampa(7) = rsFirma.Fields("DB602005").Value
                        CampiFirmaStampa(8) = rsFirma.Fields("DB602006").Value

                        ' Text in B07 takes precedence. If B07 is empty, A07 is used only when its
                        ' value is above zero, so an A07 of 0 leaves slot 9 empty.
                        If Len(rsFirma.Fields("DB602B07").Value) > 0 Then
                            CampiFirmaStampa(9) = rsFirma.Fields("DB602B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB602A07").Value) > 0 Then
                                CampiFirmaStampa(9) = rsFirma.Fields("DB602A07").Value
                            End If
                        End If

                        If rsFirma.Fields("DB602008").Value = True Then CampiFirmaStampa(10) = rsFirma.Fields("DB602008").Value

                        ' Groups 603 to 609 each use 8 slots: three boxes for F, A and D, three
                        ' values, one amount and one flag. So 603 fills 11 to 18, 604 fills 19 to
                        ' 26, and 609 fills 59 to 66.
                        Select Case rsFirma.Fields("DB603001").Value
                            Case "F"
                                CampiFirmaStampa(11) = "X"
                            Case "A"
                                CampiFirmaStampa(12) = "X"
                            Case "D"
                                CampiFirmaStampa(13) = "X"
                        End Select
                        CampiFirmaStampa(14) = rsFirma.Fields("DB603004").Value
                        CampiFirmaStampa(15) = rsFirma.Fields("DB603005").Value
                        CampiFirmaStampa(16) = rsFirma.Fields("DB603006").Value
                        If Len(rsFirma.Fields("DB603B07").Value) > 0 Then
                            CampiFirmaStampa(17) = rsFirma.Fields("DB603B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB603A07").Value) > 0 Then
                                CampiFirmaStampa(17) = rsFirma.Fields("DB603A07").Value
                            End If
                        End If

                        If rsFirma.Fields("DB603008").Value = True Then CampiFirmaStampa(18) = rsFirma.Fields("DB603008").Value

                        Select Case rsFirma.Fields("DB604001").Value
                            Case "F"
                                CampiFirmaStampa(19) = "X"
                            Case "A"
                                CampiFirmaStampa(20) = "X"
                            Case "D"
                                CampiFirmaStampa(21) = "X"
                        End Select
                        CampiFirmaStampa(22) = rsFirma.Fields("DB604004").Value
                        CampiFirmaStampa(23) = rsFirma.Fields("DB604005").Value
                        CampiFirmaStampa(24) = rsFirma.Fields("DB604006").Value
                        If Len(rsFirma.Fields("DB604B07").Value) > 0 Then
                            CampiFirmaStampa(25) = rsFirma.Fields("DB604B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB604A07").Value) > 0 Then
                                CampiFirmaStampa(25) = rsFirma.Fields("DB604A07").Value
                            End If
                        End If

                        If rsFirma.Fields("DB604008").Value = True Then CampiFirmaStampa(26) = rsFirma.Fields("DB604008").Value


                        Select Case rsFirma.Fields("DB605001").Value
                            Case "F"
                                CampiFirmaStampa(27) = "X"
                            Case "A"
                                CampiFirmaStampa(28) = "X"
                            Case "D"
                                CampiFirmaStampa(29) = "X"

                        End Select
                        CampiFirmaStampa(30) = rsFirma.Fields("DB605004").Value
                        CampiFirmaStampa(31) = rsFirma.Fields("DB605005").Value
                        CampiFirmaStampa(32) = rsFirma.Fields("DB605006").Value
                        If Len(rsFirma.Fields("DB605B07").Value) > 0 Then
                            CampiFirmaStampa(33) = rsFirma.Fields("DB605B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB605A07").Value) > 0 Then
                                CampiFirmaStampa(33) = rsFirma.Fields("DB605A07").Value
                            End If
                        End If
                        If rsFirma.Fields("DB605008").Value = True Then CampiFirmaStampa(34) = rsFirma.Fields("DB605008").Value

                        Select Case rsFirma.Fields("DB606001").Value
                            Case "F"
                                CampiFirmaStampa(35) = "X"
                            Case "A"
                                CampiFirmaStampa(36) = "X"
                            Case "D"
                                CampiFirmaStampa(37) = "X"
                        End Select
                        CampiFirmaStampa(38) = rsFirma.Fields("DB606004").Value
                        CampiFirmaStampa(39) = rsFirma.Fields("DB606005").Value
                        CampiFirmaStampa(40) = rsFirma.Fields("DB606006").Value
                        If Len(rsFirma.Fields("DB606B07").Value) > 0 Then
                            CampiFirmaStampa(41) = rsFirma.Fields("DB606B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB606A07").Value) > 0 Then
                                CampiFirmaStampa(41) = rsFirma.Fields("DB606A07").Value
                            End If
                        End If
                        If rsFirma.Fields("DB606008").Value = True Then CampiFirmaStampa(42) = rsFirma.Fields("DB606008").Value


                        Select Case rsFirma.Fields("DB607001").Value
                            Case "F"
                                CampiFirmaStampa(43) = "X"
                            Case "A"
                                CampiFirmaStampa(44) = "X"
                            Case "D"
                                CampiFirmaStampa(45) = "X"
                        End Select
                        CampiFirmaStampa(46) = rsFirma.Fields("DB607004").Value
                        CampiFirmaStampa(47) = rsFirma.Fields("DB607005").Value
                        CampiFirmaStampa(48) = rsFirma.Fields("DB607006").Value
                        If Len(rsFirma.Fields("DB607B07").Value) > 0 Then
                            CampiFirmaStampa(49) = rsFirma.Fields("DB607B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB607A07").Value) > 0 Then
                                CampiFirmaStampa(49) = rsFirma.Fields("DB607A07").Value
                            End If
                        End If
                        If rsFirma.Fields("DB607008").Value = True Then CampiFirmaStampa(50) = rsFirma.Fields("DB607008").Value

                        Select Case rsFirma.Fields("DB608001").Value
                            Case "F"
                                CampiFirmaStampa(51) = "X"
                            Case "A"
                                CampiFirmaStampa(52) = "X"
                            Case "D"
                                CampiFirmaStampa(53) = "X"
                        End Select
                        CampiFirmaStampa(54) = rsFirma.Fields("DB608004").Value
                        CampiFirmaStampa(55) = rsFirma.Fields("DB608005").Value
                        CampiFirmaStampa(56) = rsFirma.Fields("DB608006").Value
                        If Len(rsFirma.Fields("DB608B07").Value) > 0 Then
                            CampiFirmaStampa(57) = rsFirma.Fields("DB608B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB608A07").Value) > 0 Then
                                CampiFirmaStampa(57) = rsFirma.Fields("DB608A07").Value
                            End If
                        End If
                        If rsFirma.Fields("DB608008").Value = True Then CampiFirmaStampa(58) = rsFirma.Fields("DB608008").Value

                        Select Case rsFirma.Fields("DB609001").Value
                            Case "F"
                                CampiFirmaStampa(59) = "X"
                            Case "A"
                                CampiFirmaStampa(60) = "X"
                            Case "D"
                                CampiFirmaStampa(61) = "X"
                        End Select
                        CampiFirmaStampa(62) = rsFirma.Fields("DB609004").Value
                        CampiFirmaStampa(63) = rsFirma.Fields("DB609005").Value
                        CampiFirmaStampa(64) = rsFirma.Fields("DB609006").Value
                        If Len(rsFirma.Fields("DB609B07").Value) > 0 Then
                            CampiFirmaStampa(65) = rsFirma.Fields("DB609B07").Value
                        Else
                            If CDec(rsFirma.Fields("DB609A07").Value) > 0 Then
                                CampiFirmaStampa(65) = rsFirma.Fields("DB609A07").Value
                            End If
                        End If
                        If rsFirma.Fields("DB609008").Value = True Then CampiFirmaStampa(66) = rsFirma.Fields("DB609008").Value

                        ' The last signature slot, 67, comes from DB610001.
                        CampiFirmaStampa(67) = rsFirma.Fields("DB610001").Value

                        ' These are the final G2 fields for page 3, which is drawn right after.
                        For kk As Integer = 701 To 706
                            CampiQuadroMD(kk) = rsFirma.Fields("DB001" & Format(kk, "000").ToString).Value
                        Next


                        Call CreaFoglio3(CampiQuadroMD, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value, CampiFirmaStampa)

                        ' Field 13 joins columns A13 and B13 into one slot, so "AB" and "12" give
                        ' "AB12". The other slots read DC001 plus the three-digit index.
                        For ki As Integer = 1 To 51
                            If ki = 13 Then
                                Fq(ki) = rsFirma.Fields("DC001A13").Value & rsFirma.Fields("DC001B13").Value
                            Else
                                Fq(ki) = rsFirma.Fields("DC001" & Format(ki, "000").ToString).Value
                            End If
                        Next

                        ' Slots 61 to 70 are not filled from G2.
                        For ki As Integer = 52 To 60
                            Fq(ki) = rsFirma.Fields("DC001" & Format(ki, "000").ToString).Value
                        Next

                        For ki As Integer = 71 To 76
                            Fq(ki) = rsFirma.Fields("DC001" & Format(ki, "000").ToString).Value
                        Next


                        '***************************************
                        '***************************************
                        '************************'***************
                        rsAZ = New ADODB.Recordset()
                        ' G3 is read here only for the DF fields of page 4. It is opened again at
                        ' 722 for the annotations.
                        Call rsAZ.Open("SELECT * FROM G3 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " AND MODULO=" & rsGenerali.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                        If Not rsAZ.EOF Then


                            'DF (801-813), DF (920),      
                            For kk As Integer = 801 To 813
                                ' Slots 801 to 813 and slot 920 map one to one to the DF001
                                ' columns.
                                Fq(kk) = rsAZ.Fields("DF001" & Format(kk, "000").ToString).Value
                            Next
                            Fq(920) = rsAZ.Fields("DF001920").Value

                        End If
                        rsAZ.Close()
                        rsAZ = Nothing

                        ' Trim first so leading blanks don't shift positions. Each of the first 12
                        ' characters becomes one box in rb1(1..12). A literal "0" or a missing
                        ' character leaves a box empty and any other character gives "X". For example, "110000000000"
                        ' ticks boxes 1 and 2. The same rule is repeated below for Fq(36), Fq(38),
                        ' Fq(42) and Fq(48).
                        Fq(8) = Trim(Fq(8))
                        For ik As Integer = 1 To 12
                            rb1(ik) = Mid$(Fq(8), ik, 1)
                            If rb1(ik) = "0" Or rb1(ik) = "" Then
                                rb1(ik) = ""
                            Else
                                rb1(ik) = "X"
                            End If
                        Next

                        Fq(36) = Trim(Fq(36))
                        For ik As Integer = 1 To 12
                            rb2(ik) = Mid$(Fq(36), ik, 1)
                            If rb2(ik) = "0" Or rb2(ik) = "" Then
                                rb2(ik) = ""
                            Else
                                rb2(ik) = "X"
                            End If
                        Next

                        Fq(38) = Trim(Fq(38))
                        For ik As Integer = 1 To 12
                            rb5(ik) = Mid$(Fq(38), ik, 1)
                            If rb5(ik) = "0" Or rb5(ik) = "" Then
                                rb5(ik) = ""
                            Else
                                rb5(ik) = "X"
                            End If
                        Next

                        Fq(42) = Trim(Fq(42))
                        For ik As Integer = 1 To 12
                            rb6(ik) = Mid$(Fq(42), ik, 1)
                            If rb6(ik) = "0" Or rb6(ik) = "" Then
                                rb6(ik) = ""
                            Else
                                rb6(ik) = "X"
                            End If
                        Next

                        Fq(48) = Trim(Fq(48))
                        For ik As Integer = 1 To 12
                            rb11(ik) = Mid$(Fq(48), ik, 1)
                            If rb11(ik) = "0" Or rb11(ik) = "" Then
                                rb11(ik) = ""
                            Else
                                rb11(ik) = "X"
                            End If
                        Next

                        ' Page 4 gets Fq together with the five 12-box arrays built from Fq 8, 36,
                        ' 38, 42 and 48.
                        Call CreaFoglio4(Fq, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value, rb1, rb2, rb5, rb6, rb11)

                    End If
                    ' Closed whether or not a G2 row was found.
                    rsFirma.Close()
                    rsFirma = Nothing

                    'ANNOTAZIONI
                    rsFirma = New ADODB.Recordset()
                    ' Read for every module, even one without a G2 row. Annotazioni stays "" when
                    ' there is no row or the value is DBNull.
                    Call rsFirma.Open("SELECT * FROM G3 WHERE ID=" & IdcSql & " And CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " AND MODULO=" & rsGenerali.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    Annotazioni = ""
                    If Not rsFirma.EOF Then

                        If Not IsDBNull(rsFirma.Fields("ANNOTAZIONI").Value) Then Annotazioni = rsFirma.Fields("ANNOTAZIONI").Value Else Annotazioni = ""
                    End If
                    rsFirma.Close()
                    rsFirma = Nothing
                    ' Page 5 is drawn once per G1 module.
                    Call CreaFoglio5(Annotazioni, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value)


                    rsGenerali.MoveNext()
                End While

                rsGenerali.Close()
                rsGenerali = Nothing

                ' MD is reset for each D row, so the page 8 and 9 decision is made per recipient.
                MD = False
                rsGenerali = New ADODB.Recordset
                ' H rows for the same progressive, ordered by module. Each one produces page 6.
                Call rsGenerali.Open("SELECT * FROM H WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                While Not rsGenerali.EOF
                    MD = True

                    ' Cleared from 1, because the AU loops below never use slot 0.
                    Call SvuotaCampi(CampiQuadroAU, 1, 138)


                    ' i1 is reset to the start of each block and moves with kj, so
                    ' CampiQuadroAU(n) always holds column AU001 plus n. Unread slots such as 22
                    ' to 28 stay cleared.
                    Dim i1 As Integer = 1

                    '******************************************
                    'CARICO CAMPI SU STAMPARE SU DOCUMENTO
                    '******************************************

                    'A70801
                    For kj As Integer = 1 To 21
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 29
                    For kj As Integer = 29 To 30
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 32
                    For kj As Integer = 32 To 39
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 41
                    For kj As Integer = 41 To 42
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 52
                    For kj As Integer = 52 To 62
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 71
                    For kj As Integer = 71 To 73
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 101
                    For kj As Integer = 101 To 108
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    i1 = 131
                    For kj As Integer = 131 To 138
                        CampiQuadroAU(i1) = rsGenerali.Fields("AU001" & Format(kj, "000").ToString).Value
                        i1 = i1 + 1
                    Next

                    ' Page 6 is drawn once for each H row.
                    Call CreaFoglio6(CampiQuadroAU, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value)


                    'A70101

                    rsGenerali.MoveNext()
                End While
                rsGenerali.Close()
                rsGenerali = Nothing


                ' Pages 8 and 9 appear only for a recipient with no H rows. Page 8 reuses
                ' TemplateStampa as filled for this D row, and page 9 gets the recipient's split
                ' code.
                If MD = False Then
                    Call CreaFoglio8(TemplateStampa)
                    Call CreaFoglio9(CFSPEZZATO)
                End If

                rsGenerali = New ADODB.Recordset
                ' L rows for the same progressive. Each one produces page 7.
                Call rsGenerali.Open("SELECT * FROM L WHERE ID=" & IdcSql & " AND CodiceAz='" & CodiceAziendaSql & "' AND PROGRESSIVO=" & rs.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                While Not rsGenerali.EOF
                    ' Cleared from 1 for each L row, so values from the previous module do not
                    ' remain.
                    Call SvuotaCampi(ImpDer, 1, CShort(ImpDer.Length))

                    ' Blocks of 16 columns start at each hundred, so kk = 205 reads LB001205.
                    For kk As Integer = 1 To 16
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 101 To 116
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 201 To 216
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next
                    For kk As Integer = 301 To 316
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 301 To 316
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next

                    For kk As Integer = 401 To 416
                        ImpDer(kk) = rsGenerali.Fields("LB001" & Format(kk, "000").ToString).Value
                    Next

                    ' Page 7 is drawn once for each L row.
                    Call CreaFoglio7(ImpDer, rsGenerali.Fields("PROGRESSIVO").Value, rsGenerali.Fields("MODULO").Value, rs.Fields("CF").Value)
                    rsGenerali.MoveNext()
                End While
                rsGenerali.Close()
                rsGenerali = Nothing

                ' Moves to the next recipient. All inner recordsets have already been closed for
                ' this row.
                rs.MoveNext()
            End While
            rs.Close()
            rs = Nothing

        End If


' Reached after a normal finish, or when the model check fails in the data branch.
Fine:

        Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
        Exit Function

L1:
        ' Any answer other than "N" resumes after the failed statement. "N" closes what is
        ' still open and ends the function here.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - InizioStampa", False) <> "N" Then Resume Next

        ' After a failure, any recordset may be Nothing, never opened, or still open mid-loop. So
        ' each one is closed only when it exists and is not closed.
        If rs IsNot Nothing AndAlso rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
        If rsGenerali IsNot Nothing AndAlso rsGenerali.State <> ADODB.ObjectStateEnum.adStateClosed Then rsGenerali.Close()
        If rsFirma IsNot Nothing AndAlso rsFirma.State <> ADODB.ObjectStateEnum.adStateClosed Then rsFirma.Close()
        If rsAZ IsNot Nothing AndAlso rsAZ.State <> ADODB.ObjectStateEnum.adStateClosed Then rsAZ.Close()
        ' Base is released here too, so the connection does not outlive the failed run.
        If Base IsNot Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then Base.Close()
        Base = Nothing

        ' Restores the cursor. The function returns the value IniziaStampa held when the error
        ' stopped the run.
        Cursor.Current = Cursors.Default
    End Function

End Class
