''' <summary>
''' Edits a company's identification data (tax code, person or business name, address, contacts,
''' representative and intermediary) and routes the user either back to company selection or on to
''' frmModello. On load, RiempiCombo fills the charge list, then the row for CodAnaAzienda in
''' AB_AZIENDE fills the controls. ControllaDati validates and SalvaDatiAnagrafici writes the
''' control values through SalvaAB_AZIENDE. Buttons set the field frmDaAprire and call Close; the
''' FormClosing handler reads that field to decide what to save and which form to show before
''' disposing this one. cmdModello_Click checks AB_FRONTESPIZIO, sets the shared ModelloNuovo flag
''' and prepares frmModello by calling CreaColonne before RichiamaModelloEsistente.
''' </summary>
Public Class frmGestioneModello
    ''' <summary>
    ''' The default value means closing the window without using a button takes the company-input
    ''' path, including the save logic in FormClosing.
    ''' </summary>
    Private frmDaAprire As String = "frmInputAzienda"

    Private Sub frmGestioneModello_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        On Error GoTo errHandler

        ' For a new company (empty CodAnaAzienda) the user is asked whether to save and the data
        ' is validated first; for an existing company it is saved with no prompt and no
        ' validation.
        If frmDaAprire = "frmInputAzienda" Then

            If CodAnaAzienda = "" Then
                If MsgBox("Salvare i dati anagrafici inseriti?", vbQuestion + vbYesNo + vbDefaultButton2) = vbYes Then
                    If ControllaDati() = True Then
                        SalvaDatiAnagrafici()
                    Else
                        ' Cancelling keeps the form open so the user can correct the field
                        ' ControllaDati focused; Exit Sub also skips showing frmInputAzienda and
                        ' disposing.
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Else
                SalvaDatiAnagrafici()
            End If

            frmInputAzienda.Show()
        Else
            ' Any other value of frmDaAprire shows no form, but this form is still disposed below.
            If frmDaAprire = "frmModello" Then
                frmModello.Show()
            End If
        End If

        Me.Dispose()
        Exit Sub

errHandler:
        ' GestioneERRORE decides the outcome: any answer other than "N" resumes at the statement
        ' after the failing one; "N" reaches End, which terminates the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_FormClosing", False) <> "N" Then
            Resume Next
        End If

        End

    End Sub

    Private Sub SalvaDatiAnagrafici()

        On Error GoTo errHandler

        Dim Cod As String = ""
        Dim Sostituto As String = "0"
        Dim Categoria As String = "A"

        ' With no representative tax code, the other representative fields are blanked so no
        ' orphan representative data is saved.
        If Trim(txtRCF.Text) = "" Then
            cmbRCODICECARICA.SelectedValue = ""
            txtRCOGNOME.Text = ""
            txtRNOME.Text = ""
            txtRCFRS.Text = ""
        End If

        ' A combo with nothing selected yields Nothing, which is stored as an empty code.
        If cmbRCODICECARICA.SelectedValue = Nothing Then
            Cod = ""
        Else
            Cod = cmbRCODICECARICA.SelectedValue
        End If

        SalvaAB_AZIENDE(txtCF.Text, optPersona1.Checked, txtCOGNOME.Text, txtNOME.Text, txtRS.Text, txtCOMUNE.Text, txtPR.Text, txtCAP.Text, txtINDIRIZZO.Text, txtTEL_FAX.Text, txtEMAIL.Text, txtCODICEATTIVITA.Text, txtCODICESEDE.Text, txtRCF.Text, _
                                Cod, txtRCOGNOME.Text, txtRNOME.Text, txtRCFRS.Text, txtINTCF.Text, AziendaAbaco, "")

        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - SalvaDatiAnagrafici", False) <> "N" Then
            Resume Next
        End If

        End

    End Sub

    Private Sub frmGestioneModello_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo errHandler

        Dim rs As New ADODB.Recordset

        ' The combo must be filled before the record is read, so that assigning SelectedValue from
        ' RCODICECARICA can match one of its items.
        Call RiempiCombo()

        If CodAnaAzienda <> "" Then

            ' Single quotes in the company code are doubled so the value stays inside the SQL
            ' string literal.
            rs.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'", Base)

            ' When no row matches, the controls keep their empty defaults and the recordset is
            ' still closed below.
            If Not rs.EOF Then

                If Not IsDBNull(rs("CF").Value) Then
                    txtCF.Text = rs("CF").Value
                End If

                If Not IsDBNull(rs("CODICEATTIVITA").Value) Then
                    txtCODICEATTIVITA.Text = rs("CODICEATTIVITA").Value
                End If

                If Not IsDBNull(rs("CODICESEDE").Value) Then
                    txtCODICESEDE.Text = rs("CODICESEDE").Value
                End If

                If Not IsDBNull(rs("TEL_FAX").Value) Then
                    txtTEL_FAX.Text = rs("TEL_FAX").Value
                End If

                If Not IsDBNull(rs("EMAIL").Value) Then
                    txtEMAIL.Text = rs("EMAIL").Value
                End If

                ' The Persona flag selects which option button is checked; the CheckedChanged
                ' handler then enables the surname and first-name boxes or the business-name box
                ' accordingly.
                If rs("Persona").Value Then     ' Persona Fisica
                    optPersona1.Checked = True

                    If Not IsDBNull(rs("COGNOME").Value) Then
                        txtCOGNOME.Text = rs("COGNOME").Value
                    End If

                    If Not IsDBNull(rs("NOME").Value) Then
                        txtNOME.Text = rs("NOME").Value
                    End If

                Else                                               ' Rag Sociale
                    optPersona2.Checked = True

                    If Not IsDBNull(rs("RS").Value) Then
                        txtRS.Text = rs("RS").Value
                    End If
                End If

                If Not IsDBNull(rs("COMUNE").Value) Then
                    txtCOMUNE.Text = rs("COMUNE").Value
                End If

                If Not IsDBNull(rs("PR").Value) Then
                    txtPR.Text = rs("PR").Value
                End If

                If Not IsDBNull(rs("CAP").Value) Then
                    txtCAP.Text = rs("CAP").Value
                End If

                If Not IsDBNull(rs("INDIRIZZO").Value) Then
                    txtINDIRIZZO.Text = rs("INDIRIZZO").Value
                End If

                If Not IsDBNull(rs("RCF").Value) Then
                    txtRCF.Text = rs("RCF").Value
                End If

                If Not IsDBNull(rs("RCODICECARICA").Value) Then
                    cmbRCODICECARICA.SelectedValue = rs("RCODICECARICA").Value
                End If

                If Not IsDBNull(rs("RCOGNOME").Value) Then
                    txtRCOGNOME.Text = rs("RCOGNOME").Value
                End If

                If Not IsDBNull(rs("RNOME").Value) Then
                    txtRNOME.Text = rs("RNOME").Value
                End If

                If Not IsDBNull(rs("RCFRS").Value) Then
                    txtRCFRS.Text = rs("RCFRS").Value
                End If

                If Not IsDBNull(rs("INTCF").Value) Then
                    txtINTCF.Text = rs("INTCF").Value
                End If

            End If

            rs.Close()

        End If

        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_Load", False) <> "N" Then
            Resume Next
        End If

        End

    End Sub

    ''' <summary>
    ''' Both option buttons route here, so the enabled state always follows whichever one is
    ''' checked, whether set by the user or by Load.
    ''' </summary>
    Private Sub optPersona_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPersona2.CheckedChanged, optPersona1.CheckedChanged

        txtCOGNOME.Enabled = optPersona1.Checked
        txtNOME.Enabled = optPersona1.Checked
        txtRS.Enabled = optPersona2.Checked

    End Sub

    ''' <summary>
    ''' Stops at the first failing check, shows a message, focuses the offending control and returns
    ''' False; True means every check passed or was forced by the user.
    ''' </summary>
    Private Function ControllaDati() As Boolean

        ControllaDati = True

        If Trim(txtCF.Text) = "" Then
            MsgBox("Campo codice fiscale obbligatorio.", vbExclamation, "Controllo")
            txtCF.Focus()
            ControllaDati = False
            Exit Function
        End If

        ' An all-digit code is checked as a VAT number with country "IT" (for example
        ' "12345678901"); anything else is checked as a personal tax code. Either way the user may
        ' force acceptance with Yes, though No is the default button.
        If IsNumeric(txtCF.Text) = True Then
            If CheckPartitaIVA(txtCF.Text, "IT") = False Then
                If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    txtCF.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If
        Else
            If CheckCodFiscale(txtCF.Text) = False Then
                If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                    txtCF.Focus()
                    ControllaDati = False
                    Exit Function
                End If
            End If
        End If

        If optPersona1.Checked = True Then
            If Trim(txtCOGNOME.Text) = "" Then
                MsgBox("Campo cognome obbligatorio.", vbExclamation, "Controllo")
                txtCOGNOME.Focus()
                ControllaDati = False
                Exit Function
            End If

            If Trim(txtNOME.Text) = "" Then
                MsgBox("Campo nome obbligatorio.", vbExclamation, "Controllo")
                txtNOME.Focus()
                ControllaDati = False
                Exit Function
            End If

            ' The business name is cleared for a natural person, and surname and first name are
            ' cleared below for an entity, so only the data for the chosen kind is saved.
            txtRS.Text = ""
        Else
            If Trim(txtRS.Text) = "" Then
                MsgBox("Campo Denominazione/Ragione Sociale obbligatorio.", vbExclamation, "Controllo")
                txtRS.Focus()
                ControllaDati = False
                Exit Function
            End If

            txtCOGNOME.Text = ""
            txtNOME.Text = ""
        End If

        ' The intermediary code is optional and is checked only when not blank; there is no Exit
        ' Function here, but this is the last check, so False is returned anyway.
        If Trim(txtINTCF.Text) <> "" Then
            If IsNumeric(txtINTCF.Text) = True Then
                If CheckPartitaIVA(txtINTCF.Text, "IT") = False Then
                    If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        txtINTCF.Focus()
                        ControllaDati = False
                    End If
                End If
            Else
                If CheckCodFiscale(txtINTCF.Text) = False Then
                    If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", vbQuestion + vbYesNo + vbDefaultButton2, "Controllo") = vbNo Then
                        txtINTCF.Focus()
                        ControllaDati = False
                    End If
                End If
            End If
        End If

    End Function

    Private Sub cmdCambioAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCambioAzienda.Click

        ' Close then triggers FormClosing, which saves the data and reopens frmInputAzienda.
        frmDaAprire = "frmInputAzienda"

        Me.Close()

    End Sub

    Private Sub cmdModello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModello.Click

        On Error GoTo errHandler

        Dim tipo As String = "0"
        Dim evento As Integer = 0

        ' Data is validated and saved before any model is opened, so a failed check leaves the
        ' user on this form.
        If ControllaDati() = True Then

            SalvaDatiAnagrafici()

            ' If neither option is checked, tipo keeps its default "0".
            If optTipoInvio_0.Checked = True Then
                tipo = "0"
            End If

            If optTipoInvio_1_2.Checked = True Then
                tipo = "1"
            End If

            ' With no exceptional event selected, evento stays 0.
            If cmbEVENTIECCEZIONALI.SelectedValue <> Nothing Then
                evento = cmbEVENTIECCEZIONALI.SelectedValue
            End If

            Dim rs As New ADODB.Recordset

            rs.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & tipo & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            ' ModelloNuovo is True when this company has no frontispiece row of the chosen send
            ' type.
            ModelloNuovo = rs.EOF

            'Controllo per verificare se esiste gia un modello Ordinario
            If tipo = "0" Then

                ' An ordinary model with none saved yet opens directly as a new model, with 0
                ' passed as the model to load.
                If ModelloNuovo = True Then

                    rs.Close()
                    Call frmModello.CreaColonne(tipo, evento)
                    Call frmModello.RichiamaModelloEsistente(0)

                    ' frmDaAprire is set before Close so that FormClosing shows frmModello instead
                    ' of the company form and skips saving.
                    frmDaAprire = "frmModello"

                    Me.Close()
                    Me.Dispose()

                Else

                    ' When an ordinary model already exists, the choice dialog decides the path;
                    ' Cancel closes the recordset and leaves this form open.
                    frmSceltaModello.SceltaModello(tipo)

                    If frmSceltaModello.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        rs.Close()
                        Exit Sub
                    Else
                        ' ModelloNuovo is read again after the dialog closes, and the branch taken
                        ' depends on its value at that point.
                        If ModelloNuovo Then
                            Call frmModello.CreaColonne(tipo, evento)
                            Call frmModello.RichiamaModelloEsistente(0)

                            frmDaAprire = "frmModello"

                            rs.Close()
                            Me.Close()
                            Me.Dispose()
                        Else

                            ' The search dialog lists this send type's models; an empty
                            ' RisultatoRicerca means nothing was chosen and the user stays here,
                            ' otherwise it is converted with CLng and used as the model to load.
                            Call frmRicerca.CortruisciRicerca("Modelli", tipo)
                            frmRicerca.ShowDialog()

                            If RisultatoRicerca <> "" Then
                                Call frmModello.CreaColonne(tipo, evento)
                                Call frmModello.RichiamaModelloEsistente(CLng(RisultatoRicerca))

                                frmDaAprire = "frmModello"

                                rs.Close()
                                Me.Close()
                                Me.Dispose()
                            Else
                                rs.Close()
                            End If
                        End If
                    End If
                End If
            Else
                'Ricerca correttiva o sostituzione
                rs.Close()
                Dim rs1 As New ADODB.Recordset
                ' Correction or replacement looks for any non-ordinary frontispiece, while
                ' ModelloNuovo above was computed only for TIPOINVIO '1'.
                rs1.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO<>'0'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                If rs1.EOF = False Then
                    frmSceltaModello.SceltaModello(tipo)

                    If frmSceltaModello.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        rs1.Close()
                        Exit Sub
                    Else
                        If ModelloNuovo Then
                            Call frmModello.CreaColonne(tipo, evento)
                            Call frmModello.RichiamaModelloEsistente(0)

                            frmDaAprire = "frmModello"

                            rs1.Close()
                            Me.Close()
                            Me.Dispose()
                        Else

                            Call frmRicerca.CortruisciRicerca("Modelli", tipo)
                            frmRicerca.ShowDialog()

                            If RisultatoRicerca <> "" Then
                                Call frmModello.CreaColonne(tipo, evento)
                                Call frmModello.RichiamaModelloEsistente(CLng(RisultatoRicerca))

                                frmDaAprire = "frmModello"

                                rs1.Close()
                                Me.Close()
                                Me.Dispose()
                            Else
                                rs1.Close()
                            End If
                        End If
                    End If
                Else
                    ' With no non-ordinary model on file, a new one opens straight away without
                    ' the choice dialog.
                    Call frmModello.CreaColonne(tipo, evento)
                    Call frmModello.RichiamaModelloEsistente(0)

                    frmDaAprire = "frmModello"

                    rs1.Close()
                    Me.Close()
                    Me.Dispose()
                End If
            End If
        End If

        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdModello_Click", False) <> "N" Then
            Resume Next
        End If

        End

    End Sub

    Private Sub RiempiCombo()

        cmbRCODICECARICA.Items.Clear()
        ' The blank first item, whose value is an empty string, lets the representative charge
        ' stay unset.
        cmbRCODICECARICA.Items.Add("", "")

        ' The text shows the charge number, and the stored value is a two-digit string such as
        ' "01", which is what gets saved and matched on load.
        cmbRCODICECARICA.Items.Add("1 Rappresentante legale, negoziale o di fatto, socio amministratore", "01")
        cmbRCODICECARICA.Items.Add("2 Rappresentante di minore, inabilitato o interdetto, ovvero curatore eredità gicente, amministratore dell'eredità", "02")
        cmbRCODICECARICA.Items.Add("3 Curatore fallimentare", "03")
        cmbRCODICECARICA.Items.Add("4 Commissario liquidatore", "04")
        cmbRCODICECARICA.Items.Add("5 Commissario giudizial", "05")
        cmbRCODICECARICA.Items.Add("6 Rappresentante fiscale di soggetto non residente", "06")
        cmbRCODICECARICA.Items.Add("7 Erede", "07")
        cmbRCODICECARICA.Items.Add("8 Liquidatore (liquidazione volontaria)", "08")
        cmbRCODICECARICA.Items.Add("9 Soggetto tenuto a presentare dichiarazione in caso di operazioni straordinarie", "09")
        cmbRCODICECARICA.Items.Add("11 Soggetto esercente l'attività tutoria del minore o interdetto in relazione alla funzione istituzionale rivestita", "11")
        cmbRCODICECARICA.Items.Add("12 Liquidatore (liquidazione volontaria di ditta individuale - periodo ante messa in liquidazione)", "12")
        cmbRCODICECARICA.Items.Add("13 Amministratore di condominio", "13")
        cmbRCODICECARICA.Items.Add("14 Soggetto che sottoscrive la dichiarazione per conto di una pubblica amministrazione", "14")
        cmbRCODICECARICA.Items.Add("15 Commissario liquidatore di una pubblica amministrazione", "15")

    End Sub

    Private Sub txtCODICEATTIVITA_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCODICEATTIVITA.ButtonClick

        ' Opens the activity-code search, and any code returned has its dots removed, so
        ' "62.01.00" becomes "620100"; an empty result leaves the field unchanged.
        Call frmRicerca.CortruisciRicerca("_CODICEATTIVITA", "")
        frmRicerca.ShowDialog()

        If RisultatoRicerca <> "" Then
            txtCODICEATTIVITA.Text = Replace(RisultatoRicerca, ".", "")
        End If

    End Sub

End Class
