' Fills page 5 of a form by opening the PDF template `5.pdf` and drawing text at fixed page
' coordinates, then handing the document to `SalvaFile`. Values come from fixed positions in the
' `Dato` array, from 261 to 427, and each printed row takes its values from a narrow band of
' indices. Most numbers go through `FormattaADestra` first, while flag, code and date fields are
' printed directly or converted. A few entries of `Dato` are rewritten in place before printing,
' and the class-level `Prova` flag overrides some of them.
Partial Public Class clsStampaModelloOrdinario


    ''' <summary>
    ''' `Dato` must have at least 428 elements or the indexing below throws. Because an array is
    ''' passed by reference even with `ByVal`, the caller sees the entries this method blanks or
    ''' overrides (275, 285, 323, 328, 395, 397 and 415).
    ''' </summary>
    Public Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim Pdf As New PDFCreatorPilotLib.PDFDocument4
        Dim fo1 As Integer
        Dim XX As String
        Dim YY As String
        XX = ""
        YY = ""
        Pdf.SetLicenseData("ZallaFen", "YOUR-LICENSE-KEY")
        ' Every later `ShowTextAt` draws onto this opened template, so the file must exist under
        ' `PathModelli`.
        Pdf.Open(PathModelli & "\5.pdf", "")
        fo1 = Pdf.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.FC_DEFAULT)

        ' The font must be registered and selected before any text is drawn, and all text on the
        ' page uses it at size 8.
        Pdf.UseFont(fo1, 8)

        Pdf.ShowTextAt(128, 27, CF)

        ' A two-character `MODULO` goes into two adjacent boxes. A single character goes only into
        ' the right-hand box at x 560, so "7" lines up with the "2" of "12". Empty or longer
        ' values print nothing.
        If Len(MODULO) = 2 Then
            XX = Mid(MODULO, 1, 1)
            YY = Mid(MODULO, 2, 1)
            Pdf.ShowTextAt(544, 27, XX)
            Pdf.ShowTextAt(560, 27, YY)
        ElseIf Len(MODULO) = 1 Then
            XX = Mid(MODULO, 1, 1)
            Pdf.ShowTextAt(560, 27, XX)
        End If

        ' Each row shares one y coordinate. The second argument to `FormattaADestra` varies by
        ' column (11, 13, 15 or 16), while the last argument is always 2.
        Pdf.ShowTextAt(134, 76, FormattaADestra(Dato(261), 11, 2))
        Pdf.ShowTextAt(224, 76, FormattaADestra(Dato(262), 11, 2))
        Pdf.ShowTextAt(314, 76, FormattaADestra(Dato(263), 13, 2))
        Pdf.ShowTextAt(417, 76, FormattaADestra(Dato(264), 13, 2))

        Pdf.ShowTextAt(134, 112, FormattaADestra(Dato(271), 11, 2))
        Pdf.ShowTextAt(224, 112, FormattaADestra(Dato(272), 11, 2))
        Pdf.ShowTextAt(314, 112, FormattaADestra(Dato(273), 13, 2))
        Pdf.ShowTextAt(417, 112, FormattaADestra(Dato(274), 13, 2))
        ' Only the exact string "0" is blanked so that a zero does not appear in the box. A value
        ' such as "0,00" would still print.
        If Dato(275) = "0" Then Dato(275) = ""
        Pdf.ShowTextAt(518, 112, Dato(275))


        Pdf.ShowTextAt(134, 149, FormattaADestra(Dato(281), 11, 2))
        Pdf.ShowTextAt(224, 149, FormattaADestra(Dato(282), 11, 2))
        Pdf.ShowTextAt(314, 149, FormattaADestra(Dato(283), 13, 2))
        Pdf.ShowTextAt(417, 149, FormattaADestra(Dato(284), 13, 2))
        If Dato(285) = "0" Then Dato(285) = ""
        Pdf.ShowTextAt(518, 149, Dato(285))


        Pdf.ShowTextAt(134, 184, FormattaADestra(Dato(291), 11, 2))
        Pdf.ShowTextAt(224, 184, FormattaADestra(Dato(292), 11, 2))
        Pdf.ShowTextAt(314, 184, FormattaADestra(Dato(293), 11, 2))
        Pdf.ShowTextAt(417, 184, FormattaADestra(Dato(294), 11, 2))


        Pdf.ShowTextAt(134, 220, FormattaADestra(Dato(301), 13, 2))
        Pdf.ShowTextAt(224, 220, FormattaADestra(Dato(302), 13, 2))

        Pdf.ShowTextAt(134, 257, FormattaADestra(Dato(306), 13, 2))
        Pdf.ShowTextAt(241, 257, FormattaADestra(Dato(307), 13, 2))

        Pdf.ShowTextAt(370, 257, FormattaADestra(Dato(311), 13, 2))
        Pdf.ShowTextAt(474, 257, FormattaADestra(Dato(312), 13, 2))

        Pdf.ShowTextAt(134, 291, FormattaADestra(Dato(321), 11, 2))
        Pdf.ShowTextAt(218, 291, FormattaADestra(Dato(322), 11, 2))
        ' The empty-to-"0" step keeps `CBool` from throwing on an empty string. `CBool("1")` gives
        ' True and `CBool("0")` gives False, while any other non-numeric text except "True" or
        ' "False" raises `InvalidCastException`.
        If Prova Then Dato(323) = "1"
        If Len(Dato(323)) = 0 Then
            Dato(323) = "0"
        End If

        Pdf.ShowTextAt(300, 291, DaBooleanAX(CBool(Dato(323))))
        Pdf.ShowTextAt(338, 291, FormattaADestra(Dato(324), 11, 2))
        Pdf.ShowTextAt(424, 291, Dato(325))
        Pdf.ShowTextAt(494, 291, FormattaADestra(Dato(326), 11, 2))

        Pdf.ShowTextAt(134, 328, FormattaADestra(Dato(327), 11, 2))
        ' Same handling as entry 323. Under `Prova` the flag is always shown as true.
        If Prova Then Dato(328) = "1"
        If Len(Dato(328)) = 0 Then
            Dato(328) = "0"
        End If
        Pdf.ShowTextAt(239, 328, DaBooleanAX(CBool(Dato(328))))
        Pdf.ShowTextAt(288, 328, FormattaADestra(Dato(331), 11, 2))
        Pdf.ShowTextAt(391, 328, FormattaADestra(Dato(332), 11, 2))
        Pdf.ShowTextAt(497, 328, FormattaADestra(Dato(333), 11, 2))

        ' Odd indices in this block are printed as given. The even index beside each one is
        ' formatted as a number.
        Pdf.ShowTextAt(133, 352, Dato(341))
        Pdf.ShowTextAt(168, 352, FormattaADestra(Dato(342), 13, 2))
        Pdf.ShowTextAt(252, 352, Dato(343))
        Pdf.ShowTextAt(287, 352, FormattaADestra(Dato(344), 13, 2))
        Pdf.ShowTextAt(370, 352, Dato(345))
        Pdf.ShowTextAt(407, 352, FormattaADestra(Dato(346), 13, 2))

        Pdf.ShowTextAt(133, 376, Dato(347))
        Pdf.ShowTextAt(168, 376, FormattaADestra(Dato(348), 13, 2))
        Pdf.ShowTextAt(252, 376, Dato(349))
        Pdf.ShowTextAt(287, 376, FormattaADestra(Dato(350), 13, 2))
        Pdf.ShowTextAt(370, 376, Dato(351))
        Pdf.ShowTextAt(407, 376, FormattaADestra(Dato(352), 13, 2))


        Pdf.ShowTextAt(134, 400, FormattaADestra(Dato(361), 16, 2))
        Pdf.ShowTextAt(248, 400, FormattaADestra(Dato(362), 16, 2))
        Pdf.ShowTextAt(361, 400, FormattaADestra(Dato(363), 16, 2))
        Pdf.ShowTextAt(474, 400, FormattaADestra(Dato(364), 16, 2))

        Pdf.ShowTextAt(134, 424, FormattaADestra(Dato(365), 16, 2))
        Pdf.ShowTextAt(248, 424, FormattaADestra(Dato(366), 16, 2))
        Pdf.ShowTextAt(361, 424, FormattaADestra(Dato(367), 16, 2))
        Pdf.ShowTextAt(474, 424, FormattaADestra(Dato(368), 16, 2))

        Pdf.ShowTextAt(134, 448, FormattaADestra(Dato(369), 16, 2))
        Pdf.ShowTextAt(248, 448, FormattaADestra(Dato(370), 16, 2))
        Pdf.ShowTextAt(361, 448, FormattaADestra(Dato(371), 16, 2))
        Pdf.ShowTextAt(474, 448, FormattaADestra(Dato(372), 16, 2))

        Pdf.ShowTextAt(134, 472, FormattaADestra(Dato(373), 16, 2))
        Pdf.ShowTextAt(248, 472, FormattaADestra(Dato(374), 16, 2))
        ' Entries 375 and 376 are printed raw, unlike the formatted amounts earlier in this block.
        Pdf.ShowTextAt(361, 472, Dato(375))
        Pdf.ShowTextAt(474, 472, Dato(376))

        Pdf.ShowTextAt(134, 496, FormattaADestra(Dato(377), 16, 2))
        Pdf.ShowTextAt(248, 496, FormattaADestra(Dato(378), 16, 2))

        Pdf.ShowTextAt(129, 532, Dato(391))
        Pdf.ShowTextAt(173, 532, FormattaADestra(Dato(392), 12, 2))
        Pdf.ShowTextAt(248, 532, FormattaADestra(Dato(393), 15, 2))
        Pdf.ShowTextAt(353, 532, FormattaADestra(Dato(394), 11, 2))
        If Dato(395) = "0" Then Dato(395) = ""
        Pdf.ShowTextAt(446, 532, Dato(395))
        Pdf.ShowTextAt(483, 532, FormattaADestra(Dato(396), 11, 2))
        If Dato(397) = "0" Then Dato(397) = ""
        Pdf.ShowTextAt(134, 556, Dato(397))
        Pdf.ShowTextAt(218, 556, FormattaADestra(Dato(398), 11, 2))
        Pdf.ShowTextAt(333, 556, Dato(399))

        Pdf.ShowTextAt(129, 586, Dato(411))
        Pdf.ShowTextAt(173, 586, FormattaADestra(Dato(412), 11, 2))
        Pdf.ShowTextAt(270, 586, FormattaADestra(Dato(413), 11, 2))
        Pdf.ShowTextAt(380, 586, FormattaADestra(Dato(414), 11, 2))

        ' Under `Prova`, `Now` is stored as a string using the current culture, which `IsDate` and
        ' `CDate` then parse back. Invalid or empty dates print nothing. For example, 5 March
        ' prints "05", "03" and the four-digit year, two points lower than the rest of the row.
        If Prova Then Dato(415) = Now
        If Len(Dato(415)) > 0 Then
            If IsDate(Dato(415)) Then
                Pdf.ShowTextAt(481, 588, Format(CDate(Dato(415)).Day, "00"))
                Pdf.ShowTextAt(512, 588, Format(CDate(Dato(415)).Month, "00"))
                Pdf.ShowTextAt(536, 588, CDate(Dato(415)).Year)
            End If
        End If

        Pdf.ShowTextAt(125, 640, FormattaADestra(Dato(416), 11, 2))
        Pdf.ShowTextAt(228, 640, FormattaADestra(Dato(417), 11, 2))
        Pdf.ShowTextAt(330, 640, FormattaADestra(Dato(418), 11, 2))
        Pdf.ShowTextAt(433, 640, FormattaADestra(Dato(419), 11, 2))
        Pdf.ShowTextAt(537, 640, Dato(420))

        Pdf.ShowTextAt(125, 675, FormattaADestra(Dato(421), 11, 2))
        Pdf.ShowTextAt(228, 675, FormattaADestra(Dato(422), 11, 2))
        Pdf.ShowTextAt(330, 675, FormattaADestra(Dato(423), 11, 2))
        Pdf.ShowTextAt(433, 675, Dato(424))


        ' These last three entries are printed unformatted.
        Pdf.ShowTextAt(130, 712, Dato(425))
        Pdf.ShowTextAt(266, 712, Dato(426))
        Pdf.ShowTextAt(404, 712, Dato(427))


        ' Nothing else is drawn after this point, because the finished document is passed to
        ' `SalvaFile`.
        SalvaFile(Pdf)
    End Sub

End Class
