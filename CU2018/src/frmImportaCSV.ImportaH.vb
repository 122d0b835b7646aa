Imports ADODB
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient

Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each option is tested separately. If none is checked, nothing is imported and no message
    ''' appears.
    ''' </summary>
    Private Sub cmdImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImporta.Click

        If optQuadroH.Checked = True Then
            ImportaH()
        End If
        If optQuadroG.Checked = True Then
            ImportaG()
        End If
        If optQuadroGNote.Checked = True Then
            ImportaGNote()
        End If
        If optQuadroL.Checked = True Then
            ImportaL()
        End If
    End Sub

    ' Importazione CSV Quadro Lavoratori Autonomi.
    Private Sub ImportaH()
        ' Any runtime error, such as a conversion failing on a bad cell, jumps to err_Renamed. If
        ' the handler then resumes, execution continues with the statement after the failing one,
        ' so the row is still added and a field whose assignment failed keeps its previous value.
        On Error GoTo err_Renamed

        ' Dichiara variabili.
        Dim ArchivioCSV As String
        Dim DirectoryDatabase As String
        Dim K As Chilkat.Csv
        Dim Conferma As Boolean
        Dim NumRighe As Long
        Dim J As Long
        Dim NumColonne As Long
        Dim ColonneRichiesteQuadroH As Integer


        ' Prendi Percorso Database.
        DirectoryDatabase = My.Application.Info.DirectoryPath & "\"

        ' Crea l'oggetto CSV in memoria per Quadro H.
        K = New Chilkat.Csv

        ' Effettua le proprietà.
        K.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked
        ' The file must be split on semicolons. A file using commas is read as a single column and
        ' fails the column count.
        K.Delimiter = ";"

        ' Leggi il file per Quadro H.
        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Automi"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ArchivioCSV = OpenFileDialogCSV.FileName
        ' LoadFile returns False when the file cannot be read, and LastErrorText then holds the
        ' reason shown to the user. Style 16 is the critical icon.
        Conferma = K.LoadFile(ArchivioCSV)
        If Conferma = False Then
            MsgBox(K.LastErrorText, MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If

        ' Setta il cursore ad attesa.
        Me.Enabled = False
        Me.UseWaitCursor = True
        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."

        ' Prendi il numero di righe e di colonne del file.
        NumRighe = K.NumRows
        J = 0
        NumColonne = K.NumColumns
        ' This must match the reads below. Columns 0-23 go into Dato, NCol then walks 24 to 86 (63
        ' fields: 21 + 23 + 11 + 8), and column 87 goes into Dato(25), giving 88 in all. Adding or
        ' removing a read changes this number.
        ColonneRichiesteQuadroH = 88

        ' Effettua controllo colonne.
        If NumColonne <> ColonneRichiesteQuadroH Then
            MsgBox("Nel file sono presenti " & NumColonne & " colonne invece che le " & ColonneRichiesteQuadroH & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            ' This path must re-enable the form and clear the wait cursor itself, because it exits
            ' after they were set. The earlier exits on cancel or a load failure happen before the
            ' form is disabled.
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If
        UiStatusBar1.Panels(1).Visible = True
        ' One increment per row means the bar reaches NumRighe exactly when the loop ends. With
        ' zero data rows the loop does not run, yet the completion message is still shown.
        UiStatusBar1.Panels(1).ProgressBarMaxValue = NumRighe
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0
        Dim IsNomeCognomeNonValido As Long
        Dim Incr As String
        IsNomeCognomeNonValido = 0
        Incr = "0"

        ' Memorizza dati.
        For J = 0 To (NumRighe - 1)

            ' Reinizializza il dictionary e svuota dato.
            SvuotaDati(False, True, False, True)

            ' Prendi riga dal file CSV.
            ' Set Dato 0 to 16 Begin. Area Dichiarazione.
            Dato(0) = "1"                                                           ' Tipo Record.
            ' Strings.Left truncates longer values to the field width without warning. An empty
            ' cell gives an empty string, which the anomaly checks below catch where they test for
            ' it.
            Dato(1) = Strings.Left(TogliSpazi(K.GetCell(J, 0)), 16)                 ' Codice Fiscale Percettore.
            Dato(2) = Strings.Left(TogliSpazi(K.GetCell(J, 1)), 24)                 ' Cognome.
            Dato(3) = Strings.Left(TogliSpazi(K.GetCell(J, 2)), 20)                 ' Nome ricostruito.
            Dato(4) = Strings.Left(TogliSpazi(K.GetCell(J, 3)), 1)                  ' Sesso.
            Dato(5) = Strings.Left(TogliSpazi(K.GetCell(J, 4)), 10)                 ' Data Nascita.
            Dato(6) = Strings.Left(TogliSpazi(K.GetCell(J, 5)), 35)                 ' Comune Nascita Descrizione.
            Dato(7) = Strings.Left(TogliSpazi(K.GetCell(J, 6)), 2)                  ' Provincia Nascita Sigla.
            Dato(8) = Strings.Left(TogliSpazi(K.GetCell(J, 7)), 3)                  ' Nazione Nascita Sigla.
            Dato(9) = Strings.Left(TogliSpazi(K.GetCell(J, 8)), 1)                  ' Estero Sede Legale S/N.
            Dato(10) = Strings.Left(TogliSpazi(K.GetCell(J, 9)), 1)                 ' Stato Estero Sede Legale S/N.
            Dato(11) = Strings.Left(TogliSpazi(K.GetCell(J, 10)), 35)               ' Comune Sede Legale o Stato Estero (Descrizione).
            Dato(12) = Strings.Left(TogliSpazi(K.GetCell(J, 11)), 2)                ' Provincia Sede Legale O Sigla Provincia Sede Estera
            Dato(13) = Strings.Left(TogliSpazi(K.GetCell(J, 12)), 4)                ' Cap Sede Legale (Stato Nazione Codice)
            ' Dato indexes do not follow column order. Column 13 goes into Dato(34) and column 17
            ' into Dato(33), between Dato(13) and Dato(14).
            Dato(34) = Strings.Left(TogliSpazi(K.GetCell(J, 13)), 4)                ' Nazione SL (Stato Nazione Codice)
            Dato(14) = Strings.Left(TogliSpazi(K.GetCell(J, 14)), 35)               ' Comune Sede Operativa O Del Domicilio Fiscale.
            Dato(15) = Strings.Left(TogliSpazi(K.GetCell(J, 15)), 2)                ' Provincia Del Comune Sede Opeartiva O Domicilio Fiscale.
            Dato(16) = Strings.Left(TogliSpazi(K.GetCell(J, 16)), 4)                ' Cap Sede Operativa.
            Dato(33) = Strings.Left(TogliSpazi(K.GetCell(J, 17)), 4)                ' Nazione SO (Stato Nazione Codice)


            ' Set Dato 17 to 35 Begin. Altri Dati.
            Dato(17) = Strings.Left(TogliSpazi(K.GetCell(J, 18)), 16)               ' Codice Fiscale Dichiarante.
            Dato(18) = Strings.Left(TogliSpazi(K.GetCell(J, 19)), 16)               ' Partita Iva Dichiarante
            Dato(19) = Strings.Left(TogliSpazi(K.GetCell(J, 20)), 40)               ' Cognome Denominazione Dichiarante.
            Dato(20) = Strings.Left(TogliSpazi(K.GetCell(J, 21)), 40)               ' Nome Dichiarante.
            Dato(32) = DaXABoolean(Strings.Left(TogliSpazi(K.GetCell(J, 22)), 1))   ' Carica Rappresentante.
            Dato(21) = Strings.Left(TogliSpazi(K.GetCell(J, 23)), 16)               ' Codice Fiscale Tenuto Contabilità.
            Dato(22) = False                                                        ' Sede Legale.
            ' Every imported row starts with Dato(23) set to True, whatever the file contains.
            Dato(23) = True                                                         ' Incongruenza.
            Dato(35) = False
            ' This reads the last column (87) directly, outside the NCol sequence, so it stays
            ' correct only while that block ends at 86.
            Dato(25) = Strings.Left(TogliSpazi(K.GetCell(J, 87)), 16)               ' Codice Fiscale Altro Percettore.

            ' Default right to 27 End.
            Dato(26) = 0
            Dato(27) = 1
            Dato(36) = 0
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
            ' Every row imported here counts as one Quadro H form and no G or L forms. These
            ' counters are passed to AggiungiRiga for each row.
            NModuloQG = 0
            NModuloQH = 1
            NModuloQL = 0

            ' Set Quadro H. 0 to 20 Deduction begin.
            Dim NCol As Integer
            ' NCol must be increased after every read. Inserting or dropping one field shifts
            ' every later column and breaks the 88-column check.
            NCol = 24
            ' This keeps up to 2 characters. The checks below compare it with single letters ("N",
            ' "G", "H", "I", "X", "Y") or with "", so a two-character value matches none of those
            ' letters.
            AU001001 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 2)                          'H4 Legenda Oneri.
            NCol = NCol + 1
            AU001002 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 4)                          'H7 Codice Fiscale Rappresentante.
            NCol = NCol + 1
            AU001003 = DaXABoolean(Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 1))             'H8 Codice Fiscale Rappresentante. Bool.
            NCol = NCol + 1
            AU001004 = CNumero(K.GetCell(J, NCol))                                              'H9 Importo Dei Corrispettivi Totali.
            NCol = NCol + 1
            AU001005 = CNumero(K.GetCell(J, NCol))                                              'H10 Importo I.V.A. Non Esigibile.
            NCol = NCol + 1
            AU001006 = CNumero(K.GetCell(J, NCol))                                              'H11 Numero Mesi Detrazione.
            NCol = NCol + 1
            AU001007 = CNumero(K.GetCell(J, NCol))                                              'H12 Importo Imposta Addiz. I.V.A. Esigibile.
            NCol = NCol + 1
            AU001008 = CNumero(K.GetCell(J, NCol))                                              'H13 Importo Imponibile Ritenute.
            NCol = NCol + 1
            AU001009 = CNumero(K.GetCell(J, NCol))                                              'H14 Importo Ritenute Di Acconto.
            NCol = NCol + 1
            AU001010 = CNumero(K.GetCell(J, NCol))                                              'H15 Importo Ritenute D'Imposta.
            NCol = NCol + 1
            AU001011 = CNumero(K.GetCell(J, NCol))                                              'H16 Importo Compensi Esclusi.
            NCol = NCol + 1
            AU001012 = CNumero(K.GetCell(J, NCol))                                              'H17 Importo Contributi Inpi.
            NCol = NCol + 1
            AU001013 = CNumero(K.GetCell(J, NCol))                                              'H18 Importo Contributi Fondo Pensioni.
            NCol = NCol + 1
            AU001014 = CNumero(K.GetCell(J, NCol))                                              'H19 Importo Contributi Comunali.
            NCol = NCol + 1
            AU001015 = CNumero(K.GetCell(J, NCol))                                              'H20 Importo Contributi A Carico Comples.
            NCol = NCol + 1
            AU001016 = CNumero(K.GetCell(J, NCol))                                              'H21 Importo Rimborsi Spese Documentate.
            NCol = NCol + 1
            AU001017 = CNumero(K.GetCell(J, NCol))                                              'H22 Importo Premi Infortuni.
            NCol = NCol + 1
            AU001018 = CNumero(K.GetCell(J, NCol))                                              'H23 Importo Past Expenses.
            NCol = NCol + 1
            AU001019 = CNumero(K.GetCell(J, NCol))                                              'H24 Importo IVA Detratta In Certificazione 
            NCol = NCol + 1
            AU001020 = CNumero(K.GetCell(J, NCol))                                              'H30 Importo Quota Stanz. Comune Part Pubbl.
            NCol = NCol + 1
            AU001021 = CNumero(K.GetCell(J, NCol))                                              'H31 Importo Quota Stanz. Comune Soci Coop.
            NCol = NCol + 1

            ' Quadro H part 2.
            AU001029 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H33 Codice Fiscale Sostituito.
            NCol = NCol + 1
            AU001030 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H40 Codice Fiscale Terzo.
            NCol = NCol + 1
            AU001032 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H42 Codice Rifiutato.
            NCol = NCol + 1
            AU001033 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 1)                          'H43 Hai percepito Compensi.
            NCol = NCol + 1
            AU001034 = CNumero(K.GetCell(J, NCol))                                              'H44 Compenso Corrisposto.
            NCol = NCol + 1
            AU001035 = CNumero(K.GetCell(J, NCol))                                              'H45 Importo Reddito.
            NCol = NCol + 1
            AU001036 = DaXABoolean(Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 1))             'H46 Decorrenza Stato.
            NCol = NCol + 1
            AU001037 = CNumero(K.GetCell(J, NCol))                                              'H47 Importo Ritenuta D'Acconto.
            NCol = NCol + 1
            AU001038 = CNumero(K.GetCell(J, NCol))                                              'H48 Importo Imposta Sost. Pens. Vitalizia.
            NCol = NCol + 1
            AU001039 = CNumero(K.GetCell(J, NCol))                                              'H49 Importo Eccedenza Imposta Versamento.
            NCol = NCol + 1
            AU001041 = CNumero(K.GetCell(J, NCol))                                              'H51 Importo Base Calcolo Contributi.
            NCol = NCol + 1
            AU001042 = CNumero(K.GetCell(J, NCol))                                              'H52 Importo Contributi Versati.
            NCol = NCol + 1
            AU001052 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H68 Codice Fiscale A Carico Comples.
            NCol = NCol + 1
            AU001053 = CNumero(K.GetCell(J, NCol))                                              'H69 Contributi Versati Da Committente.
            NCol = NCol + 1
            AU001054 = CNumero(K.GetCell(J, NCol))                                              'H70 Contributi Versati Da Percettore Com Inps.
            NCol = NCol + 1
            AU001055 = CNumero(K.GetCell(J, NCol))                                              'H71 Acconto Imposta Prevista.
            NCol = NCol + 1
            AU001056 = CNumero(K.GetCell(J, NCol))                                              'H72 Importo Compensi Rivolti Familiare.
            NCol = NCol + 1
            AU001057 = CNumero(K.GetCell(J, NCol))                                              'H73 Importo Contributi Versati Da Percettore.
            NCol = NCol + 1
            AU001058 = CNumero(K.GetCell(J, NCol))                                              'H75 Importo Reddito Comp Rivolti Terzi.
            NCol = NCol + 1
            AU001059 = CNumero(K.GetCell(J, NCol))                                              'H77 Importo Trattenuto A Intermediario.
            NCol = NCol + 1
            AU001060 = CNumero(K.GetCell(J, NCol))                                              'H78 Importo Canoni.
            NCol = NCol + 1
            AU001061 = CNumero(K.GetCell(J, NCol))                                              'H79 Importo Provvigioni.
            NCol = NCol + 1
            AU001062 = CNumero(K.GetCell(J, NCol))                                              'H83 Imposta Sostitutiva.
            NCol = NCol + 1


            ' Quadro H 2014.
            AU001071 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H85 Codice Fiscale Deducente.
            NCol = NCol + 1
            AU001072 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H86 Codice Fiscale Congiunto.
            NCol = NCol + 1
            AU001073 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H87 Codice Fiscale Figlio Affidato.
            NCol = NCol + 1
            AU001101 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H122 Codice Fisc. A.Carico Da Intermed. Print.
            NCol = NCol + 1
            AU001102 = CNumero(K.GetCell(J, NCol))                                              'H123 Tipo Dep. Contributi Versati Da Comm.
            NCol = NCol + 1
            AU001103 = CNumero(K.GetCell(J, NCol))                                              'H123 Tipo Intermediario Contributi Versati Da Comm.
            NCol = NCol + 1
            AU001104 = CNumero(K.GetCell(J, NCol))                                              'H124 Contributi Versati Da Committente Cassa Autonomi.
            NCol = NCol + 1
            AU001105 = Strings.Left(TogliSpazi(K.GetCell(J, NCol)), 16)                         'H125 Codice Fiscale A Carico Da Intermediar. Com.
            NCol = NCol + 1
            AU001106 = CNumero(K.GetCell(J, NCol))                                              'H126 Tipo Deposito Contributi Versati Da Commitente
            NCol = NCol + 1
            AU001107 = CNumero(K.GetCell(J, NCol))                                              'H126 Tipo Intermediario Contributi Versati Da Commitente
            NCol = NCol + 1
            AU001108 = CNumero(K.GetCell(J, NCol))                                              'H127 Contributi Versati Da Commitente Cassa Auto.
            NCol = NCol + 1
            AU001131 = CNumero(K.GetCell(J, NCol))                                              'U107 Importo Arrot. Imponibile Complessivo.
            NCol = NCol + 1
            AU001132 = CNumero(K.GetCell(J, NCol))                                              'U108 Tipo Calc. Arebbero Tratte. Imp. Conglobamento.
            NCol = NCol + 1
            AU001133 = CNumero(K.GetCell(J, NCol))                                              'U109 Imponibile Arrot. Netto Dovuto.
            NCol = NCol + 1
            AU001134 = CNumero(K.GetCell(J, NCol))                                              'U110 Calcolo Anticipo IRPEF.
            NCol = NCol + 1
            AU001135 = CNumero(K.GetCell(J, NCol))                                              'U111 Trattenute IRPEF Conglobamento.
            NCol = NCol + 1
            AU001136 = CNumero(K.GetCell(J, NCol))                                              'U112 Imposta Netta Calcolata.
            NCol = NCol + 1
            AU001137 = CNumero(K.GetCell(J, NCol))                                              'U113 Addizionale Regionale Trattenute In Conglobamento.
            NCol = NCol + 1
            AU001138 = CNumero(K.GetCell(J, NCol))                                              'U118 Addizionale Comunale Calcolata.
            NCol = NCol + 1

            ' Effettua controlli per individuare se i dati sono corretti.
            Dim Anomalia As Boolean

            ' 1. Controllo se il codice fiscale del percettore è stato indicato o è corretto.
            Anomalia = False
            ' An empty code is flagged here and again by CheckCodFiscale. A numeric code skips the
            ' name, sex and birth-data checks that follow.
            If Trim(Dato(1)) = "" Then Anomalia = True
            If CheckCodFiscale(Dato(1)) = False Then Anomalia = True

            ' 2. Controllo se il cognome del percettore è stato indicato.
            If Trim(Dato(2)) = "" Then Anomalia = True

            ' Controllo se si tratta di un nome e cognome o di una ditta individuale.
            If IsNumeric(Dato(1)) = False Then

                ' 3. Controllo se il nome del percettore è stato indicato.
                If Trim(Dato(3)) = "" Then Anomalia = True

                ' 4. Controllo se il sesso del percettore è stato indicato.
                If Trim(Dato(4)) = "" Then Anomalia = True

                ' 5. Controlla se la data di nascita è stata indicata.
                If Trim(Dato(5)) = "" Then Anomalia = True

                ' 6. Controlla che sia una data valida.
                If IsDate(Dato(5)) = False Then Anomalia = True

                ' 7. Controlla se il comune di nascita è stato indicato.
                If Trim(Dato(6)) = "" Then Anomalia = True

                ' 8. Controlla se la provincia di nascita è stata indicata.
                If Trim(Dato(7)) = "" Then Anomalia = True
            End If

            ' Nel caso il campo Sede legale E' IN ITALIA O NO non ha alcun valore (Dato 11).
            If Trim(Dato(11)) = "" Then
                ' When the comune is empty, the province and postal code are cleared as well, so a
                ' row is never stored with them but without the comune. The row is flagged only
                ' when AU001001 is "N".
                Dato(12) = ""
                Dato(13) = ""
                ' 14. Controlla se Est sl= N non c'è un valore.
                If AU001001 = "N" Then
                    Anomalia = True
                End If
            End If

            ' 15. Comune sede Operativa o del domicilio fiscale.
            If Trim(Dato(14)) = "" Then
                ' Same rule for the operating or fiscal-domicile comune: province and postal code
                ' are dropped together with it.
                Dato(15) = ""
                Dato(16) = ""
                ' 14. Controlla se Est sl= N non c'è un valore.
                If AU001001 = "N" Then
                    Anomalia = True
                End If
            End If

            ' 16. Se quadro non è compilato c'è anomalia.
            If AU001001 = "" Then Anomalia = True

            ' 17. Questo controllo è importantissimo se la causale è G.
            If Trim(AU001002) = "" Then
                If AU001001 = "G" Then
                    Anomalia = True
                End If
            End If

            ' 18. Questo controllo è importantissimo se la causale è H.
            If Trim(AU001002) = "" Then
                If AU001001 = "H" Then
                    Anomalia = True
                End If
            End If

            ' 19. Questo controllo è importantissimo se la causale è I.
            If Trim(AU001002) = "" Then
                If AU001001 = "I" Then
                    Anomalia = True
                End If
            End If

            ' 20. Questo controllo è importantissimo il rappresenate.
            If Trim(AU001002) = "" Then
                ' A flagged AU001003 (converted from the cell by DaXABoolean) with an empty
                ' AU001002 is also an anomaly, whatever AU001001 holds.
                If AU001003 = True Then
                    Anomalia = True
                End If
            End If

            ' 21. Questo controllo deve cadere nella deroga X o Y.
            If AU001001 <> "X" Then
                If AU001001 <> "Y" Then
                    If AU001003 = False Then
                        If AU001004 = 0 Then
                            Anomalia = True
                        End If
                    End If
                End If
            End If

            ' 22. Corrispettivi non possono essere 0.
            If CDec(AU001004) = 0 Then Anomalia = True

            ' 23. Controllo che la detrazione sia sottrazione.
            If CDec(AU001008) <> CDec(AU001004) - CDec(AU001005) - CDec(AU001007) Then
                ' Worked example: with AU001004 = 1000, AU001005 = 100 and AU001007 = 50, AU001008
                ' must be exactly 850. The comparison is an exact decimal one, so 849.99 is
                ' flagged.
                Anomalia = True
            End If

            ' 24. Questo controllo è da fare relativamente ai bonus.
            If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
                ' Together with the equality check above, this keeps AU001008 at zero or above.
                ' For example, 600 + 500 against 1000 is flagged even though the subtraction would
                ' give -100.
                Anomalia = True
            End If

            ' 25. Questo controllo va fatto relativamente al numo mesi detraz. non può essere 0 se AU001007 Importo IVA Detraibile è Maggiore di 0.
            If AU001007 <> 0 Then
                If AU001006 = 0 Then
                    Anomalia = True
                End If
            End If

            ' 26. Questo controllo va fatto relativamente al Totale contribuzione dovuta ed eccedenza.
            If CDec(AU001009) + CDec(AU001010) > CDec(AU001008) Then
                ' Example: with AU001008 = 850, withholdings of 170 + 700 = 870 are flagged. The
                ' two amounts together may equal AU001008 but not exceed it.
                Anomalia = True
            End If

            ' 27. Se abbiamo contributi fondo previdenziale la causale deve essere N.
            If AU001001 <> "N" Then
                ' A nonzero AU001012 is accepted only when AU001001 is "N". With any other code,
                ' including an empty one, it marks an anomaly.
                If AU001012 <> 0 Then
                    Anomalia = True
                End If
            End If

            ' 28. Controllo che i contributi (H18, H19, ecc...) non siano superiori a Quota Detrazione Redditi Assimilati ecc... (H20).
            If AU001014 > AU001012 + AU001013 Then Anomalia = True

            ' 29. Controllo che i contributi (H23, H24, ecc...) non siano superiori a Componente Conguaglio positivo Redditi Assimilati (H26).
            If AU001017 > AU001015 + AU001016 Then Anomalia = True

            ' 30. Controllo che la ritenuta totale (H28, H29, H30, H31) le ritenute d'acconto non siano superiori all'imponibile.
            If AU001019 > AU001018 Then Anomalia = True

            ' Inserisci record.
            Dato(24) = Anomalia


            ' Aggiunge il record al modulo in maschera.
            frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True)

            ' Incrementa la ProgressBar.
            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1

            ' Mantiene vivo il programma.
            Application.DoEvents()
        Next
        ' The bar is reset only after the loop ends normally, so an import stopped by End leaves
        ' it where it was.
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        ' Attiva bottoni ecc...
        Me.Enabled = True
        Me.UseWaitCursor = False
        ' Aggiorna il modello.
        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()
        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)
        Exit Sub
err_Renamed:
        ' A result of "N" from GestioneERRORE ends the whole application with End, leaving the
        ' form disabled. Any other result resumes after the failing statement, inside the row loop
        ' if that is where it failed.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaH", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
End Class
