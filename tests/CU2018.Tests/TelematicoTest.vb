''' <summary>
''' Checks that the electronic filing file is built correctly from one filing and can be read back.
''' Modello fills an Archivio with a complete filing, and the private helpers read the database and
''' the file. The first test creates the file through frmInvioTelematico's button and checks that
''' the filing is marked sent. It then flattens the database with Contenuto, imports the file into a
''' fresh Archivio through frmImportaFile, and compares the two snapshots key by key. The second
''' test calls CreaFileTelematico directly and checks record order, record length and the positions
''' and items inside the records.
''' </summary>
Public Class TelematicoTest

    ''' <summary>
    ''' The layout test expects this code in the B record from column 2, padded to 16 characters.
    ''' </summary>
    Private Const CF_AZIENDA As String = "01234567897"

    ' A filing of company "001": cover page, CT, two recipients; the first with a G module of 80
    ' amounts (more than one record holds) and an H module, the second with an H and an L module.
    Private Shared Function Modello(ByVal A As Archivio) As Object
        A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", CF_AZIENDA, "Persona", False, "RS", "ALFA COSTRUZIONI GENERALI SRL",
                   "COMUNE", "REGGIO NELL'EMILIA", "PR", "RE", "CAP", "42121", "INDIRIZZO", "VIA EMILIA SAN PIETRO 12", "TEL_FAX", "0522123456",
                   "EMAIL", "amministrazione@alfa.example", "CODICEATTIVITA", "412000", "CODICESEDE", "001", "RCF", "RSSMRA80A01H501U",
                   "RCODICECARICA", "1", "RCOGNOME", "ROSSI", "RNOME", "MARIO")
        ' Every later row carries the ID that Aggiungi returns here. NG, NH and NL match the
        ' numbers of G, H and L modules added below.
        Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "001", "TIPOINVIO", "0", "NG", 1, "NH", 2, "NL", 1, "CT", True,
                                      "FIRMA", True, "DATAFIRMA", "28/02/2019", "TIPO_IMPEGNO", "1", "EVENTIECCEZIONALI", 0)
        A.Aggiungi("CT", "ID", ID, "CodiceAZ", "001", "CELLULARE", "3331234567", "EMAIL", "certificazioni.lavoro@alfa.example",
                   "FISCONLINE", True, "FIRMASOSTITUTO", True)
        A.Aggiungi("D", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 1, "CF", "BNCLCU85M41F205Z", "COGNOME", "BIANCHI", "NOME", "LUCIA",
                   "SESSO", "F", "DATANASCITA", "01/08/1985", "COMUNENASCITA", "MILANO", "PRNASCITA", "MI", "EVENTIECCEZ", "0", "TIPOINVIO", "0",
                   "COMUNE2018", "CASTELNOVO NE' MONTI", "PR2018", "RE", "CODICECOMUNE2018", "C219",
                   "QUADROG", True, "QUADROH", True, "NMODULIG", 1, "NMODULIH", 1)
        A.Aggiungi("D", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 2, "CF", "VRDGPP70A01H501T", "COGNOME", "VERDI", "NOME", "GIUSEPPE",
                   "SESSO", "M", "DATANASCITA", "01/01/1970", "COMUNENASCITA", "ROMA", "PRNASCITA", "RM", "EVENTIECCEZ", "0", "TIPOINVIO", "0",
                   "QUADROH", True, "QUADROL", True, "NMODULIH", 1, "NMODULIL", 1)

        ' The module starts with its key fields, a date and a flag. The loop below appends the
        ' amounts.
        Dim G1 As New List(Of Object)({"ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 1, "MODULO", 1, "CF", "BNCLCU85M41F205Z",
                                      "DB001008", "01/01/2018", "DB001010", True})
        ' WHERE 1=0 returns no rows. The recordset is opened only to list the G1 columns.
        Dim Campi As ADODB.Recordset = Leggi(A.Base, "SELECT * FROM G1 WHERE 1=0")
        Dim N As Integer = 0
        For Each Campo As ADODB.Field In Campi.Fields
            ' Only columns that CampoQuadro maps to a Double field are used, up to 80 of them. The
            ' Nth such column gets 1000 + N + 0.25, so the first one gets 1001.25. The layout test
            ' expects that value under DB001001 as "1001,25". With the date and flag, the module
            ' holds more than the 75 items one record takes.
            If N < 80 AndAlso CU2018.basModulo.CampoQuadro(Campo.Name) IsNot Nothing AndAlso CU2018.basModulo.CampoQuadro(Campo.Name).FieldType Is GetType(Double) Then
                N += 1
                G1.AddRange({Campo.Name, 1000 + N + 0.25})
            End If
        Next
        Campi.Close()
        A.Aggiungi("G1", G1.ToArray())
        ' G2 and G3 share PROGRESSIVO and MODULO with G1. The layout test finds their items in the
        ' second G record, after G1's overflow.
        A.Aggiungi("G2", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 1, "MODULO", 1, "CF", "BNCLCU85M41F205Z", "DC001001", "1234567890", "DC001004", 99.5)
        A.Aggiungi("G3", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 1, "MODULO", 1, "CF", "BNCLCU85M41F205Z", "DF001801", 250, "DN001001", "AB")
        A.Aggiungi("H", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 1, "MODULO", 1, "CF", "BNCLCU85M41F205Z", "AU001001", "A", "AU001004", 1500, "AU001008", 1200)
        A.Aggiungi("H", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 2, "MODULO", 1, "CF", "VRDGPP70A01H501T", "AU001001", "M", "AU001003", True,
                   "AU001004", 3000.1, "AU001033", "O")
        ' The place name is longer than 16 characters, so the file must carry it on in a "+" item.
        A.Aggiungi("L", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 2, "MODULO", 1, "CF", "VRDGPP70A01H501T", "LB001001", 2018, "LB001002", True,
                   "LB001006", "SAN GIOVANNI IN PERSICETO", "LB001007", "BO", "LB001014", 800)
        Return ID
    End Function

    ' The form creates the file of the chosen filing with its own button and marks the
    ' filing as sent; importing the file on a new user's database (frmImportaFile's own code) gives
    ' back the same company, cover page and certificates.
    <Fact>
    Public Sub FileCreatoEReimportatoRidaLoStessoModello()
        Dim Prima As Dictionary(Of String, String)
        ' A unique name keeps runs from colliding. The Finally block deletes the file even when an
        ' assertion fails.
        Dim File As String = Path.Combine(Path.GetTempPath(), "cu2018-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Using A As New Archivio
                Dim ID As Object = Modello(A)
                ' The form lists the filings of this company. The test expects exactly the one
                ' filing added above to be selected.
                CU2018.basModulo.CodAnaAzienda = "001"
                Dim F As CU2018.frmInvioTelematico = CU2018.My.MyProject.Forms.frmInvioTelematico
                F.Show()
                Assert.Equal(1, F.lstModelli.SelectedItems.Count)
                F.txtPercorso.Text = File
                ' Risposte answers OK to any message box and records the texts shown. Expecting
                ' exactly one message means no other warning was raised.
                Using R As New Risposte(DialogResult.OK)
                    F.cmdCreaFile.PerformClick()
                    Assert.Equal({"File telematico creato: " & File}, R.Messaggi.ToArray())
                End Using
                F.Close()
                CU2018.My.MyProject.Forms.frmInputAzienda.Dispose()
                ' Contenuto leaves INVIATO out because the import sets it itself. This flag is
                ' therefore checked here separately.
                Assert.True(CBool(Leggi(A.Base, "SELECT INVIATO FROM AB_FRONTESPIZIO").Fields("INVIATO").Value))
                ' The snapshot must be taken before the Archivio is disposed.
                Prima = Contenuto(A.Base)
            End Using

            Using A As New Archivio
                Dim Importa As New CU2018.frmImportaFile
                Importa.Show()
                Using R As New Risposte(DialogResult.OK)
                    Importa.Importa(File)
                    Assert.Equal({"Importazione file terminata."}, R.Messaggi.ToArray())
                End Using
                Dim Dopo As Dictionary(Of String, String) = Contenuto(A.Base)
                ' Comparing "key=value" strings makes a failure name the differing key. A key
                ' missing after import shows as "(assente)". The count check afterwards catches
                ' keys that exist only after import.
                For Each Voce As KeyValuePair(Of String, String) In Prima
                    Assert.Equal(Voce.Key & "=" & Voce.Value, Voce.Key & "=" & If(Dopo.ContainsKey(Voce.Key), Dopo(Voce.Key), "(assente)"))
                Next
                Assert.Equal(Prima.Count, Dopo.Count)
            End Using
        Finally
            IO.File.Delete(File)
        End Try
    End Sub

    ' The company, the cover page values the file carries, CT and every certificate row with its
    ' modules, keyed by table, PROGRESSIVO, MODULO and column; empty values left out.
    Private Shared Function Contenuto(ByVal Base As ADODB.Connection) As Dictionary(Of String, String)
        Dim Voci As New Dictionary(Of String, String)
        Dim rs As ADODB.Recordset
        Dim Chiave As String
        Dim Testo As String
        For Each Tabella As String In {"AB_AZIENDE", "AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "H", "L"}
            rs = Leggi(Base, "SELECT * FROM " & Tabella)
            Do While Not rs.EOF
                Chiave = Tabella
                ' AndAlso binds tighter than OrElse. D rows are keyed by PROGRESSIVO, the
                ' two-letter module tables by PROGRESSIVO and MODULO, and AB_AZIENDE,
                ' AB_FRONTESPIZIO and CT by table name alone. For example, the H row of recipient
                ' 2, module 1, gives keys such as "H/2/1.AU001004".
                If Tabella = "D" OrElse Tabella.Length <= 2 AndAlso Tabella <> "CT" Then Chiave &= "/" & rs.Fields("PROGRESSIVO").Value
                If Tabella.Length <= 2 AndAlso Tabella <> "CT" AndAlso Tabella <> "D" Then Chiave &= "/" & rs.Fields("MODULO").Value
                For Each Campo As ADODB.Field In rs.Fields
                    Select Case UCase(Campo.Name)
                        ' Not in the file: the keys, the free-text annotations (no 8-character
                        ' code), and the cover page's values the import sets itself.
                        Case "ID", "CODICEAZ", "ANNOTAZIONI", "INVIATO", "DATACREAZIONEMOD", "NG", "NH", "NL", "FIRMASTINT", "FIRMAST",
                             "PROTOCOLLO", "PROTOCOLLO_SOST_ANN", "IMPEGNO"
                            Continue For
                    End Select
                    Testo = Normale(Campo.Value)
                    ' Empty results are left out, so a value the file omits matches a null read
                    ' back after import.
                    If Testo <> "" Then Voci.Add(Chiave & "." & UCase(Campo.Name), Testo)
                Next
                rs.MoveNext()
            Loop
            rs.Close()
        Next
        Return Voci
    End Function

    Private Shared Function Leggi(ByVal Base As ADODB.Connection, ByVal Sql As String) As ADODB.Recordset
        Dim rs As New ADODB.Recordset
        ' A keyset cursor opened read-only is enough for the forward EOF loops and for reading the
        ' Fields of an empty result.
        rs.Open(Sql, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Return rs
    End Function

    ''' <summary>
    ''' Maps a value to what the file can carry. Null, False and zero become "", and True becomes
    ''' "1". Strings are trimmed, and other numbers use invariant formatting, so 3000.1 gives
    ''' "3000.1".
    ''' </summary>
    Private Shared Function Normale(ByVal Valore As Object) As String
        If Valore Is Nothing OrElse IsDBNull(Valore) Then Return ""
        If TypeOf Valore Is Boolean Then Return If(CBool(Valore), "1", "")
        If TypeOf Valore Is String Then Return Trim(Valore)
        If CDbl(Valore) = 0 Then Return ""
        Return CDbl(Valore).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ' The record layout the import reads: records of 1897 characters + "A" and CR LF, in the order
    ' A, B, C, D and its modules, Z; the cover page at fixed positions; from column 90 items of an
    ' 8-character code and a 16-character value: amounts right-aligned with a decimal comma, dates
    ' without "/", True as 1, empty/zero/False left out, longer texts going on in "+" items, and a
    ' module of more than 75 items going on in a further record of the same module.
    <Fact>
    Public Sub FileRispettaIlTracciatoDeiRecord()
        Using A As New Archivio
            Dim ID As Object = Modello(A)
            Dim File As String = Path.Combine(A.Cartella, "telematico.txt")
            Dim F As New CU2018.frmInvioTelematico
            ' The method takes the filing ID, the company code and the path, and returns True once
            ' the file is written.
            Assert.True(F.CreaFileTelematico(CLng(ID), "001", File))
            F.Dispose()

            Dim Testo As String = IO.File.ReadAllText(File)
            ' The trailing CR LF is trimmed before splitting. The rebuild check then proves that
            ' every record, the last included, ends with exactly one CR LF.
            Dim Righe() As String = Split(Testo.TrimEnd(vbCr, vbLf), vbCrLf)
            Assert.Equal(String.Join(vbCrLf, Righe) & vbCrLf, Testo)
            ' The expected sequence is: header records, then D, two G records and H for recipient
            ' 1, then D, H and L for recipient 2, then Z. G takes two records because it
            ' overflows.
            Assert.Equal("ABCDGGHDHLZ", String.Join("", Righe.Select(Function(Riga) Riga.Substring(0, 1))))
            For Each Riga As String In Righe
                ' Each record is 1897 characters plus the closing "A".
                Assert.Equal(1898, Riga.Length)
                Assert.EndsWith("A", Riga)
            Next

            Dim B As String = Righe(1)
            ' Mid is 1-based, so these are the B record's columns as the layout counts them.
            Assert.Equal(CF_AZIENDA, Trim(Mid(B, 2, 16)))
            Assert.Equal("ALFA COSTRUZIONI GENERALI SRL", Trim(Mid(B, 137, 60)))
            Assert.Equal("amministrazione@alfa.example", Trim(Mid(B, 197, 100)))
            Assert.Equal("1", Mid(B, 410, 1))
            Assert.Equal("", Trim(Mid(B, 92, 1)))

            Dim D1 As List(Of String) = Voci(Righe(3))
            Assert.Equal("BNCLCU85M41F205Z", Trim(Mid(Righe(3), 26, 16)))
            Assert.Equal("00001", Mid(Righe(3), 42, 5))
            ' Exactly 16 characters fit in an item's value. The rest of the name follows in an
            ' item with the same code whose value begins with "+".
            Assert.Contains("DA001004REGGIO NELL'EMIL", D1)
            Assert.Contains("DA001004+IA", D1)
            ' The date is written without slashes.
            Assert.Contains("DA002005" & "01081985", D1)
            Assert.Contains("DA002024CASTELNOVO NE' M", D1)
            Assert.Contains("DA002024+ONTI", D1)
            ' True is written as a right-aligned "1".
            Assert.Contains("DA003002" & "1".PadLeft(16), D1)
            ' These fields are empty, zero or False, so they must not appear.
            Assert.DoesNotContain(D1, Function(V) V.StartsWith("DA002010") OrElse V.StartsWith("DA002043"))

            Dim G1 As List(Of String) = Voci(Righe(4))
            Dim G2 As List(Of String) = Voci(Righe(5))
            ' The first G record holds the full 75 items. Both G records carry module number 1
            ' from column 18.
            Assert.Equal(75, G1.Count)
            Assert.Equal("00000001", Mid(Righe(4), 18, 8))
            Assert.Equal("00000001", Mid(Righe(5), 18, 8))
            Assert.Contains("DB001008" & "01012018", G1)
            Assert.Contains("DB001010" & "1".PadLeft(16), G1)
            ' The amount 1001.25 is written with a decimal comma and right-aligned in 16
            ' characters.
            Assert.Contains("DB001001" & "1001,25".PadLeft(16), G1)
            Assert.Contains("DC001004" & "99,5".PadLeft(16), G2)
            Assert.Contains("DN001001" & "AB", G2)
            Assert.DoesNotContain(G2, Function(V) V.StartsWith("DF001802") OrElse V.StartsWith("DB001009"))

            Dim L As List(Of String) = Voci(Righe(9))
            Assert.Contains("LB001006SAN GIOVANNI IN", L)
            Assert.Contains("LB001006+ PERSICETO", L)

            Dim Z As String = Righe(10)
            ' From column 16 the Z record holds six nine-digit fields, compared here as one
            ' string.
            Assert.Equal("000000001000000001000000002000000002000000002000000001", Mid(Z, 16, 54))
        End Using
    End Sub

    ' The items of a record, from column 90, without the padding of a text value.
    Private Shared Function Voci(ByVal Riga As String) As List(Of String)
        Dim Elenco As New List(Of String)
        ' There are 75 slots of 24 characters from column 90, ending at column 1889. Blank slots
        ' are skipped. RTrim strips the trailing padding of texts but keeps the leading spaces of
        ' right-aligned numbers.
        For k As Integer = 0 To 74
            If Trim(Mid(Riga, 90 + k * 24, 24)) <> "" Then Elenco.Add(RTrim(Mid(Riga, 90 + k * 24, 24)))
        Next
        Return Elenco
    End Function

End Class
