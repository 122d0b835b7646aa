Imports Janus.Windows
Imports Janus.Windows.GridEX
Imports ADODB
Imports System.Data.OleDb
Imports System.Data

''' <summary>
''' Shows the D records of the company's earlier original returns in rptcD and lets the operator
''' narrow them with txtFiltro and tick rows. On Ok it copies each ticked certification into the
''' return open in frmModello: first its D record, then its H, L, G1, G2 and G3 rows, all under one
''' new progressive. frmModello must already hold a table named D in dsD and a grid named rptcD. If
''' it does not, the first ticked certification fails and control passes to the error handler of
''' cmdOk_Click.
''' </summary>
Public Class frmRicercaCU
    ''' <summary>
    ''' Fills the grid with the D records of every return the current company filed as an original.
    ''' The ADODB recordsets are copied into a DataSet so the grid can bind to them. If the company
    ''' has no such header, the grid is never bound.
    ''' </summary>
    Private Sub frmRicercaCU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Adp here is an OleDbDataAdapter, used only for its Fill overload that reads an ADODB
        ' recordset. The same adapter serves every header. On the first call, Fill creates the
        ' table named D in ds from the recordset's columns, and each later call adds rows to that
        ' same table.
        Dim Adp As New OleDbDataAdapter
        ' ds lives for the whole header loop and gathers the D rows of every header. If the first
        ' header matches 3 D rows and the second 5, the table bound after the second pass holds 8
        ' rows.
        Dim ds As New DataSet
        ' rsT is one recordset object reused for every header. Each pass opens it with that
        ' header's query and passes it to Fill.
        Dim rsT As New ADODB.Recordset
        ' rsT1 is the outer cursor that drives the loop, and each of its rows produces one query
        ' on D.
        Dim rsT1 As New ADODB.Recordset
        ' MySql is rebuilt from nothing on each pass, so it only ever holds the query of the
        ' current header.
        Dim MySql As String
        ' The wait cursor covers all the queries and is set back to Cursors.Default after the
        ' loop.
        Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled while the list loads and is enabled again only after the header
        ' loop ends.
        Enabled = False

        '--INFORMAZIONE MODULO PRECEDENTE
        rsT1.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='0'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' The header query walks only headers with TIPOINVIO '0' for the current company. Quotes
        ' in CodAnaAzienda are doubled, so a code such as A'B is sent as 'A''B'.
        Do While Not rsT1.EOF
            ' ID comes from the header row and is concatenated unquoted. Every D row with that ID
            ' is read, whatever its PROGRESSIVO.
            MySql = "SELECT * FROM D WHERE ID=" & rsT1.Fields("ID").Value & ""
            ' The D query uses the shared Base connection with a keyset, read-only cursor. It only
            ' reads, and nothing in this method writes back to D.
            rsT.Open(MySql, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            '
            Adp.Fill(ds, rsT, "D")
            ' Rebinding on each pass shows the rows gathered so far; the last pass leaves the grid
            ' bound to the full table.
            rptcD.SetDataBinding(ds, "D")
            ' Moves to the first row only when there is one; an empty table leaves no current row.
            If rptcD.RowCount > 0 Then rptcD.Row = 0
            ' Advancing the header cursor is what ends the loop. Once the cursor passes the last
            ' header, EOF becomes True; without this call the same header would be read again on
            ' every pass.
            rsT1.MoveNext()
        Loop
        ' The header recordset is closed once every header has been read. ds keeps the rows
        ' already copied into it, so the grid stays filled after the close.
        rsT1.Close()


        ' Puts back the normal cursor that was replaced at the start of the method.
        Cursor.Current = Cursors.Default
        ' The form is enabled only here, after the loop. The grid keeps whatever binding the last
        ' pass gave it, or no binding at all when no header matched.
        Enabled = True

    End Sub

    ''' <summary>
    ''' Every keystroke rebuilds the whole filter, so the grid always reflects the complete current
    ''' text.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(sender As Object, e As EventArgs) Handles txtFiltro.TextChanged
        ' AttivaFiltro is Public, so other code can apply the same filter again after the grid is
        ' refilled, without waiting for a keystroke.
        AttivaFiltro()
    End Sub

    ''' <summary>
    ''' Builds one filter in which every column of the root table is tested with Contains against
    ''' the search text, joined with Or, so a row stays visible when any one of its cells contains
    ''' the text. With the text ROS and columns A, B and C, the condition is A contains ROS Or B
    ''' contains ROS Or C contains ROS.
    ''' </summary>
    Public Sub AttivaFiltro()
        ' Any run-time error in the method jumps to the errori label below instead of reaching the
        ' TextChanged handler that called it.
        On Error GoTo errori:
        ' mer holds the condition of a single column and is replaced by a new instance on every
        ' pass of the column loop.
        Dim mer As New GridEXFilterCondition
        ' myFiter is a new composite condition on every call, so none of the conditions built for
        ' an earlier keystroke end up inside it.
        Dim myFiter As New GridEXFilterCondition
        ' cont_colonne is a Short, so the loop counter can reach at most 32767.
        Dim cont_colonne As Short
        ' Primo records whether myFiter is still empty, and that decides which form of
        ' AddCondition the loop uses.
        Dim Primo As Boolean
        ' A single operator value is shared by every column, so all columns are tested the same
        ' way.
        Dim Operatore As ConditionOperator
        '
        'ESEGUO L'IMPOSTAZIONE DEFINITIVA DEI FILTRO SULLA GRIGLIA
        Primo = True
        ' Contains is the only operator used. Changing it here changes the test for every column
        ' at once.
        Operatore = ConditionOperator.Contains
        ' The bound is read from the current layout, so a column added to the grid is searched as
        ' well, the tick column included.
        For cont_colonne = 0 To rptcD.RootTable.Columns.Count - 1
            ' Within one call the text box returns the same string for every column, so all
            ' columns are compared with the same text. When the root table has no columns, the
            ' loop body never runs and myFiter is assigned with no conditions in it.
            mer = New GridEXFilterCondition(rptcD.RootTable.Columns(cont_colonne), Operatore, txtFiltro.Text)
            ' The first condition is added without a logical operator because there is nothing to
            ' join it to yet; each later one is joined with Or.
            If Primo Then
                ' With a single column, the whole filter is this one condition, because no Or is
                ' ever added.
                myFiter.AddCondition(mer)
                ' Clearing the flag after the first condition sends every later column to the Or
                ' branch.
                Primo = False
            Else
                ' Conditions are chained in column order, first column first, and each is joined
                ' by Or to the ones before it.
                myFiter.AddCondition(LogicalOperator.Or, mer)
            End If
        Next

        ' Assigning the new condition replaces any earlier filter, including the one set by the
        ' previous keystroke.
        Me.rptcD.RootTable.FilterCondition = myFiter


        '------------------------------------------------------------------------------------------------------------------------

        Exit Sub
' This label is reached only through On Error; the normal path leaves through Exit Sub above.
errori:
        ' Sets the default cursor on every error, whatever the cursor was when the error arose.
        Cursor.Current = Cursors.Default
        ' Enables the form on every error, whatever its state was before.
        Enabled = True
        ' Any answer other than "N" makes Resume Next continue after the failing statement, so the
        ' column loop goes on. On "N" the method ends here, and the new condition is not applied
        ' unless the assignment below had already run.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "AttivaFiltro", False) <> "N" Then
            ' Resume Next returns to the statement after the one that failed, which may be inside
            ' the column loop. A later error in the same call enters this handler again and asks
            ' again.
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Copies each ticked certification, with its D record and all its H, L, G1, G2 and G3 rows,
    ''' into the return open in frmModello as a replacement under a new progressive, then closes
    ''' this form.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' An error anywhere in the import, including inside any of the five section loops, jumps
        ' to errori.
        On Error GoTo errori:

        ' rsC is reused for each section table in turn (H, L, G1, G2 and G3), and each recordset
        ' is closed before the next is opened, so at most one section recordset is open at a time.
        ' It stays Nothing until the first certification with a D record reaches its H query.
        Dim rsC As ADODB.Recordset
        ' Adp in this method is an ADODB recordset, unlike the OleDbDataAdapter of the same name
        ' in frmRicercaCU_Load. It holds the D record of the certification being imported and
        ' stays Nothing until the first ticked row.
        Dim Adp As ADODB.Recordset

        ' GridRow is taken again from the selection for each record position, so it always
        ' reflects the row just made current.
        Dim GridRow As Janus.Windows.GridEX.GridEXRow
        ' x counts record positions of rptcD, starting at 0.
        Dim x As Integer
        ' IDcertificazione is read from each ticked row before any query uses it, and it keys the
        ' D query and all five section queries of that certification.
        Dim IDcertificazione As Long
        ' ProgressivoCertificazione keeps the value read from the grid for the whole import of one
        ' certification, through the D query and all five section queries.
        Dim ProgressivoCertificazione As Long


        ' The wait cursor stays on until one of the two exits below restores it.
        Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled for the whole import, so Ok cannot start a second pass while the
        ' first is running.
        Enabled = False

        ' Both parts of the key start at 0 and are overwritten for every ticked row before any
        ' query runs, so no query uses a key left over from another row.
        IDcertificazione = 0
        ' Reset together with the ID, so both parts of the key start from the same state.
        ProgressivoCertificazione = 0

        ' RecordCount sets the upper bound, so with 3 records x takes the values 0, 1 and 2. With
        ' no records the loop is skipped, and the form closes straight away without importing
        ' anything.
        For x = 0 To rptcD.RecordCount - 1
            ' Each record is made the current row in turn, and SelectedItems(0) below is expected
            ' to be the row just made current. The tick is read from the row itself, so rows the
            ' operator merely clicked are not imported unless ticked.
            rptcD.Row = x

            ' Cells are read by index: 0 is the tick, 1 the certification ID and 2 its
            ' PROGRESSIVO, following the first three columns of the grid's design-time layout.
            ' Adding or reordering columns there shifts what these reads return.
            GridRow = rptcD.SelectedItems(0).GetRow
            ' When the selection gives no row, the position is skipped without reading any cell.
            If GridRow Is Nothing Then
                ' Continue For moves on to the next x. The keys still hold the values of the last
                ' ticked row, but they are set again before the next query.
                Continue For
            End If

            'CERTIFICAZIONE SELEZIONATA DALL'UTENTE [DA IMPORTARE]
            If CBool(GridRow.Cells(0).Value) Then

                ' A null ID or PROGRESSIVO becomes 0. The D query then matches only a record
                ' stored with that key, and otherwise the EOF check below skips the certification.
                If Not IsDBNull(GridRow.Cells(1).Value) Then
                    ' CLng turns the cell value into a Long. A value that cannot be converted
                    ' raises an error, which goes to errori.
                    IDcertificazione = CLng(GridRow.Cells(1).Value)
                Else
                    IDcertificazione = 0
                End If

                If Not IsDBNull(GridRow.Cells(2).Value) Then
                    ' CLng rounds a value with a fraction to the nearest whole number, sending
                    ' halves to the even one. A PROGRESSIVO of 2.5 is therefore read as 2 and 3.5
                    ' as 4 before it enters the query.
                    ProgressivoCertificazione = CLng(GridRow.Cells(2).Value)
                Else
                    ProgressivoCertificazione = 0
                End If

                '-------------------------------------------------------------------------
                '
                '   IMPORTAZIONE DELLA CERTIFICAZIONE NEL NUOVO MODULO
                '
                '-------------------------------------------------------------------------
                Adp = New ADODB.Recordset
                ' The pair ID plus PROGRESSIVO identifies one certification, and the same pair
                ' selects its rows in each section table below. Both values are concatenated as
                ' numbers, without quotes.
                Adp.Open("SELECT * FROM D WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                ' Without a D record nothing at all is imported for this certification, sections
                ' included. The recordset is still closed after End If.
                If Not Adp.EOF Then
                    '---D---------------------------------------------------------------------------------------
                    Dim riga_R As DataRow
                    ' One value from ProgressivoLibero is taken per certification and reused for
                    ' the D row and for every H, L, G1, G2 and G3 row created below, which is what
                    ' links them in the new return. For a certification read as ID 12, PROGRESSIVO
                    ' 3, with ProgressivoLibero returning 40, the D copy and all its section
                    ' copies are created under 40, while every query still reads with 12 and 3.
                    Dim nProgressivoLibero As Long = frmModello.ProgressivoLibero()

                    ' NewRow gives a detached row with the columns of frmModello's table D. Any
                    ' column not assigned below keeps that table's default, and ID is one of them,
                    ' since this method never sets it on the copy.
                    riga_R = frmModello.dsD.Tables("D").NewRow
                    ' The row is in the table before its fields are set. BeginEdit and EndEdit
                    ' group the field assignments into a single edit on a row that already belongs
                    ' to dsD.
                    frmModello.dsD.Tables("D").Rows.Add(riga_R)
                    riga_R.BeginEdit()
                    ' The copy takes the value from ProgressivoLibero instead of the original
                    ' PROGRESSIVO; only the section queries below still use the original one.
                    riga_R.Item("PROGRESSIVO") = nProgressivoLibero
                    ' ADODB returns a database Null as DBNull, so a Null in the source is stored
                    ' as DBNull. It is accepted only where that column of frmModello's table
                    ' allows nulls; otherwise an error follows and control goes to errori.
                    riga_R.Item("CF") = Adp.Fields("CF").Value
                    ' COGNOME and NOME are copied exactly as stored, with no trimming and no
                    ' change of case.
                    riga_R.Item("COGNOME") = Adp.Fields("COGNOME").Value
                    riga_R.Item("NOME") = Adp.Fields("NOME").Value
                    ' SESSO and the birth fields that follow are taken as raw field values, and
                    ' none of them is checked against CF here.
                    riga_R.Item("SESSO") = Adp.Fields("SESSO").Value
                    riga_R.Item("DATANASCITA") = Adp.Fields("DATANASCITA").Value
                    riga_R.Item("COMUNENASCITA") = Adp.Fields("COMUNENASCITA").Value
                    riga_R.Item("PRNASCITA") = Adp.Fields("PRNASCITA").Value
                    ' Every column name is looked up on both sides, in the source recordset and in
                    ' the target row. A name missing from either side raises an error at that
                    ' line, and the rest of the D fields are then handled as errori decides.
                    riga_R.Item("CATECORIEPARTICOLARI") = Adp.Fields("CATECORIEPARTICOLARI").Value
                    riga_R.Item("EVENTIECCEZ") = Adp.Fields("EVENTIECCEZ").Value
                    riga_R.Item("CASIDIESCLUSIONE") = Adp.Fields("CASIDIESCLUSIONE").Value
                    ' The four 2017 fields, COMUNE2017 to FUSIONECOMUNI2017, are copied in the
                    ' same way as the four 2018 fields below. All eight are taken as stored, and
                    ' none is derived from another.
                    riga_R.Item("COMUNE2017") = Adp.Fields("COMUNE2017").Value
                    riga_R.Item("PR2017") = Adp.Fields("PR2017").Value
                    riga_R.Item("CODICECOMUNE2017") = Adp.Fields("CODICECOMUNE2017").Value
                    riga_R.Item("FUSIONECOMUNI2017") = Adp.Fields("FUSIONECOMUNI2017").Value
                    riga_R.Item("COMUNE2018") = Adp.Fields("COMUNE2018").Value
                    riga_R.Item("PR2018") = Adp.Fields("PR2018").Value
                    riga_R.Item("CODICECOMUNE2018") = Adp.Fields("CODICECOMUNE2018").Value
                    riga_R.Item("FUSIONECOMUNI2018") = Adp.Fields("FUSIONECOMUNI2018").Value
                    ' RCF, ECF and the other E fields are copied one to one, like the rest of the
                    ' D record.
                    riga_R.Item("RCF") = Adp.Fields("RCF").Value
                    riga_R.Item("ECF") = Adp.Fields("ECF").Value
                    riga_R.Item("ELOCALITA") = Adp.Fields("ELOCALITA").Value
                    riga_R.Item("EINDIRIZZO") = Adp.Fields("EINDIRIZZO").Value
                    riga_R.Item("ECODICESTATO") = Adp.Fields("ECODICESTATO").Value
                    riga_R.Item("ENORESSHUMAKER") = Adp.Fields("ENORESSHUMAKER").Value
                    ' QUADROG, QUADROH and QUADROL are copied from the source record. They are not
                    ' set from whether any G, H or L rows are actually created below.
                    riga_R.Item("QUADROG") = Adp.Fields("QUADROG").Value
                    riga_R.Item("QUADROH") = Adp.Fields("QUADROH").Value
                    riga_R.Item("QUADROL") = Adp.Fields("QUADROL").Value
                    ' DatoAnomalo is set to True on every imported row, whatever the original
                    ' held.
                    riga_R.Item("DatoAnomalo") = True

                    ' ORDINEINTERNO is carried over unchanged and is not recomputed for the new
                    ' return.
                    riga_R.Item("ORDINEINTERNO") = Adp.Fields("ORDINEINTERNO").Value
                    ' NMODULIG, NMODULIH and NMODULIL keep the stored counts and are not counted
                    ' from the section rows copied below.
                    riga_R.Item("NMODULIG") = Adp.Fields("NMODULIG").Value
                    riga_R.Item("NMODULIH") = Adp.Fields("NMODULIH").Value
                    riga_R.Item("NMODULIL") = Adp.Fields("NMODULIL").Value
                    ' The copy is written with TIPOINVIO "1", while the list offered here is built
                    ' only from headers with TIPOINVIO '0'.
                    riga_R.Item("TIPOINVIO") = "1"

                    ' Both protocol fields are carried over from the original unchanged.
                    riga_R.Item("PROTOCOLLO_SOST_ANN") = Adp.Fields("PROTOCOLLO_SOST_ANN").Value
                    riga_R.Item("PROTOCOLLO") = Adp.Fields("PROTOCOLLO").Value
                    ' EndEdit closes the edit opened by BeginEdit. Validation held back during the
                    ' edit runs here, so a rejected value shows up at this line and goes to
                    ' errori.
                    riga_R.EndEdit()
                    ' Refetch makes frmModello's grid read its data source again, so the new D row
                    ' is visible before its section records are created.
                    frmModello.rptcD.Refetch()

                    '---H--------------------------------------------------------------------------------------
                    rsC = New ADODB.Recordset()
                    ' All H rows of the certification are copied. One certification can have
                    ' several, told apart by MODULO, and each is recreated with its own MODULO
                    ' under the new progressive.
                    rsC.Open("SELECT * FROM H WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                    ' When the H query returns nothing the loop is skipped, and the D copy gets no
                    ' H rows.
                    Do While Not rsC.EOF

                        ' Each section row uses the CF stored on that row, not the one in the D
                        ' record.
                        Dato(1) = rsC.Fields("CF").Value

                        ' AU001001 and the other section names are not declared in this method.
                        ' They keep their values between rows and between certifications. Each row
                        ' overwrites only the names listed in this block, so any name left out
                        ' would still hold the last value assigned to it when CreaRecordH runs.
                        AU001001 = rsC.Fields("AU001001").Value
                        AU001002 = rsC.Fields("AU001002").Value
                        AU001003 = rsC.Fields("AU001003").Value
                        AU001004 = rsC.Fields("AU001004").Value
                        AU001005 = rsC.Fields("AU001005").Value
                        AU001006 = rsC.Fields("AU001006").Value
                        AU001007 = rsC.Fields("AU001007").Value
                        AU001008 = rsC.Fields("AU001008").Value
                        AU001009 = rsC.Fields("AU001009").Value
                        AU001010 = rsC.Fields("AU001010").Value
                        AU001011 = rsC.Fields("AU001011").Value
                        AU001012 = rsC.Fields("AU001012").Value
                        AU001013 = rsC.Fields("AU001013").Value
                        AU001014 = rsC.Fields("AU001014").Value
                        AU001015 = rsC.Fields("AU001015").Value
                        AU001016 = rsC.Fields("AU001016").Value
                        AU001017 = rsC.Fields("AU001017").Value
                        AU001018 = rsC.Fields("AU001018").Value
                        AU001019 = rsC.Fields("AU001019").Value
                        AU001020 = rsC.Fields("AU001020").Value

                        ' The AU list goes straight from AU001021 to AU001029 and also leaves out
                        ' AU001031 and AU001040. Those names are not assigned in this loop.
                        AU001021 = rsC.Fields("AU001021").Value
                        AU001029 = rsC.Fields("AU001029").Value
                        AU001030 = rsC.Fields("AU001030").Value
                        AU001032 = rsC.Fields("AU001032").Value
                        AU001033 = rsC.Fields("AU001033").Value
                        AU001034 = rsC.Fields("AU001034").Value
                        AU001035 = rsC.Fields("AU001035").Value
                        AU001036 = rsC.Fields("AU001036").Value
                        AU001037 = rsC.Fields("AU001037").Value
                        AU001038 = rsC.Fields("AU001038").Value
                        AU001039 = rsC.Fields("AU001039").Value
                        AU001041 = rsC.Fields("AU001041").Value
                        AU001042 = rsC.Fields("AU001042").Value

                        ' AU001043 to AU001051 are not read. Reading picks up again at AU001052
                        ' and runs without a gap to AU001062.
                        AU001052 = rsC.Fields("AU001052").Value
                        AU001053 = rsC.Fields("AU001053").Value
                        AU001054 = rsC.Fields("AU001054").Value
                        AU001055 = rsC.Fields("AU001055").Value
                        AU001056 = rsC.Fields("AU001056").Value
                        AU001057 = rsC.Fields("AU001057").Value
                        AU001058 = rsC.Fields("AU001058").Value
                        AU001059 = rsC.Fields("AU001059").Value
                        AU001060 = rsC.Fields("AU001060").Value
                        AU001061 = rsC.Fields("AU001061").Value
                        AU001062 = rsC.Fields("AU001062").Value

                        ' A block of three fields, AU001071 to AU001073.
                        AU001071 = rsC.Fields("AU001071").Value
                        AU001072 = rsC.Fields("AU001072").Value
                        AU001073 = rsC.Fields("AU001073").Value

                        ' AU001101 to AU001108 follow, and nothing between AU001073 and AU001101
                        ' is read.
                        AU001101 = rsC.Fields("AU001101").Value
                        AU001102 = rsC.Fields("AU001102").Value
                        AU001103 = rsC.Fields("AU001103").Value
                        AU001104 = rsC.Fields("AU001104").Value
                        AU001105 = rsC.Fields("AU001105").Value
                        AU001106 = rsC.Fields("AU001106").Value
                        AU001107 = rsC.Fields("AU001107").Value
                        AU001108 = rsC.Fields("AU001108").Value

                        ' The last H block, AU001131 to AU001138, is read in full before the
                        ' record is created.
                        AU001131 = rsC.Fields("AU001131").Value
                        AU001132 = rsC.Fields("AU001132").Value
                        AU001133 = rsC.Fields("AU001133").Value
                        AU001134 = rsC.Fields("AU001134").Value
                        AU001135 = rsC.Fields("AU001135").Value
                        AU001136 = rsC.Fields("AU001136").Value
                        AU001137 = rsC.Fields("AU001137").Value
                        AU001138 = rsC.Fields("AU001138").Value


                        ' The call is passed only the new progressive and the row's MODULO. Every
                        ' other value it can use is whatever sits in the shared fields assigned
                        ' just above, so any field added to this section has to be assigned before
                        ' this call and inside this loop.
                        Call frmModello.CreaRecordH(nProgressivoLibero, rsC.Fields("MODULO").Value)

                        ' This call moves to the next H row; each pass of the loop creates exactly
                        ' one H record.
                        rsC.MoveNext()
                    Loop
                    ' Closed before the variable is given a new recordset for the next section.
                    rsC.Close()
                    '-------NUOVI QUADRI L E M -------------------------------------------------------------------------------------------
                    rsC = New ADODB.Recordset()
                    ' L rows follow the same pattern as H: the shared fields are filled per row,
                    ' then the record is created under the new progressive.
                    rsC.Open("SELECT * FROM L WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    ' An empty L result skips the loop and creates no L record for this
                    ' certification.
                    Do While Not rsC.EOF

                        ' Dato(1) is overwritten with the L row's CF, so the value left by the H
                        ' loop does not carry over into L.
                        Dato(1) = rsC.Fields("CF").Value
                        ' The LB fields come in five blocks of sixteen: 001 to 016, 101 to 116,
                        ' 201 to 216, 301 to 316 and 401 to 416. Each block is read in full, with
                        ' no gaps.
                        LB001001 = rsC.Fields("LB001001").Value
                        LB001002 = rsC.Fields("LB001002").Value
                        LB001003 = rsC.Fields("LB001003").Value
                        LB001004 = rsC.Fields("LB001004").Value
                        LB001005 = rsC.Fields("LB001005").Value
                        LB001006 = rsC.Fields("LB001006").Value
                        LB001007 = rsC.Fields("LB001007").Value
                        LB001008 = rsC.Fields("LB001008").Value
                        LB001009 = rsC.Fields("LB001009").Value
                        LB001010 = rsC.Fields("LB001010").Value
                        LB001011 = rsC.Fields("LB001011").Value
                        LB001012 = rsC.Fields("LB001012").Value
                        LB001013 = rsC.Fields("LB001013").Value
                        LB001014 = rsC.Fields("LB001014").Value
                        LB001015 = rsC.Fields("LB001015").Value
                        LB001016 = rsC.Fields("LB001016").Value

                        ' Second LB block, LB001101 to LB001116.
                        LB001101 = rsC.Fields("LB001101").Value
                        LB001102 = rsC.Fields("LB001102").Value
                        LB001103 = rsC.Fields("LB001103").Value
                        LB001104 = rsC.Fields("LB001104").Value
                        LB001105 = rsC.Fields("LB001105").Value
                        LB001106 = rsC.Fields("LB001106").Value
                        LB001107 = rsC.Fields("LB001107").Value
                        LB001108 = rsC.Fields("LB001108").Value
                        LB001109 = rsC.Fields("LB001109").Value
                        LB001110 = rsC.Fields("LB001110").Value
                        LB001111 = rsC.Fields("LB001111").Value
                        LB001112 = rsC.Fields("LB001112").Value
                        LB001113 = rsC.Fields("LB001113").Value
                        LB001114 = rsC.Fields("LB001114").Value
                        LB001115 = rsC.Fields("LB001115").Value
                        LB001116 = rsC.Fields("LB001116").Value

                        ' Third LB block, LB001201 to LB001216.
                        LB001201 = rsC.Fields("LB001201").Value
                        LB001202 = rsC.Fields("LB001202").Value
                        LB001203 = rsC.Fields("LB001203").Value
                        LB001204 = rsC.Fields("LB001204").Value
                        LB001205 = rsC.Fields("LB001205").Value
                        LB001206 = rsC.Fields("LB001206").Value
                        LB001207 = rsC.Fields("LB001207").Value
                        LB001208 = rsC.Fields("LB001208").Value
                        LB001209 = rsC.Fields("LB001209").Value
                        LB001210 = rsC.Fields("LB001210").Value
                        LB001211 = rsC.Fields("LB001211").Value
                        LB001212 = rsC.Fields("LB001212").Value
                        LB001213 = rsC.Fields("LB001213").Value
                        LB001214 = rsC.Fields("LB001214").Value
                        LB001215 = rsC.Fields("LB001215").Value
                        LB001216 = rsC.Fields("LB001216").Value

                        ' Fourth LB block, LB001301 to LB001316.
                        LB001301 = rsC.Fields("LB001301").Value
                        LB001302 = rsC.Fields("LB001302").Value
                        LB001303 = rsC.Fields("LB001303").Value
                        LB001304 = rsC.Fields("LB001304").Value
                        LB001305 = rsC.Fields("LB001305").Value
                        LB001306 = rsC.Fields("LB001306").Value
                        LB001307 = rsC.Fields("LB001307").Value
                        LB001308 = rsC.Fields("LB001308").Value
                        LB001309 = rsC.Fields("LB001309").Value
                        LB001310 = rsC.Fields("LB001310").Value
                        LB001311 = rsC.Fields("LB001311").Value
                        LB001312 = rsC.Fields("LB001312").Value
                        LB001313 = rsC.Fields("LB001313").Value
                        LB001314 = rsC.Fields("LB001314").Value
                        LB001315 = rsC.Fields("LB001315").Value
                        LB001316 = rsC.Fields("LB001316").Value

                        ' Fifth and last LB block, LB001401 to LB001416.
                        LB001401 = rsC.Fields("LB001401").Value
                        LB001402 = rsC.Fields("LB001402").Value
                        LB001403 = rsC.Fields("LB001403").Value
                        LB001404 = rsC.Fields("LB001404").Value
                        LB001405 = rsC.Fields("LB001405").Value
                        LB001406 = rsC.Fields("LB001406").Value
                        LB001407 = rsC.Fields("LB001407").Value
                        LB001408 = rsC.Fields("LB001408").Value
                        LB001409 = rsC.Fields("LB001409").Value
                        LB001410 = rsC.Fields("LB001410").Value
                        LB001411 = rsC.Fields("LB001411").Value
                        LB001412 = rsC.Fields("LB001412").Value
                        LB001413 = rsC.Fields("LB001413").Value
                        LB001414 = rsC.Fields("LB001414").Value
                        LB001415 = rsC.Fields("LB001415").Value
                        LB001416 = rsC.Fields("LB001416").Value

                        ' As for H, the LB fields and the CF in Dato(1) must be set before this
                        ' call.
                        Call frmModello.CreaRecordL(nProgressivoLibero, rsC.Fields("MODULO").Value)

                        ' One L record is created per source row. MoveNext reaches EOF after the
                        ' last row, which ends the loop.
                        rsC.MoveNext()
                    Loop
                    ' The L recordset is closed before rsC receives the G1 recordset.
                    rsC.Close()

                    '-----G1----------------------------------------------------------------------------------
                    rsC = New ADODB.Recordset()
                    ' G1 rows are copied one by one, each keeping its own MODULO.
                    rsC.Open("SELECT * FROM G1 WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    ' G1 is read with the same ID and PROGRESSIVO pair as D, H and L.
                    Do While Not rsC.EOF
                        ' Dato(1) takes the G1 row's CF, replacing the value left by the L loop.
                        Dato(1) = rsC.Fields("CF").Value

                        ' First G1 block, DB001001 to DB001011.
                        DB001001 = rsC.Fields("DB001001").Value
                        DB001002 = rsC.Fields("DB001002").Value
                        DB001003 = rsC.Fields("DB001003").Value
                        DB001004 = rsC.Fields("DB001004").Value
                        DB001005 = rsC.Fields("DB001005").Value
                        DB001006 = rsC.Fields("DB001006").Value
                        DB001007 = rsC.Fields("DB001007").Value
                        DB001008 = rsC.Fields("DB001008").Value
                        DB001009 = rsC.Fields("DB001009").Value
                        DB001010 = rsC.Fields("DB001010").Value
                        DB001011 = rsC.Fields("DB001011").Value

                        ' DB001021 to DB001036, sixteen fields in one run.
                        DB001021 = rsC.Fields("DB001021").Value
                        DB001022 = rsC.Fields("DB001022").Value
                        DB001023 = rsC.Fields("DB001023").Value
                        DB001024 = rsC.Fields("DB001024").Value
                        DB001025 = rsC.Fields("DB001025").Value
                        DB001026 = rsC.Fields("DB001026").Value
                        DB001027 = rsC.Fields("DB001027").Value
                        DB001028 = rsC.Fields("DB001028").Value
                        DB001029 = rsC.Fields("DB001029").Value
                        DB001030 = rsC.Fields("DB001030").Value
                        DB001031 = rsC.Fields("DB001031").Value
                        DB001032 = rsC.Fields("DB001032").Value
                        DB001033 = rsC.Fields("DB001033").Value
                        DB001034 = rsC.Fields("DB001034").Value
                        DB001035 = rsC.Fields("DB001035").Value
                        DB001036 = rsC.Fields("DB001036").Value

                        ' DB001051 to DB001055, five fields.
                        DB001051 = rsC.Fields("DB001051").Value
                        DB001052 = rsC.Fields("DB001052").Value
                        DB001053 = rsC.Fields("DB001053").Value
                        DB001054 = rsC.Fields("DB001054").Value
                        DB001055 = rsC.Fields("DB001055").Value

                        ' The blocks from DB001061 to DB001133 have the same layout as those from
                        ' DB001261 to DB001333 further down, shifted by 200. For example, 061 to
                        ' 064 match 261 to 264, and 121 to 128 match 321 to 328. A name added to
                        ' one series is copied only if it is also listed here.
                        DB001061 = rsC.Fields("DB001061").Value
                        DB001062 = rsC.Fields("DB001062").Value
                        DB001063 = rsC.Fields("DB001063").Value
                        DB001064 = rsC.Fields("DB001064").Value

                        DB001071 = rsC.Fields("DB001071").Value
                        DB001072 = rsC.Fields("DB001072").Value
                        DB001073 = rsC.Fields("DB001073").Value
                        DB001074 = rsC.Fields("DB001074").Value
                        DB001075 = rsC.Fields("DB001075").Value

                        DB001081 = rsC.Fields("DB001081").Value
                        DB001082 = rsC.Fields("DB001082").Value
                        DB001083 = rsC.Fields("DB001083").Value
                        DB001084 = rsC.Fields("DB001084").Value
                        DB001085 = rsC.Fields("DB001085").Value

                        DB001091 = rsC.Fields("DB001091").Value
                        DB001092 = rsC.Fields("DB001092").Value
                        DB001093 = rsC.Fields("DB001093").Value
                        DB001094 = rsC.Fields("DB001094").Value

                        ' DB001103 to DB001105 are not read, so this block keeps only 101, 102,
                        ' 106 and 107.
                        DB001101 = rsC.Fields("DB001101").Value
                        DB001102 = rsC.Fields("DB001102").Value
                        DB001106 = rsC.Fields("DB001106").Value
                        DB001107 = rsC.Fields("DB001107").Value

                        DB001111 = rsC.Fields("DB001111").Value
                        DB001112 = rsC.Fields("DB001112").Value

                        DB001121 = rsC.Fields("DB001121").Value
                        DB001122 = rsC.Fields("DB001122").Value
                        DB001123 = rsC.Fields("DB001123").Value
                        DB001124 = rsC.Fields("DB001124").Value
                        DB001125 = rsC.Fields("DB001125").Value
                        DB001126 = rsC.Fields("DB001126").Value
                        DB001127 = rsC.Fields("DB001127").Value
                        DB001128 = rsC.Fields("DB001128").Value

                        DB001131 = rsC.Fields("DB001131").Value
                        DB001132 = rsC.Fields("DB001132").Value
                        DB001133 = rsC.Fields("DB001133").Value

                        ' From here on the two series no longer match. The DB001141, 151 and 161
                        ' blocks are three, three and seven fields long, while DB001341 and
                        ' DB001361 run to twelve and eighteen fields.
                        DB001141 = rsC.Fields("DB001141").Value
                        DB001142 = rsC.Fields("DB001142").Value
                        DB001143 = rsC.Fields("DB001143").Value

                        DB001151 = rsC.Fields("DB001151").Value
                        DB001152 = rsC.Fields("DB001152").Value
                        DB001153 = rsC.Fields("DB001153").Value

                        DB001161 = rsC.Fields("DB001161").Value
                        DB001162 = rsC.Fields("DB001162").Value
                        DB001163 = rsC.Fields("DB001163").Value
                        DB001164 = rsC.Fields("DB001164").Value
                        DB001165 = rsC.Fields("DB001165").Value
                        DB001166 = rsC.Fields("DB001166").Value
                        DB001167 = rsC.Fields("DB001167").Value

                        ' DB001261 to DB001264 open the 200 series and match DB001061 to DB001064.
                        DB001261 = rsC.Fields("DB001261").Value
                        DB001262 = rsC.Fields("DB001262").Value
                        DB001263 = rsC.Fields("DB001263").Value
                        DB001264 = rsC.Fields("DB001264").Value

                        DB001271 = rsC.Fields("DB001271").Value
                        DB001272 = rsC.Fields("DB001272").Value
                        DB001273 = rsC.Fields("DB001273").Value
                        DB001274 = rsC.Fields("DB001274").Value
                        DB001275 = rsC.Fields("DB001275").Value

                        DB001281 = rsC.Fields("DB001281").Value
                        DB001282 = rsC.Fields("DB001282").Value
                        DB001283 = rsC.Fields("DB001283").Value
                        DB001284 = rsC.Fields("DB001284").Value
                        DB001285 = rsC.Fields("DB001285").Value

                        DB001291 = rsC.Fields("DB001291").Value
                        DB001292 = rsC.Fields("DB001292").Value
                        DB001293 = rsC.Fields("DB001293").Value
                        DB001294 = rsC.Fields("DB001294").Value

                        ' Like the 101 block, this one leaves out DB001303 to DB001305.
                        DB001301 = rsC.Fields("DB001301").Value
                        DB001302 = rsC.Fields("DB001302").Value
                        DB001306 = rsC.Fields("DB001306").Value
                        DB001307 = rsC.Fields("DB001307").Value

                        DB001311 = rsC.Fields("DB001311").Value
                        DB001312 = rsC.Fields("DB001312").Value

                        DB001321 = rsC.Fields("DB001321").Value
                        DB001322 = rsC.Fields("DB001322").Value
                        DB001323 = rsC.Fields("DB001323").Value
                        DB001324 = rsC.Fields("DB001324").Value
                        DB001325 = rsC.Fields("DB001325").Value
                        DB001326 = rsC.Fields("DB001326").Value
                        DB001327 = rsC.Fields("DB001327").Value
                        DB001328 = rsC.Fields("DB001328").Value

                        DB001331 = rsC.Fields("DB001331").Value
                        DB001332 = rsC.Fields("DB001332").Value
                        DB001333 = rsC.Fields("DB001333").Value

                        ' DB001341 to DB001352, twelve fields in a row.
                        DB001341 = rsC.Fields("DB001341").Value
                        DB001342 = rsC.Fields("DB001342").Value
                        DB001343 = rsC.Fields("DB001343").Value
                        DB001344 = rsC.Fields("DB001344").Value
                        DB001345 = rsC.Fields("DB001345").Value
                        DB001346 = rsC.Fields("DB001346").Value
                        DB001347 = rsC.Fields("DB001347").Value
                        DB001348 = rsC.Fields("DB001348").Value
                        DB001349 = rsC.Fields("DB001349").Value
                        DB001350 = rsC.Fields("DB001350").Value
                        DB001351 = rsC.Fields("DB001351").Value
                        DB001352 = rsC.Fields("DB001352").Value

                        ' DB001361 to DB001378, eighteen fields in sequence.
                        DB001361 = rsC.Fields("DB001361").Value
                        DB001362 = rsC.Fields("DB001362").Value
                        DB001363 = rsC.Fields("DB001363").Value
                        DB001364 = rsC.Fields("DB001364").Value
                        DB001365 = rsC.Fields("DB001365").Value
                        DB001366 = rsC.Fields("DB001366").Value
                        DB001367 = rsC.Fields("DB001367").Value
                        DB001368 = rsC.Fields("DB001368").Value
                        DB001369 = rsC.Fields("DB001369").Value
                        DB001370 = rsC.Fields("DB001370").Value
                        DB001371 = rsC.Fields("DB001371").Value
                        DB001372 = rsC.Fields("DB001372").Value
                        DB001373 = rsC.Fields("DB001373").Value
                        DB001374 = rsC.Fields("DB001374").Value
                        DB001375 = rsC.Fields("DB001375").Value
                        DB001376 = rsC.Fields("DB001376").Value
                        DB001377 = rsC.Fields("DB001377").Value
                        DB001378 = rsC.Fields("DB001378").Value

                        ' DB001391 to DB001399; nothing between DB001378 and DB001391 is read.
                        DB001391 = rsC.Fields("DB001391").Value
                        DB001392 = rsC.Fields("DB001392").Value
                        DB001393 = rsC.Fields("DB001393").Value
                        DB001394 = rsC.Fields("DB001394").Value
                        DB001395 = rsC.Fields("DB001395").Value
                        DB001396 = rsC.Fields("DB001396").Value
                        DB001397 = rsC.Fields("DB001397").Value
                        DB001398 = rsC.Fields("DB001398").Value
                        DB001399 = rsC.Fields("DB001399").Value


                        ' DB001411 to DB001427, seventeen fields.
                        DB001411 = rsC.Fields("DB001411").Value
                        DB001412 = rsC.Fields("DB001412").Value
                        DB001413 = rsC.Fields("DB001413").Value
                        DB001414 = rsC.Fields("DB001414").Value
                        DB001415 = rsC.Fields("DB001415").Value
                        DB001416 = rsC.Fields("DB001416").Value
                        DB001417 = rsC.Fields("DB001417").Value
                        DB001418 = rsC.Fields("DB001418").Value
                        DB001419 = rsC.Fields("DB001419").Value
                        DB001420 = rsC.Fields("DB001420").Value
                        DB001421 = rsC.Fields("DB001421").Value
                        DB001422 = rsC.Fields("DB001422").Value
                        DB001423 = rsC.Fields("DB001423").Value
                        DB001424 = rsC.Fields("DB001424").Value
                        DB001425 = rsC.Fields("DB001425").Value
                        DB001426 = rsC.Fields("DB001426").Value
                        DB001427 = rsC.Fields("DB001427").Value

                        ' DB001431 to DB001444, fourteen fields.
                        DB001431 = rsC.Fields("DB001431").Value
                        DB001432 = rsC.Fields("DB001432").Value
                        DB001433 = rsC.Fields("DB001433").Value
                        DB001434 = rsC.Fields("DB001434").Value
                        DB001435 = rsC.Fields("DB001435").Value
                        DB001436 = rsC.Fields("DB001436").Value
                        DB001437 = rsC.Fields("DB001437").Value
                        DB001438 = rsC.Fields("DB001438").Value
                        DB001439 = rsC.Fields("DB001439").Value
                        DB001440 = rsC.Fields("DB001440").Value
                        DB001441 = rsC.Fields("DB001441").Value
                        DB001442 = rsC.Fields("DB001442").Value
                        DB001443 = rsC.Fields("DB001443").Value
                        DB001444 = rsC.Fields("DB001444").Value

                        ' DB001455 to DB001478, twenty-four fields. DB001445 to DB001454 are not
                        ' read.
                        DB001455 = rsC.Fields("DB001455").Value
                        DB001456 = rsC.Fields("DB001456").Value
                        DB001457 = rsC.Fields("DB001457").Value
                        DB001458 = rsC.Fields("DB001458").Value
                        DB001459 = rsC.Fields("DB001459").Value
                        DB001460 = rsC.Fields("DB001460").Value
                        DB001461 = rsC.Fields("DB001461").Value
                        DB001462 = rsC.Fields("DB001462").Value
                        DB001463 = rsC.Fields("DB001463").Value
                        DB001464 = rsC.Fields("DB001464").Value
                        DB001465 = rsC.Fields("DB001465").Value
                        DB001466 = rsC.Fields("DB001466").Value
                        DB001467 = rsC.Fields("DB001467").Value
                        DB001468 = rsC.Fields("DB001468").Value
                        DB001469 = rsC.Fields("DB001469").Value
                        DB001470 = rsC.Fields("DB001470").Value
                        DB001471 = rsC.Fields("DB001471").Value
                        DB001472 = rsC.Fields("DB001472").Value
                        DB001473 = rsC.Fields("DB001473").Value
                        DB001474 = rsC.Fields("DB001474").Value
                        DB001475 = rsC.Fields("DB001475").Value
                        DB001476 = rsC.Fields("DB001476").Value
                        DB001477 = rsC.Fields("DB001477").Value
                        DB001478 = rsC.Fields("DB001478").Value

                        ' DB001481 to DB001488 come first, followed by the pair DB001A89 and
                        ' DB001B89, which fill the place of 489 in the sequence.
                        DB001481 = rsC.Fields("DB001481").Value
                        DB001482 = rsC.Fields("DB001482").Value
                        DB001483 = rsC.Fields("DB001483").Value
                        DB001484 = rsC.Fields("DB001484").Value
                        DB001485 = rsC.Fields("DB001485").Value
                        DB001486 = rsC.Fields("DB001486").Value
                        DB001487 = rsC.Fields("DB001487").Value
                        DB001488 = rsC.Fields("DB001488").Value
                        DB001A89 = rsC.Fields("DB001A89").Value
                        DB001B89 = rsC.Fields("DB001B89").Value

                        ' DB001490 to DB001492. DB001493 to DB001495 are not read.
                        DB001490 = rsC.Fields("DB001490").Value
                        DB001491 = rsC.Fields("DB001491").Value
                        DB001492 = rsC.Fields("DB001492").Value

                        ' DB001496 to DB001501 close the G1 list, and DB001501 is the highest
                        ' DB001 name read in this loop.
                        DB001496 = rsC.Fields("DB001496").Value
                        DB001497 = rsC.Fields("DB001497").Value
                        DB001498 = rsC.Fields("DB001498").Value
                        DB001499 = rsC.Fields("DB001499").Value
                        DB001500 = rsC.Fields("DB001500").Value
                        DB001501 = rsC.Fields("DB001501").Value

                        ' All the DB fields of the G1 row above must be assigned before this call.
                        Call frmModello.CreaRecordG1(nProgressivoLibero, rsC.Fields("MODULO").Value)

                        ' Moves to the next G1 row; one G1 record is created per source row.
                        rsC.MoveNext()
                    Loop
                    rsC.Close()

                    '------G2_DETRAZIONI SPESE SCOLASTICHE--------------------------------------------------------------------------
                    rsC = New ADODB.Recordset()
                    ' G2 shares the DB prefix with G1 but uses its own field range. A field is
                    ' copied only in the loop of the table it comes from.
                    rsC.Open("SELECT * FROM G2 WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    ' G2 is read with the same ID and PROGRESSIVO as every other section.
                    Do While Not rsC.EOF
                        ' Dato(1) takes the G2 row's CF, replacing the value left by G1.
                        Dato(1) = rsC.Fields("CF").Value

                        ' The G2 DB001 names start at DB001511, above the last G1 name DB001501,
                        ' so no name is assigned in both loops. This first block runs from
                        ' DB001511 to DB001522.
                        DB001511 = rsC.Fields("DB001511").Value
                        DB001512 = rsC.Fields("DB001512").Value
                        DB001513 = rsC.Fields("DB001513").Value
                        DB001514 = rsC.Fields("DB001514").Value
                        DB001515 = rsC.Fields("DB001515").Value
                        DB001516 = rsC.Fields("DB001516").Value
                        DB001517 = rsC.Fields("DB001517").Value
                        DB001518 = rsC.Fields("DB001518").Value
                        DB001519 = rsC.Fields("DB001519").Value
                        DB001520 = rsC.Fields("DB001520").Value
                        DB001521 = rsC.Fields("DB001521").Value
                        DB001522 = rsC.Fields("DB001522").Value

                        ' DB001531 to DB001554, twenty-four fields in one run.
                        DB001531 = rsC.Fields("DB001531").Value
                        DB001532 = rsC.Fields("DB001532").Value
                        DB001533 = rsC.Fields("DB001533").Value
                        DB001534 = rsC.Fields("DB001534").Value
                        DB001535 = rsC.Fields("DB001535").Value
                        DB001536 = rsC.Fields("DB001536").Value
                        DB001537 = rsC.Fields("DB001537").Value
                        DB001538 = rsC.Fields("DB001538").Value
                        DB001539 = rsC.Fields("DB001539").Value
                        DB001540 = rsC.Fields("DB001540").Value
                        DB001541 = rsC.Fields("DB001541").Value
                        DB001542 = rsC.Fields("DB001542").Value
                        DB001543 = rsC.Fields("DB001543").Value
                        DB001544 = rsC.Fields("DB001544").Value
                        DB001545 = rsC.Fields("DB001545").Value
                        DB001546 = rsC.Fields("DB001546").Value
                        DB001547 = rsC.Fields("DB001547").Value
                        DB001548 = rsC.Fields("DB001548").Value
                        DB001549 = rsC.Fields("DB001549").Value
                        DB001550 = rsC.Fields("DB001550").Value
                        DB001551 = rsC.Fields("DB001551").Value
                        DB001552 = rsC.Fields("DB001552").Value
                        DB001553 = rsC.Fields("DB001553").Value
                        DB001554 = rsC.Fields("DB001554").Value


                        ' DB001561 to DB001566, six fields.
                        DB001561 = rsC.Fields("DB001561").Value
                        DB001562 = rsC.Fields("DB001562").Value
                        DB001563 = rsC.Fields("DB001563").Value
                        DB001564 = rsC.Fields("DB001564").Value
                        DB001565 = rsC.Fields("DB001565").Value
                        DB001566 = rsC.Fields("DB001566").Value

                        ' DB001571 to DB001579, nine fields.
                        DB001571 = rsC.Fields("DB001571").Value
                        DB001572 = rsC.Fields("DB001572").Value
                        DB001573 = rsC.Fields("DB001573").Value
                        DB001574 = rsC.Fields("DB001574").Value
                        DB001575 = rsC.Fields("DB001575").Value
                        DB001576 = rsC.Fields("DB001576").Value
                        DB001577 = rsC.Fields("DB001577").Value
                        DB001578 = rsC.Fields("DB001578").Value
                        DB001579 = rsC.Fields("DB001579").Value

                        ' DB001581 to DB001589, nine fields.
                        DB001581 = rsC.Fields("DB001581").Value
                        DB001582 = rsC.Fields("DB001582").Value
                        DB001583 = rsC.Fields("DB001583").Value
                        DB001584 = rsC.Fields("DB001584").Value
                        DB001585 = rsC.Fields("DB001585").Value
                        DB001586 = rsC.Fields("DB001586").Value
                        DB001587 = rsC.Fields("DB001587").Value
                        DB001588 = rsC.Fields("DB001588").Value
                        DB001589 = rsC.Fields("DB001589").Value

                        ' Only DB001591 and DB001592. DB001593 and DB001594 are not read.
                        DB001591 = rsC.Fields("DB001591").Value
                        DB001592 = rsC.Fields("DB001592").Value

                        ' DB001595 to DB001599.
                        DB001595 = rsC.Fields("DB001595").Value
                        DB001596 = rsC.Fields("DB001596").Value
                        DB001597 = rsC.Fields("DB001597").Value
                        DB001598 = rsC.Fields("DB001598").Value
                        DB001599 = rsC.Fields("DB001599").Value

                        ' DB001600 to DB001602.
                        DB001600 = rsC.Fields("DB001600").Value
                        DB001601 = rsC.Fields("DB001601").Value
                        DB001602 = rsC.Fields("DB001602").Value

                        ' DB001611 to DB001613 are the last DB001 names read before the grouped
                        ' DB601 to DB610 fields.
                        DB001611 = rsC.Fields("DB001611").Value
                        DB001612 = rsC.Fields("DB001612").Value
                        DB001613 = rsC.Fields("DB001613").Value

                        ' Groups DB602 to DB609 each copy the same seven fields, DB601 copies
                        ' three and DB610 one. A field added to one group is not copied for the
                        ' others unless it is listed there too.
                        DB601001 = rsC.Fields("DB601001").Value
                        DB601004 = rsC.Fields("DB601004").Value
                        DB601005 = rsC.Fields("DB601005").Value

                        ' Each of DB602 to DB609 reads the suffixes 001, 004, 005, 006, A07, B07
                        ' and 008. No group reads 002 or 003.
                        DB602001 = rsC.Fields("DB602001").Value
                        DB602004 = rsC.Fields("DB602004").Value
                        DB602005 = rsC.Fields("DB602005").Value
                        DB602006 = rsC.Fields("DB602006").Value
                        DB602A07 = rsC.Fields("DB602A07").Value
                        DB602B07 = rsC.Fields("DB602B07").Value
                        DB602008 = rsC.Fields("DB602008").Value

                        DB603001 = rsC.Fields("DB603001").Value
                        DB603004 = rsC.Fields("DB603004").Value
                        DB603005 = rsC.Fields("DB603005").Value
                        DB603006 = rsC.Fields("DB603006").Value
                        DB603A07 = rsC.Fields("DB603A07").Value
                        DB603B07 = rsC.Fields("DB603B07").Value
                        DB603008 = rsC.Fields("DB603008").Value

                        DB604001 = rsC.Fields("DB604001").Value
                        DB604004 = rsC.Fields("DB604004").Value
                        DB604005 = rsC.Fields("DB604005").Value
                        DB604006 = rsC.Fields("DB604006").Value
                        DB604A07 = rsC.Fields("DB604A07").Value
                        DB604B07 = rsC.Fields("DB604B07").Value
                        DB604008 = rsC.Fields("DB604008").Value

                        DB605001 = rsC.Fields("DB605001").Value
                        DB605004 = rsC.Fields("DB605004").Value
                        DB605005 = rsC.Fields("DB605005").Value
                        DB605006 = rsC.Fields("DB605006").Value
                        DB605A07 = rsC.Fields("DB605A07").Value
                        DB605B07 = rsC.Fields("DB605B07").Value
                        DB605008 = rsC.Fields("DB605008").Value

                        DB606001 = rsC.Fields("DB606001").Value
                        DB606004 = rsC.Fields("DB606004").Value
                        DB606005 = rsC.Fields("DB606005").Value
                        DB606006 = rsC.Fields("DB606006").Value
                        DB606A07 = rsC.Fields("DB606A07").Value
                        DB606B07 = rsC.Fields("DB606B07").Value
                        DB606008 = rsC.Fields("DB606008").Value

                        DB607001 = rsC.Fields("DB607001").Value
                        DB607004 = rsC.Fields("DB607004").Value
                        DB607005 = rsC.Fields("DB607005").Value
                        DB607006 = rsC.Fields("DB607006").Value
                        DB607A07 = rsC.Fields("DB607A07").Value
                        DB607B07 = rsC.Fields("DB607B07").Value
                        DB607008 = rsC.Fields("DB607008").Value

                        DB608001 = rsC.Fields("DB608001").Value
                        DB608004 = rsC.Fields("DB608004").Value
                        DB608005 = rsC.Fields("DB608005").Value
                        DB608006 = rsC.Fields("DB608006").Value
                        DB608A07 = rsC.Fields("DB608A07").Value
                        DB608B07 = rsC.Fields("DB608B07").Value
                        DB608008 = rsC.Fields("DB608008").Value

                        DB609001 = rsC.Fields("DB609001").Value
                        DB609004 = rsC.Fields("DB609004").Value
                        DB609005 = rsC.Fields("DB609005").Value
                        DB609006 = rsC.Fields("DB609006").Value
                        DB609A07 = rsC.Fields("DB609A07").Value
                        DB609B07 = rsC.Fields("DB609B07").Value
                        DB609008 = rsC.Fields("DB609008").Value

                        ' DB610 contributes a single field, its 001 suffix.
                        DB610001 = rsC.Fields("DB610001").Value

                        ' DB001701 to DB001713, thirteen fields in a row after the grouped fields.
                        DB001701 = rsC.Fields("DB001701").Value
                        DB001702 = rsC.Fields("DB001702").Value
                        DB001703 = rsC.Fields("DB001703").Value
                        DB001704 = rsC.Fields("DB001704").Value
                        DB001705 = rsC.Fields("DB001705").Value
                        DB001706 = rsC.Fields("DB001706").Value
                        DB001707 = rsC.Fields("DB001707").Value
                        DB001708 = rsC.Fields("DB001708").Value
                        DB001709 = rsC.Fields("DB001709").Value
                        DB001710 = rsC.Fields("DB001710").Value
                        DB001711 = rsC.Fields("DB001711").Value
                        DB001712 = rsC.Fields("DB001712").Value
                        DB001713 = rsC.Fields("DB001713").Value

                        ' The DC fields are read in this G2 loop as well, so each G2 row sets both
                        ' its DB and its DC names before CreaRecordG2 runs. This block runs from
                        ' DC001001 to DC001012.
                        DC001001 = rsC.Fields("DC001001").Value
                        DC001002 = rsC.Fields("DC001002").Value
                        DC001003 = rsC.Fields("DC001003").Value
                        DC001004 = rsC.Fields("DC001004").Value
                        DC001005 = rsC.Fields("DC001005").Value
                        DC001006 = rsC.Fields("DC001006").Value
                        DC001007 = rsC.Fields("DC001007").Value
                        DC001008 = rsC.Fields("DC001008").Value
                        DC001009 = rsC.Fields("DC001009").Value
                        DC001010 = rsC.Fields("DC001010").Value
                        DC001011 = rsC.Fields("DC001011").Value
                        DC001012 = rsC.Fields("DC001012").Value

                        ' DC001A13 and DC001B13 stand in the place of 013 in the DC sequence,
                        ' which goes on at DC001014.
                        DC001A13 = rsC.Fields("DC001A13").Value
                        DC001B13 = rsC.Fields("DC001B13").Value
                        DC001014 = rsC.Fields("DC001014").Value
                        DC001015 = rsC.Fields("DC001015").Value
                        DC001016 = rsC.Fields("DC001016").Value
                        DC001017 = rsC.Fields("DC001017").Value
                        DC001018 = rsC.Fields("DC001018").Value
                        DC001019 = rsC.Fields("DC001019").Value
                        DC001020 = rsC.Fields("DC001020").Value

                        ' DC001021 to DC001060 are read with no gap, forty fields.
                        DC001021 = rsC.Fields("DC001021").Value
                        DC001022 = rsC.Fields("DC001022").Value
                        DC001023 = rsC.Fields("DC001023").Value
                        DC001024 = rsC.Fields("DC001024").Value
                        DC001025 = rsC.Fields("DC001025").Value
                        DC001026 = rsC.Fields("DC001026").Value
                        DC001027 = rsC.Fields("DC001027").Value
                        DC001028 = rsC.Fields("DC001028").Value
                        DC001029 = rsC.Fields("DC001029").Value
                        DC001030 = rsC.Fields("DC001030").Value
                        DC001031 = rsC.Fields("DC001031").Value
                        DC001032 = rsC.Fields("DC001032").Value
                        DC001033 = rsC.Fields("DC001033").Value
                        DC001034 = rsC.Fields("DC001034").Value
                        DC001035 = rsC.Fields("DC001035").Value
                        DC001036 = rsC.Fields("DC001036").Value
                        DC001037 = rsC.Fields("DC001037").Value
                        DC001038 = rsC.Fields("DC001038").Value
                        DC001039 = rsC.Fields("DC001039").Value
                        DC001040 = rsC.Fields("DC001040").Value
                        DC001041 = rsC.Fields("DC001041").Value
                        DC001042 = rsC.Fields("DC001042").Value
                        DC001043 = rsC.Fields("DC001043").Value
                        DC001044 = rsC.Fields("DC001044").Value
                        DC001045 = rsC.Fields("DC001045").Value
                        DC001046 = rsC.Fields("DC001046").Value
                        DC001047 = rsC.Fields("DC001047").Value
                        DC001048 = rsC.Fields("DC001048").Value
                        DC001049 = rsC.Fields("DC001049").Value
                        DC001050 = rsC.Fields("DC001050").Value
                        DC001051 = rsC.Fields("DC001051").Value
                        DC001052 = rsC.Fields("DC001052").Value
                        DC001053 = rsC.Fields("DC001053").Value
                        DC001054 = rsC.Fields("DC001054").Value
                        DC001055 = rsC.Fields("DC001055").Value
                        DC001056 = rsC.Fields("DC001056").Value
                        DC001057 = rsC.Fields("DC001057").Value
                        DC001058 = rsC.Fields("DC001058").Value
                        DC001059 = rsC.Fields("DC001059").Value
                        DC001060 = rsC.Fields("DC001060").Value

                        ' DC001061 to DC001070 are not read, and the list ends with DC001071 to
                        ' DC001076.
                        DC001071 = rsC.Fields("DC001071").Value
                        DC001072 = rsC.Fields("DC001072").Value
                        DC001073 = rsC.Fields("DC001073").Value
                        DC001074 = rsC.Fields("DC001074").Value
                        DC001075 = rsC.Fields("DC001075").Value
                        DC001076 = rsC.Fields("DC001076").Value

                        ' The DB and DC fields of this G2 row must all be set before this call.
                        Call frmModello.CreaRecordG2(nProgressivoLibero, rsC.Fields("MODULO").Value)

                        ' Moves to the next G2 row; one G2 record is created per source row.
                        rsC.MoveNext()
                    Loop
                    ' The G2 recordset is closed before rsC receives the G3 recordset.
                    rsC.Close()

                    '----------G3-----------------------------------------------------------------------------------
                    rsC = New ADODB.Recordset()
                    ' G3 rows are copied last, each under its own MODULO.
                    rsC.Open("SELECT * FROM G3 WHERE ID=" & IDcertificazione & " AND PROGRESSIVO=" & ProgressivoCertificazione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    ' G3 is read with the same ID and PROGRESSIVO as the other sections.
                    Do While Not rsC.EOF
                        ' Dato(1) now holds the G3 row's CF, replacing the value left by G2.
                        Dato(1) = rsC.Fields("CF").Value

                        ' DF001801 to DF001819, nineteen fields.
                        DF001801 = rsC.Fields("DF001801").Value
                        DF001802 = rsC.Fields("DF001802").Value
                        DF001803 = rsC.Fields("DF001803").Value
                        DF001804 = rsC.Fields("DF001804").Value
                        DF001805 = rsC.Fields("DF001805").Value
                        DF001806 = rsC.Fields("DF001806").Value
                        DF001807 = rsC.Fields("DF001807").Value
                        DF001808 = rsC.Fields("DF001808").Value
                        DF001809 = rsC.Fields("DF001809").Value
                        DF001810 = rsC.Fields("DF001810").Value
                        DF001811 = rsC.Fields("DF001811").Value
                        DF001812 = rsC.Fields("DF001812").Value
                        DF001813 = rsC.Fields("DF001813").Value
                        DF001814 = rsC.Fields("DF001814").Value
                        DF001815 = rsC.Fields("DF001815").Value
                        DF001816 = rsC.Fields("DF001816").Value
                        DF001817 = rsC.Fields("DF001817").Value
                        DF001818 = rsC.Fields("DF001818").Value
                        DF001819 = rsC.Fields("DF001819").Value

                        ' Three A and B pairs, for 20, 21 and 22, sit in the DF sequence before it
                        ' picks up again at DF001823.
                        DF001A20 = rsC.Fields("DF001A20").Value
                        DF001B20 = rsC.Fields("DF001B20").Value
                        DF001A21 = rsC.Fields("DF001A21").Value
                        DF001B21 = rsC.Fields("DF001B21").Value
                        DF001A22 = rsC.Fields("DF001A22").Value
                        DF001B22 = rsC.Fields("DF001B22").Value
                        DF001823 = rsC.Fields("DF001823").Value
                        DF001824 = rsC.Fields("DF001824").Value
                        DF001825 = rsC.Fields("DF001825").Value
                        DF001826 = rsC.Fields("DF001826").Value
                        DF001827 = rsC.Fields("DF001827").Value
                        DF001828 = rsC.Fields("DF001828").Value
                        DF001829 = rsC.Fields("DF001829").Value

                        ' DF001830 to DF001834.
                        DF001830 = rsC.Fields("DF001830").Value
                        DF001831 = rsC.Fields("DF001831").Value
                        DF001832 = rsC.Fields("DF001832").Value
                        DF001833 = rsC.Fields("DF001833").Value
                        DF001834 = rsC.Fields("DF001834").Value

                        ' Pairs for 35, 36 and 37, each split into A and B.
                        DF001A35 = rsC.Fields("DF001A35").Value
                        DF001B35 = rsC.Fields("DF001B35").Value
                        DF001A36 = rsC.Fields("DF001A36").Value
                        DF001B36 = rsC.Fields("DF001B36").Value
                        DF001A37 = rsC.Fields("DF001A37").Value
                        DF001B37 = rsC.Fields("DF001B37").Value

                        ' DF001838 to DF001847, ten fields.
                        DF001838 = rsC.Fields("DF001838").Value
                        DF001839 = rsC.Fields("DF001839").Value
                        DF001840 = rsC.Fields("DF001840").Value
                        DF001841 = rsC.Fields("DF001841").Value
                        DF001842 = rsC.Fields("DF001842").Value
                        DF001843 = rsC.Fields("DF001843").Value
                        DF001844 = rsC.Fields("DF001844").Value
                        DF001845 = rsC.Fields("DF001845").Value
                        DF001846 = rsC.Fields("DF001846").Value
                        DF001847 = rsC.Fields("DF001847").Value

                        ' DF001848 to DF001856, nine fields.
                        DF001848 = rsC.Fields("DF001848").Value
                        DF001849 = rsC.Fields("DF001849").Value
                        DF001850 = rsC.Fields("DF001850").Value
                        DF001851 = rsC.Fields("DF001851").Value
                        DF001852 = rsC.Fields("DF001852").Value
                        DF001853 = rsC.Fields("DF001853").Value
                        DF001854 = rsC.Fields("DF001854").Value
                        DF001855 = rsC.Fields("DF001855").Value
                        DF001856 = rsC.Fields("DF001856").Value

                        ' Pairs for 57, 58 and 59.
                        DF001A57 = rsC.Fields("DF001A57").Value
                        DF001B57 = rsC.Fields("DF001B57").Value
                        DF001A58 = rsC.Fields("DF001A58").Value
                        DF001B58 = rsC.Fields("DF001B58").Value
                        DF001A59 = rsC.Fields("DF001A59").Value
                        DF001B59 = rsC.Fields("DF001B59").Value

                        ' DF001860 to DF001874, fifteen fields.
                        DF001860 = rsC.Fields("DF001860").Value
                        DF001861 = rsC.Fields("DF001861").Value
                        DF001862 = rsC.Fields("DF001862").Value
                        DF001863 = rsC.Fields("DF001863").Value
                        DF001864 = rsC.Fields("DF001864").Value
                        DF001865 = rsC.Fields("DF001865").Value
                        DF001866 = rsC.Fields("DF001866").Value
                        DF001867 = rsC.Fields("DF001867").Value
                        DF001868 = rsC.Fields("DF001868").Value
                        DF001869 = rsC.Fields("DF001869").Value
                        DF001870 = rsC.Fields("DF001870").Value
                        DF001871 = rsC.Fields("DF001871").Value
                        DF001872 = rsC.Fields("DF001872").Value
                        DF001873 = rsC.Fields("DF001873").Value
                        DF001874 = rsC.Fields("DF001874").Value

                        ' A single pair for 75.
                        DF001A75 = rsC.Fields("DF001A75").Value
                        DF001B75 = rsC.Fields("DF001B75").Value

                        ' DF001876 to DF001882, seven fields.
                        DF001876 = rsC.Fields("DF001876").Value
                        DF001877 = rsC.Fields("DF001877").Value
                        DF001878 = rsC.Fields("DF001878").Value
                        DF001879 = rsC.Fields("DF001879").Value
                        DF001880 = rsC.Fields("DF001880").Value
                        DF001881 = rsC.Fields("DF001881").Value
                        DF001882 = rsC.Fields("DF001882").Value

                        ' A single pair for 83.
                        DF001A83 = rsC.Fields("DF001A83").Value
                        DF001B83 = rsC.Fields("DF001B83").Value

                        ' DF001884 to DF001895, twelve fields.
                        DF001884 = rsC.Fields("DF001884").Value
                        DF001885 = rsC.Fields("DF001885").Value
                        DF001886 = rsC.Fields("DF001886").Value
                        DF001887 = rsC.Fields("DF001887").Value
                        DF001888 = rsC.Fields("DF001888").Value
                        DF001889 = rsC.Fields("DF001889").Value
                        DF001890 = rsC.Fields("DF001890").Value
                        DF001891 = rsC.Fields("DF001891").Value
                        DF001892 = rsC.Fields("DF001892").Value
                        DF001893 = rsC.Fields("DF001893").Value
                        DF001894 = rsC.Fields("DF001894").Value
                        DF001895 = rsC.Fields("DF001895").Value

                        ' Pairs for 96 and 97.
                        DF001A96 = rsC.Fields("DF001A96").Value
                        DF001B96 = rsC.Fields("DF001B96").Value
                        DF001A97 = rsC.Fields("DF001A97").Value
                        DF001B97 = rsC.Fields("DF001B97").Value

                        ' DF001898 to DF001908, eleven fields.
                        DF001898 = rsC.Fields("DF001898").Value
                        DF001899 = rsC.Fields("DF001899").Value
                        DF001900 = rsC.Fields("DF001900").Value
                        DF001901 = rsC.Fields("DF001901").Value
                        DF001902 = rsC.Fields("DF001902").Value
                        DF001903 = rsC.Fields("DF001903").Value
                        DF001904 = rsC.Fields("DF001904").Value
                        DF001905 = rsC.Fields("DF001905").Value
                        DF001906 = rsC.Fields("DF001906").Value
                        DF001907 = rsC.Fields("DF001907").Value
                        DF001908 = rsC.Fields("DF001908").Value

                        ' DF001909 to DF001911. DF001912 and DF001913 are not read.
                        DF001909 = rsC.Fields("DF001909").Value
                        DF001910 = rsC.Fields("DF001910").Value
                        DF001911 = rsC.Fields("DF001911").Value

                        ' DF001914 to DF001916. DF001917 to DF001919 are not read.
                        DF001914 = rsC.Fields("DF001914").Value
                        DF001915 = rsC.Fields("DF001915").Value
                        DF001916 = rsC.Fields("DF001916").Value

                        ' DF001920 is the last DF name read.
                        DF001920 = rsC.Fields("DF001920").Value

                        ' DN001001 to DN001048, forty-eight fields in one run with no gap, all
                        ' read in the G3 loop.
                        DN001001 = rsC.Fields("DN001001").Value
                        DN001002 = rsC.Fields("DN001002").Value
                        DN001003 = rsC.Fields("DN001003").Value
                        DN001004 = rsC.Fields("DN001004").Value
                        DN001005 = rsC.Fields("DN001005").Value
                        DN001006 = rsC.Fields("DN001006").Value
                        DN001007 = rsC.Fields("DN001007").Value
                        DN001008 = rsC.Fields("DN001008").Value
                        DN001009 = rsC.Fields("DN001009").Value
                        DN001010 = rsC.Fields("DN001010").Value
                        DN001011 = rsC.Fields("DN001011").Value

                        DN001012 = rsC.Fields("DN001012").Value
                        DN001013 = rsC.Fields("DN001013").Value
                        DN001014 = rsC.Fields("DN001014").Value
                        DN001015 = rsC.Fields("DN001015").Value
                        DN001016 = rsC.Fields("DN001016").Value
                        DN001017 = rsC.Fields("DN001017").Value
                        DN001018 = rsC.Fields("DN001018").Value
                        DN001019 = rsC.Fields("DN001019").Value
                        DN001020 = rsC.Fields("DN001020").Value
                        DN001021 = rsC.Fields("DN001021").Value
                        DN001022 = rsC.Fields("DN001022").Value
                        DN001023 = rsC.Fields("DN001023").Value
                        DN001024 = rsC.Fields("DN001024").Value
                        DN001025 = rsC.Fields("DN001025").Value
                        DN001026 = rsC.Fields("DN001026").Value
                        DN001027 = rsC.Fields("DN001027").Value
                        DN001028 = rsC.Fields("DN001028").Value
                        DN001029 = rsC.Fields("DN001029").Value
                        DN001030 = rsC.Fields("DN001030").Value
                        DN001031 = rsC.Fields("DN001031").Value
                        DN001032 = rsC.Fields("DN001032").Value
                        DN001033 = rsC.Fields("DN001033").Value
                        DN001034 = rsC.Fields("DN001034").Value
                        DN001035 = rsC.Fields("DN001035").Value
                        DN001036 = rsC.Fields("DN001036").Value
                        DN001037 = rsC.Fields("DN001037").Value
                        DN001038 = rsC.Fields("DN001038").Value
                        DN001039 = rsC.Fields("DN001039").Value
                        DN001040 = rsC.Fields("DN001040").Value
                        DN001041 = rsC.Fields("DN001041").Value
                        DN001042 = rsC.Fields("DN001042").Value
                        DN001043 = rsC.Fields("DN001043").Value
                        DN001044 = rsC.Fields("DN001044").Value
                        DN001045 = rsC.Fields("DN001045").Value
                        DN001046 = rsC.Fields("DN001046").Value
                        DN001047 = rsC.Fields("DN001047").Value
                        DN001048 = rsC.Fields("DN001048").Value

                        ' ANNOTAZIONI is carried with the G3 row, so it is copied once for each G3
                        ' module.
                        ANNOTAZIONI = rsC.Fields("ANNOTAZIONI").Value

                        ' As with the other sections, this call receives only the new progressive
                        ' and MODULO; the DF and DN fields and ANNOTAZIONI above must already be
                        ' set.
                        Call frmModello.CreaRecordG3(nProgressivoLibero, rsC.Fields("MODULO").Value)

                        ' Moves to the next G3 row after its record has been created.
                        rsC.MoveNext()
                    Loop
                    ' Once the G3 recordset is closed, no section recordset is open. The D
                    ' recordset is closed after End If.
                    rsC.Close()
                    '---------------------------------------------------------------------------------
                    '---------------------------------------------------------------------------------
                End If 'LA CERTIFICAZIONE NON HA QUADRO D---------------------------------------------
                ' Runs whether or not a D record was found, since the recordset was opened in
                ' either case.
                Adp.Close()
            End If
        Next

        ' Cursor and form are restored only on the normal path here; errors restore them in the
        ' handler below.
        Cursor.Current = Cursors.Default
        Enabled = True
        ' Close and Dispose run only after every ticked row has been processed.
        Close()
        ' After Dispose this instance cannot be shown again, so a later search needs a new
        ' frmRicercaCU.
        Dispose()

        ' Exit Sub keeps the normal path from running on into errori.
        Exit Sub

errori:
        Cursor.Current = Cursors.Default
        Enabled = True
        ' Cursor and form are restored before GestioneERRORE is called, because on "N" nothing
        ' after this point does it. Any other answer makes Resume Next continue at the statement
        ' after the failing one, inside the same loops, so the import goes on with the remaining
        ' fields, rows and certifications while the form is already enabled. On "N" the method
        ' ends here and the form stays open, with whatever was already added to frmModello kept.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "cmdOk_Click", False) <> "N" Then
            Resume Next
        End If
        ' AndAlso reads State only when the variable holds a recordset. A failure before the first
        ' section query, while rsC is still Nothing, therefore does not raise a new error here.
        If Not rsC Is Nothing AndAlso rsC.State = ObjectStateEnum.adStateOpen Then rsC.Close()
        ' The same check applies to the D recordset, which is Nothing when the failure came before
        ' the first ticked row. Both lines run only after an "N" answer, because any other answer
        ' leaves the handler through Resume Next.
        If Not Adp Is Nothing AndAlso Adp.State = ObjectStateEnum.adStateOpen Then Adp.Close()
    End Sub

    ''' <summary>
    ''' Closes and disposes the form without touching frmModello, so nothing is imported on cancel.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Close raises the form's closing events.
        Close()
        ' Dispose releases the form, so this instance is not shown again.
        Dispose()
    End Sub

End Class
