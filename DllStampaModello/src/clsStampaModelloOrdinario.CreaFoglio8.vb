' Fills in page 8 of a fixed PDF form by opening the template "8.pdf" under PathModelli, writing
' each value at fixed page coordinates in 8-point Lucida Console, and passing the finished
' document to SalvaFile. Values are taken from Dato by position, while DatoG1 to DatoG5 each
' supply twelve single entries printed in a row of boxes spaced 14 units apart. When Prova is
' true, flag fields are forced to "1" and the two four-character fields to "X", so those boxes
' always print. Dato is changed in place, so the caller's array holds the adjusted values
' afterwards.
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario
#Region "MODELLO CNN 12 1700"
    ''' <summary>
    ''' Dato is read from index 1 up to 76, with gaps, so it needs an upper bound of at least 76.
    ''' Each DatoG array is read at indexes 1 to 12, so each needs an upper bound of at least 12.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String, ByVal DatoG4() As String, ByVal DatoG5() As String)
        Dim App As PDFDocument4
        App = New PDFDocument4
        Dim Indice As Integer
        Dim xx As Short
        Dim PrimoModulo As String = ""
        Dim SecondoModulo As String = ""

        App.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")

        App.Open(PathModelli + "\8.pdf", "")

        ' AddFont returns the font's index, which UseFont needs; Indice is later reused as the
        ' loop counter once the font is selected.
        Indice = App.AddFont("Lucida Console", False, False, False, False, fontCharset.fcDEFAULT_CHARSET)
        App.UseFont(Indice, 8)
        App.ShowTextAt(128, 27, CF) 'CF
        'MODULO
        If Len(MODULO) = 2 Then
            ' A two-character MODULO is split across the boxes at x 544 and 560, while a single
            ' character goes only in the right box, so "12" prints "1" and "2" and "7" prints
            ' beside where "2" would be. An empty MODULO, or one longer than two characters,
            ' prints nothing.
            PrimoModulo = Mid(MODULO, 1, 1)
            SecondoModulo = Mid(MODULO, 2, 1)
            App.ShowTextAt(544, 27, PrimoModulo)
            App.ShowTextAt(560, 27, SecondoModulo)
        ElseIf Len(MODULO) = 1 Then
            PrimoModulo = Mid(MODULO, 1, 1)
            App.ShowTextAt(560, 27, PrimoModulo)
        End If
        'Pagina 8
        App.ShowTextAt(126, 76, Dato(1)) 'cod cde punt vendita
        If Prova Then Dato(2) = "1"
        If Prova Then Dato(3) = "1"
        ' Empty flags become "0" before printing, so DaBooleanAX always gets a character rather
        ' than an empty string; the same pattern is repeated for every flag below.
        If Len(Dato(2)) = 0 Then Dato(2) = "0"
        If Len(Dato(3)) = 0 Then Dato(3) = "0"
        App.ShowTextAt(228, 76, DaBooleanAX(Dato(2))) 'agg.particol.
        App.ShowTextAt(270, 76, DaBooleanAX(Dato(3))) 'dell.particolari
        App.ShowTextAt(303, 76, FormattaADestra(Dato(4), 13, 2)) 'sc.vend.
        App.ShowTextAt(404, 76, FormattaADestra(Dato(5), 13, 2)) 'sc.area pos.
        App.ShowTextAt(490, 76, FormattaADestra(Dato(6), 13, 2)) 'ne sc.gen.

        If Prova Then Dato(7) = "1"
        If Len(Dato(7)) = 0 Then Dato(7) = "0"
        App.ShowTextAt(373, 112, DaBooleanAX(Dato(7))) 'primario
        ' The twelve DatoG1 entries land at x 394, 408, … up to 394 + 11×14 = 548.
        xx = 394
        For Indice = 1 To 12 'allenamento
            App.ShowTextAt(xx, 112, DatoG1(Indice))
            xx = xx + 14
        Next Indice

        ' xx now holds the shared y coordinate of the row instead of an x position.
        xx = 161
        App.ShowTextAt(126, xx, Dato(9)) 'cod articolo
        App.ShowTextAt(248, xx, Dato(10)) 'descrizione articolo
        App.ShowTextAt(342, xx, Dato(11)) 'cod.nazionale
        ' Placeholder zeros are blanked so these boxes stay empty; the gamma field is compared
        ' against the two-character "00" instead.
        If Dato(12) = "0" Then Dato(12) = ""
        App.ShowTextAt(405, xx, Dato(12)) 'monocomp
        If Dato(13) = "00" Then Dato(13) = ""
        App.ShowTextAt(430, xx, Dato(13)) 'gamma
        If Dato(14) = "0" Then Dato(14) = ""
        App.ShowTextAt(461, xx, Dato(14)) 'anno
        If Dato(15) = "0" Then Dato(15) = ""
        App.ShowTextAt(470, xx, Dato(15)) 'stagione
        If Dato(16) = "0" Then Dato(16) = ""
        App.ShowTextAt(484, xx, Dato(16)) 'versione
        App.ShowTextAt(521, xx, Dato(17)) 'prezzo
        xx = 197
        App.ShowTextAt(126, xx, FormattaADestra(Dato(18), 11, 2)) 'quantit 1
        App.ShowTextAt(223, xx, FormattaADestra(Dato(19), 11, 2)) 'quantit 2
        App.ShowTextAt(313, xx, FormattaADestra(Dato(20), 11, 2)) 'quantit 3
        App.ShowTextAt(402, xx, FormattaADestra(Dato(21), 11, 2)) 'quantit 4
        App.ShowTextAt(493, xx, FormattaADestra(Dato(22), 11, 2)) 'totale
        App.ShowTextAt(126, 232, FormattaADestra(Dato(23), 11, 2)) 'quantit reso 1f
        App.ShowTextAt(223, 232, FormattaADestra(Dato(24), 11, 2)) 'quantit reso 2f
        App.ShowTextAt(313, 232, FormattaADestra(Dato(25), 11, 2)) 'quantit reso 3f
        App.ShowTextAt(402, 232, FormattaADestra(Dato(26), 11, 2)) 'quantit reso 4f
        App.ShowTextAt(493, 232, FormattaADestra(Dato(27), 11, 2)) 'totale reso f
        xx = 269
        App.ShowTextAt(126, xx, FormattaADestra(Dato(28), 11, 2)) 'quantit reso 1s
        App.ShowTextAt(223, xx, FormattaADestra(Dato(29), 11, 2)) 'quantit reso 2s
        App.ShowTextAt(313, xx, FormattaADestra(Dato(30), 11, 2)) 'quantit reso 3s
        App.ShowTextAt(402, xx, FormattaADestra(Dato(31), 11, 2)) 'quantit reso 4s
        App.ShowTextAt(493, xx, FormattaADestra(Dato(32), 11, 2)) 'totale reso s


        App.ShowTextAt(126, 304, FormattaADestra(Dato(33), 11, 2)) 'prelevata scansie
        App.ShowTextAt(223, 304, FormattaADestra(Dato(34), 11, 2)) 'da reparto
        If Prova Then Dato(35) = "1"
        If Len(Dato(35)) = 0 Then Dato(35) = "0"
        App.ShowTextAt(308, 304, DaBooleanAX(Dato(35))) 'primario
        xx = 329
        ' Same twelve-box pattern on this row, running from x 329 to 483.
        For Indice = 1 To 12 'allenamento
            App.ShowTextAt(xx, 304, DatoG2(Indice))
            xx = xx + 14
        Next Indice

        App.ShowTextAt(126, 340, Dato(37)) 'autored complet.
        xx = 248
        ' Boxes run from x 248 to 402, which is before Dato(39) at 442.
        For Indice = 1 To 12 'allenamento
            App.ShowTextAt(xx, 340, DatoG3(Indice))
            xx = xx + 14
        Next Indice
        App.ShowTextAt(442, 340, Dato(39)) 'n.n
        App.ShowTextAt(126, 374, FormattaADestra(Dato(40), 11, 2)) 'tot. resa
        App.ShowTextAt(229, 374, Dato(41)) 'totale rettifica
        xx = 328
        ' Boxes run from x 328 to 482.
        For Indice = 1 To 12 'allenamento
            App.ShowTextAt(xx, 374, DatoG4(Indice))
            xx = xx + 14
        Next Indice
        App.ShowTextAt(126, 413, FormattaADestra(Dato(43), 11, 2)) 'peso
        App.ShowTextAt(240, 413, FormattaADestra(Dato(44), 11, 2)) 'fornitura max
        App.ShowTextAt(355, 413, FormattaADestra(Dato(45), 11, 2)) 'valore tasche
        App.ShowTextAt(471, 413, FormattaADestra(Dato(46), 11, 2)) 'n.autorizzazione reso

        If Prova Then Dato(47) = "1"
        If Len(Dato(47)) = 0 Then Dato(47) = "0"
        App.ShowTextAt(129, 448, DaBooleanAX(Dato(47)))
        xx = 150
        ' Boxes run from x 150 to 304, which is before Dato(49) at 340.
        For Indice = 1 To 12 'allenamento
            App.ShowTextAt(xx, 448, DatoG5(Indice))
            xx = xx + 14
        Next Indice
        App.ShowTextAt(340, 448, Dato(49)) 'modelli specifici
        App.ShowTextAt(378, 448, Dato(50)) 'nota

        App.ShowTextAt(130, 485, Dato(51)) 'cod articolo
        App.ShowTextAt(248, 485, Dato(52)) 'descrizione art.

        App.ShowTextAt(130, 509, Dato(53)) 'cod magazzino
        App.ShowTextAt(232, 509, Dato(54)) 'descrizione mag.
        App.ShowTextAt(292, 509, FormattaADestra(Dato(55), 11, 2)) 'custom

        App.ShowTextAt(391, 509, FormattaADestra(Dato(56), 11, 2)) 'totale proforma
        App.ShowTextAt(126, 532, FormattaADestra(Dato(57), 11, 2)) 'quantit
        App.ShowTextAt(232, 532, FormattaADestra(Dato(58), 11, 2)) 'netto merce
        If Prova Then Dato(59) = "1"
        If Len(Dato(59)) = 0 Then Dato(59) = "0"
        App.ShowTextAt(340, 532, DaBooleanAX(Dato(59))) 'carico di lavoro
        App.ShowTextAt(392, 532, FormattaADestra(Dato(60), 11, 2)) 'tot.proform.lav

        xx = 580
        ' Every field from here to the end shares the row y = 580.
        App.ShowTextAt(126, xx, Dato(71)) 'diagnosi airc
        ' A single "X" is widened to eleven so that each of the eleven boxes gets a mark.
        ' Otherwise characters 1 to 11 are placed at the uneven x positions below, and Mid returns
        ' an empty string past the end, so a shorter value leaves its trailing boxes blank.
        If Dato(72) = "X" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            App.ShowTextAt(164, xx, Mid(Dato(72), 1, 1)) 'n.oculare di lettura
            App.ShowTextAt(175, xx, Mid(Dato(72), 2, 1)) 'n.oculare di lettura
            App.ShowTextAt(193, xx, Mid(Dato(72), 3, 1)) 'n.oculare di lettura
            App.ShowTextAt(209, xx, Mid(Dato(72), 4, 1)) 'n.oculare di lettura
            App.ShowTextAt(222, xx, Mid(Dato(72), 5, 1)) 'n.oculare di lettura
            App.ShowTextAt(237, xx, Mid(Dato(72), 6, 1)) 'n.oculare di lettura
            App.ShowTextAt(251, xx, Mid(Dato(72), 7, 1)) 'n.oculare di lettura
            App.ShowTextAt(265, xx, Mid(Dato(72), 8, 1)) 'n.oculare di lettura
            App.ShowTextAt(278, xx, Mid(Dato(72), 9, 1)) 'n.oculare di lettura
            App.ShowTextAt(294, xx, Mid(Dato(72), 10, 1)) 'n.oculare di lettura
            App.ShowTextAt(307, xx, Mid(Dato(72), 11, 1)) 'n.oculare di lettura
        End If
        ' Slashes are removed before the length test, so "12/34" becomes "1234" and prints "12" at
        ' 341 and "34" at 361. Any length other than 4 that is not "X" prints nothing. The Prova
        ' override runs after this step, so in that mode both halves show "XX".
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Prova Then Dato(73) = "X"
        If Prova Then Dato(74) = "X"
        If Dato(73) = "X" Then
            App.ShowTextAt(341, xx, "XX") 'autorizzazlog
            App.ShowTextAt(361, xx, "XX") 'autorizzazlog
        ElseIf Len(Dato(73)) = 4 Then
            App.ShowTextAt(341, xx, Mid(Dato(73), 1, 2)) 'autorizzazlog
            App.ShowTextAt(361, xx, Mid(Dato(73), 3, 2)) 'autorizzazlog
        End If
        If Dato(74) = "X" Then
            App.ShowTextAt(412, xx, "XX") 'autorizzazlog
            App.ShowTextAt(432, xx, "XX") 'autorizzazlog
        ElseIf Len(Dato(74)) = 4 Then
            App.ShowTextAt(412, xx, Mid(Dato(74), 1, 2)) 'autorizzazlog
            App.ShowTextAt(432, xx, Mid(Dato(74), 3, 2)) 'autorizzazlog
        End If
        App.ShowTextAt(480, xx, Dato(75)) 'num.richieste
        If Prova Then Dato(76) = "1"
        If Len(Dato(76)) = 0 Then Dato(76) = "0"
        App.ShowTextAt(548, xx, DaBooleanAX(Dato(76))) 'flag richieste complet

        ' The filled document is handed to SalvaFile, and nothing further is written to it here.
        SalvaFile(App)

    End Sub
#End Region
End Class
