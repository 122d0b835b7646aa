Imports ADODB

''' <summary>
''' Lookup dialog. CortruisciRicerca fills the list for the requested kind, ShowDialog lets the user
''' pick a row, and the chosen code or filing ID is left in RisultatoRicerca ("" = nothing chosen).
''' </summary>
Public Class frmRicerca

    ' Column of the list whose value is returned in RisultatoRicerca.
    Private ColonnaRisultato As String = ""

    ''' <summary>
    ''' Tipo "_CODICEATTIVITA" or "_TCANNOTAZIONI" lists that table's codes; Tipo "Modelli" lists the
    ''' filings of the current company, Filtro "0" the ordinary ones, any other value the others.
    ''' </summary>
    Public Sub CortruisciRicerca(ByVal Tipo As String, ByVal Filtro As String)
        On Error GoTo errHandler

        Dim rs As New ADODB.Recordset
        Dim Tabella As New DataTable

        ' The callers do not reset the result, so a cancelled search must leave it empty.
        RisultatoRicerca = ""
        txtFiltro.Text = ""
        grdRicerca.DataSource = Nothing

        Select Case Tipo
            Case "Modelli"
                ColonnaRisultato = "ID"
                If Filtro = "0" Then
                    Me.Text = "Ricerca modelli ordinari"
                Else
                    Me.Text = "Ricerca modelli sostitutivi e di annullamento"
                End If
                Tabella.Columns.Add("ID")
                Tabella.Columns.Add("Tipo")
                Tabella.Columns.Add("Data creazione")
                Tabella.Columns.Add("Protocollo")

                ' Same selection as frmGestioneModello: type "0" alone, or every type other than "0".
                rs = ApriRecordset("SELECT * FROM AB_FRONTESPIZIO WHERE CodiceAz=? AND TIPOINVIO" & IIf(Filtro = "0", "=", "<>") & "'0' ORDER BY ID", LockTypeEnum.adLockReadOnly, CodAnaAzienda)
                Do While Not rs.EOF
                    Tabella.Rows.Add(Testo(rs.Fields("ID").Value), DescrizioneTipo(Testo(rs.Fields("TIPOINVIO").Value)),
                                     DataCreazione(rs.Fields("DATACREAZIONEMOD").Value),
                                     Protocollo(Testo(rs.Fields("PROTOCOLLO_SOST_ANN").Value), Testo(rs.Fields("PROTOCOLLO").Value)))
                    rs.MoveNext()
                Loop
                rs.Close()

            Case "_CODICEATTIVITA", "_TCANNOTAZIONI"
                ColonnaRisultato = "CODICE"
                If Tipo = "_CODICEATTIVITA" Then
                    Me.Text = "Ricerca codice attività"
                    rs.Open("SELECT CODICE, DESCRIZIONE FROM _CODICEATTIVITA ORDER BY CODICE", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                Else
                    Me.Text = "Tabella C - Codici annotazioni"
                    rs.Open("SELECT CODICE, DESCRIZIONE FROM _TCANNOTAZIONI ORDER BY CODICE", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                End If
                Tabella.Columns.Add("CODICE")
                Tabella.Columns.Add("DESCRIZIONE")
                Do While Not rs.EOF
                    Tabella.Rows.Add(Testo(rs.Fields("CODICE").Value), Testo(rs.Fields("DESCRIZIONE").Value))
                    rs.MoveNext()
                Loop
                rs.Close()
        End Select

        ' Every column is text, so the filter can test them all with LIKE.
        grdRicerca.DataSource = Tabella.DefaultView

        Exit Sub

errHandler:
        ' The list keeps the rows read so far; the dialog opens anyway and can be cancelled.
        GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CortruisciRicerca", False)
    End Sub

    Private Sub grdRicerca_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles grdRicerca.DataBindingComplete
        ' The last column (description or protocol) takes the remaining width.
        If grdRicerca.Columns.Count > 0 Then
            grdRicerca.Columns(grdRicerca.Columns.Count - 1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End If
    End Sub

    Private Function Testo(ByVal Valore As Object) As String
        If Valore Is Nothing OrElse IsDBNull(Valore) Then Return ""
        Return Trim(CStr(Valore))
    End Function

    Private Function DescrizioneTipo(ByVal TipoInvio As String) As String
        Select Case TipoInvio
            Case "0" : Return "Ordinario"
            Case "1" : Return "Sostitutivo"
            Case "2" : Return "Annullamento"
        End Select
        Return TipoInvio
    End Function

    Private Function DataCreazione(ByVal Valore As Object) As String
        If TypeOf Valore Is Date Then Return Format(Valore, "dd/MM/yyyy")
        Return Testo(Valore)
    End Function

    ' An ordinary filing stores "" or "0" as the protocol it replaces: it is shown blank.
    Private Function Protocollo(ByVal ProtocolloSostAnn As String, ByVal ProtocolloDoc As String) As String
        If ProtocolloSostAnn = "" Or ProtocolloSostAnn = "0" Then Return ""
        Return ProtocolloSostAnn & "-" & ProtocolloDoc
    End Function

    ''' <summary>
    ''' Keeps the rows in which any column contains the typed text, ignoring case.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        On Error GoTo errHandler

        Dim Vista As DataView = grdRicerca.DataSource
        Dim Condizione As String = ""
        Dim Cercato As String = ""

        If Vista Is Nothing Then Exit Sub

        ' Wildcards and brackets are enclosed in brackets and quotes doubled, so the text is taken literally.
        For Each Carattere As Char In txtFiltro.Text
            Select Case Carattere
                Case "["c, "]"c, "*"c, "%"c
                    Cercato &= "[" & Carattere & "]"
                Case "'"c
                    Cercato &= "''"
                Case Else
                    Cercato &= Carattere
            End Select
        Next

        If Cercato <> "" Then
            For Each Colonna As DataColumn In Vista.Table.Columns
                If Condizione <> "" Then Condizione &= " OR "
                Condizione &= "[" & Colonna.ColumnName & "] LIKE '%" & Cercato & "%'"
            Next
        End If
        Vista.RowFilter = Condizione

        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - txtFiltro_TextChanged", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub Scegli()
        If grdRicerca.CurrentRow Is Nothing Then
            MsgBox("Nessuna riga selezionata.", MsgBoxStyle.Exclamation, "Controllo")
            Exit Sub
        End If

        RisultatoRicerca = CType(grdRicerca.CurrentRow.DataBoundItem, DataRowView)(ColonnaRisultato)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub grdRicerca_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdRicerca.CellDoubleClick
        ' A double-click on the column headers chooses nothing.
        If e.RowIndex >= 0 Then Scegli()
    End Sub

    Private Sub grdRicerca_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdRicerca.KeyDown
        ' Enter chooses the current row instead of moving to the next one.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Scegli()
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Scegli()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        RisultatoRicerca = ""
        Me.Close()
    End Sub

End Class
