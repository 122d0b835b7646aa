' Stand-in for the outside error-handling library (GestioneERRORE), which can't be had here.
' It shows the error and returns the user's answer: "S" to go on, "N" to stop.
Imports System.Windows.Forms

Public Module basGestioneErrore

    Public Function GestioneERRORE(ByVal ErrNumber As Integer, ByVal ErrDescription As String, ByVal Origine As String, Optional ByVal Mostra As Boolean = True) As String
        Dim Testo As String = "Errore " & ErrNumber & ": " & ErrDescription & vbCrLf & "(" & Origine & ")"
        Console.Error.WriteLine(Testo)
        If Not Mostra Then
            MessageBox.Show(Testo, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return "S"
        End If
        If MessageBox.Show(Testo & vbCrLf & vbCrLf & "Continuare?", "Errore", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.No Then Return "N"
        Return "S"
    End Function

End Module
