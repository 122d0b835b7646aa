' Imports a semicolon-delimited CSV of Quadro L data into the model grid, adding one grid row per
' CSV line. ImportaL asks for a file, loads it with Chilkat.Csv and rejects it unless it has
' exactly 104 columns. For each row it calls SvuotaDati, fills the shared Dato array and the
' LB001001..LB001416 fields from fixed column positions, stores an anomaly flag in Dato(24) and
' passes the row to frmModello.AggiungiRiga. The form stays disabled with a wait cursor during the
' loop. Filtering and the anomaly label on frmModello are refreshed once after the last row.
Option Strict Off
Option Explicit On

Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the selected file row by row and returns nothing. Its results are the rows added
    ''' through frmModello.AggiungiRiga, built from form-level state (Dato, NModuloQ*, LB001xxx)
    ''' that is overwritten on every row, so that state must not be relied on between iterations.
    ''' </summary>
    Private Sub ImportaL()
        ' Any runtime error, including a failing cell read or conversion, jumps to errorH, which
        ' may resume at the statement after the one that failed.
        On Error GoTo errorH

        Dim AddPath As String
        AddPath = My.Application.Info.DirectoryPath & "\"
        Dim CSV As Chilkat.Csv
        Dim Success As Boolean
        Dim FileName As String

        '**************************************************************
        '   Modulo provvisorio per importazione files CSV quadro H e L
        '**************************************************************

        CSV = New Chilkat.Csv

        '  Indicate whether the first row contains column names.
        CSV.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked
        '  i file sono trattati dal 2019 con delimitatore a punto e virgola.
        CSV.Delimiter = ";"

        ' The dialog's title, initial folder and the delimiter set above are the only settings
        ' applied before loading; cancelling returns before the form or status bar is touched.
        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Automi"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        FileName = OpenFileDialogCSV.FileName
        ' On failure Chilkat's LastErrorText is shown to the user and the import stops with
        ' nothing added.
        Success = CSV.LoadFile(FileName)
        If Success = False Then
            MsgBox(CSV.LastErrorText, MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If

        ' The form is disabled before the loop because DoEvents runs inside it; without this the
        ' user could start another import or close the form while rows are still being added.
        Me.Enabled = False
        Me.UseWaitCursor = True
        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."
        Dim iRow As Long
        Dim totalRighe As Long

        'logica della lettura righe e colonne..
        totalRighe = CSV.NumRows   'numero di righe nel file csv
        Dim totalColumns As Long
        Dim columnCount As Integer
        iRow = 0
        totalColumns = CSV.NumColumns 'numero di colonne nel file csv
        ' 104 equals the 24 personal-data columns (0..23) plus five Quadro L blocks of 16 columns
        ' each: 24 + 5 × 16 = 104, matching the last cell read, which is column 103.
        columnCount = 104 'numero colonne previste dal modello Quadro L
        ' A file with any other column count is refused before any row is read, so the fixed
        ' column offsets below can never fall outside the row; the form is re-enabled on this
        ' early exit.
        If totalColumns <> columnCount Then
            MsgBox("Nel file sono presenti " & totalColumns & " colonne invece che le " & columnCount & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If
        UiStatusBar1.Panels(1).Visible = True
        ' The progress maximum equals the row count and the bar advances by one per row, so it
        ' reaches the maximum exactly on the last row.
        UiStatusBar1.Panels(1).ProgressBarMaxValue = totalRighe
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0
        Dim lunghezzaCSV As Long
        lunghezzaCSV = 0
        Dim NumeroModulo As String
        NumeroModulo = "0"

        ' With zero data rows the loop body never runs, but the refresh calls and the completion
        ' message below still execute.
        For iRow = 0 To totalRighe - 1  'controlla rigna per riga

            ' Called first on every row so that nothing set for the previous CSV line carries over
            ' before the cells are read.
            SvuotaDati(False, False, True, True)
            Dato(0) = "1" 'N.RECORD
            ' Each text cell is passed through TogliSpazi and then cut by Strings.Left to the
            ' field's maximum width; for example a 30-character surname keeps only its first 24
            ' characters, while shorter values pass unchanged.
            Dato(1) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 0)), 16) 'CODICE FISCALE
            Dato(2) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 1)), 24) 'COGNOME
            Dato(3) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 2)), 20) 'NOME
            Dato(4) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 3)), 1) 'SESSO
            Dato(5) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 4)), 10) 'DATA DI NASCITA
            Dato(6) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 5)), 35) 'COMUNE DI NASCITA
            Dato(7) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 6)), 2) 'SIGLA PROVINCIA/STATO ESTERO
            Dato(8) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 7)), 3) 'CODICE CATASTALE DEL COMUNE/STATO ESTERO
            Dato(9) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 8)), 1) 'CODICE UTENZA------------------
            Dato(10) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 9)), 1) 'COD.1/2/ 3 LEVEL.integrazione lgitima dipend diretti
            Dato(11) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 10)), 35) 'COMUNE RESIDENZA AL 01/01/2019
            Dato(12) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 11)), 2) 'PROVINCIA RESIDENZA AL 01/01/2019
            Dato(13) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 12)), 4) 'TIPO STRADA RESIDENZA AL 01/01/2019
            ' Column 13 goes to Dato(34) rather than Dato(14), and column 17 goes to Dato(33), so
            ' Dato indices do not follow column order; keep this mapping if columns are added.
            Dato(34) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 13)), 4) 'CODICE TIPO STRADA RESIDENZA AL 01/01/2019
            Dato(14) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 14)), 35) 'COMUNE DOMICILIO AL 01/01/2019
            Dato(15) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 15)), 2) 'PROVINCIA DOMICILIO AL 01/01/2019
            Dato(16) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 16)), 4) 'TIPO STRADA DOMICILIO AL 01/01/2019
            Dato(33) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 17)), 4) 'CODICE TIPO STRADA DOMICILIO AL 01/01/2019
            Dato(17) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 18)), 16) 'COD.FIS./P.IVA SOSTITUTOAL 31/12/2019
            Dato(18) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 19)), 16) 'COD. FISCALE SOSTITUTO CONGUAGLIO
            Dato(19) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 20)), 40) ''DEN.SOST.1
            Dato(20) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 21)), 40) ''DEN.SOST.2
            ' Single-character flag columns are converted with DaXABoolean, so Dato(32) holds a
            ' Boolean rather than text.
            Dato(32) = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, 22)), 1)) 'FLAG QUADRO H 
            Dato(21) = Strings.Left(TogliSpazi(CSV.GetCell(iRow, 23)), 16) 'COD. FISCALE NUOVO SOSTITUTO
            ' These slots are not read from the file; every imported row receives the same fixed
            ' values regardless of content.
            Dato(22) = False 'FLAG QUADRO DI
            Dato(23) = False 'FLAG QUADRO di RECUPERO
            Dato(35) = True 'FLAG QUADRO L sempre uguale ai dati in L
            Dato(25) = "" 'CF SOSTITUITO: the L file has no such column (column 87 is LB001316)
            Dato(26) = 0  'TIPO DI RECORD
            Dato(27) = 0 'DATI MONOCOMMITTENTE
            Dato(36) = 1
            Dato(28) = "0" 'IDENTIFICATIVO QUADRO H
            Dato(29) = "0" 'IDENTIFICATIVO QUADRO DI
            Dato(30) = "000000"  'ID QUADRO D 
            ' The module counters are set per row so that AggiungiRiga receives each row as a
            ' Quadro L row with no Quadro G or Quadro H module.
            NModuloQG = 0
            NModuloQH = 0
            NModuloQL = 1

            Dim numCell As Integer
            ' numCell starts at 24, the first column after the personal data, and is incremented
            ' before each subsequent read, so every block of 16 fields shifts by 16 columns: the
            ' first block uses columns 24..39, the second 40..55, and so on up to 88..103.
            numCell = 24
            ' Numeric columns go through CNumero without TogliSpazi or truncation, unlike the text
            ' columns.
            LB001001 = CNumero(CSV.GetCell(iRow, numCell))  'NUMERO COLLABORATORI MATERNA
            numCell = numCell + 1
            LB001002 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'FLAG AGENDE
            numCell = numCell + 1
            LB001003 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'FLAG MATERNA
            numCell = numCell + 1
            LB001004 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))   'FLAG SUSSIDIATA
            numCell = numCell + 1
            LB001005 = CNumero(CSV.GetCell(iRow, numCell))  'GIORNI LAVORATI
            numCell = numCell + 1
            LB001006 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE ENTE
            numCell = numCell + 1
            LB001007 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 2) '--
            numCell = numCell + 1
            LB001008 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 4) '--
            numCell = numCell + 1
            LB001009 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) '--
            numCell = numCell + 1
            LB001010 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE PRESTATORE
            numCell = numCell + 1
            LB001011 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'CF PRESTATORE
            numCell = numCell + 1
            LB001012 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'RIF.INTERNO
            numCell = numCell + 1
            LB001013 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'PRESSO ALTRO DATORE FORNITURA MANODOPERA
            numCell = numCell + 1
            LB001014 = CNumero(CSV.GetCell(iRow, numCell)) 'NUM GG LAVORATI
            numCell = numCell + 1
            LB001015 = CNumero(CSV.GetCell(iRow, numCell)) 'NUM GG DETRAZIONI
            numCell = numCell + 1
            LB001016 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'FITTIZIO

            numCell = numCell + 1
            ' The second block repeats the first block's 16-field layout and conversions exactly;
            ' the three following blocks do the same, and the checks further down rely on this
            ' identical layout.
            LB001101 = CNumero(CSV.GetCell(iRow, numCell))  'numero collaboratori matternA
            numCell = numCell + 1
            LB001102 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag agende
            numCell = numCell + 1
            LB001103 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag materna
            numCell = numCell + 1
            LB001104 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))      'flag sussidiata
            numCell = numCell + 1
            LB001105 = CNumero(CSV.GetCell(iRow, numCell))  'GIORNI LAVORATI
            numCell = numCell + 1
            LB001106 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40) 'DESCRIZIONE ENTE
            numCell = numCell + 1
            LB001107 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 2) '--
            numCell = numCell + 1
            LB001108 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 4) '--
            numCell = numCell + 1
            LB001109 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) '--
            numCell = numCell + 1
            LB001110 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40) 'DESCRIZIONE PRESTATORE
            numCell = numCell + 1
            LB001111 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) ' CF PRESTATORE

            numCell = numCell + 1
            LB001112 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'RIF. INTERNO
            numCell = numCell + 1
            LB001113 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'PRESSO ALTRO DATORE FORNITURA MANDODOPERA

            numCell = numCell + 1
            LB001114 = CNumero(CSV.GetCell(iRow, numCell)) 'GG LAVORATI
            numCell = numCell + 1
            LB001115 = CNumero(CSV.GetCell(iRow, numCell)) 'GG DETRAZIONI
            numCell = numCell + 1
            LB001116 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1)) 'FITTIZIO

            numCell = numCell + 1
            LB001201 = CNumero(CSV.GetCell(iRow, numCell))  'numero collaboratori matternA
            numCell = numCell + 1
            LB001202 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag agende
            numCell = numCell + 1
            LB001203 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag materna
            numCell = numCell + 1
            LB001204 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))      'flag sussidiata
            numCell = numCell + 1
            LB001205 = CNumero(CSV.GetCell(iRow, numCell))  'GIORNI LAVORATI
            numCell = numCell + 1
            LB001206 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE ENTE
            numCell = numCell + 1
            LB001207 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 2) '--
            numCell = numCell + 1
            LB001208 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 4) '--
            numCell = numCell + 1
            LB001209 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) '--
            numCell = numCell + 1
            LB001210 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE PRESTATORE
            numCell = numCell + 1
            LB001211 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) ' CF PRESTATORE

            numCell = numCell + 1
            LB001212 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'RIF.INTERNO
            numCell = numCell + 1
            LB001213 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'PRESSO ALTRO DATORE FORNITURA MANODOPERA

            numCell = numCell + 1
            LB001214 = CNumero(CSV.GetCell(iRow, numCell)) 'GG LAVORATI
            numCell = numCell + 1
            LB001215 = CNumero(CSV.GetCell(iRow, numCell)) 'GG DETRAZIONI
            numCell = numCell + 1
            LB001216 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1)) 'FITTIZIO


            numCell = numCell + 1
            LB001301 = CNumero(CSV.GetCell(iRow, numCell))  'numero collaboratori matternA
            numCell = numCell + 1
            LB001302 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag agende
            numCell = numCell + 1
            LB001303 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag materna
            numCell = numCell + 1
            LB001304 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))      'flag sussidiata
            numCell = numCell + 1
            LB001305 = CNumero(CSV.GetCell(iRow, numCell))  'GIORNI LAVORATI
            numCell = numCell + 1
            LB001306 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE ENTE
            numCell = numCell + 1
            LB001307 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 2) '--
            numCell = numCell + 1
            LB001308 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 4) '--
            numCell = numCell + 1
            LB001309 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) '--
            numCell = numCell + 1
            LB001310 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE PRESTATORE
            numCell = numCell + 1
            LB001311 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'CF PRESTATORE

            numCell = numCell + 1
            LB001312 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'RIF.INTERNO
            numCell = numCell + 1
            LB001313 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'PRESSO ALTRO DATORE FORNITURA MANODOPERA

            numCell = numCell + 1
            LB001314 = CNumero(CSV.GetCell(iRow, numCell))  'gg lavorati
            numCell = numCell + 1
            LB001315 = CNumero(CSV.GetCell(iRow, numCell))  'GG detrazione
            numCell = numCell + 1
            LB001316 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'FITTIZIO


            numCell = numCell + 1
            LB001401 = CNumero(CSV.GetCell(iRow, numCell))  'numero collaboratori matternA
            numCell = numCell + 1
            LB001402 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag agende
            numCell = numCell + 1
            LB001403 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))  'flag materna
            numCell = numCell + 1
            LB001404 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1))    'flag sussidiata
            numCell = numCell + 1
            LB001405 = CNumero(CSV.GetCell(iRow, numCell))  'GIORNI LAVORATI
            numCell = numCell + 1
            LB001406 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE ENTE
            numCell = numCell + 1
            LB001407 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 2) '--
            numCell = numCell + 1
            LB001408 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 4) '--
            numCell = numCell + 1
            LB001409 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) '--
            numCell = numCell + 1
            LB001410 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 40)  'DESCRIZIONE PRESTATORE
            numCell = numCell + 1
            LB001411 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) ' CF PRESTATORE

            numCell = numCell + 1
            LB001412 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'RIF.INTERNO
            numCell = numCell + 1
            LB001413 = Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 16) 'PRESSO ALTRO DATORE FORNITURA MANODOPERA

            numCell = numCell + 1
            LB001414 = CNumero(CSV.GetCell(iRow, numCell)) 'GG LAVORATI
            numCell = numCell + 1
            LB001415 = CNumero(CSV.GetCell(iRow, numCell)) 'GG DETRAZIONI
            numCell = numCell + 1
            LB001416 = DaXABoolean(Strings.Left(TogliSpazi(CSV.GetCell(iRow, numCell)), 1)) 'FITTIZIO
            ' This final increment leaves numCell at 104, one past the last column, and that value
            ' is not used again.
            numCell = numCell + 1
            '---------------------------------------------------
            ' calcolo ANOMALIE
            Dim errore As Boolean
            ' errore is reset for each row; any single failed check below sets it, and nothing
            ' clears it again for that row.
            errore = False
            '---------------------------------------------------
            'CF
            '---------------------------------------------------
            If Trim(Dato(1)) = "" Then
                errore = True
            End If
            ' An empty code already sets errore above; CheckCodFiscale is still called, so both
            ' checks run on every row.
            If CheckCodFiscale(Dato(1)) = False Then
                errore = True
            End If
            '---------------------------------------------------
            'COGNOME/NOME
            '---------------------------------------------------
            If Trim(Dato(2)) = "" Then
                errore = True
            End If

            ' When the fiscal code is entirely numeric only the code and surname checks apply;
            ' name, sex, birth date, birthplace and province are checked only for non-numeric
            ' codes.
            If IsNumeric(Dato(1)) = False Then
                '---------------------------------------------------
                'NOME
                '---------------------------------------------------
                If Trim(Dato(3)) = "" Then
                    errore = True
                End If
                '---------------------------------------------------
                'SESSO
                '---------------------------------------------------
                If Trim(Dato(4)) = "" Then
                    errore = True
                End If
                '---------------------------------------------------
                'DATA DI NASCITA VALIDA
                '---------------------------------------------------
                If Trim(Dato(5)) = "" Then
                    errore = True
                End If
                ' IsDate parses with the current culture's date rules, so whether a value such as
                ' a day/month/year string passes depends on the machine's regional settings.
                If IsDate(Dato(5)) = False Then
                    errore = True
                End If
                '---------------------------------------------------
                'COMUNE DI NASCITA
                '---------------------------------------------------
                If Trim(Dato(6)) = "" Then
                    errore = True
                End If
                '---------------------------------------------------
                'SIGLA PROVINCIA/STATO ESTERO
                '---------------------------------------------------
                If Trim(Dato(7)) = "" Then
                    errore = True
                End If
            End If

            'controllo su quadro L 
            '-----------------------
            'controllo LB001001
            If LB001001 <> 0 Then
                ' Exactly one of the two flags must be set: both False or both True marks the row
                ' as anomalous.
                If LB001002 = False And LB001003 = False Then errore = True
                If LB001002 And LB001003 Then errore = True
                ' The flag from position 04 and the fictitious flag from position 16 may not both
                ' be true.
                If LB001004 And LB001016 Then errore = True
                ' Days worked must lie between 1 and 365 inclusive; for example 0 or 366 sets
                ' errore, while 365 passes.
                If LB001005 = 0 Then errore = True
                If LB001005 > 365 Then errore = True
                If Trim(LB001008) = "" Then errore = True
                If Trim(LB001010) = "" Then errore = True
                ' Both day counts at positions 14 and 15 must be non-zero for a used block.
                If LB001014 = 0 Then errore = True
                If LB001015 = 0 Then errore = True
            End If

            'controllo LB001101
            If LB001101 <> 0 Then
                If LB001102 = False And LB001103 = False Then errore = True
                If LB001102 And LB001103 Then errore = True
                If LB001104 And LB001116 Then errore = True
                If LB001105 = 0 Then errore = True
                If LB001105 > 365 Then errore = True
                If Trim(LB001108) = "" Then errore = True
                If Trim(LB001110) = "" Then errore = True
                If LB001114 = 0 Then errore = True
                If LB001115 = 0 Then errore = True
            End If

            'controllo LB001201
            If LB001201 <> 0 Then
                If LB001202 = False And LB001203 = False Then errore = True
                If LB001202 And LB001203 Then errore = True
                If LB001204 And LB001216 Then errore = True
                If LB001205 = 0 Then errore = True
                If LB001205 > 365 Then errore = True
                If Trim(LB001208) = "" Then errore = True
                If Trim(LB001210) = "" Then errore = True
                If LB001214 = 0 Then errore = True
                If LB001215 = 0 Then errore = True
            End If

            'controllo LB001301
            If LB001301 <> 0 Then
                If LB001302 = False And LB001303 = False Then errore = True
                If LB001302 And LB001303 Then errore = True
                If LB001304 And LB001316 Then errore = True
                If LB001305 = 0 Then errore = True
                If LB001305 > 365 Then errore = True
                If Trim(LB001308) = "" Then errore = True
                If Trim(LB001310) = "" Then errore = True
                If LB001314 = 0 Then errore = True
                If LB001315 = 0 Then errore = True
            End If

            'controllo LB001401
            If LB001401 <> 0 Then
                If LB001402 = False And LB001403 = False Then errore = True
                If LB001402 And LB001403 Then errore = True
                If LB001404 And LB001416 Then errore = True
                If LB001405 = 0 Then errore = True
                If LB001405 > 365 Then errore = True
                If Trim(LB001408) = "" Then errore = True
                If Trim(LB001410) = "" Then errore = True
                If LB001414 = 0 Then errore = True
                If LB001415 = 0 Then errore = True
            End If

            ' The anomaly flag is stored in the row data rather than used to skip the row, so rows
            ' failing any check are still added.
            Dato(24) = errore

            ' Called once per CSV line after all shared fields are set; calling it before the
            ' assignments above would add the previous row's data.
            Call CU2018.frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True)
            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1
            ' DoEvents lets the status bar and grid repaint during long imports; the form was
            ' disabled earlier so that user input cannot act during these calls.
            System.Windows.Forms.Application.DoEvents()
        Next iRow

        ' The progress bar is reset only after a successful pass through all rows.
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        Me.Enabled = True
        Me.UseWaitCursor = False
        ' Filtering and the anomaly label are refreshed once after the loop rather than per row,
        ' so the grid reflects all imported anomalies together.
        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()
        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)
        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
errorH:
        ' A return value other than "N" from GestioneERRORE continues with the statement after the
        ' failing one; "N" executes End, which terminates the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaH", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

End Class
