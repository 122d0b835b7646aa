' Fills the model form's header from the model type the caller passes in and from the company
' record, and decides on closing whether to save and which form to show next. CreaColonne stores
' TipoModello and sets the type labels. Load reads the AB_AZIENDE row for CodAnaAzienda through
' basModulo.Base into the declarant and representative labels, then calls AccendiLBLAnomalie.
' FormClosing asks only when ControllaUscita is true, saves only if ControllaDati passes, and
' opens frmInvioTelematico or frmGestioneModello depending on InviaFile before disposing this
' form.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    Public Sub CreaColonne(ByVal cTipoModello As String, ByVal cEVENTIECCEZIONALI As Integer)
        TipoModello = cTipoModello
        ' Only the exact string "0" takes this branch; any other value, empty included, marks
        ' lblTIPOINVIO_1_2 and shows cmdRichiamaD.
        If TipoModello = "0" Then
            lblTIPOINVIO_0.Text = "X"
            uiCommandManagerStandard.Commands("cmdRichiamaD").Visible = Janus.Windows.UI.InheritableBoolean.False
        Else
            lblTIPOINVIO_1_2.Text = "X"
            uiCommandManagerStandard.Commands("cmdRichiamaD").Visible = Janus.Windows.UI.InheritableBoolean.True
        End If
        ' The status bar copies grpTipoModello's caption as it stands at the moment of this call.
        stbPanelLeft.Text = grpTipoModello.Text
        ' A zero or negative count leaves the label blank, while a count of 3 shows "3".
        If cEVENTIECCEZIONALI > 0 Then
            lblEVENTIECCEZIONALI.Text = cEVENTIECCEZIONALI
        Else
            lblEVENTIECCEZIONALI.Text = ""
        End If
    End Sub

    Private Sub frmModello_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ControllaUscita Then
            ' Cancel keeps the form open, and any answer other than Yes or Cancel closes the form
            ' without saving.
            Select Case MsgBox("Salvo le modifiche?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.AbortRetryIgnore, Me.Text)
                Case MsgBoxResult.Yes
                    If ControllaDati() Then
                        Salva()
                        If InviaFile Then
                            frmInvioTelematico.Show()
                        Else
                            frmGestioneModello.Show()
                        End If
                        ' Errors raised while disposing are ignored, and the next statement
                        ' restores normal error handling.
                        On Error Resume Next
                        Me.Dispose()
                        On Error GoTo 0
                    Else
                        ' When validation fails the close is cancelled, so the user can correct
                        ' the data.
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case Else
                    If InviaFile Then
                        frmInvioTelematico.Show()
                    Else
                        frmGestioneModello.Show()
                    End If
                    On Error Resume Next
                    Me.Dispose()
                    On Error GoTo 0
            End Select
        End If
    End Sub

    Private Sub frmModello_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error GoTo Gestione

        Me.tabModello.TabIndex = 0

        Dim App As New ADODB.Recordset
        ' Without a company code the header stays empty and AccendiLBLAnomalie is not called.
        If CodAnaAzienda = "" Then Exit Sub

        If basModulo.AziendaAbaco = True Then
            uiCommandManagerStandard.Commands("cmdImportDaJalvevio").Enabled = Janus.Windows.UI.InheritableBoolean.True
        End If

        ' Importing percipienti is enabled only when the CU2017 Connessione registry setting is
        ' non-blank after trimming.
        If Trim$(GetSetting("CU2017", "Costanti", "Connessione", "")) <> "" Then
            uiCommandManagerStandard.Commands("cmdImportaPercipienti").Enabled = Janus.Windows.UI.InheritableBoolean.True
        End If
        ' Single quotes are doubled so that a code containing an apostrophe stays inside the SQL
        ' literal.
        App.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAZ='" & Replace(CodAnaAzienda, "'", "''") & "'", basModulo.Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        If Not App.EOF Then
            If Not IsDBNull(App.Fields("CF").Value) Then
                Me.lblCF.Text = App.Fields("CF").Value
            End If
            If Not IsDBNull(App.Fields("Persona").Value) Then
                ' A person is shown as surname then name, so "ROSSI" and "MARIO" give "ROSSI
                ' MARIO"; otherwise RS is used.
                If App.Fields("Persona").Value Then
                    If Not IsDBNull(App.Fields("COGNOME").Value) Then
                        Me.lblDenominazione.Text = App.Fields("COGNOME").Value
                    End If
                    If Not IsDBNull(App.Fields("NOME").Value) Then
                        Me.lblDenominazione.Text = Me.lblDenominazione.Text & " " & App.Fields("NOME").Value
                    End If
                Else
                    If Not IsDBNull(App.Fields("RS").Value) Then
                        Me.lblDenominazione.Text = App.Fields("RS").Value
                    End If
                End If
            End If
            If Not IsDBNull(App.Fields("TEL_FAX").Value) Then
                Me.lblTelFax.Text = App.Fields("TEL_FAX").Value
            End If

            If Not IsDBNull(App.Fields("EMAIL").Value) Then
                Me.lblEmail.Text = App.Fields("EMAIL").Value
            End If

            ' This copies the denominazione only after it has been built above.
            Me.stbPanelLeftAna.Text = Me.lblDenominazione.Text

            If Not IsDBNull(App.Fields("RCF").Value) Then
                Me.lblRCF.Text = App.Fields("RCF").Value
            End If
            If Not IsDBNull(App.Fields("RCODICECARICA").Value) Then
                Me.lblRCODICECARICA.Text = App.Fields("RCODICECARICA").Value
            End If

            ' The representative's name is joined the same way, surname followed by a space and
            ' the name.
            If Not IsDBNull(App.Fields("RCOGNOME").Value) Then
                Me.lblRDenominazione.Text = App.Fields("RCOGNOME").Value
            End If
            If Not IsDBNull(App.Fields("RNOME").Value) Then
                Me.lblRDenominazione.Text = Me.lblRDenominazione.Text & " " & App.Fields("RNOME").Value
            End If
            If Not IsDBNull(App.Fields("RCFRS").Value) Then
                Me.lblRCFRS.Text = App.Fields("RCFRS").Value
            End If

            If Not IsDBNull(App.Fields("RCF").Value) Then
                Me.lblRCF.Text = App.Fields("RCF").Value
            End If

            If Not IsDBNull(App.Fields("INTCF").Value) Then
                Me.lblINTCF.Text = App.Fields("INTCF").Value
            End If

        End If
        App.Close()

        AccendiLBLAnomalie()
        Exit Sub
Gestione:
        ' Any result other than "N" resumes at the statement after the failing one, while "N" ends
        ' the whole application through End.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " frmModello_Load", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

End Class
