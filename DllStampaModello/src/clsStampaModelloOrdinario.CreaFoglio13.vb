' Fills one PDF template page, "13.pdf" in the PathModelli folder, with text and then hands the
' document to SalvaFile. CF and the characters of MODULO go on the top line. The Dato array
' supplies five blocks laid out the same way: indexes 1–16, 101–116, 201–216, 301–316 and 401–416.
' Each block uses the same x columns and sits 120 units lower than the one before it. Values equal
' to "0" are blanked before drawing, and some values pass through DaBooleanAX or FormattaADestra
' first.
Imports System.Data.OleDb
Imports ZallaFenGestioneErrore.GestioneErrore
Imports Microsoft.Office.Interop.Word
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato must have at least 417 elements, because index 416 is read and indexes outside the
    ''' array throw. Some of its elements are rewritten in place, so the caller's array ends up
    ''' holding the blanked values.
    ''' </summary>
    Public Sub CreaFoglio13(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim AcroApp As New PDFCreatorPilotLib.PDFDocument4
        Dim t As Integer
        Dim Indice As Short = 0
        Dim M1 As String = ""
        Dim M2 As String = ""

        AcroApp.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        ' Every ShowTextAt call below draws onto this opened template, so the template must be
        ' open before any text is written.
        AcroApp.Open(PathModelli & "\13.pdf", "")

        ' AddFont returns a handle, and UseFont makes that font the current one at size 8. This
        ' must happen before the first ShowTextAt, because every later call draws in this
        ' monospaced font.
        t = AcroApp.AddFont("Lucida Console", False, False, False, False)
        AcroApp.UseFont(t, 8)

        AcroApp.ShowTextAt(128, 27, CF)
        ' MODULO is right-aligned into two boxes. For "12", "1" goes at x 544 and "2" at x 560.
        ' For "7", "7" goes at x 560 and the left box stays empty. Any other length, including
        ' empty, prints nothing.
        If Len(MODULO) = 2 Then
            M1 = Mid(MODULO, 1, 1)
            M2 = Mid(MODULO, 2, 1)
            AcroApp.ShowTextAt(544, 27, M1)
            AcroApp.ShowTextAt(560, 27, M2)
        ElseIf Len(MODULO) = 1 Then
            M1 = Mid(MODULO, 1, 1)
            AcroApp.ShowTextAt(560, 27, M1)
        End If
        ' Before anything is drawn, these fields are changed from "0" to "", so a zero shows as a
        ' blank box rather than a printed 0. Index 413 is blanked too, but only in the fifth
        ' block.
        If Dato(101) = "0" Then Dato(101) = ""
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

        ' Each block draws four rows at y offsets 0, 37, 61 and 84 from its top (106, 143, 167 and
        ' 190 here). The x columns repeat in every block.
        AcroApp.ShowTextAt(118, 106, Dato(1))
        ' The "0" value is cleared before the DaBooleanAX call, so DaBooleanAX receives "" instead
        ' of "0". Index 4 is passed without this check.
        If Dato(2) = "0" Then Dato(2) = ""
        AcroApp.ShowTextAt(190, 106, DaBooleanAX(Dato(2)))
        If Dato(3) = "0" Then Dato(3) = ""
        AcroApp.ShowTextAt(247, 106, DaBooleanAX(Dato(3)))
        AcroApp.ShowTextAt(305, 106, DaBooleanAX(Dato(4)))
        AcroApp.ShowTextAt(384, 106, Dato(5))
        AcroApp.ShowTextAt(118, 143, Dato(6))
        AcroApp.ShowTextAt(449, 143, Dato(7))
        ' Index 8 is drawn 3 units higher (140 rather than 143) than its row. The same offset
        ' recurs in every block: 260, 379, 500 and 619.
        AcroApp.ShowTextAt(492, 140, Dato(8))
        AcroApp.ShowTextAt(118, 167, Dato(9))
        AcroApp.ShowTextAt(197, 167, Dato(10))
        AcroApp.ShowTextAt(485, 167, Dato(11))
        AcroApp.ShowTextAt(514, 167, Dato(12))
        AcroApp.ShowTextAt(543, 167, Dato(13))
        ' Positions 14 and 15 of each block go through FormattaADestra with the arguments 11 and 2
        ' before drawing.
        AcroApp.ShowTextAt(118, 190, FormattaADestra(Dato(14), 11, 2))
        AcroApp.ShowTextAt(213, 190, FormattaADestra(Dato(15), 11, 2))
        If Dato(16) = "0" Then Dato(16) = ""
        AcroApp.ShowTextAt(332, 190, DaBooleanAX(Dato(16)))
        ' The second block repeats the first block's layout with 100 added to each index and 120
        ' added to each y: 106 + 120 = 226.
        AcroApp.ShowTextAt(118, 226, Dato(101))
        If Dato(102) = "0" Then Dato(102) = ""
        AcroApp.ShowTextAt(190, 226, DaBooleanAX(Dato(102)))
        If Dato(103) = "0" Then Dato(103) = ""
        AcroApp.ShowTextAt(247, 226, DaBooleanAX(Dato(103)))
        AcroApp.ShowTextAt(305, 226, DaBooleanAX(Dato(104)))
        AcroApp.ShowTextAt(384, 226, Dato(105))
        AcroApp.ShowTextAt(118, 263, Dato(106))
        AcroApp.ShowTextAt(449, 263, Dato(107))
        AcroApp.ShowTextAt(492, 260, Dato(108))
        AcroApp.ShowTextAt(118, 287, Dato(109))
        AcroApp.ShowTextAt(197, 287, Dato(110))
        AcroApp.ShowTextAt(485, 287, Dato(111))
        AcroApp.ShowTextAt(514, 287, Dato(112))
        AcroApp.ShowTextAt(543, 287, Dato(113))
        AcroApp.ShowTextAt(118, 310, FormattaADestra(Dato(114), 11, 2))
        AcroApp.ShowTextAt(213, 310, FormattaADestra(Dato(115), 11, 2))
        If Dato(116) = "0" Then Dato(116) = ""
        AcroApp.ShowTextAt(332, 310, DaBooleanAX(Dato(116)))
        AcroApp.ShowTextAt(118, 346, Dato(201))
        If Dato(202) = "0" Then Dato(202) = ""
        AcroApp.ShowTextAt(190, 346, DaBooleanAX(Dato(202)))
        If Dato(203) = "0" Then Dato(203) = ""
        AcroApp.ShowTextAt(247, 346, DaBooleanAX(Dato(203)))
        AcroApp.ShowTextAt(305, 346, DaBooleanAX(Dato(204)))
        AcroApp.ShowTextAt(384, 346, Dato(205))
        AcroApp.ShowTextAt(118, 382, Dato(206))
        AcroApp.ShowTextAt(449, 382, Dato(207))
        AcroApp.ShowTextAt(492, 379, Dato(208))
        AcroApp.ShowTextAt(118, 407, Dato(209))
        AcroApp.ShowTextAt(197, 407, Dato(210))
        AcroApp.ShowTextAt(485, 407, Dato(211))
        AcroApp.ShowTextAt(514, 407, Dato(212))
        AcroApp.ShowTextAt(543, 407, Dato(213))
        AcroApp.ShowTextAt(118, 430, FormattaADestra(Dato(214), 11, 2))
        AcroApp.ShowTextAt(213, 430, FormattaADestra(Dato(215), 11, 2))
        If Dato(216) = "0" Then Dato(216) = ""
        AcroApp.ShowTextAt(332, 430, DaBooleanAX(Dato(216)))
        AcroApp.ShowTextAt(118, 466, Dato(301))
        If Dato(302) = "0" Then Dato(302) = ""
        AcroApp.ShowTextAt(190, 466, DaBooleanAX(Dato(302)))
        If Dato(303) = "0" Then Dato(303) = ""
        AcroApp.ShowTextAt(247, 466, DaBooleanAX(Dato(303)))
        AcroApp.ShowTextAt(305, 466, DaBooleanAX(Dato(304)))
        AcroApp.ShowTextAt(384, 466, Dato(305))
        AcroApp.ShowTextAt(118, 503, Dato(306))
        AcroApp.ShowTextAt(449, 503, Dato(307))
        AcroApp.ShowTextAt(492, 500, Dato(308))
        AcroApp.ShowTextAt(118, 527, Dato(309))
        AcroApp.ShowTextAt(197, 527, Dato(310))
        AcroApp.ShowTextAt(485, 527, Dato(311))
        AcroApp.ShowTextAt(514, 527, Dato(312))
        AcroApp.ShowTextAt(543, 527, Dato(313))
        AcroApp.ShowTextAt(118, 549, FormattaADestra(Dato(314), 11, 2))
        AcroApp.ShowTextAt(213, 549, FormattaADestra(Dato(315), 11, 2))
        If Dato(316) = "0" Then Dato(316) = ""
        AcroApp.ShowTextAt(332, 549, DaBooleanAX(Dato(316)))
        ' The fifth block starts at y 586. Indexes 402 and 403 reach DaBooleanAX without the
        ' "0"-to-"" step used in the blocks above.
        AcroApp.ShowTextAt(118, 586, Dato(401))
        AcroApp.ShowTextAt(190, 586, DaBooleanAX(Dato(402)))
        AcroApp.ShowTextAt(247, 586, DaBooleanAX(Dato(403)))
        AcroApp.ShowTextAt(305, 586, DaBooleanAX(Dato(404)))
        AcroApp.ShowTextAt(384, 586, Dato(405))
        AcroApp.ShowTextAt(118, 622, Dato(406))
        AcroApp.ShowTextAt(449, 622, Dato(407))
        AcroApp.ShowTextAt(492, 619, Dato(408))
        AcroApp.ShowTextAt(118, 647, Dato(409))
        AcroApp.ShowTextAt(197, 647, Dato(410))
        AcroApp.ShowTextAt(485, 647, Dato(411))
        AcroApp.ShowTextAt(514, 647, Dato(412))
        AcroApp.ShowTextAt(543, 647, Dato(413))
        AcroApp.ShowTextAt(118, 670, FormattaADestra(Dato(414), 11, 2))
        AcroApp.ShowTextAt(213, 670, FormattaADestra(Dato(415), 11, 2))
        If Dato(416) = "0" Then Dato(416) = ""
        AcroApp.ShowTextAt(332, 670, DaBooleanAX(Dato(416)))

        ' SalvaFile is called only after every field has been drawn, so whatever it does with the
        ' document sees the complete page.
        SalvaFile(AcroApp)


    End Sub

End Class
