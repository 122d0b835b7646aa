' Startup company-selection window for the 2018 CU program. It lists the rows of AB_AZIENDE in a
' Janus GridEX grid and sends the user on to model management, new-company creation, deletion, the
' telematic form, imports, help pages or the external backup tool. CaricaListaAziende is the one
' place that fills the grid and switches the row-dependent buttons, so every action that can
' change the companies calls it again afterwards. The chosen company travels to the next form
' through the shared CodAnaAzienda and AziendaAbaco values, and then this form is closed and
' disposed. Most handlers use On Error GoTo with GestioneERRORE, which either resumes at the next
' statement or ends the process.
Imports ADODB
Imports System.IO

Public Class frmInputAzienda

    Private Sub frmInputAzienda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On any runtime error control jumps to errl. If GestioneERRORE answers "N", execution
        ' resumes at the statement after the failing one; otherwise End terminates the whole
        ' application.
        On Error GoTo errl

        ControlloAggiornamentoSito(True)

        'Carica Lista
        CaricaListaAziende()

        'Controllo
        Dim strCartella As String

        ' GetSetting returns an empty string when the key is missing, so without a saved program
        ' folder the import button stays hidden and no import is offered.
        strCartella = GetSetting("AbaAziendale", "Costanti", "CartellaProgramma")

        'Evitare che vada in errore
        If (strCartella = "") Then
            GoTo Fine
        End If

        cmdImportaAbaco.Visible = True

        ' The import is proposed only when the grid is still empty after the first load. The list
        ' is reloaded after the modal dialog so that imported companies appear.
        If (rptcLista.RecordCount = 0) Then
            If (MsgBox("Vuoi importare le aziende di Abaco Enterprise?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Abaco Enterprise") = MsgBoxResult.Yes) Then
                frmImportAziendaAbaco.ShowDialog()

                'Carica Lista
                CaricaListaAziende()
            End If
        End If

Fine:

        ' Reached both by the early exit and by the normal path, so the flag is False when the
        ' list is first shown.
        AziendaAbaco = False

        Exit Sub
errl:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text + " - frmInputAzienda_Load") = "N") Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub CaricaListaAziende()
        On Error GoTo errl

        Dim myRS1 As New ADODB.Recordset
        Dim myRs2 As New ADODB.Recordset

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Enabled = False

        'Pulisce Lista
        Me.rptcLista.ClearItems()

        ' Rows come sorted by CF. The three buttons that act on an existing company are enabled
        ' only when at least one row is found.
        myRS1.Open("SELECT * FROM AB_AZIENDE ORDER BY CF", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        If (myRS1.EOF) = False Then
            Me.cmdGestioneModello.Enabled = True
            Me.cmdEliminaAzienda.Enabled = True
            Me.cmdTelematico.Enabled = True
        Else
            Me.cmdGestioneModello.Enabled = False
            Me.cmdEliminaAzienda.Enabled = False
            Me.cmdTelematico.Enabled = False
        End If

        Do While (myRS1.EOF) = False
            With rptcLista
                Dim oItem As Janus.Windows.GridEX.GridEXRow

                'Aggiunge un nuovo item
                oItem = rptcLista.AddItem

                With oItem
                    .BeginEdit()
                    'Codice Fiscale
                    If (IsDBNull(myRS1.Fields("CF").Value) = False) Then
                        .Cells(0).Value = myRS1.Fields("CF").Value
                    Else
                        .Cells(0).Value = ""
                    End If

                    'Rag. Soc.
                    If (IsDBNull(myRS1.Fields("RS").Value) = False) Then
                        .Cells(1).Value = myRS1.Fields("RS").Value
                    Else
                        .Cells(1).Value = ""
                    End If

                    ' Cell 1 joins RS, COGNOME and NOME with spaces and trims the result. For
                    ' example, RS null, COGNOME "Rossi" and NOME "Mario" give "", then "Rossi",
                    ' then "Rossi Mario"; with only RS "Alfa Srl" the cell stays "Alfa Srl".
                    If (IsDBNull(myRS1.Fields("COGNOME").Value) = False) Then
                        .Cells(1).Value = Trim(.Cells(1).Value & " " & myRS1.Fields("COGNOME").Value)
                    End If

                    If (IsDBNull(myRS1.Fields("NOME").Value) = False) Then
                        .Cells(1).Value = Trim(.Cells(1).Value & " " & myRS1.Fields("NOME").Value)
                    End If

                    'Codice Azienda
                    If (IsDBNull(myRS1.Fields("CodiceAz").Value) = False) Then
                        ' Cell 2 holds CodiceAz, the value that the selection and deletion
                        ' handlers read back from the grid.
                        .Cells(2).Value = myRS1.Fields("CodiceAz").Value
                    Else
                        .Cells(2).Value = ""
                    End If

                    'Abaco
                    If (IsDBNull(myRS1.Fields("ABACO").Value) = False) Then
                        ' Cell 3 stores the DaBooleanAX form of ABACO, and the selection handlers
                        ' turn it back with DaXABoolean.
                        .Cells(3).Value = DaBooleanAX(myRS1.Fields("ABACO").Value)
                    Else
                        .Cells(3).Value = ""
                    End If

                    'Aggiorna
                    .EndEdit()
                End With
            End With
            'PASSA ALL'AZIENDA SUCCESSIVA
            myRS1.MoveNext()
        Loop
        myRS1.Close()

        'Controllo
        If (rptcLista.RowCount > 0) Then
            'Si posiziona sulla prima riga
            rptcLista.Row = 0
        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Enabled = True

        Exit Sub
errl:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text + " - CaricaListaAziende") = "N") Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub rptcLista_RowDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles rptcLista.RowDoubleClick
        ' The shared values are set before frmGestioneModello is shown. This form is then closed
        ' and disposed, so its grid is no longer available afterwards.
        CodAnaAzienda = e.Row.Cells(2).Value
        AziendaAbaco = DaXABoolean(e.Row.Cells(3).Value)

        'Apre Gestione Modello
        frmGestioneModello.Show()

        'Disattiva
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdCreaNuova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreaNuova.Click
        On Error GoTo errl

        Dim myRs As New ADODB.Recordset

        myRs.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

        ' Only the existence of rows matters here. With an empty table creation always proceeds;
        ' otherwise it proceeds only when VersioneMultiaziendale returns True.
        If (myRs.EOF) = False Then

            If (VersioneMultiaziendale() = False) Then
                'Annulla creazione Nuova Azienda
                myRs.Close()

                'Esci
                Exit Sub
            End If
        End If

        myRs.Close()

        ' An empty CodAnaAzienda is what goes to frmGestioneModello for a new company, in contrast
        ' to the code set by the selection handlers.
        CodAnaAzienda = ""
        AziendaAbaco = False

        'Apre Gestione Modello
        frmGestioneModello.Show()

        'Disattiva
        Me.Close()
        Me.Dispose()

        Exit Sub
errl:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text + " - cmdCreaNuova_Click") = "N") Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        ' Closes the shared connection, then End stops the process without running further form
        ' events.
        Base.Close()

        End
    End Sub

    Private Sub cmdGestioneModello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGestioneModello.Click
        'Gestione Modello
        Dim oItem As Janus.Windows.GridEX.GridEXRow

        ' Uses the first selected grid row; cells 2 and 3 are read as in the double-click handler.
        oItem = rptcLista.SelectedItems(0).GetRow()

        CodAnaAzienda = oItem.Cells(2).Value
        AziendaAbaco = DaXABoolean(oItem.Cells(3).Value)

        'Apre Gestione Modello
        frmGestioneModello.Show()

        'Disattiva
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdEliminaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEliminaAzienda.Click
        On Error GoTo errl

        Dim CodFis As String = ""
        Dim RagSoc As String = ""
        Dim oItem As Janus.Windows.GridEX.GridEXRow

        ' Nothing to delete when the grid is empty.
        If (rptcLista.RecordCount <= 0) Then
            Exit Sub
        End If

        oItem = rptcLista.SelectedItems(0).GetRow()

        ' CodFis receives cell 2, the CodiceAz value, which is the filter in every DELETE below.
        ' RagSoc is used only in the prompt.
        CodFis = oItem.Cells(2).Value
        RagSoc = oItem.Cells(1).Value

        ' DefaultButton2 makes No the default answer for this destructive action.
        If (MsgBox("Attenzione! Eliminando l'azienda " + RagSoc + " verranno eliminati anche tutti i suoi modelli. Confermi?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminazione archivio azienda") = MsgBoxResult.Yes) Then
            Me.Cursor = Cursors.WaitCursor

            'Raddoppia gli apici per l'uso nelle istruzioni SQL
            CodFis = Replace(CodFis, "'", "''")

            'Elimina Modelli
            Base.Execute(basModulo.strDELETE("SQL") + "AB_FRONTESPIZIO WHERE CodiceAz='" + CodFis + "'")
            ' Each statement is the basModulo.strDELETE prefix followed by a table and the filter.
            ' The related tables for this company are emptied before its AB_AZIENDE row, and the
            ' list is reloaded last so the grid and button states match the table.
            Base.Execute(basModulo.strDELETE("SQL") + "CT WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "D WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "G1 WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "G2 WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "G3 WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "H WHERE CodiceAz='" + CodFis + "'")
            Base.Execute(basModulo.strDELETE("SQL") + "L WHERE CodiceAz='" + CodFis + "'")

            'Elimina Anagrafica
            Base.Execute(basModulo.strDELETE("SQL") + "AB_AZIENDE WHERE CodiceAz='" + CodFis + "'")

            'Carica Lista
            CaricaListaAziende()

            Me.Cursor = Cursors.Default
        End If

        Exit Sub
errl:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text + " - cmdEliminaAzienda_Click") = "N") Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub cmdIstruzioni_Ministeriali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIstruzioni_Ministeriali.Click
        ' For example, CartellaDtb "C:\Dati\cu.mdb" gives the folder "C:\Dati\Modelli\Pagine\", so
        ' the file opened is "C:\Dati\Modelli\Pagine\Istruzioni_CU_2018.pdf".
        Dim s As String = System.IO.Path.GetDirectoryName(CartellaDtb) + "\" + "Modelli" + "\" + "Pagine" + "\"

        'Apre Istruzioni
        ApriLink(s & "Istruzioni_CU_2018.pdf")
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' Opens the online manual through ApriLink, as the two handlers below do for their pages.
        ApriLink("https://www.zallafen.it/prodotti/cu/manuale.aspx")
    End Sub

    Private Sub cmdFaq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaq.Click
        ApriLink("https://www.zallafen.it/prodotti/cu/faq.aspx")
    End Sub

    Private Sub cmdNoteOnLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNoteOnLine.Click
        ApriLink("https://www.zallafen.it/prodotti/cu/novitaversione.aspx")
    End Sub

    Private Sub cmdTelematico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTelematico.Click
        ' The telematic form opens and this form closes without any company being selected first.
        frmInvioTelematico.Show()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtImportCEE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtImportCEE.Click
        ' The dialog is modal, so the list is reloaded only after it closes.
        frmImportaFile.ShowDialog()

        'Carica Aziende
        CaricaListaAziende()
    End Sub
    Private Sub cmdCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCSV.Click
        ' Two controls of the default instance are hidden before it is shown, and the list is not
        ' reloaded afterwards.
        frmImportaCSV.chkIntestazioneSuPrimaRigaCSV.Visible = False
        frmImportaCSV.cmdImporta.Visible = False

        frmImportaCSV.ShowDialog()
    End Sub

    Private Sub cmdImportaAbaco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportaAbaco.Click
        'Abaco
        frmImportAziendaAbaco.ShowDialog()

        'Carica Aziende
        CaricaListaAziende()
    End Sub

    Private Sub lblSalvataggio_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblSalvataggio.LinkClicked
        Try
            If MsgBox("Attenzione, il programma verrà chiuso, vuoi continuare?", MsgBoxStyle.Information + vbYesNo + vbDefaultButton2, "Controllo:") = vbYes Then
                ' Nothing happens when the backup program is missing from the Redis folder beside
                ' the application.
                If System.IO.File.Exists(Application.StartupPath & "\" & "Redis" & "\" & "ZallaFenBackup.exe") Then
                    Try
                        ' Closing and releasing the connection each sit in their own empty Try, so
                        ' a failure in one still lets the tool be launched.
                        Base.Close()
                    Catch ex As Exception
                    End Try
                    Try
                        Base = Nothing
                    Catch ex As Exception
                    End Try
                    ' The arguments become " CU2018 BACKUP". Shell does not wait, so End then
                    ' terminates this process while the tool keeps running.
                    Shell((Application.StartupPath & "\" & "Redis" & "\" & "ZallaFenBackup.exe") & " CU" & 2018 & " BACKUP", vbMinimizedFocus)
                    Try
                        Me.Dispose()
                        End
                    Catch ex As Exception
                    End Try
                End If

            End If

        Catch ex As Exception
            ' Exceptions are reported through GestioneERRORE with number 0 and the exception
            ' message.
            GestioneERRORE(0, ex.Message, Me.Text & " - lblBackup_LinkClicked", False)
        End Try
    End Sub

    Private Sub lblRipristino_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblRipristino.LinkClicked
        Try
            If MsgBox("Attenzione, il programma verrà chiuso, vuoi continuare?", MsgBoxStyle.Information + vbYesNo + vbDefaultButton2, "Controllo:") = vbYes Then
                ' Same sequence as the backup link, with RIPRISTINO passed as the last argument.
                If System.IO.File.Exists(Application.StartupPath & "\" & "Redis" & "\" & "ZallaFenBackup.exe") Then
                    Try
                        Base.Close()
                    Catch ex As Exception
                    End Try
                    Try
                        Base = Nothing
                    Catch ex As Exception
                    End Try
                    Shell((Application.StartupPath & "\" & "Redis" & "\" & "ZallaFenBackup.exe") & " CU" & 2018 & " RIPRISTINO", vbMinimizedFocus)
                    Try
                        Me.Dispose()
                        End
                    Catch ex As Exception
                    End Try
                End If

            End If

        Catch ex As Exception
            GestioneERRORE(0, ex.Message, Me.Text & " - cmbRipristino_Click", False)
        End Try
    End Sub

End Class
