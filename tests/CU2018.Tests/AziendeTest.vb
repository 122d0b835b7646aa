Imports CU2018

Public Class AziendeTest

    ''' <summary>
    ''' Counts the rows of any query by walking a read-only keyset recordset to EOF; an empty result
    ''' gives 0 because the loop body never runs.
    ''' </summary>
    Private Shared Function Conta(ByVal A As Archivio, ByVal Sql As String) As Integer
        Dim R As New ADODB.Recordset
        R.Open(Sql, A.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Conta = 0
        Do While Not R.EOF
            Conta += 1
            R.MoveNext()
        Loop
        R.Close()
    End Function

    ' A new company from the list; a refused tax code keeps the form open
    ' and saves nothing; once valid, "Elenco Aziende" saves it as "001" and shows the list again,
    ' where a second company is refused.
    <Fact>
    Public Sub NuovaAziendaSalvataDopoIlControlloDelCodiceFiscale()
        Using A As New Archivio
            ' My.Forms hands out a default instance and makes a new one once the old one is
            ' disposed; the later reads of this property rely on that to get a fresh list.
            Dim Lista As frmInputAzienda = CU2018.My.MyProject.Forms.frmInputAzienda
            Lista.Show()
            Lista.cmdCreaNuova.PerformClick()
            ' Creating a company disposes the list rather than hiding it, and shows
            ' frmGestioneModello's default instance in its place.
            Assert.True(Lista.IsDisposed)
            Dim G As frmGestioneModello = CU2018.My.MyProject.Forms.frmGestioneModello
            Assert.True(G.Visible)
            ' X is not the check letter of this code (the last test passes the U variant and fails
            ' this one), so saving runs into the tax-code warning.
            G.txtCF.Text = "RSSMRA80A01H501X"
            G.txtCOGNOME.Text = "ROSSI"
            G.txtNOME.Text = "MARIO"
            ' The answers line up with the two messages asserted below: Yes to saving, then No to
            ' forcing the flawed code.
            Using R As New Risposte(DialogResult.Yes, DialogResult.No)
                G.cmdCambioAzienda.PerformClick()
                Assert.Equal({"Salvare i dati anagrafici inseriti?", "Campo 'codice fiscale' formalmente errato. Forzatura?"}, R.Messaggi.ToArray())
            End Using
            Assert.True(G.Visible)
            ' No row at all shows that refusing to force stops the save, not only the closing of
            ' the form.
            Assert.Equal(0, Conta(A, "SELECT * FROM AB_AZIENDE"))

            G.txtCF.Text = "RSSMRA80A01H501U"
            ' With the valid check letter U, only the save question comes up, so one Yes is
            ' enough.
            Using R As New Risposte(DialogResult.Yes)
                G.cmdCambioAzienda.PerformClick()
            End Using
            Assert.True(G.IsDisposed)
            Assert.Equal("001", basModulo.CodAnaAzienda)
            ' Persona is a Boolean column, and the bare "AND Persona" keeps only rows where it is
            ' true, so the new subject was saved as a person.
            Assert.Equal(1, Conta(A, "SELECT * FROM AB_AZIENDE WHERE CodiceAz='001' AND CF='RSSMRA80A01H501U' AND COGNOME='ROSSI' AND Persona"))

            Lista = CU2018.My.MyProject.Forms.frmInputAzienda
            Try
                Assert.True(Lista.Visible)
                Assert.Equal(1, Lista.rptcLista.RowCount)
                ' VersioneMultiaziendale in the licence module shows this message and returns
                ' False, so a second company is refused and the single OK answers it.
                Using R As New Risposte(DialogResult.OK)
                    Lista.cmdCreaNuova.PerformClick()
                    Assert.Equal({"La versione in uso gestisce una sola azienda."}, R.Messaggi.ToArray())
                End Using
                Assert.True(Lista.Visible)
                Assert.Equal("001", basModulo.CodAnaAzienda)
            Finally
                Lista.Dispose()
            End Try
        End Using
    End Sub

    ' The chosen company opens with its data; the activity code comes from the lookup
    ' over _CODICEATTIVITA (filtered, dots dropped); back to the list it is saved without questions,
    ' switched to another subject with its company name only.
    <Fact>
    Public Sub AziendaApertaModificataESalvata()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "002", "CF", "RSSMRA80A01H501U", "Persona", True, "COGNOME", "ROSSI", "NOME", "MARIO")
            A.Aggiungi("_CODICEATTIVITA", "CODICE", "47.11.10", "DESCRIZIONE", "Ipermercati")
            A.Aggiungi("_CODICEATTIVITA", "CODICE", "62.01.00", "DESCRIZIONE", "Produzione di software")

            Dim Lista As frmInputAzienda = CU2018.My.MyProject.Forms.frmInputAzienda
            Lista.Show()
            Lista.rptcLista.Row = 1
            Lista.cmdGestioneModello.PerformClick()
            Dim G As frmGestioneModello = CU2018.My.MyProject.Forms.frmGestioneModello
            Assert.Equal("002", basModulo.CodAnaAzienda)
            Assert.Equal("ROSSI", G.txtCOGNOME.Text)
            Assert.True(G.optPersona1.Checked)

            ' -1 means the lookup never opened; the callback overwrites it with the grid's row
            ' count.
            Dim Righe As Integer = -1
            ' The lookup button is found by position: the Button under the same parent with the
            ' same top and right edge as the text box. First throws if none matches, so a moved
            ' button fails here.
            Dim Bottone As Button = G.txtCODICEATTIVITA.Parent.Controls.OfType(Of Button)().First(Function(b) b.Top = G.txtCODICEATTIVITA.Top AndAlso b.Right = G.txtCODICEATTIVITA.Right)
            Using R As New Risposte()
                R.Finestra = Function(f)
                                 If TypeOf f IsNot frmRicerca Then Return False
                                 Dim Ricerca As frmRicerca = f
                                 ' "soft" must narrow the two codes to 62.01.00 (Produzione di
                                 ' software), so Righe becomes 1 and the dotless 620100 ends up in
                                 ' the text box.
                                 Ricerca.txtFiltro.Text = "soft"
                                 Righe = Ricerca.grdRicerca.Rows.Count
                                 Ricerca.cmdOK.PerformClick()
                                 Return True
                             End Function
                Bottone.PerformClick()
            End Using
            Assert.Equal(1, Righe)
            Assert.Equal("620100", G.txtCODICEATTIVITA.Text)

            G.txtEMAIL.Text = "mario@example.it"
            ' optPersona2 turns the subject into a company, so the saved row must keep RS and have
            ' COGNOME and NOME emptied.
            G.optPersona2.Checked = True
            G.txtRS.Text = "ROSSI CONSULTING SRL"
            Using R As New Risposte()
                G.cmdCambioAzienda.PerformClick()
                ' Going back to the list from an existing company saves without showing any
                ' message box.
                Assert.Empty(R.Messaggi)
            End Using
            ' The save has shown the list again; it is disposed through the default instance
            ' because the test holds no reference to it.
            CU2018.My.MyProject.Forms.frmInputAzienda.Dispose()
            ' Persona=0 reads the same Boolean column as the bare flag in the previous test, false
            ' for a company.
            Assert.Equal(1, Conta(A, "SELECT * FROM AB_AZIENDE WHERE CodiceAz='002' AND EMAIL='mario@example.it' AND CODICEATTIVITA='620100' AND Persona=0 AND COGNOME='' AND NOME='' AND RS='ROSSI CONSULTING SRL'"))
        End Using
    End Sub

    ' "No" deletes nothing; "Yes" deletes the chosen company from every table and leaves the
    ' other company's rows.
    <Fact>
    Public Sub AziendaEliminataDaOgniTabella()
        ' These are the tables that hold a company's rows by CodiceAz; the closing loop checks
        ' each of them for both codes.
        Dim Tabelle() As String = {"AB_AZIENDE", "AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "G3", "H", "L"}
        Using A As New Archivio
            For Each Codice As String In {"001", "002"}
                A.Aggiungi("AB_AZIENDE", "CodiceAz", Codice, "CF", "CF" & Codice, "Persona", False, "RS", "AZIENDA " & Codice)
                ' Aggiungi returns the new ID only for AB_FRONTESPIZIO, and that ID ties each
                ' detail row to its filing.
                Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", Codice, "TIPOINVIO", "0")
                For Each Tabella As String In {"CT", "D"}
                    A.Aggiungi(Tabella, "ID", ID, "CodiceAZ", Codice)
                Next
                For Each Tabella As String In {"G1", "G2", "G3", "H", "L"}
                    A.Aggiungi(Tabella, "ID", ID, "CodiceAZ", Codice, "PROGRESSIVO", 1, "MODULO", 1)
                Next
            Next

            Dim Lista As frmInputAzienda = CU2018.My.MyProject.Forms.frmInputAzienda
            Lista.Show()
            Try
                ' Row 1 is company 002, as the confirmation message naming AZIENDA 002 shows.
                Lista.rptcLista.Row = 1
                Using R As New Risposte(DialogResult.No)
                    Lista.cmdEliminaAzienda.PerformClick()
                    Assert.Equal({"Attenzione! Eliminando l'azienda AZIENDA 002 verranno eliminati anche tutti i suoi modelli. Confermi?"}, R.Messaggi.ToArray())
                End Using
                ' G3 still holds both companies' rows, so No left the data untouched.
                Assert.Equal(2, Conta(A, "SELECT * FROM G3"))
                Using R As New Risposte(DialogResult.Yes)
                    Lista.cmdEliminaAzienda.PerformClick()
                End Using
                For Each Tabella As String In Tabelle
                    ' The table name prefix makes a failing count say which table failed, e.g. "G2
                    ' 1" against the expected "G2 0".
                    Assert.Equal(Tabella & " 0", Tabella & " " & Conta(A, "SELECT * FROM " & Tabella & " WHERE CodiceAz='002'"))
                    Assert.Equal(Tabella & " 1", Tabella & " " & Conta(A, "SELECT * FROM " & Tabella & " WHERE CodiceAz='001'"))
                Next
                ' After the deletion the list is reloaded and holds one row.
                Assert.Equal(1, Lista.rptcLista.RowCount)
            Finally
                Lista.Dispose()
            End Try
        End Using
    End Sub

    ' With an ordinary filing stored, "Modello" asks new or existing; Annulla stays on the
    ' company; "existing" lists only this company's filings and frmModello opens on the chosen one.
    <Fact>
    Public Sub ModelloEsistenteScelto()
        Using A As New Archivio
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "001", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
            A.Aggiungi("AB_AZIENDE", "CodiceAz", "002", "CF", "RSSMRA80A01H501U", "Persona", True, "COGNOME", "ROSSI", "NOME", "MARIO")
            ' Company 002 also has a filing, so the list of existing filings must leave it out;
            ' the ID of the 001 filing is kept for the checks.
            A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "002", "TIPOINVIO", "0")
            Dim ID As Object = A.Aggiungi("AB_FRONTESPIZIO", "CodiceAZ", "001", "TIPOINVIO", "0")
            A.Aggiungi("CT", "ID", ID, "CodiceAZ", "001")

            ' Set directly rather than through the list, so frmGestioneModello opens on company
            ' 001.
            basModulo.CodAnaAzienda = "001"
            Dim G As frmGestioneModello = CU2018.My.MyProject.Forms.frmGestioneModello
            G.Show()
            Using R As New Risposte()
                R.Finestra = Function(f)
                                 If TypeOf f IsNot frmSceltaModello Then Return False
                                 ' Cancelling the choice between new and existing must leave
                                 ' frmGestioneModello visible.
                                 CType(f, frmSceltaModello).cmdCancel.PerformClick()
                                 Return True
                             End Function
                G.cmdModello.PerformClick()
            End Using
            Assert.True(G.Visible)

            Dim Elencati As New List(Of String)
            Using R As New Risposte()
                R.Finestra = Function(f)
                                 If TypeOf f Is frmSceltaModello Then
                                     ' OK here leads to an existing filing (ModelloNuovo ends
                                     ' False), and so on to the frmRicerca list.
                                     CType(f, frmSceltaModello).cmdOK.PerformClick()
                                 ElseIf TypeOf f Is frmRicerca Then
                                     Dim Ricerca As frmRicerca = f
                                     For Each Riga As DataGridViewRow In Ricerca.grdRicerca.Rows
                                         ' Cell 0 holds the filing ID; only the 001 ID is
                                         ' expected, which shows the list is filtered by company.
                                         Elencati.Add(CStr(Riga.Cells(0).Value))
                                     Next
                                     Ricerca.cmdOK.PerformClick()
                                 Else
                                     Return False
                                 End If
                                 Return True
                             End Function
                G.cmdModello.PerformClick()
            End Using
            Assert.False(basModulo.ModelloNuovo)
            Assert.Equal({CStr(ID)}, Elencati.ToArray())
            Assert.True(G.IsDisposed)
            Dim M As frmModello = CU2018.My.MyProject.Forms.frmModello
            Try
                Assert.True(M.Visible)
                ' lblID shows the ID as text, hence CStr on both sides.
                Assert.Equal(CStr(ID), M.lblID.Text)
            Finally
                M.Dispose()
            End Try
        End Using
    End Sub

    ' The instructions PDF beside the database and the help pages are handed to the
    ' desktop's opener (here a script on PATH that writes down what it gets).
    <Fact>
    Public Sub IstruzioniEHelpPassanoAllApertura()
        Using A As New Archivio
            Dim Cartella As String = Path.Combine(A.Cartella, "bin")
            Dim Registro As String = Path.Combine(A.Cartella, "aperti.txt")
            Dim Percorso As String = Environment.GetEnvironmentVariable("PATH")
            Directory.CreateDirectory(Cartella)
            ' The script appends its arguments as one line per call; chmod +x is needed, or the
            ' script could not be run at all.
            File.WriteAllText(Path.Combine(Cartella, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & Registro & "'" & vbLf)
            Process.Start("chmod", "+x """ & Path.Combine(Cartella, "xdg-open") & """").WaitForExit()
            ' The new folder goes first, so this xdg-open is found before the system one.
            Environment.SetEnvironmentVariable("PATH", Cartella & ":" & Percorso)
            Dim Lista As frmInputAzienda = CU2018.My.MyProject.Forms.frmInputAzienda
            Try
                Lista.Show()
                Using R As New Risposte()
                    Lista.cmdIstruzioni_Ministeriali.PerformClick()
                    Lista.cmdHelp.PerformClick()
                    Assert.Empty(R.Messaggi)
                End Using
                ' The test holds no handle on the launched processes, so it polls every 100 ms,
                ' for up to 10 seconds, until the file has two lines.
                Dim Fine As Date = Now.AddSeconds(10)
                Do While (Not File.Exists(Registro) OrElse File.ReadAllLines(Registro).Length < 2) AndAlso Now < Fine
                    Threading.Thread.Sleep(100)
                Loop
                ' Sorting the lines that start with "/" first puts the file path before the web
                ' address, whatever order the two processes wrote in.
                Assert.Equal({A.Cartella & "/Modelli/Pagine/Istruzioni_CU_2018.pdf", "https://www.zallafen.it/prodotti/cu/manuale.aspx"},
                             File.ReadAllLines(Registro).OrderByDescending(Function(l) l.StartsWith("/")).ToArray())
            Finally
                ' PATH is process-wide, so it is restored even when an assertion fails.
                Environment.SetEnvironmentVariable("PATH", Percorso)
                Lista.Dispose()
            End Try
        End Using
    End Sub

    ' The code checks: a personal tax code by its check letter, month and day; an 11-digit
    ' code as a VAT number by its check digit; a foreign VAT number only has to be there.
    <Fact>
    Public Sub ControlliCodiceFiscaleEPartitaIVA()
        Assert.True(basControlliCF.CheckCodFiscale("RSSMRA80A01H501U"))
        ' Surrounding spaces and lower case must not matter to the check.
        Assert.True(basControlliCF.CheckCodFiscale(" rssmra80a01h501u "))
        ' Women's codes add 40 to the birth day, so 41 is day 1 and brings its own check letter,
        ' Y.
        Assert.True(basControlliCF.CheckCodFiscale("RSSMRA80A41H501Y"))
        Assert.True(basControlliCF.CheckCodFiscale("01234567897"))
        Assert.False(basControlliCF.CheckCodFiscale("RSSMRA80A01H501X"))
        ' Z is not one of the month letters.
        Assert.False(basControlliCF.CheckCodFiscale("RSSMRA80Z01H501Q"))
        ' Day 32 lies outside both 1–31 and 41–71.
        Assert.False(basControlliCF.CheckCodFiscale("RSSMRA80A32H501C"))
        ' 15 characters instead of 16.
        Assert.False(basControlliCF.CheckCodFiscale("RSSMRA80A01H501"))
        ' Same digits as the valid 01234567897 but a wrong check digit, so it fails as a VAT
        ' number.
        Assert.False(basControlliCF.CheckCodFiscale("01234567890"))
        Assert.False(basControlliCF.CheckCodFiscale(""))

        ' For 01234567897 the digits in odd places sum to 0+2+4+6+8 = 20, the even ones doubled
        ' (minus 9 above 9) to 2+6+1+5+9 = 23; the total 43 gives the check digit (10 − 3) mod 10
        ' = 7.
        Assert.True(basControlliCF.CheckPartitaIVA("01234567897", "IT"))
        ' An empty country is checked like IT: 20 + 27 = 47 gives the check digit 3.
        Assert.True(basControlliCF.CheckPartitaIVA("12345678903", ""))
        Assert.False(basControlliCF.CheckPartitaIVA("01234567890", "IT"))
        ' All zeros would pass the digit sum (total 0, check digit 0), so another rule has to
        ' refuse it.
        Assert.False(basControlliCF.CheckPartitaIVA("00000000000", "IT"))
        Assert.False(basControlliCF.CheckPartitaIVA("0123456789", "IT"))
        ' A letter among the digits is refused.
        Assert.False(basControlliCF.CheckPartitaIVA("0123456789A", "IT"))
        ' Any other country only needs a number that is not empty.
        Assert.True(basControlliCF.CheckPartitaIVA("DE123456789", "DE"))
        Assert.False(basControlliCF.CheckPartitaIVA("", "DE"))
    End Sub

End Class
