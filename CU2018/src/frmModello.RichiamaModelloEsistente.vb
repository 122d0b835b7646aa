' Loads a saved model, keyed by its numeric ID, from the AB_FRONTESPIZIO and CT tables into form
' controls, and from the D, G1, G2, G3, H and L tables into the form's datasets through their data
' adapters. Every query runs on the shared connection Base. Loading ends by calling AttivaFiltro
' and AccendiLBLAnomalie, so both run only after the datasets are filled. ControllaDati checks the
' date and CT-section fields and stops at the first broken rule.
Imports Janus.Windows.GridEX
Imports ADODB
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports PELVELIN.Gestione.Errore
Imports System.Data
Imports CU2018.Stampa.ModelloAB
Imports CU2018.ControlliTelematici.Validator
Imports CU2018.RegistrazioneCU2018


Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    'DATA ADAPTER
    'DATASET

    Public Sub RichiamaModelloEsistente(ByVal rmID As Long)

        ' Any runtime error jumps to errore, where GestioneERRORE decides whether loading goes on
        ' or the program ends.
        On Error GoTo errore

        ' rmID is a Long, so concatenating it yields a bare number, and the same filter is reused
        ' for every table below; e.g. rmID 15 gives " WHERE ID=15".
        Dim strWHERE As String = " WHERE ID=" & rmID

        'RECORDSET MODELLO
        Dim rs As New ADODB.Recordset
        Dim rs1 As New ADODB.Recordset
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        'Visualizzo Nomi
        Me.lblDATACREAZIONEMOD.Text = FormatDateTime(Now, DateFormat.ShortDate)

        ' If no frontespizio row matches, the controls keep their current contents, except the
        ' creation date, which was just set to today.
        rs.Open("SELECT * FROM AB_FRONTESPIZIO " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then

            lblID.Text = rs.Fields("ID").Value

            ' A stored creation date replaces today's date, and a null one falls back to today.
            If Not IsDBNull(rs.Fields("DATACREAZIONEMOD").Value) Then
                Me.lblDATACREAZIONEMOD.Text = rs.Fields("DATACREAZIONEMOD").Value
            Else
                Me.lblDATACREAZIONEMOD.Text = FormatDateTime(Now, DateFormat.ShortDate)
            End If
            ''Data impegno
            If Not IsDBNull(rs.Fields("DATAIMPEGNO").Value) Then
                Me.txtDATAIMPEGNO.Text = rs.Fields("DATAIMPEGNO").Value
            End If

            If Not IsDBNull(rs.Fields("FIRMA").Value) Then
                Me.chkFIRMA.Checked = rs.Fields("FIRMA").Value
            End If
            If Not IsDBNull(rs.Fields("DATAFIRMA").Value) Then
                Me.txtDATAFIRMA.Text = rs.Fields("DATAFIRMA").Value
            End If
            If Not IsDBNull(rs.Fields("FIRMASTINT").Value) Then
                Me.txtFIRMASTINT.Text = rs.Fields("FIRMASTINT").Value
            End If
            If Not IsDBNull(rs.Fields("FIRMAST").Value) Then
                Me.txtFIRMAST.Text = rs.Fields("FIRMAST").Value
            End If

            If Not IsDBNull(rs.Fields("EVENTIECCEZIONALI").Value) Then
                Me.lblEVENTIECCEZIONALI.Text = rs.Fields("EVENTIECCEZIONALI").Value
            End If

            ' A stored zero is shown as an empty label, so 0 and null look the same on screen.
            If Me.lblEVENTIECCEZIONALI.Text = "0" Then
                Me.lblEVENTIECCEZIONALI.Text = ""
            End If

            ' Option 1 is the default and stays selected when no frontespizio row exists or
            ' TIPO_IMPEGNO is null.
            optTIPO_IMPEGNO_1.Checked = True
            optTIPO_IMPEGNO_2.Checked = False

            If Not IsDBNull(rs.Fields("TIPO_IMPEGNO").Value) Then
                ' Only the exact value "1" selects option 1; any other non-null value, e.g. "2",
                ' selects option 2.
                If rs.Fields("TIPO_IMPEGNO").Value = "1" Then
                    Me.optTIPO_IMPEGNO_1.Checked = True
                    Me.optTIPO_IMPEGNO_2.Checked = False
                Else
                    Me.optTIPO_IMPEGNO_1.Checked = False
                    Me.optTIPO_IMPEGNO_2.Checked = True
                End If
            End If

        End If
        rs.Close()
        '''''''''''''':::::::::::::::''''''''''''''

        rs.Open("SELECT * FROM CT " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs.EOF Then
            Dim rsAZCF As New ADODB.Recordset
            ' The CF shown in txtCTCF comes from the company record of CodAnaAzienda, not from CT.
            ' Single quotes are doubled, so a code such as O'K becomes O''K inside the SQL
            ' literal.
            rsAZCF.Open("SELECT CF FROM AB_AZIENDE WHERE CodiceAZ='" & Replace(CStr(CodAnaAzienda), "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            ' When the company row is missing or its CF is null, txtCTCF keeps whatever it held
            ' before.
            If Not rsAZCF.EOF Then
                If Not IsDBNull(rsAZCF.Fields("CF").Value) Then
                    Me.txtCTCF.Text = rsAZCF.Fields("CF").Value
                End If
            End If
            rsAZCF.Close()
            'Visualizzo Nomi
            If Not IsDBNull(rs.Fields("CELLULARE").Value) Then
                Me.txtCELLULARE.Text = rs.Fields("CELLULARE").Value
            End If
            If Not IsDBNull(rs.Fields("EMAIL").Value) Then
                Me.txtEMAIL.Text = rs.Fields("EMAIL").Value
            End If

            Me.chkFISCONLINE.Checked = rs.Fields("FISCONLINE").Value
            If Not IsDBNull(rs.Fields("CODSEDEENTRATEL").Value) Then
                Me.txtCODSEDEENTRATEL.Text = rs.Fields("CODSEDEENTRATEL").Value
            End If
            If Not IsDBNull(rs.Fields("INTCF").Value) Then
                Me.txtINTCF.Text = rs.Fields("INTCF").Value
            End If
            If Not IsDBNull(rs.Fields("INTCODSEDEENTRATEL").Value) Then
                Me.txtINTCODSEDEENTRATEL.Text = rs.Fields("INTCODSEDEENTRATEL").Value
            End If
            If Not IsDBNull(rs.Fields("INTCELLULARE").Value) Then
                Me.txtINTCELLULARE.Text = rs.Fields("INTCELLULARE").Value
            End If
            If Not IsDBNull(rs.Fields("INTEMAIL").Value) Then
                Me.txtINTEMAIL.Text = rs.Fields("INTEMAIL").Value
            End If

            Me.chkFIRMASOSTITUTO.Checked = rs.Fields("FIRMASOSTITUTO").Value

            ' The X marks that a CT row was found for this model.
            Me.lblCT.Text = "X"

        End If
        rs.Close()
        '''''''''''''':::::::::::::::''''''''''''''
        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM D " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Moving to the last row and back makes the keyset cursor reach the end, so RecordCount is
        ' known. The EOF guard skips this on an empty result, where MoveLast would raise an error.
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
        End If
        'Riempio il set
        daD.Fill(dsD, rs1, "D")
        'Assegno il DataSet al datagrid
        rptcD.SetDataBinding(dsD, "D")

        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM G1 " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
            ' lblNG shows the G1 row count; with no rows it keeps its previous text.
            Me.lblNG.Text = rs1.RecordCount
        End If
        'Riempio il set
        daG1.Fill(dsG1, rs1, "G1")

        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM G2 " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
        End If
        'Riempio il set
        daG2.Fill(dsG2, rs1, "G2")

        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM G3 " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
        End If
        'Riempio il set
        daG3.Fill(dsG3, rs1, "G3")


        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM H " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
            ' Same counting pattern as G1, here for the H rows.
            Me.lblNH.Text = rs1.RecordCount

        End If
        'Riempio il set
        daH.Fill(dsH, rs1, "H")

        'Apro il recordset Soggetti
        rs1.Open("SELECT * FROM L " & strWHERE, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not rs1.EOF Then
            rs1.MoveLast()
            rs1.MoveFirst()
            ' Same counting pattern, for the L rows.
            Me.lblNL.Text = rs1.RecordCount
        End If
        'Riempio il set
        daL.Fill(dsL, rs1, "L")


        ' Called only after all six datasets are filled, so it works on the loaded rows.
        AttivaFiltro()

        Call AccendiLBLAnomalie()


        ' Keeps the normal path from falling into the error handler below.
        Exit Sub

errore:
        ' Any reply other than "N" resumes at the statement after the failure, so one bad field
        ' does not stop the rest of the load. "N" reaches End, which terminates the whole
        ' application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " RichiamaModelloEsistente", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Each rule shows a message, selects the tab holding the field, focuses it and returns False
    ''' at the first failure. When no rule fails, the initial True is returned.
    ''' </summary>
    Private Function ControllaDati() As Boolean

        ControllaDati = True

        Dim FIRMA_SOSTITUTO_RICHIEDENTE As Boolean = False
        Dim FIRMA_INTERMEDIARIO As Boolean = False

        ' The commitment date is required only when lblINTCF holds text after trimming. The empty
        ' test uses the untrimmed text, so a date of only blanks falls through to IsDate and gets
        ' the "non corretta" message.
        If Trim(lblINTCF.Text) <> "" Then
            If txtDATAIMPEGNO.Text = "" Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
            If Not IsDate(txtDATAIMPEGNO.Text) Then
                MsgBox("Data dell'impegno a trasmettere non corretta.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If
        ' A ticked signature requires a signature date that is present and valid, checked the same
        ' way.
        If chkFIRMA.Checked Then
            If txtDATAFIRMA.Text = "" Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If

            If Not IsDate(txtDATAFIRMA.Text) Then
                MsgBox("Data firma sostituto non valida.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If


        ' FIRMA_SOSTITUTO_RICHIEDENTE is raised by the Fisconline box or a non-blank Entratel
        ' office code. FIRMA_INTERMEDIARIO is raised by any non-blank intermediary field or by
        ' chkFIRMASOSTITUTO.
        If chkFISCONLINE.Checked Then
            FIRMA_SOSTITUTO_RICHIEDENTE = True
        End If

        If Trim(txtCODSEDEENTRATEL.Text) <> "" Then
            FIRMA_SOSTITUTO_RICHIEDENTE = True
        End If

        If Trim(txtINTCF.Text) <> "" Then
            FIRMA_INTERMEDIARIO = True
        End If
        If Trim(txtINTCELLULARE.Text) <> "" Then
            FIRMA_INTERMEDIARIO = True
        End If

        If Trim(txtINTCODSEDEENTRATEL.Text) <> "" Then
            FIRMA_INTERMEDIARIO = True
        End If

        If Trim(txtINTEMAIL.Text) <> "" Then
            FIRMA_INTERMEDIARIO = True
        End If

        If chkFIRMASOSTITUTO.Checked Then
            FIRMA_INTERMEDIARIO = True
        End If

        ' Either flag requires txtCTCF to be filled and equal to lblCF after trimming both.
        If FIRMA_SOSTITUTO_RICHIEDENTE = True Then
            If Trim(txtCTCF.Text) = "" Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If

            If Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If

            ' Having both flags is rejected. For example, chkFISCONLINE ticked plus an
            ' intermediary email passes the CF checks, then fails here with the section A or B
            ' message.
            If FIRMA_INTERMEDIARIO = True Then
                MsgBox("Compilare la sezione A o la sezione B del quadro CT.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If

        End If

        ' Reached with FIRMA_INTERMEDIARIO alone, since both flags together exit above. With
        ' neither flag no CT rule applies, and the function returns True.
        If FIRMA_INTERMEDIARIO = True Then

            If Trim(txtCTCF.Text) = "" Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If

            If Trim(txtCTCF.Text) <> Trim(lblCF.Text) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If


    End Function

End Class
