' Adds to the import form a routine that turns one list of coded text items into one row of table
' L and then marks the matching row of table D. The routine finds the L row by ID, PROGRESSIVO and
' MODULO and inserts it with default values when it is missing. It then scans the items, matches
' each item's leading code to one of eighty LB columns, and converts the item's value by the rule
' that column uses. Both tables are opened on the shared connection Base, and the L recordset is
' updated and closed before D is opened. Any runtime error goes to GestioneERRORE, whose answer
' decides whether the routine carries on or the program ends.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates or updates the L row for one recipient module from the raw items in Dato. It then
    ''' flags the matching D row and, for a new row, adds one to its module count. Each item
    ''' holds an 8-character field code, then a value in characters 9 to 24. For example,
    ''' "LB001005" followed by a 16-character amount sets LB001005 from that amount.
    ''' </summary>
    Private Sub ScriviL(ByVal ID As Long, _
                    ByVal shProgressivo As Long, _
                    ByVal shModulo As Long, _
                    ByVal CodiceAz As String, _
                    ByVal CFPercipiente As String, _
                    ByVal ParamArray Dato() As String)
        ' This text is appended to the form caption and passed to GestioneERRORE, so that an error
        ' report names the routine where the error occurred.
        Const MSG_SCRIVIL As String = " ScriviH"
        ' From here on, a runtime error jumps to the handler at the end. If the handler resumes,
        ' execution continues at the statement after the one that failed, so only that single
        ' statement is skipped.
        On Error GoTo Errore_ScriviL

        ' STRINGA serves both as the code compared against each item and as the column name that
        ' gets written, so a branch can only write the column whose code matched.
        Dim STRINGA As String = ""
        Dim rsL As New ADODB.Recordset
        Dim k As Integer

        ' The key values are Long, so they go into the SQL text as plain digits. A keyset cursor
        ' with optimistic locking lets this same recordset edit the row it found, or AddNew and
        ' Update when no row was found. If several rows match, only the current (first) one is
        ' written.
        rsL.Open("SELECT * FROM L WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & " AND MODULO=" & shModulo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

        ' This pass turns every Nothing item into an empty string, so Trim and Mid below always
        ' work on text. It covers index 0 as well, but the field scan below reads only indexes 1
        ' through 75.
        For k = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(k)) Then
                Dato(k) = ""
            End If
        Next

        ' RigaNuova is read before AddNew because EOF no longer shows whether a row existed once a
        ' new row is pending. Its value later decides whether NMODULIL is incremented.
        Dim RigaNuova As Boolean = rsL.EOF
        If rsL.EOF = True Then
            ' A new row gets its key columns from the parameters and a default for every LB
            ' column. The defaults follow one pattern in each of the five groups LB0010xx to
            ' LB0014xx: positions 01, 05, 14 and 15 get 0, positions 02 to 04 and 16 get False,
            ' and positions 06 to 13 get an empty string. An existing row keeps its stored values,
            ' and only the codes present in Dato overwrite them.
            rsL.AddNew()
            rsL.Fields("ID").Value = ID
            rsL.Fields("PROGRESSIVO").Value = shProgressivo
            rsL.Fields("CodiceAz").Value = CodiceAz
            rsL.Fields("CF").Value = CFPercipiente
            rsL.Fields("MODULO").Value = shModulo
            rsL.Fields("LB001001").Value = 0
            rsL.Fields("LB001002").Value = False
            rsL.Fields("LB001003").Value = False
            rsL.Fields("LB001004").Value = False
            rsL.Fields("LB001005").Value = 0
            ' Position 06, like position 10, is appended to rather than replaced in the loop
            ' below. Starting from an empty string makes the first append store just the incoming
            ' text.
            rsL.Fields("LB001006").Value = ""
            rsL.Fields("LB001007").Value = ""
            rsL.Fields("LB001008").Value = ""
            rsL.Fields("LB001009").Value = ""
            rsL.Fields("LB001010").Value = ""
            rsL.Fields("LB001011").Value = ""
            rsL.Fields("LB001012").Value = ""
            rsL.Fields("LB001013").Value = ""
            rsL.Fields("LB001014").Value = 0
            rsL.Fields("LB001015").Value = 0
            rsL.Fields("LB001016").Value = False
            rsL.Fields("LB001101").Value = 0
            rsL.Fields("LB001102").Value = False
            rsL.Fields("LB001103").Value = False
            rsL.Fields("LB001104").Value = False
            rsL.Fields("LB001105").Value = 0
            rsL.Fields("LB001106").Value = ""
            rsL.Fields("LB001107").Value = ""
            rsL.Fields("LB001108").Value = ""
            rsL.Fields("LB001109").Value = ""
            rsL.Fields("LB001110").Value = ""
            rsL.Fields("LB001111").Value = ""
            rsL.Fields("LB001112").Value = ""
            rsL.Fields("LB001113").Value = ""
            rsL.Fields("LB001114").Value = 0
            rsL.Fields("LB001115").Value = 0
            rsL.Fields("LB001116").Value = False
            rsL.Fields("LB001201").Value = 0
            rsL.Fields("LB001202").Value = False
            rsL.Fields("LB001203").Value = False
            rsL.Fields("LB001204").Value = False
            rsL.Fields("LB001205").Value = 0
            rsL.Fields("LB001206").Value = ""
            rsL.Fields("LB001207").Value = ""
            rsL.Fields("LB001208").Value = ""
            rsL.Fields("LB001209").Value = ""
            rsL.Fields("LB001210").Value = ""
            rsL.Fields("LB001211").Value = ""
            rsL.Fields("LB001212").Value = ""
            rsL.Fields("LB001213").Value = ""
            rsL.Fields("LB001214").Value = 0
            rsL.Fields("LB001215").Value = 0
            rsL.Fields("LB001216").Value = False
            rsL.Fields("LB001301").Value = 0
            rsL.Fields("LB001302").Value = False
            rsL.Fields("LB001303").Value = False
            rsL.Fields("LB001304").Value = False
            rsL.Fields("LB001305").Value = 0
            rsL.Fields("LB001306").Value = ""
            rsL.Fields("LB001307").Value = ""
            rsL.Fields("LB001308").Value = ""
            rsL.Fields("LB001309").Value = ""
            rsL.Fields("LB001310").Value = ""
            rsL.Fields("LB001311").Value = ""
            rsL.Fields("LB001312").Value = ""
            rsL.Fields("LB001313").Value = ""
            rsL.Fields("LB001314").Value = 0
            rsL.Fields("LB001315").Value = 0
            rsL.Fields("LB001316").Value = False
            rsL.Fields("LB001401").Value = 0
            rsL.Fields("LB001402").Value = False
            rsL.Fields("LB001403").Value = False
            rsL.Fields("LB001404").Value = False
            rsL.Fields("LB001405").Value = 0
            rsL.Fields("LB001406").Value = ""
            rsL.Fields("LB001407").Value = ""
            rsL.Fields("LB001408").Value = ""
            rsL.Fields("LB001409").Value = ""
            rsL.Fields("LB001410").Value = ""
            rsL.Fields("LB001411").Value = ""
            rsL.Fields("LB001412").Value = ""
            rsL.Fields("LB001413").Value = ""
            rsL.Fields("LB001414").Value = 0
            rsL.Fields("LB001415").Value = 0
            rsL.Fields("LB001416").Value = False
        End If

        ' Every item from 1 to 75 is tested against all eighty codes. An item whose code matches
        ' none of them changes nothing. When two items carry the same code, the later item wins,
        ' except for the append columns, which keep both values in order.
        For k = 1 To 75
            STRINGA = "LB001001"
            ' The code is taken from the first eight characters and trimmed before comparison, so
            ' padding around it does not stop a match. A shorter or empty item gives a code that
            ' matches nothing.
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' Amount fields (positions 01, 05, 14 and 15) take characters 9 to 24, trimmed,
                ' and store whatever number csDbl returns for that text.
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001002"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' Flag fields (positions 02, 03, 04 and 16) store True when csLong gives any
                ' nonzero value and False when it gives 0. For example, a value that csLong turns
                ' into 1 stores True.
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001003"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001004"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001005"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001006"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' Append fields remove every "+" from the trimmed value, add it to the end of the
                ' stored text and keep the first 40 characters. For example, stored "ABC" and
                ' value "DEF+GHI" give "ABCDEFGHI". This lets a text longer than 16 characters
                ' arrive over several items with the same code. Once 40 characters are stored,
                ' further pieces are dropped.
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001007"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' Text fields (positions 07, 08, 09, 11, 12 and 13) are replaced outright by the
                ' trimmed value, which can be at most 16 characters long, since Mid takes only
                ' characters 9 to 24.
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001008"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001009"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001010"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' Position 10 follows the same append rule as position 06: "+" signs removed, the
                ' piece added to the stored text, and the result cut at 40 characters.
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001011"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001012"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001013"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001014"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001015"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001016"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            ' The LB0011xx group uses exactly the same conversion at each of the sixteen positions
            ' as LB0010xx, so a change to one group's rules must be repeated in all five groups,
            ' here and in the defaults above.
            STRINGA = "LB001101"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001102"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001103"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001104"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001105"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001106"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                ' This append reads the current column value, so on an existing row the incoming
                ' piece is added after whatever text was saved by earlier imports.
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001107"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001108"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001109"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001110"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001111"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001112"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001113"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001114"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001115"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001116"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            ' The LB0012xx group repeats the sixteen-position layout: amounts at 01, 05, 14 and
            ' 15, flags at 02 to 04 and 16, append text at 06 and 10, and plain text elsewhere.
            STRINGA = "LB001201"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001202"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001203"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001204"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001205"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001206"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001207"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001208"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001209"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001210"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001211"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001212"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001213"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001214"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001215"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001216"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            ' The LB0013xx group follows the same layout and conversions as the groups above.
            STRINGA = "LB001301"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001302"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001303"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001304"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001305"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001306"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001307"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001308"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001309"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001310"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001311"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001312"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001313"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001314"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001315"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001316"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            ' The LB0014xx group is the last of the five. Its codes, like all the others, are
            ' fixed literals, so an item code that is not among these eighty is silently ignored.
            STRINGA = "LB001401"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001402"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001403"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001404"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            STRINGA = "LB001405"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001406"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001407"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001408"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001409"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001410"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Mid(rsL.Fields(STRINGA).Value + Replace(Trim(Mid(Dato(k), 9, 16)), "+", ""), 1, 40)
            End If
            STRINGA = "LB001411"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001412"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001413"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            STRINGA = "LB001414"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001415"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            STRINGA = "LB001416"
            If Trim(Mid(Dato(k), 1, 8)) = STRINGA Then
                rsL.Fields(STRINGA).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
        Next

        ' A single Update commits either the inserted row with its defaults and parsed values, or
        ' the edits to the existing row. The recordset is then closed before table D is opened.
        rsL.Update()
        rsL.Close()

        Dim rsDLocal As New ADODB.Recordset
        ' D is looked up by ID and PROGRESSIVO only, with no MODULO, so all modules of one record
        ' update the same D row.
        rsDLocal.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        ' When no D row exists, nothing is flagged or counted, but the L row written above stays
        ' saved.
        If rsDLocal.EOF = False Then
            ' QUADROL is set on every call, whether the L row was just created or already existed.
            rsDLocal.Fields("QUADROL").Value = True
            ' This is incremented only when this call added the L row for this ID, PROGRESSIVO
            ' and MODULO, so a module carried on two records counts once.
            If RigaNuova Then rsDLocal.Fields("NMODULIL").Value = rsDLocal.Fields("NMODULIL").Value + 1
            ' This Update commits the flag and any increment together.
            rsDLocal.Update()
        End If
        rsDLocal.Close()

        ' Exit Sub keeps a successful run from falling through into the error handler below.
        Exit Sub
Errore_ScriviL:
        ' GestioneERRORE receives the error number, the description, the caption with MSG_SCRIVIL
        ' appended, and False. Any answer other than "N" resumes after the failing statement. An
        ' "N" reaches End, which stops the whole application, not just this routine.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & MSG_SCRIVIL, False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class
