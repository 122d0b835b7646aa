''' <summary>
''' Preview of a grid print document, with page selection, printing through the print dialog and
''' closing.
''' </summary>
Public Class frmPrintPreview

    Private Documento As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Shows Doc in the preview, with Titolo as caption, as a window owned by Owner.
    ''' </summary>
    Public Overloads Sub Show(ByVal Doc As Janus.Windows.GridEX.GridEXPrintDocument, ByVal Owner As Form, ByVal Titolo As String)
        On Error GoTo errHandler

        ' Without an installed printer the pages cannot be laid out, for the preview as for printing.
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("Nessuna stampante installata: l'anteprima di stampa non è disponibile.", MsgBoxStyle.Exclamation, Titolo)
            Me.Dispose()
            Exit Sub
        End If

        Documento = Doc
        Me.Text = Titolo
        ppcAnteprima.Document = Doc
        MyBase.Show(Owner)

        Exit Sub

errHandler:
        If GestioneERRORE(Err.Number, Err.Description, "frmPrintPreview - Show", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub udPagina_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udPagina.ValueChanged
        ' The control stops at the last page by itself.
        ppcAnteprima.StartPage = CInt(udPagina.Value) - 1
    End Sub

    Private Sub cmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampa.Click
        On Error GoTo errHandler

        Dim dlgStampa As New PrintDialog
        dlgStampa.Document = Documento
        dlgStampa.UseEXDialog = True
        If dlgStampa.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            ' The preview leaves its own controller on the document, which would print nothing.
            Documento.PrintController = New System.Drawing.Printing.StandardPrintController()
            Documento.Print()
            Cursor.Current = Cursors.Default
        End If
        dlgStampa.Dispose()

        Exit Sub

errHandler:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdStampa_Click", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
    End Sub

End Class
