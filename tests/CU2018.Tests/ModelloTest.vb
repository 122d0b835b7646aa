Imports CU2018

' The filing window (frmModello) and the certificate editor (frmCU), opened the way
' frmGestioneModello opens a filing: the default instance, CreaColonne + RichiamaModelloEsistente.
Public Class ModelloTest

    ' Opens the filing ID (0 = new) of company "1" as frmGestioneModello.cmdModello_Click does.
    Private Shared Function ApriModello(ByVal ID As Long, Optional ByVal Tipo As String = "0") As frmModello
        basModulo.CodAnaAzienda = "1"
        CU2018.My.MyProject.Forms.frmModello.CreaColonne(Tipo, 0)
        CU2018.My.MyProject.Forms.frmModello.RichiamaModelloEsistente(ID)
        CU2018.My.MyProject.Forms.frmModello.Show()
        CU2018.My.MyProject.Forms.frmModello.tabModello.SelectedTab = CU2018.My.MyProject.Forms.frmModello.UiTabPageD
        Return CU2018.My.MyProject.Forms.frmModello
    End Function

    ' Runs a command of the filing window the way its menu does: a click on the menu item.
    Private Shared Sub Comando(ByVal F As frmModello, ByVal Key As String)
        Dim Voce As ToolStripItem = Cerca(F.UiCommandBarMenu.Items, Key)
        Assert.NotNull(Voce)
        Voce.PerformClick()
    End Sub

    Private Shared Function Cerca(ByVal Voci As ToolStripItemCollection, ByVal Key As String) As ToolStripItem
        For Each V As ToolStripItem In Voci
            Dim C = TryCast(V.Tag, Janus.Windows.UI.CommandBars.UICommand)
            If C IsNot Nothing AndAlso C.Key = Key Then Return V
            Dim M = TryCast(V, ToolStripDropDownItem)
            If M IsNot Nothing Then
                Dim Trovata As ToolStripItem = Cerca(M.DropDownItems, Key)
                If Trovata IsNot Nothing Then Return Trovata
            End If
        Next
        Return Nothing
    End Function

    ' Acts once on the certificate editor when it opens, then presses its OK later, outside the
    ' timer tick, so that the message boxes OK opens are answered too.
    Private Shared Function Editore(ByVal Compila As Action(Of frmCU)) As Func(Of Form, Boolean)
        Dim Fatto As frmCU = Nothing
        Return Function(Finestra)
                   Dim CU = TryCast(Finestra, frmCU)
                   If CU Is Nothing OrElse CU Is Fatto Then Return False
                   Fatto = CU
                   Compila(CU)
                   CU.BeginInvoke(New MethodInvoker(AddressOf CU.cmdOK.PerformClick))
                   Return True
               End Function
    End Function

    Private Shared Function NuovaAzienda(ByVal A As Archivio) As Object
        A.Aggiungi("AB_AZIENDE", "CodiceAz", "1", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
        A.Aggiungi("_COMUNI", "COMUNE", "ROMA", "PR", "RM", "CODICECOMUNE", "H501")
        A.Aggiungi("_COMUNI", "COMUNE", "MILANO", "PR", "MI", "CODICECOMUNE", "F205")
        Return Nothing
    End Function

    ' Nuovo Rigo opens frmCU; OK validates, saves and adds the recipient with its G pages to the grid.
    <Fact>
    Public Sub InserisciAggiungeIlPercipiente()
        Using A As New Archivio
            NuovaAzienda(A)
            Dim F As frmModello = ApriModello(0)
            Try
                Using R As New Risposte(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "RSSMRA80A01H501U"
                                             CU.txtCOGNOME.Text = "ROSSI"
                                             CU.txtNOME.Text = "MARIO"
                                             CU.chkQuadroG.Checked = True
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    Assert.True(F.rptcD.RowCount = 1, String.Join(" / ", R.Messaggi))
                End Using
                Assert.Equal(1, F.dsG1.Tables("G1").Rows.Count)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' A second G page added with "Aggiungi modulo" is saved with its own G2 row, and a
    ' new certificate of a replacement filing passes the protocol check once its questions are
    ' answered: the protocol boxes left as they open read as zero.
    <Fact>
    Public Sub ModuloGAggiuntoEProtocolliVuoti()
        Using A As New Archivio
            NuovaAzienda(A)
            Dim F As frmModello = ApriModello(0)
            Try
                Using R As New Risposte(Enumerable.Repeat(DialogResult.Yes, 20).ToArray())
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "RSSMRA80A01H501U"
                                             CU.txtCOGNOME.Text = "ROSSI"
                                             CU.txtNOME.Text = "MARIO"
                                             CU.cmbSESSO.SelectedValue = "M"
                                             CU.txtDATANASCITA.Text = "01/01/1980"
                                             CU.txtCOMUNENASCITA.Text = "ROMA"
                                             CU.txtPRNASCITA.Text = "RM"
                                             CU.chkQuadroG.Checked = True
                                             CU.cmdQuadroG.PerformClick()
                                             CU.cmdNuovoModuloG.PerformClick()
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    F.txtDATAFIRMA.Text = "28/02/2018"
                    Comando(F, "cmdSalva")
                    Assert.Empty(R.Messaggi.Where(Function(M) M.StartsWith("Errore")))
                End Using
                Assert.Equal(1, F.rptcD.RowCount)
                Assert.Equal(2, Conta(A, "G2", F.lblID.Text))
                Assert.Equal(New Object() {0, 0}, Vive(F.dsG2.Tables("G2")).Select(Function(G) G("DC001072")).ToArray())
            Finally
                F.Dispose()
            End Try

            F = ApriModello(0, "1")
            Try
                Using R As New Risposte(Enumerable.Repeat(DialogResult.Yes, 20).ToArray())
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "VRDLGU75B41F205Z"
                                             CU.txtCOGNOME.Text = "VERDI"
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    Assert.Equal({"Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", "Campo protocollo non corretto. Previsti 6 numeri. Continuare?"},
                                 R.Messaggi.Where(Function(M) M.StartsWith("Campo protocollo") OrElse M.StartsWith("Errore")))
                End Using
                Assert.Equal(1, F.rptcD.RowCount)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' A certificate confirmed past a check is stored as anomalous and its row is drawn red,
    ' the other recipients' rows are not.
    <Fact>
    Public Sub PercipienteAnomaloInRosso()
        Using A As New Archivio
            Dim F As frmModello = ApriModello(CLng(ModelloSalvato(A)))
            Try
                Using R As New Risposte(Enumerable.Repeat(DialogResult.Yes, 20).ToArray())
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "RSSMRA80A01H501X"
                                             CU.txtCOGNOME.Text = "ROSSI"
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    Assert.Contains("Campo 1 - Codice fiscale formalmente errato. Continuare?", R.Messaggi)
                End Using
                Assert.Equal({False, False, True}, Vive(F.dsD.Tables("D")).Select(Function(D) CBool(D("DatoAnomalo"))))
                Assert.Equal({False, False, True}, F.rptcD.Rows.Cast(Of DataGridViewRow).Select(Function(Riga) Riga.DefaultCellStyle.ForeColor = Color.Red))
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' Rows of a table for a filing, as stored.
    Private Shared Function Conta(ByVal A As Archivio, ByVal Tabella As String, ByVal ID As Object) As Integer
        Dim R As New ADODB.Recordset
        R.Open("SELECT ID FROM " & Tabella & " WHERE ID=" & ID, A.Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        While Not R.EOF
            Conta += 1
            R.MoveNext()
        End While
        R.Close()
    End Function

    ' Live rows of one of the filing window's section tables.
    Private Shared Function Vive(ByVal T As DataTable) As DataRow()
        Return T.Select("", "", DataViewRowState.CurrentRows)
    End Function

    ' The number of the last print job CUPS has been given ("PDF-12 root ..."), 0 before the first.
    Private Shared Function UltimoLavoroDiStampa() As Integer
        Dim Info As New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P As Process = Process.Start(Info)
            Dim Righe As String() = P.StandardOutput.ReadToEnd().Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            P.WaitForExit()
            Return Righe.Select(Function(Riga) CInt(Riga.Split(" "c)(0).Split("-"c).Last())).DefaultIfEmpty(0).Max()
        End Using
    End Function

    ' A saved filing: ROSSI with two G pages (1000, 2000) and an H page, VERDI with an H page.
    Private Shared Function ModelloSalvato(ByVal A As Archivio) As Object
        NuovaAzienda(A)
        Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "1", "TIPOINVIO", "0", "DATAFIRMA", "28/02/2018")
        A.Aggiungi("CT", "ID", ID, "CodiceAZ", "1")
        A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI", "NOME", "MARIO", "QUADROG", True, "NMODULIG", 2, "QUADROH", True, "NMODULIH", 1)
        A.Aggiungi("D", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "CF", "VRDLGU75B41F205Z", "COGNOME", "VERDI", "NOME", "LUIGIA", "QUADROH", True, "NMODULIH", 1)
        For Modulo As Integer = 1 To 2
            A.Aggiungi("G1", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", Modulo, "DB001001", Modulo * 1000)
            A.Aggiungi("G2", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", Modulo)
            A.Aggiungi("G3", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", Modulo, "ANNOTAZIONI", "NOTA " & Modulo)
        Next
        A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 1, "MODULO", 1, "AU001004", 500)
        A.Aggiungi("H", "ID", ID, "CodiceAZ", "1", "PROGRESSIVO", 2, "MODULO", 1, "AU001004", 700)
        Return ID
    End Function

    ' A recipient without a first name is asked about once; Salva writes the filing and
    ' reads its new ID back; Elimina modello removes every table of that ID, G3 included.
    <Fact>
    Public Sub SalvaEdEliminaIlModello()
        Using A As New Archivio
            NuovaAzienda(A)
            Dim F As frmModello = ApriModello(0)
            Try
                Using R As New Risposte(Enumerable.Repeat(DialogResult.Yes, 20).ToArray())
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "RSSMRA80A01H501U"
                                             CU.txtCOGNOME.Text = "ROSSI"
                                             CU.chkQuadroG.Checked = True
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    Assert.Single(R.Messaggi.Where(Function(M) M.StartsWith("Campo 3 - Nome")))
                    F.txtDATAFIRMA.Text = "28/02/2018"
                    Comando(F, "cmdSalva")
                    Dim ID As String = F.lblID.Text
                    Assert.NotEqual("0", ID)
                    Assert.Equal(1, Conta(A, "AB_FRONTESPIZIO", ID))
                    Assert.Equal(1, Conta(A, "D", ID))
                    Assert.Equal(1, Conta(A, "G3", ID))

                    Comando(F, "cmdEliminaModello")
                    For Each T As String In {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "H", "L"}
                        Assert.Equal(0, Conta(A, T, ID))
                    Next
                End Using
            Finally
                F.Dispose()
                CU2018.My.MyProject.Forms.frmGestioneModello.Dispose()
            End Try
        End Using
    End Sub

    ' A certificate opened from the grid shows its saved values and pages (RiempiDatiHGL
    ' per page); deleting page 1 renumbers the G1, G2 and G3 rows left; OK writes the row back.
    <Fact>
    Public Sub ModificaMostraIDatiEIModuli()
        Using A As New Archivio
            Dim F As frmModello = ApriModello(CLng(ModelloSalvato(A)))
            Try
                Dim Visti As New List(Of Object)
                Using R As New Risposte(Enumerable.Repeat(DialogResult.Yes, 20).ToArray())
                    R.Finestra = Editore(Sub(CU)
                                             Visti.AddRange({CU.txtCF.Text, CU.chkQuadroG.Checked, CU.chkQuadroH.Checked, CU.udNModuliG.Value, CDbl(CU.txtDB001001.Value), CDbl(CU.txtAU001004.Value)})
                                             CU.cmdQuadroG.PerformClick()
                                             CU.udNModuliG.Value = 1
                                             Visti.Add(CDbl(CU.txtDB001001.Value))
                                             CU.cmdEliminaModuloG.PerformClick()
                                             Visti.Add(CDbl(CU.txtDB001001.Value))
                                         End Sub)
                    F.rptcD.Row = 0
                    Comando(F, "cmdModifica")
                End Using
                Assert.Equal(New Object() {"RSSMRA80A01H501U", True, True, 2, 2000.0, 500.0, 1000.0, 2000.0}, Visti.ToArray())
                For Each T As DataTable In {F.dsG1.Tables("G1"), F.dsG2.Tables("G2"), F.dsG3.Tables("G3")}
                    Dim Righe() As DataRow = Vive(T)
                    Assert.Single(Righe)
                    Assert.Equal(1, CInt(Righe(0)("MODULO")))
                Next
                Assert.Equal(2000.0, CDbl(Vive(F.dsG1.Tables("G1"))(0)("DB001001")))
                Assert.Equal("NOTA 2", Vive(F.dsG3.Tables("G3"))(0)("ANNOTAZIONI"))
                Assert.Equal("ROSSI", F.rptcD.SelectedItems(0).GetRow().Cells(2).Value)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' The filter searches every column, and a filter that hides every row still
    ' leaves the next free progressive past the stored ones; Elimina Rigo removes one recipient
    ' with its pages, Cancella Elenco all of them.
    <Fact>
    Public Sub FiltroEdEliminazioni()
        Using A As New Archivio
            Dim F As frmModello = ApriModello(CLng(ModelloSalvato(A)))
            Try
                F.txtFiltro.Text = "verdi"
                Assert.Equal(1, F.rptcD.RowCount)
                F.txtFiltro.Text = "H501"
                Assert.Equal("ROSSI", F.rptcD.SelectedItems(0).GetRow().Cells(2).Value)
                F.txtFiltro.Text = "nessuno"
                Assert.Equal(0, F.rptcD.RowCount)
                Assert.Equal(3L, F.ProgressivoLibero())
                F.txtFiltro.Text = ""
                Assert.Equal(2, F.rptcD.RowCount)
                Using R As New Risposte(DialogResult.Yes, DialogResult.Yes)
                    F.rptcD.Row = 0
                    Comando(F, "cmdElimina")
                    Assert.Equal(1, F.rptcD.RowCount)
                    Assert.Empty(Vive(F.dsG1.Tables("G1")))
                    Assert.Empty(Vive(F.dsG3.Tables("G3")))
                    Assert.Single(Vive(F.dsH.Tables("H")))
                    Comando(F, "cmdEliminaQuadro")
                    Assert.Equal(0, F.rptcD.RowCount)
                    Assert.Empty(Vive(F.dsH.Tables("H")))
                End Using
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' The tax code decodes birth date, sex and town (with its province); a town gives its
    ' province and cadastral code from _COMUNI, an unknown one leaves them empty.
    <Fact>
    Public Sub CodiceFiscaleEComuni()
        Using A As New Archivio
            NuovaAzienda(A)
            Assert.Equal("01/02/1975", DataNascitaDaCodiceFicale("VRDLGU75B41F205Z"))
            Assert.Equal("F", SessoDaCodiceFiscale("VRDLGU75B41F205Z"))
            Assert.Equal("MILANO", ComuneNascitaDaCodiceFiscale("VRDLGU75B41F205Z"))
            Assert.True(CheckCodFiscale("RSSMRA80A01H501U"))
            Assert.False(CheckCodFiscale("RSSMRA80A01H501X"))

            Dim Perde = GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            SvuotaDati(True, True, True, True)
            Dim CU As New frmCU
            Try
                CU.Rigo(False, False, False, False, 0, "0")
                CU.txtCF.Text = "RSSMRA80A01H501U"
                Perde.Invoke(CU.txtCF, {EventArgs.Empty})
                Assert.Equal({"01/01/1980", "M", "ROMA", "RM"}, {CU.txtDATANASCITA.Text, CStr(CU.cmbSESSO.SelectedValue), CU.txtCOMUNENASCITA.Text, CU.txtPRNASCITA.Text})
                CU.txtCOMUNE2018.Text = "milano"
                Perde.Invoke(CU.txtCOMUNE2018, {EventArgs.Empty})
                CU.txtCOMUNE2017.Text = "PAPEROPOLI"
                Perde.Invoke(CU.txtCOMUNE2017, {EventArgs.Empty})
                Assert.Equal({"MI", "F205", "", ""}, {CU.txtPR2018.Text, CU.txtCODICECOMUNE2018.Text, CU.txtPR2017.Text, CU.txtCODICECOMUNE2017.Text})
            Finally
                CU.Dispose()
            End Try
        End Using
    End Sub

    ' OK refuses an empty tax code, and a wrong one when the user answers No; Annulla
    ' (confirmed) closes the editor and no recipient is added.
    <Fact>
    Public Sub OkRifiutaCodiceFiscaleVuotoOErrato()
        Using A As New Archivio
            NuovaAzienda(A)
            Dim F As frmModello = ApriModello(0)
            Try
                Dim Passo As Integer = 0
                Using R As New Risposte(DialogResult.OK, DialogResult.No, DialogResult.Yes)
                    R.Finestra = Function(Finestra)
                                     Dim CU = TryCast(Finestra, frmCU)
                                     If CU Is Nothing Then Return False
                                     For Each Aperta As Form In Application.OpenForms
                                         If Aperta.GetType().Name = "MessageBoxForm" Then Return False
                                     Next
                                     Passo += 1
                                     Select Case Passo
                                         Case 1
                                             CU.txtCOGNOME.Text = "ROSSI"
                                             CU.BeginInvoke(New MethodInvoker(AddressOf CU.cmdOK.PerformClick))
                                         Case 2
                                             CU.txtCF.Text = "RSSMRA80A01H501X"
                                             CU.BeginInvoke(New MethodInvoker(AddressOf CU.cmdOK.PerformClick))
                                         Case 3
                                             CU.BeginInvoke(New MethodInvoker(AddressOf CU.cmdCancel.PerformClick))
                                     End Select
                                     Return True
                                 End Function
                    Comando(F, "cmdInserisci")
                    Assert.Equal({"Campo 1 - Codice Fiscale obbligatorio.", "Campo 1 - Codice fiscale formalmente errato. Continuare?", "Annullare le modifiche in corso?"}, R.Messaggi.ToArray())
                End Using
                Assert.Equal(0, F.rptcD.RowCount)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    ' The recipient list opens in frmPrintPreview as a print of the grid, on a landscape
    ' page that holds the whole table, and Stampa sends it to the printer; Informazioni su opens the
    ' about box.
    <Fact>
    Public Sub AnteprimaElencoEInformazioni()
        Using A As New Archivio
            Dim F As frmModello = ApriModello(CLng(ModelloSalvato(A)))
            Try
                Using R As New Risposte(DialogResult.OK, DialogResult.OK)
                    Comando(F, "cmdStampaLista")
                    Dim Anteprima = Application.OpenForms.OfType(Of frmPrintPreview)().Single()
                    Dim Documento = CType(Anteprima.ppcAnteprima.Document, Janus.Windows.GridEX.GridEXPrintDocument)
                    Assert.Same(F.rptcD, Documento.GridEX)
                    Assert.Equal("ALFA SRL - Percipienti", Documento.PageHeaderCenter)

                    Dim Margini As New List(Of Rectangle)
                    AddHandler Documento.PrintPage, Sub(s, e) Margini.Add(e.MarginBounds)
                    Dim Controllo As New Printing.PreviewPrintController
                    Documento.PrintController = Controllo
                    Documento.Print()
                    Dim Pagina As Image = Controllo.GetPreviewPageInfo().Single().Image
                    Assert.True(Pagina.Width > Pagina.Height)
                    Assert.True(New Rectangle(Point.Empty, Pagina.Size).Contains(Margini.Single()))

                    Dim Lavoro As Integer = UltimoLavoroDiStampa()
                    ' The print dialog, with the default printer, is confirmed with its OK button.
                    R.Finestra = Function(Dialogo)
                                     If Dialogo.GetType().Name <> "DialogForm" Then Return False
                                     Dialogo.AcceptButton.PerformClick()
                                     Return True
                                 End Function
                    Anteprima.cmdStampa.PerformClick()
                    Assert.Equal(Lavoro + 1, UltimoLavoroDiStampa())
                    Anteprima.Close()
                    Comando(F, "cmdInformazioniSu")
                    Dim Info = Application.OpenForms.OfType(Of frmAbout)().Single()
                    Assert.Equal("Informazioni su CU2018", Info.Text)
                    Info.Close()
                End Using
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

End Class
