' Fills three fixed PDF templates (7.pdf, 8.pdf and 9.pdf from the PathModelli folder) by stamping
' text at fixed coordinates. Each method works in the same order: create a PDFCreatorPilotLib
' document, set its license data, open the template, add and select 8-point Lucida Console, draw
' every value with ShowTextAt, and hand the document to SalvaFile. CreaFoglio7 and CreaFoglio8
' read positional fields from a string array and stop when element 1 is empty. CreaFoglio9 has no
' such check and draws one character per box.
Imports ZallaFenGestioneErrore
Partial Public Class clsStampaModelloSintetico
    ''' <summary>
    ''' Draws the fiscal code and the MODULO code in the header, then five identical blocks of
    ''' sixteen fields taken from Dato indices 1-16, 101-116, 201-216, 301-316 and 401-416. Each
    ''' block's first row sits 120 units below the previous one (106, 226, 346, 466, 586). Because
    ''' Dato is an array, blanking its "0" values writes into the caller's array as well.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim pdfDoc As New PDFCreatorPilotLib.PDFDocument4
        Dim myFontID As Integer = 0
        Dim Postazione As String = ""
        Dim Qigla As String = ""

        ' Len returns 0 for both Nothing and "", so either value in Dato(1) skips the whole sheet
        ' before the template is opened.
        If Len(Dato(1)) = 0 Then Exit Sub
        pdfDoc.SetLicenseData("ZallaFen", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfDoc.Open(PathModelli & "\7.pdf", "")
        ' The font must be selected before the ShowTextAt calls, because text is drawn in the
        ' current font.
        myFontID = pdfDoc.AddFont("Lucida Console", False, False)
        pdfDoc.UseFont(myFontID, 8)

        pdfDoc.ShowTextAt(128, 27, CF)


        ' MODULO is placed so that its last character lands at x=560. For example, "3B" puts "3"
        ' at 544 and "B" at 560, and "7" goes alone at 560. Any other length draws nothing.
        If Len(MODULO) = 2 Then
            Postazione = Mid(MODULO, 1, 1)
            Qigla = Mid(MODULO, 2, 1)


            pdfDoc.ShowTextAt(544, 27, Postazione)
            pdfDoc.ShowTextAt(560, 27, Qigla)
        ElseIf Len(MODULO) = 1 Then
            Postazione = Mid(MODULO, 1, 1)

            pdfDoc.ShowTextAt(560, 27, Postazione)
        End If


        'sono nella pagina a
        If Dato(101) = "0" Then Dato(101) = ""
        ' A "0" in these fields (fields 1, 5, 14 and 15 of blocks two to five, plus 413) is
        ' replaced by "" before drawing, so zero prints as an empty box.
        If Dato(105) = "0" Then Dato(105) = ""
        If Dato(114) = "0" Then Dato(114) = ""
        If Dato(115) = "0" Then Dato(115) = ""
        If Dato(201) = "0" Then Dato(201) = ""
        If Dato(205) = "0" Then Dato(205) = ""
        If Dato(214) = "0" Then Dato(214) = ""
        If Dato(215) = "0" Then Dato(215) = ""
        If Dato(301) = "0" Then Dato(301) = ""
        If Dato(305) = "0" Then Dato(305) = ""
        If Dato(314) = "0" Then Dato(314) = ""
        If Dato(315) = "0" Then Dato(315) = ""
        If Dato(401) = "0" Then Dato(401) = ""
        If Dato(405) = "0" Then Dato(405) = ""
        If Dato(413) = "0" Then Dato(413) = ""
        If Dato(414) = "0" Then Dato(414) = ""
        If Dato(415) = "0" Then Dato(415) = ""
        ' Row one of each block puts field 1 at x=118, fields 2-4 through DaBooleanAX at 190, 247
        ' and 305, and field 5 at 384.
        pdfDoc.ShowTextAt((118), 106, Dato(1))

        ' Fields 2, 3 and 16 of a block are blanked when "0", so DaBooleanAX receives "" instead;
        ' field 4 is passed as received.
        If Dato(2) = "0" Then Dato(2) = ""
        pdfDoc.ShowTextAt((190), 106, DaBooleanAX(Dato(2)))

        If Dato(3) = "0" Then Dato(3) = ""
        pdfDoc.ShowTextAt((247), 106, DaBooleanAX(Dato(3)))
        pdfDoc.ShowTextAt((305), 106, DaBooleanAX(Dato(4)))
        pdfDoc.ShowTextAt(384, 106, Dato(5))
        'Second line
        pdfDoc.ShowTextAt((118), 143, Dato(6))
        pdfDoc.ShowTextAt((449), 143, Dato(7))
        ' Field 8 is drawn three units above its row (140 against 143), and the same offset
        ' repeats in every block.
        pdfDoc.ShowTextAt((492), 140, Dato(8))
        '3rd line
        pdfDoc.ShowTextAt(118, 167, Dato(9))
        ' Row three sits 61 below row one: 106+61=167.
        pdfDoc.ShowTextAt(197, 167, Dato(10))
        pdfDoc.ShowTextAt((485), 167, Dato(11))
        pdfDoc.ShowTextAt((514), 167, Dato(12))
        pdfDoc.ShowTextAt((543), 167, Dato(13))
        '4rth line
        pdfDoc.ShowTextAt(118, 190, FormattaADestra(Dato(14), 11, 2))
        pdfDoc.ShowTextAt(213, 190, FormattaADestra(Dato(15), 11, 2))
        If Dato(16) = "0" Then Dato(16) = ""
        pdfDoc.ShowTextAt(332, 190, DaBooleanAX(Dato(16)))
        '5th line
        pdfDoc.ShowTextAt((118), 226, Dato(101))

        If Dato(102) = "0" Then Dato(102) = ""
        pdfDoc.ShowTextAt((190), 226, DaBooleanAX(Dato(102)))

        If Dato(103) = "0" Then Dato(103) = ""
        pdfDoc.ShowTextAt((247), 226, DaBooleanAX(Dato(103)))
        pdfDoc.ShowTextAt((305), 226, DaBooleanAX(Dato(104)))
        pdfDoc.ShowTextAt(384, 226, Dato(105))
        ' The second block repeats the first block's x positions with y shifted by 120:
        ' 143+120=263 and 190+120=310.
        pdfDoc.ShowTextAt((118), 263, Dato(106))
        pdfDoc.ShowTextAt((449), 263, Dato(107))
        pdfDoc.ShowTextAt((492), 260, Dato(108))
        pdfDoc.ShowTextAt(118, 287, Dato(109))
        pdfDoc.ShowTextAt(197, 287, Dato(110))
        pdfDoc.ShowTextAt((485), 287, Dato(111))
        pdfDoc.ShowTextAt((514), 287, Dato(112))
        pdfDoc.ShowTextAt((543), 287, Dato(113))
        pdfDoc.ShowTextAt(118, 310, FormattaADestra(Dato(114), 11, 2))
        pdfDoc.ShowTextAt(213, 310, FormattaADestra(Dato(115), 11, 2))
        If Dato(116) = "0" Then Dato(116) = ""
        pdfDoc.ShowTextAt(332, 310, DaBooleanAX(Dato(116)))
        'sono nella pagina b
        pdfDoc.ShowTextAt((118), 346, Dato(201))

        If Dato(202) = "0" Then Dato(202) = ""
        pdfDoc.ShowTextAt((190), 346, DaBooleanAX(Dato(202)))

        If Dato(203) = "0" Then Dato(203) = ""
        pdfDoc.ShowTextAt((247), 346, DaBooleanAX(Dato(203)))
        pdfDoc.ShowTextAt((305), 346, DaBooleanAX(Dato(204)))
        pdfDoc.ShowTextAt(384, 346, Dato(205))

        'Second line
        pdfDoc.ShowTextAt((118), 382, Dato(206))
        ' In this block the second row is 36 below the first (346 to 382) rather than 37, so the
        ' row offsets are not exactly the same in every block.
        pdfDoc.ShowTextAt((449), 382, Dato(207))
        pdfDoc.ShowTextAt((492), 379, Dato(208))
        '3rd line
        pdfDoc.ShowTextAt(118, 407, Dato(209))
        pdfDoc.ShowTextAt(197, 407, Dato(210))
        pdfDoc.ShowTextAt((485), 407, Dato(211))
        pdfDoc.ShowTextAt((514), 407, Dato(212))
        pdfDoc.ShowTextAt((543), 407, Dato(213))
        '4rth line
        pdfDoc.ShowTextAt(118, 430, FormattaADestra(Dato(214), 11, 2))
        pdfDoc.ShowTextAt(213, 430, FormattaADestra(Dato(215), 11, 2))
        If Dato(216) = "0" Then Dato(216) = ""
        pdfDoc.ShowTextAt(332, 430, DaBooleanAX(Dato(216)))
        '5th line
        pdfDoc.ShowTextAt((118), 466, Dato(301))

        If Dato(302) = "0" Then Dato(302) = ""
        pdfDoc.ShowTextAt((190), 466, DaBooleanAX(Dato(302)))

        If Dato(303) = "0" Then Dato(303) = ""
        pdfDoc.ShowTextAt((247), 466, DaBooleanAX(Dato(303)))
        pdfDoc.ShowTextAt((305), 466, DaBooleanAX(Dato(304)))
        pdfDoc.ShowTextAt(384, 466, Dato(305))
        pdfDoc.ShowTextAt((118), 503, Dato(306))
        pdfDoc.ShowTextAt((449), 503, Dato(307))
        pdfDoc.ShowTextAt((492), 500, Dato(308))
        pdfDoc.ShowTextAt(118, 527, Dato(309))
        pdfDoc.ShowTextAt(197, 527, Dato(310))
        pdfDoc.ShowTextAt((485), 527, Dato(311))
        pdfDoc.ShowTextAt((514), 527, Dato(312))
        pdfDoc.ShowTextAt((543), 527, Dato(313))
        ' The fourth row of this block is at 549, 83 below its first row at 466.
        pdfDoc.ShowTextAt(118, 549, FormattaADestra(Dato(314), 11, 2))
        pdfDoc.ShowTextAt(213, 549, FormattaADestra(Dato(315), 11, 2))
        If Dato(316) = "0" Then Dato(316) = ""
        pdfDoc.ShowTextAt(332, 549, DaBooleanAX(Dato(316)))
        pdfDoc.ShowTextAt((118), 586, Dato(401))
        ' In the fifth block, 402 and 403 reach DaBooleanAX as received; only 416 is blanked
        ' inline here.
        pdfDoc.ShowTextAt((190), 586, DaBooleanAX(Dato(402)))
        pdfDoc.ShowTextAt((247), 586, DaBooleanAX(Dato(403)))
        pdfDoc.ShowTextAt((305), 586, DaBooleanAX(Dato(404)))
        pdfDoc.ShowTextAt(384, 586, Dato(405))
        pdfDoc.ShowTextAt((118), 622, Dato(406))
        pdfDoc.ShowTextAt((449), 622, Dato(407))
        pdfDoc.ShowTextAt((492), 619, Dato(408))
        pdfDoc.ShowTextAt(118, 647, Dato(409))
        pdfDoc.ShowTextAt(197, 647, Dato(410))
        pdfDoc.ShowTextAt((485), 647, Dato(411))
        pdfDoc.ShowTextAt((514), 647, Dato(412))
        pdfDoc.ShowTextAt((543), 647, Dato(413))
        pdfDoc.ShowTextAt(118, 670, FormattaADestra(Dato(414), 11, 2))
        pdfDoc.ShowTextAt(213, 670, FormattaADestra(Dato(415), 11, 2))
        If Dato(416) = "0" Then Dato(416) = ""
        pdfDoc.ShowTextAt(332, 670, DaBooleanAX(Dato(416)))
        ' SalvaFile receives the document only after every field has been drawn on it.
        SalvaFile(pdfDoc)
    End Sub
    ''' <summary>
    ''' Stamps Dato(1) and Dato(12) through Dato(20) on 8.pdf in rows at y 158, 230, 280 and 330.
    ''' Indices 2-11 are never read, but the array must reach index 20.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String)
        Dim pdfDoc As New PDFCreatorPilotLib.PDFDocument4
        Dim myFontID As Integer = 0
        Dim Postazione As String = ""
        Dim Qigla As String = ""

        ' Same guard as CreaFoglio7: an empty or Nothing Dato(1) skips the sheet.
        If Len(Dato(1)) = 0 Then Exit Sub
        pdfDoc.SetLicenseData("ZallaFen", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfDoc.Open(PathModelli & "\8.pdf", "")
        myFontID = pdfDoc.AddFont("Lucida Console", False, False)
        pdfDoc.UseFont(myFontID, 8)


        pdfDoc.ShowTextAt(108, 158, Dato(1))
        pdfDoc.ShowTextAt(108, 230, Dato(12))
        pdfDoc.ShowTextAt(108, 280, Dato(13))

        pdfDoc.ShowTextAt(320, 280, Dato(14))
        pdfDoc.ShowTextAt(542, 280, Dato(15))

        ' Fields 16-19 fill four close boxes at 108, 151, 180 and 223, and field 20 is placed far
        ' right at 519.
        pdfDoc.ShowTextAt(108, 330, Dato(16))
        pdfDoc.ShowTextAt(151, 330, Dato(17))
        pdfDoc.ShowTextAt(180, 330, Dato(18))
        pdfDoc.ShowTextAt(223, 330, Dato(19))
        pdfDoc.ShowTextAt(519, 330, Dato(20))

        SalvaFile(pdfDoc)
    End Sub
    ''' <summary>
    ''' Writes CFSPEZZATO(1) through CFSPEZZATO(16) into sixteen boxes along y=31 of 9.pdf. Index 0
    ''' is ignored, and an array with fewer than 17 elements raises IndexOutOfRangeException in the
    ''' loop.
    ''' </summary>
    Public Sub CreaFoglio9(ByVal CFSPEZZATO() As String)
        Dim pdfDoc As New PDFCreatorPilotLib.PDFDocument4
        Dim myFontID As Integer = 0
        Dim Postazione As String = ""
        Dim Qigla As String = ""
        Dim Ascissa As Short
        Dim x As Integer



        pdfDoc.SetLicenseData("ZallaFen", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfDoc.Open(PathModelli & "\9.pdf", "")
        myFontID = pdfDoc.AddFont("Lucida Console", False, False)
        pdfDoc.UseFont(myFontID, 8)

        ' The boxes are 14 units apart starting at 92: element 1 at 92, element 2 at 106, and
        ' element 16 at 92+15×14=302.
        Ascissa = 92
        For x = 1 To 16
            pdfDoc.ShowTextAt(Ascissa, 31, CFSPEZZATO(x))
            Ascissa = Ascissa + 14
        Next
        SalvaFile(pdfDoc)
    End Sub
End Class
