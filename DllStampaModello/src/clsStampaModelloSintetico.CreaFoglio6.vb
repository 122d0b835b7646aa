Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloSintetico

    'FOGLIO 6 (QUADRO H)
    ''' <summary>
    ''' Fills page 6 with one H module. Dato(n) holds column AU001nnn (1 to 21, 29-30, 32-39, 41-42,
    ''' 52-62, 71-73, 101-108, 131-138), so it needs at least 139 elements. Same fields and places as
    ''' the H page of the ordinary layout.
    ''' </summary>
    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' A new document is opened for every H module and handed to SalvaFile at the end, so
        ' nothing from one module's page carries over to the next.
        Dim PDFDoc6 As New PDFDocument4Class
        Dim Font6 As Integer
        Dim Quadro1 As String = ""
        Dim Quadro2 As String = ""
        ' ddi holds the y coordinate of the current row. It is set before each block, so each
        ' row's boxes share one baseline and a row can be moved by changing a single assignment.
        Dim ddi As Integer = 0

        PDFDoc6.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")
        ' PathModelli is set by IniziaStampa from its Path argument and is joined to "\6.pdf", so
        ' it should hold the folder with no trailing backslash.
        PDFDoc6.Open(PathModelli & "\6.pdf", "")
        ' Lucida Console is monospaced, so the right-aligned amounts from FormattaADestra line up
        ' in fixed columns.
        Font6 = PDFDoc6.AddFont("Lucida Console", False, False, False, False, fontCharset.fcDEFAULT_CHARSET)
        PDFDoc6.UseFont(Font6, 8)

        PDFDoc6.ShowTextAt(128, 27, CF)
        ' A two-character MODULO fills both boxes: "12" puts "1" at x 544 and "2" at x 560. A
        ' single character goes into the right-hand box only, and empty or longer values print
        ' nothing.
        If Len(MODULO) = 2 Then
            Quadro1 = Mid(MODULO, 1, 1)
            Quadro2 = Mid(MODULO, 2, 1)
            PDFDoc6.ShowTextAt(544, 27, Quadro1)
            PDFDoc6.ShowTextAt(560, 27, Quadro2)
        ElseIf Len(MODULO) = 1 Then
            Quadro1 = Mid(MODULO, 1, 1)
            PDFDoc6.ShowTextAt(560, 27, Quadro1)
        End If

        'DATI ANAGRAFICI
        ddi = 111
        PDFDoc6.ShowTextAt(131, ddi, Dato(1))
        ddi = 146
        PDFDoc6.ShowTextAt(168, ddi, Dato(2))
        ' In test mode this flag is forced to "1" so that a marked box appears on the sample page.
        ' The assignment also changes the caller's array element.
        If Prova = True Then Dato(3) = "1"
        PDFDoc6.ShowTextAt(225, ddi, DaBooleanAX(Dato(3)))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(4), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(5), 18, 2))
        ddi = 183
        ' A code of "0" means none chosen, so the box stays empty.
        If Dato(6) = "0" Then Dato(6) = ""
        PDFDoc6.ShowTextAt(131, ddi, Dato(6))
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(7), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(8), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(9), 18, 2))
        ddi = 219
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(10), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(11), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(12), 18, 2))
        ddi = 255
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(13), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(14), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(15), 18, 2))
        ddi = 292
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(16), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(17), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(18), 18, 2))
        ddi = 327
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(19), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(20), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(21), 18, 2))
        ddi = 363
        ' These two rows, Dato(29) to Dato(33), are printed as given rather than through
        ' FormattaADestra, so their text starts at the box's left edge.
        PDFDoc6.ShowTextAt(168, ddi, Dato(29))
        PDFDoc6.ShowTextAt(312, ddi, Dato(30))
        ddi = 398
        PDFDoc6.ShowTextAt(168, ddi, Dato(32))
        PDFDoc6.ShowTextAt(312, ddi, Dato(33))
        ddi = 435
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(34), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(35), 18, 2))
        If Prova = True Then Dato(36) = "1"
        PDFDoc6.ShowTextAt(464, ddi, DaBooleanAX(Dato(36)))
        ddi = 471
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(37), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(38), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(39), 18, 2))
        ddi = 508
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(41), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(42), 18, 2))
        ddi = 534
        ' Dato(52) is printed as given beside a right-aligned amount in the same row.
        PDFDoc6.ShowTextAt(312, ddi, Dato(52))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(53), 18, 2))
        ddi = 557
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(54), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(55), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(56), 18, 2))
        ddi = 581
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(57), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(58), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(59), 18, 2))
        ddi = 603
        PDFDoc6.ShowTextAt(168, ddi, FormattaADestra(Dato(60), 18, 2))
        PDFDoc6.ShowTextAt(312, ddi, FormattaADestra(Dato(61), 18, 2))
        PDFDoc6.ShowTextAt(466, ddi, FormattaADestra(Dato(62), 18, 2))

        ddi = 637
        ' Dato(71) to Dato(73) are printed as given, with no blanking of "0".
        PDFDoc6.ShowTextAt(140, ddi, Dato(71))
        PDFDoc6.ShowTextAt(291, ddi, Dato(72))
        PDFDoc6.ShowTextAt(444, ddi, Dato(73))
        ddi = 685
        ' Rows 685 and 709 share one layout: a text value at x 140, then three amounts 13
        ' characters wide. Dato(101) and Dato(105) start each row.
        PDFDoc6.ShowTextAt(140, ddi, Dato(101))
        PDFDoc6.ShowTextAt(291, ddi, FormattaADestra(Dato(102), 13, 2))
        PDFDoc6.ShowTextAt(377, ddi, FormattaADestra(Dato(103), 13, 2))
        PDFDoc6.ShowTextAt(477, ddi, FormattaADestra(Dato(104), 13, 2))
        ddi = 709
        PDFDoc6.ShowTextAt(140, ddi, Dato(105))
        PDFDoc6.ShowTextAt(291, ddi, FormattaADestra(Dato(106), 13, 2))
        PDFDoc6.ShowTextAt(377, ddi, FormattaADestra(Dato(107), 13, 2))
        PDFDoc6.ShowTextAt(477, ddi, FormattaADestra(Dato(108), 13, 2))
        ddi = 760
        ' The last two rows use a width of 11 instead of 13. Dato(131) to Dato(134) go on the
        ' first row and Dato(135) to Dato(138) on the second.
        PDFDoc6.ShowTextAt(157, ddi, FormattaADestra(Dato(131), 11, 2))
        PDFDoc6.ShowTextAt(257, ddi, FormattaADestra(Dato(132), 11, 2))
        PDFDoc6.ShowTextAt(396, ddi, FormattaADestra(Dato(133), 11, 2))
        PDFDoc6.ShowTextAt(490, ddi, FormattaADestra(Dato(134), 11, 2))
        ddi = 796
        PDFDoc6.ShowTextAt(157, ddi, FormattaADestra(Dato(135), 11, 2))
        PDFDoc6.ShowTextAt(257, ddi, FormattaADestra(Dato(136), 11, 2))
        PDFDoc6.ShowTextAt(396, ddi, FormattaADestra(Dato(137), 11, 2))
        PDFDoc6.ShowTextAt(490, ddi, FormattaADestra(Dato(138), 11, 2))

        ' This save is reached only if every field above was written without an exception. If one
        ' fails, no page 6 is saved for this module, and IniziaStampa's handler resumes with the
        ' statement after its call.
        SalvaFile(PDFDoc6)
    End Sub

End Class
