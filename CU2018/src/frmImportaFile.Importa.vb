' Imports a fixed-width text file of typed records into the database through ADODB recordsets, one
' record per line, with the record type in column 1. Importa reads the lines in order. A B line
' starts a new company block and looks the company up by CF. A C line is held until the first D
' line of that block. D, H, L and G lines are cut into 75 slots of 24 characters and passed to the
' Scrivi methods. State passes between lines through shared fields such as BDato, DDato,
' CodAnaAzienda and IDcomAziendaPresente, so each B line must come before the lines of its block.
Imports ADODB
Imports DllStampaModello
Imports ZallaFenGestioneErrore
Imports System.Data.SqlClient

Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When FileDaImportare is empty the user picks the file in the dialog; otherwise the given
    ''' path is used directly. IDcom is passed to every Scrivi call but is never assigned here, so
    ''' it must be set by the methods this routine calls.
    ''' </summary>
    Friend Sub Importa(Optional ByVal FileDaImportare As String = "")
        Dim Percorso As String = ""
        Dim ImportatoQualcosa As Boolean = False
        Dim PrimoRecord As Boolean = True
        Dim CaricatoCT As Boolean = False
        Dim NumeroRecordImportato As Long = 0
        Dim Dato() As String
        ' Each slot array holds indexes 0 to 75, but the loops fill only 1 to 75, so index 0 stays
        ' unused.
        ReDim Dato(75)
        Dim DatoH() As String
        ReDim DatoH(75)
        Dim DatoL() As String
        ReDim DatoL(75)
        Dim DatoG() As String
        ReDim DatoG(75)
        Dim DatoCT(75) As String
        Dim TipoRecord As String = ""

        ' Clearing FileName first means a cancelled dialog leaves Percorso empty, and the method
        ' then exits before touching the database.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Title = "Importa file"
        OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        If FileDaImportare = "" Then OpenFileDialog.ShowDialog() Else OpenFileDialog.FileName = FileDaImportare
        Percorso = OpenFileDialog.FileName

        If Percorso = "" Then Exit Sub

        ' If the file fails the read check, the method returns without any message of its own.
        Dim FileValido As Boolean = basModulo.ProvaLetturaFileTelematico(Percorso)

        If FileValido = False Then Exit Sub

        lblAttesa.Visible = True
        Me.Refresh()

        Me.Cursor = Cursors.WaitCursor
        ' The form stays disabled until the import ends; both the success path and the Catch block
        ' restore the cursor and re-enable it.
        Me.Enabled = False

        'Importazione file
        Dim RiCaricaLinea As String = ""

        Try
            Using t As New System.IO.StreamReader(Percorso)

                Dim rs As New ADODB.Recordset
                Dim rs3 As New ADODB.Recordset

                Dim listaImporti(2) As String

                Dim HPerLV As Boolean
                Dim ULastra As Integer
                Dim J As Integer

                HPerLV = False

                ' Lines are read until ReadLine returns Nothing at end of file; each pass handles
                ' exactly one line.
                Do
                    RiCaricaLinea = t.ReadLine()

                    If RiCaricaLinea Is Nothing Then
                        Exit Do
                    End If
                    ' Blank or whitespace-only lines are skipped and do not count as imported.
                    If Trim(RiCaricaLinea) = "" Then
                        Continue Do
                    End If

                    TipoRecord = ""
                    ' Set for any non-blank line, whatever its type, so the "no record" message
                    ' appears only for a file made entirely of blank lines.
                    ImportatoQualcosa = True

                    TipoRecord = Trim(Mid(RiCaricaLinea, 1, 1))

                    Select Case TipoRecord
                        Case "A"
                            RATipoFornitore = Trim(Mid(RiCaricaLinea, 21, 2))
                            RACFFornitore = Trim(Mid(RiCaricaLinea, 23, 16))
                        Case "B"
                            ' A pending merge left by the previous block runs before this block's
                            ' fields are overwritten.
                            If IDcomAziendaPresente <> 0 Then
                                FondiDichiarazioni()
                            End If

                            ' Clears slots 2 to 30 so that no value from the previous B line
                            ' survives; slot 23 is never read from the line and stays empty.
                            For J = 2 To 30
                                BDato(J) = ""
                            Next

                            ' Resets the flag so that the first D line after this B saves the
                            ' company header.
                            PrimoRecord = True
                            NumeroRecordImportato = NumeroRecordImportato + 1

                            ' Mid is 1-based, so this takes columns 2 to 17; each later field
                            ' starts where the previous one ended, for example 18 to 25, then 74
                            ' to 89.
                            BDato(2) = Trim(Mid(RiCaricaLinea, 2, 16))
                            BDato(3) = Trim(Mid(RiCaricaLinea, 18, 8))
                            BDato(8) = Trim(Mid(RiCaricaLinea, 74, 16))
                            BDato(10) = Trim(Mid(RiCaricaLinea, 91, 1))
                            BDato(11) = Trim(Mid(RiCaricaLinea, 92, 1))
                            BDato(12) = Trim(Mid(RiCaricaLinea, 93, 24))
                            BDato(13) = Trim(Mid(RiCaricaLinea, 117, 20))
                            BDato(14) = Trim(Mid(RiCaricaLinea, 137, 60))
                            BDato(15) = Trim(Mid(RiCaricaLinea, 197, 100))
                            BDato(16) = Trim(Mid(RiCaricaLinea, 297, 12))
                            BDato(17) = Trim(Mid(RiCaricaLinea, 309, 1))
                            BDato(18) = Trim(Mid(RiCaricaLinea, 310, 16))
                            BDato(19) = Trim(Mid(RiCaricaLinea, 326, 2))
                            BDato(20) = Trim(Mid(RiCaricaLinea, 328, 24))
                            BDato(21) = Trim(Mid(RiCaricaLinea, 352, 20))
                            BDato(22) = Trim(Mid(RiCaricaLinea, 372, 11))
                            BDato(24) = Trim(Mid(RiCaricaLinea, 402, 8))
                            BDato(25) = Trim(Mid(RiCaricaLinea, 410, 1))
                            BDato(26) = Trim(Mid(RiCaricaLinea, 411, 1))
                            BDato(27) = Trim(Mid(RiCaricaLinea, 412, 16))
                            BDato(28) = Trim(Mid(RiCaricaLinea, 428, 1))
                            BDato(29) = Trim(Mid(RiCaricaLinea, 429, 8))
                            BDato(30) = Trim(Mid(RiCaricaLinea, 437, 11))

                            If Trim(BDato(28)) = "" Then
                                BDato(28) = "1"
                            End If

                            If IsNumeric(BDato(28)) Then
                                BDato(28) = "1"
                            End If

                            ' A numeric field that equals zero is blanked, so a value such as
                            ' "00000000000" is stored as an empty string.
                            If IsNumeric(BDato(22)) Then
                                If BDato(22) = 0 Then
                                    BDato(22) = ""
                                End If
                            End If

                            'Caricamento
                            CodAnaAzienda = ""
                            ' Apostrophes in the CF are doubled so that the value stays inside the
                            ' SQL string literal.
                            rs.Open("SELECT * FROM AB_AZIENDE WHERE CF= '" & Replace(BDato(2), "'", "''") & "'", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                            If Not rs.EOF Then
                                If Not IsDBNull(rs.Fields("CodiceAz").Value) Then CodAnaAzienda = rs.Fields("CodiceAz").Value

                                Dim rs4 As New ADODB.Recordset

                                Dim tipoinvioAzienda As String = "0"

                                ' The send type defaults to "0". Column 91 set to "1" gives "2",
                                ' and column 92 set to "1" gives "1". If both are "1", the later
                                ' check wins and the result is "1".
                                If BDato(10) = "1" Then
                                    tipoinvioAzienda = "2"
                                End If

                                If BDato(11) = "1" Then
                                    tipoinvioAzienda = "1"
                                End If

                                ' An existing header row for this company and send type is
                                ' remembered in IDcomAziendaPresente, which triggers
                                ' FondiDichiarazioni at the next B line or at end of file.
                                IDcomAziendaPresente = 0
                                rs4.Open("SELECT ID FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & tipoinvioAzienda & "'", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                                If Not rs4.EOF Then
                                    If Not IsDBNull(rs4.Fields("ID").Value) Then IDcomAziendaPresente = rs4.Fields("ID").Value
                                End If
                                rs4.Close()

                            Else
                                ' The CF is not in AB_AZIENDE. If the table already holds at least
                                ' one company, the import stops and the form closes when
                                ' VersioneDemo() is true or VersioneMultiaziendale() is false.
                                Dim rs2 As New ADODB.Recordset
                                rs2.Open("SELECT CF FROM AB_AZIENDE", basModulo.Base, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockReadOnly, CommandTypeEnum.adCmdText)
                                If Not rs2.EOF Then
                                    If VersioneDemo() Then
                                        rs.Close()
                                        t.Close()
                                        rs2.Close()
                                        Me.Cursor = Cursors.Default
                                        Me.Enabled = True
                                        Me.Close()
                                        Exit Sub
                                    Else
                                        If VersioneMultiaziendale() = False Then
                                            rs.Close()
                                            t.Close()
                                            rs2.Close()
                                            Me.Cursor = Cursors.Default
                                            Me.Enabled = True
                                            Me.Close()
                                            Exit Sub
                                        End If

                                    End If
                                End If
                                rs2.Close()
                            End If
                            rs.Close()

                        Case "C"
                            CaricatoCT = True
                            ' Slot n starts at column 90 + (n - 1) * 24, so slot 1 covers columns
                            ' 90 to 113, slot 2 starts at 114, and slot 75 starts at 1866 and ends
                            ' at 1889.
                            For ULastra = 1 To 75
                                DatoCT(ULastra) = Trim(Mid(RiCaricaLinea, 90 + ((ULastra - 1) * 24), 24))
                            Next

                        Case "D"
                            For ULastra = 1 To 75
                                Dato(ULastra) = Trim(Mid(RiCaricaLinea, 90 + ((ULastra - 1) * 24), 24))
                            Next

                            ' Clears DDato 0 to 21, because slots 12 to 19 below are built by
                            ' appending and would otherwise keep text from the previous D line.
                            For J = 0 To 21
                                DDato(J) = ""
                            Next

                            DDato(2) = Trim(Mid(RiCaricaLinea, 2, 16))
                            DDato(3) = Trim(Mid(RiCaricaLinea, 18, 8))
                            DDato(4) = Trim(Mid(RiCaricaLinea, 26, 16))
                            DDato(5) = Trim(Mid(RiCaricaLinea, 42, 5))
                            DDato(6) = Trim(Mid(RiCaricaLinea, 47, 17))
                            DDato(7) = Trim(Mid(RiCaricaLinea, 64, 6))
                            DDato(9) = Trim(Mid(RiCaricaLinea, 84, 1))
                            DDato(11) = Trim(Mid(RiCaricaLinea, 89, 1))


                            ' Each slot is an 8-character code followed by a 16-character value. A
                            ' code may appear in several slots; its values are joined in order
                            ' with "+" removed. For example, "ABC" followed by "+DEF" gives
                            ' "ABCDEF". Slots 12, 15, 16 and 17 are then cut to 40, 35, 12 and 100
                            ' characters.
                            For ULastra = 1 To 75

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001004" Then
                                    DDato(12) = Mid(DDato(12) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", ""), 1, 40)
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001005" Then
                                    DDato(13) = DDato(13) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", "")
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001006" Then
                                    DDato(14) = DDato(14) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", "")
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001007" Then
                                    DDato(15) = Mid(DDato(15) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", ""), 1, 35)
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001008" Then
                                    DDato(16) = Mid(DDato(16) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", ""), 1, 12)
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001009" Then
                                    DDato(17) = Mid(DDato(17) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", ""), 1, 100)
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001010" Then
                                    DDato(18) = DDato(18) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", "")
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA001011" Then
                                    DDato(19) = DDato(19) & Replace(Trim(Mid(Dato(ULastra), 9, 16)), "+", "")
                                End If

                                ' Unlike the codes above, these two keep only the last matching
                                ' slot instead of appending.
                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA003001" Then
                                    DDato(20) = Trim(Mid(Dato(ULastra), 9, 16))
                                End If

                                If Trim(Mid(Dato(ULastra), 1, 8)) = "DA003002" Then
                                    DDato(21) = Trim(Mid(Dato(ULastra), 9, 16))
                                End If
                            Next

                            ' Only the first D line of a block saves the company header and, if a
                            ' C line was seen, writes it once with ScriviCT.
                            If PrimoRecord = True Then

                                SalvaAzienda_Frontespizio()

                                If CaricatoCT = True Then
                                    ScriviCT(IDcom, CodAnaAzienda, DatoCT)

                                    ' Emptying the C slots and clearing CaricatoCT stops the same
                                    ' C data from being written again for a later block that has
                                    ' no C line of its own.
                                    For ULastra = 1 To UBound(DatoCT)
                                        DatoCT(ULastra) = Nothing
                                    Next
                                    CaricatoCT = False
                                End If

                                PrimoRecord = False
                            End If

                            ' DDato(5) holds columns 42 to 46 of the D line; the slots are emptied
                            ' after the call so that no stale value reaches the next record.
                            ScriviD(IDcom, DDato(5), CodAnaAzienda, Dato)

                            For ULastra = 1 To UBound(Dato)
                                Dato(ULastra) = Nothing
                            Next

                        Case "H"
                            For ULastra = 1 To 75
                                DatoH(ULastra) = Trim(Mid(RiCaricaLinea, 90 + ((ULastra - 1) * 24), 24))
                            Next

                            ' H, L and G lines overwrite only DDato slots 3, 4 and 5, taken from
                            ' the same columns as in a D line; the other DDato values from the
                            ' last D line remain.
                            DDato(3) = Trim(Mid(RiCaricaLinea, 18, 8))
                            DDato(5) = Trim(Mid(RiCaricaLinea, 42, 5))
                            DDato(4) = Trim(Mid(RiCaricaLinea, 26, 16))

                            ScriviH(IDcom, DDato(5), DDato(3), CodAnaAzienda, DDato(4), DatoH)

                        Case "L"
                            For ULastra = 1 To 75
                                DatoL(ULastra) = Trim(Mid(RiCaricaLinea, 90 + ((ULastra - 1) * 24), 24))
                            Next

                            DDato(3) = Trim(Mid(RiCaricaLinea, 18, 8))
                            DDato(5) = Trim(Mid(RiCaricaLinea, 42, 5))
                            DDato(4) = Trim(Mid(RiCaricaLinea, 26, 16))

                            ScriviL(IDcom, DDato(5), DDato(3), CodAnaAzienda, DDato(4), DatoL)

                        Case "G"
                            For ULastra = 1 To 75
                                DatoG(ULastra) = Trim(Mid(RiCaricaLinea, 90 + ((ULastra - 1) * 24), 24))
                            Next

                            DDato(3) = Trim(Mid(RiCaricaLinea, 18, 8))
                            DDato(5) = Trim(Mid(RiCaricaLinea, 42, 5))
                            DDato(4) = Trim(Mid(RiCaricaLinea, 26, 16))

                            ScriviG(IDcom, DDato(5), DDato(3), CodAnaAzienda, DDato(4), DatoG)

                        ' Z lines, and any type not listed, are read but produce no data.
                        Case "Z"

                    End Select
                Loop
                t.Close()

                ' The last block of the file has no following B line, so its pending merge runs
                ' here.
                If IDcomAziendaPresente <> 0 Then
                    FondiDichiarazioni()
                End If

                ' The success message appears even if some lines had unknown record types.
                If ImportatoQualcosa = True Then
                    MsgBox("Importazione file terminata.", MsgBoxStyle.Information, Me.Text)
                Else
                    MsgBox("Nessun record trovato nel file.", MsgBoxStyle.Exclamation, Me.Text)
                End If

                Me.Cursor = Cursors.Default
                Me.Enabled = True
                ' The form closes only after a completed import; after an error it stays open.
                Me.Close()
            End Using

        Catch ex As Exception
            ' Any exception during reading or saving ends the import. The exception text is shown,
            ' and the form is re-enabled but stays open.
            MsgBox("Errore durante la lettura del file. " & ex.Message, MsgBoxStyle.Exclamation, "Controllo file")
            Me.Cursor = Cursors.Default
            Me.Enabled = True
        End Try

    End Sub

    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        ' Closing the form also disposes it through the FormClosed handler.
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens a fixed help page through ApriLink.
        ApriLink("https://www.vendor-software.example/prodotti/cu/faq.aspx#15")
    End Sub

    Private Sub frmImportaFile_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close releases the form, so a new instance is needed for each use.
        Me.Dispose()
    End Sub
End Class
