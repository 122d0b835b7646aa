' Builds the printed pages of one declaration by reading its rows through ADO and filling
' fixed-size string arrays, which it hands to CreaFoglio1 through CreaFoglio13 of the same partial
' class. IniziaStampa opens the connection and asks ControllaEsistenzaModelli about the template
' path. It then either fills every page once with X placeholders, or walks the data: company and
' cover rows once, then each recipient row of table D with its G1 modules, the matching G2 and G3
' rows, and its H and L modules. Slot numbers in each array usually repeat the digits of the
' source column name. NomeCampoTabellaD matches the caller's sort column against the real columns
' of D before it goes into SQL.
Imports System.Windows.Forms

Partial Public Class clsStampaModelloOrdinario
    ''' <summary>
    ''' The result is whatever ControllaEsistenzaModelli returns once the connection is open, so
    ''' False means no page was built. It starts as True, so an error handled before that call can
    ''' still return True. Idc and CodiceAzienda are ByVal and are rewritten below only for use in
    ''' SQL text; the caller's strings do not change. A non-zero Progressivo limits table D to that
    ''' recipient. CampoDOrdinamento names a D column to sort by. When CampoOrdinamentoDaStampare is
    ''' not empty, it keeps only the rows whose sort column equals that text.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, ByVal Idc As String, ByVal iStringaConnessioneDB As String, ByVal CodiceAzienda As String, ByVal Progressivo As Long, ByVal CampoDOrdinamento As String, ByVal CampoOrdinamentoDaStampare As String) As Boolean
        IniziaStampa = True
        On Error GoTo ERR_START

        ' Each ReDim sets the highest slot its page uses, so SPVRECORD(23) has slots 0 to 23 and
        ' SGR3RECORD3(930) reaches slot 930. Many slots in the middle are never assigned below.
        ' Those slots keep whatever SvuotaCampi left in them, or Nothing if the array never went
        ' through SvuotaCampi.
        Dim SPVRECORD() As String
        ReDim SPVRECORD(23)
        Dim SCTRECORD() As String
        ReDim SCTRECORD(9)
        Dim SDRECORD() As String
        ReDim SDRECORD(40)
        Dim SFRECORD() As String
        ReDim SFRECORD(167)
        Dim SGRECORD() As String
        ReDim SGRECORD(427)
        Dim SGREL2RECORD() As String
        ReDim SGREL2RECORD(522)
        Dim SGR3RECORD() As String
        ReDim SGR3RECORD(67)
        Dim SGREL2R6RECORD() As String
        ReDim SGREL2R6RECORD(713)
        Dim SGREL2R12RECORD() As String
        ReDim SGREL2R12RECORD(76)
        Dim SGR3RECORD2() As String
        ReDim SGR3RECORD2(893)
        Dim SGR3RECORD3() As String
        ReDim SGR3RECORD3(930)
        Dim SGR5RECORD() As String
        ReDim SGR5RECORD(48)
        Dim SHRECORD() As String
        ReDim SHRECORD(416)
        Dim SLRECORD() As String
        ReDim SLRECORD(138)

        'VARIABILI DI APPOGGIO PER VALORIZZAZIONE VARIABILI LISTE SPEZZATE
        Dim SBoxFirmataRACFLVO(12) As String
        ' These five box arrays and SBoxFirmataRACFLVO above have upper bound 12, giving slots 0
        ' to 12. The splitting loops further down write only slots 1 to 12, one per character of a
        ' twelve-digit string, so slot 0 is left as SvuotaCampi set it.
        Dim SBoxFirmataNONVALIDARACFLVO(12) As String
        Dim SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(12) As String
        Dim SBoxECF(12) As String
        Dim SBoxFirmataNONVALIDAECF(12) As String

        'CF SPEZZATI
        Dim SRCFAZSPEZZATO() As String
        ' SRCFAZSPEZZATO and SCODICESPEZZATORCF hold one character per slot in slots 1 to 16,
        ' following the 1-based positions that Mid returns. SCODICESPEZZATORCF is only blanked
        ' here and is passed to CreaFoglio2 only when table CT has no row.
        ReDim SRCFAZSPEZZATO(16)
        Dim SCODICESPEZZATORCF(16) As String

        'VARIABILI PER LA BOX FIRMATA DEL COMBO RAPPRESENTANTE FIRMATARIO
        Dim SRCFAZINTERO As String = ""
        ' These start as "" and are only overwritten when AB_AZIENDE returns a row. If there is no
        ' company row, cover slots 9, 10, 12 and 13 receive empty strings, not Nothing.
        Dim SRCODICECARICA As String = ""
        Dim SRCOGNOME As String = ""
        Dim SRNOME As String = ""

        'VARIABILI PER L'INTERMEDIARIO
        Dim SCOMUNEINTERMEDIARIO As String = ""
        ' These intermediary and company address fields are read once from AB_AZIENDE. They are
        ' then copied into slots 4 to 7, 10 and 11 of every recipient's D page, so each recipient
        ' shows the same values.
        Dim SPROVINCIAINTERMEDIARIO As String = ""
        Dim SCAPINTERMEDIARIO As String = ""
        Dim SINDIRIZZOINTERMEDIARIO As String = ""
        Dim SCODICEATTIVITA As String = ""
        Dim SCODICESEDE As String = ""
        Dim SDATAFIRMADICHIARAZIONE As String = ""

        'VARIABILI PER LE RICERCHE QUERY
        Dim AZINTRECORDSET As New ADODB.Recordset
        ' AZINTRECORDSET is reused in turn for the company, cover, CT and D queries. G2RECORDSET
        ' serves G1, H and L. G2REL2RECORDSET serves both G2 reads and G3. Each one is closed and
        ' set to Nothing before it is assigned again, so only one query per variable is open at a
        ' time.
        Dim G2RECORDSET As New ADODB.Recordset
        Dim G2REL2RECORDSET As New ADODB.Recordset



        ' Class-level state is reset before any page is built: the form's list is emptied,
        ' PDFPrincipale is cleared, and the template path and raw id are kept in PathModelli and
        ' IDs. IDs keeps the text exactly as the caller passed it, before it is converted to a
        ' number below.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing
        PathModelli = Path
        IDs = Idc

        Call ApriDataBase(iStringaConnessioneDB)
        ' The return value is decided here. When ControllaEsistenzaModelli answers False, every
        ' query and page is skipped, control falls through to closing Base, and the method returns
        ' False. ApriDataBase runs first because Base is closed on both paths.
        IniziaStampa = ControllaEsistenzaModelli(Path)

        If IniziaStampa = True Then

            ' Val reads only the leading number, so "12abc" becomes "12", " 7" becomes "7" and
            ' "abc" becomes "0". Every query below concatenates Idc without quotes, so after this
            ' line only digits reach that spot in the SQL text.
            Idc = CStr(Val(Idc))
            ' Single quotes are doubled because CodiceAzienda is placed inside '...' in each WHERE
            ' clause. "D'A" becomes "D''A", which the database reads back as D'A instead of ending
            ' the literal early.
            CodiceAzienda = Replace(CodiceAzienda, "'", "''")

            Dim cnt As Integer
            Dim NumeroCampo As Integer
            ' Slots 0 to 16 of SCODICESPEZZATORCF are all set to "". This array is the one
            ' CreaFoglio2 receives in place of CFAZ when CT has no row for this declaration.
            For cnt = 0 To 16
                SCODICESPEZZATORCF(cnt) = ""
            Next

            ' A Progressivo of 5 sets FiltroSingoloprogessivo to " AND PROGRESSIVO=5 ", which is
            ' appended to the table D query so that only that recipient's row and its pages are
            ' printed.
            If Not Progressivo = 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            End If

            ' The wait cursor and the progress form are shown before any database work starts.
            ' frmProg is a class-level member, so other members of the class can reach the same
            ' form instance.
            Cursor.Current = Cursors.WaitCursor
            frmProg = New frmProgresso
            frmProg.Show()

            ' The presence of a file named CU2018.sln in the application's startup folder chooses
            ' this branch. It sets Prova to True and fills the company, representative and
            ' intermediary fields with X strings. It reads no table and builds each page once.
            If IO.File.Exists(Application.StartupPath & "\CU2018.sln") = True Then
                Prova = True
                CFAZINTERO = "XXXXXXXXXXXXXXXX"
                For i As Integer = 1 To 16
                    CFAZ(i) = "X"
                Next
                DENOMINAZIONEAZ = "XXXXXXXXXXXXXXX"
                NOMEAZ = "XXXXXXXXXXXXXXX"
                TELAZ = "XXXXXXXXXXXXXXX"
                EMAILAZ = "XXXXXXXXXXXXXXX"
                For i As Integer = 1 To 16
                    SRCFAZSPEZZATO(i) = "X"
                Next
                SRCFAZINTERO = "XXXXXXXXXXXXXXXX"
                SRCODICECARICA = "XXXXXX"
                SRCOGNOME = "XXXXXXXXXXXXXXX"
                SRNOME = "XXXXXXXXXXXXXXX"
                CFINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
                SCOMUNEINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
                SPROVINCIAINTERMEDIARIO = "XX"
                SCAPINTERMEDIARIO = "XXXXX"
                SINDIRIZZOINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
                SCODICEATTIVITA = "XXX"
                SCODICESEDE = "XXX"

                ' Every array, including the five box arrays, goes through SvuotaCampi from index
                ' 0 over its full Length. Only the X placeholders set above reach the pages,
                ' together with progressive "0", module "XX" and the placeholder code.
                Call SvuotaCampi(SPVRECORD, 0, SPVRECORD.Length)
                Call SvuotaCampi(SCTRECORD, 0, SCTRECORD.Length)
                Call SvuotaCampi(SDRECORD, 0, SDRECORD.Length)
                Call SvuotaCampi(SFRECORD, 0, SFRECORD.Length)
                Call SvuotaCampi(SGRECORD, 0, SGRECORD.Length)
                Call SvuotaCampi(SGREL2RECORD, 0, SGREL2RECORD.Length)
                Call SvuotaCampi(SGR3RECORD, 0, SGR3RECORD.Length)
                Call SvuotaCampi(SGREL2R6RECORD, 0, SGREL2R6RECORD.Length)
                Call SvuotaCampi(SGREL2R12RECORD, 0, SGREL2R12RECORD.Length)
                Call SvuotaCampi(SGR3RECORD2, 0, SGR3RECORD2.Length)
                Call SvuotaCampi(SGR3RECORD3, 0, SGR3RECORD3.Length)
                Call SvuotaCampi(SGR5RECORD, 0, SGR5RECORD.Length)
                Call SvuotaCampi(SHRECORD, 0, SHRECORD.Length)
                Call SvuotaCampi(SLRECORD, 0, SLRECORD.Length)

                Call SvuotaCampi(SBoxFirmataRACFLVO, 0, SBoxFirmataRACFLVO.Length)
                Call SvuotaCampi(SBoxFirmataNONVALIDARACFLVO, 0, SBoxFirmataNONVALIDARACFLVO.Length)
                Call SvuotaCampi(SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO, 0, SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO.Length)
                Call SvuotaCampi(SBoxECF, 0, SBoxECF.Length)
                Call SvuotaCampi(SBoxFirmataNONVALIDAECF, 0, SBoxFirmataNONVALIDAECF.Length)

                ' The thirteen pages are called in the same order the data branch uses for one
                ' recipient with one module. CreaFoglio7 also receives SGR3RECORD and CreaFoglio8
                ' the five box arrays, exactly as in the data branch.
                Call CreaFoglio1(SPVRECORD, CFAZ, SRCFAZSPEZZATO)
                Call CreaFoglio2(SCTRECORD, CFAZ)
                Call CreaFoglio3(SDRECORD)
                Call CreaFoglio4(SFRECORD, "0", "XX", CFAZINTERO)
                Call CreaFoglio5(SGRECORD, "0", "XX", CFAZINTERO)
                Call CreaFoglio6(SGREL2RECORD, "0", "XX", CFAZINTERO)
                Call CreaFoglio7(SGREL2R6RECORD, "0", "XX", CFAZINTERO, SGR3RECORD)
                Call CreaFoglio8(SGREL2R12RECORD, "0", "XX", CFAZINTERO, SBoxFirmataRACFLVO, SBoxFirmataNONVALIDARACFLVO, SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO, SBoxECF, SBoxFirmataNONVALIDAECF)
                Call CreaFoglio9(SGR3RECORD2, "0", "XX", CFAZINTERO)
                Call CreaFoglio10(SGR3RECORD3, "0", "XX", CFAZINTERO)
                Call CreaFoglio11(SGR5RECORD, "0", "XX", CFAZINTERO)
                Call CreaFoglio12(SLRECORD, "0", "XX", CFAZINTERO)
                Call CreaFoglio13(SHRECORD, "0", "XX", CFAZINTERO)
            Else
                AZINTRECORDSET = New ADODB.Recordset
                'AZINTERMEDIARIO
                AZINTRECORDSET.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAzienda & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                ' When no company row exists, CFAZINTERO, CFAZ, DENOMINAZIONEAZ and the other
                ' class-level company fields are not assigned here. They keep whatever values they
                ' held before this call.
                If AZINTRECORDSET.EOF = False Then
                    CFAZINTERO = AZINTRECORDSET.Fields("CF").Value

                    ' The code is split one character per slot from position 1, so a CF of "ABC"
                    ' gives CFAZ(1)="A", CFAZ(2)="B" and CFAZ(3)="C". Slots past the code's length
                    ' are not touched here.
                    If Len(AZINTRECORDSET.Fields("CF").Value) > 0 Then
                        For I As Integer = 1 To Len(AZINTRECORDSET.Fields("CF").Value)
                            CFAZ(I) = Mid(AZINTRECORDSET.Fields("CF").Value, I, 1)
                        Next
                    End If

                    ' When PERSONA is True, surname and name go to DENOMINAZIONEAZ and NOMEAZ.
                    ' Otherwise the RS field fills DENOMINAZIONEAZ and NOMEAZ is set to "", so the
                    ' name box prints empty for that case.
                    If AZINTRECORDSET.Fields("PERSONA").Value = True Then
                        DENOMINAZIONEAZ = AZINTRECORDSET.Fields("COGNOME").Value
                        NOMEAZ = AZINTRECORDSET.Fields("NOME").Value
                    Else
                        DENOMINAZIONEAZ = AZINTRECORDSET.Fields("RS").Value
                        NOMEAZ = ""
                    End If

                    TELAZ = AZINTRECORDSET.Fields("TEL_FAX").Value
                    EMAILAZ = AZINTRECORDSET.Fields("EMAIL").Value

                    ' RCFRS is split into SRCFAZSPEZZATO in the same way as the company CF,
                    ' starting at slot 1. CreaFoglio1 receives this split copy. The whole RCF
                    ' value is stored separately in SRCFAZINTERO for cover slot 9.
                    If Len(AZINTRECORDSET.Fields("RCFRS").Value) > 0 Then
                        For I As Integer = 1 To Len(AZINTRECORDSET.Fields("RCFRS").Value)
                            SRCFAZSPEZZATO(I) = Mid(AZINTRECORDSET.Fields("RCFRS").Value, I, 1)
                        Next
                    End If

                    SRCFAZINTERO = AZINTRECORDSET.Fields("RCF").Value
                    SRCODICECARICA = AZINTRECORDSET.Fields("RCODICECARICA").Value
                    SRCOGNOME = AZINTRECORDSET.Fields("RCOGNOME").Value
                    SRNOME = AZINTRECORDSET.Fields("RNOME").Value

                    ' CFINTERMEDIARIO is a class-level member. Besides landing in cover slot 17,
                    ' its trimmed value decides below whether TIPO_IMPEGNO is copied.
                    CFINTERMEDIARIO = AZINTRECORDSET.Fields("INTCF").Value
                    SCOMUNEINTERMEDIARIO = AZINTRECORDSET.Fields("COMUNE").Value
                    SPROVINCIAINTERMEDIARIO = AZINTRECORDSET.Fields("PR").Value
                    SCAPINTERMEDIARIO = AZINTRECORDSET.Fields("CAP").Value
                    SINDIRIZZOINTERMEDIARIO = AZINTRECORDSET.Fields("INDIRIZZO").Value
                    SCODICEATTIVITA = AZINTRECORDSET.Fields("CODICEATTIVITA").Value
                    SCODICESEDE = AZINTRECORDSET.Fields("CODICESEDE").Value
                End If
                AZINTRECORDSET.Close()
                AZINTRECORDSET = Nothing

                'FRONTESPIZIO
                AZINTRECORDSET = New ADODB.Recordset
                ' The cover row is matched by the numeric Idc and the company code. All cover data
                ' goes into SPVRECORD, except the signing date and the two signature texts, which
                ' are kept in variables for later use.
                AZINTRECORDSET.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                If AZINTRECORDSET.EOF = False Then

                    Call SvuotaCampi(SPVRECORD, 0, SPVRECORD.Length)
                    SPVRECORD(1) = ""
                    SPVRECORD(2) = ""
                    ' TIPOINVIO picks one of two boxes: "1" puts X in slot 2 and "2" puts X in
                    ' slot 1. Any other value, including an empty one, leaves both slots as "".
                    Select Case AZINTRECORDSET.Fields("TIPOINVIO").Value
                        Case "1"
                            SPVRECORD(1) = ""
                            SPVRECORD(2) = "X"
                        Case "2"
                            SPVRECORD(1) = "X"
                            SPVRECORD(2) = ""
                    End Select
                    ' An EVENTIECCEZIONALI value of 0 leaves slot 3 as SvuotaCampi left it. Any
                    ' other value is copied as it is.
                    If AZINTRECORDSET.Fields("EVENTIECCEZIONALI").Value <> 0 Then
                        SPVRECORD(3) = AZINTRECORDSET.Fields("EVENTIECCEZIONALI").Value
                    End If


                    SPVRECORD(4) = CFAZINTERO
                    SPVRECORD(5) = DENOMINAZIONEAZ
                    SPVRECORD(6) = NOMEAZ
                    SPVRECORD(7) = TELAZ
                    SPVRECORD(8) = EMAILAZ
                    SPVRECORD(9) = SRCFAZINTERO
                    SPVRECORD(10) = SRCODICECARICA
                    SPVRECORD(11) = ""
                    SPVRECORD(12) = SRCOGNOME
                    SPVRECORD(13) = SRNOME
                    ' Slot 14 is the sum of the three counts NG, NH and NL after CInt, stored as
                    ' text. For example 3, 1 and 0 give "4".
                    SPVRECORD(14) = CInt(AZINTRECORDSET.Fields("NG").Value) + CInt(AZINTRECORDSET.Fields("NH").Value) + CInt(AZINTRECORDSET.Fields("NL").Value)
                    SPVRECORD(15) = AZINTRECORDSET.Fields("CT").Value
                    'record e progressivo
                    SPVRECORD(16) = ""

                    SPVRECORD(17) = CFINTERMEDIARIO

                    SPVRECORD(18) = ""

                    ' TIPO_IMPEGNO is copied only when the intermediary code is not blank after
                    ' Trim. With no intermediary, slot 18 stays "" even if the column holds a
                    ' value.
                    If Not Trim(CFINTERMEDIARIO) = "" Then
                        SPVRECORD(18) = AZINTRECORDSET.Fields("TIPO_IMPEGNO").Value
                    End If

                    SPVRECORD(19) = ""
                    SPVRECORD(20) = ""
                    SPVRECORD(21) = ""

                    ' A date that IsDate accepts is split into two-digit day, two-digit month and
                    ' the year. 5 March 2018 gives "05", "03" and "2018". Text that is empty or
                    ' not a date leaves slots 19 to 21 as "".
                    If Len(AZINTRECORDSET.Fields("DATAIMPEGNO").Value) > 0 Then
                        If IsDate(AZINTRECORDSET.Fields("DATAIMPEGNO").Value) Then
                            SPVRECORD(19) = Format(CDate(AZINTRECORDSET.Fields("DATAIMPEGNO").Value).Day, "00")
                            SPVRECORD(20) = Format(CDate(AZINTRECORDSET.Fields("DATAIMPEGNO").Value).Month, "00")
                            SPVRECORD(21) = CDate(AZINTRECORDSET.Fields("DATAIMPEGNO").Value).Year
                        End If
                    End If

                    ' The signing date is kept as text. It is split later into slots 38 to 40 of
                    ' every recipient's D page, because each D page repeats it.
                    SDATAFIRMADICHIARAZIONE = AZINTRECORDSET.Fields("DATAFIRMA").Value

                    ' FIRMAINT and FIRMA are class-level and become "" when the column is DBNull.
                    ' They are not passed to any CreaFoglio call in this method.
                    If Not IsDBNull(AZINTRECORDSET.Fields("FIRMASTINT").Value) Then
                        FIRMAINT = AZINTRECORDSET.Fields("FIRMASTINT").Value
                    Else
                        FIRMAINT = ""
                    End If

                    If Not IsDBNull(AZINTRECORDSET.Fields("FIRMAST").Value) Then
                        FIRMA = AZINTRECORDSET.Fields("FIRMAST").Value
                    Else
                        FIRMA = ""
                    End If
                End If
                AZINTRECORDSET.Close()
                AZINTRECORDSET = Nothing

                ' CreaFoglio1 runs whether or not a cover row was found. Without a row, SPVRECORD
                ' never went through SvuotaCampi in this branch, and its slots are still Nothing
                ' from the ReDim.
                Call CreaFoglio1(SPVRECORD, CFAZ, SRCFAZSPEZZATO)

                Cursor.Current = Cursors.WaitCursor

                AZINTRECORDSET = New ADODB.Recordset
                AZINTRECORDSET.Open("SELECT * FROM CT WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                If AZINTRECORDSET.EOF = False Then
                    Call SvuotaCampi(SCTRECORD, 0, SCTRECORD.Length)
                    ' The CT row supplies contact and channel data in slots 1 to 8. Slot 3 gets X
                    ' only when FISCONLINE is True and stays "" otherwise.
                    SCTRECORD(1) = AZINTRECORDSET.Fields("CELLULARE").Value
                    SCTRECORD(2) = AZINTRECORDSET.Fields("EMAIL").Value

                    SCTRECORD(3) = ""
                    If AZINTRECORDSET.Fields("FISCONLINE").Value = True Then
                        SCTRECORD(3) = "X"
                    End If


                    SCTRECORD(4) = AZINTRECORDSET.Fields("CODSEDEENTRATEL").Value
                    SCTRECORD(5) = AZINTRECORDSET.Fields("INTCF").Value
                    SCTRECORD(6) = AZINTRECORDSET.Fields("INTCODSEDEENTRATEL").Value
                    SCTRECORD(7) = AZINTRECORDSET.Fields("INTCELLULARE").Value
                    SCTRECORD(8) = AZINTRECORDSET.Fields("INTEMAIL").Value
                    ' With a CT row, the page receives the company's split code in CFAZ. Without
                    ' one, it receives SCODICESPEZZATORCF, whose slots were all set to "", and
                    ' SCTRECORD as it came from the declaration.
                    Call CreaFoglio2(SCTRECORD, CFAZ)
                Else
                    Call CreaFoglio2(SCTRECORD, SCODICESPEZZATORCF)
                End If

                AZINTRECORDSET.Close()
                AZINTRECORDSET = Nothing

                ' CFSPEZZATO is emptied before the recipient loop and again for each recipient.
                For cnt = 1 To 16
                    CFSPEZZATO(cnt) = ""
                Next

                Cursor.Current = Cursors.WaitCursor


                'D FOGLIO 3
                AZINTRECORDSET = New ADODB.Recordset
                Dim sCriterioStampaPerCampo As String
                Dim sCampoOrdinamento As String = ""
                ' The caller's column name is replaced by the matching real column name of D, or
                ' "" when nothing matches. Only a name that exists in D can reach the WHERE and
                ' ORDER BY text.
                sCampoOrdinamento = NomeCampoTabellaD(CampoDOrdinamento)

                sCriterioStampaPerCampo = ""
                ' With sort column "cognome", NomeCampoTabellaD returns the stored name COGNOME.
                ' The value "D'Angelo" then becomes " AND COGNOME='D''Angelo'", and " ORDER BY
                ' COGNOME" is added to the query.
                If CampoOrdinamentoDaStampare <> "" Then
                    sCriterioStampaPerCampo = " AND " & sCampoOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
                End If
                'non sono presenti campi della dichiarazione se non protocollo e codice fiscale, che sono contenuti nella tabella D

                AZINTRECORDSET.Open("SELECT * FROM D WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'" & FiltroSingoloprogessivo & sCriterioStampaPerCampo & If(sCampoOrdinamento <> "", " ORDER BY " & sCampoOrdinamento, ""), Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                ' Each D row is one recipient. For each one the pages are built in a fixed order:
                ' the D page, then per G1 module the pages from G1, G2 and G3, then the H modules,
                ' then the L modules. Only after that does MoveNext reach the next recipient.
                Do While AZINTRECORDSET.EOF = False


                    Call SvuotaCampi(SDRECORD, 0, SDRECORD.Length)
                    ' Slot 0 is always the literal "2017" and is not read from any table. Slots 1
                    ' to 11 repeat the company and intermediary data read once before the loop.
                    SDRECORD(0) = "2017"
                    SDRECORD(1) = CFAZINTERO
                    SDRECORD(2) = DENOMINAZIONEAZ
                    SDRECORD(3) = NOMEAZ
                    SDRECORD(4) = SCOMUNEINTERMEDIARIO
                    SDRECORD(5) = SPROVINCIAINTERMEDIARIO
                    SDRECORD(6) = SCAPINTERMEDIARIO
                    SDRECORD(7) = SINDIRIZZOINTERMEDIARIO
                    SDRECORD(8) = TELAZ
                    SDRECORD(9) = EMAILAZ
                    SDRECORD(10) = SCODICEATTIVITA
                    SDRECORD(11) = SCODICESEDE
                    'DATI DEL PERCIPIENTE
                    SDRECORD(12) = AZINTRECORDSET.Fields("CF").Value
                    ' Empties CFSPEZZATO, then overwrites it from position 1 up to the length of
                    ' this recipient's code.
                    For cnt = 1 To 16
                        CFSPEZZATO(cnt) = ""
                    Next
                    If Len(AZINTRECORDSET.Fields("CF").Value) > 0 Then
                        For I As Integer = 1 To Len(AZINTRECORDSET.Fields("CF").Value)
                            CFSPEZZATO(I) = Mid(AZINTRECORDSET.Fields("CF").Value, I, 1)
                        Next
                    End If
                    SDRECORD(13) = AZINTRECORDSET.Fields("COGNOME").Value
                    SDRECORD(14) = AZINTRECORDSET.Fields("NOME").Value
                    SDRECORD(15) = AZINTRECORDSET.Fields("SESSO").Value

                    SDRECORD(16) = ""
                    SDRECORD(17) = ""
                    SDRECORD(18) = ""

                    ' The birth date is split the same way as the commitment date. A DATANASCITA
                    ' of 9 July 1980 gives "09", "07" and "1980", and a missing or invalid date
                    ' leaves slots 16 to 18 as "".
                    If Len(AZINTRECORDSET.Fields("DATANASCITA").Value) > 0 Then
                        If IsDate(AZINTRECORDSET.Fields("DATANASCITA").Value) Then
                            SDRECORD(16) = Format(CDate(AZINTRECORDSET.Fields("DATANASCITA").Value).Day, "00")
                            SDRECORD(17) = Format(CDate(AZINTRECORDSET.Fields("DATANASCITA").Value).Month, "00")
                            SDRECORD(18) = CDate(AZINTRECORDSET.Fields("DATANASCITA").Value).Year
                        End If
                    End If

                    SDRECORD(19) = AZINTRECORDSET.Fields("COMUNENASCITA").Value
                    SDRECORD(20) = AZINTRECORDSET.Fields("PRNASCITA").Value
                    SDRECORD(21) = AZINTRECORDSET.Fields("CATECORIEPARTICOLARI").Value
                    SDRECORD(22) = AZINTRECORDSET.Fields("EVENTIECCEZ").Value
                    SDRECORD(23) = AZINTRECORDSET.Fields("CASIDIESCLUSIONE").Value
                    SDRECORD(24) = AZINTRECORDSET.Fields("COMUNE2017").Value
                    SDRECORD(25) = AZINTRECORDSET.Fields("PR2017").Value
                    SDRECORD(26) = AZINTRECORDSET.Fields("CODICECOMUNE2017").Value
                    ' Only the two FUSIONECOMUNI columns are checked for DBNull. When one is null
                    ' its slot is skipped, because late-bound assignment of DBNull to a String
                    ' element raises an error that would jump to ERR_START.
                    If Not IsDBNull(AZINTRECORDSET.Fields("FUSIONECOMUNI2017").Value) Then
                        SDRECORD(27) = AZINTRECORDSET.Fields("FUSIONECOMUNI2017").Value
                    End If
                    SDRECORD(28) = AZINTRECORDSET.Fields("COMUNE2018").Value
                    SDRECORD(29) = AZINTRECORDSET.Fields("PR2018").Value
                    SDRECORD(30) = AZINTRECORDSET.Fields("CODICECOMUNE2018").Value
                    If Not IsDBNull(AZINTRECORDSET.Fields("FUSIONECOMUNI2018").Value) Then
                        SDRECORD(31) = AZINTRECORDSET.Fields("FUSIONECOMUNI2018").Value
                    End If

                    SDRECORD(32) = AZINTRECORDSET.Fields("RCF").Value
                    SDRECORD(33) = AZINTRECORDSET.Fields("ECF").Value
                    SDRECORD(34) = AZINTRECORDSET.Fields("ELOCALITA").Value
                    SDRECORD(35) = AZINTRECORDSET.Fields("EINDIRIZZO").Value
                    SDRECORD(36) = AZINTRECORDSET.Fields("ENORESSHUMAKER").Value
                    SDRECORD(37) = AZINTRECORDSET.Fields("ECODICESTATO").Value

                    SDRECORD(38) = ""
                    SDRECORD(39) = ""
                    SDRECORD(40) = ""

                    ' The cover's signing date goes onto every recipient's D page. If the cover
                    ' row was missing, SDATAFIRMADICHIARAZIONE is still "" and slots 38 to 40 stay
                    ' empty.
                    If Len(SDATAFIRMADICHIARAZIONE) > 0 Then
                        If IsDate(SDATAFIRMADICHIARAZIONE) Then
                            SDRECORD(38) = Format(CDate(SDATAFIRMADICHIARAZIONE).Day, "00")
                            SDRECORD(39) = Format(CDate(SDATAFIRMADICHIARAZIONE).Month, "00")
                            SDRECORD(40) = CDate(SDATAFIRMADICHIARAZIONE).Year
                        End If
                    End If

                    ' The D page is built before the module query opens, so each recipient's D
                    ' page comes ahead of its module pages.
                    Call CreaFoglio3(SDRECORD)
                    'G1 FOGLIO 4
                    G2RECORDSET = New ADODB.Recordset
                    ' G1 rows are fetched for this recipient's PROGRESSIVO in MODULO order. Every
                    ' pass of the inner loop handles one module, and it reads the same module
                    ' number from G2 and G3.
                    G2RECORDSET.Open("SELECT * FROM G1 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    Do While G2RECORDSET.EOF = False
                        'inserimento G1


                        Call SvuotaCampi(SFRECORD, 0, SFRECORD.Length)
                        ' Field names are "DB001" followed by the slot number padded to three
                        ' digits: slot 7 reads DB001007 and slot 121 reads DB001121. Slots in the
                        ' gaps, such as 12 to 20 and 37 to 50, are not read from G1.
                        For NumeroCampo = 1 To 11
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 21 To 36
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        SFRECORD(51) = G2RECORDSET.Fields("DB001051").Value
                        SFRECORD(52) = G2RECORDSET.Fields("DB001052").Value
                        SFRECORD(53) = G2RECORDSET.Fields("DB001053").Value
                        SFRECORD(54) = G2RECORDSET.Fields("DB001054").Value
                        SFRECORD(55) = G2RECORDSET.Fields("DB001055").Value
                        For NumeroCampo = 61 To 64
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 71 To 75
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 81 To 85
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 91 To 94
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        SFRECORD(101) = G2RECORDSET.Fields("DB001101").Value
                        SFRECORD(102) = G2RECORDSET.Fields("DB001102").Value
                        SFRECORD(106) = G2RECORDSET.Fields("DB001106").Value
                        SFRECORD(107) = G2RECORDSET.Fields("DB001107").Value
                        SFRECORD(111) = G2RECORDSET.Fields("DB001111").Value
                        SFRECORD(112) = G2RECORDSET.Fields("DB001112").Value
                        For NumeroCampo = 121 To 128
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 131 To 133
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        SFRECORD(141) = G2RECORDSET.Fields("DB001141").Value
                        SFRECORD(142) = G2RECORDSET.Fields("DB001142").Value
                        SFRECORD(143) = G2RECORDSET.Fields("DB001143").Value
                        SFRECORD(151) = G2RECORDSET.Fields("DB001151").Value
                        SFRECORD(152) = G2RECORDSET.Fields("DB001152").Value
                        SFRECORD(153) = G2RECORDSET.Fields("DB001153").Value
                        For NumeroCampo = 161 To 167
                            SFRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next

                        ' Each G1-based page receives the module's PROGRESSIVO and MODULO plus the
                        ' recipient's CF from the current D row, so pages from different modules
                        ' of one recipient differ only by MODULO and their data.
                        Call CreaFoglio4(SFRECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)

                        ' SGRECORD takes another set of G1 columns under the same naming rule.
                        ' Slots 301 and 302 are written before 291 to 294, which does not matter
                        ' because the slot numbers never overlap.
                        Call SvuotaCampi(SGRECORD, 0, SGRECORD.Length)
                        For NumeroCampo = 261 To 264
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 271 To 275
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 281 To 285
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        SGRECORD(301) = G2RECORDSET.Fields("DB001301").Value
                        SGRECORD(302) = G2RECORDSET.Fields("DB001302").Value
                        For NumeroCampo = 291 To 294
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 306 To 307 'valori messi per 306 e 307 e non compare dal 30 al 37 mi rifaccio sul programma per inserire i valori.
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 311 To 312
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 321 To 328
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 331 To 333
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 341 To 352
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 361 To 378
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 391 To 398
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        SGRECORD(399) = G2RECORDSET.Fields("DB001399").Value
                        For NumeroCampo = 411 To 427
                            SGRECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next


                        Call CreaFoglio5(SGRECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)

                        'SOLO G1 CASELLE
                        Call SvuotaCampi(SGREL2RECORD, 0, SGREL2RECORD.Length)

                        ' The first part of SGREL2RECORD comes from the G1 row. Slots 511 to 522
                        ' are added from G2 further down, before the page is built.
                        For NumeroCampo = 431 To 444
                            SGREL2RECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next

                        For NumeroCampo = 455 To 478
                            SGREL2RECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next

                        For NumeroCampo = 481 To 488
                            SGREL2RECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next


                        ' Slot 489 joins two columns with a hyphen. Values "05" and "2018" give
                        ' "05-2018", and two empty values give "-".
                        SGREL2RECORD(489) = G2RECORDSET.Fields("DB001A89").Value & "-" & G2RECORDSET.Fields("DB001B89").Value


                        For NumeroCampo = 490 To 492
                            SGREL2RECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next

                        For NumeroCampo = 496 To 501
                            SGREL2RECORD(NumeroCampo) = G2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        G2REL2RECORDSET = New ADODB.Recordset
                        ' This reads the G2 row for the same recipient and module. Slots 511 to
                        ' 522 are filled only when that row exists; otherwise they keep what
                        ' SvuotaCampi left.
                        G2REL2RECORDSET.Open("SELECT * FROM G2 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " AND MODULO=" & G2RECORDSET.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                        If G2REL2RECORDSET.EOF = False Then
                            'SOLO G2 ETICHETTE
                            For NumeroCampo = 511 To 522
                                SGREL2RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next
                        End If
                        G2REL2RECORDSET.Close()
                        G2REL2RECORDSET = Nothing

                        ' CreaFoglio6 runs for every G1 module, whether or not a G2 row exists.
                        Call CreaFoglio6(SGREL2RECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)
                        '-------------------------------------------------
                        Call SvuotaCampi(SGREL2R6RECORD, 0, SGREL2R6RECORD.Length)

                        'SELEZIONARE I QUADRI B2,B3,B4,B5,B6,B7,B8,B9 PER G2
                        Call SvuotaCampi(SGR3RECORD, 0, SGR3RECORD.Length)
                        ' All arrays for the G2 and G3 pages go through SvuotaCampi before the
                        ' next read, so each module starts from the same state. SGR5RECORD starts
                        ' at index 1, and its slot 0 is never written by this method.
                        Call SvuotaCampi(SGREL2R12RECORD, 0, SGREL2R12RECORD.Length)
                        Call SvuotaCampi(SBoxFirmataRACFLVO, 0, SBoxFirmataRACFLVO.Length)
                        Call SvuotaCampi(SBoxFirmataNONVALIDARACFLVO, 0, SBoxFirmataNONVALIDARACFLVO.Length)
                        Call SvuotaCampi(SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO, 0, SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO.Length)
                        Call SvuotaCampi(SBoxECF, 0, SBoxECF.Length)
                        Call SvuotaCampi(SBoxFirmataNONVALIDAECF, 0, SBoxFirmataNONVALIDAECF.Length)
                        Call SvuotaCampi(SGR3RECORD2, 0, SGR3RECORD2.Length)
                        Call SvuotaCampi(SGR3RECORD3, 0, SGR3RECORD3.Length)

                        Call SvuotaCampi(SGR5RECORD, 1, SGR5RECORD.Length)

                        G2REL2RECORDSET = New ADODB.Recordset
                        ' The same G2 row is read a second time. CreaFoglio7 and CreaFoglio8 are
                        ' called only inside this branch, so a module without a G2 row produces
                        ' neither page.
                        G2REL2RECORDSET.Open("SELECT * FROM G2 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " AND MODULO=" & G2RECORDSET.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                        If G2REL2RECORDSET.EOF = False Then
                            'Parte rimanente del G2REC6
                            'G2REC6 PARTE 1DI2
                            For NumeroCampo = 531 To 554
                                ' SGREL2R6RECORD takes the G2 columns 531 to 554, 561 to 566, 571
                                ' to 579, 581 to 589, 591 to 592, 595 to 602, 611 to 613, and
                                ' later 701 to 713, all with the DB001 prefix.
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC6 PARTE 2DI2
                            For NumeroCampo = 561 To 566
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC12 PARTE 1DI4
                            For NumeroCampo = 571 To 579
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC12 PARTE 2DI4
                            For NumeroCampo = 581 To 589
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC12 PARTE 3DI4
                            For NumeroCampo = 591 To 592
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC12 PARTE 4DI4
                            For NumeroCampo = 595 To 602
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'G2REC13 PARTE 1DI6
                            For NumeroCampo = 611 To 613
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next


                            ' Slot 1 is written only when the flag is True, and it then holds the
                            ' Boolean's text "True". A False flag leaves the slot as SvuotaCampi
                            ' left it. Slots 10, 18, 26, 34, 42, 50, 58 and 66 follow the same
                            ' rule.
                            If G2REL2RECORDSET.Fields("DB601001").Value = True Then
                                SGR3RECORD(1) = G2REL2RECORDSET.Fields("DB601001").Value
                            End If

                            SGR3RECORD(2) = G2REL2RECORDSET.Fields("DB601004").Value

                            SGR3RECORD(3) = G2REL2RECORDSET.Fields("DB601005").Value

                            ' DB602 to DB609 each take a run of slots in SGR3RECORD. DB602 uses
                            ' slots 4 to 10 and has only two code boxes: F goes to 4 and D to 5.
                            ' DB603 starts at 11, and each later group starts 8 slots on (19, 27,
                            ' ... 59), with code boxes F, A and D. An unknown code marks no box.
                            Select Case G2REL2RECORDSET.Fields("DB602001").Value

                                Case "F"
                                    SGR3RECORD(4) = "X"
                                Case "D"
                                    SGR3RECORD(5) = "X"

                            End Select

                            SGR3RECORD(6) = G2REL2RECORDSET.Fields("DB602004").Value

                            SGR3RECORD(7) = G2REL2RECORDSET.Fields("DB602005").Value

                            SGR3RECORD(8) = G2REL2RECORDSET.Fields("DB602006").Value

                            ' When the B07 text is not empty it wins. Otherwise A07 is copied only
                            ' when CDec of it is above 0, so "" with 150 gives 150, while "" with
                            ' 0 leaves slot 9 untouched. The same rule fills slots 17, 25, 33, 41,
                            ' 49, 57 and 65.
                            If Len(G2REL2RECORDSET.Fields("DB602B07").Value) > 0 Then
                                SGR3RECORD(9) = G2REL2RECORDSET.Fields("DB602B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB602A07").Value) > 0 Then
                                    SGR3RECORD(9) = G2REL2RECORDSET.Fields("DB602A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB602008").Value = True Then
                                SGR3RECORD(10) = G2REL2RECORDSET.Fields("DB602008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB603001").Value

                                Case "F"
                                    SGR3RECORD(11) = "X"
                                Case "A"
                                    SGR3RECORD(12) = "X"
                                Case "D"
                                    SGR3RECORD(13) = "X"

                            End Select

                            SGR3RECORD(14) = G2REL2RECORDSET.Fields("DB603004").Value

                            SGR3RECORD(15) = G2REL2RECORDSET.Fields("DB603005").Value

                            SGR3RECORD(16) = G2REL2RECORDSET.Fields("DB603006").Value


                            If Len(G2REL2RECORDSET.Fields("DB603B07").Value) > 0 Then
                                SGR3RECORD(17) = G2REL2RECORDSET.Fields("DB603B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB603A07").Value) > 0 Then
                                    SGR3RECORD(17) = G2REL2RECORDSET.Fields("DB603A07").Value
                                End If
                            End If


                            If G2REL2RECORDSET.Fields("DB603008").Value = True Then
                                SGR3RECORD(18) = G2REL2RECORDSET.Fields("DB603008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB604001").Value

                                Case "F"
                                    SGR3RECORD(19) = "X"
                                Case "A"
                                    SGR3RECORD(20) = "X"
                                Case "D"
                                    SGR3RECORD(21) = "X"

                            End Select

                            SGR3RECORD(22) = G2REL2RECORDSET.Fields("DB604004").Value

                            SGR3RECORD(23) = G2REL2RECORDSET.Fields("DB604005").Value

                            SGR3RECORD(24) = G2REL2RECORDSET.Fields("DB604006").Value


                            If Len(G2REL2RECORDSET.Fields("DB604B07").Value) > 0 Then
                                SGR3RECORD(25) = G2REL2RECORDSET.Fields("DB604B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB604A07").Value) > 0 Then
                                    SGR3RECORD(25) = G2REL2RECORDSET.Fields("DB604A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB604008").Value = True Then
                                SGR3RECORD(26) = G2REL2RECORDSET.Fields("DB604008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB605001").Value

                                Case "F"
                                    SGR3RECORD(27) = "X"
                                Case "A"
                                    SGR3RECORD(28) = "X"
                                Case "D"
                                    SGR3RECORD(29) = "X"

                            End Select

                            SGR3RECORD(30) = G2REL2RECORDSET.Fields("DB605004").Value

                            SGR3RECORD(31) = G2REL2RECORDSET.Fields("DB605005").Value

                            SGR3RECORD(32) = G2REL2RECORDSET.Fields("DB605006").Value

                            If Len(G2REL2RECORDSET.Fields("DB605B07").Value) > 0 Then
                                SGR3RECORD(33) = G2REL2RECORDSET.Fields("DB605B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB605A07").Value) > 0 Then
                                    SGR3RECORD(33) = G2REL2RECORDSET.Fields("DB605A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB605008").Value = True Then
                                SGR3RECORD(34) = G2REL2RECORDSET.Fields("DB605008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB606001").Value

                                Case "F"
                                    SGR3RECORD(35) = "X"
                                Case "A"
                                    SGR3RECORD(36) = "X"
                                Case "D"
                                    SGR3RECORD(37) = "X"

                            End Select

                            SGR3RECORD(38) = G2REL2RECORDSET.Fields("DB606004").Value

                            SGR3RECORD(39) = G2REL2RECORDSET.Fields("DB606005").Value

                            SGR3RECORD(40) = G2REL2RECORDSET.Fields("DB606006").Value


                            If Len(G2REL2RECORDSET.Fields("DB606B07").Value) > 0 Then
                                SGR3RECORD(41) = G2REL2RECORDSET.Fields("DB606B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB606A07").Value) > 0 Then
                                    SGR3RECORD(41) = G2REL2RECORDSET.Fields("DB606A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB606008").Value = True Then
                                SGR3RECORD(42) = G2REL2RECORDSET.Fields("DB606008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB607001").Value

                                Case "F"
                                    SGR3RECORD(43) = "X"
                                Case "A"
                                    SGR3RECORD(44) = "X"
                                Case "D"
                                    SGR3RECORD(45) = "X"

                            End Select

                            SGR3RECORD(46) = G2REL2RECORDSET.Fields("DB607004").Value

                            SGR3RECORD(47) = G2REL2RECORDSET.Fields("DB607005").Value

                            SGR3RECORD(48) = G2REL2RECORDSET.Fields("DB607006").Value

                            If Len(G2REL2RECORDSET.Fields("DB607B07").Value) > 0 Then
                                SGR3RECORD(49) = G2REL2RECORDSET.Fields("DB607B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB607A07").Value) > 0 Then
                                    SGR3RECORD(49) = G2REL2RECORDSET.Fields("DB607A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB607008").Value = True Then
                                SGR3RECORD(50) = G2REL2RECORDSET.Fields("DB607008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB608001").Value

                                Case "F"
                                    SGR3RECORD(51) = "X"
                                Case "A"
                                    SGR3RECORD(52) = "X"
                                Case "D"
                                    SGR3RECORD(53) = "X"

                            End Select

                            SGR3RECORD(54) = G2REL2RECORDSET.Fields("DB608004").Value

                            SGR3RECORD(55) = G2REL2RECORDSET.Fields("DB608005").Value

                            SGR3RECORD(56) = G2REL2RECORDSET.Fields("DB608006").Value


                            If Len(G2REL2RECORDSET.Fields("DB608B07").Value) > 0 Then
                                SGR3RECORD(57) = G2REL2RECORDSET.Fields("DB608B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB608A07").Value) > 0 Then
                                    SGR3RECORD(57) = G2REL2RECORDSET.Fields("DB608A07").Value
                                End If
                            End If


                            If G2REL2RECORDSET.Fields("DB608008").Value = True Then
                                SGR3RECORD(58) = G2REL2RECORDSET.Fields("DB608008").Value
                            End If

                            Select Case G2REL2RECORDSET.Fields("DB609001").Value

                                Case "F"
                                    SGR3RECORD(59) = "X"
                                Case "A"
                                    SGR3RECORD(60) = "X"
                                Case "D"
                                    SGR3RECORD(61) = "X"

                            End Select

                            SGR3RECORD(62) = G2REL2RECORDSET.Fields("DB609004").Value

                            SGR3RECORD(63) = G2REL2RECORDSET.Fields("DB609005").Value

                            SGR3RECORD(64) = G2REL2RECORDSET.Fields("DB609006").Value

                            If Len(G2REL2RECORDSET.Fields("DB609B07").Value) > 0 Then
                                SGR3RECORD(65) = G2REL2RECORDSET.Fields("DB609B07").Value
                            Else
                                If CDec(G2REL2RECORDSET.Fields("DB609A07").Value) > 0 Then
                                    SGR3RECORD(65) = G2REL2RECORDSET.Fields("DB609A07").Value
                                End If
                            End If

                            If G2REL2RECORDSET.Fields("DB609008").Value = True Then
                                SGR3RECORD(66) = G2REL2RECORDSET.Fields("DB609008").Value
                            End If

                            ' Slot 67 is the last slot of SGR3RECORD and takes DB610001 directly,
                            ' without the flag or code handling used for the groups above.
                            SGR3RECORD(67) = G2REL2RECORDSET.Fields("DB610001").Value

                            'INIZIO SEZIONI 12 13
                            For NumeroCampo = 701 To 713
                                SGREL2R6RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DB001" & Format(NumeroCampo, "000").ToString).Value
                            Next
                            ' CreaFoglio7 receives SGREL2R6RECORD together with SGR3RECORD, so
                            ' both arrays must be complete before this call.
                            Call CreaFoglio7(SGREL2R6RECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value, SGR3RECORD)

                            'inserisco la stampa del quadro B2
                            'OBBLIGATORIA la casella 12-------------------------------------------------------------------------------------------------

                            For NumeroCampo = 1 To 54
                                ' Slot 13 joins DC001A13 and DC001B13 with no separator, so "X"
                                ' and "Y" give "XY". Every other slot from 1 to 54 reads DC001
                                ' plus its three-digit number.
                                If NumeroCampo = 13 Then
                                    SGREL2R12RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DC001A13").Value & G2REL2RECORDSET.Fields("DC001B13").Value
                                Else
                                    SGREL2R12RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DC001" & Format(NumeroCampo, "000").ToString).Value
                                End If
                            Next
                            For NumeroCampo = 55 To 60
                                SGREL2R12RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DC001" & Format(NumeroCampo, "000").ToString).Value
                            Next
                            ' Slots 61 to 70 of SGREL2R12RECORD are not read from G2, and 71 to 76
                            ' close the array.
                            For NumeroCampo = 71 To 76
                                SGREL2R12RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DC001" & Format(NumeroCampo, "000").ToString).Value
                            Next
                            ' Slots 8, 36, 38, 42 and 48 hold strings of digits that become 12
                            ' boxes each. A "0" gives an empty box and any other character gives
                            ' X, so "100000000001" marks boxes 1 and 12. Trim runs first so
                            ' leading spaces do not shift positions. Positions past the end of the
                            ' string give "" from Mid, and those boxes are left empty as well.
                            SGREL2R12RECORD(8) = Trim(SGREL2R12RECORD(8))
                            For cnt = 1 To 12
                                SBoxFirmataRACFLVO(cnt) = Mid(SGREL2R12RECORD(8), cnt, 1)
                                If SBoxFirmataRACFLVO(cnt) = "0" OrElse SBoxFirmataRACFLVO(cnt) = "" Then
                                    SBoxFirmataRACFLVO(cnt) = ""
                                Else
                                    SBoxFirmataRACFLVO(cnt) = "X"
                                End If
                            Next
                            SGREL2R12RECORD(36) = Trim(SGREL2R12RECORD(36))
                            For cnt = 1 To 12
                                SBoxFirmataNONVALIDARACFLVO(cnt) = Mid(SGREL2R12RECORD(36), cnt, 1)
                                If SBoxFirmataNONVALIDARACFLVO(cnt) = "0" OrElse SBoxFirmataNONVALIDARACFLVO(cnt) = "" Then
                                    SBoxFirmataNONVALIDARACFLVO(cnt) = ""
                                Else
                                    SBoxFirmataNONVALIDARACFLVO(cnt) = "X"
                                End If
                            Next
                            SGREL2R12RECORD(38) = Trim(SGREL2R12RECORD(38))
                            For cnt = 1 To 12
                                SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(cnt) = Mid(SGREL2R12RECORD(38), cnt, 1)
                                If SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(cnt) = "0" OrElse SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(cnt) = "" Then
                                    SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(cnt) = ""
                                Else
                                    SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO(cnt) = "X"
                                End If
                            Next
                            SGREL2R12RECORD(42) = Trim(SGREL2R12RECORD(42))
                            For cnt = 1 To 12
                                SBoxECF(cnt) = Mid(SGREL2R12RECORD(42), cnt, 1)
                                If SBoxECF(cnt) = "0" OrElse SBoxECF(cnt) = "" Then
                                    SBoxECF(cnt) = ""
                                Else
                                    SBoxECF(cnt) = "X"
                                End If
                            Next
                            SGREL2R12RECORD(48) = Trim(SGREL2R12RECORD(48))
                            For cnt = 1 To 12
                                SBoxFirmataNONVALIDAECF(cnt) = Mid(SGREL2R12RECORD(48), cnt, 1)
                                If SBoxFirmataNONVALIDAECF(cnt) = "0" OrElse SBoxFirmataNONVALIDAECF(cnt) = "" Then
                                    SBoxFirmataNONVALIDAECF(cnt) = ""
                                Else
                                    SBoxFirmataNONVALIDAECF(cnt) = "X"
                                End If
                            Next
                            ' CreaFoglio8 receives the filled record and the five box arrays split
                            ' from slots 8, 36, 38, 42 and 48. The record itself still holds the
                            ' trimmed digit strings in those slots.
                            Call CreaFoglio8(SGREL2R12RECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value, SBoxFirmataRACFLVO, SBoxFirmataNONVALIDARACFLVO, SBoxFirmataNONVALIDANOMEECOGNOMERACFLVO, SBoxECF, SBoxFirmataNONVALIDAECF)
                        End If
                        G2REL2RECORDSET.Close()
                        G2REL2RECORDSET = Nothing
                        'G3 FOGLIO 9
                        G2REL2RECORDSET = New ADODB.Recordset
                        ' G3 is read for the same recipient and module. Without a row, the three
                        ' arrays it fills stay as SvuotaCampi left them, but their pages are still
                        ' built after the read.
                        G2REL2RECORDSET.Open("SELECT * FROM G3 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " AND MODULO=" & G2RECORDSET.Fields("MODULO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                        If G2REL2RECORDSET.EOF = False Then
                            ' G3 columns use the prefix DF001 plus the slot number, so slot 801
                            ' reads DF001801.
                            For NumeroCampo = 801 To 819
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            ' For paired columns the hundreds digit is replaced by A and B. Slot
                            ' 820 reads DF001A20 and DF001B20 and joins them with "-", and slots
                            ' 821, 822, 835 to 837, 857 to 859, 875 and 883 follow the same
                            ' pattern.
                            SGR3RECORD2(820) = G2REL2RECORDSET.Fields("DF001A20").Value & "-" & G2REL2RECORDSET.Fields("DF001B20").Value

                            SGR3RECORD2(821) = G2REL2RECORDSET.Fields("DF001A21").Value & "-" & G2REL2RECORDSET.Fields("DF001B21").Value

                            SGR3RECORD2(822) = G2REL2RECORDSET.Fields("DF001A22").Value & "-" & G2REL2RECORDSET.Fields("DF001B22").Value

                            For NumeroCampo = 823 To 834
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next


                            SGR3RECORD2(835) = G2REL2RECORDSET.Fields("DF001A35").Value & "-" & G2REL2RECORDSET.Fields("DF001B35").Value

                            SGR3RECORD2(836) = G2REL2RECORDSET.Fields("DF001A36").Value & "-" & G2REL2RECORDSET.Fields("DF001B36").Value

                            SGR3RECORD2(837) = G2REL2RECORDSET.Fields("DF001A37").Value & "-" & G2REL2RECORDSET.Fields("DF001B37").Value


                            For NumeroCampo = 838 To 853
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next


                            SGR3RECORD2(854) = G2REL2RECORDSET.Fields("DF001854").Value
                            SGR3RECORD2(855) = G2REL2RECORDSET.Fields("DF001855").Value
                            SGR3RECORD2(856) = G2REL2RECORDSET.Fields("DF001856").Value

                            SGR3RECORD2(857) = G2REL2RECORDSET.Fields("DF001A57").Value & "-" & G2REL2RECORDSET.Fields("DF001B57").Value

                            SGR3RECORD2(858) = G2REL2RECORDSET.Fields("DF001A58").Value & "-" & G2REL2RECORDSET.Fields("DF001B58").Value

                            SGR3RECORD2(859) = G2REL2RECORDSET.Fields("DF001A59").Value & "-" & G2REL2RECORDSET.Fields("DF001B59").Value


                            For NumeroCampo = 860 To 874
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next


                            SGR3RECORD2(875) = G2REL2RECORDSET.Fields("DF001A75").Value & "-" & G2REL2RECORDSET.Fields("DF001B75").Value


                            For NumeroCampo = 876 To 882
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next


                            SGR3RECORD2(883) = G2REL2RECORDSET.Fields("DF001A83").Value & "-" & G2REL2RECORDSET.Fields("DF001B83").Value


                            For NumeroCampo = 884 To 893
                                SGR3RECORD2(NumeroCampo) = G2REL2RECORDSET.Fields("DF001" & Format(NumeroCampo, "000").ToString).Value
                            Next

                            'INIZIO SEZIONE 17
                            NumeroCampo = 894
                            ' The running counter fills SGR3RECORD3 slots 894 to 911 in order.
                            ' Slots 896 and 897 are hyphen-joined pairs, and after the last step
                            ' the counter stands at 912 without being used.
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001894").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001895").Value
                            NumeroCampo += 1

                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001A96").Value & "-" & G2REL2RECORDSET.Fields("DF001B96").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001A97").Value & "-" & G2REL2RECORDSET.Fields("DF001B97").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001898").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001899").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001900").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001901").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001902").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001903").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001904").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001905").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001906").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001907").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001908").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001909").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001910").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001911").Value
                            NumeroCampo += 1
                            'FINE SEZIONE 17
                            'SELEZIONARE IL QUADRO B1 PER G3
                            NumeroCampo = 914
                            ' The counter jumps to 914, so slots 912 and 913 are never read from
                            ' G3. Slots 917 to 919 are skipped as well before 920, and 921 to 930
                            ' are not written here.
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001914").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001915").Value
                            NumeroCampo += 1
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001916").Value
                            NumeroCampo += 1


                            NumeroCampo = 920
                            SGR3RECORD3(NumeroCampo) = G2REL2RECORDSET.Fields("DF001920").Value
                            NumeroCampo += 1


                            ' SGR5RECORD slots 1 to 48 take DN001001 to DN001048 from the same G3
                            ' row. This matches its upper bound of 48 and the SvuotaCampi call
                            ' that started at index 1.
                            NumeroCampo = 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001001").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001002").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001003").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001004").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001005").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001006").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001007").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001008").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001009").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001010").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001011").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001012").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001013").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001014").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001015").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001016").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001017").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001018").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001019").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001020").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001021").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001022").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001023").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001024").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001025").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001026").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001027").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001028").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001029").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001030").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001031").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001032").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001033").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001034").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001035").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001036").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001037").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001038").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001039").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001040").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001041").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001042").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001043").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001044").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001045").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001046").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001047").Value
                            NumeroCampo += 1
                            SGR5RECORD(NumeroCampo) = G2REL2RECORDSET.Fields("DN001048").Value
                            NumeroCampo += 1

                        End If
                        G2REL2RECORDSET.Close()
                        G2REL2RECORDSET = Nothing

                        ' CreaFoglio9, 10 and 11 run for every G1 module, whether or not a G3 row
                        ' was found. MoveNext then moves to the next module of the same recipient.
                        Call CreaFoglio9(SGR3RECORD2, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)
                        Call CreaFoglio10(SGR3RECORD3, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)
                        Call CreaFoglio11(SGR5RECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)
                        G2RECORDSET.MoveNext()
                    Loop
                    G2RECORDSET.Close()
                    G2RECORDSET = Nothing

                    'H FOGLIO 14
                    G2RECORDSET = New ADODB.Recordset
                    ' The H table's rows fill SLRECORD and go to CreaFoglio12, one page per module
                    ' in MODULO order. The L table below fills SHRECORD for CreaFoglio13.
                    G2RECORDSET.Open("SELECT * FROM H WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    Do While G2RECORDSET.EOF = False

                        Call SvuotaCampi(SLRECORD, 1, SLRECORD.Length)

                        ' Slots follow the AU001 column numbers one to one. Slots such as 22 to
                        ' 28, 31, 40, 43 to 51, 63 to 70, 74 to 100 and 109 to 130 are not read
                        ' and stay as SvuotaCampi left them.
                        SLRECORD(1) = G2RECORDSET.Fields("AU001001").Value
                        SLRECORD(2) = G2RECORDSET.Fields("AU001002").Value
                        SLRECORD(3) = G2RECORDSET.Fields("AU001003").Value
                        SLRECORD(4) = G2RECORDSET.Fields("AU001004").Value
                        SLRECORD(5) = G2RECORDSET.Fields("AU001005").Value
                        SLRECORD(6) = G2RECORDSET.Fields("AU001006").Value
                        SLRECORD(7) = G2RECORDSET.Fields("AU001007").Value
                        SLRECORD(8) = G2RECORDSET.Fields("AU001008").Value
                        SLRECORD(9) = G2RECORDSET.Fields("AU001009").Value
                        SLRECORD(10) = G2RECORDSET.Fields("AU001010").Value
                        SLRECORD(11) = G2RECORDSET.Fields("AU001011").Value
                        SLRECORD(12) = G2RECORDSET.Fields("AU001012").Value
                        SLRECORD(13) = G2RECORDSET.Fields("AU001013").Value
                        SLRECORD(14) = G2RECORDSET.Fields("AU001014").Value
                        SLRECORD(15) = G2RECORDSET.Fields("AU001015").Value
                        SLRECORD(16) = G2RECORDSET.Fields("AU001016").Value
                        SLRECORD(17) = G2RECORDSET.Fields("AU001017").Value
                        SLRECORD(18) = G2RECORDSET.Fields("AU001018").Value
                        SLRECORD(19) = G2RECORDSET.Fields("AU001019").Value
                        SLRECORD(20) = G2RECORDSET.Fields("AU001020").Value
                        SLRECORD(21) = G2RECORDSET.Fields("AU001021").Value

                        SLRECORD(29) = G2RECORDSET.Fields("AU001029").Value
                        SLRECORD(30) = G2RECORDSET.Fields("AU001030").Value

                        SLRECORD(32) = G2RECORDSET.Fields("AU001032").Value
                        SLRECORD(33) = G2RECORDSET.Fields("AU001033").Value
                        SLRECORD(34) = G2RECORDSET.Fields("AU001034").Value
                        SLRECORD(35) = G2RECORDSET.Fields("AU001035").Value
                        SLRECORD(36) = G2RECORDSET.Fields("AU001036").Value
                        SLRECORD(37) = G2RECORDSET.Fields("AU001037").Value
                        SLRECORD(38) = G2RECORDSET.Fields("AU001038").Value
                        SLRECORD(39) = G2RECORDSET.Fields("AU001039").Value

                        SLRECORD(41) = G2RECORDSET.Fields("AU001041").Value
                        SLRECORD(42) = G2RECORDSET.Fields("AU001042").Value

                        SLRECORD(52) = G2RECORDSET.Fields("AU001052").Value
                        SLRECORD(53) = G2RECORDSET.Fields("AU001053").Value
                        SLRECORD(54) = G2RECORDSET.Fields("AU001054").Value
                        SLRECORD(55) = G2RECORDSET.Fields("AU001055").Value
                        SLRECORD(56) = G2RECORDSET.Fields("AU001056").Value
                        SLRECORD(57) = G2RECORDSET.Fields("AU001057").Value
                        SLRECORD(58) = G2RECORDSET.Fields("AU001058").Value
                        SLRECORD(59) = G2RECORDSET.Fields("AU001059").Value
                        SLRECORD(60) = G2RECORDSET.Fields("AU001060").Value
                        SLRECORD(61) = G2RECORDSET.Fields("AU001061").Value
                        SLRECORD(62) = G2RECORDSET.Fields("AU001062").Value

                        SLRECORD(71) = G2RECORDSET.Fields("AU001071").Value
                        SLRECORD(72) = G2RECORDSET.Fields("AU001072").Value
                        SLRECORD(73) = G2RECORDSET.Fields("AU001073").Value

                        SLRECORD(101) = G2RECORDSET.Fields("AU001101").Value
                        SLRECORD(102) = G2RECORDSET.Fields("AU001102").Value
                        SLRECORD(103) = G2RECORDSET.Fields("AU001103").Value
                        SLRECORD(104) = G2RECORDSET.Fields("AU001104").Value
                        SLRECORD(105) = G2RECORDSET.Fields("AU001105").Value
                        SLRECORD(106) = G2RECORDSET.Fields("AU001106").Value
                        SLRECORD(107) = G2RECORDSET.Fields("AU001107").Value
                        SLRECORD(108) = G2RECORDSET.Fields("AU001108").Value

                        SLRECORD(131) = G2RECORDSET.Fields("AU001131").Value
                        SLRECORD(132) = G2RECORDSET.Fields("AU001132").Value
                        SLRECORD(133) = G2RECORDSET.Fields("AU001133").Value
                        SLRECORD(134) = G2RECORDSET.Fields("AU001134").Value
                        SLRECORD(135) = G2RECORDSET.Fields("AU001135").Value
                        SLRECORD(136) = G2RECORDSET.Fields("AU001136").Value
                        SLRECORD(137) = G2RECORDSET.Fields("AU001137").Value
                        SLRECORD(138) = G2RECORDSET.Fields("AU001138").Value

                        Call CreaFoglio12(SLRECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)

                        G2RECORDSET.MoveNext()
                    Loop
                    G2RECORDSET.Close()
                    G2RECORDSET = Nothing

                    'L FOGLIO 15
                    G2RECORDSET = New ADODB.Recordset
                    ' L rows are read per recipient in MODULO order, and each one fills SHRECORD
                    ' and produces one CreaFoglio13 page.
                    G2RECORDSET.Open("SELECT * FROM L WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "' AND PROGRESSIVO=" & AZINTRECORDSET.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    Do While G2RECORDSET.EOF = False

                        Call SvuotaCampi(SHRECORD, 1, SHRECORD.Length)

                        ' LB001 columns fill five groups of 16 slots: 1 to 16, 101 to 116, 201 to
                        ' 216, 301 to 316 and 401 to 416. Slot 416 is the array's upper bound.
                        For NumeroCampo = 1 To 16
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 101 To 116
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 201 To 216
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 301 To 316
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 301 To 316
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next
                        For NumeroCampo = 401 To 416
                            SHRECORD(NumeroCampo) = G2RECORDSET.Fields("LB001" & Format(NumeroCampo, "000").ToString).Value
                        Next

                        Call CreaFoglio13(SHRECORD, G2RECORDSET.Fields("PROGRESSIVO").Value, G2RECORDSET.Fields("MODULO").Value, AZINTRECORDSET.Fields("CF").Value)

                        G2RECORDSET.MoveNext()
                    Loop
                    G2RECORDSET.Close()
                    G2RECORDSET = Nothing


                    ' The next recipient is reached only after its D, G1-based, H and L pages have
                    ' all been built.
                    AZINTRECORDSET.MoveNext()
                Loop

                AZINTRECORDSET.Close()
                AZINTRECORDSET = Nothing
            End If
        End If

        'CHIUDE CONNESSIONE A DB
        Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
        ' Exit Function keeps the normal path from running into the error handler below, which
        ' would otherwise call GestioneERRORE with no error pending.
        Exit Function
ERR_START:
        ' Any answer other than "N" resumes right after the failing statement, so the recipient
        ' and module loops keep running. "N" closes the database and ends the method here, and it
        ' returns whatever IniziaStampa held at that moment.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - Compare", False) <> "N" Then
            Resume Next
        End If
        ' Base is closed only when it exists and is not already closed, so this path works whether
        ' the error happened while the connection was open, before it was set, or after the normal
        ' close.
        If Base IsNot Nothing AndAlso Base.State <> ADODB.ObjectStateEnum.adStateClosed Then Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
    End Function

    ''' <summary>
    ''' Returns the column name exactly as table D stores it when the trimmed input matches one of
    ''' its columns, ignoring case, and "" when nothing matches. The caller relies on that "" to
    ''' leave out the sort filter and the ORDER BY.
    ''' </summary>
    Private Function NomeCampoTabellaD(ByVal NomeCampo As String) As String
        NomeCampoTabellaD = ""
        Dim rsCampi As New ADODB.Recordset
        ' The condition 1=0 returns no rows, but the recordset still exposes every column of D,
        ' which is all this lookup needs.
        rsCampi.Open("SELECT * FROM D WHERE 1=0", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        For Each campo As ADODB.Field In rsCampi.Fields
            ' "  cognome " is trimmed, compared with ordinal case-insensitive matching, and
            ' answered with the stored name, such as COGNOME. Exit For stops at the first match.
            If String.Equals(campo.Name, Trim(NomeCampo), StringComparison.OrdinalIgnoreCase) Then
                NomeCampoTabellaD = campo.Name
                Exit For
            End If
        Next
        rsCampi.Close()
    End Function

End Class
