' Filters and inspects the rows of the rptcD grid and the D table behind the form, and imports
' records for the current company from a CU2017 Access database. Typing in txtFiltro rebuilds the
' grid filter, AccendiLBLAnomalie scans the grid to show or hide the anomaly label, and
' ProgressivoLibero finds the next free PROGRESSIVO in dsD. The import places each source record
' in the shared Dato array and then calls AggiungiRiga. The error handlers restore the cursor and
' re-enable the form before passing the error to GestioneERRORE, and a timer ends the application
' when the ChiudiXErrore registry setting reads SI.
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.UI.Tab
Imports ADODB
Imports System.IO
Imports System.Data.OleDb


Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region "Declares"
#End Region

#Region "Metodi DataGrid"

#Region "Filtro Griglia documento"
    ''' <summary>
    ''' Every keystroke rebuilds the whole filter, so the filter always matches the full current
    ''' text.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        AttivaFiltro()
    End Sub

    Sub AttivaFiltro()
        'Routine che attiva il filtro sui campi della griglia

        On Error GoTo erroreParticolare

        ' cont is a composite condition: the first column's condition is added with no operator
        ' and each later one is joined with Or, so a row is kept when any single column contains
        ' the text, e.g. with columns A, B and C the filter is A Contains t Or B Contains t Or C
        ' Contains t.
        Dim cond As New GridEXFilterCondition, cont As New GridEXFilterCondition
        Dim i As Short
        Dim primo As Boolean
        Dim Op As ConditionOperator

        primo = True
        Op = ConditionOperator.Contains

        For i = 0 To rptcD.RootTable.Columns.Count - 1

            cond = New GridEXFilterCondition(rptcD.RootTable.Columns(i), Op, txtFiltro.Text)
            If primo Then
                cont.AddCondition(cond)
                primo = False
            Else
                cont.AddCondition(LogicalOperator.Or, cond)
            End If
        Next i

        rptcD.RootTable.FilterCondition = cont

        Exit Sub

erroreParticolare:
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        ' Unless GestioneERRORE answers "N", execution continues at the statement after the one
        ' that failed; on "N" the routine ends.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AttivaFiltro", False) <> "N" Then
            Resume Next
        End If

    End Sub
#End Region

#End Region

    Public Sub AccendiLBLAnomalie()
        On Error GoTo erroreParticolare

        Dim ROW As GridEXRow

        ' The label is hidden first, so it stays hidden when no row is flagged, including when the
        ' grid has no records.
        lblAnamalieDettagli.Visible = False
        For I As Integer = 0 To rptcD.RecordCount - 1
            rptcD.Row = I
            ROW = rptcD.SelectedItems(0).GetRow
            If ROW.Cells("DatoAnomalo").Value = True Then
                lblAnamalieDettagli.Visible = True
                Exit For
            End If
        Next

        Exit Sub

erroreParticolare:
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AccendiLBLAnomalie", False) <> "N" Then
            Resume Next
        End If

    End Sub

    Public Function ProgressivoLibero() As Long

        Dim indice As Long

        ' Starting at 1 makes 1 the result when the table is empty or when every row is deleted.
        indice = 1

        ' When the table holds no rows, 1 is returned without scanning it.
        If dsD.Tables("D").Rows.Count > 0 Then
            pgbTempo.Maximum = dsD.Tables("D").Rows.Count
            pgbTempo.Value = pgbTempo.Minimum

            For I = 0 To dsD.Tables("D").Rows.Count - 1
                Dim rowNum As DataRow = Me.dsD.Tables("D").Rows(I)

                ' Deleted rows are skipped because their current values can't be read through
                ' Item, so their numbers can be handed out again; e.g. live rows 3 and 7 plus a
                ' deleted 9 give 8.
                If Not rowNum.RowState = DataRowState.Deleted Then
                    If rowNum.Item("PROGRESSIVO") >= indice Then
                        indice = rowNum.Item("PROGRESSIVO") + 1
                    End If
                End If
            Next
        End If

        Return indice

    End Function

    Private Sub TimerErroreiClassi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerErroreiClassi.Tick
        ' The setting is cleared before End, so the next start does not close at once; End stops
        ' the application without the usual form closing.
        If GetSetting("CU2018", "Run", "ChiudiXErrore", "") = "SI" Then
            SaveSetting("CU2018", "Run", "ChiudiXErrore", "")
            End
        End If
    End Sub

    Private Sub ImportD_DaCU2017()
        Dim stringacon As String
        Dim StringaR As String
        Dim cnn As ADODB.Connection
        Dim rs As ADODB.Recordset
        Dim cmd As ADODB.Command
        Dim i As Integer

        stringacon = ""
        StringaR = ""

        cnn = New ADODB.Connection
        rs = New ADODB.Recordset

        On Error GoTo erroreParticolare

        stringacon = GetSetting("CU2017", "Costanti", "Connessione", "")

        ' A blank path, or a path to a file that doesn't exist, ends the import quietly before the
        ' form is changed.
        If Trim$(stringacon) = "" Then Exit Sub

        If System.IO.File.Exists(stringacon) = False Then Exit Sub

        tabModello.TabPages(2).Selected = True
        Me.Refresh()

        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False

        StringaR = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & stringacon & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        cnn.ConnectionString = StringaR
        cnn.CursorLocation = CursorLocationEnum.adUseServer
        cnn.Open()
        cmd = New ADODB.Command
        cmd.ActiveConnection = cnn
        cmd.CommandText = "SELECT * FROM D WHERE CodiceAz=?"
        ' Only rows whose CodiceAz equals basModulo.CodAnaAzienda are read, and the value is
        ' passed as a parameter instead of being joined into the SQL text.
        cmd.Parameters.Append(cmd.CreateParameter("CodiceAz", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, 255, basModulo.CodAnaAzienda))
        rs.Open(cmd, , CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            ' Dato is cleared for each record, so slots that aren't assigned below, such as 31,
            ' don't keep values from the previous record.
            For i = LBound(Dato) To UBound(Dato)
                Dato(i) = Nothing
            Next

            Dato(0) = "1"
            Dato(1) = rs.Fields("CF").Value
            Dato(2) = rs.Fields("COGNOME").Value
            Dato(3) = rs.Fields("NOME").Value
            Dato(4) = rs.Fields("SESSO").Value
            Dato(5) = rs.Fields("DATANASCITA").Value
            Dato(6) = rs.Fields("COMUNENASCITA").Value
            Dato(7) = rs.Fields("PRNASCITA").Value

            Dato(8) = rs.Fields("CATECORIEPARTICOLARI").Value
            Dato(9) = rs.Fields("EVENTIECCEZ").Value
            Dato(10) = rs.Fields("CASIDIESCLUSIONE").Value

            ' A null or empty COMUNE2017 blanks slots 11, 12, 13 and 34 together, so these
            ' municipality fields are never partly copied from the source.
            If Not IsDBNull(rs.Fields("COMUNE2017").Value) AndAlso rs.Fields("COMUNE2017").Value <> "" Then
                Dato(11) = rs.Fields("COMUNE2017").Value
                Dato(12) = rs.Fields("PR2017").Value
                Dato(13) = rs.Fields("CODICECOMUNE2017").Value
                Dato(34) = rs.Fields("FUSIONECOMUNI2017").Value
            Else
                Dato(11) = ""
                Dato(12) = ""
                Dato(13) = ""
                Dato(34) = ""
            End If
            ' Slots 14 to 16 and 33 are always blank, and the flags and counters from 22 onward
            ' get fixed defaults, so only the fields read above carry over from the source.
            Dato(14) = ""
            Dato(15) = ""
            Dato(16) = ""
            Dato(33) = ""


            Dato(17) = rs.Fields("RCF").Value
            Dato(18) = rs.Fields("ECF").Value

            Dato(19) = rs.Fields("ELOCALITA").Value
            Dato(20) = rs.Fields("EINDIRIZZO").Value
            Dato(32) = rs.Fields("ENORESSHUMAKER").Value
            Dato(21) = rs.Fields("ECODICESTATO").Value

            Dato(22) = False
            Dato(23) = False
            Dato(35) = False


            Dato(24) = True
            Dato(25) = rs.Fields("ORDINEINTERNO").Value
            Dato(26) = 0
            Dato(27) = 0
            Dato(36) = 0
            Dato(28) = "0"

            Dato(29) = "0"
            Dato(30) = "000000"

            AggiungiRiga(False, 0, 0, 0, False)
            rs.MoveNext()
            ' DoEvents keeps the window repainting while a long import runs.
            Application.DoEvents()
        Loop

        rs.Close()
        cnn.Close()

        Cursor.Current = Cursors.Default
        Me.Enabled = True
        Application.DoEvents()

        Exit Sub

erroreParticolare:
        ' State is a bit mask, so the open bit is tested with And, and only open objects are
        ' closed to avoid a second error inside the handler.
        If (rs.State And ObjectStateEnum.adStateOpen) <> 0 Then rs.Close()
        If (cnn.State And ObjectStateEnum.adStateOpen) <> 0 Then cnn.Close()
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        ' There is no Resume here, so after the error is reported the import stops at the record
        ' that failed.
        GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportD_DaCU2017", False)
    End Sub

End Class
