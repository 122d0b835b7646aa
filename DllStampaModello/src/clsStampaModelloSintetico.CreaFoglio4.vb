' Fills page 4 of a summary form by writing values onto a blank PDF template: it opens the
' template under PathModelli, picks an 8-point Lucida Console font, stamps each value at fixed
' page coordinates and passes the finished document to SalvaFile. Single values come from the Dato
' array by fixed index. Each of the five DatoG arrays feeds one row of twelve evenly spaced cells.
' When the shared Prova flag is True, check-box and date fields are forced to "1" or "X" whatever
' the input. Several Dato entries are rewritten in place before printing, and because arrays are
' reference types the caller sees those changes.
Imports ZallaFenGestioneErrore.clsGestioneErrore

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato must reach index 920 and each DatoG array index 12, because the method reads those
    ''' positions directly. A shorter array raises an out-of-range error before anything is saved.
    ''' </summary>
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String)

        ' A new document object is created on every call and the template is opened into it, so
        ' separate calls share no document state.
        Dim pdfDoc As New PDFCreatorPilotLib.PDFDocument4
        Dim fd As Integer

        Dim i As Short
        Dim X1 As String = ""
        Dim X2 As String = ""
        ' Y is reused. In the twelve-cell loops it carries the horizontal start, and elsewhere it
        ' holds a row's vertical position.
        Dim Y As Short

        pdfDoc.SetLicenseData("Licenziatario Esempio", "LICENSE-KEY-PLACEHOLDER")
        pdfDoc.Open(PathModelli & "\4.pdf", "")


        ' The font handle is selected at size 8 before any text is written, so every field below
        ' uses this one fixed-width face.
        fd = pdfDoc.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.fcDEFAULT_CHARSET)
        pdfDoc.UseFont(fd, 8)


        'fisso
        pdfDoc.ShowTextAt(128, 27, CF)

        ' MODULO is placed right-aligned in two boxes. "7" goes alone at 560, while "12" splits
        ' into "1" at 544 and "2" at 560. Empty or longer values print nothing.
        If Len(MODULO) = 2 Then
            X1 = Mid(MODULO, 1, 1)
            X2 = Mid(MODULO, 2, 1)
            pdfDoc.ShowTextAt(544, 27, X1)
            pdfDoc.ShowTextAt(560, 27, X2)
        ElseIf Len(MODULO) = 1 Then
            X1 = Mid(MODULO, 1, 1)
            pdfDoc.ShowTextAt(560, 27, X1)
        End If

        'Prospetto DEL RECUPERO
        pdfDoc.ShowTextAt(126, 76, Dato(1))

        ' In test mode both check fields become "1". Afterwards empty values are turned into "0",
        ' so DaBooleanAX never receives an empty string.
        If Prova = True Then Dato(2) = "1"
        If Prova = True Then Dato(3) = "1"

        If Len(Dato(2)) = 0 Then Dato(2) = "0"
        If Len(Dato(3)) = 0 Then Dato(3) = "0"

        pdfDoc.ShowTextAt(228, 76, DaBooleanAX(Dato(2)))
        pdfDoc.ShowTextAt(270, 76, DaBooleanAX(Dato(3)))


        ' These three amounts are formatted with 13 and 2, while most later amounts use 11 and 2.
        pdfDoc.ShowTextAt(303, 76, FormattaADestra(Dato(4), 13, 2))
        pdfDoc.ShowTextAt(404, 76, FormattaADestra(Dato(5), 13, 2))
        pdfDoc.ShowTextAt(490, 76, FormattaADestra(Dato(6), 13, 2))


        'Prospetto EREDITA COMPILA Q1
        If Prova = True Then Dato(7) = "1"
        If Len(Dato(7)) = 0 Then Dato(7) = "0"

        pdfDoc.ShowTextAt(373, 112, DaBooleanAX(Dato(7)))

        ' There are twelve cells 14 units apart. Starting at 394, the last cell (i = 12) sits at
        ' 394 + 11 * 14 = 548. Index 0 of DatoG1 is never read.
        Y = 394
        For i = 1 To 12
            pdfDoc.ShowTextAt(Y, 112, DatoG1(i))
            Y = Y + 14
        Next


        Y = 161
        pdfDoc.ShowTextAt(126, Y, Dato(9))
        pdfDoc.ShowTextAt(248, Y, Dato(10))
        pdfDoc.ShowTextAt(342, Y, Dato(11))

        ' Zero codes are blanked instead of printed. Dato(13) is compared with "00", so a single
        ' "0" in that field still prints.
        If Dato(12) = "0" Then Dato(12) = ""
        pdfDoc.ShowTextAt(405, Y, Dato(12))

        If Dato(13) = "00" Then Dato(13) = ""
        pdfDoc.ShowTextAt(430, Y, Dato(13))

        If Dato(14) = "0" Then Dato(14) = ""
        pdfDoc.ShowTextAt(462, Y, Dato(14))

        If Dato(15) = "0" Then Dato(15) = ""
        pdfDoc.ShowTextAt(472, Y, Dato(15))

        If Dato(16) = "0" Then Dato(16) = ""
        pdfDoc.ShowTextAt(486, Y, Dato(16))

        pdfDoc.ShowTextAt(521, Y, Dato(17))

        ' Rows 197, 232 and 269 each hold five amounts at the same five horizontal positions,
        ' drawn from consecutive Dato indexes.
        Y = 197
        pdfDoc.ShowTextAt(126, Y, FormattaADestra(Dato(18), 11, 2))
        pdfDoc.ShowTextAt(223, Y, FormattaADestra(Dato(19), 11, 2))
        pdfDoc.ShowTextAt(313, Y, FormattaADestra(Dato(20), 11, 2))
        pdfDoc.ShowTextAt(402, Y, FormattaADestra(Dato(21), 11, 2))
        pdfDoc.ShowTextAt(493, Y, FormattaADestra(Dato(22), 11, 2))


        pdfDoc.ShowTextAt(126, 232, FormattaADestra(Dato(23), 11, 2))
        pdfDoc.ShowTextAt(223, 232, FormattaADestra(Dato(24), 11, 2))
        pdfDoc.ShowTextAt(313, 232, FormattaADestra(Dato(25), 11, 2))
        pdfDoc.ShowTextAt(402, 232, FormattaADestra(Dato(26), 11, 2))
        pdfDoc.ShowTextAt(493, 232, FormattaADestra(Dato(27), 11, 2))


        Y = 269
        pdfDoc.ShowTextAt(126, Y, FormattaADestra(Dato(28), 11, 2))
        pdfDoc.ShowTextAt(223, Y, FormattaADestra(Dato(29), 11, 2))
        pdfDoc.ShowTextAt(313, Y, FormattaADestra(Dato(30), 11, 2))
        pdfDoc.ShowTextAt(402, Y, FormattaADestra(Dato(31), 11, 2))
        pdfDoc.ShowTextAt(493, Y, FormattaADestra(Dato(32), 11, 2))


        'prospetto ASSEGNATO COMPILA Q2
        pdfDoc.ShowTextAt(126, 304, FormattaADestra(Dato(33), 11, 2))
        pdfDoc.ShowTextAt(223, 304, FormattaADestra(Dato(34), 11, 2))

        ' This follows the same pattern as the earlier check fields: it is forced in test mode and
        ' defaulted to "0" when empty.
        If Prova = True Then Dato(35) = "1"
        If Len(Dato(35)) = 0 Then Dato(35) = "0"
        pdfDoc.ShowTextAt(308, 304, DaBooleanAX(Dato(35)))

        Y = 329
        For i = 1 To 12
            pdfDoc.ShowTextAt(Y, 304, DatoG2(i))
            Y = Y + 14
        Next


        '*****************prospetto ASSEGNATO COMPILA Q3

        pdfDoc.ShowTextAt(126, 340, Dato(37))

        ' This row starts at 248, so its last cell lands at 402, before Dato(39) at 442.
        Y = 248
        For i = 1 To 12
            pdfDoc.ShowTextAt(Y, 340, DatoG3(i))
            Y = Y + 14
        Next
        pdfDoc.ShowTextAt(442, 340, Dato(39))


        '**************** PRETARIPARTIZIONE SPAZI FINANZIARI

        pdfDoc.ShowTextAt(126, 374, FormattaADestra(Dato(40), 11, 2))
        pdfDoc.ShowTextAt(211, 374, FormattaADestra(Dato(41), 11, 2))


        ' This row starts at 328, so its last cell lands at 328 + 11 * 14 = 482.
        Y = 328
        For i = 1 To 12
            pdfDoc.ShowTextAt(Y, 374, DatoG4(i))
            Y = Y + 14
        Next


        '*****************prospetto ASSEGNATO COMPILA Q5
        pdfDoc.ShowTextAt(126, 413, FormattaADestra(Dato(43), 11, 2))
        pdfDoc.ShowTextAt(248, 413, FormattaADestra(Dato(44), 11, 2))
        pdfDoc.ShowTextAt(364, 413, FormattaADestra(Dato(45), 11, 2))
        pdfDoc.ShowTextAt(478, 413, FormattaADestra(Dato(46), 11, 2))

        If Prova = True Then Dato(47) = "1"
        If Len(Dato(47)) = 0 Then Dato(47) = "0"
        pdfDoc.ShowTextAt(129, 448, DaBooleanAX(Dato(47)))

        ' This row starts at 150 and ends at 304, leaving room for Dato(49) at 340.
        Y = 150
        For i = 1 To 12
            pdfDoc.ShowTextAt(Y, 448, DatoG5(i))
            Y = Y + 14
        Next

        pdfDoc.ShowTextAt(340, 448, Dato(49))
        pdfDoc.ShowTextAt(378, 448, Dato(50))


        pdfDoc.ShowTextAt(126, 485, Dato(51))
        pdfDoc.ShowTextAt(248, 485, Dato(52))


        pdfDoc.ShowTextAt(126, 509, Dato(53))
        pdfDoc.ShowTextAt(232, 509, Dato(54))

        pdfDoc.ShowTextAt(292, 509, FormattaADestra(Dato(55), 11, 2))
        pdfDoc.ShowTextAt(391, 509, FormattaADestra(Dato(56), 11, 2))

        pdfDoc.ShowTextAt(126, 532, FormattaADestra(Dato(57), 11, 2))
        pdfDoc.ShowTextAt(232, 532, FormattaADestra(Dato(58), 11, 2))

        If Prova = True Then Dato(59) = "1"
        If Len(Dato(59)) = 0 Then Dato(59) = "0"
        pdfDoc.ShowTextAt(340, 532, DaBooleanAX(Dato(59)))

        pdfDoc.ShowTextAt(392, 532, FormattaADestra(Dato(60), 11, 2))

        '*************PROSPETTO PER RIASSEGNAZIONI 

        Y = 580

        pdfDoc.ShowTextAt(126, Y, Dato(71))


        ' A lone "X" expands to eleven X's, which fills every box. Otherwise each character goes
        ' into its own box. Mid returns an empty string past the end of the text, so "ABC" fills
        ' three boxes and leaves eight blank.
        If Dato(72) = "X" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            pdfDoc.ShowTextAt(164, Y, Mid(Dato(72), 1, 1))
            pdfDoc.ShowTextAt(175, Y, Mid(Dato(72), 2, 1))
            pdfDoc.ShowTextAt(193, Y, Mid(Dato(72), 3, 1))
            pdfDoc.ShowTextAt(209, Y, Mid(Dato(72), 4, 1))
            pdfDoc.ShowTextAt(222, Y, Mid(Dato(72), 5, 1))
            pdfDoc.ShowTextAt(237, Y, Mid(Dato(72), 6, 1))
            pdfDoc.ShowTextAt(251, Y, Mid(Dato(72), 7, 1))
            pdfDoc.ShowTextAt(265, Y, Mid(Dato(72), 8, 1))
            pdfDoc.ShowTextAt(278, Y, Mid(Dato(72), 9, 1))
            pdfDoc.ShowTextAt(294, Y, Mid(Dato(72), 10, 1))
            pdfDoc.ShowTextAt(307, Y, Mid(Dato(72), 11, 1))
        End If


        ' Slashes are stripped first, so "03/25" becomes "0325" and prints "03" at 341 and "25" at
        ' 361. Any result other than "X" or four characters prints nothing. Test mode overrides
        ' the value after the strip.
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Prova = True Then
            Dato(73) = "X"
            Dato(74) = "X"
        End If

        If Dato(73) = "X" Then
            pdfDoc.ShowTextAt(341, Y, "XX")
            pdfDoc.ShowTextAt(361, Y, "XX")
        ElseIf Len(Dato(73)) = 4 Then
            pdfDoc.ShowTextAt(341, Y, Mid(Dato(73), 1, 2))
            pdfDoc.ShowTextAt(361, Y, Mid(Dato(73), 3, 2))
        End If

        If Dato(74) = "X" Then
            pdfDoc.ShowTextAt(412, Y, "XX")
            pdfDoc.ShowTextAt(432, Y, "XX")
        ElseIf Len(Dato(74)) = 4 Then
            pdfDoc.ShowTextAt(412, Y, Mid(Dato(74), 1, 2))
            pdfDoc.ShowTextAt(432, Y, Mid(Dato(74), 3, 2))
        End If


        pdfDoc.ShowTextAt(480, Y, Dato(75))

        ' This is the last check field, handled like the others.
        If Prova = True Then Dato(76) = "1"
        If Len(Dato(76)) = 0 Then Dato(76) = "0"
        pdfDoc.ShowTextAt(548, Y, DaBooleanAX(Dato(76)))

        'PROSPETTI QUADRATURA E SALDO
        pdfDoc.ShowTextAt(126, 640, FormattaADestra(Dato(801), 11, 2))
        pdfDoc.ShowTextAt(214, 640, FormattaADestra(Dato(802), 11, 2))
        pdfDoc.ShowTextAt(300, 640, FormattaADestra(Dato(803), 11, 2))
        pdfDoc.ShowTextAt(386, 640, FormattaADestra(Dato(804), 11, 2))
        pdfDoc.ShowTextAt(482, 640, FormattaADestra(Dato(805), 11, 2))

        pdfDoc.ShowTextAt(126, 666, FormattaADestra(Dato(806), 11, 2))
        pdfDoc.ShowTextAt(214, 666, FormattaADestra(Dato(807), 11, 2))
        ' Dato(808) is the only field in this grid formatted with 7 and 3 instead of 11 and 2.
        pdfDoc.ShowTextAt(300, 666, FormattaADestra(Dato(808), 7, 3))

        pdfDoc.ShowTextAt(386, 666, FormattaADestra(Dato(809), 11, 2))
        pdfDoc.ShowTextAt(482, 666, FormattaADestra(Dato(810), 11, 2))

        pdfDoc.ShowTextAt(126, 688, FormattaADestra(Dato(811), 11, 2))
        pdfDoc.ShowTextAt(214, 688, FormattaADestra(Dato(812), 11, 2))
        pdfDoc.ShowTextAt(300, 688, FormattaADestra(Dato(813), 11, 2))
        ' The fourth cell of this row reads Dato(920) rather than the next index in sequence.
        pdfDoc.ShowTextAt(386, 688, FormattaADestra(Dato(920), 11, 2))


        ' Saving the file and choosing its destination are left to SalvaFile, which receives the
        ' filled document.
        SalvaFile(pdfDoc)


    End Sub


End Class
