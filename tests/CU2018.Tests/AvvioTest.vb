''' <summary>
''' A single test on frmInputAzienda. It adds one company and one person to AB_AZIENDE through
''' Archivio, then reads the list: two rows, and the selected second row gives the tax code, then
''' surname and name joined by one space, then the code. Finally disposes the form even when an
''' assertion fails.
''' </summary>
Public Class AvvioTest

    ' The program's start path on a fresh database: the company list shows what AB_AZIENDE holds.
    <Fact>
    Public Sub ListaAziendeMostraLeAziendeDelDatabase()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "002", "CF", "RSSMRA80A01H501U", "Persona", True, "COGNOME", "ROSSI", "NOME", "MARIO")

            Dim Lista As New CU2018.frmInputAzienda
            Lista.Show()
            Try
                Assert.Equal(2, Lista.rptcLista.RowCount)
                Lista.rptcLista.Row = 1
                Dim Riga = Lista.rptcLista.SelectedItems(0).GetRow()
                Assert.Equal("RSSMRA80A01H501U", Riga.Cells(0).Value)
                Assert.Equal("ROSSI MARIO", Riga.Cells(1).Value)
                Assert.Equal("002", Riga.Cells(2).Value)
            Finally
                Lista.Dispose()
            End Try
        End Using
    End Sub

End Class
