Option Explicit On

Imports Janus.Windows.EditControls
Imports Janus.Windows.UI.Tab
Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports System.IO
Imports System.ComponentModel
Imports System.Environment

Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Imports the semicolon-separated file chosen by the user, one person per row, into the model
    ''' grid. Each row is written field by field into the Dato array and the DB, DC, DF and DN
    ''' variables, then checked, adjusted, and handed to frmModello.AggiungiRiga. Rows with problems
    ''' are flagged, never skipped. The file must have exactly 643 columns or nothing is imported.
    ''' </summary>
    Private Sub ImportaG()
        'Apro file caricato
        'For partire da riga importazione
        '   assegno dato
        'a video vedo numero riga
        '	messaggio

        On Error GoTo GestisciErrore

        Dim VarPath As String

        VarPath = My.Application.Info.DirectoryPath & "\"

        Dim CSVReader As New Chilkat.Csv
        ' This is set before LoadFile, so it applies to the load. When ticked, the first line of
        ' the file is taken as column names and not as data, so row 0 in the loop below is the
        ' first person. When unticked, a header line in the file would be imported as a person and
        ' flagged by the checks below.
        CSVReader.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked
        ' The file is split on semicolons only. A comma-separated export with no semicolons loads
        ' as one column per row: 1 instead of 643, so it is refused by the column check.
        CSVReader.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Dipendenti"
        OpenFileDialogCSV.InitialDirectory = GetFolderPath(SpecialFolder.MyDocuments)
        ' Cancel goes straight to Exit Sub without touching the form state or the status bar.
        If OpenFileDialogCSV.ShowDialog <> DialogResult.Cancel Then

            Dim FileCSV As String
            FileCSV = OpenFileDialogCSV.FileName

            Dim success As Boolean
            success = CSVReader.LoadFile(FileCSV)

            ' LoadFile reports failure through its return value, and LastErrorText carries the
            ' library's own reason. The exit happens before the form is disabled, so there is
            ' nothing to restore here.
            If Not success Then
                MsgBox(CSVReader.LastErrorText, MsgBoxStyle.Critical, Me.Text)
                Exit Sub
            End If
            '   Disabilita form

            Me.Enabled = False
            ' From here on, every way out must undo this setting and Me.Enabled = False. The
            ' column check and the normal end of the loop both do; the End in the error handler
            ' ends the application instead.
            Me.UseWaitCursor = True

            UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."

            ' In VB.NET all four names take the type Long from the single As clause.
            Dim NumRighe, IndiceRiga, NumeroColonne, NumeroColonneAtteso As Long

            NumRighe = CSVReader.NumRows()
            IndiceRiga = 0
            ' NumColumns is taken from the first row of the file, which is the header line when
            ' the checkbox is ticked. Rows further down with a different number of fields are not
            ' caught by this check.
            NumeroColonne = CSVReader.NumColumns()
            ' 643 is the exact column count the fixed positions below were laid out for, columns 0
            ' to 642. Any other count stops the import before a single row is touched. A shifted
            ' layout would put every field after the difference into the wrong box without any
            ' error. For example, a file with 642 columns is refused with "642 colonne invece che
            ' le 643".
            NumeroColonneAtteso = 643
            If NumeroColonne <> NumeroColonneAtteso Then
                ' The file is refused as a whole, before the first row, so no partial import is
                ' left in the grid.
                MsgBox("Nel file sono presenti " & NumeroColonne & " colonne invece che le " & NumeroColonneAtteso & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
                Me.UseWaitCursor = False
                Me.Enabled = True
                Exit Sub
            End If
            UiStatusBar1.Panels(1).Visible = True
            ' The bar runs from 0 to NumRighe and gains one step per row, so it reaches its
            ' maximum exactly when the last row has been added. An empty file gives a maximum of
            ' 0.
            UiStatusBar1.Panels(1).ProgressBarMaxValue = NumRighe
            UiStatusBar1.Panels(1).ProgressBarMinValue = 0
            UiStatusBar1.Panels(1).ProgressBarValue = 0
            Dim Contatore As Long
            Dim STRING0 As String
            Contatore = 0
            STRING0 = "0"

            ' For an empty file NumRighe - 1 is -1, so the loop body never runs. The calls after
            ' the loop and the final message still run.
            For IndiceRiga = 0 To NumRighe - 1
                ' This must stay the first step of each row. Every field below is written on top
                ' of whatever state this call leaves, and any field not assigned in this loop
                ' carries that state into AggiungiRiga.
                SvuotaDati(True, False, False, True)

                ' B Istanti percezione
                Dato(0) = "1"
                'DB0001
                'Casella 1 Codice Fiscale 16 alfanumerici
                Dato(1) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 0)), 16)
                'Casella 2 Cognome 24 alfanumerici
                Dato(2) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 1)), 24)
                'Casella 3 Nome 20 alfanumerici
                Dato(3) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 2)), 20)
                'Casella 4 Sesso 1 alfanumerico
                Dato(4) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 3)), 1)
                'Casella 5 Data nascita 10 data
                Dato(5) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 4)), 10)
                'Casella 6 Comune 35 alfanumerici
                Dato(6) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 5)), 35)
                'Casella 7 Provincia 2 alfanumerici
                Dato(7) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 6)), 2)
                'Casella 8 NazioneEstera 3 alfanumerici
                Dato(8) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 7)), 3)
                'Casella 9 Cessazione 1 alfanumerico
                Dato(9) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 8)), 1)
                'Casella 10 Codice Carica 1 alfanumerico
                Dato(10) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 9)), 1)
                'Se nel file c'è seconda carica mancherà la terza in ordine alfabetico codice fiscale
                'Casella 11 Comune di domicilio fiscale ridummza altrimenti
                Dato(11) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 10)), 35)
                'Casella 12 Provincia 2 alfanumerici
                Dato(12) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 11)), 2)
                'Casella 13 Nazione 4 alfanumerici
                Dato(13) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 12)), 4)
                'Casella CAP 34
                Dato(34) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 13)), 4)
                'Casella 14 Comune di Domicilio 35 alfanumerici
                Dato(14) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 14)), 35)
                'Casella 15 Provincia 2 alfanumerici
                Dato(15) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 15)), 2)
                'Casella 16 Nazione estera 4 alfanumerici
                Dato(16) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 16)), 4)
                'Casella CAP 33
                Dato(33) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 17)), 4)
                'Casella 17 Codice Fiscale 16 alfanumerici
                '  da impostare uguale a casella 1
                Dato(17) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 18)), 16)
                'Casella 18 Codice Fiscale 16 alfanumerici
                'se percettore occasionale indicare i dati del responsabile
                Dato(18) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 19)), 16)
                'Casella 19 Cognome o Ragione Sociale 40 alfanumerici
                Dato(19) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 20)), 40)
                'Casella 20 Nome 40 alfanumerici
                Dato(20) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 21)), 40)
                'Casella 32 Sesso di nascita 1 alfanumerici
                Dato(32) = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 22)), 1))
                'Casella 31 (campo nascosto) non gestito per DB001 Data di nascita del responsabile 10 data
                Dato(21) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 23)), 16)
                'Casella 21 Dati eliminazione
                Dato(22) = True
                'Casella 22 Dati duplicati
                Dato(23) = False
                ' Dato(22), Dato(23) and Dato(35) are constants for every imported row. No column
                ' of the file feeds them.
                Dato(35) = False
                'Casella Codice Fiscale società che cede immobile
                Dato(25) = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, 619)), 16)
                'Casella Numero Moduli
                Dato(26) = 1
                ' Dato(25), just above, reads column 619 by fixed index rather than through n. It
                ' does not move when fields are inserted into or removed from the n sequence, so
                ' it has to be kept in step with the layout by hand. Dato(26), Dato(27) and
                ' Dato(36) are constants for every imported person; the file has no column for
                ' them, and the number of modules is always 1 here.
                Dato(27) = 0
                Dato(36) = 0

                ' Casella 28 and 29 both get the one-character text "0" held in STRING0, while
                ' casella 30 gets six zero characters. All three are text values, not numbers.
                Dato(28) = STRING0
                Dato(29) = STRING0
                Dato(30) = "000000"

                'DB001001
                'Casella 101 Redditi di lavoro dipendente
                '(non compresi nella Voce 102 del punto B2) 13 numerici
                NModuloQG = 1
                ' These three counters only take effect through the AggiungiRiga call at the end
                ' of the row. Every imported person gets QG = 1 and QH = QL = 0, whatever the file
                ' holds.
                NModuloQH = 0
                NModuloQL = 0

                'Voce 1
                Dim n As Integer
                ' n is the CSV column index. It starts at 24 because columns 0 to 23 hold the
                ' personal data, read above by fixed index. Every later field has exactly one
                ' increment before its read, so from here on the order of the statements is the
                ' column layout of the file. Moving, adding or removing one read shifts every
                ' field after it by one column, and no error is raised. With the present sequence
                ' the last read, ANNOTAZIONI, falls on column 641.
                n = 24

                ' DB001001 is column 24, the first field read through n. The domicile checks after
                ' the reads test it again: a non-zero value with a blank comune is an anomaly.
                DB001001 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 102 contributi assistenziali e previdenziali 13 numerici
                n = n + 1
                DB001002 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 103 detrazioni per carichi di famiglia 13 numerici
                n = n + 1
                DB001003 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 104 Ritenute IRPEF per redditi di cui al rigo 101 e 102 13 numerico
                n = n + 1
                DB001004 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 105 Trattamenti integrativi di cui al DL n. 79/2008 13 numerici
                n = n + 1
                DB001005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 106 Trattamenti integrativi di cui al DL n. 99/2018 13 numerici
                n = n + 1
                DB001006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 107 altre somme corrisposte 13 numerici
                n = n + 1
                DB001007 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 108 Periodo di riferimento di cui al rigo 101 data Dal ()
                n = n + 1
                ' The period dates are kept as text of at most 10 characters and are not checked
                ' as dates, unlike the birth date in casella 5.
                DB001008 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Casella 109 Periodo di riferimento di cui al rigo 101 data Al ()
                n = n + 1
                DB001009 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Casella 110 Spese per addetti all assistenza personale certificate 1 alfanumerico
                n = n + 1
                ' Only the first character left by TogliSpazi is passed to DaXABoolean. The rest
                ' of a flag cell is ignored.
                DB001010 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Casella 111 Totale delle detrazioni di cui all'articolo 11, 3 comma, del TUIR 13 numerico
                n = n + 1
                DB001011 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 2
                'Casella 121 Reddito di lavoro dipendente e assimilati di cui al rigo 101 e 13 numerico
                n = n + 1
                ' Voce 2 starts at column 35. The sixteen amounts DB001021 to DB001036 take
                ' columns 35 to 50, and DB001051 follows on column 51.
                DB001021 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 122 Eccedenze per aziende in amministrazione straordinaria 13 numerico
                n = n + 1
                DB001022 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 123 Contributi di previdenza complementare 13 numerico
                n = n + 1
                DB001023 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 124 Contributi obbligatori e altri contributi 13 numerico
                n = n + 1
                DB001024 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 125 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001025 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 126 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001026 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 127 Eccedenze per aziende in amministrazione straordinaria 13 numerici
                n = n + 1
                DB001027 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 128 Contributi di previdenza complementare 13 numerici
                n = n + 1
                DB001028 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 131 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerici
                n = n + 1
                DB001029 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 132 Contributi obbligatori e altri contributi 13 numerici
                n = n + 1
                DB001030 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 133 Redditi assimilati di lavoro dipendente 13 numerici
                n = n + 1
                DB001031 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 141 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerici
                n = n + 1
                DB001032 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 142 Contributi obbligatori e altri contributi 13 numerici
                n = n + 1
                DB001033 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 143 Redditi assimilati di lavoro dipendente 13 numerici
                n = n + 1
                DB001034 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 151 Reddito di lavoro dipendente e assimilati di cui al rigo 151 di Euro 13 numerici
                n = n + 1
                DB001035 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 152 Eccedenze per aziende in amministrazione straordinaria 13 numerici
                n = n + 1
                DB001036 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 153 Redditi assimilati di lavoro dipendente 13 numerici
                n = n + 1
                'Voce 3
                'Casella 162 Aliquota 1 alfanumerici
                DB001051 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Casella 163 Lavoro frontaliere 1 alfanumerico
                n = n + 1
                DB001052 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Casella 164 Ramazioni militari 1 alfanumerico
                n = n + 1
                DB001053 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Casella 165 Saldo finale di imposta a debito 13 numerici
                n = n + 1
                DB001054 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Casella 166 Saldo finale di imposta a credito 13 numerici
                n = n + 1
                DB001055 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 101 casella 171 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001061 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 102 casella 172 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001062 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 103 casella 173 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001063 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 104 casella 174 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001064 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 2 Contributi € DB001006
                'Voce 105 casella 181 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001071 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 106 casella 182 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001072 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 107 casella 183 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001073 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 108 casella 184 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001074 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 109 casella 185 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001075 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 3 Detrazioni o imposte canone € DB001009
                'Voce 111 casella 191 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001081 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 112 casella 192 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001082 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 113 casella 193 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001083 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 114 casella 194 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001084 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 115 casella 195 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 4 alfanumerico
                n = n + 1
                DB001085 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'Percettori occ. DB001010
                'Voce 116 casella 201 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001091 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 117 casella 202 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001092 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 118 casella 203 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001093 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 119 casella 204 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001094 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Conguaglio DB001011
                'Voce 120 casella 211 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001101 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 121 casella 212 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001102 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001021
                'Voce 122 casella 221 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001106 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 123 casella 222 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001107 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001022
                'Voce 124 casella 231 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001111 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 125 casella 232 Reddito di lavoro dipendente e assimilati di cui al rigo 121 di Euro 13 numerico
                n = n + 1
                DB001112 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001023    
                'Voce 126 casella 241 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001121 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 127 casella 242 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001122 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 128 casella 243 Importo al 31/12/2017 1 numerico
                n = n + 1
                DB001123 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 129 casella 244 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001124 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 130 casella 245 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001125 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 131 casella 246 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001126 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 132 casella 247 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001127 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 133 casella 248 Importo al 31/12/2017 1 numerico
                n = n + 1
                DB001128 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'DB001024    
                'Voce 134 casella 251 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001131 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 135 casella 252 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001132 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 136 casella 253 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001133 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001025    
                'Voce 137 casella 261 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001141 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 138 casella 262 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001142 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 139 casella 263 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001143 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001026    
                'Voce 140 casella 271 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001151 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 141 casella 272 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001152 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 142 casella 273 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001153 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001027    
                'Voce 143 casella 281 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001161 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 144 casella 282 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001162 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 145 casella 283 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001163 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 146 casella 284 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001164 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 147 casella 285 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001165 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 148 casella 286 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001166 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 149 casella 287 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001167 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001028    
                'Voce 203 casella 301 Importo al 31/12/2017 13 numerico
                n = n + 1
                ' DB001261 is column 104, directly after DB001167. The jump in the variable
                ' numbers leaves no gap in the file.
                DB001261 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 204 casella 302 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001262 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 205 casella 303 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001263 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 206 casella 304 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001264 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001029    
                'Voce 207 casella 311 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001271 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 208 casella 312 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001272 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 209 casella 313 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001273 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 210 casella 314 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001274 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 211 casella 315 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001275 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001030    
                'Voce 212 casella 321 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001281 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 213 casella 322 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001282 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 214 casella 323 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001283 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 215 casella 324 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001284 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 216 casella 325 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001285 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'DB001031    
                'Voce 217 casella 331 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001291 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 218 casella 332 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001292 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 219 casella 333 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001293 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 220 casella 334 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001294 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001032    
                'Voce 225 casella 341 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001301 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 226 casella 342 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001302 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001033    
                'Voce 227 casella 351 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001306 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 228 casella 352 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001307 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001034    
                'Voce 235 casella 361 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001311 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 236 casella 362 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001312 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001035    
                'Voce 237 casella 371 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001321 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 238 casella 372 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001322 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 239 casella 373 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001323 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 240 casella 374 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001324 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 241 casella 375 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001325 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 242 casella 376 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001326 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 243 casella 377 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001327 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 244 casella 378 Importo al 31/12/2017 1 numerico
                n = n + 1
                DB001328 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'DB001036 
                'Voce 249 casella 391 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001331 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 250 casella 392 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001332 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 251 casella 393 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001333 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001051 
                'Voce 255 casella 411 Importo al 31/12/2017 13 numerico
                n = n + 1
                ' DB001341 to DB001352 take twelve columns, 139 to 150.
                DB001341 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 256 casella 412 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001342 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 257 casella 413 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001343 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 258 casella 414 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001344 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 259 casella 415 Importo al 31/12/2017 10 alfanumerico
                n = n + 1
                DB001345 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 260 casella 416 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001346 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 261 casella 417 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001347 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 262 casella 418 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001348 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 263 casella 419 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001349 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 264 casella 420 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001350 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 265 casella 421 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001351 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 266 casella 422 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001352 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001061    
                'Voce 270 casella 431 Importo al 31/12/2017 13 numerico
                n = n + 1
                ' DB001361 to DB001378 take eighteen columns, 151 to 168.
                DB001361 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 271 casella 432 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001362 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 272 casella 433 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001363 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 273 casella 434 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001364 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 274 casella 435 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001365 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 275 casella 436 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001366 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 276 casella 437 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001367 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 277 casella 438 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001368 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 278 casella 439 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001369 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 279 casella 440 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001370 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 280 casella 441 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001371 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 281 casella 442 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001372 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 282 casella 443 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001373 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 283 casella 444 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001374 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 284 casella 445 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001375 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 285 casella 446 Importo al 31/12/2017 4 alfanumerico
                n = n + 1
                DB001376 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 286 casella 447 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001377 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 287 casella 448 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001378 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001071    
                'Voce 291 casella 461 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001391 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 292 casella 462 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001392 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 293 casella 463 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001393 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 294 casella 464 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001394 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 295 casella 465 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001395 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 296 casella 466 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001396 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 297 casella 467 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001397 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 298 casella 468 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001398 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 299 casella 469 Importo al 31/12/2017 16 alfanumerico
                n = n + 1
                DB001399 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DB001081    
                'Voce 301 casella 481 Importo al 31/12/2017 13 numerico
                n = n + 1
                ' DB001411 to DB001427 take seventeen columns, 178 to 194. Amounts and
                ' 16-character codes alternate, so a read type cannot be changed without checking
                ' the file's column.
                DB001411 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 302 casella 482 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001412 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 303 casella 483 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001413 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 304 casella 484 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001414 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 305 casella 485 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001415 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Voce 306 casella 486 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001416 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 307 casella 487 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001417 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 308 casella 488 Importo al 31/12/2017 13 numerico
                n = n + 1
                DB001418 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 309 casella 489 Importo al 31/12/2017 16 alfanumerico
                n = n + 1
                DB001419 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 310 casella 490 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001420 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 311 casella 491 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001421 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 312 casella 492 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001422 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 313 casella 493 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001423 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 314 casella 494 Redditi assimilati di lavoro dipendente 16 alfanumerico
                n = n + 1
                DB001424 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 315 casella 495 Redditi assimilati di lavoro dipendente 16 alfanumerico
                n = n + 1
                DB001425 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 316 casella 496 Redditi assimilati di lavoro dipendente 16 alfanumerico
                n = n + 1
                DB001426 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 317 casella 497 Redditi assimilati di lavoro dipendente 16 alfanumerico
                n = n + 1
                DB001427 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DB001091    
                'Voce 320 casella 561 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                ' DB001431 to DB001444 take fourteen columns, 195 to 208.
                DB001431 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 321 casella 562 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001432 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 322 casella 563 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001433 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 323 casella 564 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001434 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 324 casella 565 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001435 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 325 casella 566 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001436 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 326 casella 567 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001437 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 327 casella 568 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001438 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 328 casella 569 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001439 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 329 casella 570 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001440 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 330 casella 571 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001441 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 331 casella 572 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001442 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 332 casella 573 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001443 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 333 casella 574 Redditi assimilati di lavoro dipendente 1 numerico
                n = n + 1
                DB001444 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'DB001301
                'Voce 520 casella 751 Redditi assimilati di lavoro dipendente 13 numerico
                '   Totale relativo al periodo di riferimento
                n = n + 1
                ' DB001455 to DB001478 take 24 columns, 209 to 232.
                DB001455 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 321 casella 752 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001456 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 322 casella 753 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001457 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 323 casella 754 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001458 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 324 casella 755 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001459 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 325 casella 756 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001460 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 326 casella 757 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001461 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 327 casella 758 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001462 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 328 casella 759 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001463 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 329 casella 760 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001464 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 330 casella 761 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001465 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 331 casella 762 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001466 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 332 casella 763 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001467 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 333 casella 764 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001468 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 334 casella 765 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001469 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 335 casella 766 Importo al 31/12 Redditi assimilati di lavoro dipendente 4 alfanumerico
                n = n + 1
                DB001470 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 336 casella 767 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001471 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 337 casella 768 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001472 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 338 casella 769 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001473 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 339 casella 770 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001474 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 440 casella 771 Importo al 31/12 Redditi assimilati di lavoro dipendente 13 numerico
                n = n + 1
                DB001475 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 341 casella 772 Esame formazione e cattedra 1 alfanumerico
                n = n + 1
                DB001476 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 342 casella 773 Esame formazione e cattedra 1 alfanumerico
                n = n + 1
                DB001477 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 343 casella 774 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001478 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Esame formazione e cattedra
                'Voce 16 casella 775 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001481 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 17 casella 776 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001482 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 18 casella 777 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001483 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 19 casella 778 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001484 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 20 casella 779 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001485 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 21 casella 780 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001486 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 22 casella 781 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001487 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 23 casella 782 Importo al 31/12 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001488 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 544 casella 791 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001A89 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 544 casella 792 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001B89 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 345 casella 793 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001490 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 346 casella 794 Esame formazione e cattedra 13 numerico
                n = n + 1
                DB001491 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 347 casella 795 Esame formazione e cattedra 16 alfanumerico
                n = n + 1
                DB001492 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'Voce 34 casella 805 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001496 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 35 casella 806 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001497 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 36 casella 807 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001498 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 37 casella 808 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001499 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 38 casella 809 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001500 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 39 casella 810 Tabello lla anni precedenti 13 numerico
                n = n + 1
                DB001501 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 42 casella 815 Comuni Tassato 13 numerico
                n = n + 1
                DB001511 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 43 casella 816 Comuni Tassato 13 numerico
                n = n + 1
                DB001512 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 44 casella 817 Comuni Tassato 13 numerico
                n = n + 1
                DB001513 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 45 casella 818 Comuni Tassato 13 numerico
                n = n + 1
                DB001514 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 46 casella 819 Comuni Tassato 4 alfanumerico
                n = n + 1
                DB001515 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 47 casella 820 Comuni Tassato 13 numerico
                n = n + 1
                DB001516 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 48 casella 821 Comuni Tassato 13 numerico
                n = n + 1
                DB001517 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 49 casella 822 Comuni Tassato 13 numerico
                n = n + 1
                DB001518 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 52 casella 825 Reddito Tassato 13 numerico
                n = n + 1
                DB001519 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 53 casella 826 Reddito Tassato 13 numerico
                n = n + 1
                DB001520 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 54 casella 827 Reddito Tassato 4 alfanumerico
                n = n + 1
                DB001521 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 55 casella 828 Reddito Tassato 16 alfanumerico
                n = n + 1
                DB001522 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DB001351 
                'Voce 630 casella 836 Reddito Tassato 13 numerico
                n = n + 1
                ' DB001531 to DB001554 take 24 columns, 264 to 287. DB001561 follows on 288.
                DB001531 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 631 casella 837 Reddito Tassato 13 numerico
                n = n + 1
                DB001532 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 632 casella 838 Reddito Tassato 13 numerico
                n = n + 1
                DB001533 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 633 casella 839 Reddito Tassato 13 numerico
                n = n + 1
                DB001534 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 634 casella 840 Reddito Tassato 13 numerico
                n = n + 1
                DB001535 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 635 casella 841 punente Tassato 16 alfanumerico
                n = n + 1
                DB001536 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 636 casella 845 Reddito Tassato 13 numerico
                n = n + 1
                DB001537 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 637 casella 846 Reddito Tassato 13 numerico
                n = n + 1
                DB001538 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 638 casella 847 Reddito Tassato 13 numerico
                n = n + 1
                DB001539 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 753 casella 850 Importo al 31/12 13 numerico
                n = n + 1
                DB001540 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 754 casella 851 Importo al 31/12 13 numerico
                n = n + 1
                DB001541 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 755 casella 852 Importo al 31/12 13 numerico
                n = n + 1
                DB001542 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 756 casella 853 Importo al 31/12 13 numerico
                n = n + 1
                DB001543 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 757 casella 856 Importo al 31/12 13 numerico
                n = n + 1
                DB001544 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 758 casella 857 Importo al 31/12 13 numerico
                n = n + 1
                DB001545 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 659 casella 858 Importo al 31/12 13 numerico
                n = n + 1
                DB001546 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 660 casella 859 Importo al 31/12 13 numerico
                n = n + 1
                DB001547 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 661 casella 860 Importo al 31/12 13 numerico
                n = n + 1
                DB001548 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 662 casella 861 Importo al 31/12 13 numerico
                n = n + 1
                DB001549 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 663 casella 862 Importo al 31/12 13 numerico
                n = n + 1
                DB001550 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 664 casella 863 Importo al 31/12 13 numerico
                n = n + 1
                DB001551 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 665 casella 864 Importo al 31/12 13 numerico
                n = n + 1
                DB001552 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 666 casella 865 Importo al 31/12 13 numerico
                n = n + 1
                DB001553 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 667 casella 866 Importo al 31/12 13 numerico
                n = n + 1
                DB001554 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 668 casella 867 Importo al 31/12 13 numerico
                n = n + 1
                DB001561 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 669 casella 868 Importo al 31/12 13 numerico
                n = n + 1
                DB001562 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 570 casella 871 Importo al 31/12 13 numerico
                n = n + 1
                DB001563 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 671 casella 872 Importo al 31/12 13 numerico
                n = n + 1
                DB001564 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 672 casella 873 Importo al 31/12 13 numerico
                n = n + 1
                DB001565 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 673 casella 874 Importo al 31/12 13 numerico
                n = n + 1
                DB001566 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 574 casella 890 Reddito Tassato 13 numerico
                n = n + 1
                DB001571 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 575 casella 891 Reddito Tassato 13 numerico
                n = n + 1
                DB001572 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 576 casella 892 Reddito Tassato 13 numerico
                n = n + 1
                DB001573 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 577 casella 893 Reddito Tassato 13 numerico
                n = n + 1
                DB001574 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 578 casella 895 Reddito Tassato 13 numerico
                n = n + 1
                DB001575 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 579 casella 896 Reddito Tassato 13 numerico
                n = n + 1
                DB001576 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 580 casella 897 Reddito Tassato 1 alfanumerico
                n = n + 1
                DB001577 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 581 casella 898 Reddito Tassato 13 numerico
                n = n + 1
                DB001578 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 582 casella 899 Reddito Tassato 13 numerico
                n = n + 1
                DB001579 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 683 casella 1903 Importo al 31/12 13 numerico
                n = n + 1
                DB001581 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 684 casella 1904 Importo al 31/12 13 numerico
                n = n + 1
                DB001582 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 685 casella 1905 Importo al 31/12 13 numerico
                n = n + 1
                DB001583 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 686 casella 1906 Importo al 31/12 13 numerico
                n = n + 1
                DB001584 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 687 casella 1907 Importo al 31/12 13 numerico
                n = n + 1
                DB001585 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 688 casella 1908 Importo al 31/12 13 numerico
                n = n + 1
                DB001586 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 689 casella 1909 Importo al 31/12 13 numerico
                n = n + 1
                DB001587 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 690 casella 1910 Importo al 31/12 13 numerico
                n = n + 1
                DB001588 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 691 casella 1911 Importo al 31/12 13 numerico
                n = n + 1
                DB001589 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001361
                'Voce 70 casella 915 Importo al 31/12 Reddito Tassato 13 numerico
                n = n + 1
                ' DB001591 is column 312.
                DB001591 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 71 casella 916 Importo al 31/12 Reddito Tassato 13 numerico
                n = n + 1
                DB001592 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 60 casella 925 Codice Fiscale del comune Lavoro dipendente 16 alfanumerico
                n = n + 1
                DB001595 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 62 casella 927 Contributi 13 numerico
                n = n + 1
                DB001596 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 63 casella 928 Contributi 13 numerico
                n = n + 1
                DB001597 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 64 casella 929 Contributi 13 numerico
                n = n + 1
                DB001598 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 65 casella 930 Contributi 13 numerico
                n = n + 1
                DB001599 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 66 casella 931 Contributi 13 numerico
                n = n + 1
                DB001600 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 67 casella 932 Contributi 13 numerico
                n = n + 1
                DB001601 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 68 casella 933 Contributi 13 numerico
                n = n + 1
                DB001602 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 70 casella 935 Contributi 16 alfanumerico
                n = n + 1
                DB001611 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'Voce 72 casella 1001 Spese per addetti all assistenza personale certificate 1 alfanumerico
                n = n + 1
                ' DB001612, DB001613 and DB601001 are columns 323 to 325. The spouse fields
                ' DB601004 and DB601005 follow on 326 and 327.
                DB001612 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 73 casella 1002 Spese per addetti all assistenza personale certificate 1 alfanumerico
                n = n + 1
                DB001613 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 74 casella 1003 Spese per addetti all assistenza personale certificate 1 alfanumerico
                n = n + 1
                DB601001 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Voce 78 casella 1010 Dati relativi al coniuge 16 alfanumerico
                n = n + 1
                DB601004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 79 casella 1011 Dati relativi al coniuge 13 numerici
                n = n + 1
                DB601005 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 80 casella 1012 Dati relativi al primo figlio 1 alfanumerica + 1 numerici
                n = n + 1
                ' The eight child blocks DB602 to DB609 each take the same seven columns: 001,
                ' 004, 005, 006, A07, B07 and 008. That is 56 columns in all, 328 to 383. Adding a
                ' column to one block shifts every block after it and everything that follows.
                DB602001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 81 casella 1013 Dati relativi al primo figlio 16 alfanumerico
                n = n + 1
                DB602004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 82 casella 1014 Dati relativi al primo figlio 13 numerici
                n = n + 1
                DB602005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 90 casella 1015 Dati relativi al primo figlio 1 Numerico
                n = n + 1
                DB602006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 90 casella 1024 Dati relativi al primo figlio 1 Numerico
                n = n + 1
                DB602A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 90 casella 1025 Dati relativi al primo figlio 1 Alfanumerico
                n = n + 1
                DB602B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                ' This increment moves n to the column of DB602008, which is read after the check
                ' below. The check itself reads no column, so the two lines may not be separated
                ' by another read.
                n = n + 1
                ' Only the code "C" survives. Any other non-empty character read for this child
                ' becomes an empty string, and no anomaly is raised for it. A blank stays blank.
                If DB602B07 <> "" Then
                    If DB602B07 <> "C" Then DB602B07 = ""
                End If
                'Voce 83 casella 1016 Dati relativi al primo figlio 1 alfanumerico
                DB602008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Voce 84 casella 1017 Dati relativi al secondo figlio 1 alfanumerica + 1 numerici
                n = n + 1
                DB603001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 85 casella 1018 Dati relativi al secondo figlio 16 alfanumerico
                n = n + 1
                DB603004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 86 casella 1019 Dati relativi al secondo figlio 13 numerici
                n = n + 1
                DB603005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB603006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                '                Voce 90 casella 1027 Dati relativi al secondo figlio 1 Numerico
                n = n + 1
                DB603A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                '                Voce 90 casella 1028 Dati relativi al secondo figlio 1 Alfanumerico
                n = n + 1
                DB603B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                ' As for the first child, this increment belongs to the flag read after the check,
                ' DB603008.
                n = n + 1
                ' Same rule for the second child: anything other than "C" is cleared.
                If DB603B07 <> "" Then
                    If DB603B07 <> "C" Then DB603B07 = ""
                End If
                'Voce 87 casella 1020 Dati relativi al secondo figlio 1 alfanumerico
                DB603008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Voce 88 casella 1021 Dati relativi al terzo figlio 1 alfanumerica + 1 numerici
                n = n + 1
                DB604001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 89 casella 1022 Dati relativi al terzo figlio 16 alfanumerico
                n = n + 1
                DB604004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                ''Voce 90 casella 1023 Dati relativi al terzo figlio 13 numerici
                n = n + 1
                DB604005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB604006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB604A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB604B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for the third child. The increment just above already points n at
                ' DB604008.
                If DB604B07 <> "" Then
                    If DB604B07 <> "C" Then DB604B07 = ""
                End If
                ' B Dati relativi al terzo figlio flag
                DB604008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                ' B Dati relativi al quarto figlio
                n = n + 1
                DB605001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DB605004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DB605005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB605006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB605A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB605B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for the fourth child block, DB605.
                If DB605B07 <> "" Then
                    If DB605B07 <> "C" Then DB605B07 = ""
                End If
                ' B Dati relativi al quarto figlio flag
                DB605008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                ' B Dati relativi altri figli 1
                n = n + 1
                DB606001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DB606004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DB606005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB606006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB606A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB606B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for DB606. A non-"C" code is dropped silently, not flagged.
                If DB606B07 <> "" Then
                    If DB606B07 <> "C" Then DB606B07 = ""
                End If
                ' B Dati relativi ad altri figli 1 flag
                DB606008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                ' B Dati relativi ad altri figli 2
                n = n + 1
                DB607001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DB607004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DB607005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB607006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB607A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB607B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for DB607.
                If DB607B07 <> "" Then
                    If DB607B07 <> "C" Then DB607B07 = ""
                End If
                ' B Dati relativi ad altri figli 2 flag
                DB607008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                ' B Dati relativi ad altri figli 3
                n = n + 1
                DB608001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DB608004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DB608005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB608006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB608A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB608B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for DB608.
                If DB608B07 <> "" Then
                    If DB608B07 <> "C" Then DB608B07 = ""
                End If
                ' B Dati relativi ad altri figli 3 flag
                DB608008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                ' B Dati relativi ad altri figli 4
                n = n + 1
                DB609001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DB609004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DB609005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB609006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB609A07 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DB609B07 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                ' Same rule for DB609, the last child block. DB610001 follows on the next column.
                If DB609B07 <> "" Then
                    If DB609B07 <> "C" Then DB609B07 = ""
                End If
                ' B Dati relativi ad altri figli 4 flag
                DB609008 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'DB610002    
                'Voce 600 casella 2002 Importo al 31/12/2017 13 numerico
                n = n + 1
                ' DB610001 is column 384, the single field between the child blocks and the comune
                ' section.
                DB610001 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DB001701
                'Dati relativi al comune ( sezione 1 ) Codice catastale 4 alfanumerico
                n = n + 1
                ' DB001701 is column 385. The two comune sections take thirteen columns, 385 to
                ' 397.
                DB001701 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 11 casella 702 Dati relativi al comune ( sezione 1 ) 13 numerici
                n = n + 1
                DB001702 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 12 casella 703 Dati relativi al comune ( sezione 1 ) 13 numerici
                n = n + 1
                DB001703 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 704 Dati relativi al comune ( sezione 1 ) 13 numerici
                n = n + 1
                DB001704 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 14 casella 704 Dati relativi al comune ( sezione 1 ) 15 alfanumerici
                n = n + 1
                DB001705 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 2 casella 706 Imposta comunale sugli oneri 1 alfanumerici
                n = n + 1
                DB001706 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Voce 13 casella 707 Dati relativi al comune ( sezione 2 ) 16 alfanumerici
                n = n + 1
                DB001707 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 14 casella 708 Dati relativi al comune ( sezione 2 ) 4 alfanumerici
                n = n + 1
                DB001708 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 14 casella 709 Dati relativi al comune ( sezione 2 ) 13 numerici
                n = n + 1
                DB001709 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 14 casella 710 Dati relativi al comune ( sezione 2 ) 13 numerici
                n = n + 1
                DB001710 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 14 casella 711 Dati relativi al comune ( sezione 2 ) 13 numerici
                n = n + 1
                DB001711 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 14 casella 712 Dati relativi al comune ( sezione 2 ) 16 alfanumerici
                n = n + 1
                DB001712 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 14 casella 713 Dati relativi al comune ( sezione 2 ) 1 alfanumerici
                n = n + 1
                DB001713 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Quadro C Unico persone fisiche
                'Voce 15 nascosta del quadro C DC001001
                'Dati patrimoni immobiliari REDDITI Codice parificato 10 alfanumerici
                n = n + 1
                ' The C section starts at column 398 with dc001001. Its first twelve fields take
                ' 398 to 409.
                dc001001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Voce 18 casella 1111 Acquistato nel periodo d'imposta
                n = n + 1
                dc001002 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 19 DC001003    
                'Venduto o sfrattato nell'esercizio 1
                'Voce 20 (casella nascosta) data 10 Alfanumerici 
                n = n + 1
                dc001003 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 20 (casella nascosta) data 10 Alfanumerici 
                n = n + 1
                dc001004 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 21 (casella nascosta) percentuale di possesso
                n = n + 1
                dc001005 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 23 casella 1117 Immobile utilizzato come abitazione principale 1 Si/No
                n = n + 1
                dc001006 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 25 casella 1118  DC001007
                'Immobile concesso in locazione 1
                n = n + 1
                dc001007 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 27 casella 1119 Immobile sfitto e/o concesso in locazione in base alla Legge 3
                n = n + 1
                ' VB names are not case sensitive, so dc001008 here is the same variable as the
                ' DC001008 that is padded after the reads when it is left blank. Only the first 12
                ' characters of the cell are kept here.
                dc001008 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 12)
                'incongruente: DC001008	numerico (0) non accetta gli spazi vuoti.
                'Voce 28 casella 1121 Rendita catastale già rivalutata del 5 Euro
                n = n + 1
                dc001009 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 29 casella 1122 Data di inizio di concessione in locazione del periodo d’imposta
                n = n + 1
                dc001010 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 30 casella 1123 Data di fine di concessione in locazione del periodo d’imposta
                n = n + 1
                dc001011 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 31 casella 1124 Quota rendita fiscale attribuita per colui che effettua 2
                n = n + 1
                dc001012 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 26 casella 7001 Data acquisto 1
                n = n + 1
                DC001A13 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 26 casella 7002 Data vendita 1
                n = n + 1
                DC001B13 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 32 DC001014 canone l350
                'Canone DL 47\2014
                n = n + 1
                dc001014 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 33 DC001015 imposta sostitutiva
                'Acconti versati
                n = n + 1
                dc001015 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 34 DC001016 imposta sostitutiva
                'Saldi versati
                n = n + 1
                dc001016 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 35 DC001017 Imposta sostitutiva Codice Amministrazione
                n = n + 1
                'DC001017    caratteri    4
                dc001017 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'DC001018 - DC001076
                n = n + 1
                ' DC001018 to DC001060 take 43 consecutive columns, 416 to 458. The jump to
                ' DC001071 next does not skip any column, so DC001071 is column 459.
                DC001018 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001019 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001020 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001021 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001022 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001023 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001024 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001025 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001026 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001027 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001028 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001029 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001030 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001031 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001032 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001033 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001034 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001035 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                n = n + 1
                DC001036 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 12)
                n = n + 1
                DC001037 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001038 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 12)
                n = n + 1
                DC001039 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001040 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001041 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001042 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 12)
                n = n + 1
                DC001043 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001044 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001045 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001046 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001047 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                n = n + 1
                DC001048 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 12)
                n = n + 1
                DC001049 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                n = n + 1
                DC001050 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001051 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001052 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 50)
                n = n + 1
                DC001053 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001054 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DC001055 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001056 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001057 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001058 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001059 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                n = n + 1
                DC001060 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001071 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                n = n + 1
                DC001072 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DC001073 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 5)
                n = n + 1
                DC001074 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 5)
                n = n + 1
                DC001075 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DC001076 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'DF001801
                'Voce 36 casella 1801 Canone rivalutato 13 numerico
                n = n + 1
                ' The DF section starts at column 465 with DF001801.
                DF001801 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 37 casella 1802 Canone rivalutato 13 numerico
                n = n + 1
                DF001802 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 38 casella 1803 Canone rivalutato 13 numerico
                n = n + 1
                DF001803 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 39 casella 1804 Canone rivalutato 13 numerico
                n = n + 1
                DF001804 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 40 casella 1805 Canone rivalutato 13 numerico
                n = n + 1
                DF001805 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 41 casella 1806 Canone rivalutato 13 numerico
                n = n + 1
                DF001806 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001802
                'Voce 42 casella 1807 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001807 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 43 casella 1808 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001808 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 44 casella 1809 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001809 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 45 casella 1810 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001810 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 46 casella 1811 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001811 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 47 casella 1812 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001812 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 48 casella 1813 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001813 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001803    
                'Voce 49 casella 1814 Dati relativi ai contratti di locazione 10 alfanumerico
                n = n + 1
                DF001814 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Voce 50 casella 1815 Dati relativi ai contratti di locazione 10 alfanumerico
                n = n + 1
                DF001815 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 10)
                'Voce 51 casella 1816 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001816 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 52 casella 1817 Dati relativi ai contratti di locazione 13 numerico
                n = n + 1
                DF001817 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'Voce 53 casella 1818 Dati relativi ai contratti di locazione 1 alfanumerico
                n = n + 1
                DF001818 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))

                'Voce 54 casella 1819 Dati relativi ai contratti di locazione 16 alfanumerico
                n = n + 1
                DF001819 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DF001804        
                'Voce 13 casella 5001 Comodatario 1 Data 13 numerico
                n = n + 1
                ' DF001A20 is column 484. The A/B pairs are separate columns, each read on its
                ' own.
                DF001A20 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 5002 Comodatario 1 Data 13 numerico
                n = n + 1
                DF001B20 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 5001 Comodatario 2 Data 13 numerico
                n = n + 1
                DF001A21 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 5002 Comodatario 2 Data 13 numerico
                n = n + 1
                DF001B21 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 5001 Comodatario 3 Data 13 numerico
                n = n + 1
                DF001A22 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 13 casella 5002 Comodatario 3 Data 13 numerico
                n = n + 1
                DF001B22 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 55 casella 1821 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001823 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 56 casella 1822 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001824 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 57 casella 1823 Comodatario 1 è al 31/12 dell'anno d’imposta 1 alfanumerico
                n = n + 1
                DF001825 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 58 casella 1824 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001826 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 59 casella 1825 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001827 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 60 casella 1826 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001828 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 61 casella 1827 Comodatario 1 è al 31/12 dell'anno d’imposta 4 alfanumerico
                n = n + 1
                DF001829 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'Voce 62 casella 1828 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001830 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 63 casella 1829 Comodatario 1 è al 31/12 dell'anno d’imposta 1 alfanumerico
                n = n + 1
                DF001831 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 64 casella 1830 Comodatario 1 è al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001832 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 65 casella 1831 Comodatario 1 è al 31/12 dell'anno d’imposta 4 alfanumerico
                n = n + 1
                DF001833 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 66 casella 1832 Comodatario 1 è al 31/12 dell'anno d’imposta 16 alfanumerico
                n = n + 1
                DF001834 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DF001805
                'Voce 67 casella 1835 Comodatario 1 13 numerico
                n = n + 1
                DF001A35 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 68 casella 1836 Comodatario 1 13 numerico
                n = n + 1
                DF001B35 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 69 casella 5001 Comodatario 4 13 numerico
                n = n + 1
                DF001A36 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 70 casella 5002 Comodatario 4 13 numerico
                n = n + 1
                DF001B36 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 71 casella 1837 Comodatario 4 13 numerico
                n = n + 1
                DF001A37 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 72 casella 5002 Comodatario 4 13 numerico
                n = n + 1
                DF001B37 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001806        
                'Voce 73 casella 1838 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001838 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 74 casella 1839 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001839 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 75 casella 1840 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001840 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 76 casella 1841 Dati riguardante il comodatario 1 alfanumerico
                n = n + 1
                DF001841 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 77 casella 1842 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001842 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 78 casella 1843 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001843 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 79 casella 1844 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001844 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 80 casella 1845 Dati riguardante il comodatario 4 alfanumerico
                n = n + 1
                DF001845 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'DF001807
                'Voce 81 casella 1846 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001846 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 82 casella 1847 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001847 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 83 casella 1848 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001848 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 83 casella 1849 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001849 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 84 casella 1850 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001850 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 85 casella 1851 Dati riguardante il comodatario 13 numerico
                n = n + 1
                DF001851 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 86 casella 1852 Dati riguardante il comodatario 4 alfanumerico
                n = n + 1
                DF001852 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 87 casella 1853 Dati riguardante il comodatario 16 alfanumerico
                n = n + 1
                DF001853 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 88 casella 1854 Dati riguardante il comodatario 1 alfanumerico
                n = n + 1
                DF001854 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 89 casella 1855 Dati riguardante il comodatario 1 alfanumerico
                n = n + 1
                DF001855 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 90 casella 1856 Dati riguardante il comodatario 16 alfanumerico
                n = n + 1
                DF001856 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)

                'DF001808    
                'Voce 2 casella 1857 Comodatario 13 numerico
                n = n + 1
                DF001A57 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 2 casella 1858 Comodatario 13 numerico
                n = n + 1
                DF001B57 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 2 casella 1859 Comodatario 13 numerico
                n = n + 1
                DF001A58 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 2 casella 1860 Comodatario 13 numerico
                n = n + 1
                DF001B58 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 2 casella 1861 Comodatario 13 numerico
                n = n + 1
                DF001A59 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 2 casella 1862 Comodatario 13 numerico
                n = n + 1
                DF001B59 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001809        
                'Voce 93 casella 1863 Comodatario 13 numerico
                n = n + 1
                DF001860 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 94 casella 1864 Comodatario 13 numerico
                n = n + 1
                DF001861 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 95 casella 1865 Comodatario 13 numerico
                n = n + 1
                DF001862 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 96 casella 1866 Comodatario 1 alfanumerico
                n = n + 1
                DF001863 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 97 casella 1867 Comodatario 13 numerico
                n = n + 1
                DF001864 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 98 casella 1868 Comodatario 13 numerico
                n = n + 1
                DF001865 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 99 casella 1869 Comodatario 13 numerico
                n = n + 1
                DF001866 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 100 casella 1870 Comodatario 4 alfanumerico
                n = n + 1
                DF001867 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)

                'DF001810    
                'Voce 101 casella 1871 Comodatario 13 numerico
                n = n + 1
                DF001868 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 102 casella 1872 Comodatario 13 numerico
                n = n + 1
                DF001869 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 103 casella 1873 Comodatario 13 numerico
                n = n + 1
                DF001870 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 104 casella 1874 Comodatario 13 numerico
                n = n + 1
                DF001871 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 105 casella 1875 Comodatario 4 alfanumerico
                n = n + 1
                DF001872 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 106 casella 1876 Comodatario 16 alfanumerico
                n = n + 1
                DF001873 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 107 casella 1877 Importo al 31/12 dell'anno d’imposta 13 numerico
                n = n + 1
                DF001874 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001811    
                'Voce 4 casella 1878 L’immobile è adibita parzialmente a locazione breve 13 numerico
                n = n + 1
                ' DF001A75 is column 548.
                DF001A75 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 5 casella 1879 L’immobile è adibita parzialmente a locazione breve 13 numerico
                n = n + 1
                DF001B75 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 110 casella 1880 Contratti di locazione breve 13 numerico
                n = n + 1
                DF001876 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 111 casella 1881 Contratti di locazione breve 1 alfanumerico
                n = n + 1
                DF001877 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 112 casella 1882 Contratti di locazione breve 13 numerico
                n = n + 1
                DF001878 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 113 casella 1883 Contratti di locazione breve 4 alfanumerico
                n = n + 1
                DF001879 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 114 casella 1884 Contratti di locazione breve 16 alfanumerico
                n = n + 1
                DF001880 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                'Voce 115 casella 1885 Contratti di locazione breve 13 numerico
                n = n + 1
                DF001881 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 116 casella 1886 Contratti di locazione breve 13 numerico
                n = n + 1
                DF001882 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DF001812    
                'Voce 10 casella 1887 Comodatario 13 numerico
                n = n + 1
                DF001A83 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1888 Comodatario 13 numerico
                n = n + 1
                DF001B83 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1889 Comodatario 13 numerico
                n = n + 1
                DF001884 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1890 Comodatario 1 alfanumerico
                n = n + 1
                DF001885 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 10 casella 1891 Comodatario 13 numerico
                n = n + 1
                DF001886 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1892 Comodatario 4 alfanumerico
                n = n + 1
                DF001887 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 4)
                'Voce 10 casella 1893 Comodatario 13 numerico
                n = n + 1
                DF001888 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1894 Comodatario 1 alfanumerico
                n = n + 1
                DF001889 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 10 casella 1895 Comodatario 13 numerico
                n = n + 1
                DF001890 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1896 Comodatario 13 numerico
                n = n + 1
                DF001891 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1897 Comodatario 13 numerico
                n = n + 1
                DF001892 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1898 Comodatario 13 numerico
                n = n + 1
                DF001893 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1899 Comodatario 13 numerico
                n = n + 1
                DF001894 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 10 casella 1900 Comodatario 1 alfanumerico
                n = n + 1
                DF001895 = DaXABoolean(Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1))
                'Voce 26 casella 1631 Comodatario 13 numerico
                n = n + 1
                DF001A96 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 26 casella 1632 Comodatario 1 alfanumerico
                n = n + 1
                DF001B96 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)
                'Voce 27 casella 1633 Comodatario 13 numerico
                n = n + 1
                DF001A97 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 27 casella 1634 Comodatario 1 alfanumerico
                n = n + 1
                DF001B97 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 1)

                'DF001813 
                'Voce 28 casella 1901 Dati catastali 13 numerico
                n = n + 1
                ' DF001898 is column 575. DF001898 to DF001911 take fourteen columns, 575 to 588.
                DF001898 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 29 casella 1902 Dati catastali 13 numerico
                n = n + 1
                DF001899 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 30 casella 1903 Dati catastali 13 numerico
                n = n + 1
                DF001900 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 31 casella 1904 Dati catastali 13 numerico
                n = n + 1
                DF001901 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 32 casella 1905 Dati catastali 13 numerico
                n = n + 1
                DF001902 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                'Voce 33 casella 1906 Dati catastali 13 numerico
                n = n + 1
                DF001903 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001904 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001905 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001906 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001907 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001908 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001909 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001910 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001911 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                ' DF001914, DF001915, DF001916 and DF001920 take columns 589 to 592. The DN block
                ' then starts on 593.
                DF001914 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DF001915 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 16)
                n = n + 1
                DF001916 = CNumero(CSVReader.GetCell(IndiceRiga, n))
                n = n + 1
                DF001920 = CNumero(CSVReader.GetCell(IndiceRiga, n))

                'DN001001
                'Voce 390 casella 7002 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                ' DN001001 to DN001048 take 48 consecutive columns, 593 to 640, and each keeps at
                ' most two characters. The repeated box labels in the comments do not change the
                ' column each line reads.
                DN001001 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 391 casella 7003 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001002 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 392 casella 7004 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001003 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 393 casella 7005 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001004 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 394 casella 7006 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001005 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 395 casella 7007 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001006 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 396 casella 7008 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001007 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 397 casella 7009 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001008 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 398 casella 7010 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001009 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 399 casella 7011 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001010 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 400 casella 7012 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001011 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 401 casella 7013 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001012 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 402 casella 7014 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001013 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 403 casella 7015 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001014 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 404 casella 7016 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001015 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 405 casella 7017 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001016 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 406 casella 7018 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001017 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 407 casella 7019 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001018 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 408 casella 7020 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001019 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 409 casella 7021 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001020 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 410 casella 7022 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001021 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 411 casella 7023 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001022 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001023 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001024 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001025 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001026 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001027 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001028 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001029 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001030 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001031 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001032 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001033 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001034 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001035 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001036 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001037 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001038 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001039 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001040 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001041 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001042 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001043 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001044 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001045 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001046 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001047 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)
                'Voce 412 casella 7024 AGENZIA DELLE ENTRATE - DICHIARAZIONI SEDE DI DOMICILIO FISCALE 4 alfanumerico
                n = n + 1
                DN001048 = Strings.Left(TogliSpazi(CSVReader.GetCell(IndiceRiga, n)), 2)

                n = n + 1
                ' Unlike every other field, the note is not passed through TogliSpazi and may be
                ' up to 1400 characters long. With the present order of reads this is column 641.
                ANNOTAZIONI = Strings.Left(CSVReader.GetCell(IndiceRiga, n), 1400)

                Dim Anomalia As Boolean
                ' Anomalia only marks the row. Every row is handed to AggiungiRiga at the end of
                ' the loop whether flagged or not. The result is stored in Dato(24) after the last
                ' address check, so any new check must come before that assignment to have any
                ' effect.
                Anomalia = False
                'Casella 1 Codice Fiscale 16 alfanumerici
                If Trim(Dato(1)) = "" Then
                    ' A blank code is flagged without calling CheckCodFiscale. An all-space value
                    ' counts as blank because of Trim.
                    Anomalia = True
                Else
                    ' CheckCodFiscale only ever receives a non-blank code that was already cut to
                    ' 16 characters at the read. A longer value in the file is judged on its first
                    ' 16 characters only.
                    If CheckCodFiscale(Dato(1)) = False Then
                        Anomalia = True
                    End If
                End If

                'Casella 2 Cognome 24 alfanumerici
                If Trim(Dato(2)) = "" Then Anomalia = True

                ' When the code in casella 1 is all digits, name, sex, birth date and birthplace
                ' are not required. Only the code and the surname are checked for such a row. A
                ' blank code is not numeric, so a row without a code goes through all of these
                ' checks as well.
                If Not IsNumeric(Dato(1)) Then
                    'Casella 3 Nome 20 alfanumerici
                    If Trim(Dato(3)) = "" Then Anomalia = True

                    'Casella 4 Sesso 1 alfanumerico
                    If Trim(Dato(4)) = "" Then Anomalia = True

                    'Casella 5 Data nascita 10 data
                    If Trim(Dato(5)) = "" Then Anomalia = True
                    ' IsDate follows the current culture's date rules. The same text can be
                    ' accepted on one machine and flagged on another with different regional
                    ' settings. The value tested is at most 10 characters, as cut at the read.
                    If Not IsDate(Dato(5)) Then Anomalia = True

                    'Casella 6 Comune 35 alfanumerici
                    If Trim(Dato(6)) = "" Then Anomalia = True

                    'Casella 7 Provincia 2 alfanumerici
                    If Trim(Dato(7)) = "" Then Anomalia = True
                End If

                'Casella 8 NazioneEstera 3 alfanumerici
                'Casella 9 Cessazione 1 alfanumerico
                'Casella 10 Codice Carica 1 alfanumerico
                'Se nel file c'è seconda carica mancherà la terza in ordine alfabetico codice fiscale
                'Casella 11 Comune di domicilio fiscale ridummza altrimenti
                If Trim(Dato(11)) = "" Then
                    ' With no fiscal-domicile comune, province and nation are cleared even when
                    ' the file filled them, so Dato(12) and Dato(13) never hold a value without
                    ' Dato(11). This runs after all reads, so nothing overwrites the cleared
                    ' values before AggiungiRiga.
                    Dato(12) = ""
                    Dato(13) = ""
                    ' A row with an amount in DB001001 needs a domicile comune. Independently,
                    ' Dato(8) must equal "Z" exactly after trimming, and a longer code in its
                    ' three characters does not pass. Example: blank comune, DB001001 = 0 and
                    ' Dato(8) = "Z" gives no anomaly from this block. The same row with Dato(8)
                    ' empty is flagged.
                    If DB001001 <> 0 Then Anomalia = True
                    'Pensionato Residente all'estero
                    If Trim(Dato(8)) <> "Z" Then Anomalia = True
                End If
                'Casella 12 Provincia 2 alfanumerici
                'Casella 13 Nazione 4 alfanumerici
                'Casella 14 Comune di Domicilio 35 alfanumerici
                If Trim(Dato(14)) = "" Then
                    ' Same clearing rule for the second address: a blank comune empties its
                    ' province and nation.
                    Dato(15) = ""
                    Dato(16) = ""
                    ' As above, an amount in DB001001 with no comune is an anomaly. This block has
                    ' no test on Dato(8).
                    If DB001001 <> 0 Then Anomalia = True
                End If
                'Casella 15 Provincia 2 alfanumerici
                'Casella 16 Nazione estera 4 alfanumerici
                'Casella 17 Codice Fiscale 16 alfanumerici
                '  da impostare uguale a casella 1
                'Casella 18 Codice Fiscale 16 alfanumerici
                'se percettore occasionale indicare i dati del responsabile
                'Casella 19 Cognome o Ragione Sociale 40 alfanumerici
                'Casella 20 Nome 40 alfanumerici
                'Casella 32 Sesso di nascita 1 alfanumerici
                'Casella 31 (campo nascosto) non gestito per DB001 Data di nascita del responsabile 10 data
                Dato(24) = Anomalia

                ' Month counts must lie between 0 and 12. Anything outside, such as 13 or -1, is
                ' replaced by 0 without setting Anomalia, which Dato(24) already holds by this
                ' point. So an out-of-range month count never shows as a flagged row, only as a
                ' zero. DB601005 belongs to the spouse block; the other eight belong to the child
                ' blocks.
                If DB601005 < 0 Or DB601005 > 12 Then DB601005 = 0
                If DB602005 < 0 Or DB602005 > 12 Then DB602005 = 0
                If DB603005 < 0 Or DB603005 > 12 Then DB603005 = 0
                If DB604005 < 0 Or DB604005 > 12 Then DB604005 = 0
                If DB605005 < 0 Or DB605005 > 12 Then DB605005 = 0
                If DB606005 < 0 Or DB606005 > 12 Then DB606005 = 0
                If DB607005 < 0 Or DB607005 > 12 Then DB607005 = 0
                If DB608005 < 0 Or DB608005 > 12 Then DB608005 = 0
                If DB609005 < 0 Or DB609005 > 12 Then DB609005 = 0

                ' Same 0 to 12 rule, applied to the 006 field of the eight child blocks DB602 to
                ' DB609. Each is clamped on its own, so one bad value does not affect the others.
                If DB602006 < 0 Or DB602006 > 12 Then DB602006 = 0
                If DB603006 < 0 Or DB603006 > 12 Then DB603006 = 0
                If DB604006 < 0 Or DB604006 > 12 Then DB604006 = 0
                If DB605006 < 0 Or DB605006 > 12 Then DB605006 = 0
                If DB606006 < 0 Or DB606006 > 12 Then DB606006 = 0
                If DB607006 < 0 Or DB607006 > 12 Then DB607006 = 0
                If DB608006 < 0 Or DB608006 > 12 Then DB608006 = 0
                If DB609006 < 0 Or DB609006 > 12 Then DB609006 = 0

                ' A blank or all-space DC001008 becomes four spaces followed by twelve zeros, "
                ' 000000000000", 16 characters in all. A non-blank value is left exactly as read,
                ' at most 12 characters, so the two cases differ in length.
                If Trim(DC001008) = "" Then
                    DC001008 = "    "
                    ' i is local to each For, so the five padding loops do not share a counter.
                    ' Each appends exactly 12 zeros.
                    For i As Integer = 1 To 12
                        DC001008 = DC001008 & "0"
                    Next i
                End If

                ' Same padding rule as DC001008. Each of DC001036, DC001038, DC001042 and DC001048
                ' is tested on its own, so one row can have some of them padded and others kept as
                ' read.
                If Trim(DC001036) = "" Then
                    DC001036 = "    "
                    For i As Integer = 1 To 12
                        DC001036 = DC001036 & "0"
                    Next i
                End If

                ' Same rule for DC001038. It is read with 12 characters at most and padded to 16
                ' only when blank.
                If Trim(DC001038) = "" Then
                    DC001038 = "    "
                    For i As Integer = 1 To 12
                        DC001038 = DC001038 & "0"
                    Next i
                End If

                ' Same rule for DC001042.
                If Trim(DC001042) = "" Then
                    DC001042 = "    "
                    For i As Integer = 1 To 12
                        DC001042 = DC001042 & "0"
                    Next i
                End If

                ' Same rule for DC001048. This is the last change to the row's fields before it is
                ' added.
                If Trim(DC001048) = "" Then
                    DC001048 = "    "
                    For i As Integer = 1 To 12
                        DC001048 = DC001048 & "0"
                    Next i
                End If

                ' This is called once per row, after every read, check and adjustment above.
                ' Anything assigned after this call would not reach the row just added. The first
                ' and last arguments are the same for every row. The module counters are passed in
                ' the order QH, QG, QL, not the order in which they are set, so swapping two of
                ' them would change the counts without any error.
                frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True)

                ' The bar advances by one for every row, flagged or not, so it counts rows
                ' processed, not rows accepted.
                UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1

                ' This lets the status bar and progress repaint during a long import. Only this
                ' form is disabled. DoEvents processes pending messages for every window of the
                ' application, so other open windows can respond between rows.
                System.Windows.Forms.Application.DoEvents()

            Next IndiceRiga
            ' This runs once after the last row, not per row, and also after an empty file.
            frmModello.AttivaFiltro()
            frmModello.AccendiLBLAnomalie()

            ' The bar is reset to 0 so the next import starts from an empty bar. Its maximum is
            ' set again at that time.
            UiStatusBar1.Panels(1).ProgressBarValue = 0

            ' The form is restored before the message box, so it is usable again as soon as the
            ' message is closed.
            Me.Enabled = True
            Me.UseWaitCursor = False
            ' This is shown even when rows were flagged or an error was resumed past. It does not
            ' report how many rows were imported.
            MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)

        End If
        ' Keeps the normal path, including a cancelled dialog, from falling into the error handler
        ' below.
        Exit Sub

' Any run-time error in this method lands here. GestioneERRORE gets the error number, its
' description, and the form title followed by the method name. Any answer other than "N" resumes
' at the statement after the one that failed. So a failing cell read leaves that field as it
' already was, and the row is still added with the rest of its data. An "N" answer falls through
' to End, which ends the whole application at once instead of returning to the caller.
GestisciErrore:
        ' The handler stays active after Resume Next, so a second error in the same run comes back
        ' here and asks again. Each error is handled on its own.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaG", False) <> "N" Then
            ' Resume Next continues wherever the error came from, including inside the row loop. A
            ' failure on one row therefore does not stop the later rows from being imported, and
            ' the final message still says the import finished.
            Resume Next
        End If
        End

    End Sub


End Class
