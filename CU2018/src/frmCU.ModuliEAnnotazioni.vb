' Keeps the form's G, H and L module sections and its annotation codes in step with the data.
' Changing a module counter clears that section's fields, reloads its data for the current
' ProgressivoCU and refills the fields, in that order. Choosing the second send type unticks and
' locks the three section boxes, and the other send types unlock them, each time re-running the
' box handlers. Double-clicking an annotation code box appends that code's description from
' _TCANNOTAZIONI to the annotation text.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Private Sub udNModuliG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udNModuliG.ValueChanged
        Call SvuotaCampiGHL(True)
        ' RiempiDatiHGL takes its flag and module-number pairs in H, G, L order, as the H and L
        ' handlers show, so G sits in the second pair.
        Call RiempiDatiHGL(ProgressivoCU, False, 0, True, udNModuliG.Value, False, 0)
        Call RiempiCampiGHL()
    End Sub

    Private Sub udNModuliH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udNModuliH.ValueChanged
        Call SvuotaCampiGHL(False, True)
        Call RiempiDatiHGL(ProgressivoCU, True, udNModuliH.Value, False, 0, False, 0)
        Call RiempiCampiGHL()
    End Sub

    Private Sub udNModuliL_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udNModuliL.ValueChanged
        Call SvuotaCampiGHL(False, False, True)
        Call RiempiDatiHGL(ProgressivoCU, False, 0, False, 0, True, udNModuliL.Value)
        Call RiempiCampiGHL()
    End Sub

    Private Sub optTipoInvio_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTipoInvio_2.CheckedChanged
        'Forziamo se sono richiesti i quadri G . H . L sia disabilitata
        If optTipoInvio_2.Checked = True Then
            chkQuadroG.Checked = False
            chkQuadroG.Enabled = False
            ' Each handler is called directly because unticking an already unticked box raises no
            ' CheckedChanged, so this makes it react anyway; the handlers must accept Nothing for
            ' sender and e.
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Checked = False
            chkQuadroH.Enabled = False
            chkQuadroH_CheckedChanged(Nothing, Nothing)
            chkQuadroL.Checked = False
            chkQuadroL.Enabled = False
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        Else
            ' Enabling a box raises no CheckedChanged, so the handlers are re-run to apply each
            ' box's current state once it is usable again.
            chkQuadroG.Enabled = True
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Enabled = True
            chkQuadroH_CheckedChanged(Nothing, Nothing)
            chkQuadroL.Enabled = True
            chkQuadroL_CheckedChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtDN0010XX_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDN001001.DoubleClick, txtDN001002.DoubleClick, txtDN001003.DoubleClick, txtDN001004.DoubleClick, txtDN001005.DoubleClick, txtDN001006.DoubleClick, txtDN001007.DoubleClick, txtDN001008.DoubleClick, txtDN001009.DoubleClick, txtDN001010.DoubleClick, txtDN001011.DoubleClick, txtDN001012.DoubleClick, txtDN001013.DoubleClick, txtDN001014.DoubleClick, txtDN001015.DoubleClick, txtDN001016.DoubleClick, txtDN001017.DoubleClick, txtDN001018.DoubleClick, txtDN001019.DoubleClick, txtDN001020.DoubleClick, txtDN001021.DoubleClick, txtDN001022.DoubleClick, txtDN001023.DoubleClick, txtDN001024.DoubleClick, txtDN001025.DoubleClick, txtDN001026.DoubleClick, txtDN001027.DoubleClick, txtDN001028.DoubleClick, txtDN001029.DoubleClick, txtDN001030.DoubleClick, txtDN001031.DoubleClick, txtDN001032.DoubleClick, txtDN001033.DoubleClick, txtDN001034.DoubleClick, txtDN001035.DoubleClick, txtDN001036.DoubleClick, txtDN001037.DoubleClick, txtDN001038.DoubleClick, txtDN001039.DoubleClick, txtDN001040.DoubleClick, txtDN001041.DoubleClick, txtDN001042.DoubleClick, txtDN001043.DoubleClick, txtDN001044.DoubleClick, txtDN001045.DoubleClick, txtDN001046.DoubleClick, txtDN001047.DoubleClick, txtDN001048.DoubleClick
        On Error GoTo errGestione

        ' One handler serves all 48 code boxes; sender is the box that was double-clicked.
        Dim Txt As Janus.Windows.GridEX.EditControls.EditBox = sender
        Dim Rec As ADODB.Recordset
        ' A blank or all-space code does nothing.
        If Trim(Txt.Text) <> "" Then
            Rec = New ADODB.Recordset
            ' Single quotes are doubled so the code stays inside the SQL literal, e.g. A'B becomes
            ' 'A''B'.
            Rec.Open("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE='" & Replace(Txt.Text, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            If Not Rec.EOF Then
                If Not IsDBNull(Rec.Fields("DESCRIZIONE").Value) Then
                    ' Each found description goes on a new line after the existing text, so
                    ' repeated double-clicks keep adding lines.
                    txtANNOTAZIONI.Text = txtANNOTAZIONI.Text & Environment.NewLine & Rec.Fields("DESCRIZIONE").Value
                End If
            Else
                MsgBox("Codice assente in Tabella C annotazioni", MsgBoxStyle.Exclamation, "Controllo")
                Txt.Focus()
            End If
            Rec.Close()
        End If

        Exit Sub
errGestione:
        Cursor.Current = Cursors.Default
        ' Unless GestioneERRORE answers "N", Resume Next carries on with the line after the one
        ' that failed.
        If GestioneERRORE(Err.Number, Err.Description, "txtDN0010XX_DoubleClick", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdHelpAnnotazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelpAnnotazioni.Click
        ' Opens the search form on the same annotation table, modally, so the user can look codes
        ' up.
        frmRicerca.CortruisciRicerca("_TCANNOTAZIONI", "")
        frmRicerca.ShowDialog()
    End Sub

    Private Sub udNModuliH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udNModuliH.Click

    End Sub

    Private Sub udNModuliG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udNModuliG.Click

    End Sub
End Class
