' Stand-in for the outside website update check, which can't be had here: there is no network,
' so no update is ever available. Silenzioso = True says nothing when there is no update.
Imports System.Windows.Forms

Public Module Aggiornamento

    Public Sub ControlloAggiornamentoSito(ByVal Silenzioso As Boolean)
        If Not Silenzioso Then MessageBox.Show("Nessun aggiornamento disponibile.", "Aggiornamento", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
