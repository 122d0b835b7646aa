' Deletes the currently selected G module for one CU and then renumbers what remains. The three
' record sets G1, G2 and G3 are deleted through frmModello, keyed by ProgressivoCU and the
' selector's value. Each of the three tables is then filtered to the same progressive and its
' MODULO column is rewritten as 1..n. Finally the module selector shrinks by one and the
' value-changed handler is run.
Imports ZallaFen.GestioneErrore
Imports RegistrazioneCU2018
Imports ZallaFen.AbsContAzienda
Imports ZallaFen.LoginProc
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key that ties every G1/G2/G3 row to the current CU; both the deletions and the renumbering
    ''' filters read it.
    ''' </summary>
    Private ProgressivoCU As Long

    Private Sub cmdEliminaModuloG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEliminaModuloG.Click
        On Error GoTo err_cmd
        '22/03/2023 - MODELLO 730G
        '------------- ELIMINAZIONE DEL SINGOLO MODULO -----------------------------------------------
        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)

        ''-------------- AGGIORNAMENTO DEL MODULO -----------------------------
        'aggiorno i numeri di modulo
        Dim bsG1 = New BindingSource
        bsG1.DataSource = frmModello.dsG1
        bsG1.DataMember = "G1"
        bsG1.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        ' MODULO values are rewritten in the filtered view's order; e.g. with modules 1, 2, 3,
        ' deleting 2 leaves 1 and 3, which become 1 and 2.
        For moduloG1 As Integer = 0 To bsG1.Count - 1
            Dim drvG1 As DataRowView = CType(bsG1.Item(moduloG1), System.Data.DataRowView)
            drvG1.BeginEdit()
            drvG1("MODULO") = moduloG1 + 1
            drvG1.EndEdit()
        Next
        Dim bsG2 = New BindingSource
        bsG2.DataSource = frmModello.dsG2
        bsG2.DataMember = "G2"
        bsG2.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For moduloG2 As Integer = 0 To bsG2.Count - 1
            Dim drvG2 As DataRowView = CType(bsG2.Item(moduloG2), System.Data.DataRowView)
            drvG2.BeginEdit()
            drvG2("MODULO") = moduloG2 + 1
            drvG2.EndEdit()
        Next
        Dim bsG3 = New BindingSource
        bsG3.DataSource = frmModello.dsG3
        bsG3.DataMember = "G3"
        bsG3.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For moduloG3 As Integer = 0 To bsG3.Count - 1
            Dim drvG3 As DataRowView = CType(bsG3.Item(moduloG3), System.Data.DataRowView)
            drvG3.BeginEdit()
            drvG3("MODULO") = moduloG3 + 1
            drvG3.EndEdit()
        Next

        ' For example, a maximum of 3 becomes 2 and the last module is selected; with a single
        ' module the selector stays at 1.
        If udNModuliG.Maximum > 1 Then
            udNModuliG.Maximum = udNModuliG.Maximum - 1
            udNModuliG.Value = udNModuliG.Maximum
        Else
            udNModuliG.Maximum = 1
            udNModuliG.Value = 1
        End If
        ' Called directly with Nothing for the sender and the event arguments.
        udNModuliG_ValueChanged(Nothing, Nothing)

Exit Sub
err_cmd:
        ' Any answer other than "N" resumes at the next statement; "N" falls through to End, which
        ' stops the application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloG_Click", False) <> "N" Then Resume Next
        End
    End Sub


End Class
