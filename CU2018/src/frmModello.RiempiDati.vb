' Handles the selected row of a Janus grid on the form: copying its cells into the shared Dato
' array, deleting it or every row along with its dependent H, G and L records, and adding H rows
' to the dsH dataset. RiempiDati fills Dato, NPROG and the QH/QG/QL flags, so it must run before
' CreaRecordH, which reads Dato(1). The two delete routines read the progressive and the three
' module counts from cells 0, 26, 27 and 36 before deleting. They then call the matching
' EliminaRecord routines once per module. Every routine with a handler sends errors to
' GestioneERRORE, where an "N" reply resumes at the next statement and any other reply ends the
' application.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    Private Sub RiempiDati(ByVal Griglia As Janus.Windows.GridEX.GridEX)
        On Error GoTo gestisci
        Dim I As Integer
        Dim D As Long = 0                                                     'NPROG
        Dim Row As Janus.Windows.GridEX.GridEXRow

        ' Clears the shared fields first, so values from a previously selected row cannot survive
        ' into columns that are null in this one.
        Call SvuotaDati(True, True, True, True)                               'pulisce il vettore di TUTTI campi utilizzati
        ' Only the first selected item is read; if nothing is selected, the access raises and
        ' control jumps to gestisci.
        Row = Griglia.SelectedItems(0).GetRow
        'memorizzo il numero del progressivo
        If Not IsDBNull(Row.Cells(0).Value) Then D = Row.Cells(0).Value Else D = 0
        'prendo tutti i dati della riga selezionata
        For I = 1 To Griglia.RootTable.Columns.Count - 1
            ' Cell 0 holds the progressive and is kept apart in D, so the loop starts at 1 and
            ' Dato(I) mirrors grid column I.
            If Not IsDBNull(Row.Cells(I).Value) Then  'ho trovato un valore in un campo
                Dato(I) = Row.Cells(I).Value
            Else
                ' A null cell becomes an empty string rather than DBNull, so later readers of Dato
                ' get a string value.
                Dato(I) = ""
            End If
        Next

        Me.NPROG = D

        ' These flags come from fixed column positions 23, 22 and 35; if one of those cells was
        ' null, CBool("") raises and the handler decides whether the remaining flags are still
        ' set.
        QH = CBool(Dato(23))
        QG = CBool(Dato(22))
        QL = CBool(Dato(35))

        Exit Sub
gestisci:
        ' On "N", Resume Next carries on at the statement after the failing one; any other reply
        ' runs End and terminates the whole program.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - RiempiDati", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub EliminaQuadro(ByVal Griglia As Janus.Windows.GridEX.GridEX)
        On Error GoTo gestisci
        Dim Row As Janus.Windows.GridEX.GridEXRow
        Dim P As Long
        Dim ModH As Long
        Dim ModG As Long
        Dim ModL As Long
        Dim NVolteH As Long
        Dim NVolteG As Long
        Dim NVolteL As Long

        ' The form is disabled for the whole loop so the user cannot change the selection while
        ' rows are being deleted one by one.
        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False

        P = 0 : ModH = 0 : ModG = 0 : ModL = 0 : NVolteH = 0 : NVolteG = 0 : NVolteL = 0

        If Griglia.RowCount > 0 Then
            While Griglia.RowCount > 0
                ' Moving to row 0 makes the first remaining row the selected one, so
                ' SelectedItems(0) always points at the row about to be removed.
                Griglia.Row = 0
                Row = Griglia.SelectedItems(0).GetRow
                If Not IsDBNull(Row.Cells(0).Value) Then P = Row.Cells("PROGRESSIVO").Value Else P = 0                  'progressivo
                ' A null module count defaults to 1, so at least one dependent record of each kind
                ' is deleted; a stored 0 makes the matching For loop run zero times.
                If Not IsDBNull(Row.Cells(26).Value) Then ModG = Row.Cells(26).Value Else ModG = 1                      'modello record G
                If Not IsDBNull(Row.Cells(27).Value) Then ModH = Row.Cells(27).Value Else ModH = 1                      'modello record H
                If Not IsDBNull(Row.Cells(36).Value) Then ModL = Row.Cells(36).Value Else ModL = 1                      'modello record L
                'cancello il record letto sulla griglia e sul recordset  (ID, progressivo, struttura)
                Row.Delete()
                'gestione multi record  H
                For NVolteH = 1 To ModH
                    ' Module numbers run from 1 to the count, e.g. ModH = 3 calls
                    ' EliminaRecordH(P,1), (P,2) and (P,3).
                    Call EliminaRecordH(P, NVolteH)
                Next
                'gestione multi record G
                For NVolteG = 1 To ModG
                    ' For each G module all three G record kinds are deleted before moving on;
                    ' with ModG = 2 the order is G1,G2,G3 for module 1, then for module 2.
                    Call EliminaRecordG1(P, NVolteG)
                    Call EliminaRecordG2(P, NVolteG)
                    Call EliminaRecordG3(P, NVolteG)
                Next
                'gestione multi record L
                For NVolteL = 1 To ModL
                    Call EliminaRecordL(P, NVolteL)
                Next
                ' Refetch reloads the grid, so RowCount drops after each pass and the While loop
                ' ends once the grid is empty.
                Griglia.Refetch()

            End While
        End If

        ' The cursor and the form are restored only here, after the last row has been processed.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        Exit Sub
gestisci:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaQuadro", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub EliminaRiga(ByVal Griglia As Janus.Windows.GridEX.GridEX)
        On Error GoTo gestisci
        Dim Row As Janus.Windows.GridEX.GridEXRow
        Dim P As Long
        Dim ModH As Long
        Dim ModG As Long
        Dim ModL As Long
        Dim NVolteH As Long
        Dim NVolteG As Long
        Dim NVolteL As Long

        P = 0 : ModH = 0 : ModG = 0 : ModL = 0 : NVolteH = 0 : NVolteG = 0 : NVolteL = 0

        If Griglia.RowCount > 0 Then
            ' A negative Row means there is no current row, so nothing is deleted.
            If Griglia.Row >= 0 Then
                Row = Griglia.SelectedItems(0).GetRow
                ' Unlike EliminaQuadro, which reads the progressive by the "PROGRESSIVO" column
                ' name, this reads it by position 0.
                If Not IsDBNull(Row.Cells(0).Value) Then P = Row.Cells(0).Value Else P = 0                             'progressivo
                If Not IsDBNull(Row.Cells(26).Value) Then ModG = Row.Cells(26).Value Else ModG = 1                     'modello record G
                If Not IsDBNull(Row.Cells(27).Value) Then ModH = Row.Cells(27).Value Else ModH = 1                     'modello record H
                If Not IsDBNull(Row.Cells(36).Value) Then ModL = Row.Cells(36).Value Else ModL = 1                     'modello record L
                'cancello il record letto sulla griglia e sul recordset  (ID, progressivo, struttura)
                Row.Delete()
                'gestione multi record  H
                For NVolteH = 1 To ModH
                    Call EliminaRecordH(P, NVolteH)
                Next
                'gestione multi record G
                For NVolteG = 1 To ModG
                    Call EliminaRecordG1(P, NVolteG)
                    Call EliminaRecordG2(P, NVolteG)
                    Call EliminaRecordG3(P, NVolteG)
                Next
                'gestione multi record L
                For NVolteL = 1 To ModL
                    Call EliminaRecordL(P, NVolteL)
                Next
                'refresh griglia
                Griglia.Refetch()
                ' After the refetch, the filter is applied again and AccendiLBLAnomalie runs, so
                ' the grid and its label reflect the row that was removed.
                Call AttivaFiltro()
                Call AccendiLBLAnomalie()

            End If
        End If
        Exit Sub
gestisci:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRiga", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    Private Sub tabModello_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabModello.SelectedTabChanged
        ' Tab index 2 gets the argument pair (2,1); every other tab gets (1,2).
        If tabModello.SelectedIndex = 2 Then
            Call AbilitaControlli(2, 1)
        Else
            Call AbilitaControlli(1, 2)
        End If
    End Sub

    Private Sub AbilitaControlli(ByVal Frontespizio_1V_2F As Integer, ByVal Righe_1V_2F As Integer)
        ' Only the second argument is used, and it drives the same Enabled state for all five row
        ' commands.
        uiCommandManagerStandard.Commands("cmdInserisci").Enabled = Righe_1V_2F
        uiCommandManagerStandard.Commands("cmdModifica").Enabled = Righe_1V_2F
        uiCommandManagerStandard.Commands("cmdElimina").Enabled = Righe_1V_2F
        uiCommandManagerStandard.Commands("cmdStampaLista").Enabled = Righe_1V_2F
        uiCommandManagerStandard.Commands("cmdEliminaQuadro").Enabled = Righe_1V_2F
    End Sub

    Private Sub txtCTCF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCTCF.KeyUp
        ' When the first character typed matches the first character of lblCF, the box is filled
        ' with the whole lblCF text.
        If Mid(txtCTCF.Text, 1, 1) = Mid(lblCF.Text, 1, 1) Then
            txtCTCF.Text = lblCF.Text
        End If
    End Sub

    Private Sub txtCTCF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCTCF.TextChanged
        ' Trim makes a box holding only spaces count as empty, which clears the marker; any other
        ' content shows "X".
        If Trim(txtCTCF.Text) = "" Then
            lblCT.Text = ""
        Else
            lblCT.Text = "X"
        End If
    End Sub

    Public Sub CreaRecordH(ByVal crhProgressivo As Long, ByVal crhModulo As Long)
        On Error GoTo gestisci
        Dim newRowH As DataRow

        ' The new row is added to the H table before the edit begins, so it is already part of the
        ' table while its fields are set.
        newRowH = dsH.Tables("H").NewRow
        dsH.Tables("H").Rows.Add(newRowH)
        newRowH.BeginEdit()

        ' CLng on lblID.Text raises if the label is not numeric; on "N" the handler resumes and
        ' the other fields are still filled.
        newRowH("ID") = CLng(lblID.Text)                     'IDENTIFICATIVO RECORD
        newRowH("PROGRESSIVO") = crhProgressivo
        newRowH("CodiceAz") = CodAnaAzienda
        ' CF comes from Dato(1), so RiempiDati must already have loaded the selected row.
        newRowH("CF") = Dato(1)
        ' MODULO, together with PROGRESSIVO, is the pair that EliminaRecordH receives when it
        ' deletes this record later.
        newRowH("MODULO") = crhModulo

        ' Each AU field is copied from the form member with the same name; the numbering has gaps,
        ' so only these codes are stored in H.
        newRowH("AU001001") = AU001001
        newRowH("AU001002") = AU001002
        newRowH("AU001003") = AU001003
        newRowH("AU001004") = AU001004
        newRowH("AU001005") = AU001005
        newRowH("AU001006") = AU001006
        newRowH("AU001007") = AU001007
        newRowH("AU001008") = AU001008
        newRowH("AU001009") = AU001009
        newRowH("AU001010") = AU001010
        newRowH("AU001011") = AU001011
        newRowH("AU001012") = AU001012
        newRowH("AU001013") = AU001013
        newRowH("AU001014") = AU001014
        newRowH("AU001015") = AU001015
        newRowH("AU001016") = AU001016
        newRowH("AU001017") = AU001017
        newRowH("AU001018") = AU001018
        newRowH("AU001019") = AU001019
        newRowH("AU001020") = AU001020
        newRowH("AU001021") = AU001021

        newRowH("AU001029") = AU001029
        newRowH("AU001030") = AU001030
        newRowH("AU001032") = AU001032
        newRowH("AU001033") = AU001033
        newRowH("AU001034") = AU001034
        newRowH("AU001035") = AU001035
        newRowH("AU001036") = AU001036
        newRowH("AU001037") = AU001037
        newRowH("AU001038") = AU001038
        newRowH("AU001039") = AU001039
        newRowH("AU001041") = AU001041
        newRowH("AU001042") = AU001042

        newRowH("AU001052") = AU001052
        newRowH("AU001053") = AU001053
        newRowH("AU001054") = AU001054
        newRowH("AU001055") = AU001055
        newRowH("AU001056") = AU001056
        newRowH("AU001057") = AU001057
        newRowH("AU001058") = AU001058
        newRowH("AU001059") = AU001059
        newRowH("AU001060") = AU001060
        newRowH("AU001061") = AU001061
        newRowH("AU001062") = AU001062

        newRowH("AU001071") = AU001071
        newRowH("AU001072") = AU001072
        newRowH("AU001073") = AU001073

        newRowH("AU001101") = AU001101
        newRowH("AU001102") = AU001102
        newRowH("AU001103") = AU001103
        newRowH("AU001104") = AU001104
        newRowH("AU001105") = AU001105
        newRowH("AU001106") = AU001106
        newRowH("AU001107") = AU001107
        newRowH("AU001108") = AU001108

        newRowH("AU001131") = AU001131
        newRowH("AU001132") = AU001132
        newRowH("AU001133") = AU001133
        newRowH("AU001134") = AU001134
        newRowH("AU001135") = AU001135
        newRowH("AU001136") = AU001136
        newRowH("AU001137") = AU001137
        newRowH("AU001138") = AU001138

        newRowH.EndEdit()

        ' lblNH counts the H records created; CInt requires the label to hold a number before the
        ' increment.
        lblNH.Text = CInt(lblNH.Text) + 1

        Exit Sub
gestisci:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordH", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

End Class
