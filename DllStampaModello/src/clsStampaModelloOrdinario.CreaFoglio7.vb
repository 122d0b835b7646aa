' Prints page 7 of a form: it opens the PDF template "7.pdf" from PathModelli, writes the tax code
' and module code in the header, then writes values from Dato at fixed coordinates, one section
' after another. The section G checkbox entries in DatoG are normalised before the section G grid
' is drawn, and SalvaFile receives the finished document. The font must be set before any
' ShowTextAt call, and SalvaFile comes after the last one. Option Strict Off is needed because the
' DatoG loop compares a length with a string and tests a string as a Boolean.
Option Strict Off
Option Explicit On


Partial Public Class clsStampaModelloOrdinario
	
	
	''' <summary>
	''' Dato is read at fixed positions between 531 and 713, so it needs at least 714 elements;
	''' DatoG is read at positions 1 to 67. Both arrays are changed in place when "0" entries are
	''' blanked or checkbox values become "X", so the caller's arrays see those changes after the
	''' call.
	''' </summary>
	Public Sub CreaFoglio7(Dato() As string, PROGRESSIVO As string, MODULO As string, CF As string, DatoG() As string)
        '
        Dim oPdf As PDFCreatorPilotLib.PDFDocument4
        Dim ID As Integer
        ' Loop counter for the DatoG pass over positions 1 to 67.
        Dim I As Short
        Dim appoggio As String
        Dim xAppo As String
        Dim yAppo As String
        '
        'creazione del documento
        oPdf = New PDFCreatorPilotLib.PDFDocument4Class()
        '
        oPdf.SetLicenseData("Example Licensee", "YOUR-LICENSE-KEY")
        '
        'apertura del modello
        oPdf.Open(PathModelli & "\" & "7.pdf")
        'dichiarazione variabili
        appoggio = ""
        ' xAppo and yAppo each hold one character of the module code, for the two header boxes.
        xAppo = ""
        yAppo = ""
        ' UseFont sets Lucida Console at 8 points for every text call that follows, so the form's
        ' columns line up in a fixed-width font.
        ID = oPdf.AddFont("Lucida Console", False, False, False, False, PDFCreatorPilotLib.fontCharset.DEFAULT_CHARSET)
        Call oPdf.UseFont(ID, 8)
        'stampa del codice fiscale del contribuente
        Call oPdf.ShowTextAt(128, 27, CF)
        'stampa del codice del modulo
        If Len(MODULO) = 2 Then
            xAppo = Mid(MODULO, 1, 1)
            yAppo = Mid(MODULO, 2, 1)
            Call oPdf.ShowTextAt(544, 27, xAppo)
            Call oPdf.ShowTextAt(560, 27, yAppo)
        ElseIf Len(MODULO) = 1 Then
            xAppo = Mid(MODULO, 1, 1)
            Call oPdf.ShowTextAt(560, 27, xAppo)
        End If

        'quadro D
        Call oPdf.ShowTextAt(134, 88, FormattaADestra(Dato(531), 13, 2))
        Call oPdf.ShowTextAt(225, 88, FormattaADestra(Dato(532), 13, 2))
        Call oPdf.ShowTextAt(313, 88, FormattaADestra(Dato(533), 13, 2))
        Call oPdf.ShowTextAt(400, 88, FormattaADestra(Dato(534), 13, 2))
        Call oPdf.ShowTextAt(489, 88, FormattaADestra(Dato(535), 13, 2))
        '
        Call oPdf.ShowTextAt(134, 112, Dato(536))
        ' A "0" is blanked so the box stays empty instead of showing a zero. The same step comes
        ' before each raw or DaBooleanAX field that can hold a zero.
        If Dato(537) = "0" Then Dato(537) = ""
        Call oPdf.ShowTextAt(360, 112, Dato(537))
        Call oPdf.ShowTextAt(400, 112, FormattaADestra(Dato(538), 13, 2))
        Call oPdf.ShowTextAt(489, 112, FormattaADestra(Dato(539), 13, 2))
        '
        'quadro E
        Call oPdf.ShowTextAt(134, 136, FormattaADestra(Dato(540), 13, 2))
        Call oPdf.ShowTextAt(225, 136, FormattaADestra(Dato(541), 13, 2))
        Call oPdf.ShowTextAt(313, 136, FormattaADestra(Dato(542), 13, 2))
        Call oPdf.ShowTextAt(400, 136, FormattaADestra(Dato(543), 13, 2))
        '
        'quadro F
        Call oPdf.ShowTextAt(134, 160, FormattaADestra(Dato(544), 13, 2))
        Call oPdf.ShowTextAt(225, 160, FormattaADestra(Dato(545), 13, 2))
        Call oPdf.ShowTextAt(313, 160, FormattaADestra(Dato(546), 13, 2))
        '
        'quadro G
        Call oPdf.ShowTextAt(134, 184, FormattaADestra(Dato(547), 13, 2))
        Call oPdf.ShowTextAt(225, 184, FormattaADestra(Dato(548), 13, 2))
        Call oPdf.ShowTextAt(313, 184, FormattaADestra(Dato(549), 13, 2))
        Call oPdf.ShowTextAt(400, 184, FormattaADestra(Dato(550), 13, 2))
        '
        If Dato(551) = "0" Then Dato(551) = ""
        Call oPdf.ShowTextAt(134, 220, Dato(551))
        Call oPdf.ShowTextAt(164, 220, FormattaADestra(Dato(552), 11, 2))
        If Dato(553) = "0" Then Dato(553) = ""
        Call oPdf.ShowTextAt(241, 220, Dato(553))
        Call oPdf.ShowTextAt(272, 220, FormattaADestra(Dato(554), 11, 2))
        '
        'quadro L
        Call oPdf.ShowTextAt(134, 256, FormattaADestra(Dato(561), 15, 2))
        Call oPdf.ShowTextAt(245, 256, FormattaADestra(Dato(562), 15, 2))
        Call oPdf.ShowTextAt(360, 256, FormattaADestra(Dato(563), 15, 2))
        Call oPdf.ShowTextAt(460, 256, FormattaADestra(Dato(564), 15, 2))
        '
        Call oPdf.ShowTextAt(134, 280, FormattaADestra(Dato(565), 13, 2))
        Call oPdf.ShowTextAt(245, 280, FormattaADestra(Dato(566), 8, 2))
        '
        'quadro M
        If Dato(571) = "0" Then Dato(571) = ""
        Call oPdf.ShowTextAt(128, 316, Dato(571))
        Call oPdf.ShowTextAt(177, 316, FormattaADestra(Dato(572), 11, 2))
        Call oPdf.ShowTextAt(257, 316, FormattaADestra(Dato(573), 11, 2))
        Call oPdf.ShowTextAt(346, 316, FormattaADestra(Dato(574), 11, 2))
        Call oPdf.ShowTextAt(411, 316, FormattaADestra(Dato(575), 11, 2))
        Call oPdf.ShowTextAt(491, 316, FormattaADestra(Dato(576), 11, 2))
        '
        Call oPdf.ShowTextAt(125, 340, FormattaADestra(Dato(577), 11, 2))
        Call oPdf.ShowTextAt(197, 340, FormattaADestra(Dato(578), 11, 2))
        Call oPdf.ShowTextAt(269, 340, FormattaADestra(Dato(579), 11, 2))
        '
        'quadro N
        If Dato(581) = "0" Then Dato(581) = ""
        Call oPdf.ShowTextAt(125, 376, Dato(581))
        Call oPdf.ShowTextAt(177, 376, FormattaADestra(Dato(582), 11, 2))
        Call oPdf.ShowTextAt(257, 376, FormattaADestra(Dato(583), 11, 2))
        Call oPdf.ShowTextAt(333, 376, FormattaADestra(Dato(584), 11, 2))
        Call oPdf.ShowTextAt(412, 376, FormattaADestra(Dato(585), 11, 2))
        Call oPdf.ShowTextAt(491, 376, FormattaADestra(Dato(586), 11, 2))
        '
        Call oPdf.ShowTextAt(125, 400, FormattaADestra(Dato(587), 11, 2))
        Call oPdf.ShowTextAt(197, 400, FormattaADestra(Dato(588), 11, 2))
        Call oPdf.ShowTextAt(269, 400, FormattaADestra(Dato(589), 11, 2))
        '
        'quadro O
        Call oPdf.ShowTextAt(125, 448, FormattaADestra(Dato(591), 11, 2))
        Call oPdf.ShowTextAt(227, 448, FormattaADestra(Dato(592), 11, 2))
        ' Dato(595) is printed as is, while Dato(596) is blanked first when it is "0".
        Call oPdf.ShowTextAt(335, 448, Dato(595))
        If Dato(596) = "0" Then Dato(596) = ""
        Call oPdf.ShowTextAt(532, 448, Dato(596))
        Call oPdf.ShowTextAt(125, 483, FormattaADestra(Dato(597), 11, 2))
        Call oPdf.ShowTextAt(196, 483, FormattaADestra(Dato(598), 11, 2))
        Call oPdf.ShowTextAt(268, 483, FormattaADestra(Dato(599), 11, 2))
        Call oPdf.ShowTextAt(346, 483, FormattaADestra(Dato(600), 11, 2))
        Call oPdf.ShowTextAt(411, 483, FormattaADestra(Dato(601), 11, 2))
        Call oPdf.ShowTextAt(491, 483, FormattaADestra(Dato(602), 11, 2))
        '
        'quadro P
        Call oPdf.ShowTextAt(130, 507, Dato(611))
        ' Blanking happens before DaBooleanAX, so the function receives "" rather than "0" for
        ' these two boxes.
        If Dato(612) = "0" Then Dato(612) = ""
        Call oPdf.ShowTextAt(376, 507, DaBooleanAX(Dato(612)))
        If Dato(613) = "0" Then Dato(613) = ""
        Call oPdf.ShowTextAt(463, 507, DaBooleanAX(Dato(613)))
        '
        '
        'questo for serve per controllare gli elementi del vettore che contiene le informazioni del quadro
        'G della dichiarazione dei redditi. E' necessario in quanto il valore false al controllo di una
        'checkbox, viene ritornato come 0 e va trasformato in ""
        '
        For I = 1 To 67

            ' Only the positions in the two Case lists are changed; 2, 4–6, 11–14 and the other
            ' text positions, plus 67, are printed exactly as passed.
            Select Case I
                ' These are columns 435, 473 and 500 of each grid row (position 3 on the first
                ' row). A "0" here is blanked, for example DatoG(9) = "0" becomes "" before
                ' FormattaADestra formats it.
                Case 3, 7, 8, 9, 15, 16, 17, 23, 24, 25, 31, 32, 33, 39, 40, 41, 47, 48, 49, 55, 56, 57, 63, 64, 65
                    If DatoG(I) = "0" Then
                        DatoG(I) = ""
                    End If
                ' Position 1 and the column at x 545 of each row hold checkbox states that must
                ' print as "X" or nothing.
                Case 1, 10, 18, 26, 34, 42, 50, 58, 66
                    ' With Option Strict Off, "0" is converted to a number, so this test is true
                    ' for any non-empty string. A Nothing entry has length 0 and is skipped.
                    If Len(DatoG(I)) > "0" Then
                        If (DatoG(I) <> "X") Then
                            ' The string is converted to Boolean: "True" or a non-zero number such
                            ' as "-1" gives "X", while "False" or "0" gives "". A value that
                            ' cannot be converted, such as "abc", raises an invalid cast exception
                            ' here.
                            If (DatoG(I)) Then
                                DatoG(I) = "X"
                            Else
                                DatoG(I) = ""
                            End If
                        End If
                    End If
            End Select

        Next

        'quadro G
        Call oPdf.ShowTextAt(140, 544, DatoG(1))
        ' The grid has eight rows, from y 544 to 637, about 11 or 12 points apart. The first row
        ' fills only x 140, 242 and 435, and the others use all eight columns from 140 to 545;
        ' DatoG(67) goes alone on a line at y 652.
        Call oPdf.ShowTextAt(242, 544, DatoG(2))
        Call oPdf.ShowTextAt(435, 544, DatoG(3))
        '
        Call oPdf.ShowTextAt(140, 556, DatoG(4))
        Call oPdf.ShowTextAt(214, 556, DatoG(5))
        Call oPdf.ShowTextAt(242, 556, DatoG(6))
        Call oPdf.ShowTextAt(435, 556, DatoG(7))
        Call oPdf.ShowTextAt(473, 556, DatoG(8))
        Call oPdf.ShowTextAt(500, 556, FormattaADestra(DatoG(9), 1, 3))
        Call oPdf.ShowTextAt(545, 556, DatoG(10))
        '
        Call oPdf.ShowTextAt(140, 567, DatoG(11))
        Call oPdf.ShowTextAt(176, 567, DatoG(12))
        Call oPdf.ShowTextAt(214, 567, DatoG(13))
        Call oPdf.ShowTextAt(242, 567, DatoG(14))
        Call oPdf.ShowTextAt(435, 567, DatoG(15))
        Call oPdf.ShowTextAt(473, 567, DatoG(16))
        Call oPdf.ShowTextAt(500, 567, FormattaADestra(DatoG(17), 1, 3))
        Call oPdf.ShowTextAt(545, 567, DatoG(18))
        '
        Call oPdf.ShowTextAt(140, 578, DatoG(19))
        Call oPdf.ShowTextAt(176, 578, DatoG(20))
        Call oPdf.ShowTextAt(214, 578, DatoG(21))
        Call oPdf.ShowTextAt(242, 578, DatoG(22))
        Call oPdf.ShowTextAt(435, 578, DatoG(23))
        Call oPdf.ShowTextAt(473, 578, DatoG(24))
        Call oPdf.ShowTextAt(500, 578, FormattaADestra(DatoG(25), 1, 3))
        Call oPdf.ShowTextAt(545, 578, DatoG(26))
        '
        Call oPdf.ShowTextAt(140, 589, DatoG(27))
        Call oPdf.ShowTextAt(176, 589, DatoG(28))
        Call oPdf.ShowTextAt(214, 589, DatoG(29))
        Call oPdf.ShowTextAt(242, 589, DatoG(30))
        Call oPdf.ShowTextAt(435, 589, DatoG(31))
        Call oPdf.ShowTextAt(473, 589, DatoG(32))
        Call oPdf.ShowTextAt(500, 589, FormattaADestra(DatoG(33), 1, 3))
        Call oPdf.ShowTextAt(545, 589, DatoG(34))
        '
        Call oPdf.ShowTextAt(140, 600, DatoG(35))
        Call oPdf.ShowTextAt(176, 600, DatoG(36))
        Call oPdf.ShowTextAt(214, 600, DatoG(37))
        Call oPdf.ShowTextAt(242, 600, DatoG(38))
        Call oPdf.ShowTextAt(435, 600, DatoG(39))
        Call oPdf.ShowTextAt(473, 600, DatoG(40))
        Call oPdf.ShowTextAt(500, 600, FormattaADestra(DatoG(41), 1, 3))
        Call oPdf.ShowTextAt(545, 600, DatoG(42))
        '
        Call oPdf.ShowTextAt(140, 613, DatoG(43))
        Call oPdf.ShowTextAt(176, 613, DatoG(44))
        Call oPdf.ShowTextAt(214, 613, DatoG(45))
        Call oPdf.ShowTextAt(242, 613, DatoG(46))
        Call oPdf.ShowTextAt(435, 613, DatoG(47))
        Call oPdf.ShowTextAt(473, 613, DatoG(48))
        Call oPdf.ShowTextAt(500, 613, FormattaADestra(DatoG(49), 1, 3))
        Call oPdf.ShowTextAt(545, 613, DatoG(50))
        '
        Call oPdf.ShowTextAt(140, 625, DatoG(51))
        Call oPdf.ShowTextAt(176, 625, DatoG(52))
        Call oPdf.ShowTextAt(214, 625, DatoG(53))
        Call oPdf.ShowTextAt(242, 625, DatoG(54))
        Call oPdf.ShowTextAt(435, 625, DatoG(55))
        Call oPdf.ShowTextAt(473, 625, DatoG(56))
        Call oPdf.ShowTextAt(500, 625, FormattaADestra(DatoG(57), 1, 3))
        Call oPdf.ShowTextAt(545, 625, DatoG(58))
        '
        Call oPdf.ShowTextAt(140, 637, DatoG(59))
        Call oPdf.ShowTextAt(176, 637, DatoG(60))
        Call oPdf.ShowTextAt(214, 637, DatoG(61))
        Call oPdf.ShowTextAt(242, 637, DatoG(62))
        Call oPdf.ShowTextAt(435, 637, DatoG(63))
        Call oPdf.ShowTextAt(473, 637, DatoG(64))
        Call oPdf.ShowTextAt(500, 637, FormattaADestra(DatoG(65), 1, 3))
        Call oPdf.ShowTextAt(545, 637, DatoG(66))
        '
        Call oPdf.ShowTextAt(388, 652, DatoG(67))
        'QUADRO Q
        Call oPdf.ShowTextAt(130, 676, Dato(701))
        ' Like 612 and 613, the two values for section Q at 702 and 703 lose a "0" before
        ' printing.
        If Dato(702) = "0" Then Dato(702) = ""
        Call oPdf.ShowTextAt(221, 676, Dato(702))
        If Dato(703) = "0" Then Dato(703) = ""
        Call oPdf.ShowTextAt(296, 676, Dato(703))
        Call oPdf.ShowTextAt(348, 676, FormattaADestra(Dato(704), 11, 2))
        Call oPdf.ShowTextAt(130, 700, Dato(705))
        ' Dato(706) reaches DaBooleanAX without the "0" blanking step used for 612 and 613, so a
        ' "0" is passed through unchanged.
        Call oPdf.ShowTextAt(348, 700, DaBooleanAX(Dato(706)))
        '
        'QUADRO U
        Call oPdf.ShowTextAt(130, 732, Dato(707))
        '
        'QUADRO V
        Call oPdf.ShowTextAt(130, 759, Dato(708))
        Call oPdf.ShowTextAt(223, 759, Dato(709))
        Call oPdf.ShowTextAt(295, 759, Dato(710))
        ' Section V prints 708 to 710 as raw text and formats only 711 with FormattaADestra.
        Call oPdf.ShowTextAt(354, 759, FormattaADestra(Dato(711), 11, 2))
        Call oPdf.ShowTextAt(130, 783, Dato(712))
        ' Dato(713) also goes to DaBooleanAX without blanking. This is the last text call before
        ' the document is handed to SalvaFile, so any new field must be written above this point.
        Call oPdf.ShowTextAt(353, 783, DaBooleanAX(Dato(713)))
        '
        Call SalvaFile(oPdf)
        '
    End Sub

End Class
