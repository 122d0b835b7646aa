' Fills a fixed PDF template named 4.pdf from the PathModelli folder with the withholding-summary
' values of one certification and then hands the document to SalvaFile. The code writes each value
' at hard-coded coordinates, reading fields from Dato by fixed index. Amounts pass through
' FormattaADestra, flags through DaBooleanAX, and dates are split into day, month and year. The
' shared Prova switch replaces dates and several flags with test values. Dato is changed in place,
' so the caller's array shows the blanked and overwritten entries afterwards.
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read only at fixed positions between 1 and 167, with gaps, so the caller must supply
    ''' an array of at least 168 elements even when many are empty.
    ''' </summary>
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        'CREA LA STAMPA DEL RIEPILOGO RITENUTE ALLEGATO ALLA CERTIFICAZIONE UNICA
        'CREA UNA STAMPA PER CIASCUN PROGRESSIVO RELATIVO AD UN CODICE FISCALE

        Dim objPDFDoc As New PDFDocument4 'oggetto stampa 
        ' Holds the font handle returned by AddFont, which UseFont needs to select that font.
        Dim rt As Integer
        Dim Sede As String = ""
        Dim Filiale As String = ""

        objPDFDoc.SetLicenseData("Licenziatario Esempio", "LICENSE-KEY-PLACEHOLDER")
        ' Every coordinate below assumes the page layout of this template, so replacing the file
        ' means re-checking all positions.
        objPDFDoc.Open(PathModelli & "\" & "4" & ".pdf", "")

        'Font x le stringhe 
        rt = objPDFDoc.AddFont("Lucida Console", False, False, False, False, fontCharset.fontDefault)
        ' Size 8 is set once and applies to all text on the page.
        objPDFDoc.UseFont(rt, 8)

        objPDFDoc.ShowTextAt(128, 27, CF)

        ' A two-character MODULO prints as two characters, at x 544 and 560. For example, "12"
        ' gives Sede "1" and Filiale "2". A single character goes into the right-hand slot at 560.
        ' Any other length prints nothing.
        If Len(MODULO) = 2 Then
            Sede = Mid(MODULO, 1, 1)
            Filiale = Mid(MODULO, 2, 1)
            objPDFDoc.ShowTextAt(544, 27, Sede)
            objPDFDoc.ShowTextAt(560, 27, Filiale)
        ElseIf Len(MODULO) = 1 Then
            Sede = Mid(MODULO, 1, 1)
            objPDFDoc.ShowTextAt(560, 27, Sede)
        End If

        ' The second argument to FormattaADestra differs by row (18, 13 or 11), while the third is
        ' always 2.
        objPDFDoc.ShowTextAt(132, 101, FormattaADestra(Dato(1), 18, 2))
        objPDFDoc.ShowTextAt(242, 101, FormattaADestra(Dato(2), 18, 2))
        objPDFDoc.ShowTextAt(352, 101, FormattaADestra(Dato(3), 18, 2))
        objPDFDoc.ShowTextAt(462, 101, FormattaADestra(Dato(4), 18, 2))

        objPDFDoc.ShowTextAt(132, 148, FormattaADestra(Dato(5), 18, 2))

        'MMOD 2807
        If Dato(6) = "0" Then
            ' Only the exact string "0" is blanked, so a zero prints as an empty box. "00" or
            ' "0.00" would still print.
            Dato(6) = ""
        End If
        objPDFDoc.ShowTextAt(242, 148, Dato(6))
        If Dato(7) = "0" Then
            Dato(7) = ""
        End If
        objPDFDoc.ShowTextAt(290, 148, Dato(7))

        ' In test mode the current time replaces the date. IsDate filters out text that CDate
        ' would reject. Day and month are padded to two digits, so 5 March prints "05" and "03".
        If Prova = True Then Dato(8) = CStr(Now)
        If Len(Dato(8)) > 0 Then
            If IsDate(Dato(8)) = True Then
                objPDFDoc.ShowTextAt(342, 148, Format(CDate(Dato(8)).Day, "00"))
                objPDFDoc.ShowTextAt(366, 148, Format(CDate(Dato(8)).Month, "00"))
                objPDFDoc.ShowTextAt(380, 148, CStr(CDate(Dato(8)).Year))
            End If
        End If
        If Prova = True Then Dato(9) = CStr(Now)
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) = True Then
                objPDFDoc.ShowTextAt(428, 148, Format(CDate(Dato(9)).Day, "00"))
                objPDFDoc.ShowTextAt(450, 148, Format(CDate(Dato(9)).Month, "00"))
                objPDFDoc.ShowTextAt(476, 148, CStr(CDate(Dato(9)).Year))
            End If
        End If
        ' AndAlso skips CBool when the field is empty, because CBool("") throws an
        ' InvalidCastException. An empty field therefore counts as False.
        objPDFDoc.ShowTextAt(514, 148, DaBooleanAX(Len(Dato(10)) > 0 AndAlso CBool(Dato(10))))
        'MMOD 2807
        If Dato(11) = "0" Then
            Dato(11) = ""
        End If
        objPDFDoc.ShowTextAt(542, 148, Dato(11))

        objPDFDoc.ShowTextAt(132, 184, FormattaADestra(Dato(21), 13, 2))
        objPDFDoc.ShowTextAt(220, 184, FormattaADestra(Dato(22), 13, 2))
        objPDFDoc.ShowTextAt(310, 184, FormattaADestra(Dato(23), 13, 2))
        objPDFDoc.ShowTextAt(396, 184, FormattaADestra(Dato(24), 13, 2))

        objPDFDoc.ShowTextAt(132, 220, FormattaADestra(Dato(25), 13, 2))
        objPDFDoc.ShowTextAt(220, 220, FormattaADestra(Dato(26), 13, 2))
        objPDFDoc.ShowTextAt(310, 220, FormattaADestra(Dato(27), 13, 2))
        objPDFDoc.ShowTextAt(396, 220, FormattaADestra(Dato(28), 13, 2))
        objPDFDoc.ShowTextAt(485, 220, FormattaADestra(Dato(29), 13, 2))

        objPDFDoc.ShowTextAt(132, 256, FormattaADestra(Dato(30), 13, 2))
        objPDFDoc.ShowTextAt(220, 256, FormattaADestra(Dato(31), 13, 2))
        objPDFDoc.ShowTextAt(310, 256, FormattaADestra(Dato(32), 13, 2))

        objPDFDoc.ShowTextAt(132, 292, FormattaADestra(Dato(33), 13, 2))
        objPDFDoc.ShowTextAt(220, 292, FormattaADestra(Dato(34), 13, 2))
        objPDFDoc.ShowTextAt(310, 292, FormattaADestra(Dato(35), 13, 2))
        objPDFDoc.ShowTextAt(396, 292, FormattaADestra(Dato(36), 13, 2))

        ' In test mode flag fields 51, 52, 55, 123 and 128 are forced to "1", so their boxes
        ' always print as set.
        If Prova = True Then Dato(51) = "1"
        objPDFDoc.ShowTextAt(132, 319, Dato(51))
        If Prova = True Then Dato(52) = "1"
        ' Empty becomes "0" before CBool. This is the same guard as the AndAlso form used on the
        ' next lines, done by rewriting the array instead.
        If Len(Dato(52)) = 0 Then Dato(52) = "0"
        objPDFDoc.ShowTextAt(175, 319, DaBooleanAX(CBool(Dato(52))))
        ' These two flags and Dato(55) sit at y 315, slightly above the 319 used for the row's
        ' first two fields.
        objPDFDoc.ShowTextAt(218, 315, DaBooleanAX(Len(Dato(53)) > 0 AndAlso CBool(Dato(53))))
        objPDFDoc.ShowTextAt(258, 315, DaBooleanAX(Len(Dato(54)) > 0 AndAlso CBool(Dato(54))))
        If Prova = True Then Dato(55) = "1"
        objPDFDoc.ShowTextAt(305, 315, DaBooleanAX(Len(Dato(55)) > 0 AndAlso CBool(Dato(55))))

        objPDFDoc.ShowTextAt(132, 351, FormattaADestra(Dato(61), 13, 2))
        objPDFDoc.ShowTextAt(220, 351, FormattaADestra(Dato(62), 13, 2))
        objPDFDoc.ShowTextAt(310, 351, FormattaADestra(Dato(63), 13, 2))
        objPDFDoc.ShowTextAt(406, 351, FormattaADestra(Dato(64), 18, 2))

        objPDFDoc.ShowTextAt(132, 387, FormattaADestra(Dato(71), 13, 2))
        objPDFDoc.ShowTextAt(220, 387, FormattaADestra(Dato(72), 13, 2))
        objPDFDoc.ShowTextAt(310, 387, FormattaADestra(Dato(73), 13, 2))
        objPDFDoc.ShowTextAt(396, 387, FormattaADestra(Dato(74), 18, 2))
        'MMOD 2807
        If Dato(75) = "0" Then
            Dato(75) = ""
        End If
        ' Field 75 gets the same zero blanking as fields 6, 7 and 11.
        objPDFDoc.ShowTextAt(515, 387, Dato(75))

        objPDFDoc.ShowTextAt(132, 423, FormattaADestra(Dato(81), 13, 2))
        objPDFDoc.ShowTextAt(220, 423, FormattaADestra(Dato(82), 13, 2))
        objPDFDoc.ShowTextAt(310, 423, FormattaADestra(Dato(83), 13, 2))
        objPDFDoc.ShowTextAt(396, 423, FormattaADestra(Dato(84), 18, 2))
        ' Dato(85) is printed exactly as given, with no formatting or zero blanking.
        objPDFDoc.ShowTextAt(515, 423, Dato(85))

        objPDFDoc.ShowTextAt(132, 459, FormattaADestra(Dato(91), 13, 2))
        objPDFDoc.ShowTextAt(220, 459, FormattaADestra(Dato(92), 13, 2))
        objPDFDoc.ShowTextAt(310, 459, FormattaADestra(Dato(93), 13, 2))
        objPDFDoc.ShowTextAt(396, 459, FormattaADestra(Dato(94), 18, 2))

        objPDFDoc.ShowTextAt(132, 496, FormattaADestra(Dato(101), 13, 2))
        objPDFDoc.ShowTextAt(220, 496, FormattaADestra(Dato(102), 13, 2))

        objPDFDoc.ShowTextAt(132, 532, FormattaADestra(Dato(106), 13, 2))
        objPDFDoc.ShowTextAt(240, 532, FormattaADestra(Dato(107), 13, 2))
        objPDFDoc.ShowTextAt(370, 532, FormattaADestra(Dato(111), 13, 2))
        objPDFDoc.ShowTextAt(475, 532, FormattaADestra(Dato(112), 13, 2))

        ' This row and the next use a width of 11, narrower than the neighbouring rows.
        objPDFDoc.ShowTextAt(132, 567, FormattaADestra(Dato(121), 11, 2))
        objPDFDoc.ShowTextAt(214, 567, FormattaADestra(Dato(122), 11, 2))
        If Prova = True Then Dato(123) = "1"
        If Len(Dato(123)) = 0 Then Dato(123) = "0"
        objPDFDoc.ShowTextAt(300, 567, DaBooleanAX(CBool(Dato(123))))
        objPDFDoc.ShowTextAt(338, 567, FormattaADestra(Dato(124), 11, 2))
        ' Dato(125) is printed raw between formatted amounts.
        objPDFDoc.ShowTextAt(424, 567, Dato(125))
        objPDFDoc.ShowTextAt(494, 567, FormattaADestra(Dato(126), 11, 2))

        objPDFDoc.ShowTextAt(132, 604, FormattaADestra(Dato(127), 11, 2))
        If Prova = True Then Dato(128) = "1"
        If Len(Dato(128)) = 0 Then Dato(128) = "0"
        objPDFDoc.ShowTextAt(237, 604, DaBooleanAX(CBool(Dato(128))))
        objPDFDoc.ShowTextAt(288, 604, FormattaADestra(Dato(131), 11, 2))
        objPDFDoc.ShowTextAt(393, 604, FormattaADestra(Dato(132), 11, 2))
        objPDFDoc.ShowTextAt(494, 604, FormattaADestra(Dato(133), 11, 2))

        objPDFDoc.ShowTextAt(132, 639, FormattaADestra(Dato(141), 13, 2))
        objPDFDoc.ShowTextAt(220, 639, FormattaADestra(Dato(142), 13, 2))
        objPDFDoc.ShowTextAt(315, 639, FormattaADestra(Dato(143), 13, 2))

        objPDFDoc.ShowTextAt(132, 675, FormattaADestra(Dato(151), 13, 2))
        objPDFDoc.ShowTextAt(220, 675, FormattaADestra(Dato(152), 13, 2))
        objPDFDoc.ShowTextAt(315, 675, FormattaADestra(Dato(153), 13, 2))

        objPDFDoc.ShowTextAt(132, 699, FormattaADestra(Dato(161), 13, 2))
        objPDFDoc.ShowTextAt(220, 699, FormattaADestra(Dato(162), 13, 2))
        objPDFDoc.ShowTextAt(315, 699, FormattaADestra(Dato(163), 13, 2))
        objPDFDoc.ShowTextAt(400, 699, FormattaADestra(Dato(164), 13, 2))
        objPDFDoc.ShowTextAt(476, 699, FormattaADestra(Dato(165), 13, 2))

        objPDFDoc.ShowTextAt(132, 723, FormattaADestra(Dato(166), 13, 2))
        objPDFDoc.ShowTextAt(220, 723, FormattaADestra(Dato(167), 13, 2))

        ' Nothing is written out before this call, so an exception on any earlier line, such as a
        ' failed CBool, means no file is saved.
        SalvaFile(objPDFDoc)

    End Sub

End Class
