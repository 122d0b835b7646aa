Imports CU2018.basRegistroAccessi
Imports CU2018.basVirtualKey
Imports System.Threading.Thread
Imports System.Globalization.CultureInfo
Imports System.ComponentModel
Imports CU2018.basAggiungiQuadro
Imports CU2018.basEliminaQuadro
Imports ControlliTelematici.devControlliTelematici
Imports ControlliTelematici.devPb
Imports RegistrazioneCU2018.devFunzioni
Imports RegistrazioneCU2018.devDec

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the form-level stored values of each certificate section into that section's
    ''' controls. A section is filled only when its chkQuadro box is ticked. Controls of unticked
    ''' sections are not touched or reset here, so they keep whatever they held before. Sections are
    ''' filled in a fixed order: L, H, G, F, F2, F3, then the annotations. After a stopping error,
    ''' that order decides which sections were loaded.
    ''' </summary>
    Private Sub RiempiCampiGHL()
        ' Any failing assignment below jumps to Errore_Form_Load. Because the handler can Resume
        ' Next, one value a control rejects can cost only that single field while the rest of the
        ' sections still load.
        On Error GoTo Errore_Form_Load

        ' Section L holds five rows of the same sixteen fields, named LB0010nn and LB0011nn
        ' through LB0014nn. In each row, 02 to 04 and 16 are check boxes, 06 to 13 are set through
        ' Text, and 01, 05, 14 and 15 through Value. A field added to one row has to use the same
        ' property as its counterparts in the other rows.
        If chkQuadroL.Checked = True Then

            ' Row one of five. Control and field share the digits after their prefix: LB001, then
            ' the row digit 0, then a two-digit position. Position 05 of this row is therefore
            ' txtLB001005, fed from LB001005, and the same position in row three is txtLB001205.
            txtLB001001.Value = LB001001
            ' Positions 02, 03 and 04 are three independent check boxes. Nothing in this fill
            ' makes them exclusive, so a stored row with two of them set shows both ticked,
            ' exactly as stored.
            chkLB001002.Checked = LB001002
            chkLB001003.Checked = LB001003
            chkLB001004.Checked = LB001004
            txtLB001005.Value = LB001005
            ' Positions 06 to 13 form one unbroken run of Text assignments. Positions 14 and 15
            ' switch back to Value, and position 16 closes the row as a check box.
            txtLB001006.Text = LB001006
            txtLB001007.Text = LB001007
            txtLB001008.Text = LB001008
            txtLB001009.Text = LB001009
            txtLB001010.Text = LB001010
            txtLB001011.Text = LB001011
            txtLB001012.Text = LB001012
            txtLB001013.Text = LB001013
            txtLB001014.Value = LB001014
            txtLB001015.Value = LB001015
            ' Position 16 is the last of each row. The next row starts again at position 01 with
            ' the row digit raised by one, so row one ends at LB001016 and row two begins at
            ' LB001101.
            chkLB001016.Checked = LB001016

            ' Row two, row digit 1. As a naming example, position 09 here is txtLB001109 from
            ' LB001109, and the same position in row five is txtLB001409.
            txtLB001101.Value = LB001101
            chkLB001102.Checked = LB001102
            chkLB001103.Checked = LB001103
            chkLB001104.Checked = LB001104
            txtLB001105.Value = LB001105
            txtLB001106.Text = LB001106
            txtLB001107.Text = LB001107
            txtLB001108.Text = LB001108
            txtLB001109.Text = LB001109
            txtLB001110.Text = LB001110
            txtLB001111.Text = LB001111
            txtLB001112.Text = LB001112
            txtLB001113.Text = LB001113
            txtLB001114.Value = LB001114
            txtLB001115.Value = LB001115
            chkLB001116.Checked = LB001116

            ' Row three, row digit 2. Rows are filled strictly one after another. If the handler
            ' answers "N" during this row, rows four and five keep whatever they showed before the
            ' call.
            txtLB001201.Value = LB001201
            chkLB001202.Checked = LB001202
            chkLB001203.Checked = LB001203
            chkLB001204.Checked = LB001204
            txtLB001205.Value = LB001205
            txtLB001206.Text = LB001206
            txtLB001207.Text = LB001207
            txtLB001208.Text = LB001208
            txtLB001209.Text = LB001209
            txtLB001210.Text = LB001210
            txtLB001211.Text = LB001211
            txtLB001212.Text = LB001212
            txtLB001213.Text = LB001213
            txtLB001214.Value = LB001214
            txtLB001215.Value = LB001215
            chkLB001216.Checked = LB001216

            ' Row four, row digit 3. Position 14 is txtLB001314 from LB001314, set through Value
            ' like position 14 in every other row.
            txtLB001301.Value = LB001301
            chkLB001302.Checked = LB001302
            chkLB001303.Checked = LB001303
            chkLB001304.Checked = LB001304
            txtLB001305.Value = LB001305
            txtLB001306.Text = LB001306
            txtLB001307.Text = LB001307
            txtLB001308.Text = LB001308
            txtLB001309.Text = LB001309
            txtLB001310.Text = LB001310
            txtLB001311.Text = LB001311
            txtLB001312.Text = LB001312
            txtLB001313.Text = LB001313
            txtLB001314.Value = LB001314
            txtLB001315.Value = LB001315
            chkLB001316.Checked = LB001316

            ' Row five, row digit 4, is the last row. This fill has no LB0015nn row, so a sixth
            ' row would need new fields and new controls as well as a new block here.
            txtLB001401.Value = LB001401
            chkLB001402.Checked = LB001402
            chkLB001403.Checked = LB001403
            chkLB001404.Checked = LB001404
            txtLB001405.Value = LB001405
            txtLB001406.Text = LB001406
            txtLB001407.Text = LB001407
            txtLB001408.Text = LB001408
            txtLB001409.Text = LB001409
            txtLB001410.Text = LB001410
            txtLB001411.Text = LB001411
            txtLB001412.Text = LB001412
            txtLB001413.Text = LB001413
            txtLB001414.Value = LB001414
            txtLB001415.Value = LB001415
            chkLB001416.Checked = LB001416

        End If

        ' Section H is filled from the AU fields. The numbers are not continuous (there is no 022
        ' to 028, 031 or 040, for example), so only the numbers listed here have controls loaded.
        If chkQuadroH.Checked = True Then

            ' Section H opens with a combo. Unlike cmbAU001006 below, this combo gets no Nothing
            ' guard, so it is assigned whatever AU001001 holds.
            cmbAU001001.SelectedValue = AU001001
            txtAU001002.Text = AU001002
            chkAU001003.Checked = AU001003
            ' txtAU001004 and txtAU001005 here, and txtAU001007 after the guarded combo, are the
            ' three inputs of the net-amount KeyUp handler. Setting their Value in code raises no
            ' key event, so loading them does not run that calculation.
            txtAU001004.Value = AU001004
            txtAU001005.Value = AU001005
            ' Unlike every other combo here, cmbAU001006 is assigned only when AU001006 differs
            ' from Nothing, the default value of its type. When it equals Nothing, the combo keeps
            ' the selection it already had instead of being set.
            If AU001006 <> Nothing Then cmbAU001006.SelectedValue = AU001006
            txtAU001007.Value = AU001007
            ' txtAU001008 takes its own stored field and is not recomputed from the three inputs.
            ' With stored 1000, 200 and 50 and a stored net of 800, the box shows 800. It changes
            ' to 750 only when the user releases a key in one of the three input boxes.
            txtAU001008.Value = AU001008
            txtAU001009.Value = AU001009
            txtAU001010.Value = AU001010
            txtAU001011.Value = AU001011
            txtAU001012.Value = AU001012
            txtAU001013.Value = AU001013
            txtAU001014.Value = AU001014
            txtAU001015.Value = AU001015
            txtAU001016.Value = AU001016
            txtAU001017.Value = AU001017
            txtAU001018.Value = AU001018
            txtAU001019.Value = AU001019
            txtAU001020.Value = AU001020
            txtAU001021.Value = AU001021
            ' AU001029, 030 and 032 go through Text in the middle of a run of Value assignments.
            ' 031 has no control here, so the numbering goes straight from 030 to 032.
            txtAU001029.Text = AU001029
            txtAU001030.Text = AU001030
            txtAU001032.Text = AU001032
            ' cmbAU001033 has no Nothing guard, unlike cmbAU001006, so it is assigned whatever
            ' AU001033 holds.
            cmbAU001033.SelectedValue = AU001033
            txtAU001034.Value = AU001034
            txtAU001035.Value = AU001035
            ' chkAU001036 and chkAU001003 are the only check boxes in this H block. Every other
            ' position is a combo, a Text or a Value.
            chkAU001036.Checked = AU001036
            txtAU001037.Value = AU001037
            txtAU001038.Value = AU001038
            txtAU001039.Value = AU001039
            txtAU001041.Value = AU001041
            txtAU001042.Value = AU001042
            ' After AU001042 the numbering jumps to 052, which goes through Text. Positions 053 to
            ' 062 then form a continuous run of ten Value assignments.
            txtAU001052.Text = AU001052
            txtAU001053.Value = AU001053
            txtAU001054.Value = AU001054
            txtAU001055.Value = AU001055
            txtAU001056.Value = AU001056
            txtAU001057.Value = AU001057
            txtAU001058.Value = AU001058
            txtAU001059.Value = AU001059
            txtAU001060.Value = AU001060
            txtAU001061.Value = AU001061
            txtAU001062.Value = AU001062
            ' AU001071, 072 and 073 all go through Text. After them the numbering moves into the
            ' 1nn range: 101 and 105 go through Text, while 102 to 104 and 106 to 108 go through
            ' Value.
            txtAU001071.Text = AU001071
            txtAU001072.Text = AU001072
            txtAU001073.Text = AU001073
            txtAU001101.Text = AU001101
            txtAU001102.Value = AU001102
            txtAU001103.Value = AU001103
            txtAU001104.Value = AU001104
            txtAU001105.Text = AU001105
            txtAU001106.Value = AU001106
            txtAU001107.Value = AU001107
            txtAU001108.Value = AU001108
            ' The H block ends with eight consecutive Value positions, 131 to 138. Nothing between
            ' 108 and 131 is loaded.
            txtAU001131.Value = AU001131
            txtAU001132.Value = AU001132
            txtAU001133.Value = AU001133
            txtAU001134.Value = AU001134
            txtAU001135.Value = AU001135
            txtAU001136.Value = AU001136
            txtAU001137.Value = AU001137
            txtAU001138.Value = AU001138

        End If

        ' Section G is filled from the DB fields. Combos take SelectedValue, so a stored code is
        ' matched against each combo's value list, not against its displayed text.
        If chkQuadroG.Checked = True Then
            ' Section G starts with seven Value positions, 001 to 007. Two Text positions, 008 and
            ' 009, follow before the first check box and the first combo.
            txtDB001001.Value = DB001001
            txtDB001002.Value = DB001002
            txtDB001003.Value = DB001003
            txtDB001004.Value = DB001004
            txtDB001005.Value = DB001005
            txtDB001006.Value = DB001006
            txtDB001007.Value = DB001007
            txtDB001008.Text = DB001008
            txtDB001009.Text = DB001009
            chkDB001010.Checked = DB001010
            ' A combo given a code that is not in its list does not match any entry. If the
            ' control raises an error instead, the handler decides whether filling continues.
            cmbDB001011.SelectedValue = DB001011
            ' After the combo at 011 the numbering jumps to 021. Positions 021 to 036 are sixteen
            ' consecutive Values.
            txtDB001021.Value = DB001021
            txtDB001022.Value = DB001022
            txtDB001023.Value = DB001023
            txtDB001024.Value = DB001024
            txtDB001025.Value = DB001025
            txtDB001026.Value = DB001026
            txtDB001027.Value = DB001027
            txtDB001028.Value = DB001028
            txtDB001029.Value = DB001029
            txtDB001030.Value = DB001030
            txtDB001031.Value = DB001031
            txtDB001032.Value = DB001032
            txtDB001033.Value = DB001033
            txtDB001034.Value = DB001034
            txtDB001035.Value = DB001035
            txtDB001036.Value = DB001036
            ' cmbDB001051 is followed by two check boxes, 052 and 053. Each is set from its own
            ' field, so both can show ticked together.
            cmbDB001051.SelectedValue = DB001051
            chkDB001052.Checked = DB001052
            chkDB001053.Checked = DB001053
            txtDB001054.Value = DB001054
            txtDB001055.Value = DB001055
            ' The G fields from 061 to 133 form a layout that repeats from 261 to 333, with the
            ' same gaps and the same property at each position. For example, 085 and 285 are both
            ' Text, 123 and 323 are both check boxes, and 125 and 325 are both Text. A position in
            ' this range has a twin two hundred higher with the same shape.
            txtDB001061.Value = DB001061
            txtDB001062.Value = DB001062
            txtDB001063.Value = DB001063
            txtDB001064.Value = DB001064
            txtDB001071.Value = DB001071
            txtDB001072.Value = DB001072
            txtDB001073.Value = DB001073
            txtDB001074.Value = DB001074
            txtDB001075.Value = DB001075
            txtDB001081.Value = DB001081
            txtDB001082.Value = DB001082
            txtDB001083.Value = DB001083
            txtDB001084.Value = DB001084
            ' DB001085 is the only Text position in the 081 to 085 group, and its twin DB001285 is
            ' the same.
            txtDB001085.Text = DB001085
            txtDB001091.Value = DB001091
            txtDB001092.Value = DB001092
            txtDB001093.Value = DB001093
            txtDB001094.Value = DB001094
            txtDB001101.Value = DB001101
            txtDB001102.Value = DB001102
            ' Positions 103 to 105 and 108 to 110 have no controls. The numbering goes 101, 102,
            ' 106, 107, then 111, and the second copy skips the same numbers.
            txtDB001106.Value = DB001106
            txtDB001107.Value = DB001107
            txtDB001111.Value = DB001111
            txtDB001112.Value = DB001112
            txtDB001121.Value = DB001121
            txtDB001122.Value = DB001122
            ' The 121 to 128 group mixes control kinds: 123 and 128 are check boxes, 125 is Text
            ' and the rest are Values. The 321 to 328 group follows the same pattern.
            chkDB001123.Checked = DB001123
            txtDB001124.Value = DB001124
            txtDB001125.Text = DB001125
            txtDB001126.Value = DB001126
            txtDB001127.Value = DB001127
            chkDB001128.Checked = DB001128
            txtDB001131.Value = DB001131
            txtDB001132.Value = DB001132
            txtDB001133.Value = DB001133
            ' The groups starting at 141, 151 and 161 lie outside the repeated layout. The numbers
            ' from 341 onward below hold combo and value pairs instead of copies of these groups.
            txtDB001141.Value = DB001141
            txtDB001142.Value = DB001142
            txtDB001143.Value = DB001143
            txtDB001151.Value = DB001151
            txtDB001152.Value = DB001152
            txtDB001153.Value = DB001153
            txtDB001161.Value = DB001161
            txtDB001162.Value = DB001162
            txtDB001163.Value = DB001163
            txtDB001164.Value = DB001164
            txtDB001165.Value = DB001165
            txtDB001166.Value = DB001166
            txtDB001167.Value = DB001167
            ' This begins the second copy of the 061 to 133 layout. Positions 261 to 264 match 061
            ' to 064 in count and property.
            txtDB001261.Value = DB001261
            txtDB001262.Value = DB001262
            txtDB001263.Value = DB001263
            txtDB001264.Value = DB001264
            txtDB001271.Value = DB001271
            txtDB001272.Value = DB001272
            txtDB001273.Value = DB001273
            txtDB001274.Value = DB001274
            txtDB001275.Value = DB001275
            txtDB001281.Value = DB001281
            txtDB001282.Value = DB001282
            txtDB001283.Value = DB001283
            txtDB001284.Value = DB001284
            txtDB001285.Text = DB001285
            txtDB001291.Value = DB001291
            txtDB001292.Value = DB001292
            txtDB001293.Value = DB001293
            txtDB001294.Value = DB001294
            txtDB001301.Value = DB001301
            txtDB001302.Value = DB001302
            txtDB001306.Value = DB001306
            txtDB001307.Value = DB001307
            txtDB001311.Value = DB001311
            txtDB001312.Value = DB001312
            txtDB001321.Value = DB001321
            txtDB001322.Value = DB001322
            chkDB001323.Checked = DB001323
            txtDB001324.Value = DB001324
            txtDB001325.Text = DB001325
            txtDB001326.Value = DB001326
            txtDB001327.Value = DB001327
            chkDB001328.Checked = DB001328
            txtDB001331.Value = DB001331
            txtDB001332.Value = DB001332
            txtDB001333.Value = DB001333
            ' Positions 341 to 352 alternate combo and value. There are six combos at the odd
            ' positions 341 to 351, and each is followed by its Value at the next even position. A
            ' pair added here keeps that combo-then-value order.
            cmbDB001341.SelectedValue = DB001341
            txtDB001342.Value = DB001342
            cmbDB001343.SelectedValue = DB001343
            txtDB001344.Value = DB001344
            cmbDB001345.SelectedValue = DB001345
            txtDB001346.Value = DB001346
            cmbDB001347.SelectedValue = DB001347
            txtDB001348.Value = DB001348
            cmbDB001349.SelectedValue = DB001349
            txtDB001350.Value = DB001350
            cmbDB001351.SelectedValue = DB001351
            txtDB001352.Value = DB001352
            ' Positions 361 to 374 are fourteen Values in a row. A combo at 375 and a Text at 376
            ' follow, then two more Values.
            txtDB001361.Value = DB001361
            txtDB001362.Value = DB001362
            txtDB001363.Value = DB001363
            txtDB001364.Value = DB001364
            txtDB001365.Value = DB001365
            txtDB001366.Value = DB001366
            txtDB001367.Value = DB001367
            txtDB001368.Value = DB001368
            txtDB001369.Value = DB001369
            txtDB001370.Value = DB001370
            txtDB001371.Value = DB001371
            txtDB001372.Value = DB001372
            txtDB001373.Value = DB001373
            txtDB001374.Value = DB001374
            cmbDB001375.SelectedValue = DB001375
            txtDB001376.Text = DB001376
            txtDB001377.Value = DB001377
            txtDB001378.Value = DB001378
            ' Positions 391 and 395 are combos, and each heads a group of three Values. The group
            ' headed by 395 ends with a Text at 399.
            cmbDB001391.SelectedValue = DB001391
            txtDB001392.Value = DB001392
            txtDB001393.Value = DB001393
            txtDB001394.Value = DB001394
            cmbDB001395.SelectedValue = DB001395
            txtDB001396.Value = DB001396
            txtDB001397.Value = DB001397
            txtDB001398.Value = DB001398
            txtDB001399.Text = DB001399
            ' The 411 group runs to 427. It has a combo at 411, Text at 415 and at 424 to 427, and
            ' Value everywhere else.
            cmbDB001411.SelectedValue = DB001411
            txtDB001412.Value = DB001412
            txtDB001413.Value = DB001413
            txtDB001414.Value = DB001414
            txtDB001415.Text = DB001415
            txtDB001416.Value = DB001416
            txtDB001417.Value = DB001417
            txtDB001418.Value = DB001418
            txtDB001419.Value = DB001419
            txtDB001420.Value = DB001420
            txtDB001421.Value = DB001421
            txtDB001422.Value = DB001422
            txtDB001423.Value = DB001423
            txtDB001424.Text = DB001424
            txtDB001425.Text = DB001425
            txtDB001426.Text = DB001426
            txtDB001427.Text = DB001427
            ' Positions 431 to 436 reverse the order used at 341: the Value comes first and its
            ' combo follows. This gives three pairs: 431/432, 433/434 and 435/436.
            txtDB001431.Value = DB001431
            cmbDB001432.SelectedValue = DB001432
            txtDB001433.Value = DB001433
            cmbDB001434.SelectedValue = DB001434
            txtDB001435.Value = DB001435
            cmbDB001436.SelectedValue = DB001436
            txtDB001437.Value = DB001437
            txtDB001438.Value = DB001438
            txtDB001439.Value = DB001439
            txtDB001440.Value = DB001440
            txtDB001441.Value = DB001441
            txtDB001442.Value = DB001442
            txtDB001443.Text = DB001443
            chkDB001444.Checked = DB001444
            ' After the check box at 444 the numbering jumps to 455. Positions 445 to 454 have no
            ' controls here.
            txtDB001455.Value = DB001455
            txtDB001456.Value = DB001456
            txtDB001457.Value = DB001457
            txtDB001458.Value = DB001458
            txtDB001459.Value = DB001459
            txtDB001460.Value = DB001460
            txtDB001461.Value = DB001461
            txtDB001462.Value = DB001462
            txtDB001463.Value = DB001463
            txtDB001464.Value = DB001464
            txtDB001465.Value = DB001465
            cmbDB001466.SelectedValue = DB001466
            txtDB001467.Value = DB001467
            cmbDB001468.SelectedValue = DB001468
            txtDB001469.Value = DB001469
            txtDB001470.Text = DB001470
            txtDB001471.Value = DB001471
            txtDB001472.Value = DB001472
            txtDB001473.Value = DB001473
            txtDB001474.Value = DB001474
            txtDB001475.Value = DB001475
            chkDB001476.Checked = DB001476
            cmbDB001477.SelectedValue = DB001477
            txtDB001478.Value = DB001478
            txtDB001481.Value = DB001481
            txtDB001482.Value = DB001482
            txtDB001483.Value = DB001483
            cmbDB001484.SelectedValue = DB001484
            txtDB001485.Value = DB001485
            cmbDB001486.SelectedValue = DB001486
            txtDB001487.Value = DB001487
            txtDB001488.Value = DB001488
            ' Position 489 is split in two. DB001A89 and DB001B89, both set through Value, stand
            ' where a single DB001489 would be. The letter takes the place of the hundreds digit,
            ' so A89 comes after 488 and before 490.
            txtDB001A89.Value = DB001A89
            txtDB001B89.Value = DB001B89
            txtDB001490.Value = DB001490
            txtDB001491.Value = DB001491
            txtDB001492.Text = DB001492
            ' Positions 493 to 495 are skipped, and 496 to 501 are six consecutive Values.
            txtDB001496.Value = DB001496
            txtDB001497.Value = DB001497
            txtDB001498.Value = DB001498
            txtDB001499.Value = DB001499
            txtDB001500.Value = DB001500
            txtDB001501.Value = DB001501
            txtDB001511.Value = DB001511
            txtDB001512.Value = DB001512
            txtDB001513.Value = DB001513
            txtDB001514.Value = DB001514
            txtDB001515.Text = DB001515
            txtDB001516.Value = DB001516
            txtDB001517.Value = DB001517
            txtDB001518.Value = DB001518
            txtDB001519.Value = DB001519
            txtDB001520.Value = DB001520
            txtDB001521.Text = DB001521
            txtDB001522.Text = DB001522
            ' Positions 531 to 554 have a Text at 536 and combos at 537, 551 and 553. Every other
            ' position in that range goes through Value.
            txtDB001531.Value = DB001531
            txtDB001532.Value = DB001532
            txtDB001533.Value = DB001533
            txtDB001534.Value = DB001534
            txtDB001535.Value = DB001535
            txtDB001536.Text = DB001536
            cmbDB001537.SelectedValue = DB001537
            txtDB001538.Value = DB001538
            txtDB001539.Value = DB001539
            txtDB001540.Value = DB001540
            txtDB001541.Value = DB001541
            txtDB001542.Value = DB001542
            txtDB001543.Value = DB001543
            txtDB001544.Value = DB001544
            txtDB001545.Value = DB001545
            txtDB001546.Value = DB001546
            txtDB001547.Value = DB001547
            txtDB001548.Value = DB001548
            txtDB001549.Value = DB001549
            txtDB001550.Value = DB001550
            cmbDB001551.SelectedValue = DB001551
            txtDB001552.Value = DB001552
            cmbDB001553.SelectedValue = DB001553
            txtDB001554.Value = DB001554
            txtDB001561.Value = DB001561
            txtDB001562.Value = DB001562
            txtDB001563.Value = DB001563
            txtDB001564.Value = DB001564
            txtDB001565.Value = DB001565
            txtDB001566.Value = DB001566
            ' Positions 571 and 581 are combos, each heading a run of eight Values. Position 580
            ' has no control, and after 589 only 591 and 592 follow before 595.
            cmbDB001571.SelectedValue = DB001571
            txtDB001572.Value = DB001572
            txtDB001573.Value = DB001573
            txtDB001574.Value = DB001574
            txtDB001575.Value = DB001575
            txtDB001576.Value = DB001576
            txtDB001577.Value = DB001577
            txtDB001578.Value = DB001578
            txtDB001579.Value = DB001579
            cmbDB001581.SelectedValue = DB001581
            txtDB001582.Value = DB001582
            txtDB001583.Value = DB001583
            txtDB001584.Value = DB001584
            txtDB001585.Value = DB001585
            txtDB001586.Value = DB001586
            txtDB001587.Value = DB001587
            txtDB001588.Value = DB001588
            txtDB001589.Value = DB001589
            txtDB001591.Value = DB001591
            txtDB001592.Value = DB001592
            ' Positions 593 and 594 are skipped. Position 595 goes through Text and is followed by
            ' the combo at 596 and six Values, 597 to 602.
            txtDB001595.Text = DB001595
            cmbDB001596.SelectedValue = DB001596
            txtDB001597.Value = DB001597
            txtDB001598.Value = DB001598
            txtDB001599.Value = DB001599
            txtDB001600.Value = DB001600
            txtDB001601.Value = DB001601
            txtDB001602.Value = DB001602
            ' The last DB001 positions before the repeated rows are a Text at 611 and two
            ' independent check boxes at 612 and 613.
            txtDB001611.Text = DB001611
            chkDB001612.Checked = DB001612
            chkDB001613.Checked = DB001613
            ' From here the DB6nn fields form repeated rows. DB602 to DB609 each carry a combo
            ' (001), a text (004), two up-down values (005, 006), a value (A07), a coded flag
            ' (B07) and a check (008). DB601 has only a check, a text and one up-down, and DB610 a
            ' single value. A row added later has to follow the same shape and property for each
            ' position.
            chkDB601001.Checked = DB601001
            ' Position 001 of row 601 is a check box, while position 001 of every row from 602 to
            ' 609 is a combo. Code that handles the rows together cannot treat position 001 the
            ' same way in all of them.
            txtDB601004.Text = DB601004
            ' If an up-down control rejects a stored number, for example one outside its range,
            ' the error goes to the handler and filling goes on with the next field.
            udDB601005.Value = DB601005
            ' Row 602 loads combo 001, Text 004 and up-downs 005 and 006 in that order, followed
            ' by A07, B07 and 008. Rows 603 to 609 repeat the same order, so only the row digits
            ' change between blocks.
            cmbDB602001.SelectedValue = DB602001
            txtDB602004.Text = DB602004
            ' If udDB602005 rejects its stored number, Resume Next carries on with udDB602006. The
            ' first up-down then keeps the value of the record shown before, while the second
            ' shows the new record's value.
            udDB602005.Value = DB602005
            udDB602006.Value = DB602006
            ' A07 and B07 share position 07 of the row. A07 goes through Value, while B07 is a
            ' string decoded into the check box below.
            txtDB602A07.Value = DB602A07
            ' DB602B07 is compared as a string, not assigned as a Boolean. Only "C" ticks the box
            ' and any other value clears it. With the default Option Compare Binary, a lowercase
            ' "c" also clears it. The same rule repeats for DB603B07 through DB609B07.
            If DB602B07 = "C" Then
                ' Both branches assign, so a box ticked for an earlier record is cleared when the
                ' new value is not "C". Unlike the DC strings, B07 is not trimmed, so a stored "
                ' C" with a leading space also clears the box.
                chkDB602B07.Checked = True
            Else
                chkDB602B07.Checked = False
            End If
            ' Position 008 is set from its own field, independently of B07, so a row can show both
            ' of its check boxes ticked.
            chkDB602008.Checked = DB602008
            cmbDB603001.SelectedValue = DB603001
            txtDB603004.Text = DB603004
            udDB603005.Value = DB603005
            udDB603006.Value = DB603006
            txtDB603A07.Value = DB603A07
            ' Same decoding as row 602. "C" ticks the box, while "CC" or an untrimmed "C " clears
            ' it.
            If DB603B07 = "C" Then
                chkDB603B07.Checked = True
            Else
                chkDB603B07.Checked = False
            End If
            chkDB603008.Checked = DB603008
            cmbDB604001.SelectedValue = DB604001
            txtDB604004.Text = DB604004
            udDB604005.Value = DB604005
            udDB604006.Value = DB604006
            txtDB604A07.Value = DB604A07
            If DB604B07 = "C" Then
                chkDB604B07.Checked = True
            Else
                chkDB604B07.Checked = False
            End If
            chkDB604008.Checked = DB604008
            cmbDB605001.SelectedValue = DB605001
            txtDB605004.Text = DB605004
            ' Row 605 follows the same up-down rule: a rejected DB605005 leaves udDB605005 at its
            ' previous value while udDB605006 still loads.
            udDB605005.Value = DB605005
            udDB605006.Value = DB605006
            txtDB605A07.Value = DB605A07
            If DB605B07 = "C" Then
                chkDB605B07.Checked = True
            Else
                chkDB605B07.Checked = False
            End If
            chkDB605008.Checked = DB605008
            cmbDB606001.SelectedValue = DB606001
            txtDB606004.Text = DB606004
            udDB606005.Value = DB606005
            udDB606006.Value = DB606006
            txtDB606A07.Value = DB606A07
            If DB606B07 = "C" Then
                chkDB606B07.Checked = True
            Else
                chkDB606B07.Checked = False
            End If
            chkDB606008.Checked = DB606008
            cmbDB607001.SelectedValue = DB607001
            txtDB607004.Text = DB607004
            udDB607005.Value = DB607005
            udDB607006.Value = DB607006
            txtDB607A07.Value = DB607A07
            If DB607B07 = "C" Then
                chkDB607B07.Checked = True
            Else
                chkDB607B07.Checked = False
            End If
            chkDB607008.Checked = DB607008
            cmbDB608001.SelectedValue = DB608001
            txtDB608004.Text = DB608004
            udDB608005.Value = DB608005
            udDB608006.Value = DB608006
            txtDB608A07.Value = DB608A07
            If DB608B07 = "C" Then
                chkDB608B07.Checked = True
            Else
                chkDB608B07.Checked = False
            End If
            chkDB608008.Checked = DB608008
            cmbDB609001.SelectedValue = DB609001
            txtDB609004.Text = DB609004
            udDB609005.Value = DB609005
            udDB609006.Value = DB609006
            txtDB609A07.Value = DB609A07
            If DB609B07 = "C" Then
                chkDB609B07.Checked = True
            Else
                chkDB609B07.Checked = False
            End If
            chkDB609008.Checked = DB609008
            ' DB610 is a one-field row: a single Value at position 001, with no combo, Text,
            ' up-down or flags.
            txtDB610001.Value = DB610001
            ' Positions 701 to 713 follow the repeated rows and mix all four control kinds. Text
            ' is at 701, 705, 707, 708 and 712; combos at 702, 703, 709 and 710; Value at 704 and
            ' 711; check boxes at 706 and 713.
            txtDB001701.Text = DB001701
            cmbDB001702.SelectedValue = DB001702
            cmbDB001703.SelectedValue = DB001703
            txtDB001704.Value = DB001704
            txtDB001705.Text = DB001705
            chkDB001706.Checked = DB001706
            txtDB001707.Text = DB001707
            txtDB001708.Text = DB001708
            cmbDB001709.SelectedValue = DB001709
            cmbDB001710.SelectedValue = DB001710
            txtDB001711.Value = DB001711
            txtDB001712.Text = DB001712
            chkDB001713.Checked = DB001713
        End If

        ' Section F is filled from the DC fields. Besides plain values, it holds five coded
        ' strings (DC001008, DC001036, DC001038, DC001042, DC001048), and each one drives a row of
        ' twelve check boxes.
        If chkQuadroG.Checked = True Then

            ' This F block runs under chkQuadroG, the same condition as the G block above, as do
            ' F2, F3 and the annotations below. With chkQuadroG ticked, all of these load; with it
            ' clear, none of them do.
            txtDC001001.Value = DC001001
            ' chkDC001002 and chkDC001003 are set independently of each other.
            chkDC001002.Checked = DC001002
            chkDC001003.Checked = DC001003
            txtDC001004.Value = DC001004
            txtDC001005.Value = DC001005
            txtDC001006.Value = DC001006
            ' Setting chkDC001007 raises its CheckedChanged handler only when the value actually
            ' changes. Going from clear to ticked, the handler clears and disables the twelve
            ' chkDC001008 boxes, and the decoding below then ticks them again. A ticked 007 with a
            ' stored "100000000000" ends with box 1 ticked but disabled. When the value does not
            ' change, the handler does not run, and the boxes keep the Enabled state they already
            ' had.
            chkDC001007.Checked = DC001007
            ' arImpo(12) has thirteen slots, 0 to 12. Slot 0 is never used, so slot n holds
            ' character n, matching Mid's 1-based positions. The same array is reused for all five
            ' coded strings in this section. Each loop rewrites all twelve slots, so nothing
            ' carries over from the previous string.
            Dim arImpo(12) As String
            ' Trim drops leading and trailing spaces before positions are counted. The trimmed
            ' text is written back into DC001008 itself, not kept in a local copy. Spaces inside
            ' the string still count as positions.
            DC001008 = Trim(DC001008)
            ' Mid past the end of the string returns an empty string, so a string shorter than
            ' twelve characters leaves the later boxes unticked instead of failing. Example:
            ' "110000000001" ticks boxes 1, 2 and 12, while "11" ticks only boxes 1 and 2.
            For intContImp As Integer = 1 To 12
                ' Worked example: a stored "  1100" is trimmed to "1100". That gives slot 1 = "1",
                ' slot 2 = "1", slots 3 and 4 = "0", and empty slots 5 to 12. Only boxes 1 and 2
                ' end up ticked; untrimmed, the two leading spaces would have shifted each tick
                ' two boxes to the right.
                arImpo(intContImp) = Mid(DC001008, intContImp, 1)
            Next
            ' Only the character "1" ticks a box. "0", a space or any other character clears it.
            ' Every box is set both ways, so ticks left from a record shown earlier are always
            ' overwritten.
            If arImpo(1) = "1" Then
                ' Characters after the twelfth are never read. A stored string of fourteen
                ' characters drives the twelve boxes from its first twelve characters and ignores
                ' the last two.
                chkDC001008_1.Checked = True
            Else
                chkDC001008_1.Checked = False
            End If
            ' Slot n feeds box n, and only the matching index and control suffix link a character
            ' to its box. An edit to one of these blocks must keep both numbers equal.
            If arImpo(2) = "1" Then
                chkDC001008_2.Checked = True
            Else
                chkDC001008_2.Checked = False
            End If
            If arImpo(3) = "1" Then
                chkDC001008_3.Checked = True
            Else
                chkDC001008_3.Checked = False
            End If
            If arImpo(4) = "1" Then
                chkDC001008_4.Checked = True
            Else
                chkDC001008_4.Checked = False
            End If
            If arImpo(5) = "1" Then
                chkDC001008_5.Checked = True
            Else
                chkDC001008_5.Checked = False
            End If
            If arImpo(6) = "1" Then
                chkDC001008_6.Checked = True
            Else
                chkDC001008_6.Checked = False
            End If
            If arImpo(7) = "1" Then
                chkDC001008_7.Checked = True
            Else
                chkDC001008_7.Checked = False
            End If
            If arImpo(8) = "1" Then
                chkDC001008_8.Checked = True
            Else
                chkDC001008_8.Checked = False
            End If
            If arImpo(9) = "1" Then
                chkDC001008_9.Checked = True
            Else
                chkDC001008_9.Checked = False
            End If
            If arImpo(10) = "1" Then
                chkDC001008_10.Checked = True
            Else
                chkDC001008_10.Checked = False
            End If
            If arImpo(11) = "1" Then
                chkDC001008_11.Checked = True
            Else
                chkDC001008_11.Checked = False
            End If
            If arImpo(12) = "1" Then
                chkDC001008_12.Checked = True
            Else
                chkDC001008_12.Checked = False
            End If

            ' After the twelve boxes, positions 009 to 011 go through Text and 012 through Value.
            ' Position 013 is split into DC001A13 and DC001B13, both set through Value.
            txtDC001009.Text = DC001009
            txtDC001010.Text = DC001010
            txtDC001011.Text = DC001011
            txtDC001012.Value = DC001012
            txtDC001A13.Value = DC001A13
            txtDC001B13.Value = DC001B13
            txtDC001014.Value = DC001014
            txtDC001015.Value = DC001015
            txtDC001016.Value = DC001016
            ' DC001017 is the only Text position between 012 and 034. Positions 018 to 034 are
            ' seventeen consecutive Values.
            txtDC001017.Text = DC001017
            txtDC001018.Value = DC001018
            txtDC001019.Value = DC001019
            txtDC001020.Value = DC001020
            txtDC001021.Value = DC001021
            txtDC001022.Value = DC001022
            txtDC001023.Value = DC001023
            txtDC001024.Value = DC001024
            txtDC001025.Value = DC001025
            txtDC001026.Value = DC001026
            txtDC001027.Value = DC001027
            txtDC001028.Value = DC001028
            txtDC001029.Value = DC001029
            txtDC001030.Value = DC001030
            txtDC001031.Value = DC001031
            txtDC001032.Value = DC001032
            txtDC001033.Value = DC001033
            txtDC001034.Value = DC001034
            ' Same handler pattern as chkDC001007. If this assignment changes chkDC001035 from
            ' clear to ticked, its handler clears and disables the twelve chkDC001036 boxes, and
            ' the loop below ticks them again from DC001036. If it changes from ticked to clear,
            ' the boxes are enabled again.
            chkDC001035.Checked = DC001035

            ' Same decoding as DC001008. The value is trimmed in place, each character drives one
            ' box, "1" ticks it, and any other or missing character clears it.
            DC001036 = Trim(DC001036)
            For intContImp As Integer = 1 To 12
                ' Example with an interior space: a stored "1 1" stays "1 1" after Trim. Boxes 1
                ' and 3 are ticked, and box 2, fed by the space, is cleared.
                arImpo(intContImp) = Mid(DC001036, intContImp, 1)
            Next
            If arImpo(1) = "1" Then
                chkDC001036_1.Checked = True
            Else
                chkDC001036_1.Checked = False
            End If
            If arImpo(2) = "1" Then
                chkDC001036_2.Checked = True
            Else
                chkDC001036_2.Checked = False
            End If
            If arImpo(3) = "1" Then
                chkDC001036_3.Checked = True
            Else
                chkDC001036_3.Checked = False
            End If
            If arImpo(4) = "1" Then
                chkDC001036_4.Checked = True
            Else
                chkDC001036_4.Checked = False
            End If
            If arImpo(5) = "1" Then
                chkDC001036_5.Checked = True
            Else
                chkDC001036_5.Checked = False
            End If
            If arImpo(6) = "1" Then
                chkDC001036_6.Checked = True
            Else
                chkDC001036_6.Checked = False
            End If
            If arImpo(7) = "1" Then
                chkDC001036_7.Checked = True
            Else
                chkDC001036_7.Checked = False
            End If
            If arImpo(8) = "1" Then
                chkDC001036_8.Checked = True
            Else
                chkDC001036_8.Checked = False
            End If
            If arImpo(9) = "1" Then
                chkDC001036_9.Checked = True
            Else
                chkDC001036_9.Checked = False
            End If
            If arImpo(10) = "1" Then
                chkDC001036_10.Checked = True
            Else
                chkDC001036_10.Checked = False
            End If
            If arImpo(11) = "1" Then
                chkDC001036_11.Checked = True
            Else
                chkDC001036_11.Checked = False
            End If
            If arImpo(12) = "1" Then
                chkDC001036_12.Checked = True
            Else
                chkDC001036_12.Checked = False
            End If

            ' DC001037 is set through Text between two decoded strings and does not pass through
            ' arImpo.
            txtDC001037.Text = DC001037
            ' Same decoding as DC001008, applied to DC001038 and its twelve boxes. DC001038 is
            ' also trimmed in place.
            DC001038 = Trim(DC001038)
            For intContImp As Integer = 1 To 12
                ' Unlike the DC001008, DC001036 and DC001048 rows, the DC001038 row has no master
                ' check box set just before it in this fill. Its Enabled state is left as it was,
                ' and only Checked is set here.
                arImpo(intContImp) = Mid(DC001038, intContImp, 1)
            Next
            ' A stored "Y00000000000" ticks nothing. Only the digit "1" counts, so the "Y" in slot
            ' 1 clears box 1.
            If arImpo(1) = "1" Then
                chkDC001038_1.Checked = True
            Else
                chkDC001038_1.Checked = False
            End If
            If arImpo(2) = "1" Then
                chkDC001038_2.Checked = True
            Else
                chkDC001038_2.Checked = False
            End If
            If arImpo(3) = "1" Then
                chkDC001038_3.Checked = True
            Else
                chkDC001038_3.Checked = False
            End If
            If arImpo(4) = "1" Then
                chkDC001038_4.Checked = True
            Else
                chkDC001038_4.Checked = False
            End If
            If arImpo(5) = "1" Then
                chkDC001038_5.Checked = True
            Else
                chkDC001038_5.Checked = False
            End If
            If arImpo(6) = "1" Then
                chkDC001038_6.Checked = True
            Else
                chkDC001038_6.Checked = False
            End If
            If arImpo(7) = "1" Then
                chkDC001038_7.Checked = True
            Else
                chkDC001038_7.Checked = False
            End If
            If arImpo(8) = "1" Then
                chkDC001038_8.Checked = True
            Else
                chkDC001038_8.Checked = False
            End If
            If arImpo(9) = "1" Then
                chkDC001038_9.Checked = True
            Else
                chkDC001038_9.Checked = False
            End If
            If arImpo(10) = "1" Then
                chkDC001038_10.Checked = True
            Else
                chkDC001038_10.Checked = False
            End If
            If arImpo(11) = "1" Then
                chkDC001038_11.Checked = True
            Else
                chkDC001038_11.Checked = False
            End If
            If arImpo(12) = "1" Then
                chkDC001038_12.Checked = True
            Else
                chkDC001038_12.Checked = False
            End If
            ' Positions 039 and 041 go through Text and 040 through Value, between the DC001038
            ' and DC001042 rows.
            txtDC001039.Text = DC001039
            txtDC001040.Value = DC001040
            txtDC001041.Text = DC001041
            ' Same decoding as DC001008, applied to DC001042 and its twelve boxes. DC001042 is
            ' also trimmed in place.
            DC001042 = Trim(DC001042)
            For intContImp As Integer = 1 To 12
                ' As with DC001038, no master box is set just before this loop, so the DC001042
                ' boxes have only Checked set. Example: "000000000001" ticks box 12 alone.
                arImpo(intContImp) = Mid(DC001042, intContImp, 1)
            Next
            If arImpo(1) = "1" Then
                chkDC001042_1.Checked = True
            Else
                chkDC001042_1.Checked = False
            End If
            If arImpo(2) = "1" Then
                chkDC001042_2.Checked = True
            Else
                chkDC001042_2.Checked = False
            End If
            If arImpo(3) = "1" Then
                chkDC001042_3.Checked = True
            Else
                chkDC001042_3.Checked = False
            End If
            If arImpo(4) = "1" Then
                chkDC001042_4.Checked = True
            Else
                chkDC001042_4.Checked = False
            End If
            If arImpo(5) = "1" Then
                chkDC001042_5.Checked = True
            Else
                chkDC001042_5.Checked = False
            End If
            If arImpo(6) = "1" Then
                chkDC001042_6.Checked = True
            Else
                chkDC001042_6.Checked = False
            End If
            If arImpo(7) = "1" Then
                chkDC001042_7.Checked = True
            Else
                chkDC001042_7.Checked = False
            End If
            If arImpo(8) = "1" Then
                chkDC001042_8.Checked = True
            Else
                chkDC001042_8.Checked = False
            End If
            If arImpo(9) = "1" Then
                chkDC001042_9.Checked = True
            Else
                chkDC001042_9.Checked = False
            End If
            If arImpo(10) = "1" Then
                chkDC001042_10.Checked = True
            Else
                chkDC001042_10.Checked = False
            End If
            If arImpo(11) = "1" Then
                chkDC001042_11.Checked = True
            Else
                chkDC001042_11.Checked = False
            End If
            If arImpo(12) = "1" Then
                chkDC001042_12.Checked = True
            Else
                chkDC001042_12.Checked = False
            End If

            ' Positions 043 to 046 are four Values set before chkDC001047, whose handler governs
            ' the DC001048 boxes.
            txtDC001043.Value = DC001043
            txtDC001044.Value = DC001044
            txtDC001045.Value = DC001045
            txtDC001046.Value = DC001046
            ' If this changes chkDC001047 to ticked, its handler clears and disables every
            ' chkDC001048 box before the decoding below. For example, stored True with
            ' "000000111111" ends with boxes 7 to 12 ticked and all twelve disabled.
            chkDC001047.Checked = DC001047
            ' Same decoding as DC001008, applied to DC001048 and its twelve boxes. DC001048 is
            ' also trimmed in place.
            DC001048 = Trim(DC001048)
            For intContImp As Integer = 1 To 12
                ' This is the last of the five decoded strings. After this loop arImpo is not read
                ' again, so it ends the block holding the characters of DC001048.
                arImpo(intContImp) = Mid(DC001048, intContImp, 1)
            Next
            If arImpo(1) = "1" Then
                chkDC001048_1.Checked = True
            Else
                chkDC001048_1.Checked = False
            End If
            If arImpo(2) = "1" Then
                chkDC001048_2.Checked = True
            Else
                chkDC001048_2.Checked = False
            End If
            If arImpo(3) = "1" Then
                chkDC001048_3.Checked = True
            Else
                chkDC001048_3.Checked = False
            End If
            If arImpo(4) = "1" Then
                chkDC001048_4.Checked = True
            Else
                chkDC001048_4.Checked = False
            End If
            If arImpo(5) = "1" Then
                chkDC001048_5.Checked = True
            Else
                chkDC001048_5.Checked = False
            End If
            If arImpo(6) = "1" Then
                chkDC001048_6.Checked = True
            Else
                chkDC001048_6.Checked = False
            End If
            If arImpo(7) = "1" Then
                chkDC001048_7.Checked = True
            Else
                chkDC001048_7.Checked = False
            End If
            If arImpo(8) = "1" Then
                chkDC001048_8.Checked = True
            Else
                chkDC001048_8.Checked = False
            End If
            If arImpo(9) = "1" Then
                chkDC001048_9.Checked = True
            Else
                chkDC001048_9.Checked = False
            End If
            If arImpo(10) = "1" Then
                chkDC001048_10.Checked = True
            Else
                chkDC001048_10.Checked = False
            End If
            If arImpo(11) = "1" Then
                chkDC001048_11.Checked = True
            Else
                chkDC001048_11.Checked = False
            End If
            If arImpo(12) = "1" Then
                chkDC001048_12.Checked = True
            Else
                chkDC001048_12.Checked = False
            End If
            ' A combo at 049 heads four Text positions, 050 to 053. A combo at 054 then heads four
            ' Values, 055 to 058.
            cmbDC001049.SelectedValue = DC001049
            txtDC001050.Text = DC001050
            txtDC001051.Text = DC001051
            txtDC001052.Text = DC001052
            txtDC001053.Text = DC001053

            cmbDC001054.SelectedValue = DC001054
            txtDC001055.Value = DC001055
            txtDC001056.Value = DC001056
            txtDC001057.Value = DC001057
            txtDC001058.Value = DC001058
            ' chkDC001059 and chkDC001076 are set directly, and no twelve-box row is tied to
            ' either of them in this fill.
            chkDC001059.Checked = DC001059
            txtDC001060.Value = DC001060
            ' A third combo, 071, heads four more Text positions, 072 to 075. The numbering skips
            ' 061 to 070.
            cmbDC001071.SelectedValue = DC001071
            txtDC001072.Text = DC001072
            txtDC001073.Text = DC001073
            txtDC001074.Text = DC001074
            txtDC001075.Text = DC001075
            chkDC001076.Checked = DC001076

        End If

        ' Section F2 is filled from the DF fields. Every control here takes its value directly,
        ' with no decoding.
        If chkQuadroG.Checked = True Then

            ' F2 opens with thirteen Values, 801 to 813, followed by two Text positions, 814 and
            ' 815.
            txtDF001801.Value = DF001801
            txtDF001802.Value = DF001802
            txtDF001803.Value = DF001803
            txtDF001804.Value = DF001804
            txtDF001805.Value = DF001805
            txtDF001806.Value = DF001806
            txtDF001807.Value = DF001807
            txtDF001808.Value = DF001808
            txtDF001809.Value = DF001809
            txtDF001810.Value = DF001810
            txtDF001811.Value = DF001811
            txtDF001812.Value = DF001812
            txtDF001813.Value = DF001813
            txtDF001814.Text = DF001814
            txtDF001815.Text = DF001815
            txtDF001816.Value = DF001816
            txtDF001817.Value = DF001817
            chkDF001818.Checked = DF001818
            txtDF001819.Text = DF001819
            ' Split positions such as DF001A20 and DF001B20 stand in place of 820, and both halves
            ' go through Value. The same holds for 821, 822, 835 to 837, 857 to 859, 875 and 883.
            txtDF001A20.Value = DF001A20
            txtDF001B20.Value = DF001B20
            txtDF001A21.Value = DF001A21
            txtDF001B21.Value = DF001B21
            txtDF001A22.Value = DF001A22
            txtDF001B22.Value = DF001B22
            txtDF001823.Value = DF001823
            txtDF001824.Value = DF001824
            ' From 823 onward Text and Value alternate irregularly: 825, 829, 831, 833 and 834 are
            ' Text. Check each position before changing its property.
            txtDF001825.Text = DF001825
            txtDF001826.Value = DF001826
            txtDF001827.Value = DF001827
            txtDF001828.Value = DF001828
            txtDF001829.Text = DF001829
            txtDF001830.Value = DF001830
            txtDF001831.Text = DF001831
            txtDF001832.Value = DF001832
            txtDF001833.Text = DF001833
            txtDF001834.Text = DF001834
            txtDF001A35.Value = DF001A35
            txtDF001B35.Value = DF001B35
            txtDF001A36.Value = DF001A36
            txtDF001B36.Value = DF001B36
            txtDF001A37.Value = DF001A37
            txtDF001B37.Value = DF001B37
            txtDF001838.Value = DF001838
            txtDF001839.Value = DF001839
            txtDF001840.Value = DF001840
            txtDF001841.Text = DF001841
            txtDF001842.Value = DF001842
            txtDF001843.Value = DF001843
            txtDF001844.Value = DF001844
            txtDF001845.Text = DF001845
            txtDF001846.Value = DF001846
            txtDF001847.Value = DF001847
            txtDF001848.Value = DF001848
            txtDF001849.Value = DF001849
            txtDF001850.Text = DF001850
            txtDF001851.Value = DF001851
            txtDF001852.Text = DF001852
            txtDF001853.Text = DF001853
            ' Positions 854 and 855 are two independent check boxes. A Text at 856 and the split
            ' positions 857 to 859 follow.
            chkDF001854.Checked = DF001854
            chkDF001855.Checked = DF001855
            txtDF001856.Text = DF001856
            txtDF001A57.Value = DF001A57
            txtDF001B57.Value = DF001B57
            txtDF001A58.Value = DF001A58
            txtDF001B58.Value = DF001B58
            txtDF001A59.Value = DF001A59
            txtDF001B59.Value = DF001B59
            txtDF001860.Value = DF001860
            txtDF001861.Value = DF001861
            txtDF001862.Value = DF001862
            txtDF001863.Text = DF001863
            txtDF001864.Value = DF001864
            txtDF001865.Value = DF001865
            txtDF001866.Value = DF001866
            txtDF001867.Text = DF001867
            txtDF001868.Value = DF001868
            txtDF001869.Value = DF001869
            txtDF001870.Text = DF001870
            txtDF001871.Value = DF001871
            txtDF001872.Text = DF001872
            txtDF001873.Text = DF001873
            txtDF001874.Value = DF001874
            txtDF001A75.Value = DF001A75
            txtDF001B75.Value = DF001B75
            txtDF001876.Value = DF001876
            txtDF001877.Text = DF001877
            txtDF001878.Value = DF001878
            txtDF001879.Text = DF001879
            txtDF001880.Text = DF001880
            txtDF001881.Value = DF001881
            txtDF001882.Value = DF001882
            txtDF001A83.Value = DF001A83
            txtDF001B83.Value = DF001B83
            txtDF001884.Value = DF001884
            txtDF001885.Text = DF001885
            txtDF001886.Value = DF001886
            txtDF001887.Text = DF001887
            txtDF001888.Value = DF001888
            ' Positions 889 and 895 are the last check boxes in F2, and the five positions between
            ' them, 890 to 894, are Values.
            chkDF001889.Checked = DF001889
            txtDF001890.Value = DF001890
            txtDF001891.Value = DF001891
            txtDF001892.Value = DF001892
            txtDF001893.Value = DF001893
            txtDF001894.Value = DF001894
            chkDF001895.Checked = DF001895
            txtDF001A96.Value = DF001A96
            ' In this pair, the A field goes through Value while the B field goes through Text.
            ' The same holds for DF001A97 and DF001B97, which is unlike the other A/B pairs in
            ' this section.
            txtDF001B96.Text = DF001B96
            txtDF001A97.Value = DF001A97
            txtDF001B97.Text = DF001B97
            ' Positions 898 to 911 are fourteen consecutive Values.
            txtDF001898.Value = DF001898
            txtDF001899.Value = DF001899
            txtDF001900.Value = DF001900
            txtDF001901.Value = DF001901
            txtDF001902.Value = DF001902
            txtDF001903.Value = DF001903
            txtDF001904.Value = DF001904
            txtDF001905.Value = DF001905
            txtDF001906.Value = DF001906
            txtDF001907.Value = DF001907
            txtDF001908.Value = DF001908
            txtDF001909.Value = DF001909
            txtDF001910.Value = DF001910
            txtDF001911.Value = DF001911
            ' F2 ends with 914 and 915 through Text, then 916 and 920 through Value. Positions
            ' 912, 913 and 917 to 919 have no controls here.
            txtDF001914.Text = DF001914
            txtDF001915.Text = DF001915
            txtDF001916.Value = DF001916
            txtDF001920.Value = DF001920

        End If

        ' Section F3 is filled from the DN fields, all through Text, so each value reaches its
        ' control as a string.
        If chkQuadroG.Checked = True Then

            ' F3 has forty-eight fields, DN001001 to DN001048, numbered without gaps.
            txtDN001001.Text = DN001001
            txtDN001002.Text = DN001002
            txtDN001003.Text = DN001003
            txtDN001004.Text = DN001004
            txtDN001005.Text = DN001005
            txtDN001006.Text = DN001006
            txtDN001007.Text = DN001007
            txtDN001008.Text = DN001008
            txtDN001009.Text = DN001009
            txtDN001010.Text = DN001010
            txtDN001011.Text = DN001011
            txtDN001012.Text = DN001012
            txtDN001013.Text = DN001013
            txtDN001014.Text = DN001014
            txtDN001015.Text = DN001015
            txtDN001016.Text = DN001016
            txtDN001017.Text = DN001017
            txtDN001018.Text = DN001018
            txtDN001019.Text = DN001019
            txtDN001020.Text = DN001020
            txtDN001021.Text = DN001021
            txtDN001022.Text = DN001022
            txtDN001023.Text = DN001023
            txtDN001024.Text = DN001024
            txtDN001025.Text = DN001025
            txtDN001026.Text = DN001026
            txtDN001027.Text = DN001027
            txtDN001028.Text = DN001028
            txtDN001029.Text = DN001029
            txtDN001030.Text = DN001030
            txtDN001031.Text = DN001031
            txtDN001032.Text = DN001032
            txtDN001033.Text = DN001033
            txtDN001034.Text = DN001034
            txtDN001035.Text = DN001035
            txtDN001036.Text = DN001036
            txtDN001037.Text = DN001037
            txtDN001038.Text = DN001038
            txtDN001039.Text = DN001039
            txtDN001040.Text = DN001040
            txtDN001041.Text = DN001041
            txtDN001042.Text = DN001042
            txtDN001043.Text = DN001043
            txtDN001044.Text = DN001044
            txtDN001045.Text = DN001045
            txtDN001046.Text = DN001046
            txtDN001047.Text = DN001047
            txtDN001048.Text = DN001048

        End If

        ' The annotations section is a single free-text field.
        If chkQuadroG.Checked = True Then

            ' Because this block also depends on chkQuadroG, the annotations box keeps its
            ' previous text whenever that box is clear.
            txtANNOTAZIONI.Text = ANNOTAZIONI

        End If

        ' Without this exit, a fill with no error would run on into the handler and call
        ' GestioneERRORE with no error pending.
        Exit Sub

' Each failing statement reaches this label separately. A record with three rejected values leads
' to three calls to GestioneERRORE, one per field, unless one of them answers "N".
Errore_Form_Load:
        ' The cursor is put back before the handler runs, so anything it shows does not appear
        ' under whatever cursor the caller had set.
        Cursor.Current = Cursors.Default
        ' Resume Next returns to the statement after the one that failed, not to the start of its
        ' section. Only the answer "N" stops the fill. In that case the method ends, and every
        ' field after the failing one, including all later sections, keeps what it held before.
        ' The routine name passed for the report is "RiempiCampiGH", so reports from this method
        ' carry that label.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCampiGH", False) <> "N" Then
            ' Resume Next also clears the pending error and leaves the handler. A later failure in
            ' the same fill therefore comes back to this label, not to the caller.
            Resume Next
        End If

    End Sub

End Class
