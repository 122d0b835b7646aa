Imports DllStampaModello

Public Class StampaTest

    ' J27: one certificate printed to its own PDF through the Sintetico layout, called the way
    ' frmModello.6.vb calls the library (templates beside the database, its connection string).
    <Fact>
    Public Sub StampaSingolaScriveIlPdfDelPercipiente()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "1", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
            Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "1", "TIPOINVIO", "0")
            A.Aggiungi("CT", "ID", ID, "CodiceAZ", "1")
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI", "NOME", "MARIO", "QUADROH", True, "NMODULIH", 1)
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "CF", "RSSMRA80A01H501U", "AU001001", "A", "AU001004", 1234.5)

            Dim Stampa As New clsStampaModelloSintetico
            Dim Uscita As String = Path.Combine(A.Cartella, "uscita")
            Directory.CreateDirectory(Uscita)
            Assert.True(Stampa.IniziaStampa(A.Cartella & "\Modelli\Pagine\Sintetico", CStr(ID), A.StringaConnessione, "1", 1, "CF", ""))
            Stampa.StampaDefinitivamente("RSSMRA80A01H501U", Uscita, True)

            Dim Testo As String = Archivio.TestoPdf(Path.Combine(Uscita, "RSSMRA80A01H501U.pdf"))
            Assert.Contains("RSSMRA80A01H501U", Testo)
            Assert.Contains("1.234,50", Testo)
        End Using
    End Sub

End Class
