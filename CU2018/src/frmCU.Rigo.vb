' Runs the detail form for one certification record. The caller invokes Rigo with the edit flag,
' flags for sections G, H and L, the record's progressive number and the model type. Rigo fills
' the combos and then copies values from the shared Dato array into the controls. Order matters
' here: the combos are filled before their values are set, and each module counter gets its
' maximum before its value, with its change handler run afterwards. Pressing OK validates, saves,
' passes the row back to frmModello through AggiungiRiga, and closes the form.
Imports System.Data.SqlClient
Imports Janus.Windows.GridEX

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are designer-created controls for the section pages; WithEvents lets event handlers
    ''' attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents Label731 As System.Windows.Forms.Label
    Friend WithEvents txtLB001211 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label732 As System.Windows.Forms.Label
    Friend WithEvents txtLB001210 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label733 As System.Windows.Forms.Label
    Friend WithEvents txtLB001209 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label734 As System.Windows.Forms.Label
    Friend WithEvents txtLB001208 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label735 As System.Windows.Forms.Label
    Friend WithEvents Label736 As System.Windows.Forms.Label
    Friend WithEvents txtLB001207 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLB001206 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLB001205 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label737 As System.Windows.Forms.Label
    Friend WithEvents chkLB001204 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkLB001203 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkLB001202 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtLB001201 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label738 As System.Windows.Forms.Label
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox60 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkLB001416 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtLB001415 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents txtLB001414 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents txtLB001413 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label754 As System.Windows.Forms.Label
    Friend WithEvents txtLB001412 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents txtLB001411 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label756 As System.Windows.Forms.Label
    Friend WithEvents txtLB001410 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label757 As System.Windows.Forms.Label
    Friend WithEvents txtLB001409 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label758 As System.Windows.Forms.Label
    Friend WithEvents txtLB001408 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label759 As System.Windows.Forms.Label
    Friend WithEvents Label760 As System.Windows.Forms.Label
    Friend WithEvents txtLB001407 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLB001406 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtLB001405 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label761 As System.Windows.Forms.Label
    Friend WithEvents chkLB001404 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkLB001403 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents chkLB001402 As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents txtLB001401 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label762 As System.Windows.Forms.Label
    Friend WithEvents txtLB001005 As Janus.Windows.GridEX.EditControls.NumericEditBox

    ''' <summary>
    ''' Rigo sets this from bModifica. When True, the controls are filled from Dato, and on OK the
    ''' value is passed on to frmModello.AggiungiRiga.
    ''' </summary>
    Dim Modifica As Boolean = False
    Dim DatoAnomaloDettagli As Boolean = False
    ''' <summary>
    ''' Only "0" is tested in the shown code; any other value makes the send-type group visible.
    ''' </summary>
    Public TipoModello As String = "0" 'contiene il tipo di modello CU (0 = CU2018, 1 = CU2017, 2 = CU2016 ecc..)

    ''' <summary>
    ''' The wait cursor covers InitializeComponent and is restored once the controls exist.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        InitializeComponent()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Public Sub Rigo(ByVal bModifica As Boolean, ByVal bQuadroH As Boolean, ByVal bQuadroG As Boolean, ByVal bQuadroL As Boolean, ByVal bProgressivo As Long, ByVal bTipoModello As String)
        ' Any runtime error jumps to errori, which restores the cursor and lets GestioneERRORE
        ' decide whether loading continues.
        On Error GoTo errori
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The arguments are copied into form-wide state first, because the steps below test
        ' QuadroG, QuadroH, QuadroL and TipoModello rather than the parameters.
        Modifica = bModifica
        QuadroH = bQuadroH
        QuadroG = bQuadroG
        QuadroL = bQuadroL
        ProgressivoCU = bProgressivo
        TipoModello = bTipoModello

        ' RiempiCombo runs before any SelectedValue assignment so the combos already hold their
        ' item lists when values are chosen.
        Call RiempiCombo()

        If Modifica = True Then
            ' Dato is read by fixed positions that do not follow screen order; for example, 33 and
            ' 34 fill the 2018 and 2017 merged-municipality fields.
            txtCF.Text = Dato(1)
            txtCOGNOME.Text = Dato(2)
            txtNOME.Text = Dato(3)
            cmbSESSO.SelectedValue = Dato(4)
            txtDATANASCITA.Text = Dato(5)
            txtCOMUNENASCITA.Text = Dato(6)
            txtPRNASCITA.Text = Dato(7)
            cmbCATECORIEPARTICOLARI.SelectedValue = Dato(8)
            cmbEVENTIECCEZ.SelectedValue = Dato(9)
            cmbCASIDIESCLUSIONE.SelectedValue = Dato(10)

            txtCOMUNE2017.Text = Dato(11)
            txtPR2017.Text = Dato(12)
            txtCODICECOMUNE2017.Text = Dato(13)
            txtFUSIONECOMUNI2017.Text = Dato(34) 'incroci 2017

            txtCOMUNE2018.Text = Dato(14)
            txtPR2018.Text = Dato(15)
            txtCODICECOMUNE2018.Text = Dato(16)
            txtFUSIONECOMUNI2018.Text = Dato(33) 'incroci 2018

            txtRCF.Text = Dato(17)
            txtECF.Text = Dato(18)
            txtELOCALITA.Text = Dato(19)
            txtEINDIRIZZO.Text = Dato(20)
            cmbECODICESTATO.SelectedValue = Dato(21)
            ' Dato(32) is assigned straight to Checked, so it must convert to Boolean.
            chkENORESSHUMAKER.Checked = Dato(32)

            chkQuadroG.Checked = QuadroG
            chkQuadroH.Checked = QuadroH
            chkQuadroL.Checked = QuadroL

            txtORDINEINTERNO.Text = Dato(25)

            ' A stored module count below 1 is raised to 1, so a loaded section always has at
            ' least one module. For example, Dato(26) = 0 becomes 1, giving Maximum 1 and Value 1.
            If QuadroG = True Then
                If Dato(26) < 1 Then
                    Dato(26) = 1
                End If
                ' Maximum is set before Value so the value never lies above the limit at the
                ' moment it is assigned.
                udNModuliG.Maximum = Dato(26)
                udNModuliG.Value = Dato(26)
                ' The handler is called directly with Nothing arguments, so its work runs for the
                ' loaded count even if assigning Value raised no change; it must not depend on
                ' sender or e.
                udNModuliG_ValueChanged(Nothing, Nothing)
            End If
            If QuadroH = True Then
                If Dato(27) < 1 Then
                    Dato(27) = 1
                End If
                udNModuliH.Maximum = Dato(27)
                udNModuliH.Value = Dato(27)
                udNModuliH_ValueChanged(Nothing, Nothing)
            End If
            If QuadroL = True Then
                If Dato(36) < 1 Then
                    Dato(36) = 1
                End If
                udNModuliL.Maximum = Dato(36)
                udNModuliL.Value = Dato(36)
                udNModuliL_ValueChanged(Nothing, Nothing)
            End If

            ' Both the edit and the new branch handle the send type and protocols the same way. A
            ' Dato(28) other than "1" or "2" leaves both options as they were.
            If TipoModello = "0" Then  'corrisponde a CU2018
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
        Else
            If TipoModello = "0" Then  'corrisponde a CU2018
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                Else
                    If Dato(28) = "2" Then
                        optTipoInvio_2.Checked = True
                        optTipoInvio_1.Checked = False
                    End If
                End If
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
        End If
        ' The tab indices are fixed: 1 for G, 2 for H, 3 for L. They follow the check boxes, which
        ' edit mode has just set from the flags and new mode leaves in their existing state.
        tabCertificazione.TabPages(2).Enabled = chkQuadroH.Checked
        tabCertificazione.TabPages(1).Enabled = chkQuadroG.Checked
        tabCertificazione.TabPages(3).Enabled = chkQuadroL.Checked

        cmdQuadroG.Enabled = chkQuadroG.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
' The cursor is restored here as well, since the normal reset above is skipped when an error jumps
' out.
errori:

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        ' When GestioneERRORE returns "N", Resume Next continues at the statement after the
        ' failing one, so loading goes on. Any other answer ends the method with the form only
        ' partly filled.
        If GestioneERRORE(Err.Number, Err.Description, "Rigo") = "N" Then
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' If ControllaDati fails, nothing is saved and the form stays open for correction.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If ControllaDati() = True Then
            Salva()
            ' The row is handed to frmModello only after Salva has run, together with Modifica and
            ' the G, H and L module counters.
            frmModello.AggiungiRiga(Modifica, NModuloQH, NModuloQG, NModuloQL, False)
            ' Close is followed by Dispose, so no control on this form may be used afterwards.
            Me.Close()
            Me.Dispose()
        End If

    End Sub

End Class
