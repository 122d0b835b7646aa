' Handles the commands of the model form and adds or updates recipient rows in grid D. One handler
' receives clicks from the menu bar, the button bar and the row context menu. It dispatches on the
' command key to save, delete, print, import, or open the row editor. AggiungiRiga is the
' write-back path for that editor. It copies the shared Dato array into dsD's table D or into the
' selected grid row, then rebuilds the H, G1–G3 and L child records for that row's progressive.
' Printing saves the model first and only runs when the model ID is not "0".
Imports ADODB
Imports System.ComponentModel
Imports DllStampaModello

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, but its click is not handled through this field. It reaches the shared
    ''' CommandClick handler and is matched by its key string "cmdImportDaJalvevio".
    ''' </summary>
    Friend WithEvents cmdImportDaJalvevio As Janus.Windows.UI.CommandBars.UICommand

    ''' <summary>
    ''' Dispatch is purely by the command's Key string, so a key that matches no Case does nothing.
    ''' Any runtime error not locally suppressed jumps to the label at the end, which reports it and
    ''' either resumes or ends the program.
    ''' </summary>
    Private Sub uiCommandManagerStandard_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandBarMenu.CommandClick, UiCommandBarBottoni.CommandClick, UiContextMenuRighi.CommandClick
        ' The handler stays active unless a branch replaces it with On Error Resume Next or
        ' disables it with On Error GoTo 0. Those changes last for the rest of this call.
        On Error GoTo ERR_uiCommandManagerStandard_CommandClick

        Select Case e.Command.Key
            ' ControllaUscita is set before Close, so it already holds True while the form is
            ' closing.
            Case "cmdCambiaModello"
                '    '*****************************
                '    'Cambia modello
                '    '*****************************
                ControllaUscita = True
                'Visualizza maschera gestione modello
                On Error Resume Next
                ' Resume Next around Close means a failure while closing is swallowed instead of
                ' reaching the handler. GoTo 0 afterwards disables error handling for the rest of
                ' this call.
                Me.Close()
                On Error GoTo 0
            ' Same close pattern as cmdCambiaModello, but it raises the InviaFile flag instead of
            ' ControllaUscita.
            Case "cmdInviaFile"
                '    '*****************************
                '    'Chiama cod per import via sdm
                '    '*****************************
                InviaFile = True

                On Error Resume Next
                Me.Close()
                On Error GoTo 0
            ' Salva runs only when ControllaDati returns True, so invalid data is never saved.
            Case "cmdSalva"
                '    '*****************************
                '    'Salva modello corrente
                '    '*****************************
                If ControllaDati() = True Then Salva()

            ' An ID of "0" takes the Else branch, which skips the ID-based deletes and only closes
            ' the form after confirmation.
            Case "cmdEliminaModello"
                '    '*****************************
                '    'Elimina modello corrente
                '    '*****************************
                If Me.lblID.Text <> "0" Then
                    ' The default button is No (vbDefaultButton2), so pressing Enter cancels the
                    ' deletion.
                    If MsgBox("Confermi eliminazione modello corrente?", MsgBoxStyle.Question + vbYesNo + vbDefaultButton2, Me.Text) = vbYes Then
                        ' Deletes the model's rows from eight tables, one statement each, all
                        ' filtered by the same ID taken from lblID. If one fails and the handler
                        ' resumes, the remaining deletes and the close still run.
                        Base.Execute(strDELETE("SQL") & "AB_FRONTESPIZIO WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "CT WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "D WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "G1 WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "G2 WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "G3 WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "H WHERE ID=" & Me.lblID.Text)
                        Base.Execute(strDELETE("SQL") & "L WHERE ID=" & Me.lblID.Text)
                        ' ControllaUscita is cleared and the management form is shown before this
                        ' form closes and is disposed.
                        ControllaUscita = False
                        frmGestioneModello.Show()
                        Me.Close()
                        Me.Dispose()
                    End If
                Else
                    ' Closing is wrapped in Resume Next here, and Err.Number is reset. Errors from
                    ' Close or Dispose are therefore discarded and do not reach the handler.
                    If MsgBox("Confermi eliminazione modello corrente?", MsgBoxStyle.Question + vbYesNo + vbDefaultButton2, Me.Text) = vbYes Then
                        frmGestioneModello.Show()
                        ControllaUscita = False
                        On Error Resume Next
                        Me.Close()
                        Me.Dispose()
                        Err.Number = 0
                        On Error GoTo 0
                    End If
                End If

            Case "cmdStampaLista"
                '    '*****************************
                '    'Elenco percipienti in griglia "D"
                '    '*****************************

                Dim TitoloMax As String
                ' The title combines the status panel text with " - Percipienti". It is used as
                ' the document name and the page header. The footer gets today's date in short
                ' format, and the page is set to landscape.
                TitoloMax = Me.stbPanelLeftAna.Text & " - Percipienti"
                printDocument.GridEX = rptcD
                Me.printDocument.DocumentName = TitoloMax
                Me.printDocument.PageHeaderCenter = TitoloMax
                Me.printDocument.PageFooterCenter = FormatDateTime(Now, DateFormat.ShortDate)
                Me.printDocument.DefaultPageSettings.Landscape = True

                Dim Frm As New frmPrintPreview
                ' The preview form receives the configured printDocument, with this form as owner.
                Frm.Show(printDocument, Me, Me.Text)


            ' SvuotaDati clears the data first, so the TIPOINVIO preset written next survives.
            ' Dato(28) is the slot AggiungiRiga stores into the TIPOINVIO column.
            Case "cmdInserisci"
                '    '*****************************
                '    'Inserisce rigo in griglia "D"
                '    '*****************************
                SvuotaDati(True, True, True, True)
                If Me.lblTIPOINVIO_1_2.Text <> "" Then Dato(28) = "1"
                Dim frmCU As New frmCU
                ' The first argument False puts the editor in insert mode, with zero passed for
                ' the progressive. ShowDialog blocks until the editor closes.
                frmCU.Rigo(False, False, False, False, 0, Me.TipoModello)
                frmCU.ShowDialog()

            Case "cmdModifica"
                '    '*****************************
                '    'Modifica percipiente corrente in griglia "D"
                '    '*****************************
                Dim oRow As Janus.Windows.GridEX.GridEXRow
                ' With an empty grid there is nothing to edit, so the handler exits before
                ' touching SelectedItems.
                If Me.rptcD.RowCount = 0 Then Exit Sub

                ' Resume Next stays in force for the rest of this case. Errors from RiempiDati or
                ' the editor are therefore ignored rather than reported.
                On Error Resume Next
                ' With no selected item, Item(0) raises an error. Resume Next skips the
                ' assignment, so oRow stays Nothing and the next check exits.
                oRow = Me.rptcD.SelectedItems.Item(0).GetRow

                If oRow Is Nothing Then Exit Sub
                ' se non e' riuscita l'assegnazione c'era qualche problema (es. nessun rigo selezionato)
                If Err.Number <> 0 Then

                    Exit Sub

                End If
                RiempiDati(Me.rptcD)
                Dim frmCU As New frmCU
                ' Opens the editor in modify mode (True), passing QH, QG, QL and NPROG as they
                ' stand after RiempiDati has read the grid.
                frmCU.Rigo(True, QH, QG, QL, NPROG, Me.TipoModello)
                frmCU.ShowDialog()

            Case "cmdElimina"
                '    '*****************************
                '    'Elimina riga griglia "D"
                '    '*****************************
                If Me.rptcD.RowCount <> 0 Then
                    ' Asks for confirmation with No as the default. Nothing is removed from a grid
                    ' with no rows.
                    If MsgBox("Confermi la cancellazione del rigo?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                              "Eliminazione percipienti") = MsgBoxResult.Yes Then
                        EliminaRiga(Me.rptcD)
                    End If
                End If

            Case "cmdEliminaQuadro"
                Dim strNomeQuadro As String = "D"
                If Me.rptcD.RowCount <> 0 Then
                    If MsgBox("Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo,
                              "Eliminazione percipienti") = MsgBoxResult.Yes Then
                        ' Runs only after the user confirms that all recipients and their
                        ' certifications will be removed.
                        EliminaQuadro(Me.rptcD)
                    End If
                End If

            Case "cmdInformazioniSu"
                '    '*****************************
                '    'Visualizza  info
                '    '*****************************
                Dim frmAbt As New frmAbout
                ' Shown modeless with this form as owner, so the user can keep working on the
                ' model.
                frmAbt.Show(Me)
            Case "cmdStampaModello"
                '    '*****************************
                '    'Stampa modello corrente
                '    '*****************************
                Dim oStampaModello2017Ordinario As clsStampaModelloOrdinario
                Dim CartellaModelli As String
                Dim oStampaModello2017Sintetico As clsStampaModelloSintetico
                ' The model is validated and saved before printing. Printing is then skipped when
                ' the saved ID is still "0" or the demo check returns True.
                If ControllaDati() = True Then
                    Salva()
                    If Me.lblID.Text <> "0" Then
                        If VersioneDemo() = False Then
                            ' The filter dialog is modal. If it leaves CampoDOrdinamentoStampa
                            ' empty, nothing is printed.
                            frmFitroStampa.ShowDialog()
                            If CampoDOrdinamentoStampa <> "" Then
                                ' StampaOrdinario selects the template subfolder and the print
                                ' class. Both branches otherwise follow the same sequence: disable
                                ' the form, enable the timer, run IniziaStampa, then
                                ' StampaDefinitivamente, and restore.
                                If StampaOrdinario = True Then
                                    ' The form is disabled and the timer runs only for the length
                                    ' of the print; both are reversed at the end of the branch.
                                    TimerErroreiClassi.Enabled = True
                                    Me.Enabled = False
                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    oStampaModello2017Ordinario = New clsStampaModelloOrdinario
                                    'Stampa certificazioni associate ad un modello
                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    ' The templates folder sits beside the database file. Example:
                                    ' CartellaDtb "C:\Dati\cu.mdb" gives
                                    ' "C:\Dati\Modelli\Pagine\Ordinario".
                                    CartellaModelli = IO.Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Ordinario"

                                    '*****************************************
                                    'Richiama il dll di stampa modello
                                    '*****************************************
                                    oStampaModello2017Ordinario = New clsStampaModelloOrdinario
                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    ' Zero is passed where the single-certificate print passes a
                                    ' row's progressive. The chosen sort field and
                                    ' CampoOrdinamentoStampa are forwarded. A False result shows
                                    ' "Modelli non trovati" and skips the printing.
                                    If oStampaModello2017Ordinario.IniziaStampa(CartellaModelli, Me.lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                                        Me.Refresh()
                                        Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                        ' Empty name and folder with False is the plain print
                                        ' call. The per-recipient PDF export passes a file name, a
                                        ' folder and True.
                                        oStampaModello2017Ordinario.StampaDefinitivamente("", "", False)
                                        Me.Refresh()
                                    Else
                                        MsgBox("Modelli non trovati", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Controllo:")
                                    End If

                                    ' The print object is released, and the cursor, form state and
                                    ' timer are restored, whether or not the templates were found.
                                    oStampaModello2017Ordinario = Nothing
                                    Windows.Forms.Cursor.Current = Cursors.Default
                                    Me.Enabled = True
                                    TimerErroreiClassi.Enabled = False

                                Else
                                    Me.Enabled = False
                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    oStampaModello2017Sintetico = New clsStampaModelloSintetico
                                    '*****************************************
                                    'Segnala all'utente che gli errori NON vengono stampati
                                    '*****************************************

                                    TimerErroreiClassi.Enabled = True

                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    ' Same layout as the ordinary branch, but with the Sintetico
                                    ' subfolder. Example: "C:\Dati\cu.mdb" gives
                                    ' "C:\Dati\Modelli\Pagine\Sintetico".
                                    CartellaModelli = IO.Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"

                                    '*****************************************
                                    'Richiama il dll di stampa modello
                                    '*****************************************
                                    oStampaModello2017Sintetico = New clsStampaModelloSintetico
                                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                    ' A False result only shows the message; the restore steps
                                    ' below still run.
                                    If oStampaModello2017Sintetico.IniziaStampa(CartellaModelli, Me.lblID.Text, StringaConnessioneDB, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                                        Me.Refresh()
                                        Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                        oStampaModello2017Sintetico.StampaDefinitivamente("", "", False)
                                        Me.Refresh()
                                    Else
                                        MsgBox("Modelli non trovati", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Controllo:")
                                    End If

                                    oStampaModello2017Sintetico = Nothing

                                    Windows.Forms.Cursor.Current = Cursors.Default
                                    Me.Enabled = True
                                    TimerErroreiClassi.Enabled = False
                                End If
                            End If
                        End If
                    End If
                End If
            Case "cmdStampaSingoloModello"
                '    '*****************************
                '    'Stampa modello corrente
                '    '*****************************
                Dim oRow As Janus.Windows.GridEX.GridEXRow
                Dim oStampaModello2017Sintetico As clsStampaModelloSintetico
                Dim CartellaModelli As String
                Dim righeSelezionate() As Janus.Windows.GridEX.GridEXRow
                Dim ISelezione As Boolean
                Dim CartellaFilePDF As String
                Dim OrdinamentoStampa As String
                ' Like cmdStampaModello, this saves first and requires a non-"0" ID outside demo
                ' mode. It always uses the Sintetico templates and writes one PDF per checked
                ' recipient into a chosen folder.
                If ControllaDati() = True Then
                    Salva()
                    If Me.lblID.Text <> "0" Then
                        If VersioneDemo() = False Then

                            'L'utente ha selezionato le righe da stampare con i check?
                            righeSelezionate = rptcD.GetCheckedRows
                            ' ISelezione is True only when at least one row is checked in grid D.
                            ' Otherwise the user is told to check rows and is moved to the D tab.
                            ISelezione = False
                            If righeSelezionate.Length > 0 Then
                                ISelezione = True
                            End If

                            'Se ci sono righe selezionate stampa il certificato per ogni checbox
                            If ISelezione Then

                                ' Cancelling the folder dialog skips the export and the completion
                                ' message.
                                If FolderBrowserDialogCartellaSingoliFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    '******************************************************
                                    'Qui si ottiene il percorso di salvataggio dei pdf
                                    '******************************************************
                                    CartellaFilePDF = FolderBrowserDialogCartellaSingoliFile.SelectedPath
                                    'EXPORT
                                    For i As Integer = 0 To righeSelezionate.Length - 1
                                        ' Rows that come back as Nothing are skipped. Each
                                        ' remaining row is printed only if cell 31 converts to
                                        ' True.
                                        oRow = righeSelezionate(i)
                                        If oRow Is Nothing Then
                                            Continue For
                                        End If
                                        'Se rigo checkato
                                        If CBool(oRow.Cells(31).Value) Then
                                            '******************************************************
                                            'Si imposta come file pdf il campo [EscludiDaStampe]
                                            'Se questo è vuoto si usa anche il codice fisc. percipiente
                                            '******************************************************
                                            OrdinamentoStampa = CStr(oRow.Cells(1).Value)
                                            ' A row with an empty cell 1 gets a name built from
                                            ' its progressive. Example: cell 0 = 12 gives "PCF12".
                                            If OrdinamentoStampa = "" Then OrdinamentoStampa = "PCF" & CStr(oRow.Cells(0).Value)

                                            ' The form is disabled and the timer enabled around
                                            ' each row's print, then restored before the next row.
                                            Me.Enabled = False
                                            Windows.Forms.Cursor.Current = Cursors.WaitCursor

                                            oStampaModello2017Sintetico = New clsStampaModelloSintetico
                                            '*****************************************
                                            'Segnala all'utente che gli errori NON vengono stampati
                                            '*****************************************

                                            TimerErroreiClassi.Enabled = True

                                            Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                            CartellaModelli = IO.Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"

                                            '*****************************************
                                            'Richiama il dll di stampa modello
                                            '*****************************************
                                            oStampaModello2017Sintetico = New clsStampaModelloSintetico
                                            Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                            ' The row's progressive from cell 0 is passed with
                                            ' sort "CF" and an empty second sort field, so each
                                            ' call covers a single recipient.
                                            If oStampaModello2017Sintetico.IniziaStampa(CartellaModelli, Me.lblID.Text, StringaConnessioneDB,
                                                                                        CodAnaAzienda, CLng(oRow.Cells(0).Value), "CF", "") = True Then
                                                Me.Refresh()
                                                Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                                ' True with a file name and folder makes this call
                                                ' write the PDF for that one recipient.
                                                oStampaModello2017Sintetico.StampaDefinitivamente(OrdinamentoStampa, CartellaFilePDF, True)
                                                Me.Refresh()
                                            Else
                                                MsgBox("Modelli non trovati", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Controllo:")
                                            End If

                                            oStampaModello2017Sintetico = Nothing

                                            Windows.Forms.Cursor.Current = Cursors.Default
                                            Me.Enabled = True
                                            TimerErroreiClassi.Enabled = False
                                        End If

                                    Next
                                    ' Shown once after the loop, even if some rows hit the
                                    ' "Modelli non trovati" branch.
                                    MsgBox("Creazione file PDF teminata.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Stampa singola certificazione")
                                End If
                            Else
                                MsgBox("Selezionare le certificazioni da stampare singolarmente.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Stampa singola certificazione")
                                ' Switches to the tab holding grid D, where the check boxes are.
                                Me.tabModello.SelectedTab = Me.UiTabPageD
                            End If
                        End If
                    End If
                End If
            Case "cmdRichiamaD"
                '    '*****************************
                '    'Richiama CU da D
                '    '*****************************
                frmRicercaCU.ShowDialog()
            Case "cmdImportDaJalvevio"
                '    '*****************************
                '    'Importa i dati da Jalvevio
                '    '*****************************
                ImportQuadroH_Da_Abaco()
            Case "cmdImportCSV"
                Dim frmCsv As New frmImportaCSV
                frmCsv.ShowDialog()
            Case "cmdImportaPercipienti"
                ' cmdImportaPercipienti calls ImportD_DaCU2017.
                ImportD_DaCU2017()
        End Select
        ' Stops the normal path from falling into the error block.
        Exit Sub


ERR_uiCommandManagerStandard_CommandClick:
        ' GestioneERRORE gets the error, its description and the command key. Any answer other
        ' than "N" resumes at the statement after the failing one; "N" reaches End, which
        ' terminates the program.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - uiCommandManagerStandard_CommandClick " & e.Command.Key, False) <> "N" Then Resume Next
        End

    End Sub

    ''' <summary>
    ''' Double-clicking a row in grid D opens the editor in modify mode, the same way as
    ''' cmdModifica. It reads the grid from sender and only skips when the grid has no rows.
    ''' </summary>
    Private Sub rptcLista_RowDoubleClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles rptcD.RowDoubleClick

        Dim oGV As Janus.Windows.GridEX.GridEX = CType(sender, Janus.Windows.GridEX.GridEX)

        If oGV.RowCount = 0 Then Exit Sub
        ' RiempiDati runs before the editor opens, and the editor then receives QH, QG, QL and
        ' NPROG.
        RiempiDati(oGV)
        Dim frmCU As New frmCU
        frmCU.Rigo(True, QH, QG, QL, NPROG, Me.TipoModello)
        frmCU.ShowDialog()

    End Sub

    ''' <summary>
    ''' Writes the editor's Dato values into grid D and rebuilds the row's child records. With
    ''' aModifica False it adds a new DataRow under a free progressive. With True it overwrites the
    ''' selected grid row. aModuloH, aModuloG and aModuloL are forwarded to the child-record
    ''' routines. DaImport True skips the filter and anomaly-label refresh.
    ''' </summary>
    Public Sub AggiungiRiga(ByVal aModifica As Boolean, ByVal aModuloH As Long, ByVal aModuloG As Long, ByVal aModuloL As Long, ByVal DaImport As Boolean)
        On Error GoTo ERR_AggiungiRiga
        Dim oRow As Janus.Windows.GridEX.GridEXRow

        Dim NewProg As Long = 0

        If aModifica = False Then 'Riga da inserire

            ' The new row's progressive comes from ProgressivoLibero. The same value links the H,
            ' G and L records created below.
            NewProg = ProgressivoLibero()  'Cerco il primo progressivo libero

            Dim newRow As DataRow
            newRow = dsD.Tables("D").NewRow

            ' The row is added to table D before BeginEdit. Fields are then filled by column name
            ' and committed by EndEdit.
            dsD.Tables("D").Rows.Add(newRow)
            newRow.BeginEdit()
            newRow("PROGRESSIVO") = NewProg

            newRow("CF") = Dato(1)
            newRow("COGNOME") = Dato(2)
            newRow("NOME") = Dato(3)
            newRow("SESSO") = Dato(4)
            newRow("DATANASCITA") = Dato(5)
            newRow("COMUNENASCITA") = Dato(6)
            newRow("PRNASCITA") = Dato(7)
            newRow("CATECORIEPARTICOLARI") = Dato(8)
            newRow("EVENTIECCEZ") = Dato(9)
            newRow("CASIDIESCLUSIONE") = Dato(10)

            newRow("COMUNE2017") = Dato(11)
            newRow("PR2017") = Dato(12)
            newRow("CODICECOMUNE2017") = Dato(13)

            newRow("COMUNE2018") = Dato(14)
            newRow("PR2018") = Dato(15)
            newRow("CODICECOMUNE2018") = Dato(16)

            newRow("RCF") = Dato(17)
            newRow("ECF") = Dato(18)
            newRow("ELOCALITA") = Dato(19)
            newRow("EINDIRIZZO") = Dato(20)
            newRow("ECODICESTATO") = Dato(21)
            ' The Dato indices are not in column order: 32, 33–34 and 35–36 are interleaved among
            ' 21–30. This mapping by name is what differs from the modify path, which assigns by
            ' position.
            newRow("ENORESSHUMAKER") = DaXABoolean(Dato(32))
            newRow("QUADROG") = Dato(22)
            newRow("QUADROH") = Dato(23)
            newRow("QUADROL") = Dato(35)
            newRow("DatoAnomalo") = Dato(24)
            newRow("ORDINEINTERNO") = Dato(25)
            newRow("NMODULIG") = Dato(26)
            newRow("NMODULIH") = Dato(27)
            newRow("NMODULIL") = Dato(36)
            newRow("TIPOINVIO") = Dato(28)
            newRow("PROTOCOLLO_SOST_ANN") = Dato(29)
            newRow("PROTOCOLLO") = Dato(30)
            newRow("FUSIONECOMUNI2018") = Dato(33)
            newRow("FUSIONECOMUNI2017") = Dato(34)

            newRow.EndEdit()

            'RECORD H
            If CBool(Dato(23)) Then CreaRecordH(NewProg, aModuloH)

            'RECORD G1 e G2 e G3
            If CBool(Dato(22)) Then
                CreaRecordG1(NewProg, aModuloG)
                CreaRecordG2(NewProg, aModuloG)
                CreaRecordG3(NewProg, aModuloG)
            End If
            'RECORD L
            If CBool(Dato(35)) Then CreaRecordL(NewProg, aModuloL)

            ' Refetch reloads the grid so the newly added row appears.
            Me.rptcD.Refetch()

        Else 'Riga da modificare 
            ' In modify mode an empty grid does nothing. Otherwise the first selected item is the
            ' row that gets updated.
            If Me.rptcD.RecordCount > 0 Then

                oRow = Me.rptcD.SelectedItems.Item(0).GetRow
                ' The progressive is read from cell 0 and written back unchanged. It only serves
                ' as the key for the child records.
                NewProg = CLng(oRow.Cells(0).Text)

                oRow.BeginEdit()
                oRow.Cells(0).Value = CStr(NewProg)
                Dim ubColumn As Integer
                ubColumn = Me.rptcD.RootTable.Columns.Count - 1
                ' Cells 1 to the last column receive Dato(1) to Dato(n) by position. Grid column
                ' order must therefore match the Dato indices. Example: with 37 columns, cells
                ' 1–36 get Dato(1)–Dato(36).
                For i As Integer = 1 To ubColumn
                    oRow.Cells(i).Value = Dato(i)
                Next i

                oRow.EndEdit()
                Me.rptcD.Refetch()        'AGGIORNA LA GRIGLIA

                ' Every child record type is deleted for this progressive, whatever the flags say.
                ' Only the flagged types are then recreated, so clearing a flag in the editor
                ' removes that section's records.
                EliminaRecordL(NewProg, aModuloL)
                EliminaRecordH(NewProg, aModuloH)
                EliminaRecordG1(NewProg, aModuloG)
                EliminaRecordG2(NewProg, aModuloG)
                EliminaRecordG3(NewProg, aModuloG)
                'RECORD H
                If CBool(Dato(23)) Then CreaRecordH(NewProg, aModuloH)

                'RECORD G1 e G2 e G3
                If CBool(Dato(22)) Then
                    CreaRecordG1(NewProg, aModuloG)
                    CreaRecordG2(NewProg, aModuloG)
                    CreaRecordG3(NewProg, aModuloG)
                End If
                'RECORD L
                If CBool(Dato(35)) Then CreaRecordL(NewProg, aModuloL)
            End If

        End If

        ' Import callers pass True so that adding many rows does not refresh the filter and the
        ' anomaly label after each one.
        If DaImport = False Then
            AttivaFiltro()
            AccendiLBLAnomalie()
        End If

        Exit Sub

ERR_AggiungiRiga:
        ' Same policy as the command handler: any answer other than "N" continues after the
        ' failing statement, and "N" ends the program.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AggiungiRiga", False) <> "N" Then Resume Next
        End

    End Sub

End Class
