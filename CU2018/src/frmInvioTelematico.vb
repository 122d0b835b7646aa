Imports ADODB
Imports ZallaFenGestioneErrore

''' <summary>
''' Creates the telematic file of one filing of a company, in the fixed-record layout that
''' frmImportaFile reads, and marks the filing as sent (AB_FRONTESPIZIO.INVIATO). Nothing is sent over
''' a network. Closing the form goes back to the company list.
''' </summary>
Public Class frmInvioTelematico

    ' A record is 1897 characters, then "A" and CR LF. From column 90 it holds up to 75 items of 24
    ' characters: an 8-character field code (the column's name) and a 16-character value.
    Private Const LUNGHEZZA_RECORD As Integer = 1897
    Private Const CAMPI_PER_RECORD As Integer = 75
    ' Text fields of section G that hold a date (written "ddmmyyyy") or a month/year ("mmyy").
    Private Const CAMPI_DATA_G As String = "DB001008 DB001009 DB001415 DC001073 DC001074 DF001814 DF001815"

    Private Caricamento As Boolean = False

    Private Sub frmInvioTelematico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Errore
        Dim rs As ADODB.Recordset
        Dim Aziende As New DataTable
        Dim Nome As String

        Aziende.Columns.Add("CodiceAz")
        Aziende.Columns.Add("CF")
        Aziende.Columns.Add("Descrizione")
        rs = ApriRecordset("SELECT * FROM AB_AZIENDE ORDER BY CodiceAz", LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            If CBool(rs.Fields("Persona").Value) Then
                Nome = Trim(rs.Fields("COGNOME").Value & " " & rs.Fields("NOME").Value)
            Else
                Nome = rs.Fields("RS").Value & ""
            End If
            Aziende.Rows.Add(rs.Fields("CodiceAz").Value & "", rs.Fields("CF").Value & "", rs.Fields("CF").Value & " - " & Nome)
            rs.MoveNext()
        Loop
        rs.Close()

        ' The company of the list or of the filing just left comes preselected.
        Caricamento = True
        cmbAzienda.DisplayMember = "Descrizione"
        cmbAzienda.ValueMember = "CodiceAz"
        cmbAzienda.DataSource = Aziende
        cmbAzienda.SelectedValue = CodAnaAzienda
        If cmbAzienda.SelectedIndex = -1 AndAlso Aziende.Rows.Count > 0 Then cmbAzienda.SelectedIndex = 0
        Caricamento = False
        CambioAzienda()
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " frmInvioTelematico_Load") <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub cmbAzienda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAzienda.SelectedIndexChanged
        If Not Caricamento Then CambioAzienda()
    End Sub

    ''' <summary>
    ''' Lists the filings of the chosen company and proposes the file CU2018_(CF).txt on the Desktop.
    ''' The last filing not yet sent is selected (a filing saved just before is one), else the last.
    ''' </summary>
    Private Sub CambioAzienda()
        On Error GoTo Errore
        Dim rs As ADODB.Recordset
        Dim Riga As ListViewItem
        Dim Scelta As ListViewItem = Nothing

        lstModelli.Items.Clear()
        txtPercorso.Text = ""
        If cmbAzienda.SelectedIndex = -1 Then Exit Sub

        rs = ApriRecordset("SELECT ID, TIPOINVIO, DATACREAZIONEMOD, INVIATO FROM AB_FRONTESPIZIO WHERE CodiceAz=? ORDER BY ID", LockTypeEnum.adLockReadOnly, cmbAzienda.SelectedValue)
        Do While Not rs.EOF
            Riga = lstModelli.Items.Add(CStr(rs.Fields("ID").Value))
            Riga.Tag = rs.Fields("ID").Value
            If rs.Fields("TIPOINVIO").Value & "" = "0" Then
                Riga.SubItems.Add("Ordinario")
            Else
                Riga.SubItems.Add("Sostitutivo / annullamento")
            End If
            If IsDate(rs.Fields("DATACREAZIONEMOD").Value) Then
                Riga.SubItems.Add(Format(CDate(rs.Fields("DATACREAZIONEMOD").Value), "dd/MM/yyyy"))
            Else
                Riga.SubItems.Add("")
            End If
            If CBool(rs.Fields("INVIATO").Value) Then
                Riga.SubItems.Add("Sì")
            Else
                Riga.SubItems.Add("No")
                Scelta = Riga
            End If
            rs.MoveNext()
        Loop
        rs.Close()

        If Scelta Is Nothing AndAlso lstModelli.Items.Count > 0 Then Scelta = lstModelli.Items(lstModelli.Items.Count - 1)
        If Scelta IsNot Nothing Then Scelta.Selected = True
        txtPercorso.Text = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), "CU2018_" & CType(cmbAzienda.SelectedItem, DataRowView)("CF") & ".txt")
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " CambioAzienda") <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub cmdSfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSfoglia.Click
        If Trim(txtPercorso.Text) <> "" Then
            SaveFileDialog.InitialDirectory = IO.Path.GetDirectoryName(txtPercorso.Text)
            SaveFileDialog.FileName = IO.Path.GetFileName(txtPercorso.Text)
        End If
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then txtPercorso.Text = SaveFileDialog.FileName
    End Sub

    Private Sub cmdCreaFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreaFile.Click
        If lstModelli.SelectedItems.Count = 0 Then
            MsgBox("Selezionare il modello.", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If
        If Trim(txtPercorso.Text) = "" Then
            MsgBox("Indicare il file da creare.", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        If CreaFileTelematico(CLng(lstModelli.SelectedItems(0).Tag), cmbAzienda.SelectedValue, txtPercorso.Text) Then
            lstModelli.SelectedItems(0).SubItems(3).Text = "Sì"
            MsgBox("File telematico creato: " & txtPercorso.Text, MsgBoxStyle.Information, Me.Text)
        End If
    End Sub

    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        Me.Close()
    End Sub

    Private Sub frmInvioTelematico_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The company list comes back: the process ends when its last form closes.
        frmInputAzienda.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the telematic file of filing ID of company CodiceAz to Percorso and sets the filing's
    ''' INVIATO. Records: A (supplier), B (company and cover page), C (when the filing has a CT row),
    ''' then for each recipient by PROGRESSIVO its D record followed by one G, H or L record per
    ''' module (more when the items do not fit in one), and Z (record counts). False, after a
    ''' message, when the filing or the company is missing or the filing has no certificates.
    ''' </summary>
    Public Function CreaFileTelematico(ByVal ID As Long, ByVal CodiceAz As String, ByVal Percorso As String) As Boolean
        On Error GoTo Errore
        Dim rsAz As ADODB.Recordset
        Dim rsF As ADODB.Recordset
        Dim rsD As ADODB.Recordset
        Dim rs As ADODB.Recordset
        Dim Righe As New List(Of String)
        Dim Moduli As SortedDictionary(Of String, List(Of String))
        Dim Elementi As List(Of String)
        Dim R() As Char
        Dim CF As String
        Dim Chiave As String

        rsAz = ApriRecordset("SELECT * FROM AB_AZIENDE WHERE CodiceAz=?", LockTypeEnum.adLockReadOnly, CodiceAz)
        rsF = ApriRecordset("SELECT * FROM AB_FRONTESPIZIO WHERE ID=? AND CodiceAz=?", LockTypeEnum.adLockOptimistic, ID, CodiceAz)
        rsD = ApriRecordset("SELECT * FROM D WHERE ID=? ORDER BY PROGRESSIVO", LockTypeEnum.adLockReadOnly, ID)
        If rsAz.EOF OrElse rsF.EOF OrElse rsD.EOF Then
            MsgBox("Il modello non esiste o non contiene certificazioni.", MsgBoxStyle.Exclamation, Me.Text)
            Return False
        End If
        CF = Trim(rsAz.Fields("CF").Value & "")

        'A: the supplier, the intermediary if there is one, else the company
        R = NuovoRecord("A", "")
        If Trim(rsAz.Fields("INTCF").Value & "") = "" Then
            Metti(R, 21, 2, "01")
            Metti(R, 23, 16, CF)
        Else
            Metti(R, 21, 2, "10")
            Metti(R, 23, 16, rsAz.Fields("INTCF").Value)
        End If
        ScriviRecord(Righe, R, Nothing)

        'B: the company and the cover page, at the positions Importa reads into BDato
        R = NuovoRecord("B", CF)
        Metti(R, 18, 8, "00000001")
        If rsF.Fields("TIPOINVIO").Value & "" <> "0" Then Metti(R, 92, 1, "1")
        If CBool(rsAz.Fields("Persona").Value) Then
            Metti(R, 93, 24, rsAz.Fields("COGNOME").Value)
            Metti(R, 117, 20, rsAz.Fields("NOME").Value)
        Else
            Metti(R, 137, 60, rsAz.Fields("RS").Value)
        End If
        Metti(R, 197, 100, rsAz.Fields("EMAIL").Value)
        Metti(R, 297, 12, rsAz.Fields("TEL_FAX").Value)
        If Val(rsF.Fields("EVENTIECCEZIONALI").Value & "") <> 0 Then Metti(R, 309, 1, rsF.Fields("EVENTIECCEZIONALI").Value)
        Metti(R, 310, 16, rsAz.Fields("RCF").Value)
        Metti(R, 326, 2, rsAz.Fields("RCODICECARICA").Value)
        Metti(R, 328, 24, rsAz.Fields("RCOGNOME").Value)
        Metti(R, 352, 20, rsAz.Fields("RNOME").Value)
        Metti(R, 372, 11, rsAz.Fields("RCFRS").Value)
        ' One count only: the import gives it to NG, NH and NL.
        Metti(R, 402, 8, Format(Val(rsF.Fields("NG").Value & ""), "00000000"))
        If CBool(rsF.Fields("CT").Value) Then Metti(R, 410, 1, "1")
        Metti(R, 412, 16, rsAz.Fields("INTCF").Value)
        Metti(R, 428, 1, rsF.Fields("TIPO_IMPEGNO").Value)
        Metti(R, 429, 8, Replace(rsF.Fields("DATAIMPEGNO").Value & "", "/", ""))
        ScriviRecord(Righe, R, Nothing)

        'C: the CT row
        rs = ApriRecordset("SELECT * FROM CT WHERE ID=?", LockTypeEnum.adLockReadOnly, ID)
        If Not rs.EOF Then
            Elementi = New List(Of String)
            AggiungiCampi(Elementi, rs, "CT001002 CELLULARE,CT001003 EMAIL,CT002001 FISCONLINE,CT002002 CODSEDEENTRATEL,CT003001 INTCF,CT003002 INTCODSEDEENTRATEL,CT003003 INTCELLULARE,CT003004 INTEMAIL")
            ScriviRecord(Righe, NuovoRecord("C", CF), Elementi)
        End If
        rs.Close()

        Do While Not rsD.EOF
            'D: the recipient, with the company's address and the signature of the cover page
            R = NuovoRecord("D", CF)
            Metti(R, 18, 8, "00000001")
            Metti(R, 26, 16, rsD.Fields("CF").Value)
            Metti(R, 42, 5, Format(rsD.Fields("PROGRESSIVO").Value, "00000"))
            Metti(R, 47, 17, rsD.Fields("PROTOCOLLO_SOST_ANN").Value)
            Metti(R, 64, 6, rsD.Fields("PROTOCOLLO").Value)
            Select Case rsD.Fields("TIPOINVIO").Value & ""
                Case "1" : Metti(R, 84, 1, "S")
                Case "2" : Metti(R, 84, 1, "A")
            End Select
            Elementi = New List(Of String)
            AggiungiCampi(Elementi, rsAz, "DA001004 COMUNE,DA001005 PR,DA001006 CAP,DA001007 INDIRIZZO,DA001008 TEL_FAX,DA001009 EMAIL,DA001010 CODICEATTIVITA,DA001011 CODICESEDE")
            AggiungiCampi(Elementi, rsD, "DA002001 CF,DA002002 COGNOME,DA002003 NOME,DA002004 SESSO,DA002005 DATANASCITA,DA002006 COMUNENASCITA,DA002007 PRNASCITA," &
                          "DA002008 CATECORIEPARTICOLARI,DA002009 EVENTIECCEZ,DA002010 CASIDIESCLUSIONE,DA002020 COMUNE2017,DA002021 PR2017,DA002022 CODICECOMUNE2017," &
                          "DA002023 FUSIONECOMUNI2017,DA002024 COMUNE2018,DA002025 PR2018,DA002026 CODICECOMUNE2018,DA002027 FUSIONECOMUNI2018,DA002030 RCF," &
                          "DA002040 ECF,DA002041 ELOCALITA,DA002042 EINDIRIZZO,DA002043 ENORESSHUMAKER,DA002044 ECODICESTATO")
            AggiungiCampi(Elementi, rsF, "DA003001 DATAFIRMA,DA003002 FIRMA")
            ScriviRecord(Righe, R, Elementi)

            'G, H, L: one set of items per module; the G1, G2 and G3 rows of a module make one G module
            Moduli = New SortedDictionary(Of String, List(Of String))
            For Each Tabella As String In New String() {"G1", "G2", "G3", "H", "L"}
                rs = ApriRecordset("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=? ORDER BY MODULO", LockTypeEnum.adLockReadOnly, ID, rsD.Fields("PROGRESSIVO").Value)
                Do While Not rs.EOF
                    Chiave = Strings.Left(Tabella, 1) & Format(rs.Fields("MODULO").Value, "00000000")
                    If Not Moduli.ContainsKey(Chiave) Then Moduli.Add(Chiave, New List(Of String))
                    For Each Campo As ADODB.Field In rs.Fields
                        ' The section columns have 8-character names; ANNOTAZIONI has no code.
                        If Len(Campo.Name) = 8 AndAlso CampoQuadro(Campo.Name) IsNot Nothing Then
                            AggiungiCampo(Moduli(Chiave), UCase(Campo.Name), Campo.Value, InStr(CAMPI_DATA_G, UCase(Campo.Name)) > 0)
                        End If
                    Next
                    rs.MoveNext()
                Loop
                rs.Close()
            Next
            For Each Modulo As KeyValuePair(Of String, List(Of String)) In Moduli
                R = NuovoRecord(Strings.Left(Modulo.Key, 1), CF)
                Metti(R, 18, 8, Mid(Modulo.Key, 2))
                Metti(R, 26, 16, rsD.Fields("CF").Value)
                Metti(R, 42, 5, Format(rsD.Fields("PROGRESSIVO").Value, "00000"))
                ScriviRecord(Righe, R, Modulo.Value)
            Next
            rsD.MoveNext()
        Loop
        rsD.Close()
        rsAz.Close()

        'Z: the numbers of B, C, D, G, H and L records
        R = NuovoRecord("Z", "")
        Metti(R, 16, 9, NumeroRecord(Righe, "B"))
        Metti(R, 25, 9, NumeroRecord(Righe, "C"))
        Metti(R, 34, 9, NumeroRecord(Righe, "D"))
        Metti(R, 43, 9, NumeroRecord(Righe, "G"))
        Metti(R, 52, 9, NumeroRecord(Righe, "H"))
        Metti(R, 61, 9, NumeroRecord(Righe, "L"))
        ScriviRecord(Righe, R, Nothing)

        ' Windows line endings, as the file is read line by line.
        IO.File.WriteAllText(Percorso, String.Join(vbCrLf, Righe.ToArray()) & vbCrLf, New System.Text.UTF8Encoding(False))

        rsF.Fields("INVIATO").Value = True
        rsF.Update()
        rsF.Close()
        Return True
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " CreaFileTelematico", False) = "N" Then End
        Return False
    End Function

    ''' <summary>
    ''' Adds the items of the columns named in Elenco ("code column" pairs separated by ","), read
    ''' from the current row of rs. Columns whose name starts with DATA hold dates.
    ''' </summary>
    Private Sub AggiungiCampi(ByVal Elementi As List(Of String), ByVal rs As ADODB.Recordset, ByVal Elenco As String)
        Dim Parti() As String
        For Each Coppia As String In Split(Elenco, ",")
            Parti = Split(Trim(Coppia), " ")
            AggiungiCampo(Elementi, Parti(0), rs.Fields(Parti(1)).Value, Strings.Left(Parti(1), 4) = "DATA")
        Next
    End Sub

    ''' <summary>
    ''' Adds the items of one value: the 8-character code, then the value in 16 characters. Null,
    ''' empty text, zero and False are left out, as the import's defaults give them
    ''' back. True is "1"; numbers are right-aligned with a decimal comma ("1234,5"); a date loses
    ''' its "/" ("31/12/2018" -> "31122018", "12/18" -> "1218"). A longer text goes on in further
    ''' items of the same code, each starting with "+"; no piece ends with a space, because the
    ''' import trims every value before joining the pieces.
    ''' </summary>
    Private Sub AggiungiCampo(ByVal Elementi As List(Of String), ByVal Codice As String, ByVal Valore As Object, ByVal Data As Boolean)
        Dim Testo As String
        Dim Pezzo As String
        Dim Segno As String = ""

        Codice = Codice.PadRight(8)
        If Valore Is Nothing OrElse IsDBNull(Valore) Then Exit Sub
        If TypeOf Valore Is Boolean Then
            If CBool(Valore) Then Elementi.Add(Codice & "1".PadLeft(16))
        ElseIf TypeOf Valore Is String Then
            Testo = Trim(Valore)
            If Data Then Testo = Replace(Testo, "/", "")
            Do While Testo <> ""
                Pezzo = Strings.Left(Testo, 16 - Len(Segno))
                If Len(Testo) > Len(Pezzo) AndAlso RTrim(Pezzo) <> "" Then Pezzo = RTrim(Pezzo)
                Elementi.Add(Codice & (Segno & Pezzo).PadRight(16))
                Testo = Mid(Testo, Len(Pezzo) + 1)
                Segno = "+"
            Loop
        ElseIf IsNumeric(Valore) Then
            If CDbl(Valore) <> 0 Then
                Elementi.Add(Codice & Replace(CDbl(Valore).ToString("0.##########", Globalization.CultureInfo.InvariantCulture), ".", ",").PadLeft(16))
            End If
        End If
    End Sub

    Private Function NuovoRecord(ByVal Tipo As String, ByVal CF As String) As Char()
        Dim R() As Char = Space(LUNGHEZZA_RECORD).ToCharArray()
        Metti(R, 1, 1, Tipo)
        Metti(R, 2, 16, CF)
        Return R
    End Function

    ''' <summary>
    ''' Writes Valore, trimmed and cut to Lunghezza, left-aligned at column Posizione (from 1) of R.
    ''' </summary>
    Private Sub Metti(ByVal R() As Char, ByVal Posizione As Integer, ByVal Lunghezza As Integer, ByVal Valore As Object)
        Dim Testo As String = Strings.Left(Trim(Valore & ""), Lunghezza)
        Testo.CopyTo(0, R, Posizione - 1, Len(Testo))
    End Sub

    ''' <summary>
    ''' Adds the records of header R with Elementi, 75 items each from column 90; the items that do
    ''' not fit go on in further records with the same header. A header without items is one record.
    ''' </summary>
    Private Sub ScriviRecord(ByVal Righe As List(Of String), ByVal R() As Char, ByVal Elementi As List(Of String))
        Dim Record() As Char
        Dim i As Integer = 0
        Dim k As Integer

        If Elementi Is Nothing Then Elementi = New List(Of String)
        Do
            Record = CType(R.Clone(), Char())
            For k = 0 To CAMPI_PER_RECORD - 1
                If i >= Elementi.Count Then Exit For
                Elementi(i).CopyTo(0, Record, 89 + k * 24, 24)
                i += 1
            Next
            Righe.Add(New String(Record) & "A")
        Loop While i < Elementi.Count
    End Sub

    Private Function NumeroRecord(ByVal Righe As List(Of String), ByVal Tipo As String) As String
        Dim N As Integer = 0
        For Each Riga As String In Righe
            If Strings.Left(Riga, 1) = Tipo Then N += 1
        Next
        Return Format(N, "000000000")
    End Function

End Class
