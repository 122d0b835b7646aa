' Stand-in for the outside registration/licence library, which can't be had here.
' A licence check that always refuses: this copy is a demo version for one company only.
' No key, setting or date passes it.
Imports System.Windows.Forms

Public Module modmain

    Public Function VersioneDemo() As Boolean
        MessageBox.Show("Versione dimostrativa: funzione non disponibile.", "Registrazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return True
    End Function

    Public Function VersioneMultiaziendale() As Boolean
        MessageBox.Show("La versione in uso gestisce una sola azienda.", "Registrazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return False
    End Function

End Module
