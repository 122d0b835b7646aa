' Fills the sixth page of a PDF form template. It opens 6.pdf from PathModelli with a licensed
' PDFDocument4 and selects one font. It writes the CF and MODULO header values, then prints
' entries 431 to 522 of Dato at fixed page coordinates, section by section down the page as y
' grows. Several entries of the caller's Dato array are changed in place before printing, and
' arrays are passed by reference, so the caller sees those changes. When BasCostanti.Prova is
' true, some entries are overwritten with sample values. The finished document is handed to
' SalvaFile.
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario

    'FOGLIO 6
    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim objPdf As PDFDocument4
        Dim numFont As Integer
        Dim colonna2 As Short
        Dim Testo1 As String
        Dim Testo2 As String

        ' The object is licensed and the template is opened before any font or text call, so every
        ' ShowTextAt below draws onto the opened page.
        objPdf = New PDFDocument4Class()
        Testo1 = ""
        Testo2 = ""

        Call objPdf.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")
        Call objPdf.Open(PathModelli & "\" & "6.pdf", "")
        ' AddFont returns a handle, and UseFont selects it at size 8. Every text on this page uses
        ' this one font, since UseFont is never called again.
        numFont = objPdf.AddFont("Lucida Console", False, False, False, False, 1)
        Call objPdf.UseFont(numFont, 8)
        'CF
        Call objPdf.ShowTextAt(128, 27, CF)
        ' MODULO is printed one character per box, at x 544 and x 560. For example, "12" puts "1"
        ' at 544 and "2" at 560, while "7" goes only into the right box at 560. An empty value, or
        ' one longer than two characters, prints nothing.
        If Len(MODULO) = 2 Then
            Testo1 = Mid(MODULO, 1, 1)
            Testo2 = Mid(MODULO, 2, 1)
            Call objPdf.ShowTextAt(544, 27, Testo1)
            Call objPdf.ShowTextAt(560, 27, Testo2)
        ElseIf Len(MODULO) = 1 Then
            Testo1 = Mid(MODULO, 1, 1)
            Call objPdf.ShowTextAt(560, 27, Testo1)
        End If

        '-------------------------------------------------------------------------------------
        '3 QUADRO ELPRO
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 75, FormattaADestra(Dato(431), 11, 2))
        ' A value of exactly "0" is blanked so its box stays empty, and the blank is written back
        ' into Dato. Other zero forms such as "00" are printed as they are.
        If Dato(432) = "0" Then Dato(432) = ""
        Call objPdf.ShowTextAt(238, 75, Dato(432))
        Call objPdf.ShowTextAt(274, 75, FormattaADestra(Dato(433), 11, 2))
        If Dato(434) = "0" Then Dato(434) = ""
        Call objPdf.ShowTextAt(353, 75, Dato(434))
        Call objPdf.ShowTextAt(392, 75, FormattaADestra(Dato(435), 11, 2))
        If Dato(436) = "0" Then Dato(436) = ""
        Call objPdf.ShowTextAt(468, 75, Dato(436))
        Call objPdf.ShowTextAt(503, 75, FormattaADestra(Dato(437), 11, 2))


        '-------------------------------------------------------------------------------------
        '5 TOTALI
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 111, FormattaADestra(Dato(438), 11, 2)) ' Detrazioni per oneri e spese per familiari a carico
        Call objPdf.ShowTextAt(239, 111, FormattaADestra(Dato(439), 11, 2)) ' Detraz per premi di assicurazione per rischi calamita'
        Call objPdf.ShowTextAt(337, 111, FormattaADestra(Dato(440), 13, 2)) ' Detraz spese sostenute per altri esami medici o visite specialistiche ai sensi dell’art. 10 comma 1
        Call objPdf.ShowTextAt(438, 111, FormattaADestra(Dato(441), 13, 2)) ' Tot detraz eseguite in via principale
        '-------------------------------------------------------------------------------------
        '6 DETRAZIONI FISCALI DA LAVORO DIPENDENTE
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 147, FormattaADestra(Dato(442), 11, 2))
        Call objPdf.ShowTextAt(240, 147, Dato(443))
        ' In Prova mode this flag is forced to "1". Otherwise an empty value becomes "0", so after
        ' these two lines DaBooleanAX never receives an empty string.
        If BasCostanti.Prova Then Dato(444) = "1"
        If Len(Dato(444)) = 0 Then Dato(444) = "0"
        Call objPdf.ShowTextAt(340, 147, DaBooleanAX(Dato(444)))

        '-------------------------------------------------------------------------------------
        '8 QUADRO B
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(125, 184, FormattaADestra(Dato(455), 11, 2))
        Call objPdf.ShowTextAt(190, 184, FormattaADestra(Dato(456), 11, 2))
        Call objPdf.ShowTextAt(255, 184, FormattaADestra(Dato(457), 11, 2))
        Call objPdf.ShowTextAt(334, 184, FormattaADestra(Dato(458), 11, 2))
        Call objPdf.ShowTextAt(413, 184, FormattaADestra(Dato(459), 11, 2))
        Call objPdf.ShowTextAt(492, 184, FormattaADestra(Dato(460), 11, 2))
        '-------------------------------------------------------------------------------------
        '9 QUADRO VERSAMENTI IN ACCONTO
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(125, 220, FormattaADestra(Dato(461), 11, 2))
        Call objPdf.ShowTextAt(211, 220, Dato(462))
        Call objPdf.ShowTextAt(290, 220, FormattaADestra(Dato(463), 11, 2))
        Call objPdf.ShowTextAt(369, 220, FormattaADestra(Dato(464), 11, 2))
        Call objPdf.ShowTextAt(449, 220, Dato(465))
        '-------------------------------------------------------------------------------------
        '10 CREDITI PER PAGAMENTI EFFETTUATI
        '-------------------------------------------------------------------------------------
        If Dato(466) = "0" Then Dato(466) = ""
        Call objPdf.ShowTextAt(125, 256, Dato(466))
        Call objPdf.ShowTextAt(151, 256, FormattaADestra(Dato(467), 4, 2))
        If Dato(468) = "0" Then Dato(468) = ""
        Call objPdf.ShowTextAt(206, 256, Dato(468))
        Call objPdf.ShowTextAt(232, 256, FormattaADestra(Dato(469), 4, 2))
        Call objPdf.ShowTextAt(299, 256, Dato(470))
        Call objPdf.ShowTextAt(342, 256, FormattaADestra(Dato(471), 9, 2))
        Call objPdf.ShowTextAt(414, 256, FormattaADestra(Dato(472), 11, 2))

        '-------------------------------------------------------------------------------------
        '11 QUADRO DA
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 304, FormattaADestra(Dato(473), 11, 2))
        Call objPdf.ShowTextAt(230, 304, FormattaADestra(Dato(474), 11, 2))
        Call objPdf.ShowTextAt(325, 304, FormattaADestra(Dato(475), 11, 2))
        ' Prova mode sets both 476 and 477 to "1". The empty check on Dato(475) runs afterwards,
        ' so when that amount is empty the flag becomes "0" even in Prova mode.
        If BasCostanti.Prova Then Dato(476) = "1"
        If BasCostanti.Prova Then Dato(477) = "1"
        If Len(Dato(475)) = 0 Then Dato(476) = "0"
        Call objPdf.ShowTextAt(431, 304, DaBooleanAX(Dato(476)))
        Call objPdf.ShowTextAt(475, 304, Dato(477))
        Call objPdf.ShowTextAt(509, 304, FormattaADestra(Dato(478), 10, 2))
        '-------------------------------------------------------------------------------------
        '12 RECUPERO STORICO
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 341, FormattaADestra(Dato(481), 13, 2))
        Call objPdf.ShowTextAt(253, 341, FormattaADestra(Dato(482), 13, 2))
        Call objPdf.ShowTextAt(375, 341, FormattaADestra(Dato(483), 13, 2))
        '-------------------------------------------------------------------------------------
        '13 MODELLO DI PAGAMENTO
        '-------------------------------------------------------------------------------------
        If Dato(484) = "0" Then Dato(484) = ""
        Call objPdf.ShowTextAt(136, 365, Dato(484))
        Call objPdf.ShowTextAt(176, 365, FormattaADestra(Dato(485), 11, 2))
        Call objPdf.ShowTextAt(270, 365, Dato(486))
        Call objPdf.ShowTextAt(307, 365, FormattaADestra(Dato(487), 11, 2))
        Call objPdf.ShowTextAt(398, 365, FormattaADestra(Dato(488), 11, 2))
        ' Dato(489) holds two parts joined by a hyphen, and Prova mode replaces it with a two-part
        ' sample.
        If BasCostanti.Prova Then Dato(489) = "XX-XX"


        ' A value of exactly "-" prints nothing. A value with no hyphen also prints nothing,
        ' because colonna2 stays 0.
        If Dato(489) = "-" Then
        Else
            ' colonna2 is the position of the first hyphen. For "3-15", colonna2 is 2, so the left
            ' part is "3" (printed at x 498) and the right part is "15" (trimmed, printed at x
            ' 521).
            colonna2 = InStr(1, Dato(489), "-")
            If colonna2 > 0 Then
                ' When the left part is "0", the whole Dato(489) is cleared, so both Mid calls
                ' that follow return empty strings. For example, "0-5" prints neither "0" nor "5".
                If Mid(Dato(489), 1, colonna2 - 1) = "0" Then Dato(489) = ""
                Call objPdf.ShowTextAt(498, 365, Mid(Dato(489), 1, colonna2 - 1))
                ' Mid with length 255 takes everything after the first hyphen, up to 255
                ' characters. Trim removes spaces around the second part.
                Call objPdf.ShowTextAt(521, 365, Trim(Mid(Dato(489), colonna2 + 1, 255)))
            End If
        End If
        ' This code box gets the same "0"-to-blank rule before it goes through FormattaADestra
        ' with 5.
        If Dato(490) = "0" Then Dato(490) = ""
        Call objPdf.ShowTextAt(129, 388, FormattaADestra(Dato(490), 5, 2))
        Call objPdf.ShowTextAt(173, 388, FormattaADestra(Dato(491), 11, 2))
        Call objPdf.ShowTextAt(270, 388, Dato(492))

        '-------------------------------------------------------------------------------------
        '14
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(137, 424, FormattaADestra(Dato(496), 13, 2))
        Call objPdf.ShowTextAt(250, 424, FormattaADestra(Dato(497), 13, 2))
        Call objPdf.ShowTextAt(369, 424, FormattaADestra(Dato(498), 13, 2))
        Call objPdf.ShowTextAt(475, 424, FormattaADestra(Dato(499), 13, 2))
        Call objPdf.ShowTextAt(137, 448, FormattaADestra(Dato(500), 13, 2))
        Call objPdf.ShowTextAt(250, 448, FormattaADestra(Dato(501), 13, 2))
        '-------------------------------------------------------------------------------------
        '15
        '-------------------------------------------------------------------------------------
        Call objPdf.ShowTextAt(126, 496, FormattaADestra(Dato(511), 13, 2))
        Call objPdf.ShowTextAt(239, 496, FormattaADestra(Dato(512), 13, 2))
        Call objPdf.ShowTextAt(356, 496, FormattaADestra(Dato(513), 13, 2))
        Call objPdf.ShowTextAt(470, 496, FormattaADestra(Dato(514), 13, 2))
        ' Dato(515), Dato(521) and Dato(522) are printed raw, without FormattaADestra, unlike the
        ' other cells in these rows.
        Call objPdf.ShowTextAt(126, 520, Dato(515))
        Call objPdf.ShowTextAt(239, 520, FormattaADestra(Dato(516), 13, 2))
        Call objPdf.ShowTextAt(356, 520, FormattaADestra(Dato(517), 13, 2))
        Call objPdf.ShowTextAt(470, 520, FormattaADestra(Dato(518), 13, 2))
        Call objPdf.ShowTextAt(126, 544, FormattaADestra(Dato(519), 13, 2))
        Call objPdf.ShowTextAt(239, 544, FormattaADestra(Dato(520), 13, 2))
        Call objPdf.ShowTextAt(356, 544, Dato(521))
        Call objPdf.ShowTextAt(470, 544, Dato(522))

        ' The filled document is passed to SalvaFile. Nothing in this method closes objPdf itself.
        SalvaFile(objPdf)
    End Sub

End Class
