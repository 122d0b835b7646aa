' Fills PDF form pages and merges them into one document. CreaFoglio1 opens a template page,
' writes the values of Dato at fixed positions and passes the document to SalvaFile. SalvaFile
' saves it under a timestamp name in StrTmp and adds that path as a row to FrmL.lstvLista.
' StampaDefinitivamente later sorts that list, opens the first file, appends the rest in order and
' saves the result. FrmL, frmProg, Pagine and StrTmp are shared between the methods, so pages must
' be created before StampaDefinitivamente runs; it closes and disposes both forms.
Imports System.IO
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloSintetico

    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        On Error GoTo VbErr1
        Dim pr As New Process() 'creo una nuova istanza del processo
        Dim ErroreSalvataggio As Boolean = False
        Dim MioDesktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        Dim kk As Integer = 1
        Dim NomeFileMemo As String = "", NomeFileP As String, NewNomeFile As String = NomeFile
        Pagine += 1

        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "


        ' An empty NomeFile, or a name without a destination folder, falls back to the desktop
        ' default name; only a name with a folder gives folder\name.pdf.
        If Len(NomeFile) = 0 Then
            NomeFile = MioDesktop + "\Modello_CU_2018.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = MioDesktop + "\Modello_CU_2018.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile + "\" + NomeFile + ".pdf"
            End If
        End If
        NewNomeFile = NomeFile
        ' Each new candidate is built from NewNomeFile with an increasing counter, so an existing
        ' Modello_CU_2018.pdf leads to trying "Modello_CU_2018- Copia(1).pdf", then "- Copia(2)",
        ' until a free name is found.
        Do While File.Exists(NomeFile)
            NomeFileMemo = Path.GetFileName(NewNomeFile)
            NomeFileMemo = Replace(NomeFileMemo, ".pdf", "")
            NomeFileP = Path.GetDirectoryName(NewNomeFile) + "\"
            NomeFile = NomeFileP + NomeFileMemo + "- Copia(" + CStr(kk) + ").pdf"
            kk += 1
        Loop


        FrmL.OrdinaLista()

        ' With no queued pages, the method leaves here before anything is merged, and the two
        ' forms stay open.
        If FrmL.lstvLista.Items.Count = 0 Then
            MsgBox("Nessuna stampa creata", MsgBoxStyle.Information, "Controllo:")
            Exit Sub
        End If

        ' Pagine is reset so that the progress text counts only the files appended in the loop
        ' below.
        Pagine = 0

        PDFPrincipale = New PDFDocument4Class
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        ' The first list entry is the base document; each later entry is appended to it in the
        ' order left by OrdinaLista.
        PDFPrincipale.Open(FrmL.lstvLista.Items(0).Text, "")

        For kk = 1 To FrmL.lstvLista.Items.Count - 1
            PDFPrincipale.Append(FrmL.lstvLista.Items(kk).Text, "")
            Threading.Thread.Sleep(1000)
            Pagine += 1
            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " + Pagine.ToString()
            frmProg.Refresh()
        Next

        PDFPrincipale.SaveToFile(NomeFile, False)

        FrmL.Close()
        FrmL.Dispose()

        frmProg.Close()
        frmProg.Dispose()

        ' The confirmation appears only for a non-single run in which the error handler did not
        ' set ErroreSalvataggio.
        If StampaSingola = False And Not ErroreSalvataggio Then
            MsgBox("Il file PDF è stato salvato nella cartella " + NomeFile + ".", MsgBoxStyle.Information, "Creazione file ultimata")
        End If

Exit Sub
' The handler flags the error. Unless GestioneERRORE returns "N", execution resumes at the
' statement after the failing one; otherwise it resets the cursor and leaves the method.
VbErr1:
        ErroreSalvataggio = True
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente Sintetico", False) <> "N" Then Resume Next
        Cursor.Current = Cursors.Default


    End Sub
    Private Sub SalvaFile(ByVal FileP As PDFDocument4)
        Dim NomeF As String = ""

        Dim lst As New ListViewItem
        Dim lst1 As New ListViewItem.ListViewSubItem
        Dim ErroreSalvataggio As Boolean = False

        On Error GoTo VbErr1

        ' Now() is converted to text in the current culture, and the separators removed below
        ' leave only digits, to which "PDF00.pdf" is appended.
        NomeF = Now()

        NomeF = Replace(NomeF, "/", "")
        NomeF = Replace(NomeF, "\", "")
        NomeF = Replace(NomeF, ":", "")
        NomeF = Replace(NomeF, ".", "")
        NomeF = Replace(NomeF, ".", "")
        NomeF = Replace(NomeF, " ", "")
        NomeF = Trim(NomeF) + "PDF00.pdf"
        NomeF = StrTmp + "\" + NomeF
        If File.Exists(NomeF) Then Kill(NomeF)

        ' If SaveToFile fails, the handler sets the flag and Resume Next lands on the next line,
        ' which exits before the file is added to the list.
        ErroreSalvataggio = False
        FileP.SaveToFile(NomeF, False)
        If ErroreSalvataggio Then Exit Sub

        lst.Text = NomeF
        ' The subitem holds the row count before the add, zero-padded to three digits, so the
        ' fourth page gets "003".
        lst1.Text = Format(FrmL.lstvLista.Items.Count, "000")
        lst.SubItems.Add(lst1)
        FrmL.lstvLista.Items.Add(lst)

        ' This waits, without a timeout, until the saved file is visible on disk.
        Do While File.Exists(NomeF) = False
        Loop

        Threading.Thread.Sleep(1000)
        Pagine += 1
        frmProg.Text = "Stampa in corso, attendere (1/2).... " + Pagine.ToString()
        frmProg.Refresh()

Exit Sub
VbErr1:
        ErroreSalvataggio = True
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile Sintetico", False) <> "N" Then Resume Next
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills DatoS from index Da through L inclusive: with the row number when Prova is set,
    ''' otherwise with empty text. Any exception is swallowed, so entries before a bad index stay
    ''' changed.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)

        Try
            If Prova = True Then
                Dim i As Short
                For i = Da To L
                    DatoS(i) = i.ToString
                Next i
            Else
                Dim i As Short
                For i = Da To L
                    DatoS(i) = ""
                Next i
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Dato needs indices 0 to 40, because any shorter array throws here with no handler. Dato(22)
    ''' and Dato(36) are rewritten in place, so the caller sees the change.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String)
        Dim NumVal As Int32
        Dim PDFPrincipale As PDFDocument4 'Questo è l' oggetto che rappresenta il documento PDF: lo dichiariamo
        PDFPrincipale = New PDFDocument4Class ' qui lo creiamo

        '## Indica qui le informazioni sulla licenza. Pagina; 2.   
        'Se non hai inserito il Nome e la Serial Number, il Documento sarà prodotto con la creata posta Acrobat van la Documento
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        PDFPrincipale.Open(PathModelli + "\1.pdf", "")

        '## Aggiunge un font del dispositivo al documento; 3.   

        NumVal = PDFPrincipale.AddFont("Lucida Console", False, False, False, False)

        '## "Utilizzare" un font definito; 5.   
        PDFPrincipale.UseFont(NumVal, 8)


        PDFPrincipale.ShowTextAt(475, 73, Dato(0))

        PDFPrincipale.ShowTextAt(127, 146, Dato(1))
        PDFPrincipale.ShowTextAt(270, 146, Dato(2))
        PDFPrincipale.ShowTextAt(443, 146, Dato(3))

        PDFPrincipale.ShowTextAt(127, 168, Dato(4))
        PDFPrincipale.ShowTextAt(321, 168, Dato(5))
        PDFPrincipale.ShowTextAt(351, 168, Dato(6))
        PDFPrincipale.ShowTextAt(401, 168, Dato(7))

        PDFPrincipale.ShowTextAt(127, 195, Dato(8))
        PDFPrincipale.ShowTextAt(270, 195, Dato(9))
        PDFPrincipale.ShowTextAt(478, 195, Dato(10))
        PDFPrincipale.ShowTextAt(526, 195, Dato(11))

        PDFPrincipale.ShowTextAt(127, 218, Dato(12))
        PDFPrincipale.ShowTextAt(270, 218, Dato(13))
        PDFPrincipale.ShowTextAt(443, 218, Dato(14))

        PDFPrincipale.ShowTextAt(127, 255, Dato(15))
        PDFPrincipale.ShowTextAt(152, 255, Dato(16))
        PDFPrincipale.ShowTextAt(172, 255, Dato(17))
        PDFPrincipale.ShowTextAt(192, 255, Dato(18))
        PDFPrincipale.ShowTextAt(235, 255, Dato(19))
        PDFPrincipale.ShowTextAt(365, 255, Dato(20))
        PDFPrincipale.ShowTextAt(445, 255, Dato(21))
        ' A "0" in this field is printed as blank.
        If (Dato(22) = "0") Then
            Dato(22) = ""
        End If
        PDFPrincipale.ShowTextAt(488, 255, Dato(22))
        PDFPrincipale.ShowTextAt(532, 255, Dato(23))

        PDFPrincipale.ShowTextAt(127, 291, Dato(24))
        PDFPrincipale.ShowTextAt(444, 291, Dato(25))
        PDFPrincipale.ShowTextAt(472, 291, Dato(26))
        PDFPrincipale.ShowTextAt(519, 291, Dato(27))

        PDFPrincipale.ShowTextAt(127, 325, Dato(28))
        PDFPrincipale.ShowTextAt(444, 325, Dato(29))
        PDFPrincipale.ShowTextAt(472, 325, Dato(30))
        PDFPrincipale.ShowTextAt(519, 325, Dato(31))

        PDFPrincipale.ShowTextAt(127, 362, Dato(32))
        PDFPrincipale.ShowTextAt(127, 400, Dato(33))
        PDFPrincipale.ShowTextAt(268, 400, Dato(34))
        PDFPrincipale.ShowTextAt(127, 434, Dato(35))
        ' In Prova mode this field is forced to "1". An empty value becomes "0" before DaBooleanAX
        ' converts it for printing.
        If BasCostanti.Prova = True Then
            Dato(36) = "1"
        End If
        If Len(Dato(36)) = 0 Then Dato(36) = "0"
        PDFPrincipale.ShowTextAt(482, 434, BasCostanti.DaBooleanAX(Dato(36)))
        PDFPrincipale.ShowTextAt(530, 434, Dato(37))

        PDFPrincipale.ShowTextAt(132, 471, Dato(38))
        PDFPrincipale.ShowTextAt(157, 471, Dato(39))
        PDFPrincipale.ShowTextAt(175, 471, Dato(40))

        PDFPrincipale.ShowTextAt(228, 471, FIRMA)

        ' SalvaFile queues the filled page for the later merge in StampaDefinitivamente.
        SalvaFile(PDFPrincipale)

    End Sub


End Class
