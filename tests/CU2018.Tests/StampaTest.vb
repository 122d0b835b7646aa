Imports DllStampaModello

''' <summary>
''' Each test drives the DllStampaModello print classes with data stored through Archivio and with
''' the CU2018 globals set as its forms set them. It then checks the PDFs through Archivio.TestoPdf.
''' </summary>
Public Class StampaTest

    ' One PDF per ticked row of frmModello's recipient grid, through the Sintetico layout,
    ' called the way frmModello.CommandClick.vb's "cmdStampaSingoloModello" calls the library for each row.
    <Fact>
    Public Sub StampaSingolaScriveUnPdfPerRigaSpuntata()
        Using A As New Archivio
            Dim ID As Object = Filing(A)
            ' ROSSI has an H page, VERDI has no section, and BIANCHI has one G1 page.
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI", "NOME", "MARIO", "QUADROH", True, "NMODULIH", 1)
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "CF", "RSSMRA80A01H501U", "AU001001", "A", "AU001004", 1234.5)
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "CF", "VRDLGU70C10F205Z", "COGNOME", "VERDI", "NOME", "LUIGI")
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 3, "CF", "BNCLRA85M41F205X", "COGNOME", "BIANCHI", "NOME", "LAURA", "QUADROG", True, "NMODULIG", 1)
            A.Aggiungi("G1", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 3, "MODULO", 1, "CF", "BNCLRA85M41F205X", "DB001001", 25000.5)

            ' CodAnaAzienda must match the rows' CodiceAZ "1" for the filing to load.
            CU2018.basModulo.CodAnaAzienda = "1"
            Dim Modello As CU2018.frmModello = CU2018.My.MyProject.Forms.frmModello
            ' CreaColonne runs before RichiamaModelloEsistente, and the filing is loaded into the
            ' default instance.
            Modello.CreaColonne("0", 0)
            Modello.RichiamaModelloEsistente(CLng(ID))
            Modello.Show()
            Dim Uscita As String = Path.Combine(A.Cartella, "uscita")
            Directory.CreateDirectory(Uscita)
            Try
                ' Column 31 is ticked on rows 0 and 2, which the asserted file names show are
                ' ROSSI and BIANCHI. VERDI's row stays unticked.
                Modello.rptcD.Row = 0
                Modello.rptcD.SelectedItems(0).GetRow().Cells(31).Value = True
                Modello.rptcD.Row = 2
                Modello.rptcD.SelectedItems(0).GetRow().Cells(31).Value = True
                Using R As New Risposte()
                    For Each Riga As Janus.Windows.GridEX.GridEXRow In Modello.rptcD.GetCheckedRows
                        Dim Sintetico As New clsStampaModelloSintetico
                        ' A new clsStampaModelloSintetico is made for each ticked row. It takes
                        ' the layout folder next to CartellaDtb, the filing ID from lblID and the
                        ' row's first cell as a Long, and IniziaStampa must return True.
                        Assert.True(Sintetico.IniziaStampa(IO.Path.GetDirectoryName(CU2018.basModulo.CartellaDtb) & "\Modelli\Pagine\Sintetico", Modello.lblID.Text, CU2018.basModulo.StringaConnessioneDB, CU2018.basModulo.CodAnaAzienda, CLng(Riga.Cells(0).Value), "CF", ""))
                        ' The row's second cell names the PDF, and the asserted names show it is
                        ' the recipient's CF.
                        Sintetico.StampaDefinitivamente(CStr(Riga.Cells(1).Value), Uscita, True)
                    Next
                    ' Printing both rows must open no message box.
                    Assert.Empty(R.Messaggi)
                End Using
            Finally
                ' Disposing the default instance gives the next test a fresh frmModello.
                Modello.Dispose()
            End Try

            ' Only the two ticked recipients produce files, so exactly two PDFs exist, sorted here
            ' by name.
            Assert.Equal(New String() {"BNCLRA85M41F205X.pdf", "RSSMRA80A01H501U.pdf"}, Directory.GetFiles(Uscita).Select(Function(F) Path.GetFileName(F)).OrderBy(Function(F) F).ToArray())
            Dim Rossi As String = Archivio.TestoPdf(Path.Combine(Uscita, "RSSMRA80A01H501U.pdf"))
            ' The H value 1234.5 is printed as 1.234,50, and each PDF holds only its own
            ' recipient.
            Assert.Contains("1.234,50", Rossi)
            Assert.DoesNotContain("BIANCHI", Rossi)
            Dim Bianchi As String = Archivio.TestoPdf(Path.Combine(Uscita, "BNCLRA85M41F205X.pdf"))
            Assert.Contains("25.000,50", Bianchi)
            Assert.DoesNotContain("ROSSI", Bianchi)
        End Using
    End Sub

    ' The whole filing to one PDF on the Desktop through the Ordinario layout, with the sort
    ' order chosen in frmFitroStampa, called the way frmModello.CommandClick.vb calls the library. Box strings
    ' left empty mark no box.
    <Fact>
    Public Sub StampaModelloUnisceIPercipientiInUnPdf()
        Using A As New Archivio
            Dim ID As Object = Filing(A)
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI", "NOME", "MARIO", "QUADROG", True, "QUADROH", True, "NMODULIG", 1, "NMODULIH", 1)
            A.Aggiungi("G1", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "CF", "RSSMRA80A01H501U", "DB001001", 25000.5, "DB001021", 4321)
            ' The box string DC001008 holds two 1 characters, matching the two X counted on page
            ' 9.
            A.Aggiungi("G2", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "CF", "RSSMRA80A01H501U", "DB001531", 88.8, "DC001008", "    110000000000")
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "CF", "RSSMRA80A01H501U", "AU001001", "A", "AU001004", 1234.5)
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "CF", "BNCLRA85M41F205X", "COGNOME", "BIANCHI", "NOME", "LAURA", "QUADROH", True, "NMODULIH", 1)
            A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "MODULO", 1, "CF", "BNCLRA85M41F205X", "AU001001", "M", "AU001004", 700)

            Dim Scrivania As String = Path.Combine(A.Cartella, "Desktop")
            Directory.CreateDirectory(Scrivania)
            ' The save message asserted below shows the PDF lands in Scrivania once
            ' XDG_DESKTOP_DIR points there.
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Scrivania)
            Using R As New Risposte()
                ' Scegli sets the program's sort globals through the dialog before StampaTutto
                ' reads them.
                Scegli(R, Sub(F) F.optOrdineCognome.Checked = True)
                StampaTutto(A, ID)
                ' The only message is the save notice; its path joins the folder and file name
                ' with a backslash.
                Assert.Equal(New String() {"Il file PDF è stato salvato nella cartella " & Scrivania & "\Modello_CU_2018.pdf."}, R.Messaggi.ToArray())
            End Using

            ' Cover, contacts, then by surname: BIANCHI (D, H) and ROSSI (D, eight G pages, H).
            Dim Pagine() As String = Archivio.TestoPdf(Path.Combine(Scrivania, "Modello_CU_2018.pdf")).Split(ChrW(12))
            ' Pages are split on the form feed character. Index 0 is the cover, 2-3 are BIANCHI, 4
            ' is ROSSI's D, 5-12 are the G pages and 13 is the H page.
            Assert.Equal(15, Pagine.Length)
            Assert.Contains("ALFA SRL", Pagine(0))
            Assert.Contains("BIANCHI", Pagine(2))
            Assert.Contains("700,00", Pagine(3))
            Assert.Contains("ROSSI", Pagine(4))
            Assert.Contains("25.000,50", Pagine(5))
            Assert.Contains("4.321,00", Pagine(5))
            Assert.Contains("88,80", Pagine(8))
            ' Only the two marked boxes of DC001008 print an X on this page.
            Assert.Equal(2, Pagine(9).Count(Function(c) c = "X"c))
            Assert.Contains("1.234,50", Pagine(13))
        End Using
    End Sub

    ' A filing of company "1" with its header and CT rows; returns its ID. The pages go to a TEMP
    ' of this run's own, as their names (the time to the second) would clash with other runs.
    Private Function Filing(ByVal A As Archivio) As Object
        ' Path.GetTempPath gives the folder, the process ID makes its name, and CreateDirectory
        ' returns the folder even when it already exists, so repeated calls in one run are
        ' harmless.
        Environment.SetEnvironmentVariable("TEMP", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "cu2018-pagine-" & Process.GetCurrentProcess().Id)).FullName)
        A.Aggiungi("AB_AZIENDE", "CodiceAz", "1", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
        ' Assigning to Filing sets the return value to the ID Aggiungi gives back for the new
        ' AB_FRONTESPIZIO row, which CT then uses.
        Filing = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "1", "TIPOINVIO", "0", "NG", 1, "NH", 2, "DATAFIRMA", "15/03/2018")
        A.Aggiungi("CT", "ID", Filing, "CodiceAZ", "1")
    End Function

    ' frmFitroStampa shown as frmModello shows it, answered by the given choice and OK.
    Private Sub Scegli(ByVal R As Risposte, ByVal Scelta As Action(Of CU2018.frmFitroStampa))
        ' Other modal forms get False and are left alone. The dialog gets the choice first, then
        ' OK.
        R.Finestra = Function(F)
                         If TypeOf F IsNot CU2018.frmFitroStampa Then Return False
                         Scelta(F)
                         CType(F, CU2018.frmFitroStampa).cmdOK.PerformClick()
                         Return True
                     End Function
        ' ShowDialog blocks until the Risposte timer, which ticks inside the modal loop, runs
        ' Finestra and clicks OK.
        CU2018.My.MyProject.Forms.frmFitroStampa.ShowDialog()
    End Sub

    ' The print of frmModello.CommandClick.vb's "cmdStampaModello" after the dialog, with the program's globals.
    Private Sub StampaTutto(ByVal A As Archivio, ByVal ID As Object)
        Dim Ordinario As New clsStampaModelloOrdinario
        ' The sort field and group are taken from the globals the dialog left. A 0 stands where
        ' the single print passes a row's first cell.
        Assert.True(Ordinario.IniziaStampa(A.Cartella & "\Modelli\Pagine\Ordinario", CStr(ID), CU2018.basModulo.StringaConnessioneDB, "1", 0, CU2018.basModulo.CampoDOrdinamentoStampa, CU2018.basModulo.CampoOrdinamentoDaStampare))
        ' With an empty name and folder, the output goes to the Desktop as Modello_CU_2018.pdf.
        Ordinario.StampaDefinitivamente("", "", False)
    End Sub

    ' frmFitroStampa: grouping lists each internal-order group once (blank skipped) and prints only
    ' the chosen group; sort by tax code orders the recipients; Cancel leaves no sort field.
    <Fact>
    Public Sub FiltroStampaOrdinaERaggruppa()
        Using A As New Archivio
            Dim ID As Object = Filing(A)
            ' The groups are B (ALFIERI, ZANETTI), A (MORO) and blank (CONTI). The CFs run
            ' opposite to the surnames, so CF order puts ZANETTI first and ALFIERI last.
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "CF", "ZZZZZZ80A01H501U", "COGNOME", "ALFIERI", "ORDINEINTERNO", "B")
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "CF", "AAAAAA80A01H501U", "COGNOME", "ZANETTI", "ORDINEINTERNO", "B")
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 3, "CF", "MMMMMM80A01H501U", "COGNOME", "MORO", "ORDINEINTERNO", "A")
            A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 4, "CF", "CCCCCC80A01H501U", "COGNOME", "CONTI", "ORDINEINTERNO", "")
            ' Only the ID label of the default frmModello is set; the filing itself is not loaded.
            CU2018.My.MyProject.Forms.frmModello.lblID.Text = CStr(ID)
            Dim Scrivania As String = Path.Combine(A.Cartella, "Desktop")
            Directory.CreateDirectory(Scrivania)
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Scrivania)
            Dim Gruppi As String = ""
            Try
                Using R As New Risposte()
                    Scegli(R, Sub(F)
                                  F.optOrdineCI.Checked = True
                                  For i As Integer = 0 To F.cmbRaggruppamento.Items.Count - 1
                                      Gruppi &= F.cmbRaggruppamento.Items(i).Text & "|"
                                  Next
                                  F.cmbRaggruppamento.SelectedValue = "B"
                              End Sub)
                    ' "Tutti" comes first. B appears once despite two rows, and CONTI's blank
                    ' group is not listed.
                    Assert.Equal("Tutti|A|B|", Gruppi)
                    ' Ordering by internal order sets the sort field to ORDINEINTERNO.
                    Assert.Equal("ORDINEINTERNO", CU2018.basModulo.CampoDOrdinamentoStampa)
                    ' This first print holds group B only and takes the name Modello_CU_2018.pdf.
                    StampaTutto(A, ID)
                    Scegli(R, Sub(F) F.optOrdineCF.Checked = True)
                    ' Without a chosen group the group field is empty, so every recipient prints.
                    ' The name is already taken, so this print is written as "Modello_CU_2018-
                    ' Copia(1).pdf".
                    Assert.Equal("", CU2018.basModulo.CampoOrdinamentoDaStampare)
                    StampaTutto(A, ID)
                    R.Finestra = Function(F)
                                     CType(F, CU2018.frmFitroStampa).cmdCancel.PerformClick()
                                     Return True
                                 End Function
                    CU2018.My.MyProject.Forms.frmFitroStampa.ShowDialog()
                    ' Cancel clears the sort field that the earlier OK had set.
                    Assert.Equal("", CU2018.basModulo.CampoDOrdinamentoStampa)
                End Using
            Finally
                CU2018.My.MyProject.Forms.frmModello.Dispose()
            End Try

            Dim Gruppo As String = Archivio.TestoPdf(Path.Combine(Scrivania, "Modello_CU_2018.pdf"))
            Assert.Contains("ALFIERI", Gruppo)
            Assert.Contains("ZANETTI", Gruppo)
            Assert.DoesNotContain("MORO", Gruppo)
            Assert.DoesNotContain("CONTI", Gruppo)
            Dim Tutti As String = Archivio.TestoPdf(Path.Combine(Scrivania, "Modello_CU_2018- Copia(1).pdf"))
            ' CF order is ZANETTI (AAAA), CONTI (CCCC), MORO (MMMM), ALFIERI (ZZZZ). Requiring a
            ' position above 0 also fails when ZANETTI is absent, since IndexOf gives -1.
            Dim Ordine() As Integer = {Tutti.IndexOf("ZANETTI"), Tutti.IndexOf("CONTI"), Tutti.IndexOf("MORO"), Tutti.IndexOf("ALFIERI")}
            Assert.True(Ordine(0) > 0 AndAlso Ordine(0) < Ordine(1) AndAlso Ordine(1) < Ordine(2) AndAlso Ordine(2) < Ordine(3), Tutti)
        End Using
    End Sub

    ' Amounts are printed Italian style, right-aligned to their box; a zero leaves the box blank.
    <Fact>
    Public Sub ImportiAllineatiAllItaliana()
        ' "1234.5" reads as 1234,5 and becomes 1.234,50, which is 8 characters padded with 6
        ' spaces to width 14.
        Assert.Equal("      1.234,50", FormattaADestra("1234.5", 14, 2))
        Assert.Equal("1.234,50", FormattaADestra("1234,5", 0, 2))
        ' Here the dots are read as thousand separators, so the value is 12345678, printed with
        ' two decimals.
        Assert.Equal("12.345.678,00", FormattaADestra("12.345.678", 0, 2))
        ' 0,125 rounds up to 0,13.
        Assert.Equal("0,13", FormattaADestra("0,125", 0, 2))
        ' A zero or empty amount returns an empty string even when a width is given.
        Assert.Equal("", FormattaADestra("0", 11, 2))
        Assert.Equal("", FormattaADestra("", 11, 2))
        ' Non-numeric text is only right-aligned to the width.
        Assert.Equal("  abc", FormattaADestra("abc", 5, 2))
    End Sub

End Class
