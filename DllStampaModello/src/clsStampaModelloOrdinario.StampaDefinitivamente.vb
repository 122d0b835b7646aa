' Fills three PDF templates with text at fixed page coordinates and merges the results into one
' output file. CreaFoglio1, CreaFoglio2 and CreaFoglio3 each open a template from PathModelli,
' write their values in an 8-point font, and hand the page to SalvaFile. SalvaFile writes it as a
' time-stamped file in StrTmp and lists it in FrmL.lstvLista. StampaDefinitivamente must run after
' the pages are built: it sorts that list, appends each file in order to the first, saves the
' merged document and closes FrmL and frmProg. The running counter Pagine and the caption of
' frmProg are shared by both phases.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario


    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        On Error GoTo L0

        Dim MyProcess As New System.Diagnostics.Process
        Dim ErroreSalvataggio As Boolean = False
        Dim Desktoppath As String
        Desktoppath = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim c As Integer
        Dim appo As String
        Dim Dir As String
        Dim Estensione As String
        Dim i As Integer

        Dim PDFDestinazione As PDFDocument4

        c = 1
        appo = ""

        Pagine = Pagine + 1
        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "

        ' NomeFile contiene il nome del file di destinazione senza estensione

        Dim NmF As String
        NmF = NomeFile

        ' With no name, or with a name but no folder, the given name is ignored and the default
        ' file on the desktop is used.
        If Len(NomeFile) = 0 Then
            NomeFile = Desktoppath & "\Modello_CU_2018.pdf"

        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = Desktoppath & "\Modello_CU_2018.pdf"

            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"

            End If

        End If

        NmF = NomeFile
        ' NmF keeps the base path, so suffixes do not pile up: if Modello_CU_2018.pdf and "-
        ' Copia(1)" both exist, the loop tries "Modello_CU_2018- Copia(2).pdf" next, and so on
        ' until a free name is found.
        Do While System.IO.File.Exists(NomeFile)
            appo = System.IO.Path.GetFileName(NmF)
            appo = Replace(appo, ".pdf", "")
            Dir = System.IO.Path.GetDirectoryName(NmF) & "\"

            NomeFile = Dir & appo & "- Copia(" & c & ").pdf"
            c = c + 1
        Loop

        ' An empty list means no page was built, for example because CreaFoglio1 returned early,
        ' so nothing is saved.
        FrmL.OrdinaLista()
        If FrmL.lstvLista.Items.Count = 0 Then
            MsgBox("Nessuna stampa creata", MsgBoxStyle.Information, "Controllo:")
            Exit Sub
        End If


        'leggo il primo file
        Pagine = 0

        PDFPrincipale = New PDFDocument4Class()
        PDFPrincipale.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        ' Item 0 becomes the base document and every later item is appended to it in list order.
        PDFPrincipale.Open(FrmL.lstvLista.Items.Item(0).Text, "")

        For c = 1 To FrmL.lstvLista.Items.Count - 1
            PDFPrincipale.Append(FrmL.lstvLista.Items.Item(c).Text, "")
            System.Threading.Thread.Sleep(1000)
            Pagine = Pagine + 1
            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " & Pagine
            frmProg.Refresh()
        Next

        ' salvo il documento
        PDFPrincipale.SaveToFile(NomeFile, False)


        FrmL.Close()
        FrmL.Dispose()


        frmProg.Close()
        frmProg.Dispose()

        If StampaSingola = False And Not ErroreSalvataggio Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", MsgBoxStyle.Information, "Creazione file ultimata")
        End If

        Exit Sub
L0:
        ErroreSalvataggio = True
        ' Unless GestioneERRORE returns "N", execution resumes at the statement after the failing
        ' one. ErroreSalvataggio stays True, which suppresses the final message; on "N" the sub
        ' ends.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente", False) <> "N" Then
            Resume Next
        End If
    End Sub


    Private Sub SalvaFile(ByVal FileP As PDFDocument4)
        Dim FileTMP As String = ""
        Dim ItmX As New ListViewItem
        Dim ItmY As New ListViewItem.ListViewSubItem
        Dim ErroreSalvataggio As Boolean = False

        On Error GoTo L0

        ' Now is converted to text in the current culture's format, and the separators are then
        ' stripped, so the name is the run-together date and time digits plus "PDF00.pdf".
        FileTMP = Now
        FileTMP = Replace(FileTMP, "/", "")
        FileTMP = Replace(FileTMP, "\", "")
        FileTMP = Replace(FileTMP, ":", "")
        FileTMP = Replace(FileTMP, ".", "")
        FileTMP = Replace(FileTMP, ".", "")
        FileTMP = Replace(FileTMP, " ", "")
        FileTMP = Trim(FileTMP) & "PDF00.pdf"

        FileTMP = StrTmp & "\" & FileTMP

        ' A file left with the same name is deleted so that SaveToFile writes a new one.
        If System.IO.File.Exists(FileTMP) Then
            Kill(FileTMP)
        End If

        ErroreSalvataggio = False
        FileP.SaveToFile(FileTMP, False)
        ' ErroreSalvataggio can only be True here if SaveToFile raised an error and the handler
        ' resumed. In that case the page is not listed.
        If ErroreSalvataggio Then
            Exit Sub
        End If

        ItmX.Text = FileTMP
        ' The sub-item holds the list's position before the add, zero-padded: with three items
        ' already listed it is "003".
        ItmY.Text = Format(FrmL.lstvLista.Items.Count, "000")
        ItmX.SubItems.Add(ItmY)
        FrmL.lstvLista.Items.Add(ItmX)

        Do While Not System.IO.File.Exists(FileTMP)

        Loop

        ' The one-second pause means the next call's timestamp, and therefore its file name,
        ' differs from this one.
        System.Threading.Thread.Sleep(1000)


        Pagine = Pagine + 1
        frmProg.Text = "Stampa in corso, attendere (1/2).... " & Pagine
        frmProg.Refresh()
        Exit Sub
L0:
        ErroreSalvataggio = True
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile", False) <> "N" Then
            Resume Next
        End If
    End Sub


    ''' <summary>
    ''' Indices Da through L are inclusive. Arrays are reference objects, so the caller's array
    ''' changes. In test mode (Prova) each slot shows its own index so positions can be checked on
    ''' the page; otherwise slots are blanked. An index out of range is swallowed, leaving the slots
    ''' before it already changed.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)
        Dim i As Short
        Dim EX As Exception
        Try
            If Prova = True Then
                For i = Da To L
                    DatoS(i) = i.ToString
                Next
            Else

                For i = Da To L
                    DatoS(i) = ""
                Next

            End If
        Catch EX
        End Try

    End Sub

    Public Sub CreaFoglio1(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String, ByVal RCFSPEZZATO() As String)
        Dim PDFDestinazione As PDFDocument4
        Dim c As Integer
        Dim X As Integer
        Dim Y As Integer

        PDFDestinazione = New PDFDocument4Class()

        ' Without Dato(4) no page is produced, so nothing is added to the list for this sheet.
        If Len(Dato(4)) = 0 Then
            Exit Sub
        End If

        PDFDestinazione.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")


        PDFDestinazione.Open(PathModelli & "\1.pdf", "")
        c = PDFDestinazione.AddFont("Lucida Console", False, False, False, False, 1)
        PDFDestinazione.UseFont(c, 8)

        ' Despite its name, Y is the first (horizontal) argument. The 16 characters of
        ' CFAZSPEZZATO(1..16) go into boxes 14 units apart, from 337 to 547 on row 111.
        Y = 337
        For X = 1 To 16
            PDFDestinazione.ShowTextAt(Y, 111, CFAZSPEZZATO(X))
            Y = Y + 14
        Next

        PDFDestinazione.ShowTextAt(180, 143, Dato(1))
        PDFDestinazione.ShowTextAt(355, 143, Dato(2))
        PDFDestinazione.ShowTextAt(485, 143, Dato(3))


        PDFDestinazione.ShowTextAt(121, 180, Dato(4))

        PDFDestinazione.ShowTextAt(121, 216, Dato(5))
        PDFDestinazione.ShowTextAt(360, 216, Dato(6))

        PDFDestinazione.ShowTextAt(121, 254, Dato(7))
        PDFDestinazione.ShowTextAt(249, 254, Dato(8))

        PDFDestinazione.ShowTextAt(121, 290, Dato(9))
        PDFDestinazione.ShowTextAt(339, 290, Dato(10))

        ' The 11 characters of RCFSPEZZATO(1..11) are placed from 409 to 549 on row 290, sharing
        ' the row with Dato(9) and Dato(10).
        Y = 409
        For X = 1 To 11
            PDFDestinazione.ShowTextAt(Y, 290, RCFSPEZZATO(X))
            Y = Y + 14
        Next


        PDFDestinazione.ShowTextAt(121, 324, Dato(12))
        PDFDestinazione.ShowTextAt(358, 324, Dato(13))

        PDFDestinazione.ShowTextAt(135, 361, Dato(14))
        If Prova = True Then
            Dato(15) = "1"
        End If

        ' This runs after the Prova override, so an empty Dato(14) or Dato(15) gives "0". CBool needs a
        ' numeric string or "True"/"False", otherwise it throws.
        If Len(Dato(14)) = 0 OrElse Len(Dato(15)) = 0 Then
            Dato(15) = "0"
        End If

        ' CBool turns "1" or any nonzero number into True and "0" into False before DaBooleanAX
        ' formats it.
        PDFDestinazione.ShowTextAt(260, 361, DaBooleanAX(CBool(Dato(15))))


        PDFDestinazione.ShowTextAt(377, 361, FIRMA)

        PDFDestinazione.ShowTextAt(222, 394, Dato(17))
        PDFDestinazione.ShowTextAt(550, 419, Dato(18))


        PDFDestinazione.ShowTextAt(178, 445, Dato(19))
        PDFDestinazione.ShowTextAt(200, 445, Dato(20))
        PDFDestinazione.ShowTextAt(230, 445, Dato(21))

        PDFDestinazione.ShowTextAt(377, 445, FIRMAINT)

        ' No error handler is active here, so a failure in opening or writing the template reaches
        ' the caller before SalvaFile runs.
        SalvaFile(PDFDestinazione)
    End Sub

    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String)
        Dim PDFDestinazione As PDFDocument4
        Dim c As Integer
        Dim i As Integer
        Dim X As Integer

        PDFDestinazione = New PDFDocument4Class()
        PDFDestinazione.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        PDFDestinazione.Open(PathModelli & "\2.pdf", "")
        c = PDFDestinazione.AddFont("Lucida Console", False, False, False, False, 1)
        PDFDestinazione.UseFont(c, 8)

        ' Sixteen fiscal-code characters from CFAZSPEZZATO(1..16), spaced 14 units apart from 120
        ' to 330 on row 158.
        X = 120
        For i = 1 To 16
            PDFDestinazione.ShowTextAt(X, 158, CFAZSPEZZATO(i))
            X = X + 14
        Next

        PDFDestinazione.ShowTextAt(120, 193, Dato(1))
        PDFDestinazione.ShowTextAt(280, 193, Dato(2))
        PDFDestinazione.ShowTextAt(255, 266, Dato(3))
        PDFDestinazione.ShowTextAt(480, 266, Dato(4))

        PDFDestinazione.ShowTextAt(294, 325, Dato(5))
        PDFDestinazione.ShowTextAt(488, 325, Dato(6))

        PDFDestinazione.ShowTextAt(120, 360, Dato(7))
        PDFDestinazione.ShowTextAt(281, 360, Dato(8))


        PDFDestinazione.ShowTextAt(363, 432, Dato(9))

        SalvaFile(PDFDestinazione)

    End Sub

    ''' <summary>
    ''' Unlike the other sheets, this one reads Dato from index 0 through 40, so the array needs at
    ''' least 41 elements.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String)
        Dim PDFDestinazione As PDFDocument4
        Dim c As Integer


        PDFDestinazione = New PDFDocument4Class()
        PDFDestinazione.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        PDFDestinazione.Open(PathModelli & "\3.pdf", "")
        c = PDFDestinazione.AddFont("Lucida Console", False, False, False, False, 1)
        PDFDestinazione.UseFont(c, 8)


        PDFDestinazione.ShowTextAt(475, 73, Dato(0))

        PDFDestinazione.ShowTextAt(127, 146, Dato(1))
        PDFDestinazione.ShowTextAt(270, 146, Dato(2))
        PDFDestinazione.ShowTextAt(443, 146, Dato(3))

        PDFDestinazione.ShowTextAt(127, 168, Dato(4))
        PDFDestinazione.ShowTextAt(321, 168, Dato(5))
        PDFDestinazione.ShowTextAt(351, 168, Dato(6))
        PDFDestinazione.ShowTextAt(401, 168, Dato(7))

        PDFDestinazione.ShowTextAt(127, 195, Dato(8))
        PDFDestinazione.ShowTextAt(270, 195, Dato(9))
        PDFDestinazione.ShowTextAt(478, 195, Dato(10))
        PDFDestinazione.ShowTextAt(526, 195, Dato(11))


        PDFDestinazione.ShowTextAt(127, 218, Dato(12))
        PDFDestinazione.ShowTextAt(270, 218, Dato(13))
        PDFDestinazione.ShowTextAt(443, 218, Dato(14))


        PDFDestinazione.ShowTextAt(127, 255, Dato(15))
        PDFDestinazione.ShowTextAt(152, 255, Dato(16))
        PDFDestinazione.ShowTextAt(172, 255, Dato(17))
        PDFDestinazione.ShowTextAt(192, 255, Dato(18))
        PDFDestinazione.ShowTextAt(235, 255, Dato(19))
        PDFDestinazione.ShowTextAt(365, 255, Dato(20))
        PDFDestinazione.ShowTextAt(445, 255, Dato(21))
        ' A zero in this field is shown as a blank box instead of "0". The change is also visible
        ' in the caller's array.
        If Dato(22) = "0" Then
            Dato(22) = ""
        End If
        PDFDestinazione.ShowTextAt(488, 255, Dato(22))
        PDFDestinazione.ShowTextAt(532, 255, Dato(23))

        PDFDestinazione.ShowTextAt(127, 291, Dato(24))
        PDFDestinazione.ShowTextAt(444, 291, Dato(25))
        PDFDestinazione.ShowTextAt(472, 291, Dato(26))
        PDFDestinazione.ShowTextAt(519, 291, Dato(27))

        PDFDestinazione.ShowTextAt(127, 325, Dato(28))
        PDFDestinazione.ShowTextAt(444, 325, Dato(29))
        PDFDestinazione.ShowTextAt(472, 325, Dato(30))
        PDFDestinazione.ShowTextAt(519, 325, Dato(31))
        PDFDestinazione.ShowTextAt(127, 362, Dato(32))


        PDFDestinazione.ShowTextAt(127, 400, Dato(33))
        PDFDestinazione.ShowTextAt(268, 400, Dato(34))

        PDFDestinazione.ShowTextAt(127, 434, Dato(35))
        ' Unlike CreaFoglio1, only Dato(36) itself is checked. An empty value prints as False, and
        ' a non-numeric one makes CBool throw.
        If Prova = True Then
            Dato(36) = "1"
        End If

        If Len(Dato(36)) = 0 Then
            Dato(36) = "0"
        End If

        PDFDestinazione.ShowTextAt(482, 434, DaBooleanAX(CBool(Dato(36))))

        PDFDestinazione.ShowTextAt(530, 434, Dato(37))

        PDFDestinazione.ShowTextAt(132, 471, Dato(38))
        PDFDestinazione.ShowTextAt(157, 471, Dato(39))
        PDFDestinazione.ShowTextAt(175, 471, Dato(40))

        ' FIRMA is printed on row 471 next to Dato(38) through Dato(40).
        PDFDestinazione.ShowTextAt(228, 471, FIRMA)

        ' Each call adds one more file to FrmL.lstvLista for StampaDefinitivamente to merge.
        SalvaFile(PDFDestinazione)
    End Sub

End Class
