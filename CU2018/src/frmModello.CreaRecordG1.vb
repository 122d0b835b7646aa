' Adds one new row to the G1 table of the dsG1 data set and fills it from values kept in basModulo
' and on this form. The caller supplies the PROGRESSIVO and MODULO values. ID comes from the lblID
' label, CodiceAz and CF come from basModulo, and each DB001 column takes the basModulo member of
' the same name. Once the row is filled, the lblNG counter on the form goes up by one. Any runtime
' error goes to GestioneERRORE, whose answer decides whether the code carries on at the next
' statement or the program stops.
Partial Class frmModello
    Inherits System.Windows.Forms.Form

#Region "Variabili"

#End Region

#Region "Function"

    ''' <summary>
    ''' Creates exactly one G1 row per call and returns nothing. The two parameters are copied
    ''' unchanged into PROGRESSIVO and MODULO, so uniqueness or ordering of those values is up to
    ''' the caller. All other data must already be loaded into basModulo and lblID before the call,
    ''' because this method only copies what is there at that moment.
    ''' </summary>
    Public Sub CreaRecordG1(ByVal crg1Progressivo As Long, ByVal crg1Modulo As Long)
        ' Unstructured error handling covers the whole method. Any failed statement, from the
        ' table lookup to the final counter update, jumps to errCreaRecordG1 rather than throwing
        ' to the caller.
        On Error GoTo errCreaRecordG1

        Dim myRowG1 As DataRow
        ' NewRow builds a row with the G1 table's schema and default column values, but the row is
        ' not yet part of the table. The table name "G1" must exist in dsG1, otherwise
        ' Tables("G1") yields Nothing and the call fails into the handler.
        myRowG1 = dsG1.Tables("G1").NewRow
        ' The row is put into the table before any value is set. If a later assignment fails and
        ' the handler resumes, the row stays in the table with whatever columns were filled up to
        ' that point plus the remaining ones that succeed.
        dsG1.Tables("G1").Rows.Add(myRowG1)

        ' BeginEdit holds the following assignments as a proposed version of the row. EndEdit then
        ' commits them together, so row-change events and constraint checks happen once at the end
        ' instead of after each of the roughly 230 assignments.
        myRowG1.BeginEdit()
        ' The ID is read from the label's text at call time. An empty or non-numeric label makes
        ' CLng raise, which goes to the error handler. If that handler resumes, the ID column
        ' keeps its default value.
        myRowG1.Item("ID") = CLng(lblID.Text)
        myRowG1.Item("PROGRESSIVO") = crg1Progressivo
        myRowG1.Item("CodiceAz") = basModulo.CodAnaAzienda
        ' CF takes element 1 of basModulo.Dato. That array must hold at least two elements (index
        ' 0 and 1) when this runs, or the index raises into the handler.
        myRowG1.Item("CF") = basModulo.Dato(1)
        myRowG1.Item("MODULO") = crg1Modulo
        ' From here to EndEdit, each column is set from the basModulo member with exactly the same
        ' name. The numbers are not contiguous: 012–020, 037–050 and similar ranges are skipped.
        ' To add or remove a field, the G1 column and the basModulo member must change together,
        ' and a line must be added or removed here. A column named here but missing from the table
        ' raises an error for that line only, because of Resume Next.
        myRowG1.Item("DB001001") = basModulo.DB001001
        myRowG1.Item("DB001002") = basModulo.DB001002
        myRowG1.Item("DB001003") = basModulo.DB001003
        myRowG1.Item("DB001004") = basModulo.DB001004
        myRowG1.Item("DB001005") = basModulo.DB001005
        myRowG1.Item("DB001006") = basModulo.DB001006
        myRowG1.Item("DB001007") = basModulo.DB001007
        myRowG1.Item("DB001008") = basModulo.DB001008
        myRowG1.Item("DB001009") = basModulo.DB001009
        myRowG1.Item("DB001010") = basModulo.DB001010
        myRowG1.Item("DB001011") = basModulo.DB001011
        myRowG1.Item("DB001021") = basModulo.DB001021
        myRowG1.Item("DB001022") = basModulo.DB001022
        myRowG1.Item("DB001023") = basModulo.DB001023
        myRowG1.Item("DB001024") = basModulo.DB001024
        myRowG1.Item("DB001025") = basModulo.DB001025
        myRowG1.Item("DB001026") = basModulo.DB001026
        myRowG1.Item("DB001027") = basModulo.DB001027
        myRowG1.Item("DB001028") = basModulo.DB001028
        myRowG1.Item("DB001029") = basModulo.DB001029
        myRowG1.Item("DB001030") = basModulo.DB001030
        myRowG1.Item("DB001031") = basModulo.DB001031
        myRowG1.Item("DB001032") = basModulo.DB001032
        myRowG1.Item("DB001033") = basModulo.DB001033
        myRowG1.Item("DB001034") = basModulo.DB001034
        myRowG1.Item("DB001035") = basModulo.DB001035
        myRowG1.Item("DB001036") = basModulo.DB001036
        myRowG1.Item("DB001051") = basModulo.DB001051
        myRowG1.Item("DB001052") = basModulo.DB001052
        myRowG1.Item("DB001053") = basModulo.DB001053
        myRowG1.Item("DB001054") = basModulo.DB001054
        myRowG1.Item("DB001055") = basModulo.DB001055
        myRowG1.Item("DB001061") = basModulo.DB001061
        myRowG1.Item("DB001062") = basModulo.DB001062
        myRowG1.Item("DB001063") = basModulo.DB001063
        myRowG1.Item("DB001064") = basModulo.DB001064
        myRowG1.Item("DB001071") = basModulo.DB001071
        myRowG1.Item("DB001072") = basModulo.DB001072
        myRowG1.Item("DB001073") = basModulo.DB001073
        myRowG1.Item("DB001074") = basModulo.DB001074
        myRowG1.Item("DB001075") = basModulo.DB001075
        myRowG1.Item("DB001081") = basModulo.DB001081
        myRowG1.Item("DB001082") = basModulo.DB001082
        myRowG1.Item("DB001083") = basModulo.DB001083
        myRowG1.Item("DB001084") = basModulo.DB001084
        myRowG1.Item("DB001085") = basModulo.DB001085
        myRowG1.Item("DB001091") = basModulo.DB001091
        myRowG1.Item("DB001092") = basModulo.DB001092
        myRowG1.Item("DB001093") = basModulo.DB001093
        myRowG1.Item("DB001094") = basModulo.DB001094
        myRowG1.Item("DB001101") = basModulo.DB001101
        myRowG1.Item("DB001102") = basModulo.DB001102
        myRowG1.Item("DB001106") = basModulo.DB001106
        myRowG1.Item("DB001107") = basModulo.DB001107
        myRowG1.Item("DB001111") = basModulo.DB001111
        myRowG1.Item("DB001112") = basModulo.DB001112
        myRowG1.Item("DB001121") = basModulo.DB001121
        myRowG1.Item("DB001122") = basModulo.DB001122
        myRowG1.Item("DB001123") = basModulo.DB001123
        myRowG1.Item("DB001124") = basModulo.DB001124
        myRowG1.Item("DB001125") = basModulo.DB001125
        myRowG1.Item("DB001126") = basModulo.DB001126
        myRowG1.Item("DB001127") = basModulo.DB001127
        myRowG1.Item("DB001128") = basModulo.DB001128
        myRowG1.Item("DB001131") = basModulo.DB001131
        myRowG1.Item("DB001132") = basModulo.DB001132
        myRowG1.Item("DB001133") = basModulo.DB001133
        myRowG1.Item("DB001141") = basModulo.DB001141
        myRowG1.Item("DB001142") = basModulo.DB001142
        myRowG1.Item("DB001143") = basModulo.DB001143
        myRowG1.Item("DB001151") = basModulo.DB001151
        myRowG1.Item("DB001152") = basModulo.DB001152
        myRowG1.Item("DB001153") = basModulo.DB001153
        myRowG1.Item("DB001161") = basModulo.DB001161
        myRowG1.Item("DB001162") = basModulo.DB001162
        myRowG1.Item("DB001163") = basModulo.DB001163
        myRowG1.Item("DB001164") = basModulo.DB001164
        myRowG1.Item("DB001165") = basModulo.DB001165
        myRowG1.Item("DB001166") = basModulo.DB001166
        myRowG1.Item("DB001167") = basModulo.DB001167
        myRowG1.Item("DB001261") = basModulo.DB001261
        myRowG1.Item("DB001262") = basModulo.DB001262
        myRowG1.Item("DB001263") = basModulo.DB001263
        myRowG1.Item("DB001264") = basModulo.DB001264
        myRowG1.Item("DB001271") = basModulo.DB001271
        myRowG1.Item("DB001272") = basModulo.DB001272
        myRowG1.Item("DB001273") = basModulo.DB001273
        myRowG1.Item("DB001274") = basModulo.DB001274
        myRowG1.Item("DB001275") = basModulo.DB001275
        myRowG1.Item("DB001281") = basModulo.DB001281
        myRowG1.Item("DB001282") = basModulo.DB001282
        myRowG1.Item("DB001283") = basModulo.DB001283
        myRowG1.Item("DB001284") = basModulo.DB001284
        myRowG1.Item("DB001285") = basModulo.DB001285
        myRowG1.Item("DB001291") = basModulo.DB001291
        myRowG1.Item("DB001292") = basModulo.DB001292
        myRowG1.Item("DB001293") = basModulo.DB001293
        myRowG1.Item("DB001294") = basModulo.DB001294
        myRowG1.Item("DB001301") = basModulo.DB001301
        myRowG1.Item("DB001302") = basModulo.DB001302
        myRowG1.Item("DB001306") = basModulo.DB001306
        myRowG1.Item("DB001307") = basModulo.DB001307
        myRowG1.Item("DB001311") = basModulo.DB001311
        myRowG1.Item("DB001312") = basModulo.DB001312
        myRowG1.Item("DB001321") = basModulo.DB001321
        myRowG1.Item("DB001322") = basModulo.DB001322
        myRowG1.Item("DB001323") = basModulo.DB001323
        myRowG1.Item("DB001324") = basModulo.DB001324
        myRowG1.Item("DB001325") = basModulo.DB001325
        myRowG1.Item("DB001326") = basModulo.DB001326
        myRowG1.Item("DB001327") = basModulo.DB001327
        myRowG1.Item("DB001328") = basModulo.DB001328
        myRowG1.Item("DB001331") = basModulo.DB001331
        myRowG1.Item("DB001332") = basModulo.DB001332
        myRowG1.Item("DB001333") = basModulo.DB001333
        myRowG1.Item("DB001341") = basModulo.DB001341
        myRowG1.Item("DB001342") = basModulo.DB001342
        myRowG1.Item("DB001343") = basModulo.DB001343
        myRowG1.Item("DB001344") = basModulo.DB001344
        myRowG1.Item("DB001345") = basModulo.DB001345
        myRowG1.Item("DB001346") = basModulo.DB001346
        myRowG1.Item("DB001347") = basModulo.DB001347
        myRowG1.Item("DB001348") = basModulo.DB001348
        myRowG1.Item("DB001349") = basModulo.DB001349
        myRowG1.Item("DB001350") = basModulo.DB001350
        myRowG1.Item("DB001351") = basModulo.DB001351
        myRowG1.Item("DB001352") = basModulo.DB001352
        myRowG1.Item("DB001361") = basModulo.DB001361
        myRowG1.Item("DB001362") = basModulo.DB001362
        myRowG1.Item("DB001363") = basModulo.DB001363
        myRowG1.Item("DB001364") = basModulo.DB001364
        myRowG1.Item("DB001365") = basModulo.DB001365
        myRowG1.Item("DB001366") = basModulo.DB001366
        myRowG1.Item("DB001367") = basModulo.DB001367
        myRowG1.Item("DB001368") = basModulo.DB001368
        myRowG1.Item("DB001369") = basModulo.DB001369
        myRowG1.Item("DB001370") = basModulo.DB001370
        myRowG1.Item("DB001371") = basModulo.DB001371
        myRowG1.Item("DB001372") = basModulo.DB001372
        myRowG1.Item("DB001373") = basModulo.DB001373
        myRowG1.Item("DB001374") = basModulo.DB001374
        myRowG1.Item("DB001375") = basModulo.DB001375
        myRowG1.Item("DB001376") = basModulo.DB001376
        myRowG1.Item("DB001377") = basModulo.DB001377
        myRowG1.Item("DB001378") = basModulo.DB001378
        myRowG1.Item("DB001391") = basModulo.DB001391
        myRowG1.Item("DB001392") = basModulo.DB001392
        myRowG1.Item("DB001393") = basModulo.DB001393
        myRowG1.Item("DB001394") = basModulo.DB001394
        myRowG1.Item("DB001395") = basModulo.DB001395
        myRowG1.Item("DB001396") = basModulo.DB001396
        myRowG1.Item("DB001397") = basModulo.DB001397
        myRowG1.Item("DB001398") = basModulo.DB001398
        myRowG1.Item("DB001399") = basModulo.DB001399
        myRowG1.Item("DB001411") = basModulo.DB001411
        myRowG1.Item("DB001412") = basModulo.DB001412
        myRowG1.Item("DB001413") = basModulo.DB001413
        myRowG1.Item("DB001414") = basModulo.DB001414
        myRowG1.Item("DB001415") = basModulo.DB001415
        myRowG1.Item("DB001416") = basModulo.DB001416
        myRowG1.Item("DB001417") = basModulo.DB001417
        myRowG1.Item("DB001418") = basModulo.DB001418
        myRowG1.Item("DB001419") = basModulo.DB001419
        myRowG1.Item("DB001420") = basModulo.DB001420
        myRowG1.Item("DB001421") = basModulo.DB001421
        myRowG1.Item("DB001422") = basModulo.DB001422
        myRowG1.Item("DB001423") = basModulo.DB001423
        myRowG1.Item("DB001424") = basModulo.DB001424
        myRowG1.Item("DB001425") = basModulo.DB001425
        myRowG1.Item("DB001426") = basModulo.DB001426
        myRowG1.Item("DB001427") = basModulo.DB001427
        myRowG1.Item("DB001431") = basModulo.DB001431
        myRowG1.Item("DB001432") = basModulo.DB001432
        myRowG1.Item("DB001433") = basModulo.DB001433
        myRowG1.Item("DB001434") = basModulo.DB001434
        myRowG1.Item("DB001435") = basModulo.DB001435
        myRowG1.Item("DB001436") = basModulo.DB001436
        myRowG1.Item("DB001437") = basModulo.DB001437
        myRowG1.Item("DB001438") = basModulo.DB001438
        myRowG1.Item("DB001439") = basModulo.DB001439
        myRowG1.Item("DB001440") = basModulo.DB001440
        myRowG1.Item("DB001441") = basModulo.DB001441
        myRowG1.Item("DB001442") = basModulo.DB001442
        myRowG1.Item("DB001443") = basModulo.DB001443
        myRowG1.Item("DB001444") = basModulo.DB001444
        myRowG1.Item("DB001455") = basModulo.DB001455
        myRowG1.Item("DB001456") = basModulo.DB001456
        myRowG1.Item("DB001457") = basModulo.DB001457
        myRowG1.Item("DB001458") = basModulo.DB001458
        myRowG1.Item("DB001459") = basModulo.DB001459
        myRowG1.Item("DB001460") = basModulo.DB001460
        myRowG1.Item("DB001461") = basModulo.DB001461
        myRowG1.Item("DB001462") = basModulo.DB001462
        myRowG1.Item("DB001463") = basModulo.DB001463
        myRowG1.Item("DB001464") = basModulo.DB001464
        myRowG1.Item("DB001465") = basModulo.DB001465
        myRowG1.Item("DB001466") = basModulo.DB001466
        myRowG1.Item("DB001467") = basModulo.DB001467
        myRowG1.Item("DB001468") = basModulo.DB001468
        myRowG1.Item("DB001469") = basModulo.DB001469
        myRowG1.Item("DB001470") = basModulo.DB001470
        myRowG1.Item("DB001471") = basModulo.DB001471
        myRowG1.Item("DB001472") = basModulo.DB001472
        myRowG1.Item("DB001473") = basModulo.DB001473
        myRowG1.Item("DB001474") = basModulo.DB001474
        myRowG1.Item("DB001475") = basModulo.DB001475
        myRowG1.Item("DB001476") = basModulo.DB001476
        myRowG1.Item("DB001477") = basModulo.DB001477
        myRowG1.Item("DB001478") = basModulo.DB001478
        myRowG1.Item("DB001481") = basModulo.DB001481
        myRowG1.Item("DB001482") = basModulo.DB001482
        myRowG1.Item("DB001483") = basModulo.DB001483
        myRowG1.Item("DB001484") = basModulo.DB001484
        myRowG1.Item("DB001485") = basModulo.DB001485
        myRowG1.Item("DB001486") = basModulo.DB001486
        myRowG1.Item("DB001487") = basModulo.DB001487
        myRowG1.Item("DB001488") = basModulo.DB001488
        ' These two names break the all-digit pattern and are used as they stand, both in the
        ' column name and in the basModulo member name.
        myRowG1.Item("DB001A89") = basModulo.DB001A89
        myRowG1.Item("DB001B89") = basModulo.DB001B89
        myRowG1.Item("DB001490") = basModulo.DB001490
        myRowG1.Item("DB001491") = basModulo.DB001491
        myRowG1.Item("DB001492") = basModulo.DB001492
        myRowG1.Item("DB001496") = basModulo.DB001496
        myRowG1.Item("DB001497") = basModulo.DB001497
        myRowG1.Item("DB001498") = basModulo.DB001498
        myRowG1.Item("DB001499") = basModulo.DB001499
        myRowG1.Item("DB001500") = basModulo.DB001500
        myRowG1.Item("DB001501") = basModulo.DB001501

        ' Commits the proposed values to the row's current version. A constraint violation that
        ' only shows up at commit time raises here and goes to the handler.
        myRowG1.EndEdit()

        ' Counts created rows on the form by reading the label as an integer and writing it back
        ' one higher. For example, "3" becomes 4, which is stored back as the text "4". This line
        ' also runs after errors that the handler resumes past, so the count includes rows that
        ' were only partly filled. An empty label makes CInt raise.
        lblNG.Text = CInt(lblNG.Text) + 1

        ' Leaves the method on the normal path so execution does not fall through into the error
        ' block below.
        Exit Sub
errCreaRecordG1:
        ' The context passed to GestioneERRORE is the form caption followed by " - CreaRecordG1".
        ' Any answer other than "N" resumes at the statement after the one that failed, so the
        ' rest of the row is still filled. An answer of "N" reaches the End statement, which
        ' terminates the whole application at once, not just this method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG1", False) <> "N" Then Resume Next
        End

    End Sub

#End Region

End Class
