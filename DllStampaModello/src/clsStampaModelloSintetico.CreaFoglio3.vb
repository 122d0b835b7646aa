' Fills a page template: CreaFoglio3 opens 3.pdf from PathModelli, writes values at fixed x,y
' positions in one monospaced font, and passes the document to SalvaFile. The values come from two
' string arrays. Dato is read by absolute index from 455 to 706, and DatoG is a 67-entry grid
' indexed from 1. Both arrays are edited in place before printing, with literal zeros blanked and
' flag values turned into X marks, so the caller sees those changes afterwards. CF and MODULO go
' in the page header.
Imports ADODB
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato must reach index 706 and DatoG index 67, or the first out-of-range read throws
    ''' IndexOutOfRangeException; DatoG(0) is never read. Arrays are reference types, so the
    ''' blanking and flag rewrites below change the caller's arrays even though they are passed
    ''' ByVal.
    ''' </summary>
    Sub CreaFoglio3(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        ' Each call builds its own PDFDocument4, which stays local to this method until SalvaFile
        ' receives it at the end.
        Dim FileO As New PDFDocument4
        Dim Font1 As Integer
        Dim i As Short
        Dim Modulo1 As String
        Dim Modulo2 As String
        Modulo1 = ""
        Modulo2 = ""


        FileO.SetLicenseData("Example Licensee", "LICENSE-KEY-PLACEHOLDER")

        ' The template path is joined with a backslash here, so PathModelli is expected without a
        ' trailing separator.
        FileO.Open(PathModelli & "\3.pdf")

        ' Lucida Console is monospaced, so every character takes the same width and values of
        ' equal length line up in their boxes; size 8 stays in force for every ShowTextAt call
        ' that follows.
        Font1 = FileO.AddFont("Lucida Console", False)
        FileO.UseFont(Font1, 8)

        FileO.ShowTextAt(128, 27, CF)

        ' A two-character MODULO is split across two boxes, so "12" puts "1" at x 544 and "2" at x
        ' 560. A single character goes only in the right box, so "7" lands at x 560. An empty
        ' value or one longer than two characters prints nothing.
        If Len(MODULO) = 2 Then
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)

            FileO.ShowTextAt(544, 27, Modulo1)
            FileO.ShowTextAt(560, 27, Modulo2)
        ElseIf Len(MODULO) = 1 Then
            Modulo1 = Mid(MODULO, 1, 1)
            FileO.ShowTextAt(560, 27, Modulo1)
        End If


        ' Each Dato index maps to one fixed spot on the template. The second FormattaADestra
        ' argument changes between groups (8, 10, 11, 16), while the third stays 2 for all the
        ' Dato fields.
        FileO.ShowTextAt(125, 87, FormattaADestra(Dato(455), 8, 2))
        FileO.ShowTextAt(190, 87, FormattaADestra(Dato(456), 8, 2))
        FileO.ShowTextAt(254, 87, FormattaADestra(Dato(457), 8, 2))
        FileO.ShowTextAt(333, 87, FormattaADestra(Dato(458), 8, 2))
        FileO.ShowTextAt(412, 87, FormattaADestra(Dato(459), 8, 2))
        FileO.ShowTextAt(492, 87, FormattaADestra(Dato(460), 8, 2))


        FileO.ShowTextAt(125, 123, FormattaADestra(Dato(461), 8, 2))
        ' A literal "0" is blanked so the box stays empty instead of showing a zero. The same rule
        ' is applied to Dato 468, 571 and 581, and the change persists in the caller's array.
        If Dato(466) = "0" Then Dato(466) = ""
        FileO.ShowTextAt(189, 123, Dato(466))
        FileO.ShowTextAt(216, 123, FormattaADestra(Dato(467), 8, 2))
        If Dato(468) = "0" Then Dato(468) = ""
        FileO.ShowTextAt(271, 123, Dato(468))
        FileO.ShowTextAt(297, 123, FormattaADestra(Dato(469), 8, 2))
        FileO.ShowTextAt(374, 123, FormattaADestra(Dato(473), 11, 2))
        FileO.ShowTextAt(475, 123, FormattaADestra(Dato(475), 11, 2))


        ' When Prova is True, both fields are forced to "1" whatever the caller passed,
        ' overwriting the caller's entries.
        If Prova Then Dato(476) = "1"
        If Prova Then Dato(477) = "1"

        ' An empty 476 becomes "0", so DaBooleanAX receives a non-empty string; 477 gets no such
        ' default and is printed as it stands.
        If Len(Dato(476)) = 0 Then Dato(476) = "0"


        FileO.ShowTextAt(132, 147, DaBooleanAX(Dato(476)))
        FileO.ShowTextAt(190, 147, Dato(477))
        FileO.ShowTextAt(216, 147, FormattaADestra(Dato(478), 10, 2))





        FileO.ShowTextAt(125, 184, FormattaADestra(Dato(481), 16, 2))
        FileO.ShowTextAt(240, 184, FormattaADestra(Dato(482), 16, 2))
        FileO.ShowTextAt(362, 184, FormattaADestra(Dato(483), 16, 2))

        FileO.ShowTextAt(125, 219, FormattaADestra(Dato(496), 16, 2))
        FileO.ShowTextAt(240, 219, FormattaADestra(Dato(497), 16, 2))
        FileO.ShowTextAt(362, 219, FormattaADestra(Dato(498), 16, 2))
        FileO.ShowTextAt(464, 219, FormattaADestra(Dato(499), 16, 2))

        FileO.ShowTextAt(125, 243, FormattaADestra(Dato(500), 16, 2))
        FileO.ShowTextAt(240, 243, FormattaADestra(Dato(501), 16, 2))

        FileO.ShowTextAt(125, 280, FormattaADestra(Dato(511), 11, 2))
        FileO.ShowTextAt(240, 280, FormattaADestra(Dato(512), 11, 2))
        FileO.ShowTextAt(362, 280, FormattaADestra(Dato(513), 11, 2))
        FileO.ShowTextAt(464, 280, FormattaADestra(Dato(514), 11, 2))

        FileO.ShowTextAt(125, 328, FormattaADestra(Dato(531), 11, 2))
        FileO.ShowTextAt(218, 328, FormattaADestra(Dato(532), 11, 2))
        FileO.ShowTextAt(304, 328, FormattaADestra(Dato(533), 11, 2))
        FileO.ShowTextAt(391, 328, FormattaADestra(Dato(534), 11, 2))
        FileO.ShowTextAt(478, 328, FormattaADestra(Dato(535), 11, 2))

        ' Dato(536) is printed raw without FormattaADestra, unlike its neighbours on the same
        ' line.
        FileO.ShowTextAt(125, 352, Dato(536))
        FileO.ShowTextAt(391, 352, FormattaADestra(Dato(538), 11, 2))
        FileO.ShowTextAt(478, 352, FormattaADestra(Dato(539), 11, 2))


        FileO.ShowTextAt(125, 376, FormattaADestra(Dato(540), 11, 2))
        FileO.ShowTextAt(218, 376, FormattaADestra(Dato(541), 11, 2))
        FileO.ShowTextAt(304, 376, FormattaADestra(Dato(542), 11, 2))
        FileO.ShowTextAt(391, 376, FormattaADestra(Dato(543), 11, 2))

        FileO.ShowTextAt(125, 400, FormattaADestra(Dato(544), 11, 2))
        FileO.ShowTextAt(218, 400, FormattaADestra(Dato(545), 11, 2))
        FileO.ShowTextAt(304, 400, FormattaADestra(Dato(546), 11, 2))


        FileO.ShowTextAt(125, 436, FormattaADestra(Dato(561), 11, 2))
        FileO.ShowTextAt(235, 436, FormattaADestra(Dato(562), 11, 2))
        FileO.ShowTextAt(346, 436, FormattaADestra(Dato(563), 11, 2))
        FileO.ShowTextAt(456, 436, FormattaADestra(Dato(564), 11, 2))

        If Dato(571) = "0" Then Dato(571) = ""
        FileO.ShowTextAt(125, 472, Dato(571))
        FileO.ShowTextAt(176, 472, FormattaADestra(Dato(572), 11, 2))
        FileO.ShowTextAt(257, 472, FormattaADestra(Dato(573), 11, 2))
        FileO.ShowTextAt(333, 472, FormattaADestra(Dato(574), 11, 2))
        FileO.ShowTextAt(412, 472, FormattaADestra(Dato(575), 11, 2))
        FileO.ShowTextAt(491, 472, FormattaADestra(Dato(576), 11, 2))

        FileO.ShowTextAt(125, 496, FormattaADestra(Dato(577), 11, 2))
        FileO.ShowTextAt(204, 496, FormattaADestra(Dato(578), 11, 2))
        FileO.ShowTextAt(283, 496, FormattaADestra(Dato(579), 11, 2))

        If Dato(581) = "0" Then Dato(581) = ""
        FileO.ShowTextAt(125, 532, Dato(581))
        FileO.ShowTextAt(176, 532, FormattaADestra(Dato(582), 11, 2))
        FileO.ShowTextAt(257, 532, FormattaADestra(Dato(583), 11, 2))
        FileO.ShowTextAt(333, 532, FormattaADestra(Dato(584), 11, 2))
        FileO.ShowTextAt(412, 532, FormattaADestra(Dato(585), 11, 2))
        FileO.ShowTextAt(491, 532, FormattaADestra(Dato(586), 11, 2))

        FileO.ShowTextAt(125, 556, FormattaADestra(Dato(587), 11, 2))
        FileO.ShowTextAt(204, 556, FormattaADestra(Dato(588), 11, 2))
        FileO.ShowTextAt(283, 556, FormattaADestra(Dato(589), 11, 2))

        FileO.ShowTextAt(160, 604, FormattaADestra(Dato(591), 11, 2))
        FileO.ShowTextAt(335, 604, FormattaADestra(Dato(592), 11, 2))


        ' Normalises the grid before printing. The first case list covers the cells at x 435, 473
        ' and 500 of every row and blanks literal zeros. The second covers DatoG(1) and the column
        ' at x 545, turning flag values into "X" or "".
        For i = 1 To 67

            Select Case i

                Case 3, 7, 8, 9, 15, 16, 17, 23, 24, 25, 31, 32, 33, 39, 40, 41, 47, 48, 49, 55, 56, 57, 63, 64, 65
                    If DatoG(i) = "0" Then DatoG(i) = ""

                Case 1, 10, 18, 26, 34, 42, 50, 58, 66

                    ' Len returns an Integer, and "0" is converted to a number for the comparison,
                    ' so this only tests for a non-empty value; empty entries stay empty.
                    If Len(DatoG(i)) > "0" Then
                        If DatoG(i) <> "X" Then
                            ' The string is converted to Boolean, so "1" or "True" becomes "X" and
                            ' "0" or "False" becomes "". Text that cannot convert, such as "Y",
                            ' throws InvalidCastException. An existing "X" is skipped just above,
                            ' so running the loop again leaves it unchanged.
                            If DatoG(i) Then
                                DatoG(i) = "X"
                            Else
                                DatoG(i) = ""
                            End If
                        End If
                    End If

            End Select

        Next


        ' Rows step by about 12 units, from 641 through 653, 666 and so on to 738. Row 641 holds
        ' only DatoG 1 to 3, and row 653 skips x 175 with seven cells. The remaining seven rows
        ' hold eight cells each, giving 3 + 7 + 56 = 66 cells.
        Dim Posizione As Short
        Posizione = 641

        FileO.ShowTextAt(139, Posizione, DatoG(1))
        FileO.ShowTextAt(242, Posizione, DatoG(2))

        FileO.ShowTextAt(435, Posizione, DatoG(3))
        Posizione = 653
        FileO.ShowTextAt(139, Posizione, DatoG(4))
        FileO.ShowTextAt(213, Posizione, DatoG(5))
        FileO.ShowTextAt(242, Posizione, DatoG(6))
        FileO.ShowTextAt(435, Posizione, DatoG(7))
        FileO.ShowTextAt(473, Posizione, DatoG(8))
        ' Grid values at x 500 call FormattaADestra with 1 and 3, unlike the Dato fields above.
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(9), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(10))

        Posizione = 666
        FileO.ShowTextAt(139, Posizione, DatoG(11))
        FileO.ShowTextAt(175, Posizione, DatoG(12))
        FileO.ShowTextAt(213, Posizione, DatoG(13))
        FileO.ShowTextAt(242, Posizione, DatoG(14))
        FileO.ShowTextAt(435, Posizione, DatoG(15))
        FileO.ShowTextAt(473, Posizione, DatoG(16))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(17), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(18))


        Posizione = 678
        FileO.ShowTextAt(139, Posizione, DatoG(19))
        FileO.ShowTextAt(175, Posizione, DatoG(20))
        FileO.ShowTextAt(213, Posizione, DatoG(21))
        FileO.ShowTextAt(242, Posizione, DatoG(22))
        FileO.ShowTextAt(435, Posizione, DatoG(23))
        FileO.ShowTextAt(473, Posizione, DatoG(24))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(25), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(26))


        Posizione = 690
        FileO.ShowTextAt(139, Posizione, DatoG(27))
        FileO.ShowTextAt(175, Posizione, DatoG(28))
        FileO.ShowTextAt(213, Posizione, DatoG(29))
        FileO.ShowTextAt(242, Posizione, DatoG(30))
        FileO.ShowTextAt(435, Posizione, DatoG(31))
        FileO.ShowTextAt(473, Posizione, DatoG(32))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(33), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(34))

        Posizione = 702
        FileO.ShowTextAt(139, Posizione, DatoG(35))
        FileO.ShowTextAt(175, Posizione, DatoG(36))
        FileO.ShowTextAt(213, Posizione, DatoG(37))
        FileO.ShowTextAt(242, Posizione, DatoG(38))
        FileO.ShowTextAt(435, Posizione, DatoG(39))
        FileO.ShowTextAt(473, Posizione, DatoG(40))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(41), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(42))

        Posizione = 714
        FileO.ShowTextAt(139, Posizione, DatoG(43))
        FileO.ShowTextAt(175, Posizione, DatoG(44))
        FileO.ShowTextAt(213, Posizione, DatoG(45))
        FileO.ShowTextAt(242, Posizione, DatoG(46))
        FileO.ShowTextAt(435, Posizione, DatoG(47))
        FileO.ShowTextAt(473, Posizione, DatoG(48))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(49), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(50))

        Posizione = 726
        FileO.ShowTextAt(139, Posizione, DatoG(51))
        FileO.ShowTextAt(175, Posizione, DatoG(52))
        FileO.ShowTextAt(213, Posizione, DatoG(53))
        FileO.ShowTextAt(242, Posizione, DatoG(54))
        FileO.ShowTextAt(435, Posizione, DatoG(55))
        FileO.ShowTextAt(473, Posizione, DatoG(56))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(57), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(58))


        Posizione = 738
        FileO.ShowTextAt(139, Posizione, DatoG(59))
        FileO.ShowTextAt(175, Posizione, DatoG(60))
        FileO.ShowTextAt(213, Posizione, DatoG(61))
        FileO.ShowTextAt(242, Posizione, DatoG(62))
        FileO.ShowTextAt(435, Posizione, DatoG(63))
        FileO.ShowTextAt(473, Posizione, DatoG(64))
        FileO.ShowTextAt(500, Posizione, FormattaADestra(DatoG(65), 1, 3))
        FileO.ShowTextAt(545, Posizione, DatoG(66))


        ' DatoG(67) is outside both case lists in the loop, so its zero blanking is done here
        ' instead.
        If DatoG(67) = "0" Then DatoG(67) = ""
        FileO.ShowTextAt(388, 749, DatoG(67))

        ' Dato 701 to 703 and 705 are printed raw. Dato(706) goes through DaBooleanAX without the
        ' empty-to-"0" default given to 476 above.
        FileO.ShowTextAt(135, 784, Dato(701))
        FileO.ShowTextAt(228, 784, Dato(702))
        FileO.ShowTextAt(300, 784, Dato(703))
        FileO.ShowTextAt(358, 784, FormattaADestra(Dato(704), 11, 2))

        FileO.ShowTextAt(135, 808, Dato(705))
        FileO.ShowTextAt(358, 808, DaBooleanAX(Dato(706)))


        ' SalvaFile receives the same PDFDocument4 instance that was filled here; this is the
        ' method's only output step.
        SalvaFile(FileO)


    End Sub

End Class
