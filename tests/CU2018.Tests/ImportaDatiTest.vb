Imports System.Reflection
Imports CU2018

' The imports of frmInputAzienda and frmModello driven through the program's
' forms, on small files made here.
Public Class ImportaDatiTest

    Private Const CF_ROSSI As String = "RSSMRA80A01H501U"
    Private Const CF_VERDI As String = "VRDLGU75B02F205X"

    ' Each template frmImportaCSV writes has the column count its import requires (G 643,
    ' H 88, G notes 2, L 104) in a UTF-8 file with BOM; the specifications PDF is found.
    <Fact>
    Public Sub ModelliCsvHannoLeColonneRichiesteDallImport()
        Using A As New Archivio
            Dim F As frmImportaCSV = CU2018.My.MyProject.Forms.frmImportaCSV
            F.chkIntestazioneSuPrimaRigaCSV.Visible = False
            F.cmdImporta.Visible = False
            F.Show()
            Try
                For Each Caso As Tuple(Of RadioButton, Integer) In {Tuple.Create(Of RadioButton, Integer)(F.optQuadroG, 643), Tuple.Create(Of RadioButton, Integer)(F.optQuadroH, 88),
                                                                    Tuple.Create(Of RadioButton, Integer)(F.optQuadroGNote, 2), Tuple.Create(Of RadioButton, Integer)(F.optQuadroL, 104)}
                    Caso.Item1.Checked = True
                    Dim Modello As String = Path.Combine(A.Cartella, Caso.Item1.Name & ".csv")
                    Using R As New Risposte()
                        R.Finestra = Scegli(F.SaveFileDialogCSV, Modello)
                        F.cmdGeneraFileEsempio.PerformClick()
                        Assert.Equal({"Creazione file ultimata."}, R.Messaggi)
                    End Using
                    Assert.Equal({&HEF, &HBB, &HBF}, File.ReadAllBytes(Modello).Take(3).Select(Function(B) CInt(B)))
                    Dim Righe As String() = File.ReadAllLines(Modello)
                    Assert.Single(Righe)
                    Assert.Equal(Caso.Item2, Righe(0).Split(";"c).Length)
                Next
                Using R As New Risposte()
                    F.cmdSpecifiche.PerformClick()
                    Assert.DoesNotContain(R.Messaggi, Function(M) M.StartsWith("File non trovato"))
                End Using
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' A CSV file without the section's column count is refused and adds nothing; H, L and G
    ' rows become recipients with their section (an L row counts an L module, and its fourth
    ' block's flags are no internal order), and the G notes go into the G3 row of the same tax code.
    <Fact>
    Public Sub CsvImportaSoloFileConLeColonneRichieste()
        Using A As New Archivio
            Dim Modello As frmModello = ApriModello(A, "001", "0")
            Dim F As New frmImportaCSV
            F.Show()
            Try
                F.chkIntestazioneSuPrimaRigaCSV.Checked = False
                Dim Persona As Object() = {3, "M", 4, "01/01/1980", 5, "ROMA", 6, "RM", 14, "ROMA", 15, "RM", 16, "H501"}
                Importa(F, F.optQuadroH, Csv(A, "H87", 87, {0, CF_ROSSI, 1, "ROSSI", 24, "A", 27, "1000,00"}),
                        "Nel file sono presenti 87 colonne invece che le 88 richieste. File non conforme.")
                Assert.Equal(0, Modello.dsD.Tables("D").Rows.Count)
                Importa(F, F.optQuadroH, Csv(A, "H", 88, Persona.Concat({0, CF_ROSSI, 1, "ROSSI", 2, "MARIO", 24, "A", 27, "1000,00", 31, "1000,00", 32, "200,00"}).ToArray()), "Import terminato.")
                Importa(F, F.optQuadroL, Csv(A, "L", 104, Persona.Concat({0, CF_VERDI, 1, "VERDI", 2, "LUIGI", 24, "500,00", 87, "X"}).ToArray()), "Import terminato.")
                Importa(F, F.optQuadroG, Csv(A, "G", 643, Persona.Concat({0, "BNCLRA85M41F205X", 1, "BIANCHI", 2, "LAURA", 24, "15000,00", 25, "365"}).ToArray()), "Import terminato.")
                Importa(F, F.optQuadroGNote, Csv(A, "GNote", 2, {0, "BNCLRA85M41F205X", 1, "NOTA DI PROVA"}), "Import terminato.")
            Finally
                F.Dispose()
            End Try
            Try
                Dim D As DataRow() = Modello.dsD.Tables("D").Select("", "CF")
                Assert.Equal({"BNCLRA85M41F205X", CF_ROSSI, CF_VERDI}, D.Select(Function(R) CStr(R("CF"))))
                Assert.Equal({True, False, False}, D.Select(Function(R) CBool(R("QUADROG"))))
                Assert.Equal({False, True, False}, D.Select(Function(R) CBool(R("QUADROH"))))
                Assert.Equal({0, 1, 0}, D.Select(Function(R) CInt(R("NMODULIH"))))
                Assert.Equal({0, 0, 1}, D.Select(Function(R) CInt(R("NMODULIL"))))
                Assert.Equal(1000.0, CDbl(Modello.dsH.Tables("H").Rows(0)("AU001004")))
                Assert.Equal(500.0, CDbl(Modello.dsL.Tables("L").Rows(0)("LB001001")))
                Assert.Equal("", D(2)("ORDINEINTERNO"))
                Assert.Equal(15000.0, CDbl(Modello.dsG1.Tables("G1").Rows(0)("DB001001")))
                Assert.Equal("NOTA DI PROVA", Modello.dsG3.Tables("G3").Rows(0)("ANNOTAZIONI"))
            Finally
                Modello.Dispose()
            End Try
        End Using
    End Sub

    ' In a replacement filing, "Richiama" copies the ticked certificates of the ordinary filing,
    ' each under its own new progressive with all its G, H and L modules; saved, they belong to
    ' the new filing with type "1" and the anomaly flag.
    <Fact>
    Public Sub RichiamoCopiaLeCertificazioniOrdinarieNelModelloSostitutivo()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
            Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "001", "TIPOINVIO", "0", "NG", 1, "NH", 2, "NL", 1)
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "CF", CF_ROSSI, "COGNOME", "ROSSI", "TIPOINVIO", "0", "QUADROG", True, "QUADROH", True, "QUADROL", True, "NMODULIG", 1, "NMODULIH", 1, "NMODULIL", 1)
            A.Aggiungi("G1", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "MODULO", 1, "CF", CF_ROSSI, "DB001001", 25000.5)
            A.Aggiungi("G2", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "MODULO", 1, "CF", CF_ROSSI, "DC001047", True)
            A.Aggiungi("G3", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "MODULO", 1, "CF", CF_ROSSI, "DF001801", 7, "ANNOTAZIONI", "NOTA")
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "MODULO", 1, "CF", CF_ROSSI, "AU001001", "A", "AU001004", 1234.5)
            A.Aggiungi("L", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 4, "MODULO", 1, "CF", CF_ROSSI, "LB001001", 300)
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 9, "CF", CF_VERDI, "COGNOME", "VERDI", "TIPOINVIO", "0", "QUADROH", True, "NMODULIH", 1)
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "001", "PROGRESSIVO", 9, "MODULO", 1, "CF", CF_VERDI, "AU001001", "M", "AU001004", 99)

            Dim Modello As frmModello = ApriModello(A, "001", "1")
            Try
                Modello.txtDATAFIRMA.Text = "28/02/2018"
                Using R As New Risposte()
                    R.Finestra = Una(Of frmRicercaCU)(Sub(Ricerca)
                                                          For Riga As Integer = 0 To Ricerca.rptcD.RowCount - 1
                                                              Ricerca.rptcD.Row = Riga
                                                              Ricerca.rptcD.SelectedItems(0).GetRow().Cells(0).Value = True
                                                          Next
                                                          Ricerca.cmdOk.PerformClick()
                                                      End Sub)
                    Comando(Modello, "cmdRichiamaD")
                    Assert.Empty(R.Messaggi)
                End Using
                Assert.Equal(2, Modello.rptcD.RowCount)
                Using R As New Risposte()
                    Comando(Modello, "cmdSalva")
                    Assert.Empty(R.Messaggi)
                End Using
            Finally
                Modello.Dispose()
            End Try

            Dim Nuovo As String = " WHERE ID=" & CStr(Leggi(A, "SELECT ID FROM AB_FRONTESPIZIO WHERE TIPOINVIO='1'")) & " ORDER BY PROGRESSIVO"
            Assert.Equal("1|" & CF_ROSSI & "|1|True; 2|" & CF_VERDI & "|1|True", Righe(A, "SELECT PROGRESSIVO, CF, TIPOINVIO, DatoAnomalo FROM D" & Nuovo))
            Assert.Equal("1|25000,5", Righe(A, "SELECT PROGRESSIVO, DB001001 FROM G1" & Nuovo))
            Assert.Equal("1|True", Righe(A, "SELECT PROGRESSIVO, DC001047 FROM G2" & Nuovo))
            Assert.Equal("1|NOTA", Righe(A, "SELECT PROGRESSIVO, ANNOTAZIONI FROM G3" & Nuovo))
            Assert.Equal("1|300", Righe(A, "SELECT PROGRESSIVO, LB001001 FROM L" & Nuovo))
            Assert.Equal("1|1234,5; 2|99", Righe(A, "SELECT PROGRESSIVO, AU001004 FROM H" & Nuovo))
        End Using
    End Sub

    ' With the CU2017 setting naming last year's database, its recipients of this company
    ' come in without sections, flagged, with the 2018 residence left blank.
    <Fact>
    Public Sub PercipientiDellAnnoPrecedente()
        Using A As New Archivio
            Dim Precedente As String = Path.Combine(A.Cartella, "CU2017.db")
            Dim Colonne As String = "CodiceAz, CF, COGNOME, NOME, SESSO, DATANASCITA, COMUNENASCITA, PRNASCITA, CATECORIEPARTICOLARI, EVENTIECCEZ, CASIDIESCLUSIONE, COMUNE2017, PR2017, CODICECOMUNE2017, FUSIONECOMUNI2017, COMUNE2018, RCF, ECF, ELOCALITA, EINDIRIZZO, ENORESSHUMAKER, ECODICESTATO, ORDINEINTERNO"
            Archivietto(Precedente, "D", Colonne,
                        {"001", CF_ROSSI, "ROSSI", "MARIO", "M", "01/01/1980", "ROMA", "RM", "", "0", "", "MILANO", "MI", "F205", "", "MILANO", "", "", "", "", False, "", "A1"},
                        {"002", CF_VERDI, "VERDI", "LUIGI", "M", "02/02/1975", "MILANO", "MI", "", "0", "", "", "", "", "", "", "", "", "", "", False, "", ""})
            Using New Impostazione("CU2017", "Costanti", "Connessione", Precedente)
                Dim Modello As frmModello = ApriModello(A, "001", "0")
                Try
                    Comando(Modello, "cmdImportaPercipienti")
                    Dim D As DataRow = Modello.dsD.Tables("D").Rows.Cast(Of DataRow).Single()
                    Assert.Equal({CF_ROSSI, "ROSSI", "MILANO", "F205", "", "A1"}, {"CF", "COGNOME", "COMUNE2017", "CODICECOMUNE2017", "COMUNE2018", "ORDINEINTERNO"}.Select(Function(C) CStr(D(C))))
                    Assert.True(CBool(D("DatoAnomalo")))
                    Assert.False(CBool(D("QUADROG")) OrElse CBool(D("QUADROH")) OrElse CBool(D("QUADROL")))
                Finally
                    Modello.Dispose()
                End Try
            End Using
        End Using
    End Sub

    ' With the AbaAziendale setting an empty company list offers the Abaco companies; both ticked,
    ' the first is added under its Abaco code and marked Abaco, and the second, a further company,
    ' is refused by the one-company licence, then and when the import is offered again.
    <Fact>
    Public Sub AziendeAbacoImportateEntroLaLicenza()
        Using A As New Archivio
            Abaco(A)
            Using New Impostazione("AbaAziendale", "Costanti", "CartellaProgramma", A.Cartella)
                Dim Lista As frmInputAzienda = CU2018.My.MyProject.Forms.frmInputAzienda
                Try
                    Using R As New Risposte(DialogResult.Yes)
                        R.Finestra = Una(Of frmImportAziendaAbaco)(Sub(F) F.cmdImporta.PerformClick())
                        Lista.Show()
                        Assert.Equal({"Vuoi importare le aziende di Abaco Enterprise?", "La versione in uso gestisce una sola azienda.", "Aziende importate: 1"}, R.Messaggi)
                    End Using
                    Assert.Equal(1, Lista.rptcLista.RowCount)
                    ' Offered again, the stored company is left out and the other is still refused.
                    Using R As New Risposte()
                        R.Finestra = Una(Of frmImportAziendaAbaco)(Sub(F) F.cmdImporta.PerformClick())
                        Lista.cmdImportaAbaco.PerformClick()
                        Assert.Equal({"La versione in uso gestisce una sola azienda.", "Aziende importate: 0"}, R.Messaggi)
                    End Using
                Finally
                    Lista.Dispose()
                End Try
            End Using
            Assert.Equal("ABA1|01234567897|ALFA SRL|False|True", Righe(A, "SELECT CodiceAz, CF, RS, Persona, ABACO FROM AB_AZIENDE"))
        End Using
    End Sub

    ' An Abaco company's 2017 withholdings become one H recipient per recipient and tax code,
    ' amounts summed (2016 left out), names from AnaPerFis, birth data from the tax code (the town
    ' through the municipalities table); a complete recipient is not flagged.
    <Fact>
    Public Sub QuadroHDaAbacoSommaIMovimentiDel2017()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "ABA2", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL", "ABACO", True)
            A.Aggiungi("_COMUNI", "COMUNE", "ROMA", "PR", "RM", "CODICECOMUNE", "H501")
            Abaco(A)
            Using New Impostazione("AbaAziendale", "Costanti", "CartellaProgramma", A.Cartella)
                basModulo.AziendaAbaco = True
                Dim Modello As frmModello = ApriModello(A, "ABA2", "0")
                Try
                    Using R As New Risposte()
                        Comando(Modello, "cmdImportDaJalvevio")
                        Assert.Empty(R.Messaggi)
                    End Using
                    Dim D As DataRow = Modello.dsD.Tables("D").Rows.Cast(Of DataRow).Single()
                    Assert.Equal({CF_ROSSI, "ROSSI", "MARIO", "01/01/1980", "ROMA", "RM", "ROMA", "H501"},
                                 {"CF", "COGNOME", "NOME", "DATANASCITA", "COMUNENASCITA", "PRNASCITA", "COMUNE2018", "CODICECOMUNE2018"}.Select(Function(C) CStr(D(C))))
                    Assert.False(CBool(D("DatoAnomalo")))
                    Dim H As DataRow = Modello.dsH.Tables("H").Rows.Cast(Of DataRow).Single()
                    Assert.Equal({"10", "1500", "1500", "300"}, {"AU001001", "AU001004", "AU001008", "AU001009"}.Select(Function(C) CStr(H(C))))
                Finally
                    basModulo.AziendaAbaco = False
                    Modello.Dispose()
                End Try
            End Using
        End Using
    End Sub

    ' The Abaco database stand-in beside the test database: two companies, and for company ABA2
    ' one recipient with two 2017 withholdings and one of 2016.
    Private Shared Sub Abaco(ByVal A As Archivio)
        Dim File As String = Path.Combine(A.Cartella, "Abaco.db")
        Archivietto(File, "Aziende", "CODICEAZ, CF, PERSONA BOOLEAN, COGNOME, NOME, RAGIONESOCIALE, COMUNE, PROVINCIA, CAP, INDIRIZZO",
                    {"ABA1", "01234567897", False, "", "", "ALFA SRL", "ROMA", "RM", "00100", "VIA ROMA 1"},
                    {"ABA2", CF_ROSSI, True, "ROSSI", "MARIO", "", "ROMA", "RM", "00100", "VIA APPIA 2"})
        Dim Movimento As String = "CODICEAZ, CodiceAna, TipoTributo, DataOperazione, AzioneSuRitenuta, TotaleCorrisposto REAL, SommaNonSoggetta REAL, QuotaProvvigioni REAL, SommaNonSoggettaConv REAL, SpeseAnticipate REAL, Imponibile REAL, ImportoRitenuta REAL, RitenutaSospesa REAL"
        Archivietto(File, "MovRA", Movimento,
                    {"ABA2", "F1", "1040", "2017-03-31", "R", 1000, 0, 0, 0, 0, 1000, 200, 0},
                    {"ABA2", "F1", "1040", "2017-06-30", "R", 500, 0, 0, 0, 0, 500, 100, 0},
                    {"ABA2", "F1", "1040", "2016-06-30", "R", 999, 0, 0, 0, 0, 999, 99, 0})
        Archivietto(File, "Anagrafiche", "CodiceAna, CodiceFiscale, RagioneSociale, Nome, Comune, Provincia", {"F1", CF_ROSSI, "ROSSI MARIO", "", "ROMA", "RM"})
        Archivietto(File, "AnaPerFis", "CodiceAna, CodiceFiscale, Cognome, Nome, Sesso, DataNascita, ComuneNascita, ProvinciaNascita, Comune, Provincia",
                    {"F1", CF_ROSSI, "ROSSI", "MARIO", "M", "1980-01-01", "ROMA", "RM", "ROMA", "RM"})
    End Sub

    ' A table in an SQLite file (made when missing), filled with one row per array of values.
    Private Shared Sub Archivietto(ByVal File As String, ByVal Tabella As String, ByVal Colonne As String, ByVal ParamArray Righe()() As Object)
        Dim Base As New ADODB.Connection
        Base.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File)
        Base.Execute("CREATE TABLE " & Tabella & " (" & Colonne & ")")
        Dim Nomi As String() = Colonne.Split(","c).Select(Function(C) C.Trim().Split(" "c)(0)).ToArray()
        Dim R As New ADODB.Recordset
        R.Open("SELECT * FROM " & Tabella, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        For Each Riga As Object() In Righe
            R.AddNew()
            For i As Integer = 0 To Nomi.Length - 1
                R.Fields(Nomi(i)).Value = Riga(i)
            Next
            R.Update()
        Next
        R.Close()
        Base.Close()
    End Sub

    ' frmModello opened on a new filing of the given type for a company, as frmGestioneModello
    ' opens it.
    Private Shared Function ApriModello(ByVal A As Archivio, ByVal Azienda As String, ByVal Tipo As String) As frmModello
        basModulo.CodAnaAzienda = Azienda
        Dim Modello As frmModello = CU2018.My.MyProject.Forms.frmModello
        Modello.CreaColonne(Tipo, 0)
        Modello.RichiamaModelloEsistente(0)
        Modello.Show()
        Return Modello
    End Function

    ' Runs a command of frmModello as a click on its menu or toolbar item does.
    Private Shared Sub Comando(ByVal Modello As frmModello, ByVal Chiave As String)
        Dim Voce As ToolStripItem = Voci(Modello.UiCommandBarMenu.Items).Concat(Voci(Modello.UiCommandBarBottoni.Items)).First(
            Function(V) TypeOf V.Tag Is Janus.Windows.UI.CommandBars.UICommand AndAlso CType(V.Tag, Janus.Windows.UI.CommandBars.UICommand).Key = Chiave)
        Assert.True(Voce.Enabled, Chiave & " is disabled")
        Voce.PerformClick()
    End Sub

    Private Shared Function Voci(ByVal Elenco As ToolStripItemCollection) As List(Of ToolStripItem)
        Voci = New List(Of ToolStripItem)
        For Each V As ToolStripItem In Elenco
            Voci.Add(V)
            If TypeOf V Is ToolStripDropDownItem Then Voci.AddRange(Voci(CType(V, ToolStripDropDownItem).DropDownItems))
        Next
    End Function

    ' Answers a file dialog of the program with a path, as typing it and pressing Open/Save does.
    Private Shared Function Scegli(ByVal Dialogo As FileDialog, ByVal Percorso As String) As Func(Of Form, Boolean)
        Dim Privato As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Return Function(F)
                   If F IsNot GetType(CommonDialog).GetField("form", Privato).GetValue(Dialogo) Then Return False
                   CType(GetType(FileDialog).GetField("fileNameComboBox", Privato).GetValue(Dialogo), ComboBox).Text = Percorso
                   CType(GetType(FileDialog).GetField("openSaveButton", Privato).GetValue(Dialogo), Button).PerformClick()
                   Return True
               End Function
    End Function

    ' Acts once on the first modal form of type T, after the helper's tick, so that message boxes
    ' the action opens are answered too.
    Private Shared Function Una(Of T As Form)(ByVal Azione As Action(Of T)) As Func(Of Form, Boolean)
        Dim Fatto As Boolean = False
        Return Function(F)
                   If Fatto OrElse TypeOf F IsNot T Then Return False
                   Fatto = True
                   F.BeginInvoke(New Action(Sub() Azione(CType(F, T))))
                   Return True
               End Function
    End Function

    ' A ";" CSV file of one row with the given number of columns, values at the given indexes.
    Private Shared Function Csv(ByVal A As Archivio, ByVal Nome As String, ByVal Colonne As Integer, ByVal Valori As Object()) As String
        Dim Campi(Colonne - 1) As String
        For i As Integer = 0 To Valori.Length - 1 Step 2
            Campi(CInt(Valori(i))) = CStr(Valori(i + 1))
        Next
        Dim Percorso As String = Path.Combine(A.Cartella, Nome & ".csv")
        File.WriteAllText(Percorso, String.Join(";", Campi) & vbCrLf)
        Return Percorso
    End Function

    ' frmImportaCSV's import of one section from a file, with the message it ends with.
    Private Shared Sub Importa(ByVal F As frmImportaCSV, ByVal Sezione As RadioButton, ByVal Percorso As String, ByVal Messaggio As String)
        Sezione.Checked = True
        Using R As New Risposte()
            R.Finestra = Scegli(F.OpenFileDialogCSV, Percorso)
            F.cmdImporta.PerformClick()
            Assert.Equal({Messaggio}, R.Messaggi)
        End Using
    End Sub

    ' The rows of a query, values joined by "|" and rows by ",".
    Private Shared Function Righe(ByVal A As Archivio, ByVal Sql As String) As String
        Dim Testo As New List(Of String)
        Dim R As New ADODB.Recordset
        R.Open(Sql, A.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not R.EOF
            Testo.Add(String.Join("|", R.Fields.Cast(Of ADODB.Field).Select(Function(C) CStr(C.Value))))
            R.MoveNext()
        Loop
        R.Close()
        Return String.Join("; ", Testo)
    End Function

    Private Shared Function Leggi(ByVal A As Archivio, ByVal Sql As String) As Object
        Dim R As New ADODB.Recordset
        R.Open(Sql, A.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Leggi = R.Fields(0).Value
        R.Close()
    End Function

    ' A setting of the program's registry for the length of a test, the previous value restored.
    Private Class Impostazione
        Implements IDisposable

        Private ReadOnly Chiave As String()
        Private ReadOnly Prima As String

        Public Sub New(ByVal Applicazione As String, ByVal Sezione As String, ByVal Nome As String, ByVal Valore As String)
            Chiave = {Applicazione, Sezione, Nome}
            Prima = GetSetting(Applicazione, Sezione, Nome, "")
            SaveSetting(Applicazione, Sezione, Nome, Valore)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Prima = "" Then DeleteSetting(Chiave(0), Chiave(1), Chiave(2)) Else SaveSetting(Chiave(0), Chiave(1), Chiave(2), Prima)
        End Sub
    End Class

End Class
