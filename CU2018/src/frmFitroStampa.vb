' Lets the user pick how a print is ordered and, when ordering by internal order, which group to
' print, passing the choice back through shared variables. OK marks an ordinary print, and Cancel
' clears the ordering field instead.
Imports ADODB

Public Class frmFitroStampa

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        StampaOrdinario = True
        CampoOrdinamentoDaStampare = ""
        ' If no option is ticked, CampoDOrdinamentoStampa keeps whatever value it had before.
        If optOrdineCF.Checked = True Then CampoDOrdinamentoStampa = "CF"
        If optOrdineCognome.Checked = True Then CampoDOrdinamentoStampa = "COGNOME"
        If optOrdineCI.Checked = True Then
            CampoDOrdinamentoStampa = "ORDINEINTERNO"
            ' Only internal ordering sets a group; an empty value, from the Tutti entry, means
            ' every group.
            CampoOrdinamentoDaStampare = cmbRaggruppamento.SelectedValue
        End If

        Me.Close
        Me.Dispose
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        CampoDOrdinamentoStampa = ""
        Me.Close
        Me.Dispose
    End Sub

    Private Sub optOrdineCI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOrdineCI.CheckedChanged
        If optOrdineCI.Checked = True Then
            cmbRaggruppamento.Enabled = True
            cmbRaggruppamento.Items.Clear()
            cmbRaggruppamento.Items.Add("Tutti", "")

            Dim RecD As RecordsetClass
            RecD = New Recordset
            ' Val gives 0 for a non-numeric label, so the query then looks for ID 0; GROUP BY
            ' yields each order value once, sorted.
            RecD.Open("SELECT ORDINEINTERNO FROM D WHERE ID=" & Val(frmModello.lblID.Text) & " GROUP BY ORDINEINTERNO ORDER BY ORDINEINTERNO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

            Do While Not RecD.EOF
                If Not IsDBNull(RecD.Fields("ORDINEINTERNO").Value) Then
                    If Trim(RecD.Fields("ORDINEINTERNO").Value) <> "" Then cmbRaggruppamento.Items.Add(RecD.Fields("ORDINEINTERNO").Value, RecD.Fields("ORDINEINTERNO").Value)
                End If
                RecD.MoveNext
            Loop
            RecD.Close
            ' Selects the Tutti entry, whose value is empty.
            cmbRaggruppamento.SelectedValue = ""
        Else
            cmbRaggruppamento.Enabled = False
            cmbRaggruppamento.Items.Clear()
        End If

    End Sub
End Class
