' Fills in the fifth sheet of the form by opening a pre-built PDF template, writing a code value
' and a module number in its header, and spreading a free-text annotation over fixed rows.
' CreaFoglio5 builds the document in one pass and passes it to SalvaFile in the same class. The
' template folder comes from PathModelli. The only shared state it relies on is that path, plus
' the mouse cursor, which it resets when an error is not resumed.
Imports System.Windows.Forms
Imports PDFCreatorPilotLib.fontCharset

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' PROGRESSIVO is accepted but not read anywhere in this method. Every other argument is drawn
    ''' at hard-coded page coordinates.
    ''' </summary>
    Public Sub CreaFoglio5(datoANNOTAZIONI As String, PROGRESSIVO As String, MODULO As String, CF As String)

        ' A fresh document object is created on every call, so nothing written by a previous sheet
        ' carries over.
        Dim oPDFDoc As New PDFCreatorPilotLib.PDFDocument4Class
        'Queste x inserimento descrizione in foglio 5
        Dim k As Integer
        Dim DESCR1 As String = ""
        Dim DESCR2 As String = ""
        ' Any error jumps to errorhandler, which can choose to resume at the statement after the
        ' failing one. A single failed draw therefore does not by itself stop the remaining rows
        ' or the save.
        On Error GoTo errorhandler

        'Carica il template modulo fac simile gia formattato
        oPDFDoc.SetLicenseData("ZallaFen", "YOUR-LICENSE-KEY")

        ' The template must already contain the printed form. This code only overlays text on it
        ' and never draws the form itself.
        oPDFDoc.Open(PathModelli & "\5.pdf", "")

        ' AddFont returns the index that UseFont needs. A monospaced face at size 8 gives every
        ' character the same width, which is what makes a fixed count of characters per row fit
        ' the annotation box.
        k = oPDFDoc.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        oPDFDoc.UseFont(k, 8)


        ' CF is written as a whole string at one spot, with no length check or wrapping.
        oPDFDoc.ShowTextAt(128, 27, CF)
        ' MODULO fills two side-by-side boxes from the right. For example, "12" puts "1" at x 544
        ' and "2" at x 560, while "7" goes only in the right box at x 560. Any other length,
        ' including empty, prints nothing there.
        If (Len(MODULO) = 2) Then
            DESCR1 = Mid(MODULO, 1, 1)
            DESCR2 = Mid(MODULO, 2, 1)
            oPDFDoc.ShowTextAt(544, 27, DESCR1)
            oPDFDoc.ShowTextAt(560, 27, DESCR2)
        ElseIf (Len(MODULO) = 1) Then
            DESCR1 = Mid(MODULO, 1, 1)
            oPDFDoc.ShowTextAt(560, 27, DESCR1)
        End If

        ' ix is the 1-based start position in the annotation, i is the number of characters per
        ' row, and l is the y coordinate of the current row.
        Dim ix, i, l As Integer

        ix = 1
        ' 89 characters per row is the width the annotation area is assumed to hold at this font
        ' size.
        i = 89
        ' The first row sits at y 66, and each later row is 10 units further on.
        l = 66




        ' Line breaks become spaces so the text flows as one stream cut into equal 89-character
        ' slices. Only the exact Environment.NewLine sequence is replaced, and paragraph breaks
        ' are not kept.
        datoANNOTAZIONI = Replace(datoANNOTAZIONI, Environment.NewLine, " ")


        ' Each of the following blocks draws one slice and advances ix by 89 and l by 10, for 76
        ' rows in all. For example, a 200-character note prints characters 1–89 at y 66, 90–178 at
        ' y 76 and 179–200 at y 86. After that, Mid returns empty strings once ix passes the end,
        ' so the later rows draw nothing visible. Slices cut at fixed positions, so words can be
        ' split across rows.
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10
        ' This is the 76th and last row, at y 816. It ends at character 6764, and any annotation
        ' text beyond that is silently not printed. The increments after it are not used.
        oPDFDoc.ShowTextAt(130, l, Mid(datoANNOTAZIONI, ix, i))
        ix = ix + i
        l = l + 10

        ' The document is handed over only after every row has been drawn. Adding rows after this
        ' call would not reach the saved output.
        SalvaFile(oPDFDoc)

        ' Exit Sub keeps normal completion from falling into the error handler.
        Exit Sub

errorhandler:
        ' GestioneERRORE receives the error details and a label naming this routine. Any answer
        ' other than "N" resumes at the statement after the failing one, which may be a later draw
        ' or the save.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - CreaFoglio5 Sintetico", False) <> "N" Then
            Resume Next
        End If
        ' This is reached only when resuming is refused. The cursor is restored before the method
        ' ends, and the document is not saved.
        Cursor.Current = Cursors.Default
    End Sub




End Class
