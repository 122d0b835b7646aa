' Writes one H record, keyed by ID, PROGRESSIVO and MODULO, from a list of coded text entries,
' then flags the matching D record. ScriviH opens the H row through the form's Base connection
' with a keyset, pessimistically locked cursor. When the row is absent it creates it with default
' values, then copies each entry whose 8-character code names a known column into that column,
' converting numeric text with CDbl or CSng. After saving H it sets QUADROH on the D row with the
' same ID and PROGRESSIVO, and counts newly added H rows in NMODULIH. Run-time errors go to
' GestioneERRORE, which decides whether the method carries on or the program ends.
Imports ZallaFenGestioneErrore
Imports ADODB
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dato holds entries of the form code-then-value: characters 1 to 8 are a column code and
    ''' characters 9 to 24 are its value. For example "AU001004    1500" yields code "AU001004" and
    ''' value "1500". CodiceAz and CFPercipiente are written only when the H row is created, so an
    ''' existing row keeps its stored values for them.
    ''' </summary>
    Private Sub ScriviH(ID As Long, shProgressivo As Long, shModulo As Long,
                        CodiceAz As String, CFPercipiente As String,
                        ParamArray Dato() As String)
        ' From here on, any run-time error (a failed query, a missing column, text that CDbl or
        ' CSng cannot convert, an index past the end of Dato) jumps to ErrHandler instead of
        ' propagating to the caller.
        On Error GoTo ErrHandler
        Dim Cmd As String
        Dim R As ADODB.Recordset
        Dim Rd As ADODB.Recordset
        Dim i As Integer

        ' Cmd is empty here, so appending it to the query adds no condition and the H row is
        ' selected only by the three keys. Further down, Cmd is reused to hold each column code in
        ' turn.
        Cmd = ""
        R = New ADODB.Recordset
        ' The keys are Long values concatenated straight into the SQL text, so no quoting is
        ' needed. The keyset cursor with pessimistic locking lets the row be added or edited in
        ' place and saved later with R.Update.
        R.Open("SELECT * FROM H WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo _
                & " AND MODULO=" & shModulo & Cmd, Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockPessimistic)

        ' Replaces every Nothing entry in Dato with an empty string, so that the Mid$ and Trim$
        ' calls in the copy loop below work on real strings. An entry that is empty this way
        ' matches no column code and is simply ignored.
        For i = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(i)) Then
                Dato(i) = ""
            End If
        Next
        ' EOF must be read before AddNew, because after AddNew the recordset sits on the new row
        ' and EOF no longer shows that the row was missing. The saved flag decides, at the end of
        ' the method, whether the D row's module count goes up.
        Dim RigaNuova As Boolean = R.EOF
        If R.EOF Then
            ' Creates the H row with its key columns and the two identity columns passed in by the
            ' caller. The column list below then gives the row a starting value for each column it
            ' names.
            R.AddNew()
            R("ID").Value = ID
            R("PROGRESSIVO").Value = shProgressivo

            R("CodiceAz").Value = CodiceAz
            R("CF").Value = CFPercipiente
            R("MODULO").Value = shModulo

            ' Each column in this list starts empty: text columns get "", the two flag-like
            ' columns AU001003 and AU001036 get False, and the numeric columns get 0. A column
            ' that no entry in Dato mentions keeps this starting value when the row is saved.
            R("AU001001").Value = ""
            R("AU001002").Value = ""
            R("AU001003").Value = False
            R("AU001004").Value = 0
            R("AU001005").Value = 0
            R("AU001006").Value = 0
            R("AU001007").Value = 0
            R("AU001008").Value = 0
            R("AU001009").Value = 0
            R("AU001010").Value = 0
            R("AU001011").Value = 0
            R("AU001012").Value = 0
            R("AU001013").Value = 0
            R("AU001014").Value = 0
            R("AU001015").Value = 0
            R("AU001016").Value = 0
            R("AU001017").Value = 0
            R("AU001018").Value = 0
            R("AU001019").Value = 0
            R("AU001020").Value = 0
            R("AU001021").Value = 0
            R("AU001029").Value = ""
            R("AU001030").Value = ""
            R("AU001032").Value = ""
            R("AU001033").Value = ""
            R("AU001034").Value = 0
            R("AU001035").Value = 0
            R("AU001036").Value = False
            R("AU001037").Value = 0
            R("AU001038").Value = 0
            R("AU001039").Value = 0
            R("AU001041").Value = 0
            R("AU001042").Value = 0
            R("AU001052").Value = ""
            R("AU001053").Value = 0
            R("AU001054").Value = 0
            R("AU001055").Value = 0
            R("AU001056").Value = 0
            R("AU001057").Value = 0
            R("AU001058").Value = 0
            R("AU001059").Value = 0
            R("AU001060").Value = 0
            R("AU001061").Value = 0
            R("AU001062").Value = 0
            R("AU001071").Value = ""
            R("AU001072").Value = ""
            R("AU001073").Value = ""
            R("AU001101").Value = ""
            R("AU001102").Value = 0
            R("AU001103").Value = 0
            R("AU001104").Value = 0
            R("AU001105").Value = ""
            R("AU001106").Value = 0
            R("AU001107").Value = 0
            R("AU001108").Value = 0
            R("AU001131").Value = 0
            R("AU001132").Value = 0
            R("AU001133").Value = 0
            R("AU001134").Value = 0
            R("AU001135").Value = 0
            R("AU001136").Value = 0
            R("AU001137").Value = 0
            R("AU001138").Value = 0
        End If
        ' Reads Dato(1) through Dato(75), so Dato(0) is never read. A call that passes fewer than
        ' 76 values goes past the end of the array, and that error is handed to ErrHandler. Every
        ' entry is compared against every column code in the list below. If two entries carry the
        ' same code, the one with the higher index is written last and wins.
        For i = 1 To 75
            ' The code is compared after Trim$, so spaces around it in the first 8 characters are
            ' ignored. Only an exact match to one of the listed codes writes anything, so an
            ' unknown code leaves the row as it was. Text columns receive the trimmed value as is,
            ' and any value longer than 16 characters is cut at the 16th.
            Cmd = "AU001001"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001002"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001003"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                ' AU001003 and AU001036 receive a Single converted from the text. They start as
                ' False on a new row, and the stored result depends on how the column type takes a
                ' number. Text that is not numeric raises an error here.
                R(Cmd).Value = CSng(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001004"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                ' CDbl parses the trimmed text using the current culture's number format. For
                ' example "1500" becomes 1500, while an empty value or letters raise an error. If
                ' the handler resumes, the method continues at the next statement and this column
                ' keeps its previous value.
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001005"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001006"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001007"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001008"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001009"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001010"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001011"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001012"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001013"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001014"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001015"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001016"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001017"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001018"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001019"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001020"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001021"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001022"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001023"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001029"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001030"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001032"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001033"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001034"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001035"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001036"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CSng(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001037"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001038"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001039"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001041"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001042"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001052"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001053"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001054"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001055"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001056"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001057"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001058"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001059"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001060"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001061"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001062"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001071"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001072"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001073"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001101"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001102"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001103"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001104"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001105"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = Trim$(Mid$(Dato(i), 9, 16))
            End If

            Cmd = "AU001106"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001107"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001108"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001131"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001132"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001133"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001134"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001135"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001136"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001137"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If

            Cmd = "AU001138"
            If Trim$(Mid$(Dato(i), 1, 8)) = Cmd Then
                R(Cmd).Value = CDbl(Trim$(Mid$(Dato(i), 9, 16)))
            End If
        Next

        ' Saves both the default values and the copied fields in a single write. Closing the
        ' recordset afterwards releases the pessimistic lock on the H row before the D row is
        ' opened.
        R.Update()
        R.Close()

        Rd = New Recordset
        ' Selects the D row using only ID and PROGRESSIVO, without MODULO, so every module written
        ' for the same ID and PROGRESSIVO updates the same D row.
        Rd.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo,
                Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockPessimistic)
        ' When no D row matches, nothing is changed there and the H row stays saved. QUADROH is
        ' set to True on every call, whether the H row was new or already existed.
        If Not Rd.EOF Then
            Rd("QUADROH").Value = True
            ' NMODULIH goes up by one only when this call added the H row, not when a module
            ' carried on a further record updated it.
            If RigaNuova Then Rd("NMODULIH").Value = Rd("NMODULIH").Value + 1
            Rd.Update()
        End If
        Rd.Close()
        Exit Sub
ErrHandler:
        ' Anything other than "N" returned by GestioneERRORE resumes at the statement after the
        ' one that failed, so the remaining fields and the D update still run. A return of "N"
        ' reaches End, which stops the whole application rather than just this method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviH", False) <> "N" Then Resume Next
        End
    End Sub
End Class
