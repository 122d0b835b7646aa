' This part of frmCU handles sections G, H and L of the certificate. Three "none" check boxes
' clear and lock their twelve companion boxes. Navigation buttons open each section's first page,
' and one KeyUp handler keeps a difference field current. The rest saves, adds and removes the
' numbered modules of each section. Each section save deletes the current module's rows in
' frmModello. It then creates a master D row from Dato when ProgressivoCU is still 0, and rebuilds
' the module's rows, so ProgressivoCU, Modifica and Dato are shared across these steps.
Imports System.Data.SqlClient
Imports Janus.Windows.GridEX
Imports ADODB
Imports Janus.Windows.UI.Tab
Imports System.ComponentModel

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticking chkDC001007 first clears all twelve chkDC001008 boxes and then disables them, so a
    ''' disabled box never keeps a tick. Unticking runs only the Enabled lines, which re-enables the
    ''' boxes but leaves them unticked.
    ''' </summary>
    Private Sub chkDC001007_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001007.CheckedChanged
        If chkDC001007.Checked = True Then
            chkDC001008_1.Checked = False
            chkDC001008_2.Checked = False
            chkDC001008_3.Checked = False
            chkDC001008_4.Checked = False
            chkDC001008_5.Checked = False
            chkDC001008_6.Checked = False
            chkDC001008_7.Checked = False
            chkDC001008_8.Checked = False
            chkDC001008_9.Checked = False
            chkDC001008_10.Checked = False
            chkDC001008_11.Checked = False
            chkDC001008_12.Checked = False

        End If
        chkDC001008_1.Enabled = Not chkDC001007.Checked
        chkDC001008_2.Enabled = Not chkDC001007.Checked
        chkDC001008_3.Enabled = Not chkDC001007.Checked
        chkDC001008_4.Enabled = Not chkDC001007.Checked
        chkDC001008_5.Enabled = Not chkDC001007.Checked
        chkDC001008_6.Enabled = Not chkDC001007.Checked
        chkDC001008_7.Enabled = Not chkDC001007.Checked
        chkDC001008_8.Enabled = Not chkDC001007.Checked
        chkDC001008_9.Enabled = Not chkDC001007.Checked
        chkDC001008_10.Enabled = Not chkDC001007.Checked
        chkDC001008_11.Enabled = Not chkDC001007.Checked
        chkDC001008_12.Enabled = Not chkDC001007.Checked
    End Sub

    ''' <summary>
    ''' Same clear-then-lock rule as chkDC001007, applied to the twelve chkDC001048 boxes.
    ''' </summary>
    Private Sub chkDC001047_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001047.CheckedChanged
        If chkDC001047.Checked = True Then
            chkDC001048_1.Checked = False
            chkDC001048_2.Checked = False
            chkDC001048_3.Checked = False
            chkDC001048_4.Checked = False
            chkDC001048_5.Checked = False
            chkDC001048_6.Checked = False
            chkDC001048_7.Checked = False
            chkDC001048_8.Checked = False
            chkDC001048_9.Checked = False
            chkDC001048_10.Checked = False
            chkDC001048_11.Checked = False
            chkDC001048_12.Checked = False

        End If
        chkDC001048_1.Enabled = Not chkDC001047.Checked
        chkDC001048_2.Enabled = Not chkDC001047.Checked
        chkDC001048_3.Enabled = Not chkDC001047.Checked
        chkDC001048_4.Enabled = Not chkDC001047.Checked
        chkDC001048_5.Enabled = Not chkDC001047.Checked
        chkDC001048_6.Enabled = Not chkDC001047.Checked
        chkDC001048_7.Enabled = Not chkDC001047.Checked
        chkDC001048_8.Enabled = Not chkDC001047.Checked
        chkDC001048_9.Enabled = Not chkDC001047.Checked
        chkDC001048_10.Enabled = Not chkDC001047.Checked
        chkDC001048_11.Enabled = Not chkDC001047.Checked
        chkDC001048_12.Enabled = Not chkDC001047.Checked
    End Sub

    ''' <summary>
    ''' Same clear-then-lock rule, applied to the twelve chkDC001036 boxes.
    ''' </summary>
    Private Sub chkDC001035_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001035.CheckedChanged
        If chkDC001035.Checked = True Then
            chkDC001036_1.Checked = False
            chkDC001036_2.Checked = False
            chkDC001036_3.Checked = False
            chkDC001036_4.Checked = False
            chkDC001036_5.Checked = False
            chkDC001036_6.Checked = False
            chkDC001036_7.Checked = False
            chkDC001036_8.Checked = False
            chkDC001036_9.Checked = False
            chkDC001036_10.Checked = False
            chkDC001036_11.Checked = False
            chkDC001036_12.Checked = False

        End If

        chkDC001036_1.Enabled = Not chkDC001035.Checked
        chkDC001036_2.Enabled = Not chkDC001035.Checked
        chkDC001036_3.Enabled = Not chkDC001035.Checked
        chkDC001036_4.Enabled = Not chkDC001035.Checked
        chkDC001036_5.Enabled = Not chkDC001035.Checked
        chkDC001036_6.Enabled = Not chkDC001035.Checked
        chkDC001036_7.Enabled = Not chkDC001035.Checked
        chkDC001036_8.Enabled = Not chkDC001035.Checked
        chkDC001036_9.Enabled = Not chkDC001035.Checked
        chkDC001036_10.Enabled = Not chkDC001035.Checked
        chkDC001036_11.Enabled = Not chkDC001035.Checked
        chkDC001036_12.Enabled = Not chkDC001035.Checked
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click


        ' DefaultButton2 makes No the default, so pressing Enter keeps the edits; answering No
        ' leaves the form and Dato(0) untouched.
        If MsgBox("Annullare le modifiche in corso?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Annulla") = vbNo Then
            Exit Sub
        End If

        ' Dato(0) is emptied only on the confirmed path, before the form is closed and disposed.
        basmodulo.Dato(0) = ""
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdQuadroG_Click(sender As System.Object, e As System.EventArgs) Handles cmdQuadroG.Click
        ' The outer section tab is selected before its inner page, so the button always lands on
        ' page 1 even if another inner page was shown last.
        tabCertificazione.TabPages("tabG").Selected = True
        UiTabPageG.TabPages("UiTabPageG1").Selected = True
    End Sub

    Private Sub cmdQuadroH_Click(sender As System.Object, e As System.EventArgs) Handles cmdQuadroH.Click
        tabCertificazione.TabPages("tabH").Selected = True
        UiTabPageH.TabPages("UiTabPageH1").Selected = True
    End Sub

    Private Sub cmdQuadroL_Click(sender As System.Object, e As System.EventArgs) Handles cmdQuadroL.Click
        tabCertificazione.TabPages("tabL").Selected = True
        UiTabPageL.TabPages("UiTabPageL1").Selected = True
    End Sub

    Private Sub txtAU00100457_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAU001004.KeyUp, txtAU001005.KeyUp, txtAU001007.KeyUp
        ' Recomputed after every key release in any of the three inputs, e.g. 1000 - 200 - 50
        ' gives 750. Only KeyUp is handled, so a value changed without the keyboard leaves the
        ' result stale.
        txtAU001008.Value = txtAU001004.Value - txtAU001005.Value - txtAU001007.Value
    End Sub

    ''' <summary>
    ''' The order matters. The current L module's rows are deleted first, then the master row is
    ''' created if needed, and CreaRecordL runs last so the rebuilt rows carry the final
    ''' ProgressivoCU.
    ''' </summary>
    Private Sub SalvaL()
        Dim dr As DataRow
        ' On any error GestioneERRORE is asked what to do. Unless it returns "N", Resume Next
        ' continues after the failing statement, so a save can go through only in part.
        On Error GoTo Gestione_Err
        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)
        ' ProgressivoCU = 0 marks a certificate with no D row yet. In that case EliminaRecordL
        ' above ran with progressive 0.
        If ProgressivoCU = 0 Then
            ' The new progressive is the first free one, as AggiungiRiga gives it.
            ProgressivoCU = frmModello.ProgressivoLibero()
            ' The new row is added to table D before its fields are filled, and the
            ' BeginEdit/EndEdit pair groups the assignments into one edit.
            dr = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(dr)
            dr.BeginEdit()
            dr("PROGRESSIVO") = ProgressivoCU
            dr("CF") = Dato(1)
            dr("COGNOME") = Dato(2)
            dr("NOME") = Dato(3)
            dr("SESSO") = Dato(4)
            dr("DATANASCITA") = Dato(5)
            dr("COMUNENASCITA") = Dato(6)
            dr("PRNASCITA") = Dato(7)
            dr("CATECORIEPARTICOLARI") = Dato(8)
            dr("EVENTIECCEZ") = Dato(9)
            dr("CASIDIESCLUSIONE") = Dato(10)
            dr("COMUNE2017") = Dato(11)
            dr("PR2017") = Dato(12)
            dr("CODICECOMUNE2017") = Dato(13)
            dr("COMUNE2018") = Dato(14)
            dr("PR2018") = Dato(15)
            dr("CODICECOMUNE2018") = Dato(16)
            dr("RCF") = Dato(17)
            dr("ECF") = Dato(18)
            dr("ELOCALITA") = Dato(19)
            dr("EINDIRIZZO") = Dato(20)
            dr("ECODICESTATO") = Dato(21)
            ' The Dato indexes do not follow column order. Indexes 32 to 36 feed the later
            ' columns, and Dato(31) is not copied.
            dr("ENORESSHUMAKER") = Dato(32)
            dr("QUADROG") = Dato(22)
            dr("QUADROH") = Dato(23)
            dr("QUADROL") = Dato(35)
            dr("DatoAnomalo") = Dato(24)
            dr("ORDINEINTERNO") = Dato(25)
            dr("NMODULIG") = Dato(26)
            dr("NMODULIH") = Dato(27)
            dr("NMODULIL") = Dato(36)
            dr("TIPOINVIO") = Dato(28)
            dr("PROTOCOLLO_SOST_ANN") = Dato(29)
            dr("PROTOCOLLO") = Dato(30)
            dr("FUSIONECOMUNI2018") = Dato(33)
            dr("FUSIONECOMUNI2017") = Dato(34)
            dr.EndEdit()
            ' Refetch reloads the grid, and Row = RowCount - 1 selects its last row, since Row is
            ' zero-based.
            frmModello.rptcD.Refetch()
            frmModello.rptcD.Row = frmModello.rptcD.RowCount - 1
            Modifica = True
        End If

        frmModello.CreaRecordL(ProgressivoCU, udNModuliL.Value)

        Exit Sub
Gestione_Err:

        ' The cursor is reset so that an error does not leave a wait cursor showing while the
        ' error handler runs.
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaL", False) <> "N" Then Resume Next

    End Sub

    ''' <summary>
    ''' Same sequence as SalvaL, but for section H: delete the current module's rows, create the
    ''' master D row when ProgressivoCU is 0, then rebuild with CreaRecordH.
    ''' </summary>
    Private Sub SalvaH()
        Dim dr As DataRow

        On Error GoTo Gestione_Err
        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)
        If ProgressivoCU = 0 Then

            ProgressivoCU = frmModello.ProgressivoLibero()
            dr = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(dr)
            dr.BeginEdit()
            dr("PROGRESSIVO") = ProgressivoCU
            dr("CF") = Dato(1)
            dr("COGNOME") = Dato(2)
            dr("NOME") = Dato(3)
            dr("SESSO") = Dato(4)
            dr("DATANASCITA") = Dato(5)
            dr("COMUNENASCITA") = Dato(6)
            dr("PRNASCITA") = Dato(7)
            dr("CATECORIEPARTICOLARI") = Dato(8)
            dr("EVENTIECCEZ") = Dato(9)
            dr("CASIDIESCLUSIONE") = Dato(10)
            dr("COMUNE2017") = Dato(11)
            dr("PR2017") = Dato(12)
            dr("CODICECOMUNE2017") = Dato(13)
            dr("COMUNE2018") = Dato(14)
            dr("PR2018") = Dato(15)
            dr("CODICECOMUNE2018") = Dato(16)
            dr("RCF") = Dato(17)
            dr("ECF") = Dato(18)
            dr("ELOCALITA") = Dato(19)
            dr("EINDIRIZZO") = Dato(20)
            dr("ECODICESTATO") = Dato(21)
            dr("ENORESSHUMAKER") = Dato(32)
            dr("QUADROG") = Dato(22)
            dr("QUADROH") = Dato(23)
            dr("QUADROL") = Dato(35)
            dr("DatoAnomalo") = Dato(24)
            dr("ORDINEINTERNO") = Dato(25)
            dr("NMODULIG") = Dato(26)
            dr("NMODULIH") = Dato(27)
            dr("NMODULIL") = Dato(36)
            dr("TIPOINVIO") = Dato(28)
            dr("PROTOCOLLO_SOST_ANN") = Dato(29)
            dr("PROTOCOLLO") = Dato(30)
            dr("FUSIONECOMUNI2018") = Dato(33)
            dr("FUSIONECOMUNI2017") = Dato(34)
            dr.EndEdit()
            frmModello.rptcD.Refetch()
            frmModello.rptcD.Row = frmModello.rptcD.RowCount - 1
            Modifica = True
        End If

        frmModello.CreaRecordH(ProgressivoCU, udNModuliH.Value)

        Exit Sub
Gestione_Err:

        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaH", False) <> "N" Then Resume Next
    End Sub

    Private Sub cmdNuovoModuloH_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloH.Click
        ' A failed ControllaDati stops everything, so nothing is saved and the module count is
        ' unchanged. Salva runs before SalvaH, so the base data is saved before the H module.
        If ControllaDati() = False Then Exit Sub
        Salva()
        SalvaH()
        Modifica = True
        ' Maximum is raised before Value is set, so the new top value is within range. For
        ' example, with 2 modules Maximum becomes 3 and the spinner moves to module 3.
        udNModuliH.Maximum = udNModuliH.Maximum + 1
        udNModuliH.Value = udNModuliH.Maximum
    End Sub


    ''' <summary>
    ''' Removes the module shown in the spinner, then renumbers this certificate's remaining H rows
    ''' from 1 upward.
    ''' </summary>
    Private Sub cmdEliminaModuloH_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloH.Click
        Dim rsModuli As New BindingSource
        Dim riga As DataRowView
        Dim i As Integer
        On Error GoTo Gestione_Err
        frmModello.EliminaRecordH(ProgressivoCU, udNModuliH.Value)

        rsModuli.DataSource = frmModello.dsH
        rsModuli.DataMember = "H"
        ' The filter is built by concatenation, e.g. "PROGRESSIVO =5", so only rows of the current
        ' certificate are renumbered.
        rsModuli.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        ' MODULO is reassigned in the view's row order, since no Sort is set. For example,
        ' deleting module 2 of 1,2,3 leaves 1,3, which become 1,2.
        For i = 0 To rsModuli.Count - 1
            riga = rsModuli.Item(i)
            riga.BeginEdit()
            riga("MODULO") = i + 1
            riga.EndEdit()
        Next

        ' Maximum shrinks by one but never below 1. With a single module the spinner stays at 1
        ' even though that module's rows were deleted.
        If udNModuliH.Maximum > 1 Then
            udNModuliH.Maximum = udNModuliH.Maximum - 1
            udNModuliH.Value = udNModuliH.Maximum
        Else
            udNModuliH.Maximum = 1
            udNModuliH.Value = 1
        End If
        ' The handler is invoked directly with Nothing for both arguments after renumbering, so
        ' its code must not rely on sender or e.
        udNModuliH_ValueChanged(Nothing, Nothing)
        Exit Sub
Gestione_Err:

        ' When GestioneERRORE returns "N", execution falls to the End statement, which terminates
        ' the whole application, not just this form.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloH_Click", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Same flow as cmdNuovoModuloH_Click, for section L: validate, run Salva then SalvaL, then
    ''' raise Maximum and move to the new last module.
    ''' </summary>
    Private Sub cmdNuovoModuloL_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloL.Click
        If ControllaDati() = False Then Exit Sub
        Salva()
        SalvaL()
        Modifica = True
        udNModuliL.Maximum = udNModuliL.Maximum + 1
        udNModuliL.Value = udNModuliL.Maximum
    End Sub


    ''' <summary>
    ''' Same delete-and-renumber flow as cmdEliminaModuloH_Click, applied to table L in dsL and the
    ''' udNModuliL spinner.
    ''' </summary>
    Private Sub cmdEliminaModuloL_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloL.Click
        Dim rsModuli As New BindingSource
        Dim riga As DataRowView
        Dim i As Integer
        On Error GoTo Gestione_Err
        frmModello.EliminaRecordL(ProgressivoCU, udNModuliL.Value)

        rsModuli.DataSource = frmModello.dsL
        rsModuli.DataMember = "L"
        rsModuli.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For i = 0 To rsModuli.Count - 1
            riga = rsModuli.Item(i)
            riga.BeginEdit()
            riga("MODULO") = i + 1
            riga.EndEdit()
        Next

        If udNModuliL.Maximum > 1 Then
            udNModuliL.Maximum = udNModuliL.Maximum - 1
            udNModuliL.Value = udNModuliL.Maximum
        Else
            udNModuliL.Maximum = 1
            udNModuliL.Value = 1
        End If
        udNModuliL_ValueChanged(Nothing, Nothing)
        Exit Sub
Gestione_Err:

        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloL_Click", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Section G keeps three record sets per module. Each is deleted in order G1, G2, G3 before the
    ''' master-row check and recreated in the same order afterwards.
    ''' </summary>
    Private Sub SalvaG()
        Dim dr As DataRow

        On Error GoTo Gestione_Err
        ' All three deletions use the module shown in udNModuliG, so the three sets always stay
        ' aligned on the same module number.
        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)

        If ProgressivoCU = 0 Then

            ProgressivoCU = frmModello.ProgressivoLibero()
            dr = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(dr)
            dr.BeginEdit()
            dr("PROGRESSIVO") = ProgressivoCU
            dr("CF") = Dato(1)
            dr("COGNOME") = Dato(2)
            dr("NOME") = Dato(3)
            dr("SESSO") = Dato(4)
            dr("DATANASCITA") = Dato(5)
            dr("COMUNENASCITA") = Dato(6)
            dr("PRNASCITA") = Dato(7)
            dr("CATECORIEPARTICOLARI") = Dato(8)
            dr("EVENTIECCEZ") = Dato(9)
            dr("CASIDIESCLUSIONE") = Dato(10)
            dr("COMUNE2017") = Dato(11)
            dr("PR2017") = Dato(12)
            dr("CODICECOMUNE2017") = Dato(13)
            dr("COMUNE2018") = Dato(14)
            dr("PR2018") = Dato(15)
            dr("CODICECOMUNE2018") = Dato(16)
            dr("RCF") = Dato(17)
            dr("ECF") = Dato(18)
            dr("ELOCALITA") = Dato(19)
            dr("EINDIRIZZO") = Dato(20)
            dr("ECODICESTATO") = Dato(21)
            dr("ENORESSHUMAKER") = Dato(32)
            dr("QUADROG") = Dato(22)
            dr("QUADROH") = Dato(23)
            dr("QUADROL") = Dato(35)
            dr("DatoAnomalo") = Dato(24)
            dr("ORDINEINTERNO") = Dato(25)
            dr("NMODULIG") = Dato(26)
            dr("NMODULIH") = Dato(27)
            dr("NMODULIL") = Dato(36)
            dr("TIPOINVIO") = Dato(28)
            dr("PROTOCOLLO_SOST_ANN") = Dato(29)
            dr("PROTOCOLLO") = Dato(30)
            dr("FUSIONECOMUNI2018") = Dato(33)
            dr("FUSIONECOMUNI2017") = Dato(34)
            dr.EndEdit()
            frmModello.rptcD.Refetch()
            frmModello.rptcD.Row = frmModello.rptcD.RowCount - 1
            Modifica = True
        End If

        ' The Crea calls run after ProgressivoCU may have been assigned, so all three sets get the
        ' same final progressive.
        frmModello.CreaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG3(ProgressivoCU, udNModuliG.Value)

        Exit Sub
Gestione_Err:
        ' A failure in any step goes through GestioneERRORE. With Resume Next, the remaining G
        ' sets can still be created even if an earlier one failed.
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaG", False) <> "N" Then Resume Next

    End Sub

    ''' <summary>
    ''' Same flow as the H and L buttons, for section G: validate, run Salva then SalvaG, then raise
    ''' Maximum and move the spinner to the new last module.
    ''' </summary>
    Private Sub cmdNuovoModuloG_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloG.Click
        If ControllaDati() = False Then Exit Sub
        Salva()
        SalvaG()
        Modifica = True
        udNModuliG.Maximum = udNModuliG.Maximum + 1
        udNModuliG.Value = udNModuliG.Maximum
    End Sub

End Class
