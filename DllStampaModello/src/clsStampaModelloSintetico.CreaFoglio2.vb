' Fills the second page of a form from a template. It opens 2.pdf under PathModelli, writes the
' caller's values at fixed page coordinates in 8-point Lucida Console, and hands the document to
' SalvaFile. The values come from the string array Dato, read at sparse indexes from 1 up to 444,
' so the array needs at least 445 elements. Amounts pass through FormattaADestra with a width and
' 2. Single codes have "0" blanked, dates are split into day, month and year boxes, and flags go
' through CBool and DaBooleanAX. When the shared flag Prova is True, several dates and flags are
' overwritten before they are printed.
Imports PDFCreatorPilotLib
Imports ADODB
Imports VB = Microsoft.VisualBasic
Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato is changed in place. Blanking "0" codes and the Prova overrides alter the caller's
    ''' array, because an array passed ByVal still shares its elements with the caller.
    ''' </summary>
    Sub CreaFoglio2(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim PDFDoc2 As New PDFDocument4Class
        Dim Font2 As Integer
        Dim Quadro1 As String = ""
        Dim Quadro2 As String = ""

        PDFDoc2.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        ' The template must be opened before the font is added and before any text is placed. The
        ' font registered on this document is then selected at size 8 for every value written
        ' below.
        PDFDoc2.Open(PathModelli & "\2.pdf", "")

        Font2 = PDFDoc2.AddFont("Lucida Console", False, False, False, False, fontCharset.fcDEFAULT_CHARSET)
        PDFDoc2.UseFont(Font2, 8)

        PDFDoc2.ShowTextAt(128, 27, CF)
        ' MODULO fills two one-character boxes from the right. "12" puts "1" at x 544 and "2" at x
        ' 560, while "7" puts "7" only in the right box at 560. Any other length, including empty,
        ' leaves both boxes blank.
        If Len(MODULO) = 2 Then
            Quadro1 = Mid(MODULO, 1, 1)
            Quadro2 = Mid(MODULO, 2, 1)
            PDFDoc2.ShowTextAt(544, 27, Quadro1)
            PDFDoc2.ShowTextAt(560, 27, Quadro2)
        ElseIf Len(MODULO) = 1 Then
            Quadro1 = Mid(MODULO, 1, 1)
            PDFDoc2.ShowTextAt(560, 27, Quadro1)
        End If

        ' These four amounts share the row at y 101. Each goes through FormattaADestra with width
        ' 18 and 2.
        PDFDoc2.ShowTextAt(132, 101, FormattaADestra(Dato(1), 18, 2)) ' "ESPORTAZIONE SERVIZI"
        PDFDoc2.ShowTextAt(242, 101, FormattaADestra(Dato(2), 18, 2)) ' "CONTRATTI GIA LIQUIDATI"
        PDFDoc2.ShowTextAt(352, 101, FormattaADestra(Dato(3), 18, 2)) ' "RITARDI PER RIFIUTO"
        PDFDoc2.ShowTextAt(462, 101, FormattaADestra(Dato(4), 18, 2))

        PDFDoc2.ShowTextAt(132, 148, FormattaADestra(Dato(5), 18, 2)) ' "CONTRATTI STUDENTE TEMPO SOSPESO"
        ' A code of exactly "0" is blanked so the box stays empty. Other strings such as "00" or "
        ' 0" still print as they are.
        If Dato(6) = "0" Then Dato(6) = ""
        PDFDoc2.ShowTextAt(242, 148, Dato(6))
        If Dato(7) = "0" Then Dato(7) = ""
        PDFDoc2.ShowTextAt(290, 148, Dato(7))
        ' With Prova set, the current date and time is stored as a string in Dato(8), which IsDate
        ' below accepts, so the date boxes fill.
        If Prova = True Then Dato(8) = Now
        If Len(Dato(8)) > 0 Then
            ' IsDate guards CDate, which would throw on text that is not a date, so such text
            ' prints nothing. A day of 5 and a month of 3 print as "05" and "03", and the year
            ' prints as a plain number.
            If IsDate(Dato(8)) = True Then
                PDFDoc2.ShowTextAt(342, 148, Format(CDate(Dato(8)).Day, "00"))
                PDFDoc2.ShowTextAt(366, 148, Format(CDate(Dato(8)).Month, "00"))
                PDFDoc2.ShowTextAt(380, 148, CDate(Dato(8)).Year)
            End If
        End If
        ' The second date on this row is split the same way, at its own x positions.
        If Prova = True Then Dato(9) = Now
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) = True Then
                PDFDoc2.ShowTextAt(428, 148, Format(CDate(Dato(9)).Day, "00"))
                PDFDoc2.ShowTextAt(450, 148, Format(CDate(Dato(9)).Month, "00"))
                PDFDoc2.ShowTextAt(476, 148, CDate(Dato(9)).Year)
            End If
        End If
        ' CBool on a string accepts "True", "False" or a number ("1" is True, "0" is False). An
        ' empty value prints an empty box; a non-numeric one throws InvalidCastException, which
        ' ends the method before the page is saved.
        PDFDoc2.ShowTextAt(514, 148, DaBooleanAX(Len(Dato(10)) > 0 AndAlso CBool(Dato(10))))
        If Dato(11) = "0" Then Dato(11) = ""
        PDFDoc2.ShowTextAt(542, 148, Dato(11))

        ' From this row the amounts use width 13. Indexes 23 to 25 and 28 are not read on this
        ' page.
        PDFDoc2.ShowTextAt(132, 184, FormattaADestra(Dato(21), 13, 2))
        PDFDoc2.ShowTextAt(220, 184, FormattaADestra(Dato(22), 13, 2))
        PDFDoc2.ShowTextAt(310, 184, FormattaADestra(Dato(26), 13, 2))
        PDFDoc2.ShowTextAt(396, 184, FormattaADestra(Dato(27), 13, 2)) '"INVALIDI")
        '======================================================================================
        PDFDoc2.ShowTextAt(485, 184, FormattaADestra(Dato(29), 13, 2)) '"TGL1")
        '======================================================================================

        '-----------------------------------------------------------------------------
        'CALCOLO QUALI "ALTRE" SIAMO 
        '-----------------------------------------------------------------------------
        'Dato(30) = MONTANTE CREDITI AD ASSUNZIONE A STATO
        'Dato(31) = MONTANTE DEBITI AD ASSUNZIONE A STATO
        'Dato(33) = SALDO AD ASSUNZIONE A STATO (contine tutte le cause se è = 0)
        'Dato(34) = SALDO SENZA CAUSALI CREDITI
        PDFDoc2.ShowTextAt(124, 219, FormattaADestra(Dato(30), 13, 2)) ' "CREDITI")
        PDFDoc2.ShowTextAt(220, 219, FormattaADestra(Dato(31), 13, 2)) ' "DEBITI")
        PDFDoc2.ShowTextAt(396, 219, FormattaADestra(Dato(33), 13, 2)) ' "Netto ")
        '======================================================================================
        PDFDoc2.ShowTextAt(485, 219, FormattaADestra(Dato(34), 13, 2)) '"TGL2")
        '======================================================================================

        If Prova = True Then
            Dato(53) = "1"
            Dato(54) = "1"
            Dato(55) = "1"
        End If
        '-----------------------------------------------------------------------------
        'OCCUPATO
        '-----------------------------------------------------------------------------
        PDFDoc2.ShowTextAt(123, 255, DaBooleanAX(Len(Dato(53)) > 0 AndAlso CBool(Dato(53))))
        '-----------------------------------------------------------------------------
        'DISOCCUPATO
        '-----------------------------------------------------------------------------
        PDFDoc2.ShowTextAt(166, 255, DaBooleanAX(Len(Dato(54)) > 0 AndAlso CBool(Dato(54))))
        '-----------------------------------------------------------------------------
        'INOPTANTE - PENSIONATO
        '-----------------------------------------------------------------------------
        If Prova = True Then Dato(55) = "1"
        PDFDoc2.ShowTextAt(210, 255, DaBooleanAX(Len(Dato(55)) > 0 AndAlso CBool(Dato(55))))
        ' These four amounts share row 255 with the status flags and use width 6.
        PDFDoc2.ShowTextAt(246, 255, FormattaADestra(Dato(64), 6, 2)) ' "INV_ALOC_LA")
        PDFDoc2.ShowTextAt(325, 255, FormattaADestra(Dato(74), 6, 2)) ' "CIGOSCORS")
        PDFDoc2.ShowTextAt(404, 255, FormattaADestra(Dato(84), 6, 2)) ' "MAT_DOM_LA")
        PDFDoc2.ShowTextAt(483, 255, FormattaADestra(Dato(94), 6, 2)) ' "INABILI")

        ' The rows at 291, 316 and 351 take width 6 values. The third row steps through Dato by
        ' tens (264, 274, 284, 294).
        PDFDoc2.ShowTextAt(142, 291, FormattaADestra(Dato(121), 6, 2))
        PDFDoc2.ShowTextAt(220, 291, FormattaADestra(Dato(122), 6, 2))
        PDFDoc2.ShowTextAt(313, 291, FormattaADestra(Dato(124), 6, 2))
        PDFDoc2.ShowTextAt(400, 291, FormattaADestra(Dato(126), 6, 2))
        PDFDoc2.ShowTextAt(453, 291, FormattaADestra(Dato(127), 6, 2))

        PDFDoc2.ShowTextAt(142, 316, FormattaADestra(Dato(131), 6, 2))
        PDFDoc2.ShowTextAt(220, 316, FormattaADestra(Dato(132), 6, 2))
        PDFDoc2.ShowTextAt(313, 316, FormattaADestra(Dato(133), 6, 2))

        PDFDoc2.ShowTextAt(142, 351, FormattaADestra(Dato(264), 6, 2))
        PDFDoc2.ShowTextAt(220, 351, FormattaADestra(Dato(274), 6, 2))
        PDFDoc2.ShowTextAt(313, 351, FormattaADestra(Dato(284), 6, 2))
        PDFDoc2.ShowTextAt(400, 351, FormattaADestra(Dato(294), 6, 2))

        ' The rows at 387 and 412 go back to width 13.
        PDFDoc2.ShowTextAt(142, 387, FormattaADestra(Dato(321), 13, 2))
        PDFDoc2.ShowTextAt(250, 387, FormattaADestra(Dato(322), 13, 2))
        PDFDoc2.ShowTextAt(366, 387, FormattaADestra(Dato(324), 13, 2))
        PDFDoc2.ShowTextAt(480, 387, FormattaADestra(Dato(326), 13, 2))

        PDFDoc2.ShowTextAt(142, 412, FormattaADestra(Dato(327), 13, 2))
        PDFDoc2.ShowTextAt(250, 412, FormattaADestra(Dato(331), 13, 2))
        PDFDoc2.ShowTextAt(366, 412, FormattaADestra(Dato(332), 13, 2))
        PDFDoc2.ShowTextAt(480, 412, FormattaADestra(Dato(333), 13, 2))

        ' Each interest row alternates a code box, blanked when "0", with a formatted amount. Rows
        ' 434 and 459 repeat the same layout with indexes 341 to 346 and 347 to 352.
        If Dato(341) = "0" Then Dato(341) = ""
        PDFDoc2.ShowTextAt(134, 434, Dato(341))                          'RATEO/RISCONTO
        PDFDoc2.ShowTextAt(176, 434, FormattaADestra(Dato(342), 6, 2))   ' PERC. INTERESSI ATTIVI
        If Dato(343) = "0" Then Dato(343) = ""
        PDFDoc2.ShowTextAt(251, 434, Dato(343))                          'INTERESSI ATTI ORDINARI - lettore
        PDFDoc2.ShowTextAt(288, 434, FormattaADestra(Dato(344), 13, 2))
        If Dato(345) = "0" Then Dato(345) = ""
        PDFDoc2.ShowTextAt(372, 434, Dato(345))                          'INTERESSI ATTI MORA - ricezioneMODULO
        PDFDoc2.ShowTextAt(404, 434, FormattaADestra(Dato(346), 13, 2))

        If Dato(347) = "0" Then Dato(347) = ""
        PDFDoc2.ShowTextAt(134, 459, Dato(347))                          'RATEO/RISCONTO
        PDFDoc2.ShowTextAt(176, 459, FormattaADestra(Dato(348), 6, 2))   ' PERC. INTERESSI ATTIVI
        If Dato(349) = "0" Then Dato(349) = ""
        PDFDoc2.ShowTextAt(251, 459, Dato(349))                          'INTERESSI ATTI ORDINARI - lettore
        PDFDoc2.ShowTextAt(288, 459, FormattaADestra(Dato(350), 13, 2))
        If Dato(351) = "0" Then Dato(351) = ""
        PDFDoc2.ShowTextAt(372, 459, Dato(351))                          'INTERESSI ATTI MORA - ricezioneMODULO
        PDFDoc2.ShowTextAt(404, 459, FormattaADestra(Dato(352), 13, 2))

        ' Rows 483 to 579 place width 15 amounts in four columns at x 142, 252, 359 and 464. They
        ' fill left to right, then move down 24 units.
        PDFDoc2.ShowTextAt(142, 483, FormattaADestra(Dato(361), 15, 2)) ' TRIB_DOVUTA")
        PDFDoc2.ShowTextAt(252, 483, FormattaADestra(Dato(362), 15, 2)) ' TRIB_NON_VERSATA")
        PDFDoc2.ShowTextAt(359, 483, FormattaADestra(Dato(363), 15, 2)) ' TRIB_MAJ_RETRIBUZ")
        PDFDoc2.ShowTextAt(464, 483, FormattaADestra(Dato(364), 15, 2)) ' TRIB_SUL_3M")
        PDFDoc2.ShowTextAt(142, 507, FormattaADestra(Dato(365), 15, 2)) ' TRAT_CESSATO")
        PDFDoc2.ShowTextAt(252, 507, FormattaADestra(Dato(366), 15, 2)) ' REDD_AGRI")
        PDFDoc2.ShowTextAt(359, 507, FormattaADestra(Dato(367), 15, 2)) ' OSTET_GINEC")
        PDFDoc2.ShowTextAt(464, 507, FormattaADestra(Dato(368), 15, 2)) ' "CED_FAB_TAB")
        PDFDoc2.ShowTextAt(142, 531, FormattaADestra(Dato(369), 15, 2)) ' BONIFICO_40x50")
        PDFDoc2.ShowTextAt(252, 531, FormattaADestra(Dato(370), 15, 2)) '"DETRAZIONI_ART_18 ")
        PDFDoc2.ShowTextAt(359, 531, FormattaADestra(Dato(371), 15, 2)) ' SGRAVIO_IMPRES")
        PDFDoc2.ShowTextAt(464, 531, FormattaADestra(Dato(372), 15, 2)) '"ACCONTO_ICI_TAS
        PDFDoc2.ShowTextAt(142, 555, FormattaADestra(Dato(373), 15, 2)) '"ISOT")
        PDFDoc2.ShowTextAt(252, 555, FormattaADestra(Dato(374), 15, 2)) '"IMP_SAPORE"
        ' Dato(375) is the one item in this block printed as raw text with "0" blanked, instead of
        ' being formatted.
        If Dato(375) = "0" Then Dato(375) = "" '"BONIFICO_60x60"
        PDFDoc2.ShowTextAt(359, 555, Dato(375))
        PDFDoc2.ShowTextAt(464, 555, FormattaADestra(Dato(376), 15, 2)) '"INTEGRAZIONE DEBITI REDD.")
        PDFDoc2.ShowTextAt(142, 579, FormattaADestra(Dato(377), 15, 2)) '"ULTERIORI DETRAZIONI1")
        PDFDoc2.ShowTextAt(252, 579, FormattaADestra(Dato(378), 15, 2)) '"ULTERIORI DETRAZIONI1")


        ' Dato(391) prints as it is, with no "0" check, unlike the code boxes around it.
        PDFDoc2.ShowTextAt(134, 615, Dato(391)) ' "CODICE IBAN")
        PDFDoc2.ShowTextAt(172, 615, FormattaADestra(Dato(392), 13, 2)) ' "ANAG_CC_IBAN")
        PDFDoc2.ShowTextAt(262, 615, FormattaADestra(Dato(393), 8, 2)) ' "ANAG_CC_BBAN")
        If Dato(411) = "0" Then Dato(411) = ""
        PDFDoc2.ShowTextAt(134, 646, Dato(411)) 'SEZIONE VERSAMENTO - MOD_SCELTO
        PDFDoc2.ShowTextAt(188, 646, FormattaADestra(Dato(412), 10, 2)) 'SEZIONE VERSAMENTO -
        PDFDoc2.ShowTextAt(288, 646, FormattaADestra(Dato(413), 10, 2)) 'SEZIONE VERSAMENTO -
        PDFDoc2.ShowTextAt(389, 646, FormattaADestra(Dato(414), 10, 2)) 'SEZIONE VERSAMENTO -

        ' With Prova set, this date is forced to the current time. Its boxes sit at y 648, two
        ' units below the rest of row 646.
        If Prova = True Then Dato(415) = Now
        If Len(Dato(415)) > 0 Then
            If IsDate(Dato(415)) = True Then
                PDFDoc2.ShowTextAt(487, 648, Format(CDate(Dato(415)).Day, "00"))
                PDFDoc2.ShowTextAt(509, 648, Format(CDate(Dato(415)).Month, "00"))
                PDFDoc2.ShowTextAt(529, 648, CDate(Dato(415)).Year)
            End If
        End If

        ' Rows 700 to 771 mix amounts with code boxes. Each code box is blanked on "0", and in row
        ' 771 each code sits just left of its amount.
        PDFDoc2.ShowTextAt(142, 700, FormattaADestra(Dato(416), 13, 2))
        PDFDoc2.ShowTextAt(244, 700, FormattaADestra(Dato(417), 13, 2))
        PDFDoc2.ShowTextAt(344, 700, FormattaADestra(Dato(418), 13, 2))
        PDFDoc2.ShowTextAt(448, 700, FormattaADestra(Dato(419), 13, 2))
        If Dato(420) = "0" Then Dato(420) = ""
        PDFDoc2.ShowTextAt(544, 700, Dato(420))
        PDFDoc2.ShowTextAt(142, 736, FormattaADestra(Dato(421), 13, 2))
        PDFDoc2.ShowTextAt(244, 736, FormattaADestra(Dato(422), 13, 2))
        PDFDoc2.ShowTextAt(344, 736, FormattaADestra(Dato(423), 13, 2))
        PDFDoc2.ShowTextAt(142, 771, FormattaADestra(Dato(431), 13, 2))
        If Dato(432) = "0" Then Dato(432) = ""
        PDFDoc2.ShowTextAt(231, 771, Dato(432))
        PDFDoc2.ShowTextAt(268, 771, FormattaADestra(Dato(433), 10, 2))
        If Dato(434) = "0" Then Dato(434) = ""
        PDFDoc2.ShowTextAt(347, 771, Dato(434))
        PDFDoc2.ShowTextAt(386, 771, FormattaADestra(Dato(435), 10, 2))
        If Dato(436) = "0" Then Dato(436) = ""
        PDFDoc2.ShowTextAt(463, 771, Dato(436))
        PDFDoc2.ShowTextAt(500, 771, FormattaADestra(Dato(437), 10, 2))

        PDFDoc2.ShowTextAt(142, 807, FormattaADestra(Dato(440), 13, 2)) 'SEZIONE ESITO 730
        PDFDoc2.ShowTextAt(235, 807, FormattaADestra(Dato(441), 13, 2))
        PDFDoc2.ShowTextAt(332, 807, FormattaADestra(Dato(442), 13, 2))
        ' With Prova set, this flag becomes "1".
        If Prova = True Then Dato(444) = "1"
        ' Dato(444) must hold "True", "False" or a number. It reaches CBool without the length
        ' check used for the other flags, so an empty or other value throws before SalvaFile runs.
        PDFDoc2.ShowTextAt(440, 807, DaBooleanAX(CBool(Dato(444))))

        ' SalvaFile receives the document only after every value has been placed. Any exception
        ' above skips this call.
        SalvaFile(PDFDoc2)
    End Sub

End Class
