''' <summary>
''' Asked when the company already has filings of the chosen type: create a new one or open an
''' existing one. The answer is left in ModelloNuovo; Annulla or closing returns DialogResult.Cancel.
''' </summary>
Public Class frmSceltaModello

    Public Sub SceltaModello(ByVal Tipo As String)
        If Tipo = "0" Then
            lblDomanda.Text = "Per questa azienda esiste già un modello ordinario." & vbCrLf & "Cosa si desidera fare?"
        Else
            lblDomanda.Text = "Per questa azienda esistono già modelli sostitutivi o di annullamento." & vbCrLf & "Cosa si desidera fare?"
        End If
        ' Opening the existing filing is offered first, so that Enter does not create a duplicate.
        optEsistente.Checked = True
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ModelloNuovo = optNuovo.Checked
    End Sub

End Class
