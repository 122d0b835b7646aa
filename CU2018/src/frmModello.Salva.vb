' Saves the model being edited on the form to the database through ADODB. It writes one
' cover-sheet row in AB_FRONTESPIZIO, writes or removes the matching CT row, and copies the rows
' of the in-memory DataSets dsD, dsG1, dsG2, dsG3, dsH and dsL into the tables of the same names.
' Each child table is replaced as a whole: the rows carrying the model's ID are deleted, then
' every DataRow not marked Deleted is inserted again with that ID and the company code. One
' recordset object is opened and closed once per table, and a progress bar advances once per
' DataRow. Any runtime error goes to a single handler that either resumes at the next statement or
' ends the program.
Imports ADODB
Imports Janus.Windows.UI
Imports Janus.Windows.GridEX
Imports Janus.Windows.EditControls
Imports System.Data.OleDb
Imports ControlliTelematici

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its inputs are the form's controls and DataSets; its
    ''' outputs are the database writes and the ID left in lblID. The steps run in a fixed order:
    ''' normalise lblID, write the cover sheet, read back the ID, handle CT, then D, G1, G2, G3, H
    ''' and L. Each child section reads lblID fresh, so the text of that label is the only link
    ''' between the sections. Calling Salva twice on the same form updates the same cover sheet and
    ''' rewrites the child tables again; it does not duplicate them.
    ''' </summary>
    Private Sub Salva()
        ' Every runtime error in the method jumps to ERR_cmdSalva_Click. That covers a failed
        ' Open, a missing column name, a failed CInt or CLng, and a rejected Update. Because the
        ' handler can Resume Next, a failing statement is skipped and execution carries on with
        ' the one after it. The handler stays armed after resuming, so each later failure calls it
        ' again separately.
        On Error GoTo ERR_cmdSalva_Click
        Dim i As Integer

        ' This one Recordset instance serves every table in turn. ADODB refuses to Open a
        ' recordset that is already open, so each section must Close it before the next section
        ' opens it again. Any new table added here must keep that Open, work, Close pattern.
        Dim R As New ADODB.Recordset

        ' The wait cursor and the disabled form stay in place for the whole save. The per-row
        ' DoEvents calls below repaint the progress bar but cannot deliver clicks to controls of a
        ' disabled form. Both are undone at the normal exit and in the error handler.
        Cursor.Current = Cursors.WaitCursor
        Me.Enabled = False

        Dim TIPO_IMPEGNO As String

        ' Maps the two option buttons to the stored code. Only optTIPO_IMPEGNO_2 is tested, so any
        ' state where it is not checked, including neither button checked, saves "1".
        If optTIPO_IMPEGNO_2.Checked = True Then
            TIPO_IMPEGNO = "2"
        Else
            TIPO_IMPEGNO = "1"
        End If

        ' Normalises the ID label before it is concatenated into SQL text. Blank or
        ' whitespace-only text becomes "0", and text that IsNumeric rejects also becomes "0". For
        ' example, "" gives "0", "12a" gives "0", and "15" stays "15". After these two lines the
        ' label holds either "0" or text IsNumeric accepts.
        If Trim(lblID.Text) = "" Then lblID.Text = "0"
        If IsNumeric(lblID.Text) = False Then lblID.Text = "0"

        ' "0" means the cover sheet has never been saved, so a new row is added. Any other value
        ' is treated as the key of an existing AB_FRONTESPIZIO row.
        If lblID.Text = "0" Then
            ' The whole table is opened with a keyset cursor and optimistic locking only so that
            ' AddNew has a target. No existing row is read or changed on this path.
            R.Open("SELECT * FROM AB_FRONTESPIZIO", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            R.AddNew()
        Else
            ' Opens only the row whose ID equals the label, for example "SELECT * FROM
            ' AB_FRONTESPIZIO WHERE ID=15". When a row is found, the assignments below overwrite
            ' it in place.
            R.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & lblID.Text & "", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            ' A non-zero ID with no matching row falls back to inserting a new row, so a save
            ' never fails just because the stored cover sheet is missing. The new row gets a fresh
            ' ID, which then replaces the one in lblID.
            If R.EOF = True Then
                R.AddNew()
            End If
        End If

        ' Both new and existing rows are stamped with the current company code and TipoModello on
        ' every save. Saving an existing cover sheet therefore rewrites these two columns with
        ' whatever those values hold at save time.
        R!CodiceAZ.Value = basModulo.CodAnaAzienda
        R!TIPOINVIO.Value = TipoModello
        ' The two protocol columns are overwritten with fixed values on every save, whatever the
        ' row held before. The stored cover-sheet protocol is therefore never kept from an earlier
        ' save.
        R!PROTOCOLLO_SOST_ANN.Value = "0"
        R!PROTOCOLLO.Value = "000000"
        ' The three counters are copied from label text as they stand; no numeric conversion or
        ' check is done here.
        R!NG.Value = lblNG.Text
        R!NH.Value = lblNH.Text
        R!NL.Value = lblNL.Text
        ' The CT flag is true only when the label text is exactly "X". Any other text, including
        ' lowercase "x" or blank, stores False. The same test later decides whether the CT row is
        ' written or deleted.
        If lblCT.Text = "X" Then
            R!CT.Value = True
        Else
            R!CT.Value = False
        End If
        ' DATAIMPEGNO receives the raw text box content, even when it is blank. IMPEGNO is derived
        ' from the same text after Trim. For example, "  " stores IMPEGNO False, and "10/05/2018"
        ' stores IMPEGNO True.
        R!DATAIMPEGNO.Value = txtDATAIMPEGNO.Text
        If Trim(txtDATAIMPEGNO.Text) = "" Then
            R!IMPEGNO.Value = False
        Else
            R!IMPEGNO.Value = True
        End If
        ' Every save clears the sent flag, including a save of a cover sheet that had it set. An
        ' edited model therefore always returns to the not-sent state.
        R!INVIATO.Value = False
        ' The signature checkbox state and the three signature text boxes are stored as they are;
        ' the date text is not checked here.
        R!FIRMA.Value = chkFIRMA.Checked
        R!DATAFIRMA.Value = txtDATAFIRMA.Text
        R!FIRMASTINT.Value = txtFIRMASTINT.Text
        R!FIRMAST.Value = txtFIRMAST.Text
        ' Empty text stores 0; any other text goes through CInt. For example, "3" stores 3. Text
        ' CInt cannot convert raises an error, and the handler's Resume Next then skips this
        ' assignment.
        If lblEVENTIECCEZIONALI.Text = "" Then
            R!EVENTIECCEZIONALI.Value = 0
        Else
            R!EVENTIECCEZIONALI.Value = CInt(lblEVENTIECCEZIONALI.Text)
        End If
        ' Keeps the creation date already shown on the form when it parses as a date. Otherwise it
        ' falls back to today, so a first save stamps the current day.
        If IsDate(lblDATACREAZIONEMOD.Text) Then
            R!DATACREAZIONEMOD.Value = CDate(lblDATACREAZIONEMOD.Text)
        Else
            ' Formatting Now as a short date and parsing it back drops the time of day. Saving at
            ' 17:45 therefore stores today's date at midnight.
            R!DATACREAZIONEMOD.Value = CDate(FormatDateTime(Now, DateFormat.ShortDate))
        End If
        ' Stores the "1" or "2" code worked out at the top of the method.
        R!TIPO_IMPEGNO.Value = TIPO_IMPEGNO
        ' Update commits the added or edited row. After this call the recordset still sits on that
        ' row, which is what lets the ID be read back below.
        R.Update()

        ' A newly added cover sheet, including one added because the stored ID was missing, reads
        ' its ID back from the recordset after Update, because the code never sets ID itself and
        ' the database has just assigned it. It must be read before Close. Every later section
        ' writes this value into its own ID column, which is why the cover sheet has to be saved
        ' before anything else.
        If lblID.Text <> CStr(R!ID.Value) Then
            ' Assigning the numeric field value to Text stores its string form, for example 42
            ' becomes "42". The later CLng(lblID.Text) calls turn it back into the same number.
            lblID.Text = R!ID.Value
        End If
        ' Closing here frees R for the CT section, which reopens it with a different query.
        R.Close()

        ' The progress panel appears only after the cover sheet is saved, because only the child
        ' sections below drive the bar.
        Me.stbPanelLeftTempo.Visible = True
        Me.pgbTempo.Visible = True

        ' The CT row exists only while the CT flag label reads "X". The same flag saved on the
        ' cover sheet above decides between writing and deleting.
        If lblCT.Text = "X" Then
            ' Looks up the CT row by the cover sheet's ID; if none exists, one is added. Only the
            ' row the recordset is positioned on is edited.
            R.Open("SELECT * FROM " & "CT" & " WHERE ID=" & lblID.Text & "", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            If R.EOF = True Then
                R.AddNew()
            End If
            ' Unlike AB_FRONTESPIZIO, CT does not get its ID from the database. The cover sheet's
            ' ID is written explicitly so that the two rows share the same key.
            R!ID.Value = CLng(lblID.Text)
            R!CodiceAZ.Value = basModulo.CodAnaAzienda
            R!CELLULARE.Value = txtCELLULARE.Text
            R!EMAIL.Value = txtEMAIL.Text
            R!FISCONLINE.Value = chkFISCONLINE.Checked
            R!CODSEDEENTRATEL.Value = txtCODSEDEENTRATEL.Text
            R!INTCF.Value = txtINTCF.Text
            R!INTCODSEDEENTRATEL.Value = txtINTCODSEDEENTRATEL.Text
            R!INTCELLULARE.Value = txtINTCELLULARE.Text
            R!INTEMAIL.Value = txtINTEMAIL.Text
            R!FIRMASOSTITUTO.Value = chkFIRMASOSTITUTO.Checked
            ' Update commits the CT row. Closing afterwards is required before R is opened on D.
            R.Update()
            R.Close()
        Else
            ' With the flag off, any CT row saved earlier for this ID is removed. Clearing the
            ' flag and saving therefore leaves no CT data behind. The statement text is the
            ' strDELETE("SQL") result followed by the table name and the ID filter.
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "CT WHERE ID=" & lblID.Text & "")
        End If

        ' Clears the D rows saved earlier under this ID before reinserting the in-memory set, so
        ' rows removed on the form disappear from the table too. The guard skips the delete only
        ' while the label still reads "0".
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "D WHERE ID=" & lblID.Text & "")
        End If

        ' D is the only section guarded by a row count. With an empty table its recordset is never
        ' opened, and the progress bar keeps its previous settings.
        If dsD.Tables("D").Rows.Count > 0 Then
            ' Maximum counts every DataRow, including those marked Deleted. The bar advances once
            ' per row whether the row is inserted or skipped, so it finishes exactly at Maximum.
            ' For example, 5 rows with 1 deleted give 4 inserts and 5 steps.
            pgbTempo.Maximum = dsD.Tables("D").Rows.Count
            pgbTempo.Value = pgbTempo.Minimum

            ' Opened over the whole table purely as a target for AddNew; the existing rows are not
            ' read.
            R.Open("SELECT * FROM D", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            For i = 0 To dsD.Tables("D").Rows.Count - 1
                With dsD.Tables("D").Rows(i)
                    ' Rows deleted on the form stay in Rows, marked Deleted, until changes are
                    ' accepted. Reading .Item on such a row throws in ADO.NET, so these rows must
                    ' be skipped. Skipping them is also what removes them from the table, since
                    ' the old rows were deleted above.
                    If Not .RowState = DataRowState.Deleted Then
                        ' Each surviving DataRow becomes a new database row. The ID comes from the
                        ' freshly saved cover sheet, not from any ID the DataRow may carry.
                        R.AddNew()
                        R!ID.Value = CLng(lblID.Text)
                        R!CodiceAZ.Value = basModulo.CodAnaAzienda
                        ' Values are copied column by column by name. Every name used here must
                        ' exist both in the DataTable and in table D, or that assignment raises an
                        ' error and is skipped through the handler.
                        R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                        R!CF.Value = .Item("CF")
                        R!COGNOME.Value = .Item("COGNOME")
                        R!NOME.Value = .Item("NOME")
                        R!SESSO.Value = .Item("SESSO")
                        R!DATANASCITA.Value = .Item("DATANASCITA")
                        R!COMUNENASCITA.Value = .Item("COMUNENASCITA")
                        R!PRNASCITA.Value = .Item("PRNASCITA")
                        R!CATECORIEPARTICOLARI.Value = .Item("CATECORIEPARTICOLARI")
                        R!EVENTIECCEZ.Value = .Item("EVENTIECCEZ")
                        R!CASIDIESCLUSIONE.Value = .Item("CASIDIESCLUSIONE")
                        R!COMUNE2017.Value = .Item("COMUNE2017")
                        R!PR2017.Value = .Item("PR2017")
                        R!CODICECOMUNE2017.Value = .Item("CODICECOMUNE2017")
                        R!FUSIONECOMUNI2017.Value = .Item("FUSIONECOMUNI2017")
                        R!COMUNE2018.Value = .Item("COMUNE2018")
                        R!PR2018.Value = .Item("PR2018")
                        R!CODICECOMUNE2018.Value = .Item("CODICECOMUNE2018")
                        R!FUSIONECOMUNI2018.Value = .Item("FUSIONECOMUNI2018")
                        R!RCF.Value = .Item("RCF")
                        R!ECF.Value = .Item("ECF")
                        R!ELOCALITA.Value = .Item("ELOCALITA")
                        R!EINDIRIZZO.Value = .Item("EINDIRIZZO")
                        R!ECODICESTATO.Value = .Item("ECODICESTATO")
                        R!ENORESSHUMAKER.Value = .Item("ENORESSHUMAKER")
                        R!QUADROG.Value = .Item("QUADROG")
                        R!QUADROH.Value = .Item("QUADROH")
                        R!QUADROL.Value = .Item("QUADROL")
                        R!DatoAnomalo.Value = .Item("DatoAnomalo")
                        R!ORDINEINTERNO.Value = .Item("ORDINEINTERNO")
                        R!NMODULIG.Value = .Item("NMODULIG")
                        R!NMODULIH.Value = .Item("NMODULIH")
                        R!NMODULIL.Value = .Item("NMODULIL")

                        ' DBNull in these three columns is replaced in the DataRow itself, not
                        ' only in the value sent to the database. Those rows become Modified in
                        ' dsD, and the replacements stay visible on the form after the save.
                        If IsDBNull(.Item("TIPOINVIO")) Then _
                        .Item("TIPOINVIO") = "0"
                        If IsDBNull(.Item("PROTOCOLLO_SOST_ANN")) Then _
                        .Item("PROTOCOLLO_SOST_ANN") = ""
                        If IsDBNull(.Item("PROTOCOLLO")) Then _
                        .Item("PROTOCOLLO") = ""

                        ' The three columns are copied after the substitution above, so the
                        ' database receives "0", "" and "" where the form held DBNull.
                        R!TIPOINVIO.Value = .Item("TIPOINVIO")
                        R!PROTOCOLLO_SOST_ANN.Value = .Item("PROTOCOLLO_SOST_ANN")
                        R!PROTOCOLLO.Value = .Item("PROTOCOLLO")
                        ' Commits the row. A failure here goes to the handler, and Resume Next
                        ' continues with the progress step.
                        R.Update()
                    End If
                    ' The step runs for skipped Deleted rows too, which keeps the bar in line with
                    ' the Maximum set above.
                    pgbTempo.Value = pgbTempo.Value + 1
                    ' Lets the bar and status panel repaint during a long loop. The form stays
                    ' disabled, so these messages cannot start another save.
                    Application.DoEvents()
                End With
            Next
            ' Closing is required before R is reopened on G1.
            R.Close()
        End If

        ' Same replace pattern as D: the rows stored under this ID are removed, then the current
        ' DataRows are inserted.
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "G1 WHERE ID=" & lblID.Text & "")
        End If

        ' There is no row-count guard here. With zero rows the loop body never runs, and Maximum
        ' is simply set to 0.
        pgbTempo.Maximum = dsG1.Tables("G1").Rows.Count
        pgbTempo.Value = pgbTempo.Minimum

        ' Opened unfiltered only to receive AddNew calls; no existing G1 row is read.
        R.Open("SELECT * FROM G1", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        For i = 0 To dsG1.Tables("G1").Rows.Count - 1
            With dsG1.Tables("G1").Rows(i)
                ' Deleted DataRows are skipped for the same reason as in D: their values cannot be
                ' read, and leaving them out is what removes them.
                If Not .RowState = DataRowState.Deleted Then
                    R.AddNew()
                    ' Every G1 row is tied to the cover sheet through ID and to the company
                    ' through CodiceAZ. PROGRESSIVO, CF and MODULO come from the DataRow.
                    R!ID.Value = CLng(lblID.Text)
                    R!CodiceAZ.Value = basModulo.CodAnaAzienda
                    ' The DataTable and table G1 must share every column name copied below. A name
                    ' missing on either side makes that single assignment fail and be skipped,
                    ' while the row is still added with the remaining values.
                    R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                    R!CF.Value = .Item("CF")
                    R!MODULO.Value = .Item("MODULO")
                    R!DB001001.Value = .Item("DB001001")
                    R!DB001002.Value = .Item("DB001002")
                    R!DB001003.Value = .Item("DB001003")
                    R!DB001004.Value = .Item("DB001004")
                    R!DB001005.Value = .Item("DB001005")
                    R!DB001006.Value = .Item("DB001006")
                    R!DB001007.Value = .Item("DB001007")
                    R!DB001008.Value = .Item("DB001008")
                    R!DB001009.Value = .Item("DB001009")
                    R!DB001010.Value = .Item("DB001010")
                    R!DB001011.Value = .Item("DB001011")
                    R!DB001021.Value = .Item("DB001021")
                    R!DB001022.Value = .Item("DB001022")
                    R!DB001023.Value = .Item("DB001023")
                    R!DB001024.Value = .Item("DB001024")
                    R!DB001025.Value = .Item("DB001025")
                    R!DB001026.Value = .Item("DB001026")
                    R!DB001027.Value = .Item("DB001027")
                    R!DB001028.Value = .Item("DB001028")
                    R!DB001029.Value = .Item("DB001029")
                    R!DB001030.Value = .Item("DB001030")
                    R!DB001031.Value = .Item("DB001031")
                    R!DB001032.Value = .Item("DB001032")
                    R!DB001033.Value = .Item("DB001033")
                    R!DB001034.Value = .Item("DB001034")
                    R!DB001035.Value = .Item("DB001035")
                    R!DB001036.Value = .Item("DB001036")
                    R!DB001051.Value = .Item("DB001051")
                    R!DB001052.Value = .Item("DB001052")
                    R!DB001053.Value = .Item("DB001053")
                    R!DB001054.Value = .Item("DB001054")
                    R!DB001055.Value = .Item("DB001055")
                    R!DB001061.Value = .Item("DB001061")
                    R!DB001062.Value = .Item("DB001062")
                    R!DB001063.Value = .Item("DB001063")
                    R!DB001064.Value = .Item("DB001064")
                    R!DB001071.Value = .Item("DB001071")
                    R!DB001072.Value = .Item("DB001072")
                    R!DB001073.Value = .Item("DB001073")
                    R!DB001074.Value = .Item("DB001074")
                    R!DB001075.Value = .Item("DB001075")
                    R!DB001081.Value = .Item("DB001081")
                    R!DB001082.Value = .Item("DB001082")
                    R!DB001083.Value = .Item("DB001083")
                    R!DB001084.Value = .Item("DB001084")
                    R!DB001085.Value = .Item("DB001085")
                    R!DB001091.Value = .Item("DB001091")
                    R!DB001092.Value = .Item("DB001092")
                    R!DB001093.Value = .Item("DB001093")
                    R!DB001094.Value = .Item("DB001094")
                    R!DB001101.Value = .Item("DB001101")
                    R!DB001102.Value = .Item("DB001102")
                    R!DB001106.Value = .Item("DB001106")
                    R!DB001107.Value = .Item("DB001107")
                    R!DB001111.Value = .Item("DB001111")
                    R!DB001112.Value = .Item("DB001112")
                    R!DB001121.Value = .Item("DB001121")
                    R!DB001122.Value = .Item("DB001122")
                    R!DB001123.Value = .Item("DB001123")
                    R!DB001124.Value = .Item("DB001124")
                    R!DB001125.Value = .Item("DB001125")
                    R!DB001126.Value = .Item("DB001126")
                    R!DB001127.Value = .Item("DB001127")
                    R!DB001128.Value = .Item("DB001128")
                    R!DB001131.Value = .Item("DB001131")
                    R!DB001132.Value = .Item("DB001132")
                    R!DB001133.Value = .Item("DB001133")
                    R!DB001141.Value = .Item("DB001141")
                    R!DB001142.Value = .Item("DB001142")
                    R!DB001143.Value = .Item("DB001143")
                    R!DB001151.Value = .Item("DB001151")
                    R!DB001152.Value = .Item("DB001152")
                    R!DB001153.Value = .Item("DB001153")
                    R!DB001161.Value = .Item("DB001161")
                    R!DB001162.Value = .Item("DB001162")
                    R!DB001163.Value = .Item("DB001163")
                    R!DB001164.Value = .Item("DB001164")
                    R!DB001165.Value = .Item("DB001165")
                    R!DB001166.Value = .Item("DB001166")
                    R!DB001167.Value = .Item("DB001167")
                    R!DB001261.Value = .Item("DB001261")
                    R!DB001262.Value = .Item("DB001262")
                    R!DB001263.Value = .Item("DB001263")
                    R!DB001264.Value = .Item("DB001264")
                    R!DB001271.Value = .Item("DB001271")
                    R!DB001272.Value = .Item("DB001272")
                    R!DB001273.Value = .Item("DB001273")
                    R!DB001274.Value = .Item("DB001274")
                    R!DB001275.Value = .Item("DB001275")
                    R!DB001281.Value = .Item("DB001281")
                    R!DB001282.Value = .Item("DB001282")
                    R!DB001283.Value = .Item("DB001283")
                    R!DB001284.Value = .Item("DB001284")
                    R!DB001285.Value = .Item("DB001285")
                    R!DB001291.Value = .Item("DB001291")
                    R!DB001292.Value = .Item("DB001292")
                    R!DB001293.Value = .Item("DB001293")
                    R!DB001294.Value = .Item("DB001294")
                    R!DB001301.Value = .Item("DB001301")
                    R!DB001302.Value = .Item("DB001302")
                    R!DB001306.Value = .Item("DB001306")
                    R!DB001307.Value = .Item("DB001307")
                    R!DB001311.Value = .Item("DB001311")
                    R!DB001312.Value = .Item("DB001312")
                    R!DB001321.Value = .Item("DB001321")
                    R!DB001322.Value = .Item("DB001322")
                    R!DB001323.Value = .Item("DB001323")
                    R!DB001324.Value = .Item("DB001324")
                    R!DB001325.Value = .Item("DB001325")
                    R!DB001326.Value = .Item("DB001326")
                    R!DB001327.Value = .Item("DB001327")
                    R!DB001328.Value = .Item("DB001328")
                    R!DB001331.Value = .Item("DB001331")
                    R!DB001332.Value = .Item("DB001332")
                    R!DB001333.Value = .Item("DB001333")
                    R!DB001341.Value = .Item("DB001341")
                    R!DB001342.Value = .Item("DB001342")
                    R!DB001343.Value = .Item("DB001343")
                    R!DB001344.Value = .Item("DB001344")
                    R!DB001345.Value = .Item("DB001345")
                    R!DB001346.Value = .Item("DB001346")
                    R!DB001347.Value = .Item("DB001347")
                    R!DB001348.Value = .Item("DB001348")
                    R!DB001349.Value = .Item("DB001349")
                    R!DB001350.Value = .Item("DB001350")
                    R!DB001351.Value = .Item("DB001351")
                    R!DB001352.Value = .Item("DB001352")
                    R!DB001361.Value = .Item("DB001361")
                    R!DB001362.Value = .Item("DB001362")
                    R!DB001363.Value = .Item("DB001363")
                    R!DB001364.Value = .Item("DB001364")
                    R!DB001365.Value = .Item("DB001365")
                    R!DB001366.Value = .Item("DB001366")
                    R!DB001367.Value = .Item("DB001367")
                    R!DB001368.Value = .Item("DB001368")
                    R!DB001369.Value = .Item("DB001369")
                    R!DB001370.Value = .Item("DB001370")
                    R!DB001371.Value = .Item("DB001371")
                    R!DB001372.Value = .Item("DB001372")
                    R!DB001373.Value = .Item("DB001373")
                    R!DB001374.Value = .Item("DB001374")
                    R!DB001375.Value = .Item("DB001375")
                    R!DB001376.Value = .Item("DB001376")
                    R!DB001377.Value = .Item("DB001377")
                    R!DB001378.Value = .Item("DB001378")
                    R!DB001391.Value = .Item("DB001391")
                    R!DB001392.Value = .Item("DB001392")
                    R!DB001393.Value = .Item("DB001393")
                    R!DB001394.Value = .Item("DB001394")
                    R!DB001395.Value = .Item("DB001395")
                    R!DB001396.Value = .Item("DB001396")
                    R!DB001397.Value = .Item("DB001397")
                    R!DB001398.Value = .Item("DB001398")
                    R!DB001399.Value = .Item("DB001399")
                    R!DB001411.Value = .Item("DB001411")
                    R!DB001412.Value = .Item("DB001412")
                    R!DB001413.Value = .Item("DB001413")
                    R!DB001414.Value = .Item("DB001414")
                    R!DB001415.Value = .Item("DB001415")
                    R!DB001416.Value = .Item("DB001416")
                    R!DB001417.Value = .Item("DB001417")
                    R!DB001418.Value = .Item("DB001418")
                    R!DB001419.Value = .Item("DB001419")
                    R!DB001420.Value = .Item("DB001420")
                    R!DB001421.Value = .Item("DB001421")
                    R!DB001422.Value = .Item("DB001422")
                    R!DB001423.Value = .Item("DB001423")
                    R!DB001424.Value = .Item("DB001424")
                    R!DB001425.Value = .Item("DB001425")
                    R!DB001426.Value = .Item("DB001426")
                    R!DB001427.Value = .Item("DB001427")
                    R!DB001431.Value = .Item("DB001431")
                    R!DB001432.Value = .Item("DB001432")
                    R!DB001433.Value = .Item("DB001433")
                    R!DB001434.Value = .Item("DB001434")
                    R!DB001435.Value = .Item("DB001435")
                    R!DB001436.Value = .Item("DB001436")
                    R!DB001437.Value = .Item("DB001437")
                    R!DB001438.Value = .Item("DB001438")
                    R!DB001439.Value = .Item("DB001439")
                    R!DB001440.Value = .Item("DB001440")
                    R!DB001441.Value = .Item("DB001441")
                    R!DB001442.Value = .Item("DB001442")
                    R!DB001443.Value = .Item("DB001443")
                    R!DB001444.Value = .Item("DB001444")
                    R!DB001455.Value = .Item("DB001455")
                    R!DB001456.Value = .Item("DB001456")
                    R!DB001457.Value = .Item("DB001457")
                    R!DB001458.Value = .Item("DB001458")
                    R!DB001459.Value = .Item("DB001459")
                    R!DB001460.Value = .Item("DB001460")
                    R!DB001461.Value = .Item("DB001461")
                    R!DB001462.Value = .Item("DB001462")
                    R!DB001463.Value = .Item("DB001463")
                    R!DB001464.Value = .Item("DB001464")
                    R!DB001465.Value = .Item("DB001465")
                    R!DB001466.Value = .Item("DB001466")
                    R!DB001467.Value = .Item("DB001467")
                    R!DB001468.Value = .Item("DB001468")
                    R!DB001469.Value = .Item("DB001469")
                    R!DB001470.Value = .Item("DB001470")
                    R!DB001471.Value = .Item("DB001471")
                    R!DB001472.Value = .Item("DB001472")
                    R!DB001473.Value = .Item("DB001473")
                    R!DB001474.Value = .Item("DB001474")
                    R!DB001475.Value = .Item("DB001475")
                    R!DB001476.Value = .Item("DB001476")
                    R!DB001477.Value = .Item("DB001477")
                    R!DB001478.Value = .Item("DB001478")
                    R!DB001481.Value = .Item("DB001481")
                    R!DB001482.Value = .Item("DB001482")
                    R!DB001483.Value = .Item("DB001483")
                    R!DB001484.Value = .Item("DB001484")
                    R!DB001485.Value = .Item("DB001485")
                    R!DB001486.Value = .Item("DB001486")
                    R!DB001487.Value = .Item("DB001487")
                    R!DB001488.Value = .Item("DB001488")
                    R!DB001A89.Value = .Item("DB001A89")
                    R!DB001B89.Value = .Item("DB001B89")
                    R!DB001490.Value = .Item("DB001490")
                    R!DB001491.Value = .Item("DB001491")
                    R!DB001492.Value = .Item("DB001492")
                    R!DB001496.Value = .Item("DB001496")
                    R!DB001497.Value = .Item("DB001497")
                    R!DB001498.Value = .Item("DB001498")
                    R!DB001499.Value = .Item("DB001499")
                    R!DB001500.Value = .Item("DB001500")
                    R!DB001501.Value = .Item("DB001501")
                    ' Commits one G1 row per surviving DataRow. Unlike D, no DBNull substitution
                    ' is done here, so nulls are passed through as they are.
                    R.Update()
                End If
                ' One step per DataRow, deleted or not, so the bar reaches the count set before
                ' the loop.
                pgbTempo.Value = pgbTempo.Value + 1
                Application.DoEvents()
            End With
        Next
        ' Closing is required before R is reopened on G2.
        R.Close()

        ' G2 rows stored under this ID are removed so that the reinsert below reproduces exactly
        ' the rows now on the form.
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "G2 WHERE ID=" & lblID.Text & "")
        End If

        ' Resets the bar for G2; its Maximum is G2's own row count, so each table shows its own
        ' progress from the start.
        pgbTempo.Maximum = dsG2.Tables("G2").Rows.Count
        pgbTempo.Value = pgbTempo.Minimum

        ' Opened unfiltered as the insert target for G2.
        R.Open("SELECT * FROM G2", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        For i = 0 To dsG2.Tables("G2").Rows.Count - 1
            With dsG2.Tables("G2").Rows(i)
                ' Skips rows marked Deleted, whose values ADO.NET will not return.
                If Not .RowState = DataRowState.Deleted Then
                    R.AddNew()
                    ' ID and CodiceAZ are supplied by the form, not by the DataRow. Rows loaded
                    ' from an earlier save are therefore re-stamped with the current cover sheet's
                    ' ID and company code.
                    R!ID.Value = CLng(lblID.Text)
                    R!CodiceAZ.Value = basModulo.CodAnaAzienda
                    R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                    R!CF.Value = .Item("CF")
                    R!MODULO.Value = .Item("MODULO")
                    R!DB001511.Value = .Item("DB001511")
                    R!DB001512.Value = .Item("DB001512")
                    R!DB001513.Value = .Item("DB001513")
                    R!DB001514.Value = .Item("DB001514")
                    R!DB001515.Value = .Item("DB001515")
                    R!DB001516.Value = .Item("DB001516")
                    R!DB001517.Value = .Item("DB001517")
                    R!DB001518.Value = .Item("DB001518")
                    R!DB001519.Value = .Item("DB001519")
                    R!DB001520.Value = .Item("DB001520")
                    R!DB001521.Value = .Item("DB001521")
                    R!DB001522.Value = .Item("DB001522")
                    R!DB001531.Value = .Item("DB001531")
                    R!DB001532.Value = .Item("DB001532")
                    R!DB001533.Value = .Item("DB001533")
                    R!DB001534.Value = .Item("DB001534")
                    R!DB001535.Value = .Item("DB001535")
                    R!DB001536.Value = .Item("DB001536")
                    R!DB001537.Value = .Item("DB001537")
                    R!DB001538.Value = .Item("DB001538")
                    R!DB001539.Value = .Item("DB001539")
                    R!DB001540.Value = .Item("DB001540")
                    R!DB001541.Value = .Item("DB001541")
                    R!DB001542.Value = .Item("DB001542")
                    R!DB001543.Value = .Item("DB001543")
                    R!DB001544.Value = .Item("DB001544")
                    R!DB001545.Value = .Item("DB001545")
                    R!DB001546.Value = .Item("DB001546")
                    R!DB001547.Value = .Item("DB001547")
                    R!DB001548.Value = .Item("DB001548")
                    R!DB001549.Value = .Item("DB001549")
                    R!DB001550.Value = .Item("DB001550")
                    R!DB001551.Value = .Item("DB001551")
                    R!DB001552.Value = .Item("DB001552")
                    R!DB001553.Value = .Item("DB001553")
                    R!DB001554.Value = .Item("DB001554")
                    R!DB001561.Value = .Item("DB001561")
                    R!DB001562.Value = .Item("DB001562")
                    R!DB001563.Value = .Item("DB001563")
                    R!DB001564.Value = .Item("DB001564")
                    R!DB001565.Value = .Item("DB001565")
                    R!DB001566.Value = .Item("DB001566")
                    R!DB001571.Value = .Item("DB001571")
                    R!DB001572.Value = .Item("DB001572")
                    R!DB001573.Value = .Item("DB001573")
                    R!DB001574.Value = .Item("DB001574")
                    R!DB001575.Value = .Item("DB001575")
                    R!DB001576.Value = .Item("DB001576")
                    R!DB001577.Value = .Item("DB001577")
                    R!DB001578.Value = .Item("DB001578")
                    R!DB001579.Value = .Item("DB001579")
                    R!DB001581.Value = .Item("DB001581")
                    R!DB001582.Value = .Item("DB001582")
                    R!DB001583.Value = .Item("DB001583")
                    R!DB001584.Value = .Item("DB001584")
                    R!DB001585.Value = .Item("DB001585")
                    R!DB001586.Value = .Item("DB001586")
                    R!DB001587.Value = .Item("DB001587")
                    R!DB001588.Value = .Item("DB001588")
                    R!DB001589.Value = .Item("DB001589")
                    R!DB001591.Value = .Item("DB001591")
                    R!DB001592.Value = .Item("DB001592")
                    R!DB001595.Value = .Item("DB001595")
                    R!DB001596.Value = .Item("DB001596")
                    R!DB001597.Value = .Item("DB001597")
                    R!DB001598.Value = .Item("DB001598")
                    R!DB001599.Value = .Item("DB001599")
                    R!DB001600.Value = .Item("DB001600")
                    R!DB001601.Value = .Item("DB001601")
                    R!DB001602.Value = .Item("DB001602")
                    R!DB001611.Value = .Item("DB001611")
                    R!DB001612.Value = .Item("DB001612")
                    R!DB001613.Value = .Item("DB001613")
                    R!DB601001.Value = .Item("DB601001")
                    R!DB601004.Value = .Item("DB601004")
                    R!DB601005.Value = .Item("DB601005")
                    R!DB602001.Value = .Item("DB602001")
                    R!DB602004.Value = .Item("DB602004")
                    R!DB602005.Value = .Item("DB602005")
                    R!DB602006.Value = .Item("DB602006")
                    R!DB602A07.Value = .Item("DB602A07")
                    R!DB602B07.Value = .Item("DB602B07")
                    R!DB602008.Value = .Item("DB602008")
                    R!DB603001.Value = .Item("DB603001")
                    R!DB603004.Value = .Item("DB603004")
                    R!DB603005.Value = .Item("DB603005")
                    R!DB603006.Value = .Item("DB603006")
                    R!DB603A07.Value = .Item("DB603A07")
                    R!DB603B07.Value = .Item("DB603B07")
                    R!DB603008.Value = .Item("DB603008")
                    R!DB604001.Value = .Item("DB604001")
                    R!DB604004.Value = .Item("DB604004")
                    R!DB604005.Value = .Item("DB604005")
                    R!DB604006.Value = .Item("DB604006")
                    R!DB604A07.Value = .Item("DB604A07")
                    R!DB604B07.Value = .Item("DB604B07")
                    R!DB604008.Value = .Item("DB604008")
                    R!DB605001.Value = .Item("DB605001")
                    R!DB605004.Value = .Item("DB605004")
                    R!DB605005.Value = .Item("DB605005")
                    R!DB605006.Value = .Item("DB605006")
                    R!DB605A07.Value = .Item("DB605A07")
                    R!DB605B07.Value = .Item("DB605B07")
                    R!DB605008.Value = .Item("DB605008")
                    R!DB606001.Value = .Item("DB606001")
                    R!DB606004.Value = .Item("DB606004")
                    R!DB606005.Value = .Item("DB606005")
                    R!DB606006.Value = .Item("DB606006")
                    R!DB606A07.Value = .Item("DB606A07")
                    R!DB606B07.Value = .Item("DB606B07")
                    R!DB606008.Value = .Item("DB606008")
                    R!DB607001.Value = .Item("DB607001")
                    R!DB607004.Value = .Item("DB607004")
                    R!DB607005.Value = .Item("DB607005")
                    R!DB607006.Value = .Item("DB607006")
                    R!DB607A07.Value = .Item("DB607A07")
                    R!DB607B07.Value = .Item("DB607B07")
                    R!DB607008.Value = .Item("DB607008")
                    R!DB608001.Value = .Item("DB608001")
                    R!DB608004.Value = .Item("DB608004")
                    R!DB608005.Value = .Item("DB608005")
                    R!DB608006.Value = .Item("DB608006")
                    R!DB608A07.Value = .Item("DB608A07")
                    R!DB608B07.Value = .Item("DB608B07")
                    R!DB608008.Value = .Item("DB608008")
                    R!DB609001.Value = .Item("DB609001")
                    R!DB609004.Value = .Item("DB609004")
                    R!DB609005.Value = .Item("DB609005")
                    R!DB609006.Value = .Item("DB609006")
                    R!DB609A07.Value = .Item("DB609A07")
                    R!DB609B07.Value = .Item("DB609B07")
                    R!DB609008.Value = .Item("DB609008")
                    R!DB610001.Value = .Item("DB610001")
                    R!DB001701.Value = .Item("DB001701")
                    R!DB001702.Value = .Item("DB001702")
                    R!DB001703.Value = .Item("DB001703")
                    R!DB001704.Value = .Item("DB001704")
                    R!DB001705.Value = .Item("DB001705")
                    R!DB001706.Value = .Item("DB001706")
                    R!DB001707.Value = .Item("DB001707")
                    R!DB001708.Value = .Item("DB001708")
                    R!DB001709.Value = .Item("DB001709")
                    R!DB001710.Value = .Item("DB001710")
                    R!DB001711.Value = .Item("DB001711")
                    R!DB001712.Value = .Item("DB001712")
                    R!DB001713.Value = .Item("DB001713")
                    R!DC001001.Value = .Item("DC001001")
                    R!DC001002.Value = .Item("DC001002")
                    R!DC001003.Value = .Item("DC001003")
                    R!DC001004.Value = .Item("DC001004")
                    R!DC001005.Value = .Item("DC001005")
                    R!DC001006.Value = .Item("DC001006")
                    R!DC001007.Value = .Item("DC001007")
                    R!DC001008.Value = .Item("DC001008")
                    R!DC001009.Value = .Item("DC001009")
                    R!DC001010.Value = .Item("DC001010")
                    R!DC001011.Value = .Item("DC001011")
                    R!DC001012.Value = .Item("DC001012")
                    R!DC001A13.Value = .Item("DC001A13")
                    R!DC001B13.Value = .Item("DC001B13")
                    R!DC001014.Value = .Item("DC001014")
                    R!DC001015.Value = .Item("DC001015")
                    R!DC001016.Value = .Item("DC001016")
                    R!DC001017.Value = .Item("DC001017")
                    R!DC001018.Value = .Item("DC001018")
                    R!DC001019.Value = .Item("DC001019")
                    R!DC001020.Value = .Item("DC001020")
                    R!DC001021.Value = .Item("DC001021")
                    R!DC001022.Value = .Item("DC001022")
                    R!DC001023.Value = .Item("DC001023")
                    R!DC001024.Value = .Item("DC001024")
                    R!DC001025.Value = .Item("DC001025")
                    R!DC001026.Value = .Item("DC001026")
                    R!DC001027.Value = .Item("DC001027")
                    R!DC001028.Value = .Item("DC001028")
                    R!DC001029.Value = .Item("DC001029")
                    R!DC001030.Value = .Item("DC001030")
                    R!DC001031.Value = .Item("DC001031")
                    R!DC001032.Value = .Item("DC001032")
                    R!DC001033.Value = .Item("DC001033")
                    R!DC001034.Value = .Item("DC001034")
                    R!DC001035.Value = .Item("DC001035")
                    R!DC001036.Value = .Item("DC001036")
                    R!DC001037.Value = .Item("DC001037")
                    R!DC001038.Value = .Item("DC001038")
                    R!DC001039.Value = .Item("DC001039")
                    R!DC001040.Value = .Item("DC001040")
                    R!DC001041.Value = .Item("DC001041")
                    R!DC001042.Value = .Item("DC001042")
                    R!DC001043.Value = .Item("DC001043")
                    R!DC001044.Value = .Item("DC001044")
                    R!DC001045.Value = .Item("DC001045")
                    R!DC001046.Value = .Item("DC001046")
                    R!DC001047.Value = .Item("DC001047")
                    R!DC001048.Value = .Item("DC001048")
                    R!DC001049.Value = .Item("DC001049")
                    R!DC001050.Value = .Item("DC001050")
                    R!DC001051.Value = .Item("DC001051")
                    R!DC001052.Value = .Item("DC001052")
                    R!DC001053.Value = .Item("DC001053")
                    R!DC001054.Value = .Item("DC001054")
                    R!DC001055.Value = .Item("DC001055")
                    R!DC001056.Value = .Item("DC001056")
                    R!DC001057.Value = .Item("DC001057")
                    R!DC001058.Value = .Item("DC001058")
                    R!DC001059.Value = .Item("DC001059")
                    R!DC001060.Value = .Item("DC001060")
                    R!DC001071.Value = .Item("DC001071")
                    R!DC001072.Value = .Item("DC001072")
                    R!DC001073.Value = .Item("DC001073")
                    R!DC001074.Value = .Item("DC001074")
                    R!DC001075.Value = .Item("DC001075")
                    R!DC001076.Value = .Item("DC001076")
                    ' Commits the G2 row. Values, including DBNull, are written as they stand in
                    ' the DataRow.
                    R.Update()
                End If
                ' Advances once per DataRow so that the bar ends at Maximum.
                pgbTempo.Value = pgbTempo.Value + 1
                Application.DoEvents()
            End With
        Next
        ' Closing is required before R is reopened on G3.
        R.Close()

        ' Removes the G3 rows stored under this ID before the reinsert.
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "G3 WHERE ID=" & lblID.Text & "")
        End If

        ' Maximum is G3's row count, counting rows marked Deleted as well.
        pgbTempo.Maximum = dsG3.Tables("G3").Rows.Count
        pgbTempo.Value = pgbTempo.Minimum

        ' Opened unfiltered as the insert target for G3.
        R.Open("SELECT * FROM G3", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        For i = 0 To dsG3.Tables("G3").Rows.Count - 1
            With dsG3.Tables("G3").Rows(i)
                ' Rows marked Deleted are left out, which deletes them from the table because the
                ' old rows were removed above.
                If Not .RowState = DataRowState.Deleted Then
                    R.AddNew()
                    ' Stamps the cover sheet's ID and the company code on each G3 row. The
                    ' remaining columns, ANNOTAZIONI included, are copied by name from the
                    ' DataRow.
                    R!ID.Value = CLng(lblID.Text)
                    R!CodiceAZ.Value = basModulo.CodAnaAzienda
                    R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                    R!CF.Value = .Item("CF")
                    R!MODULO.Value = .Item("MODULO")
                    R!DF001801.Value = .Item("DF001801")
                    R!DF001802.Value = .Item("DF001802")
                    R!DF001803.Value = .Item("DF001803")
                    R!DF001804.Value = .Item("DF001804")
                    R!DF001805.Value = .Item("DF001805")
                    R!DF001806.Value = .Item("DF001806")
                    R!DF001807.Value = .Item("DF001807")
                    R!DF001808.Value = .Item("DF001808")
                    R!DF001809.Value = .Item("DF001809")
                    R!DF001810.Value = .Item("DF001810")
                    R!DF001811.Value = .Item("DF001811")
                    R!DF001812.Value = .Item("DF001812")
                    R!DF001813.Value = .Item("DF001813")
                    R!DF001814.Value = .Item("DF001814")
                    R!DF001815.Value = .Item("DF001815")
                    R!DF001816.Value = .Item("DF001816")
                    R!DF001817.Value = .Item("DF001817")
                    R!DF001818.Value = .Item("DF001818")
                    R!DF001819.Value = .Item("DF001819")
                    R!DF001A20.Value = .Item("DF001A20")
                    R!DF001B20.Value = .Item("DF001B20")
                    R!DF001A21.Value = .Item("DF001A21")
                    R!DF001B21.Value = .Item("DF001B21")
                    R!DF001A22.Value = .Item("DF001A22")
                    R!DF001B22.Value = .Item("DF001B22")
                    R!DF001823.Value = .Item("DF001823")
                    R!DF001824.Value = .Item("DF001824")
                    R!DF001825.Value = .Item("DF001825")
                    R!DF001826.Value = .Item("DF001826")
                    R!DF001827.Value = .Item("DF001827")
                    R!DF001828.Value = .Item("DF001828")
                    R!DF001829.Value = .Item("DF001829")
                    R!DF001830.Value = .Item("DF001830")
                    R!DF001831.Value = .Item("DF001831")
                    R!DF001832.Value = .Item("DF001832")
                    R!DF001833.Value = .Item("DF001833")
                    R!DF001834.Value = .Item("DF001834")
                    R!DF001A35.Value = .Item("DF001A35")
                    R!DF001B35.Value = .Item("DF001B35")
                    R!DF001A36.Value = .Item("DF001A36")
                    R!DF001B36.Value = .Item("DF001B36")
                    R!DF001A37.Value = .Item("DF001A37")
                    R!DF001B37.Value = .Item("DF001B37")
                    R!DF001838.Value = .Item("DF001838")
                    R!DF001839.Value = .Item("DF001839")
                    R!DF001840.Value = .Item("DF001840")
                    R!DF001841.Value = .Item("DF001841")
                    R!DF001842.Value = .Item("DF001842")
                    R!DF001843.Value = .Item("DF001843")
                    R!DF001844.Value = .Item("DF001844")
                    R!DF001845.Value = .Item("DF001845")
                    R!DF001846.Value = .Item("DF001846")
                    R!DF001847.Value = .Item("DF001847")
                    R!DF001848.Value = .Item("DF001848")
                    R!DF001849.Value = .Item("DF001849")
                    R!DF001850.Value = .Item("DF001850")
                    R!DF001851.Value = .Item("DF001851")
                    R!DF001852.Value = .Item("DF001852")
                    R!DF001853.Value = .Item("DF001853")
                    R!DF001854.Value = .Item("DF001854")
                    R!DF001855.Value = .Item("DF001855")
                    R!DF001856.Value = .Item("DF001856")
                    R!DF001A57.Value = .Item("DF001A57")
                    R!DF001B57.Value = .Item("DF001B57")
                    R!DF001A58.Value = .Item("DF001A58")
                    R!DF001B58.Value = .Item("DF001B58")
                    R!DF001A59.Value = .Item("DF001A59")
                    R!DF001B59.Value = .Item("DF001B59")
                    R!DF001860.Value = .Item("DF001860")
                    R!DF001861.Value = .Item("DF001861")
                    R!DF001862.Value = .Item("DF001862")
                    R!DF001863.Value = .Item("DF001863")
                    R!DF001864.Value = .Item("DF001864")
                    R!DF001865.Value = .Item("DF001865")
                    R!DF001866.Value = .Item("DF001866")
                    R!DF001867.Value = .Item("DF001867")
                    R!DF001868.Value = .Item("DF001868")
                    R!DF001869.Value = .Item("DF001869")
                    R!DF001870.Value = .Item("DF001870")
                    R!DF001871.Value = .Item("DF001871")
                    R!DF001872.Value = .Item("DF001872")
                    R!DF001873.Value = .Item("DF001873")
                    R!DF001874.Value = .Item("DF001874")
                    R!DF001A75.Value = .Item("DF001A75")
                    R!DF001B75.Value = .Item("DF001B75")
                    R!DF001876.Value = .Item("DF001876")
                    R!DF001877.Value = .Item("DF001877")
                    R!DF001878.Value = .Item("DF001878")
                    R!DF001879.Value = .Item("DF001879")
                    R!DF001880.Value = .Item("DF001880")
                    R!DF001881.Value = .Item("DF001881")
                    R!DF001882.Value = .Item("DF001882")
                    R!DF001A83.Value = .Item("DF001A83")
                    R!DF001B83.Value = .Item("DF001B83")
                    R!DF001884.Value = .Item("DF001884")
                    R!DF001885.Value = .Item("DF001885")
                    R!DF001886.Value = .Item("DF001886")
                    R!DF001887.Value = .Item("DF001887")
                    R!DF001888.Value = .Item("DF001888")
                    R!DF001889.Value = .Item("DF001889")
                    R!DF001890.Value = .Item("DF001890")
                    R!DF001891.Value = .Item("DF001891")
                    R!DF001892.Value = .Item("DF001892")
                    R!DF001893.Value = .Item("DF001893")
                    R!DF001894.Value = .Item("DF001894")
                    R!DF001895.Value = .Item("DF001895")
                    R!DF001A96.Value = .Item("DF001A96")
                    R!DF001B96.Value = .Item("DF001B96")
                    R!DF001A97.Value = .Item("DF001A97")
                    R!DF001B97.Value = .Item("DF001B97")
                    R!DF001898.Value = .Item("DF001898")
                    R!DF001899.Value = .Item("DF001899")
                    R!DF001900.Value = .Item("DF001900")
                    R!DF001901.Value = .Item("DF001901")
                    R!DF001902.Value = .Item("DF001902")
                    R!DF001903.Value = .Item("DF001903")
                    R!DF001904.Value = .Item("DF001904")
                    R!DF001905.Value = .Item("DF001905")
                    R!DF001906.Value = .Item("DF001906")
                    R!DF001907.Value = .Item("DF001907")
                    R!DF001908.Value = .Item("DF001908")
                    R!DF001909.Value = .Item("DF001909")
                    R!DF001910.Value = .Item("DF001910")
                    R!DF001911.Value = .Item("DF001911")
                    R!DF001914.Value = .Item("DF001914")
                    R!DF001915.Value = .Item("DF001915")
                    R!DF001916.Value = .Item("DF001916")
                    R!DF001920.Value = .Item("DF001920")
                    R!DN001001.Value = .Item("DN001001")
                    R!DN001002.Value = .Item("DN001002")
                    R!DN001003.Value = .Item("DN001003")
                    R!DN001004.Value = .Item("DN001004")
                    R!DN001005.Value = .Item("DN001005")
                    R!DN001006.Value = .Item("DN001006")
                    R!DN001007.Value = .Item("DN001007")
                    R!DN001008.Value = .Item("DN001008")
                    R!DN001009.Value = .Item("DN001009")
                    R!DN001010.Value = .Item("DN001010")
                    R!DN001011.Value = .Item("DN001011")
                    R!DN001012.Value = .Item("DN001012")
                    R!DN001013.Value = .Item("DN001013")
                    R!DN001014.Value = .Item("DN001014")
                    R!DN001015.Value = .Item("DN001015")
                    R!DN001016.Value = .Item("DN001016")
                    R!DN001017.Value = .Item("DN001017")
                    R!DN001018.Value = .Item("DN001018")
                    R!DN001019.Value = .Item("DN001019")
                    R!DN001020.Value = .Item("DN001020")
                    R!DN001021.Value = .Item("DN001021")
                    R!DN001022.Value = .Item("DN001022")
                    R!DN001023.Value = .Item("DN001023")
                    R!DN001024.Value = .Item("DN001024")
                    R!DN001025.Value = .Item("DN001025")
                    R!DN001026.Value = .Item("DN001026")
                    R!DN001027.Value = .Item("DN001027")
                    R!DN001028.Value = .Item("DN001028")
                    R!DN001029.Value = .Item("DN001029")
                    R!DN001030.Value = .Item("DN001030")
                    R!DN001031.Value = .Item("DN001031")
                    R!DN001032.Value = .Item("DN001032")
                    R!DN001033.Value = .Item("DN001033")
                    R!DN001034.Value = .Item("DN001034")
                    R!DN001035.Value = .Item("DN001035")
                    R!DN001036.Value = .Item("DN001036")
                    R!DN001037.Value = .Item("DN001037")
                    R!DN001038.Value = .Item("DN001038")
                    R!DN001039.Value = .Item("DN001039")
                    R!DN001040.Value = .Item("DN001040")
                    R!DN001041.Value = .Item("DN001041")
                    R!DN001042.Value = .Item("DN001042")
                    R!DN001043.Value = .Item("DN001043")
                    R!DN001044.Value = .Item("DN001044")
                    R!DN001045.Value = .Item("DN001045")
                    R!DN001046.Value = .Item("DN001046")
                    R!DN001047.Value = .Item("DN001047")
                    R!DN001048.Value = .Item("DN001048")
                    R!ANNOTAZIONI.Value = .Item("ANNOTAZIONI")
                    ' Commits the G3 row; a failure is handled like the other sections and the
                    ' loop continues.
                    R.Update()
                End If
                ' One step per DataRow keeps the bar in line with G3's row count.
                pgbTempo.Value = pgbTempo.Value + 1
                Application.DoEvents()
            End With
        Next
        ' Closing is required before R is reopened on H.
        R.Close()

        ' Removes the H rows stored under this ID before the reinsert.
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "H WHERE ID=" & lblID.Text & "")
        End If

        ' Resets the bar with H's row count as its Maximum.
        pgbTempo.Maximum = dsH.Tables("H").Rows.Count
        pgbTempo.Value = pgbTempo.Minimum

        ' Opened unfiltered as the insert target for H.
        R.Open("SELECT * FROM H", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        For i = 0 To dsH.Tables("H").Rows.Count - 1
            With dsH.Tables("H").Rows(i)
                ' Skips rows marked Deleted, whose values cannot be read.
                If Not .RowState = DataRowState.Deleted Then
                    R.AddNew()
                    ' ID and company code come from the form; PROGRESSIVO, CF, MODULO and the
                    ' remaining columns come from the DataRow by name.
                    R!ID.Value = CLng(lblID.Text)
                    R!CodiceAZ.Value = basModulo.CodAnaAzienda
                    R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                    R!CF.Value = .Item("CF")
                    R!MODULO.Value = .Item("MODULO")
                    R!AU001001.Value = .Item("AU001001")
                    R!AU001002.Value = .Item("AU001002")
                    R!AU001003.Value = .Item("AU001003")
                    R!AU001004.Value = .Item("AU001004")
                    R!AU001005.Value = .Item("AU001005")
                    R!AU001006.Value = .Item("AU001006")
                    R!AU001007.Value = .Item("AU001007")
                    R!AU001008.Value = .Item("AU001008")
                    R!AU001009.Value = .Item("AU001009")
                    R!AU001010.Value = .Item("AU001010")
                    R!AU001011.Value = .Item("AU001011")
                    R!AU001012.Value = .Item("AU001012")
                    R!AU001013.Value = .Item("AU001013")
                    R!AU001014.Value = .Item("AU001014")
                    R!AU001015.Value = .Item("AU001015")
                    R!AU001016.Value = .Item("AU001016")
                    R!AU001017.Value = .Item("AU001017")
                    R!AU001018.Value = .Item("AU001018")
                    R!AU001019.Value = .Item("AU001019")
                    R!AU001020.Value = .Item("AU001020")
                    R!AU001021.Value = .Item("AU001021")
                    R!AU001029.Value = .Item("AU001029")
                    R!AU001030.Value = .Item("AU001030")
                    R!AU001032.Value = .Item("AU001032")
                    R!AU001033.Value = .Item("AU001033")
                    R!AU001034.Value = .Item("AU001034")
                    R!AU001035.Value = .Item("AU001035")
                    R!AU001036.Value = .Item("AU001036")
                    R!AU001037.Value = .Item("AU001037")
                    R!AU001038.Value = .Item("AU001038")
                    R!AU001039.Value = .Item("AU001039")
                    R!AU001041.Value = .Item("AU001041")
                    R!AU001042.Value = .Item("AU001042")
                    R!AU001052.Value = .Item("AU001052")
                    R!AU001053.Value = .Item("AU001053")
                    R!AU001054.Value = .Item("AU001054")
                    R!AU001055.Value = .Item("AU001055")
                    R!AU001056.Value = .Item("AU001056")
                    R!AU001057.Value = .Item("AU001057")
                    R!AU001058.Value = .Item("AU001058")
                    R!AU001059.Value = .Item("AU001059")
                    R!AU001060.Value = .Item("AU001060")
                    R!AU001061.Value = .Item("AU001061")
                    R!AU001062.Value = .Item("AU001062")
                    R!AU001071.Value = .Item("AU001071")
                    R!AU001072.Value = .Item("AU001072")
                    R!AU001073.Value = .Item("AU001073")
                    R!AU001101.Value = .Item("AU001101")
                    R!AU001102.Value = .Item("AU001102")
                    R!AU001103.Value = .Item("AU001103")
                    R!AU001104.Value = .Item("AU001104")
                    R!AU001105.Value = .Item("AU001105")
                    R!AU001106.Value = .Item("AU001106")
                    R!AU001107.Value = .Item("AU001107")
                    R!AU001108.Value = .Item("AU001108")
                    R!AU001131.Value = .Item("AU001131")
                    R!AU001132.Value = .Item("AU001132")
                    R!AU001133.Value = .Item("AU001133")
                    R!AU001134.Value = .Item("AU001134")
                    R!AU001135.Value = .Item("AU001135")
                    R!AU001136.Value = .Item("AU001136")
                    R!AU001137.Value = .Item("AU001137")
                    R!AU001138.Value = .Item("AU001138")
                    ' Commits the H row.
                    R.Update()
                End If
                ' Advances once per DataRow, deleted or not.
                pgbTempo.Value = pgbTempo.Value + 1
                Application.DoEvents()
            End With
        Next
        ' Closing is required before R is reopened on L.
        R.Close()

        ' L is the last child table: the rows stored under this ID are removed, then the current
        ' ones are inserted.
        If lblID.Text <> "0" Then
            basModulo.Base.Execute(basModulo.strDELETE("SQL") & "L WHERE ID=" & lblID.Text & "")
        End If

        ' Resets the bar with L's row count as its Maximum.
        pgbTempo.Maximum = dsL.Tables("L").Rows.Count
        pgbTempo.Value = pgbTempo.Minimum

        ' Opened unfiltered as the insert target for L.
        R.Open("SELECT * FROM L", basModulo.Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        For i = 0 To dsL.Tables("L").Rows.Count - 1
            With dsL.Tables("L").Rows(i)
                ' Rows marked Deleted are skipped, so they do not come back after the delete
                ' above.
                If Not .RowState = DataRowState.Deleted Then
                    R.AddNew()
                    ' Stamps ID and company code on each L row; the other columns are copied by
                    ' name from the DataRow.
                    R!ID.Value = CLng(lblID.Text)
                    R!CodiceAZ.Value = basModulo.CodAnaAzienda
                    R!PROGRESSIVO.Value = .Item("PROGRESSIVO")
                    R!CF.Value = .Item("CF")
                    R!MODULO.Value = .Item("MODULO")
                    R!LB001001.Value = .Item("LB001001")
                    R!LB001002.Value = .Item("LB001002")
                    R!LB001003.Value = .Item("LB001003")
                    R!LB001004.Value = .Item("LB001004")
                    R!LB001005.Value = .Item("LB001005")
                    R!LB001006.Value = .Item("LB001006")
                    R!LB001007.Value = .Item("LB001007")
                    R!LB001008.Value = .Item("LB001008")
                    R!LB001009.Value = .Item("LB001009")
                    R!LB001010.Value = .Item("LB001010")
                    R!LB001011.Value = .Item("LB001011")
                    R!LB001012.Value = .Item("LB001012")
                    R!LB001013.Value = .Item("LB001013")
                    R!LB001014.Value = .Item("LB001014")
                    R!LB001015.Value = .Item("LB001015")
                    R!LB001016.Value = .Item("LB001016")
                    R!LB001101.Value = .Item("LB001101")
                    R!LB001102.Value = .Item("LB001102")
                    R!LB001103.Value = .Item("LB001103")
                    R!LB001104.Value = .Item("LB001104")
                    R!LB001105.Value = .Item("LB001105")
                    R!LB001106.Value = .Item("LB001106")
                    R!LB001107.Value = .Item("LB001107")
                    R!LB001108.Value = .Item("LB001108")
                    R!LB001109.Value = .Item("LB001109")
                    R!LB001110.Value = .Item("LB001110")
                    R!LB001111.Value = .Item("LB001111")
                    R!LB001112.Value = .Item("LB001112")
                    R!LB001113.Value = .Item("LB001113")
                    R!LB001114.Value = .Item("LB001114")
                    R!LB001115.Value = .Item("LB001115")
                    R!LB001116.Value = .Item("LB001116")
                    R!LB001201.Value = .Item("LB001201")
                    R!LB001202.Value = .Item("LB001202")
                    R!LB001203.Value = .Item("LB001203")
                    R!LB001204.Value = .Item("LB001204")
                    R!LB001205.Value = .Item("LB001205")
                    R!LB001206.Value = .Item("LB001206")
                    R!LB001207.Value = .Item("LB001207")
                    R!LB001208.Value = .Item("LB001208")
                    R!LB001209.Value = .Item("LB001209")
                    R!LB001210.Value = .Item("LB001210")
                    R!LB001211.Value = .Item("LB001211")
                    R!LB001212.Value = .Item("LB001212")
                    R!LB001213.Value = .Item("LB001213")
                    R!LB001214.Value = .Item("LB001214")
                    R!LB001215.Value = .Item("LB001215")
                    R!LB001216.Value = .Item("LB001216")
                    R!LB001301.Value = .Item("LB001301")
                    R!LB001302.Value = .Item("LB001302")
                    R!LB001303.Value = .Item("LB001303")
                    R!LB001304.Value = .Item("LB001304")
                    R!LB001305.Value = .Item("LB001305")
                    R!LB001306.Value = .Item("LB001306")
                    R!LB001307.Value = .Item("LB001307")
                    R!LB001308.Value = .Item("LB001308")
                    R!LB001309.Value = .Item("LB001309")
                    R!LB001310.Value = .Item("LB001310")
                    R!LB001311.Value = .Item("LB001311")
                    R!LB001312.Value = .Item("LB001312")
                    R!LB001313.Value = .Item("LB001313")
                    R!LB001314.Value = .Item("LB001314")
                    R!LB001315.Value = .Item("LB001315")
                    R!LB001316.Value = .Item("LB001316")
                    R!LB001401.Value = .Item("LB001401")
                    R!LB001402.Value = .Item("LB001402")
                    R!LB001403.Value = .Item("LB001403")
                    R!LB001404.Value = .Item("LB001404")
                    R!LB001405.Value = .Item("LB001405")
                    R!LB001406.Value = .Item("LB001406")
                    R!LB001407.Value = .Item("LB001407")
                    R!LB001408.Value = .Item("LB001408")
                    R!LB001409.Value = .Item("LB001409")
                    R!LB001410.Value = .Item("LB001410")
                    R!LB001411.Value = .Item("LB001411")
                    R!LB001412.Value = .Item("LB001412")
                    R!LB001413.Value = .Item("LB001413")
                    R!LB001414.Value = .Item("LB001414")
                    R!LB001415.Value = .Item("LB001415")
                    R!LB001416.Value = .Item("LB001416")
                    ' Commits the L row.
                    R.Update()
                End If
                ' One step per DataRow, so the bar ends at L's row count.
                pgbTempo.Value = pgbTempo.Value + 1
                Application.DoEvents()
            End With
        Next
        ' This is the last Close; R is not opened again in this method.
        R.Close()

        ' The progress controls are hidden only on the normal path. The error handler does not
        ' hide them, so after a handled error they can stay visible.
        stbPanelLeftTempo.Visible = False
        pgbTempo.Visible = False
        ' Restores the default cursor now that all sections have run.
        Cursor.Current = Cursors.Default

        ' Re-enables the form, undoing the disable done at the start.
        Me.Enabled = True
        ' Processes pending messages so the re-enabled form and hidden progress controls repaint
        ' before control returns to the caller.
        Application.DoEvents()
        ' Exit Sub keeps a successful run from falling into the error handler below.
        Exit Sub

' Reached from any failing statement in the method. The handler does not close R, so a recordset
' open at the time of the error stays open.
ERR_cmdSalva_Click:
        ' The handler restores the cursor and re-enables the form while GestioneERRORE is shown.
        ' The form is disabled again before Resume Next, because the method may still run several
        ' more sections.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' GestioneERRORE is given the error number, the description and a label made from the form
        ' caption plus " Salva". Any answer other than "N" resumes the save. "N" falls through to
        ' End, which stops the whole application at once, so no later section runs.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Salva") <> "N" Then
            Me.Enabled = False
            ' Resume Next continues with the statement after the one that failed, not with the
            ' next section. For example, a failed Update in G1 continues with that loop's progress
            ' step and then the next row.
            Resume Next
        End If
        End
    End Sub

End Class
