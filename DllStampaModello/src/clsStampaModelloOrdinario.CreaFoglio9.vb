' Fills a fixed PDF page template with one set of form values and hands the result to the class's
' SalvaFile. The values come from the string array Dato, indices 801 through 893, which are drawn
' row by row at hard-coded x/y positions. Amounts pass through BasCostanti.FormattaADestra, yes/no
' fields through BasCostanti.DaBooleanAX, dates are split into day, month and year cells, and
' "code-code" values are split at the dash into two cells. When BasCostanti.Prova is set, many
' fields are first overwritten with sample values so every cell shows something. Several fields
' are rewritten in place before drawing, and the caller sees those changes.
Imports ADODB
Imports PDFCreatorPilotLib
Imports System.Windows.Forms
Imports ZallaFenGestioneErrore.clsGestErrore

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato must have an upper bound of at least 893, or the first out-of-range index throws. Dato
    ''' is passed ByVal, but only the array reference is copied, so the "0"-to-empty rewrites and
    ''' the Prova sample values stay in the caller's array after return. PROGRESSIVO is accepted but
    ''' not read here.
    ''' </summary>
    Sub CreaFoglio9(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)
        Dim Documento As PDFDocument4
        Dim xFont As Integer
        Dim Codice As Short

        Dim M1 As String
        Dim M2 As String

        Dim nPosY As Integer


        M1 = ""
        M2 = ""
        nPosY = 0

        ' SetLicenseData is called on the new document before Open loads the template, and all
        ' later text is drawn over the template's existing content.
        Documento = New PDFDocument4

        Documento.SetLicenseData("ZallaFen", "XXXXX-XXXXX-XXXXX-XXXXX")

        ' The template path is PathModelli plus "\9.pdf", with an empty second argument to Open.
        Documento.Open(PathModelli & "\9.pdf", "")

        ' Lucida Console is a fixed-width font, so strings of equal length take the same width on
        ' the page and fixed-length formatted amounts line up under each other. Every field below
        ' uses this one font at size 8.
        xFont = Documento.AddFont("Lucida Console", False, False, False, False, 1)

        Documento.UseFont(xFont, 8)


        Documento.ShowTextAt(128, 27, CF)

        ' The module number fills two single-character cells. "12" puts "1" at x 544 and "2" at x
        ' 560. A one-character value such as "7" goes only into the right cell at 560, so it sits
        ' in the units position. Any other length, including empty, prints nothing.
        If Len(MODULO) = 2 Then
            M1 = Mid(MODULO, 1, 1)
            M2 = Mid(MODULO, 2, 1)

            Documento.ShowTextAt(544, 27, M1)

            Documento.ShowTextAt(560, 27, M2)
        ElseIf Len(MODULO) = 1 Then
            M1 = Mid(MODULO, 1, 1)
            Documento.ShowTextAt(560, 27, M1)
        End If

        ' Each block sets nPosY once for a printed row, and each ShowTextAt in the block uses a
        ' fixed x for its column. The second and third arguments to FormattaADestra vary by field,
        ' so they should be copied from a neighbouring field of the same kind, not from this row.
        nPosY = 87
        Documento.ShowTextAt(137, nPosY, BasCostanti.FormattaADestra(Dato(801), 11, 2))
        Documento.ShowTextAt(223, nPosY, BasCostanti.FormattaADestra(Dato(802), 11, 2))
        Documento.ShowTextAt(309, nPosY, BasCostanti.FormattaADestra(Dato(803), 11, 2))
        Documento.ShowTextAt(396, nPosY, BasCostanti.FormattaADestra(Dato(804), 11, 2))
        Documento.ShowTextAt(482, nPosY, BasCostanti.FormattaADestra(Dato(805), 11, 2))


        nPosY = 112
        Documento.ShowTextAt(137, nPosY, BasCostanti.FormattaADestra(Dato(806), 11, 2))
        Documento.ShowTextAt(223, nPosY, BasCostanti.FormattaADestra(Dato(807), 11, 2))
        Documento.ShowTextAt(301, nPosY, BasCostanti.FormattaADestra(Dato(808), 7, 3))
        Documento.ShowTextAt(396, nPosY, BasCostanti.FormattaADestra(Dato(809), 11, 2))
        Documento.ShowTextAt(482, nPosY, BasCostanti.FormattaADestra(Dato(810), 11, 2))


        nPosY = 136
        Documento.ShowTextAt(137, nPosY, BasCostanti.FormattaADestra(Dato(811), 11, 2))
        Documento.ShowTextAt(223, nPosY, BasCostanti.FormattaADestra(Dato(812), 11, 2))
        Documento.ShowTextAt(309, nPosY, BasCostanti.FormattaADestra(Dato(813), 11, 2))


        nPosY = 181
        ' In Prova mode the current date and time is stored as the field's text, so the date cells
        ' below always print.
        If BasCostanti.Prova Then Dato(814) = Now()
        ' The Len check and IsDate guard CDate, which would throw on empty or unparseable text. A
        ' value that fails either check leaves all three date cells blank. Day and month are
        ' formatted as two digits, so day 5 prints "05", and the year prints in full.
        If Len(Dato(814)) > 0 Then
            If IsDate(Dato(814)) Then
                Documento.ShowTextAt(135, nPosY, Format(CDate(Dato(814)).Day, "00"))
                Documento.ShowTextAt(157, nPosY, Format(CDate(Dato(814)).Month, "00"))
                Documento.ShowTextAt(176, nPosY, CStr(CDate(Dato(814)).Year))
            End If
        End If

        If BasCostanti.Prova Then Dato(815) = Now()
        If Len(Dato(815)) > 0 Then
            If IsDate(Dato(815)) Then
                Documento.ShowTextAt(218, nPosY, Format(CDate(Dato(815)).Day, "00"))
                Documento.ShowTextAt(241, nPosY, Format(CDate(Dato(815)).Month, "00"))
                Documento.ShowTextAt(263, nPosY, CStr(CDate(Dato(815)).Year))
            End If
        End If

        Documento.ShowTextAt(308, nPosY, BasCostanti.FormattaADestra(Dato(816), 11, 2))
        ' A literal "0" is turned into an empty string so a zero count leaves the cell blank
        ' instead of printing a zero. The same rule is repeated for other fields below.
        If Dato(817) = "0" Then Dato(817) = ""
        Documento.ShowTextAt(393, nPosY, Dato(817))
        If BasCostanti.Prova Then Dato(818) = "1"
        ' CBool on an empty string throws, so a missing flag is first set to "0". CBool then reads
        ' "0" as False and "1" (the Prova value) as True before DaBooleanAX turns it into the
        ' printed mark.
        If Len(Dato(818)) = 0 Then
            Dato(818) = "0"
        End If
        Documento.ShowTextAt(438, nPosY, BasCostanti.DaBooleanAX(CBool(Dato(818))))
        Documento.ShowTextAt(469, nPosY, Dato(819))

        nPosY = 234
        If BasCostanti.Prova Then Dato(820) = "XX-XX"
        ' A value of exactly "-" means both halves are empty and is skipped entirely. Codice is
        ' the 1-based position of the first dash, or 0 if there is none.
        If Dato(820) <> "-" Then
            Codice = InStr(1, Dato(820), "-")
            If Codice > 0 Then
                ' For "12-3", Codice is 3. The left part Mid(..,1,2) is "12" and prints in the
                ' first cell, and because 3 < Len 4 the right part Mid(..,4,255) is "3" and prints
                ' in the second cell. If a half is exactly "0", the field is emptied before
                ' printing, so that cell prints blank.
                If Mid(Dato(820), 1, Codice - 1) = "0" Then Dato(820) = ""
                Documento.ShowTextAt(131, nPosY, Mid(Dato(820), 1, Codice - 1))
            End If
            ' With no dash, Codice is 0, so the left cell is skipped and a non-empty value such as
            ' "7" prints whole in the right cell. An empty value fails 0 < 0 and prints nothing. A
            ' trailing dash, as in "4-", also fails this test. The 255 length simply takes the
            ' rest of the string.
            If Codice < Len(Dato(820)) Then
                If Trim(Mid(Dato(820), Codice + 1, 255)) = "0" Then Dato(820) = ""
                Documento.ShowTextAt(153, nPosY, Trim(Mid(Dato(820), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(821) = "XX-XX"
        If Dato(821) <> "-" Then
            Codice = InStr(1, Dato(821), "-")
            If Codice > 0 Then
                If Mid(Dato(821), 1, Codice - 1) = "0" Then Dato(821) = ""
                Documento.ShowTextAt(176, nPosY, Mid(Dato(821), 1, Codice - 1))
            End If
            If Codice < Len(Dato(821)) Then
                If Trim(Mid(Dato(821), Codice + 1, 255)) = "0" Then Dato(821) = ""
                Documento.ShowTextAt(204, nPosY, Trim(Mid(Dato(821), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(822) = "XX-XX"
        If Dato(822) <> "-" Then
            Codice = InStr(1, Dato(822), "-")
            If Codice > 0 Then
                If Mid(Dato(822), 1, Codice - 1) = "0" Then Dato(822) = ""
                Documento.ShowTextAt(227, nPosY, Mid(Dato(822), 1, Codice - 1))
            End If
            If Codice < Len(Dato(822)) Then
                If Trim(Mid(Dato(822), Codice + 1, 255)) = "0" Then Dato(822) = ""
                Documento.ShowTextAt(254, nPosY, Trim(Mid(Dato(822), Codice + 1, 255)))
            End If
        End If
        ' Between the split-code cells and the amounts, this row mixes formatted numbers with
        ' fields printed as-is. Fields printed as-is get no zero blanking unless a preceding line
        ' applies it.
        Documento.ShowTextAt(274, nPosY, BasCostanti.FormattaADestra(Dato(823), 4, 3))
        Documento.ShowTextAt(332, nPosY, BasCostanti.FormattaADestra(Dato(824), 11, 2))
        Documento.ShowTextAt(418, nPosY, Dato(825))
        If Dato(826) = "0" Then Dato(826) = ""
        Documento.ShowTextAt(439, nPosY, Dato(826))
        If Dato(827) = "0" Then Dato(827) = ""
        Documento.ShowTextAt(458, nPosY, Dato(827))
        Documento.ShowTextAt(488, nPosY, BasCostanti.FormattaADestra(Dato(828), 11, 2))

        nPosY = 283
        ' Every field on this row is drawn directly or through FormattaADestra, with no blanking
        ' or Prova override, so empty strings just leave the cells empty.
        Documento.ShowTextAt(135, nPosY, Dato(829))
        Documento.ShowTextAt(170, nPosY, BasCostanti.FormattaADestra(Dato(830), 11, 2))
        Documento.ShowTextAt(264, nPosY, Dato(831))
        Documento.ShowTextAt(294, nPosY, BasCostanti.FormattaADestra(Dato(832), 11, 2))
        Documento.ShowTextAt(387, nPosY, Dato(833))
        Documento.ShowTextAt(431, nPosY, Dato(834))

        nPosY = 341
        If BasCostanti.Prova Then Dato(835) = "XX-XX"
        If Dato(835) <> "-" Then
            Codice = InStr(1, Dato(835), "-")
            If Codice > 0 Then
                If Mid(Dato(835), 1, Codice - 1) = "0" Then Dato(835) = ""
                Documento.ShowTextAt(135, nPosY, Mid(Dato(835), 1, Codice - 1))
            End If
            If Codice < Len(Dato(835)) Then
                If Trim(Mid(Dato(835), Codice + 1, 255)) = "0" Then Dato(835) = ""
                Documento.ShowTextAt(157, nPosY, Trim(Mid(Dato(835), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(836) = "XX-XX"
        If Dato(836) <> "-" Then
            Codice = InStr(1, Dato(836), "-")
            If Codice > 0 Then
                If Mid(Dato(836), 1, Codice - 1) = "0" Then Dato(836) = ""
                Documento.ShowTextAt(176, nPosY, Mid(Dato(836), 1, Codice - 1))
            End If
            If Codice < Len(Dato(836)) Then
                If Trim(Mid(Dato(836), Codice + 1, 255)) = "0" Then Dato(836) = ""
                Documento.ShowTextAt(212, nPosY, Trim(Mid(Dato(836), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(837) = "XX-XX"
        If Dato(837) <> "-" Then
            Codice = InStr(1, Dato(837), "-")
            If Codice > 0 Then
                If Mid(Dato(837), 1, Codice - 1) = "0" Then Dato(837) = ""
                Documento.ShowTextAt(238, nPosY, Mid(Dato(837), 1, Codice - 1))
            End If
            If Codice < Len(Dato(837)) Then
                If Trim(Mid(Dato(837), Codice + 1, 255)) = "0" Then Dato(837) = ""
                Documento.ShowTextAt(261, nPosY, Trim(Mid(Dato(837), Codice + 1, 255)))
            End If
        End If
        Documento.ShowTextAt(281, nPosY, BasCostanti.FormattaADestra(Dato(838), 4, 3))
        Documento.ShowTextAt(336, nPosY, BasCostanti.FormattaADestra(Dato(839), 11, 2))
        Documento.ShowTextAt(423, nPosY, BasCostanti.FormattaADestra(Dato(840), 11, 2))
        Documento.ShowTextAt(500, nPosY, Dato(841))
        If Dato(842) = "0" Then Dato(842) = ""
        Documento.ShowTextAt(523, nPosY, Dato(842))
        If Dato(843) = "0" Then Dato(843) = ""
        Documento.ShowTextAt(543, nPosY, Dato(843))

        nPosY = 378
        ' The amounts on this row use a formatting length of 13 instead of the 11 used on most
        ' rows, and the x positions are spaced to suit that wider text.
        Documento.ShowTextAt(135, nPosY, BasCostanti.FormattaADestra(Dato(844), 13, 2))
        Documento.ShowTextAt(243, nPosY, Dato(845))
        Documento.ShowTextAt(286, nPosY, BasCostanti.FormattaADestra(Dato(846), 13, 2))
        If Dato(847) = "0" Then Dato(847) = ""
        ' Dato(847) is blanked on "0" before it reaches FormattaADestra, so what gets formatted is
        ' the empty string, not a zero.
        Documento.ShowTextAt(379, nPosY, BasCostanti.FormattaADestra(Dato(847), 4, 3))
        Documento.ShowTextAt(433, nPosY, BasCostanti.FormattaADestra(Dato(848), 13, 2))


        nPosY = 427
        Documento.ShowTextAt(135, nPosY, BasCostanti.FormattaADestra(Dato(849), 11, 2))
        Documento.ShowTextAt(217, nPosY, Dato(850))
        Documento.ShowTextAt(251, nPosY, BasCostanti.FormattaADestra(Dato(851), 11, 2))
        Documento.ShowTextAt(339, nPosY, Dato(852))
        Documento.ShowTextAt(384, nPosY, Dato(853))

        nPosY = 473
        ' Both flags on this row get the Prova override and the empty-to-"0" default before any
        ' CBool call, for the same reason as the flag above.
        If BasCostanti.Prova Then Dato(854) = "1"
        If BasCostanti.Prova Then Dato(855) = "1"
        If Len(Dato(854)) = 0 Then
            Dato(854) = "0"
        End If
        If Len(Dato(855)) = 0 Then
            Dato(855) = "0"
        End If
        Documento.ShowTextAt(134, nPosY, BasCostanti.DaBooleanAX(CBool(Dato(854))))
        Documento.ShowTextAt(186, nPosY, BasCostanti.DaBooleanAX(CBool(Dato(855))))
        Documento.ShowTextAt(237, nPosY, Dato(856))


        nPosY = 509
        If BasCostanti.Prova Then Dato(857) = "XX-XX"
        If Dato(857) <> "-" Then
            Codice = InStr(1, Dato(857), "-")
            If Codice > 0 Then
                If Mid(Dato(857), 1, Codice - 1) = "0" Then Dato(857) = ""
                Documento.ShowTextAt(135, nPosY, Mid(Dato(857), 1, Codice - 1))
            End If
            If Codice < Len(Dato(857)) Then
                If Trim(Mid(Dato(857), Codice + 1, 255)) = "0" Then Dato(857) = ""
                Documento.ShowTextAt(157, nPosY, Trim(Mid(Dato(857), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(858) = "XX-XX"
        If Dato(858) <> "-" Then
            Codice = InStr(1, Dato(858), "-")
            If Codice > 0 Then
                If Mid(Dato(858), 1, Codice - 1) = "0" Then Dato(858) = ""
                Documento.ShowTextAt(211, nPosY, Mid(Dato(858), 1, Codice - 1))
            End If
            If Codice < Len(Dato(858)) Then
                If Trim(Mid(Dato(858), Codice + 1, 255)) = "0" Then Dato(858) = ""
                Documento.ShowTextAt(231, nPosY, Trim(Mid(Dato(858), Codice + 1, 255)))
            End If
        End If
        If BasCostanti.Prova Then Dato(859) = "XX-XX"
        If Dato(859) <> "-" Then
            Codice = InStr(1, Dato(859), "-")
            If Codice > 0 Then
                If Mid(Dato(859), 1, Codice - 1) = "0" Then Dato(859) = ""
                Documento.ShowTextAt(291, nPosY, Mid(Dato(859), 1, Codice - 1))
            End If
            If Codice < Len(Dato(859)) Then
                If Trim(Mid(Dato(859), Codice + 1, 255)) = "0" Then Dato(859) = ""
                Documento.ShowTextAt(310, nPosY, Trim(Mid(Dato(859), Codice + 1, 255)))
            End If
        End If
        If Dato(860) = "0" Then Dato(860) = ""
        ' Dato(860) follows the same pattern: a zero count becomes empty before formatting with
        ' length 4.
        Documento.ShowTextAt(334, nPosY, BasCostanti.FormattaADestra(Dato(860), 4, 3))
        Documento.ShowTextAt(416, nPosY, BasCostanti.FormattaADestra(Dato(861), 11, 2))
        Documento.ShowTextAt(496, nPosY, BasCostanti.FormattaADestra(Dato(862), 11, 2))

        nPosY = 545
        ' These three values sit close together at x 133, 154 and 169 and are printed unformatted,
        ' so longer text than the template cell allows will run into the next field.
        Documento.ShowTextAt(133, nPosY, Dato(863))
        Documento.ShowTextAt(154, nPosY, Dato(864))
        Documento.ShowTextAt(169, nPosY, Dato(865))
        Documento.ShowTextAt(215, nPosY, BasCostanti.FormattaADestra(Dato(866), 11, 2))
        Documento.ShowTextAt(415, nPosY, Dato(867))
        Documento.ShowTextAt(476, nPosY, BasCostanti.FormattaADestra(Dato(868), 11, 2))

        nPosY = 595
        Documento.ShowTextAt(135, nPosY, BasCostanti.FormattaADestra(Dato(869), 11, 2))
        Documento.ShowTextAt(224, nPosY, Dato(870))
        Documento.ShowTextAt(254, nPosY, BasCostanti.FormattaADestra(Dato(871), 11, 2))
        Documento.ShowTextAt(342, nPosY, Dato(872))
        Documento.ShowTextAt(418, nPosY, Dato(873))

        nPosY = 651
        ' On this row one unformatted field comes first, then a split-code pair at x 193 and 217,
        ' then the amounts.
        Documento.ShowTextAt(132, nPosY, Dato(874))
        If BasCostanti.Prova Then Dato(875) = "XX-XX"
        If Dato(875) <> "-" Then
            Codice = InStr(1, Dato(875), "-")
            If Codice > 0 Then
                If Mid(Dato(875), 1, Codice - 1) = "0" Then Dato(875) = ""
                Documento.ShowTextAt(193, nPosY, Mid(Dato(875), 1, Codice - 1))
            End If
            If Codice < Len(Dato(875)) Then
                If Trim(Mid(Dato(875), Codice + 1, 255)) = "0" Then Dato(875) = ""
                Documento.ShowTextAt(217, nPosY, Trim(Mid(Dato(875), Codice + 1, 255)))
            End If
        End If
        Documento.ShowTextAt(296, nPosY, BasCostanti.FormattaADestra(Dato(876), 11, 2))
        Documento.ShowTextAt(421, nPosY, Dato(877))
        Documento.ShowTextAt(482, nPosY, BasCostanti.FormattaADestra(Dato(878), 11, 2))

        nPosY = 678
        ' Only Dato(881) is blanked on "0" on this row; Dato(879) and Dato(880) print as they are.
        Documento.ShowTextAt(135, nPosY, Dato(879))
        Documento.ShowTextAt(203, nPosY, Dato(880))
        If Dato(881) = "0" Then Dato(881) = ""
        Documento.ShowTextAt(421, nPosY, Dato(881))
        Documento.ShowTextAt(482, nPosY, BasCostanti.FormattaADestra(Dato(882), 11, 2))

        nPosY = 736
        If BasCostanti.Prova Then Dato(883) = "XX-XX"
        If Dato(883) <> "-" Then
            Codice = InStr(1, Dato(883), "-")
            If Codice > 0 Then
                If Mid(Dato(883), 1, Codice - 1) = "0" Then Dato(883) = ""
                Documento.ShowTextAt(133, nPosY, Mid(Dato(883), 1, Codice - 1))
            End If
            If Codice < Len(Dato(883)) Then
                If Trim(Mid(Dato(883), Codice + 1, 255)) = "0" Then Dato(883) = ""
                Documento.ShowTextAt(155, nPosY, Trim(Mid(Dato(883), Codice + 1, 255)))
            End If
        End If
        Documento.ShowTextAt(170, nPosY, BasCostanti.FormattaADestra(Dato(884), 11, 2))
        Documento.ShowTextAt(282, nPosY, Dato(885))
        Documento.ShowTextAt(312, nPosY, BasCostanti.FormattaADestra(Dato(886), 11, 2))
        Documento.ShowTextAt(409, nPosY, Dato(887))
        Documento.ShowTextAt(453, nPosY, BasCostanti.FormattaADestra(Dato(888), 11, 2))
        If BasCostanti.Prova Then Dato(889) = "1"
        If Len(Dato(889)) = 0 Then
            Dato(889) = "0"
        End If
        ' The last flag on the page uses the same empty-to-"0" default so that CBool cannot throw
        ' on a missing value.
        Documento.ShowTextAt(544, nPosY, BasCostanti.DaBooleanAX(CBool(Dato(889))))

        nPosY = 783
        ' Dato(891) is blanked ahead of the row but printed second. The order does not matter
        ' because each line reads a different index.
        If Dato(891) = "0" Then Dato(891) = ""
        Documento.ShowTextAt(135, nPosY, BasCostanti.FormattaADestra(Dato(890), 11, 2))
        Documento.ShowTextAt(232, nPosY, BasCostanti.FormattaADestra(Dato(891), 7, 3))
        Documento.ShowTextAt(389, nPosY, BasCostanti.FormattaADestra(Dato(892), 11, 2))
        Documento.ShowTextAt(483, nPosY, BasCostanti.FormattaADestra(Dato(893), 11, 2))

        ' The filled document goes to the class's SalvaFile; no saving or closing of the document
        ' happens in this method itself.
        SalvaFile(Documento)

    End Sub

End Class
