Imports ADODB

''' <summary>
''' Imports companies from the Abaco database (table Aziende) into AB_AZIENDE. Each company keeps its
''' Abaco code as CodiceAz, because the Abaco withholding movements are looked up by that code.
''' </summary>
Public Class frmImportAziendaAbaco

    ' Grid columns: 0 tick, 1 Abaco code, 2 CF, 3 name, 4 town. The full Abaco row is in the row's Tag.

    ''' <summary>
    ''' Lists the Abaco companies; those not yet in AB_AZIENDE are ticked, the others are shown
    ''' greyed and cannot be ticked.
    ''' </summary>
    Private Sub frmImportAziendaAbaco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo errHandler

        Dim rs As New ADODB.Recordset
        Dim Riga As DataGridViewRow
        Dim Colonne() As String = {"CODICEAZ", "CF", "PERSONA", "COGNOME", "NOME", "RAGIONESOCIALE", "COMUNE", "PROVINCIA", "CAP", "INDIRIZZO"}
        Dim Azienda() As String
        Dim i As Integer

        grdAziende.Rows.Clear()

        If ApriDBAbaco() = False Then
            MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.", MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
            Me.Close()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        rs.Open("SELECT CODICEAZ, CF, PERSONA, COGNOME, NOME, RAGIONESOCIALE, COMUNE, PROVINCIA, CAP, INDIRIZZO FROM Aziende ORDER BY CODICEAZ", BaseAbaco, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            ' Same order as Colonne; PERSONA (yes/no) becomes "1" or "".
            Azienda = New String(9) {}
            For i = 0 To 9
                If IsDBNull(rs.Fields(Colonne(i)).Value) Then
                    Azienda(i) = ""
                ElseIf i = 2 Then
                    Azienda(i) = IIf(CBool(rs.Fields(Colonne(i)).Value), "1", "")
                Else
                    Azienda(i) = Trim(rs.Fields(Colonne(i)).Value)
                End If
            Next

            If Azienda(0) <> "" Then
                Riga = grdAziende.Rows(grdAziende.Rows.Add(Not EsisteAzienda(Azienda(0)), Azienda(0), Azienda(1),
                                                            IIf(Azienda(2) = "1", Trim(Azienda(3) & " " & Azienda(4)), Azienda(5)), Azienda(6)))
                Riga.Tag = Azienda
                ' A company already imported cannot be imported again.
                If Not Riga.Cells(0).Value Then
                    Riga.ReadOnly = True
                    Riga.DefaultCellStyle.ForeColor = Color.Gray
                End If
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        BaseAbaco.Close()

        Cursor.Current = Cursors.Default

        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmImportAziendaAbaco_Load", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Function EsisteAzienda(ByVal Codice As String) As Boolean
        Dim rs As ADODB.Recordset = ApriRecordset("SELECT CodiceAz FROM AB_AZIENDE WHERE CodiceAz=?", LockTypeEnum.adLockReadOnly, Codice)
        EsisteAzienda = Not rs.EOF
        rs.Close()
    End Function

    ''' <summary>
    ''' Saves every ticked company not yet present as an Abaco company under its Abaco code, then
    ''' closes. CodAnaAzienda is set to the code for each save and restored afterwards.
    ''' </summary>
    Private Sub cmdImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImporta.Click
        On Error GoTo errHandler

        Dim Azienda() As String
        Dim CodicePrecedente As String = CodAnaAzienda
        Dim Importate As Integer = 0

        grdAziende.EndEdit()
        Cursor.Current = Cursors.WaitCursor

        For Each Riga As DataGridViewRow In grdAziende.Rows
            Azienda = Riga.Tag
            If Riga.Cells(0).Value = True AndAlso Not EsisteAzienda(Azienda(0)) Then
                ' A company beside those already stored (another CF) needs the multi-company licence.
                If Not ApriRecordset("SELECT CodiceAz FROM AB_AZIENDE WHERE CF<>?", LockTypeEnum.adLockReadOnly, Azienda(1)).EOF AndAlso VersioneMultiaziendale() = False Then Exit For
                CodAnaAzienda = Azienda(0)
                SalvaAB_AZIENDE(Azienda(1), Azienda(2) = "1", Azienda(3), Azienda(4), Azienda(5), Azienda(6), Azienda(7), Azienda(8), Azienda(9), "", "", "", "", "", _
                                "", "", "", "", "", True, "")
                Importate = Importate + 1
            End If
        Next

        CodAnaAzienda = CodicePrecedente
        Cursor.Current = Cursors.Default

        MsgBox("Aziende importate: " & Importate, MsgBoxStyle.Information, "Importazione da Abaco Enterprise")
        Me.Close()
        Me.Dispose()

        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdImporta_Click", False) <> "N" Then
            Resume Next
        End If
        CodAnaAzienda = CodicePrecedente
    End Sub

    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
