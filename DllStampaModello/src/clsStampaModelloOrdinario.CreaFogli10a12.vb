' Fills three fixed PDF templates, 10.pdf, 11.pdf and 12.pdf from the PathModelli folder, by
' stamping strings from a caller-supplied Dato array at fixed page coordinates. Each CreaFoglio
' method opens its own PDFDocument4 on its template and selects Lucida Console at size 8. It
' writes a shared header of CF and the one- or two-character MODULO, then places its own fixed
' Dato indices row by row, with ddi holding the current row's vertical coordinate, and finally
' hands the document to SalvaFile. When the class-level Prova flag is set, some entries are
' overwritten with sample values first, and because an array is passed as a reference those writes
' reach the caller's array.
Imports ZallaFenGestioneErrore.ClsErrori
Imports System.Windows.Forms
Imports System.Math
Imports PDFCreatorPilotLib
Imports ADODB
Imports System.Security.Cryptography

Partial Public Class clsStampaModelloOrdinario

    '3979
    Public Sub CreaFoglio10(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' Reads only indices 894 to 920 of Dato, so the array must have at least 921 elements or
        ' the first out-of-range read throws IndexOutOfRangeException; indices 912, 913 and 917 to
        ' 919 are not printed on this page.
        Dim pdfdocument4 As PDFCreatorPilotLib.PDFDocument4

        Dim ret As Integer
        Dim posizione As Short = 0
        Dim em As String = ""
        Dim dc As String = ""
        Dim ddi As Integer = 0

        ' Each call builds a fresh document, so no page state is shared between the CreaFoglio
        ' methods.
        pdfdocument4 = New PDFDocument4
        pdfdocument4.SetLicenseData("Licenziatario Esempio", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfdocument4.Open(PathModelli & "\10.pdf", "")
        ' AddFont returns a font handle, kept in ret, which UseFont needs in order to make Lucida
        ' Console at size 8 the font for all the ShowTextAt calls that follow in this method.
        ret = pdfdocument4.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        pdfdocument4.UseFont(ret, 8)
        pdfdocument4.ShowTextAt(128, 27, CF)
        ' MODULO is split into single characters so each lands in its own box: "07" puts "0" at x
        ' 544 and "7" at x 560, while "7" alone goes to x 560. A MODULO that is empty or longer
        ' than two characters prints nothing.
        If Len(MODULO) = 2 Then
            em = Mid(MODULO, 1, 1)
            dc = Mid(MODULO, 2, 1)
            pdfdocument4.ShowTextAt(544, 27, em)
            pdfdocument4.ShowTextAt(560, 27, dc)
        ElseIf Len(MODULO) = 1 Then
            em = Mid(MODULO, 1, 1)
            pdfdocument4.ShowTextAt(560, 27, em)
        End If


        '4060
        ddi = 87
        pdfdocument4.ShowTextAt(137, ddi, FormattaADestra(Dato(894), 23, 2))
        ' With Prova set, Dato(895) is overwritten with "1" before printing, and the change is
        ' also seen by the caller.
        If Prova = True Then
            Dato(895) = "1"
        End If
        ' An empty value becomes "0", which CBool turns into False, while "1" gives True; text
        ' that is neither numeric nor True/False still makes CBool throw InvalidCastException.
        If Len(Dato(895)) = 0 Then
            Dato(895) = "0"
        End If
        pdfdocument4.ShowTextAt(275, ddi, DaBooleanAX(CBool(Dato(895))))
        If Prova = True Then
            Dato(896) = "XX-XX"
        End If
        ' Dato(896) is split at its first hyphen into a left part, formatted at x 303, and a right
        ' part, trimmed at x 333. For "12-AB", InStr gives 3, so "12" and "AB" are printed. With
        ' no hyphen InStr gives 0, the left part is skipped and the whole string goes to x 333.
        ' "12-" prints only "12", and exactly "-" or an empty string prints nothing.
        If Dato(896) <> "-" Then
            posizione = InStr(1, Dato(896), "-")
            If posizione > 0 Then
                pdfdocument4.ShowTextAt(303, ddi, FormattaADestra(Mid(Dato(896), 1, posizione - 1), 4, 2))
            End If
            If posizione < Len(Dato(896)) Then
                pdfdocument4.ShowTextAt(333, ddi, Trim(Mid(Dato(896), posizione + 1, 255)))
            End If
        End If
        If Prova = True Then
            Dato(897) = "XX-XX"
        End If
        ' Same split as Dato(896), with the left part at x 364 and the right part at x 399.
        If Dato(897) <> "-" Then
            posizione = InStr(1, Dato(897), "-")
            If posizione > 0 Then
                pdfdocument4.ShowTextAt(364, ddi, FormattaADestra(Mid(Dato(897), 1, posizione - 1), 4, 2))
            End If
            If posizione < Len(Dato(897)) Then
                pdfdocument4.ShowTextAt(399, ddi, Trim(Mid(Dato(897), posizione + 1, 255)))
            End If
        End If
        pdfdocument4.ShowTextAt(445, ddi, FormattaADestra(Dato(898), 20, 2))

        '4130
        ddi = 125
        ' Rows at y 125 and 161 each print five consecutive Dato entries in the same five columns,
        ' all through FormattaADestra with arguments 11 and 2.
        pdfdocument4.ShowTextAt(137, ddi, FormattaADestra(Dato(899), 11, 2))
        pdfdocument4.ShowTextAt(223, ddi, FormattaADestra(Dato(900), 11, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(901), 11, 2))
        pdfdocument4.ShowTextAt(397, ddi, FormattaADestra(Dato(902), 11, 2))
        pdfdocument4.ShowTextAt(482, ddi, FormattaADestra(Dato(903), 11, 2))

        '4140
        ddi = 161
        pdfdocument4.ShowTextAt(137, ddi, FormattaADestra(Dato(904), 11, 2))
        pdfdocument4.ShowTextAt(223, ddi, FormattaADestra(Dato(905), 11, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(906), 11, 2))
        pdfdocument4.ShowTextAt(397, ddi, FormattaADestra(Dato(907), 11, 2))
        pdfdocument4.ShowTextAt(482, ddi, FormattaADestra(Dato(908), 11, 2))
        '4150
        ddi = 196
        ' This row uses only three columns, and its x positions 230 and 338 differ from those of
        ' the five-column rows above.
        pdfdocument4.ShowTextAt(137, ddi, FormattaADestra(Dato(909), 11, 2))
        pdfdocument4.ShowTextAt(230, ddi, FormattaADestra(Dato(910), 11, 2))
        pdfdocument4.ShowTextAt(338, ddi, FormattaADestra(Dato(911), 11, 2))
        '4180

        ddi = 243
        pdfdocument4.ShowTextAt(137, ddi, FormattaADestra(Dato(914), 20, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(915), 20, 2))
        ' Dato(916) is the only value on this sheet passed to FormattaADestra with arguments 7 and
        ' 3; the others use a second argument of 2.
        pdfdocument4.ShowTextAt(475, ddi, FormattaADestra(Dato(916), 7, 3))
        '4240
        pdfdocument4.ShowTextAt(137, 280, FormattaADestra(Dato(920), 11, 2))


        ' Saving is the last step, so every ShowTextAt for this sheet must come before it.
        SalvaFile(pdfdocument4)
    End Sub

    Public Sub CreaFoglio11(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' Reads Dato(1) to Dato(48) raw, with no FormattaADestra or boolean conversion, so each
        ' entry is printed exactly as stored and the array needs at least 49 elements.
        Dim pdfdocument4 As PDFCreatorPilotLib.PDFDocument4

        Dim ret As Integer
        Dim posizione As Short = 0
        Dim em As String = ""
        Dim dc As String = ""
        Dim ddi As Integer = 0

        pdfdocument4 = New PDFDocument4
        pdfdocument4.SetLicenseData("Licenziatario Esempio", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfdocument4.Open(PathModelli & "\11.pdf", "")
        ret = pdfdocument4.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        pdfdocument4.UseFont(ret, 8)
        pdfdocument4.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            em = Mid(MODULO, 1, 1)
            dc = Mid(MODULO, 2, 1)
            pdfdocument4.ShowTextAt(544, 27, em)
            pdfdocument4.ShowTextAt(560, 27, dc)
        ElseIf Len(MODULO) = 1 Then
            em = Mid(MODULO, 1, 1)
            pdfdocument4.ShowTextAt(560, 27, em)
        End If

        '6050 'AAAA
        ddi = 64
        ' The first row holds 19 cells, Dato(1) to Dato(19), spaced about 20 to 24 units apart
        ' from x 154 to x 544. The x values are written per cell rather than computed, so moving a
        ' cell means editing its own literal.
        pdfdocument4.ShowTextAt(154, ddi, Dato(1))
        pdfdocument4.ShowTextAt(176, ddi, Dato(2))
        pdfdocument4.ShowTextAt(199, ddi, Dato(3))
        pdfdocument4.ShowTextAt(221, ddi, Dato(4))
        pdfdocument4.ShowTextAt(243, ddi, Dato(5))
        pdfdocument4.ShowTextAt(263, ddi, Dato(6))
        pdfdocument4.ShowTextAt(285, ddi, Dato(7))
        pdfdocument4.ShowTextAt(307, ddi, Dato(8))
        pdfdocument4.ShowTextAt(327, ddi, Dato(9))
        pdfdocument4.ShowTextAt(349, ddi, Dato(10))
        pdfdocument4.ShowTextAt(373, ddi, Dato(11))
        pdfdocument4.ShowTextAt(394, ddi, Dato(12))
        pdfdocument4.ShowTextAt(415, ddi, Dato(13))
        pdfdocument4.ShowTextAt(438, ddi, Dato(14))
        pdfdocument4.ShowTextAt(458, ddi, Dato(15))
        pdfdocument4.ShowTextAt(481, ddi, Dato(16))
        pdfdocument4.ShowTextAt(501, ddi, Dato(17))
        pdfdocument4.ShowTextAt(523, ddi, Dato(18))
        pdfdocument4.ShowTextAt(544, ddi, Dato(19))

        '6060
        ddi = 88
        ' The second row starts one cell further left, at x 130, and holds 20 entries, Dato(20) to
        ' Dato(39), reusing the first row's x positions after that.
        pdfdocument4.ShowTextAt(130, ddi, Dato(20))
        pdfdocument4.ShowTextAt(154, ddi, Dato(21))
        pdfdocument4.ShowTextAt(176, ddi, Dato(22))
        pdfdocument4.ShowTextAt(199, ddi, Dato(23))
        pdfdocument4.ShowTextAt(221, ddi, Dato(24))
        pdfdocument4.ShowTextAt(243, ddi, Dato(25))
        pdfdocument4.ShowTextAt(263, ddi, Dato(26))
        pdfdocument4.ShowTextAt(285, ddi, Dato(27))
        pdfdocument4.ShowTextAt(307, ddi, Dato(28))
        pdfdocument4.ShowTextAt(327, ddi, Dato(29))
        pdfdocument4.ShowTextAt(349, ddi, Dato(30))
        pdfdocument4.ShowTextAt(373, ddi, Dato(31))
        pdfdocument4.ShowTextAt(394, ddi, Dato(32))
        pdfdocument4.ShowTextAt(415, ddi, Dato(33))
        pdfdocument4.ShowTextAt(438, ddi, Dato(34))
        pdfdocument4.ShowTextAt(458, ddi, Dato(35))
        pdfdocument4.ShowTextAt(481, ddi, Dato(36))
        pdfdocument4.ShowTextAt(501, ddi, Dato(37))
        pdfdocument4.ShowTextAt(523, ddi, Dato(38))
        pdfdocument4.ShowTextAt(544, ddi, Dato(39))
        '6070
        ddi = 109
        ' The third row holds Dato(40) to Dato(48); from x 198 on its positions sit one unit left
        ' of the rows above, and the last gap, 284 to 301, is narrower.
        pdfdocument4.ShowTextAt(130, ddi, Dato(40))
        pdfdocument4.ShowTextAt(154, ddi, Dato(41))
        pdfdocument4.ShowTextAt(176, ddi, Dato(42))
        pdfdocument4.ShowTextAt(198, ddi, Dato(43))
        pdfdocument4.ShowTextAt(220, ddi, Dato(44))
        pdfdocument4.ShowTextAt(242, ddi, Dato(45))
        pdfdocument4.ShowTextAt(262, ddi, Dato(46))
        pdfdocument4.ShowTextAt(284, ddi, Dato(47))
        pdfdocument4.ShowTextAt(301, ddi, Dato(48))

        ' As in CreaFoglio10, the document is saved only after every cell is placed.
        SalvaFile(pdfdocument4)
    End Sub

    Public Sub CreaFoglio12(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' Uses indices from 1 to 138, so Dato needs at least 139 elements; 22 to 28, 31, 40, 43 to
        ' 51, 63 to 70, 74 to 100 and 109 to 130 are not printed on this page.
        Dim pdfdocument4 As PDFCreatorPilotLib.PDFDocument4

        Dim ret As Integer
        Dim posizione As Short = 0
        Dim em As String = ""
        Dim dc As String = ""
        Dim ddi As Integer = 0

        pdfdocument4 = New PDFDocument4
        pdfdocument4.SetLicenseData("Licenziatario Esempio", "XXXXX-XXXXX-XXXXX-XXXXX")
        pdfdocument4.Open(PathModelli & "\12.pdf", "")
        ret = pdfdocument4.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        pdfdocument4.UseFont(ret, 8)
        pdfdocument4.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            em = Mid(MODULO, 1, 1)
            dc = Mid(MODULO, 2, 1)
            pdfdocument4.ShowTextAt(544, 27, em)
            pdfdocument4.ShowTextAt(560, 27, dc)
        ElseIf Len(MODULO) = 1 Then
            em = Mid(MODULO, 1, 1)
            pdfdocument4.ShowTextAt(560, 27, em)
        End If

        '6330 * DATI ANAGRAFICI..........................................
        ddi = 111
        ' Dato(1) here and Dato(6) at y 183 are printed raw at x 131, left of the main columns
        ' that start at x 168.
        pdfdocument4.ShowTextAt(131, ddi, Dato(1))
        '6350
        ddi = 146
        pdfdocument4.ShowTextAt(168, ddi, Dato(2))
        ' With Prova set, Dato(3) is forced to "1", so the page shows what DaBooleanAX returns for
        ' True.
        If Prova = True Then
            Dato(3) = "1"
        End If
        ' CBool("") throws, so an empty Dato(3) is turned into "0" (False) before conversion.
        If Len(Dato(3)) = 0 Then
            Dato(3) = "0"
        End If
        pdfdocument4.ShowTextAt(225, ddi, DaBooleanAX(CBool(Dato(3))))
        ' Most amounts on this page go through FormattaADestra with arguments 18 and 2 in three
        ' columns at x 168, 312 and 466, one row per ddi value.
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(4), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(5), 18, 2))
        '6360
        ddi = 183
        pdfdocument4.ShowTextAt(131, ddi, Dato(6))
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(7), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(8), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(9), 18, 2))
        '6370
        ddi = 219
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(10), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(11), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(12), 18, 2))
        '6380
        ddi = 255
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(13), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(14), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(15), 18, 2))
        '6390
        ddi = 292
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(16), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(17), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(18), 18, 2))
        '6400
        ddi = 327
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(19), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(20), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(21), 18, 2))
        '6440
        ddi = 363
        ' Dato(29), Dato(30), Dato(32) and Dato(33) are printed raw, without FormattaADestra,
        ' unlike the neighbouring rows.
        pdfdocument4.ShowTextAt(168, ddi, Dato(29))
        pdfdocument4.ShowTextAt(312, ddi, Dato(30))
        '6460
        ddi = 398
        pdfdocument4.ShowTextAt(168, ddi, Dato(32))
        pdfdocument4.ShowTextAt(312, ddi, Dato(33))
        '6470
        ddi = 435
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(34), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(35), 18, 2))
        ' Dato(36) gets the same Prova override as Dato(3), and its result is placed at x 464, two
        ' units left of the amount column.
        If Prova = True Then
            Dato(36) = "1"
        End If
        ' The same holds for Dato(36): an empty string is turned into "0".
        If Len(Dato(36)) = 0 Then
            Dato(36) = "0"
        End If
        pdfdocument4.ShowTextAt(464, ddi, DaBooleanAX(CBool(Dato(36))))

        '6490
        ddi = 471
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(37), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(38), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(39), 18, 2))
        '6520
        ddi = 508
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(41), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(42), 18, 2))
        '6550
        ddi = 534
        ' This row has no entry at x 168: Dato(52) is printed raw at x 312 and Dato(53) is
        ' formatted at x 466.
        pdfdocument4.ShowTextAt(312, ddi, Dato(52))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(53), 18, 2))
        '6560
        ddi = 557
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(54), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(55), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(56), 18, 2))
        '6570
        ddi = 581
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(57), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(58), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(59), 18, 2))
        '6580
        ddi = 603
        pdfdocument4.ShowTextAt(168, ddi, FormattaADestra(Dato(60), 18, 2))
        pdfdocument4.ShowTextAt(312, ddi, FormattaADestra(Dato(61), 18, 2))
        pdfdocument4.ShowTextAt(466, ddi, FormattaADestra(Dato(62), 18, 2))

        '6660
        ddi = 637
        ' From here the columns shift to x 140, 291 and 444, and Dato(71) to Dato(73) are printed
        ' raw.
        pdfdocument4.ShowTextAt(140, ddi, Dato(71))
        pdfdocument4.ShowTextAt(291, ddi, Dato(72))
        pdfdocument4.ShowTextAt(444, ddi, Dato(73))
        '6720
        ddi = 685
        pdfdocument4.ShowTextAt(140, ddi, Dato(101))
        ' Rows at y 685 and 709 each pair a raw entry at x 140 with three values formatted with
        ' arguments 13 and 2 at x 291, 377 and 477.
        pdfdocument4.ShowTextAt(291, ddi, FormattaADestra(Dato(102), 13, 2))
        pdfdocument4.ShowTextAt(377, ddi, FormattaADestra(Dato(103), 13, 2))
        pdfdocument4.ShowTextAt(477, ddi, FormattaADestra(Dato(104), 13, 2))
        '6740
        ddi = 709
        pdfdocument4.ShowTextAt(140, ddi, Dato(105))
        pdfdocument4.ShowTextAt(291, ddi, FormattaADestra(Dato(106), 13, 2))
        pdfdocument4.ShowTextAt(377, ddi, FormattaADestra(Dato(107), 13, 2))
        pdfdocument4.ShowTextAt(477, ddi, FormattaADestra(Dato(108), 13, 2))
        '6760
        ddi = 760
        ' The last two rows use four columns at x 157, 257, 396 and 490, formatted with arguments
        ' 11 and 2, and cover Dato(131) to Dato(138).
        pdfdocument4.ShowTextAt(157, ddi, FormattaADestra(Dato(131), 11, 2))
        pdfdocument4.ShowTextAt(257, ddi, FormattaADestra(Dato(132), 11, 2))
        pdfdocument4.ShowTextAt(396, ddi, FormattaADestra(Dato(133), 11, 2))
        pdfdocument4.ShowTextAt(490, ddi, FormattaADestra(Dato(134), 11, 2))
        '6770
        ddi = 796
        pdfdocument4.ShowTextAt(157, ddi, FormattaADestra(Dato(135), 11, 2))
        pdfdocument4.ShowTextAt(257, ddi, FormattaADestra(Dato(136), 11, 2))
        pdfdocument4.ShowTextAt(396, ddi, FormattaADestra(Dato(137), 11, 2))
        pdfdocument4.ShowTextAt(490, ddi, FormattaADestra(Dato(138), 11, 2))


        ' Saving follows the last row, so any new field must be placed above this call.
        SalvaFile(pdfdocument4)
    End Sub

End Class
