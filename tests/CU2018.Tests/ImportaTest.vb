Imports CU2018

''' <summary>
''' Each test works on its own Archivio, builds the telematic file with FileTelematico, runs
''' frmImportaFile.Importa on it and then reads the stored tables back by SQL through Leggi and
''' Conta.
''' </summary>
Public Class ImportaTest

    ' A telematic record: type, company CF, module, recipient CF, progressive, then 24-character
    ' items (8-character code, value right-aligned in 16) from column 90; 1899 characters.
    Private Shared Function Record(ByVal Tipo As String, ByVal CF As String, ByVal Modulo As String, ByVal Percipiente As String, ByVal Progressivo As String, ByVal ParamArray Voci() As String) As String
        ' The buffer holds columns 1 to 1898, and the "A" appended on return becomes column 1899.
        Dim R As Char() = Space(1898).ToCharArray()
        ' Metti takes a 1-based column, so it subtracts one before CopyTo. An empty text copies
        ' nothing and leaves that field blank. Text running past column 1898 makes CopyTo throw
        ' ArgumentOutOfRangeException.
        Dim Metti = Sub(Posizione As Integer, Testo As String) Testo.CopyTo(0, R, Posizione - 1, Len(Testo))
        ' The fixed fields sit at type column 1, CF columns 2-17, module 18-25, recipient 26-41
        ' and progressive from 42.
        Metti(1, Tipo) : Metti(2, CF) : Metti(18, Modulo) : Metti(26, Percipiente) : Metti(42, Progressivo)
        ' Voci is read as code/value pairs, so it must hold an even count. Pair number k\2 starts
        ' at column 90 + 24*(k\2); for example, the third pair (k=4) starts at column 138.
        For k As Integer = 0 To Voci.Length - 1 Step 2
            ' Neither part is truncated, so a value longer than 16 characters would spill into the
            ' next item. For example, "DB001511","50" becomes the 8-character code followed by 14
            ' spaces and "50".
            Metti(90 + (k \ 2) * 24, Voci(k).PadRight(8) & Voci(k + 1).PadLeft(16))
        Next
        Return New String(R) & "A"
    End Function

    Private Shared Function FileTelematico(ByVal A As Archivio, ByVal CF As String) As String
        Dim B As Char() = Record("B", CF, "00000001", "", "").ToCharArray()
        Call "ALFA SRL".CopyTo(0, B, 136, 8)
        ' Recipient 00001 gets a D record, one G record whose codes belong to G1, G2 and G3, two H
        ' records and two L records, all on module 00000001. Recipient 00002 gets only D and H.
        ' The A and Z records open and close the file.
        Dim Righe As String() = {Record("A", "", "", "", ""), New String(B),
            Record("C", CF, "00000001", "", "", "CT001003", "ct@alfa.it"),
            Record("D", CF, "00000001", "RSSMRA80A01H501U", "00001", "DA002002", "ROSSI", "DA002003", "MARIO"),
            Record("G", CF, "00000001", "RSSMRA80A01H501U", "00001", "DB001001", "1000,5", "DB001511", "50", "DF001801", "7", "DB001008", "31122017"),
            Record("H", CF, "00000001", "RSSMRA80A01H501U", "00001", "AU001001", "A", "AU001004", "1234,5"),
            Record("H", CF, "00000001", "RSSMRA80A01H501U", "00001", "AU001005", "10"),
            Record("L", CF, "00000001", "RSSMRA80A01H501U", "00001", "LB001001", "300"),
            Record("L", CF, "00000001", "RSSMRA80A01H501U", "00001", "LB001005", "20"),
            Record("D", CF, "00000001", "VRDLGU75B02F205X", "00002", "DA002002", "VERDI"),
            Record("H", CF, "00000001", "VRDLGU75B02F205X", "00002", "AU001004", "99"),
            Record("Z", "", "", "", "")}
        ' Records are joined with CRLF, and a final CRLF ends the last one.
        Dim Percorso As String = Path.Combine(A.Cartella, "tele.txt")
        File.WriteAllText(Percorso, String.Join(vbCrLf, Righe) & vbCrLf)
        Return Percorso
    End Function

    Private Shared Function Leggi(ByVal A As Archivio, ByVal Sql As String) As Object
        Dim R As New ADODB.Recordset
        R.Open(Sql, A.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Leggi = R.Fields(0).Value
        R.Close()
    End Function

    ''' <summary>
    ''' Da is a table name, optionally followed by its WHERE clause, and Altro is appended verbatim.
    ''' The count walks the recordset row by row from the function variable's initial 0.
    ''' </summary>
    Private Shared Function Conta(ByVal A As Archivio, ByVal Da As String, Optional ByVal Altro As String = "") As Long
        Dim R As New ADODB.Recordset
        R.Open("SELECT * FROM " & Da & Altro, A.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not R.EOF
            Conta += 1
            R.MoveNext()
        Loop
        R.Close()
    End Function

    ' The file's records land in their tables (G split by code into G1/G2/G3 and flagged on D), a
    ' module carried on two records counting once; a second import of the same company and type
    ' merges into the existing filing under new progressives and leaves nothing of the imported one.
    <Fact>
    Public Sub TelematicoImportaEFondeNelModelloEsistente()
        Using A As New Archivio
            Dim Percorso As String = FileTelematico(A, "01234567897")
            ' With no queued answers, every message box is answered OK and its text is recorded.
            Using R As New Risposte()
                Call New frmImportaFile().Importa(Percorso)
                Assert.Equal({"Importazione file terminata."}, R.Messaggi)
            End Using
            ' Only one filing exists, so this query without WHERE yields that filing's ID.
            Dim ID As Object = Leggi(A, "SELECT ID FROM AB_FRONTESPIZIO")
            Assert.Equal("ALFA SRL", Leggi(A, "SELECT RS FROM AB_AZIENDE WHERE CF='01234567897'"))
            Assert.Equal("ct@alfa.it", Leggi(A, "SELECT EMAIL FROM CT WHERE ID=" & ID))
            Assert.Equal("MARIO", Leggi(A, "SELECT NOME FROM D WHERE PROGRESSIVO=1"))
            Assert.Equal(1000.5, CDbl(Leggi(A, "SELECT DB001001 FROM G1 WHERE PROGRESSIVO=1 AND MODULO=1")))
            ' The G record's 31122017 is stored as the date 31/12/2017.
            Assert.Equal("31/12/2017", Leggi(A, "SELECT DB001008 FROM G1 WHERE PROGRESSIVO=1"))
            Assert.Equal(50.0, CDbl(Leggi(A, "SELECT DB001511 FROM G2 WHERE PROGRESSIVO=1")))
            Assert.Equal(7.0, CDbl(Leggi(A, "SELECT DF001801 FROM G3 WHERE PROGRESSIVO=1")))
            Assert.True(CBool(Leggi(A, "SELECT QUADROG FROM D WHERE PROGRESSIVO=1")))
            Assert.Equal(1L, CLng(Leggi(A, "SELECT NMODULIG FROM D WHERE PROGRESSIVO=1")))
            Assert.Equal(1234.5, CDbl(Leggi(A, "SELECT AU001004 FROM H WHERE PROGRESSIVO=1")))
            Assert.Equal(300.0, CDbl(Leggi(A, "SELECT LB001001 FROM L WHERE PROGRESSIVO=1")))
            ' The second H record of the same module fills AU001005 on the same H row, so NMODULIH
            ' stays 1. The two L records behave the same way.
            Assert.Equal(10.0, CDbl(Leggi(A, "SELECT AU001005 FROM H WHERE PROGRESSIVO=1")))
            Assert.Equal(1L, CLng(Leggi(A, "SELECT NMODULIH FROM D WHERE PROGRESSIVO=1")))
            Assert.Equal(1L, CLng(Leggi(A, "SELECT NMODULIL FROM D WHERE PROGRESSIVO=1")))
            Assert.Equal(99.0, CDbl(Leggi(A, "SELECT AU001004 FROM H WHERE PROGRESSIVO=2")))

            Using R As New Risposte()
                Call New frmImportaFile().Importa(Percorso)
            End Using
            ' After the second import there is still a single filing and four D rows under the
            ' first ID. The new ROSSI and VERDI take progressives 3 and 4, and no D or CT row is
            ' left under any other ID.
            Assert.Equal(1L, Conta(A, "AB_FRONTESPIZIO"))
            Assert.Equal(4L, Conta(A, "D WHERE ID=" & ID))
            Assert.Equal(0L, Conta(A, "D WHERE ID<>" & ID))
            Assert.Equal(0L, Conta(A, "CT WHERE ID<>" & ID))
            Assert.Equal("VERDI", Leggi(A, "SELECT COGNOME FROM D WHERE PROGRESSIVO=4"))
            Assert.Equal(1000.5, CDbl(Leggi(A, "SELECT DB001001 FROM G1 WHERE ID=" & ID & " AND PROGRESSIVO=3")))
        End Using
    End Sub

    ' The licence rule: with a company stored, a file of another company stops the import (demo
    ' version, one company only).
    <Fact>
    Public Sub TelematicoDiUnAltraAziendaNonEntraInDemo()
        Using A As New Archivio
            ' The stored company has CF 11111111111, which differs from the file's 01234567897.
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", "11111111111", "Persona", False)
            Using R As New Risposte()
                Call New frmImportaFile().Importa(FileTelematico(A, "01234567897"))
                Assert.Equal({"Versione dimostrativa: funzione non disponibile."}, R.Messaggi)
            End Using
            Assert.Equal(0L, Conta(A, "AB_FRONTESPIZIO"))
        End Using
    End Sub

End Class
