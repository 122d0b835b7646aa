' Imports annotations from a semicolon-separated CSV file into the G3 table of frmModello.dsG3.
' The user picks a file, which must have exactly two columns. Each row's cleaned first column is
' matched against the CF column, and its second column goes into ANNOTAZIONI of the first matching
' row, while a status bar panel shows progress. Afterwards the model form's filter and
' anomaly-label routines run. Helpers clean text and convert numbers, and a button handler opens a
' specification PDF.
Imports System.IO

Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form

    Private Sub ImportaGNote()
        ' Any runtime error jumps to ERR_IMPORTA, which can resume at the statement after the
        ' failing one.
        On Error GoTo ERR_IMPORTA
        Dim csvFileName As String
        Dim strDirNameLbl As String = My.Application.Info.DirectoryPath & "\"
        '**************************************************************************
        'Dimensiona un oggetto
        Dim csv As New Chilkat.Csv

        ' When checked, the first line is read as column names rather than as a data row.
        csv.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked          'vero o falso la prima riga è un intestaz checkata in pagina

        ' Diciamo al componente che il carattere separatore dei campi è il ";" 
        csv.Delimiter = ";"

        ' Carichiamo il contenuto del file CSV. Come caricare il contenuto di un file è descritto qui
        ' http://www.example-code.com/vbdotnet/load_file.asp

        'finestra di apertura file
        With OpenFileDialogCSV
            .Title = "Seleziona file CSV Annotazioni Quadro Lavoratori Dipendenti"
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        End With
        If OpenFileDialogCSV.ShowDialog = Windows.Forms.DialogResult.Cancel Then       'annullato
            Exit Sub
        Else
            csvFileName = OpenFileDialogCSV.FileName
        End If
        ' On a load failure the method shows the library's error text and leaves before the form
        ' is disabled, so nothing needs restoring.
        Dim success As Boolean = csv.LoadFile(csvFileName)
        If (success <> True) Then
            MsgBox(csv.LastErrorText, MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If

        Me.Enabled = False
        Me.UseWaitCursor = True

        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."

        Dim rowsCount As Long = csv.NumRows
        Dim rowIndex As Long = 0
        Dim lgColCSV As Long = csv.NumColumns
        Dim lgColCdu As Integer = 2

        ' The form is already disabled here, so this early exit must re-enable it and clear the
        ' wait cursor.
        If lgColCSV <> lgColCdu Then
            MsgBox("Nel file sono presenti " & lgColCSV & " colonne invece che le " & lgColCdu & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If

        UiStatusBar1.Panels(1).Visible = True
        UiStatusBar1.Panels(1).ProgressBarMaxValue = rowsCount
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        ' With 3 rows, the loop visits indexes 0 to 2 and the progress bar climbs from 0 to its
        ' maximum of 3.
        For rowIndex = 0 To rowsCount - 1
            Dato(0) = "1"                                       'aggiungo una G1
            ' Example: " 12.34-56 " becomes "123456", then it is cut to at most 16 characters.
            Dato(1) = Strings.Left(TogliSpazi(csv.GetCell(rowIndex, 0)), 16)   'cf
            ANNOTAZIONI = Strings.Left(csv.GetCell(rowIndex, 1), 1400)

            On Error GoTo ERR_IMPORTA
            Dim G3_TABLE As New BindingSource
            G3_TABLE.DataSource = frmModello.dsG3
            G3_TABLE.DataMember = "G3"
            G3_TABLE.Filter = "CF ='" & Dato(1) & "'"
            ' Only the first matching G3 row is updated, and codes with no match are skipped
            ' silently.
            If G3_TABLE.Count() <> 0 Then
                Dim G3_Riga As DataRowView = G3_TABLE(0)
                G3_Riga.BeginEdit()
                G3_Riga("ANNOTAZIONI") = ANNOTAZIONI
                G3_Riga.EndEdit()
            End If

            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1
            ' Lets the status bar repaint while the form is disabled during a long import.
            System.Windows.Forms.Application.DoEvents()
        Next rowIndex

        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()

        UiStatusBar1.Panels(1).ProgressBarValue = 0

        Me.Enabled = True
        Me.UseWaitCursor = False
        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)

        Exit Sub

ERR_IMPORTA:
        ' If GestioneERRORE returns anything but "N", execution continues after the failed
        ' statement; otherwise End stops the whole application.
        If GestioneERRORE(Err().Number, Err().Description, Me.Text & " ImportaG", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub
    ''' <summary>
    ''' Removes periods, hyphens, colons, semicolons and commas, trimming after each step; "AB.C-D;"
    ''' becomes "ABCD".
    ''' </summary>
    Private Function TogliSpazi(ByVal tsCampo) As String
        TogliSpazi = Trim(tsCampo)
        TogliSpazi = Trim(Replace(TogliSpazi, Chr(46), ""))              'tolgo i punti
        TogliSpazi = Trim(Replace(TogliSpazi, Chr(45), ""))              'tolgo i trattini
        TogliSpazi = Trim(Replace(TogliSpazi, Chr(58), ""))              'tolgo i due punti
        TogliSpazi = Trim(Replace(TogliSpazi, Chr(59), ""))              ' un punto e virgola
        TogliSpazi = Trim(Replace(TogliSpazi, Chr(44), ""))              ' una virgola
    End Function
    ''' <summary>
    ''' Non-numeric input returns 0; numeric input is converted implicitly to Double.
    ''' </summary>
    Private Function CNumero(ByVal tscampo) As Double
        CNumero = 0
        If IsNumeric(tscampo) Then
            CNumero = tscampo
        End If
    End Function

    Private Sub cmdSpecifiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpecifiche.Click
        Dim strDir As String

        ' The PDF is looked up in Modelli\Pagine beneath the folder that contains CartellaDtb.
        strDir = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\"
        ApriLink(strDir & "Specifiche_CU_2018.pdf")

    End Sub

End Class
