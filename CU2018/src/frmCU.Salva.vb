Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the screen into Dato and the section fields. Sections L, H and G are written only
    ''' when their checkbox is ticked. When a section is off, its fields are not cleared here and
    ''' keep their last values; only its module count in Dato and its NModuloQ variable are set to
    ''' 0.
    ''' </summary>
    Private Sub Salva()
        ' Every error raised below jumps to errGest, including conversions of control values into
        ' the target fields. Nothing is thrown to the caller.
        On Error GoTo errGest
        ' Dato(0) is always "1" on save, whatever is on screen.
        Dato(0) = "1"
        Dato(1) = txtCF.Text
        Dato(2) = txtCOGNOME.Text
        Dato(3) = txtNOME.Text
        ' With no selection, an empty string is stored, so Dato(4) never receives Nothing from the
        ' combo.
        If cmbSESSO.SelectedValue = Nothing Then
            Dato(4) = ""
        Else
            ' The selected value goes into Dato(4) through a plain assignment. Any conversion to
            ' Dato's element type happens in that assignment, and if it fails, control jumps to
            ' errGest like every other statement here.
            Dato(4) = cmbSESSO.SelectedValue
        End If
        ' Salva parses nothing here. Whatever txtDATANASCITA shows goes straight into Dato(5), and
        ' no date format is checked in this method.
        Dato(5) = txtDATANASCITA.Text
        Dato(6) = txtCOMUNENASCITA.Text
        Dato(7) = txtPRNASCITA.Text
        ' Same pattern as cmbSESSO: with no selection Dato(8) gets "", otherwise it gets the
        ' combo's selected value.
        If cmbCATECORIEPARTICOLARI.SelectedValue = Nothing Then
            Dato(8) = ""
        Else
            Dato(8) = cmbCATECORIEPARTICOLARI.SelectedValue
        End If
        If cmbEVENTIECCEZ.SelectedValue = Nothing Then
            ' Unlike the other combos in this block, no selection stores "0" rather than "".
            Dato(9) = "0"
        Else
            ' After Salva, Dato(9) holds either "0" or the value picked in cmbEVENTIECCEZ. It
            ' never holds the "" that the neighbouring combos fall back to.
            Dato(9) = cmbEVENTIECCEZ.SelectedValue
        End If
        ' Dato(10) uses the "" fallback, like Dato(4), Dato(8) and Dato(21). Only Dato(9) differs
        ' in this block.
        If cmbCASIDIESCLUSIONE.SelectedValue = Nothing Then
            Dato(10) = ""
        Else
            Dato(10) = cmbCASIDIESCLUSIONE.SelectedValue
        End If
        ' Dato(11) to Dato(13) take the three 2017 boxes in the order comune, provincia, code.
        ' Dato(14) to Dato(16) below take the 2018 boxes in the same order, so the two triplets
        ' line up slot by slot.
        Dato(11) = txtCOMUNE2017.Text
        Dato(12) = txtPR2017.Text
        Dato(13) = txtCODICECOMUNE2017.Text
        ' Dato indexes follow the storage slots, not screen order: 34 goes with the 2017 residence
        ' and 33 with 2018. Moving an assignment line changes nothing, but changing an index
        ' writes the value into a different slot.
        Dato(34) = txtFUSIONECOMUNI2017.Text
        ' The 2018 triplet sits exactly three slots after the 2017 one: 11→14, 12→15, 13→16. Only
        ' the fusion boxes break the pattern, with 34 for 2017 and 33 for 2018.
        Dato(14) = txtCOMUNE2018.Text
        Dato(15) = txtPR2018.Text
        Dato(16) = txtCODICECOMUNE2018.Text
        Dato(33) = txtFUSIONECOMUNI2018.Text
        ' Dato(17) to Dato(20) are plain Text copies with no fallback, so an empty box passes an
        ' empty string into its slot.
        Dato(17) = txtRCF.Text
        Dato(18) = txtECF.Text
        Dato(19) = txtELOCALITA.Text
        Dato(20) = txtEINDIRIZZO.Text
        ' cmbECODICESTATO follows the "" fallback. That makes cmbEVENTIECCEZ the only combo in the
        ' Dato block that falls back to "0".
        If cmbECODICESTATO.SelectedValue = Nothing Then
            Dato(21) = ""
        Else
            Dato(21) = cmbECODICESTATO.SelectedValue
        End If
        ' Indexes 32, 35 and 36 are placed beside related fields rather than in sequence. Dato(35)
        ' and Dato(36) carry section L, next to 22/23 and 26/27 for G and H.
        Dato(32) = chkENORESSHUMAKER.Checked
        ' The section checkboxes are stored here and read again below to decide whether the L, H
        ' and G fields and module counts are written. The flags in Dato therefore match the
        ' sections Salva actually wrote on this pass.
        Dato(22) = chkQuadroG.Checked
        Dato(23) = chkQuadroH.Checked
        Dato(35) = chkQuadroL.Checked
        ' Copied as it stands; its value is not taken from a control in this method.
        Dato(24) = DatoAnomaloDettagli
        Dato(25) = txtORDINEINTERNO.Text
        'N Moduli G
        If chkQuadroG.Checked = True Then
            ' Storage gets the up-down's Maximum, while NModuloQG gets its current Value. The two
            ' differ whenever Value is below Maximum. With section G off, both are 0.
            Dato(26) = udNModuliG.Maximum
            ' Example: with udNModuliG at Maximum 4 and Value 2, Dato(26) gets 4 and NModuloQG
            ' gets 2. Moving the up-down to 4 would make both 4.
            NModuloQG = udNModuliG.Value
        Else
            Dato(26) = 0
            NModuloQG = 0
        End If
        'N Moduli H
        If chkQuadroH.Checked = True Then
            ' As for section G: Dato(27) takes Maximum, NModuloQH takes Value, and both are 0 when
            ' section H is off.
            Dato(27) = udNModuliH.Maximum
            ' Example: with Maximum 1 and Value 1, both Dato(27) and NModuloQH become 1, the one
            ' case where the two agree.
            NModuloQH = udNModuliH.Value
        Else
            Dato(27) = 0
            NModuloQH = 0
        End If
        'N Moduli L
        If chkQuadroL.Checked = True Then
            ' As for section G: Dato(36) takes Maximum, NModuloQL takes Value, and both are 0 when
            ' section L is off.
            Dato(36) = udNModuliL.Maximum
            ' udNModuliL is consulted only when section L is ticked. With L off, neither its
            ' Maximum nor its Value affects what is stored.
            NModuloQL = udNModuliL.Value
        Else
            Dato(36) = 0
            NModuloQL = 0
        End If
        ' With TipoModello "0", the three sending fields get fixed values ("000000" is six
        ' characters). The option buttons and protocol boxes are then ignored.
        If TipoModello = "0" Then
            ' When no option is ticked, both branches leave Dato(28) at "0". So "0" alone cannot
            ' tell whether TipoModello was "0" or whether it had another value with neither option
            ' checked.
            Dato(28) = "0"
            Dato(29) = "0"
            ' Dato(29) gets a single "0" while Dato(30) gets six zeros, so the two fixed values
            ' differ in length.
            Dato(30) = "000000"
        Else
            ' Starts at "0" when neither option is checked. If both read as checked,
            ' optTipoInvio_2 wins because it is tested last.
            Dato(28) = "0"
            ' Example: with TipoModello "1", optTipoInvio_1 ticked and optTipoInvio_2 clear,
            ' Dato(28) ends as "1". With only optTipoInvio_2 ticked it ends as "2".
            If optTipoInvio_1.Checked = True Then
                Dato(28) = "1"
            End If
            If optTipoInvio_2.Checked = True Then
                Dato(28) = "2"
            End If
            ' In this branch both protocol slots take the text as typed, including empty text. An
            ' empty txtPROTOCOLLO therefore stores "" here, not the "000000" written when
            ' TipoModello is "0".
            Dato(29) = txtPROTOCOLLO_SOST_ANN.Text
            Dato(30) = txtPROTOCOLLO.Text
        End If
        ' Five rows, LB0010xx to LB0014xx, share one layout of 16 fields. 01 and 05 are values; 02
        ' to 04 and 16 are checkboxes; 06 to 13 are text; 14 and 15 are values. Adding a column
        ' means repeating it in all five rows.
        If chkQuadroL.Checked = True Then
            ' Columns 01, 05, 14 and 15 are read through Value. If one of these reads fails and
            ' the error reply is not "N", only that field keeps its previous content and the row
            ' goes on with the next column.
            LB001001 = txtLB001001.Value
            ' Checkbox columns receive the Checked Boolean directly, without the "1"/"0" string
            ' mapping used for the DC digit strings or the "C" mapping used for the DB6xx B07
            ' fields.
            LB001002 = chkLB001002.Checked
            LB001003 = chkLB001003.Checked
            LB001004 = chkLB001004.Checked
            LB001005 = txtLB001005.Value
            LB001006 = txtLB001006.Text
            LB001007 = txtLB001007.Text
            LB001008 = txtLB001008.Text
            LB001009 = txtLB001009.Text
            LB001010 = txtLB001010.Text
            LB001011 = txtLB001011.Text
            LB001012 = txtLB001012.Text
            LB001013 = txtLB001013.Text
            LB001014 = txtLB001014.Value
            LB001015 = txtLB001015.Value
            LB001016 = chkLB001016.Checked
            ' The rows have no per-row test: once section L is ticked, every row is copied,
            ' including rows the user left empty.
            LB001101 = txtLB001101.Value
            LB001102 = chkLB001102.Checked
            LB001103 = chkLB001103.Checked
            LB001104 = chkLB001104.Checked
            LB001105 = txtLB001105.Value
            LB001106 = txtLB001106.Text
            LB001107 = txtLB001107.Text
            LB001108 = txtLB001108.Text
            LB001109 = txtLB001109.Text
            LB001110 = txtLB001110.Text
            LB001111 = txtLB001111.Text
            LB001112 = txtLB001112.Text
            LB001113 = txtLB001113.Text
            LB001114 = txtLB001114.Value
            LB001115 = txtLB001115.Value
            LB001116 = chkLB001116.Checked
            LB001201 = txtLB001201.Value
            LB001202 = chkLB001202.Checked
            LB001203 = chkLB001203.Checked
            LB001204 = chkLB001204.Checked
            LB001205 = txtLB001205.Value
            LB001206 = txtLB001206.Text
            LB001207 = txtLB001207.Text
            LB001208 = txtLB001208.Text
            LB001209 = txtLB001209.Text
            LB001210 = txtLB001210.Text
            LB001211 = txtLB001211.Text
            LB001212 = txtLB001212.Text
            LB001213 = txtLB001213.Text
            LB001214 = txtLB001214.Value
            LB001215 = txtLB001215.Value
            LB001216 = chkLB001216.Checked
            LB001301 = txtLB001301.Value
            LB001302 = chkLB001302.Checked
            LB001303 = chkLB001303.Checked
            LB001304 = chkLB001304.Checked
            LB001305 = txtLB001305.Value
            LB001306 = txtLB001306.Text
            LB001307 = txtLB001307.Text
            LB001308 = txtLB001308.Text
            LB001309 = txtLB001309.Text
            LB001310 = txtLB001310.Text
            LB001311 = txtLB001311.Text
            LB001312 = txtLB001312.Text
            LB001313 = txtLB001313.Text
            LB001314 = txtLB001314.Value
            LB001315 = txtLB001315.Value
            LB001316 = chkLB001316.Checked
            ' LB0014xx is the last row. No loop runs over the rows, so a sixth row would need its
            ' own sixteen assignments here.
            LB001401 = txtLB001401.Value
            LB001402 = chkLB001402.Checked
            LB001403 = chkLB001403.Checked
            LB001404 = chkLB001404.Checked
            LB001405 = txtLB001405.Value
            LB001406 = txtLB001406.Text
            LB001407 = txtLB001407.Text
            LB001408 = txtLB001408.Text
            LB001409 = txtLB001409.Text
            LB001410 = txtLB001410.Text
            LB001411 = txtLB001411.Text
            LB001412 = txtLB001412.Text
            LB001413 = txtLB001413.Text
            LB001414 = txtLB001414.Value
            LB001415 = txtLB001415.Value
            LB001416 = chkLB001416.Checked
        End If
        ' Section H is written after L and before G. The blocks do not depend on each other, so
        ' their order does not change the result. But if an error in L or H gets the reply "N",
        ' Salva ends there and every later block is skipped for this save.
        If chkQuadroH.Checked = True Then
            ' No selection stores "".
            If cmbAU001001.SelectedValue = Nothing Then
                AU001001 = ""
            Else
                AU001001 = cmbAU001001.SelectedValue
            End If
            AU001002 = txtAU001002.Text
            AU001003 = chkAU001003.Checked
            ' AU001004 and AU001005 are read through Value rather than Text, so they take the
            ' typed value those controls expose, not their displayed string.
            AU001004 = txtAU001004.Value
            AU001005 = txtAU001005.Value
            ' AU001006 falls back to 0, while AU001001 and AU001033 fall back to "". Keep each
            ' fallback matching its field.
            If cmbAU001006.SelectedValue = Nothing Then
                AU001006 = 0
            Else
                AU001006 = cmbAU001006.SelectedValue
            End If
            ' AU001007 to AU001021 are fifteen Value reads in a row with no test between them. A
            ' failed read that is resumed leaves only that one field unchanged.
            AU001007 = txtAU001007.Value
            AU001008 = txtAU001008.Value
            AU001009 = txtAU001009.Value
            AU001010 = txtAU001010.Value
            AU001011 = txtAU001011.Value
            AU001012 = txtAU001012.Value
            AU001013 = txtAU001013.Value
            AU001014 = txtAU001014.Value
            AU001015 = txtAU001015.Value
            AU001016 = txtAU001016.Value
            AU001017 = txtAU001017.Value
            AU001018 = txtAU001018.Value
            AU001019 = txtAU001019.Value
            AU001020 = txtAU001020.Value
            AU001021 = txtAU001021.Value
            ' The AU numbering jumps from 021 to 029 and later skips 031. Salva writes no AU field
            ' with those numbers, so anything held under them is untouched by this method.
            AU001029 = txtAU001029.Text
            AU001030 = txtAU001030.Text
            AU001032 = txtAU001032.Text
            ' AU001033 falls back to "", the same as AU001001 at the top of this block.
            If cmbAU001033.SelectedValue = Nothing Then
                AU001033 = ""
            Else
                AU001033 = cmbAU001033.SelectedValue
            End If
            AU001034 = txtAU001034.Value
            AU001035 = txtAU001035.Value
            AU001036 = chkAU001036.Checked
            AU001037 = txtAU001037.Value
            AU001038 = txtAU001038.Value
            AU001039 = txtAU001039.Value
            AU001041 = txtAU001041.Value
            AU001042 = txtAU001042.Value
            ' AU001052 is a Text read, while its neighbours 053 to 062 are all Value reads.
            AU001052 = txtAU001052.Text
            AU001053 = txtAU001053.Value
            AU001054 = txtAU001054.Value
            AU001055 = txtAU001055.Value
            AU001056 = txtAU001056.Value
            AU001057 = txtAU001057.Value
            AU001058 = txtAU001058.Value
            AU001059 = txtAU001059.Value
            AU001060 = txtAU001060.Value
            AU001061 = txtAU001061.Value
            AU001062 = txtAU001062.Value
            ' AU001071 to AU001073 are Text. Among 101 to 108, only 101 and 105 are Text and the
            ' rest are Value reads.
            AU001071 = txtAU001071.Text
            AU001072 = txtAU001072.Text
            AU001073 = txtAU001073.Text
            AU001101 = txtAU001101.Text
            AU001102 = txtAU001102.Value
            AU001103 = txtAU001103.Value
            AU001104 = txtAU001104.Value
            AU001105 = txtAU001105.Text
            AU001106 = txtAU001106.Value
            AU001107 = txtAU001107.Value
            AU001108 = txtAU001108.Value
            ' AU001131 to AU001138 are the last fields of the H block, eight consecutive Value
            ' reads.
            AU001131 = txtAU001131.Value
            AU001132 = txtAU001132.Value
            AU001133 = txtAU001133.Value
            AU001134 = txtAU001134.Value
            AU001135 = txtAU001135.Value
            AU001136 = txtAU001136.Value
            AU001137 = txtAU001137.Value
            AU001138 = txtAU001138.Value
        End If
        ' Every assignment from here to the matching End If depends on this one test. A line moved
        ' out of the block would be saved even with section G unticked, and a line moved in would
        ' stop being saved when G is off.
        If chkQuadroG.Checked = True Then
            DB001001 = txtDB001001.Value
            DB001002 = txtDB001002.Value
            DB001003 = txtDB001003.Value
            DB001004 = txtDB001004.Value
            DB001005 = txtDB001005.Value
            DB001006 = txtDB001006.Value
            DB001007 = txtDB001007.Value
            DB001008 = txtDB001008.Text
            DB001009 = txtDB001009.Text
            DB001010 = chkDB001010.Checked
            ' Most DB combos fall back to 0. DB001051, DB001477, DB001486 and the DB602 to DB609
            ' first fields fall back to "".
            If cmbDB001011.SelectedValue = Nothing Then
                DB001011 = 0
            Else
                DB001011 = cmbDB001011.SelectedValue
            End If
            ' DB001021 to DB001036 are sixteen consecutive Value reads. No fallback is applied to
            ' them: whatever the control reports is assigned, and a read that fails goes to
            ' errGest.
            DB001021 = txtDB001021.Value
            DB001022 = txtDB001022.Value
            DB001023 = txtDB001023.Value
            DB001024 = txtDB001024.Value
            DB001025 = txtDB001025.Value
            DB001026 = txtDB001026.Value
            DB001027 = txtDB001027.Value
            DB001028 = txtDB001028.Value
            DB001029 = txtDB001029.Value
            DB001030 = txtDB001030.Value
            DB001031 = txtDB001031.Value
            DB001032 = txtDB001032.Value
            DB001033 = txtDB001033.Value
            DB001034 = txtDB001034.Value
            DB001035 = txtDB001035.Value
            DB001036 = txtDB001036.Value
            ' DB001051 falls back to "", the first of the DB exceptions named above.
            If cmbDB001051.SelectedValue = Nothing Then
                DB001051 = ""
            Else
                DB001051 = cmbDB001051.SelectedValue
            End If
            DB001052 = chkDB001052.Checked
            DB001053 = chkDB001053.Checked
            DB001054 = txtDB001054.Value
            DB001055 = txtDB001055.Value
            DB001061 = txtDB001061.Value
            DB001062 = txtDB001062.Value
            DB001063 = txtDB001063.Value
            DB001064 = txtDB001064.Value
            DB001071 = txtDB001071.Value
            DB001072 = txtDB001072.Value
            DB001073 = txtDB001073.Value
            DB001074 = txtDB001074.Value
            DB001075 = txtDB001075.Value
            DB001081 = txtDB001081.Value
            DB001082 = txtDB001082.Value
            DB001083 = txtDB001083.Value
            DB001084 = txtDB001084.Value
            ' DB001085 is the only Text field in the 081 to 085 group. The matching group 281 to
            ' 285 further down has the same shape, with 285 as Text.
            DB001085 = txtDB001085.Text
            DB001091 = txtDB001091.Value
            DB001092 = txtDB001092.Value
            DB001093 = txtDB001093.Value
            DB001094 = txtDB001094.Value
            DB001101 = txtDB001101.Value
            DB001102 = txtDB001102.Value
            DB001106 = txtDB001106.Value
            DB001107 = txtDB001107.Value
            DB001111 = txtDB001111.Value
            DB001112 = txtDB001112.Value
            DB001121 = txtDB001121.Value
            DB001122 = txtDB001122.Value
            ' In the 121 to 128 group, 123 and 128 are checkboxes, 125 is Text and the rest are
            ' Value reads. The 321 to 328 group below repeats exactly this mix.
            DB001123 = chkDB001123.Checked
            DB001124 = txtDB001124.Value
            DB001125 = txtDB001125.Text
            DB001126 = txtDB001126.Value
            DB001127 = txtDB001127.Value
            DB001128 = chkDB001128.Checked
            DB001131 = txtDB001131.Value
            DB001132 = txtDB001132.Value
            DB001133 = txtDB001133.Value
            DB001141 = txtDB001141.Value
            DB001142 = txtDB001142.Value
            DB001143 = txtDB001143.Value
            DB001151 = txtDB001151.Value
            DB001152 = txtDB001152.Value
            DB001153 = txtDB001153.Value
            DB001161 = txtDB001161.Value
            DB001162 = txtDB001162.Value
            DB001163 = txtDB001163.Value
            DB001164 = txtDB001164.Value
            DB001165 = txtDB001165.Value
            DB001166 = txtDB001166.Value
            DB001167 = txtDB001167.Value
            ' DB001261 to DB001333 mirror DB001061 to DB001133 field by field, with 200 added to
            ' each number and the same kind of read for each. Keep the two groups in step when
            ' editing either.
            DB001261 = txtDB001261.Value
            DB001262 = txtDB001262.Value
            DB001263 = txtDB001263.Value
            DB001264 = txtDB001264.Value
            DB001271 = txtDB001271.Value
            DB001272 = txtDB001272.Value
            DB001273 = txtDB001273.Value
            DB001274 = txtDB001274.Value
            DB001275 = txtDB001275.Value
            DB001281 = txtDB001281.Value
            DB001282 = txtDB001282.Value
            DB001283 = txtDB001283.Value
            DB001284 = txtDB001284.Value
            DB001285 = txtDB001285.Text
            DB001291 = txtDB001291.Value
            DB001292 = txtDB001292.Value
            DB001293 = txtDB001293.Value
            DB001294 = txtDB001294.Value
            DB001301 = txtDB001301.Value
            DB001302 = txtDB001302.Value
            DB001306 = txtDB001306.Value
            DB001307 = txtDB001307.Value
            DB001311 = txtDB001311.Value
            DB001312 = txtDB001312.Value
            DB001321 = txtDB001321.Value
            DB001322 = txtDB001322.Value
            DB001323 = chkDB001323.Checked
            DB001324 = txtDB001324.Value
            DB001325 = txtDB001325.Text
            DB001326 = txtDB001326.Value
            DB001327 = txtDB001327.Value
            DB001328 = chkDB001328.Checked
            DB001331 = txtDB001331.Value
            DB001332 = txtDB001332.Value
            DB001333 = txtDB001333.Value
            ' From DB001341 to DB001352 the fields alternate: each odd number is a combo falling
            ' back to 0 and the following even number is a Value read. Example: with nothing
            ' selected in cmbDB001343, DB001343 becomes 0 while DB001344 is still read from its
            ' own control.
            If cmbDB001341.SelectedValue = Nothing Then
                DB001341 = 0
            Else
                DB001341 = cmbDB001341.SelectedValue
            End If
            DB001342 = txtDB001342.Value
            If cmbDB001343.SelectedValue = Nothing Then
                DB001343 = 0
            Else
                DB001343 = cmbDB001343.SelectedValue
            End If
            DB001344 = txtDB001344.Value
            If cmbDB001345.SelectedValue = Nothing Then
                DB001345 = 0
            Else
                DB001345 = cmbDB001345.SelectedValue
            End If
            DB001346 = txtDB001346.Value
            If cmbDB001347.SelectedValue = Nothing Then
                DB001347 = 0
            Else
                DB001347 = cmbDB001347.SelectedValue
            End If
            DB001348 = txtDB001348.Value
            If cmbDB001349.SelectedValue = Nothing Then
                DB001349 = 0
            Else
                DB001349 = cmbDB001349.SelectedValue
            End If
            DB001350 = txtDB001350.Value
            If cmbDB001351.SelectedValue = Nothing Then
                DB001351 = 0
            Else
                DB001351 = cmbDB001351.SelectedValue
            End If
            DB001352 = txtDB001352.Value
            ' DB001361 to DB001374 are fourteen Value reads with no combo or Text among them.
            DB001361 = txtDB001361.Value
            DB001362 = txtDB001362.Value
            DB001363 = txtDB001363.Value
            DB001364 = txtDB001364.Value
            DB001365 = txtDB001365.Value
            DB001366 = txtDB001366.Value
            DB001367 = txtDB001367.Value
            DB001368 = txtDB001368.Value
            DB001369 = txtDB001369.Value
            DB001370 = txtDB001370.Value
            DB001371 = txtDB001371.Value
            DB001372 = txtDB001372.Value
            DB001373 = txtDB001373.Value
            DB001374 = txtDB001374.Value
            ' DB001375 falls back to 0 and is followed by the Text field 376 and the Value fields
            ' 377 and 378.
            If cmbDB001375.SelectedValue = Nothing Then
                DB001375 = 0
            Else
                DB001375 = cmbDB001375.SelectedValue
            End If
            DB001376 = txtDB001376.Text
            DB001377 = txtDB001377.Value
            DB001378 = txtDB001378.Value
            ' DB001391 and DB001395 are combos falling back to 0. Around them, 392 to 394 and 396
            ' to 398 are Value reads and 399 is Text.
            If cmbDB001391.SelectedValue = Nothing Then
                DB001391 = 0
            Else
                DB001391 = cmbDB001391.SelectedValue
            End If
            DB001392 = txtDB001392.Value
            DB001393 = txtDB001393.Value
            DB001394 = txtDB001394.Value
            If cmbDB001395.SelectedValue = Nothing Then
                DB001395 = 0
            Else
                DB001395 = cmbDB001395.SelectedValue
            End If
            DB001396 = txtDB001396.Value
            DB001397 = txtDB001397.Value
            DB001398 = txtDB001398.Value
            DB001399 = txtDB001399.Text
            ' DB001411 opens a group that ends at 427. Within it, 415 and 424 to 427 are Text and
            ' every other field is a Value read.
            If cmbDB001411.SelectedValue = Nothing Then
                DB001411 = 0
            Else
                DB001411 = cmbDB001411.SelectedValue
            End If
            DB001412 = txtDB001412.Value
            DB001413 = txtDB001413.Value
            DB001414 = txtDB001414.Value
            DB001415 = txtDB001415.Text
            DB001416 = txtDB001416.Value
            DB001417 = txtDB001417.Value
            DB001418 = txtDB001418.Value
            DB001419 = txtDB001419.Value
            DB001420 = txtDB001420.Value
            DB001421 = txtDB001421.Value
            DB001422 = txtDB001422.Value
            DB001423 = txtDB001423.Value
            DB001424 = txtDB001424.Text
            DB001425 = txtDB001425.Text
            DB001426 = txtDB001426.Text
            DB001427 = txtDB001427.Text
            ' From 431 to 436 the pattern is the reverse of 341 to 352: odd numbers are Value
            ' reads and even numbers are combos falling back to 0.
            DB001431 = txtDB001431.Value
            If cmbDB001432.SelectedValue = Nothing Then
                DB001432 = 0
            Else
                DB001432 = cmbDB001432.SelectedValue
            End If
            DB001433 = txtDB001433.Value
            If cmbDB001434.SelectedValue = Nothing Then
                DB001434 = 0
            Else
                DB001434 = cmbDB001434.SelectedValue
            End If
            DB001435 = txtDB001435.Value
            If cmbDB001436.SelectedValue = Nothing Then
                DB001436 = 0
            Else
                DB001436 = cmbDB001436.SelectedValue
            End If
            DB001437 = txtDB001437.Value
            DB001438 = txtDB001438.Value
            DB001439 = txtDB001439.Value
            DB001440 = txtDB001440.Value
            DB001441 = txtDB001441.Value
            DB001442 = txtDB001442.Value
            ' DB001443 (Text) and DB001444 (checkbox) close this group. Numbering then resumes at
            ' 455 with eleven Value reads up to 465.
            DB001443 = txtDB001443.Text
            DB001444 = chkDB001444.Checked
            DB001455 = txtDB001455.Value
            DB001456 = txtDB001456.Value
            DB001457 = txtDB001457.Value
            DB001458 = txtDB001458.Value
            DB001459 = txtDB001459.Value
            DB001460 = txtDB001460.Value
            DB001461 = txtDB001461.Value
            DB001462 = txtDB001462.Value
            DB001463 = txtDB001463.Value
            DB001464 = txtDB001464.Value
            DB001465 = txtDB001465.Value
            ' DB001466 and DB001468 are combos falling back to 0, each followed by a Value read.
            If cmbDB001466.SelectedValue = Nothing Then
                DB001466 = 0
            Else
                DB001466 = cmbDB001466.SelectedValue
            End If
            DB001467 = txtDB001467.Value
            If cmbDB001468.SelectedValue = Nothing Then
                DB001468 = 0
            Else
                DB001468 = cmbDB001468.SelectedValue
            End If
            DB001469 = txtDB001469.Value
            DB001470 = txtDB001470.Text
            DB001471 = txtDB001471.Value
            DB001472 = txtDB001472.Value
            DB001473 = txtDB001473.Value
            DB001474 = txtDB001474.Value
            DB001475 = txtDB001475.Value
            ' DB001476 is a checkbox, and DB001477 right after it is a combo that falls back to ""
            ' rather than 0.
            DB001476 = chkDB001476.Checked
            If cmbDB001477.SelectedValue = Nothing Then
                DB001477 = ""
            Else
                DB001477 = cmbDB001477.SelectedValue
            End If
            DB001478 = txtDB001478.Value
            DB001481 = txtDB001481.Value
            DB001482 = txtDB001482.Value
            DB001483 = txtDB001483.Value
            ' DB001484 falls back to 0 while DB001486, two lines below, falls back to "".
            ' Neighbouring combos here differ in the type of their fallback, so copy the right one
            ' when adding a field.
            If cmbDB001484.SelectedValue = Nothing Then
                DB001484 = 0
            Else
                DB001484 = cmbDB001484.SelectedValue
            End If
            DB001485 = txtDB001485.Value
            If cmbDB001486.SelectedValue = Nothing Then
                DB001486 = ""
            Else
                DB001486 = cmbDB001486.SelectedValue
            End If
            DB001487 = txtDB001487.Value
            DB001488 = txtDB001488.Value
            ' The letters A and B split the single number 489 into two Value fields. DC001A13/B13
            ' and several DF pairs use the same device.
            DB001A89 = txtDB001A89.Value
            DB001B89 = txtDB001B89.Value
            DB001490 = txtDB001490.Value
            DB001491 = txtDB001491.Value
            DB001492 = txtDB001492.Text
            DB001496 = txtDB001496.Value
            DB001497 = txtDB001497.Value
            DB001498 = txtDB001498.Value
            DB001499 = txtDB001499.Value
            DB001500 = txtDB001500.Value
            DB001501 = txtDB001501.Value
            ' In the 511 to 522 group, 515, 521 and 522 are Text and the rest are Value reads.
            DB001511 = txtDB001511.Value
            DB001512 = txtDB001512.Value
            DB001513 = txtDB001513.Value
            DB001514 = txtDB001514.Value
            DB001515 = txtDB001515.Text
            DB001516 = txtDB001516.Value
            DB001517 = txtDB001517.Value
            DB001518 = txtDB001518.Value
            DB001519 = txtDB001519.Value
            DB001520 = txtDB001520.Value
            DB001521 = txtDB001521.Text
            DB001522 = txtDB001522.Text
            DB001531 = txtDB001531.Value
            DB001532 = txtDB001532.Value
            DB001533 = txtDB001533.Value
            DB001534 = txtDB001534.Value
            DB001535 = txtDB001535.Value
            DB001536 = txtDB001536.Text
            ' DB001537, DB001551 and DB001553 are combos falling back to 0, placed among long runs
            ' of Value reads.
            If cmbDB001537.SelectedValue = Nothing Then
                DB001537 = 0
            Else
                DB001537 = cmbDB001537.SelectedValue
            End If
            DB001538 = txtDB001538.Value
            DB001539 = txtDB001539.Value
            DB001540 = txtDB001540.Value
            DB001541 = txtDB001541.Value
            DB001542 = txtDB001542.Value
            DB001543 = txtDB001543.Value
            DB001544 = txtDB001544.Value
            DB001545 = txtDB001545.Value
            DB001546 = txtDB001546.Value
            DB001547 = txtDB001547.Value
            DB001548 = txtDB001548.Value
            DB001549 = txtDB001549.Value
            DB001550 = txtDB001550.Value
            If cmbDB001551.SelectedValue = Nothing Then
                DB001551 = 0
            Else
                DB001551 = cmbDB001551.SelectedValue
            End If
            DB001552 = txtDB001552.Value
            If cmbDB001553.SelectedValue = Nothing Then
                DB001553 = 0
            Else
                DB001553 = cmbDB001553.SelectedValue
            End If
            DB001554 = txtDB001554.Value
            DB001561 = txtDB001561.Value
            DB001562 = txtDB001562.Value
            DB001563 = txtDB001563.Value
            DB001564 = txtDB001564.Value
            DB001565 = txtDB001565.Value
            DB001566 = txtDB001566.Value
            ' DB001571, DB001581 and DB001596 also fall back to 0. DB001595 just before the last
            ' of them is a Text read.
            If cmbDB001571.SelectedValue = Nothing Then
                DB001571 = 0
            Else
                DB001571 = cmbDB001571.SelectedValue
            End If
            DB001572 = txtDB001572.Value
            DB001573 = txtDB001573.Value
            DB001574 = txtDB001574.Value
            DB001575 = txtDB001575.Value
            DB001576 = txtDB001576.Value
            DB001577 = txtDB001577.Value
            DB001578 = txtDB001578.Value
            DB001579 = txtDB001579.Value
            If cmbDB001581.SelectedValue = Nothing Then
                DB001581 = 0
            Else
                DB001581 = cmbDB001581.SelectedValue
            End If
            DB001582 = txtDB001582.Value
            DB001583 = txtDB001583.Value
            DB001584 = txtDB001584.Value
            DB001585 = txtDB001585.Value
            DB001586 = txtDB001586.Value
            DB001587 = txtDB001587.Value
            DB001588 = txtDB001588.Value
            DB001589 = txtDB001589.Value
            DB001591 = txtDB001591.Value
            DB001592 = txtDB001592.Value
            DB001595 = txtDB001595.Text
            If cmbDB001596.SelectedValue = Nothing Then
                DB001596 = 0
            Else
                DB001596 = cmbDB001596.SelectedValue
            End If
            DB001597 = txtDB001597.Value
            DB001598 = txtDB001598.Value
            DB001599 = txtDB001599.Value
            DB001600 = txtDB001600.Value
            DB001601 = txtDB001601.Value
            DB001602 = txtDB001602.Value
            ' DB001611 (Text), DB001612 and DB001613 (checkboxes) are the last DB001 fields before
            ' the DB6xx blocks. Numbering of DB001 resumes at 701 after them.
            DB001611 = txtDB001611.Text
            DB001612 = chkDB001612.Checked
            DB001613 = chkDB001613.Checked
            ' DB601 has only a checkbox, a text and an up-down. It does not follow the layout of
            ' DB602 to DB609 below.
            DB601001 = chkDB601001.Checked
            DB601004 = txtDB601004.Text
            ' udDB601005 is read through Value, like the two up-downs 005 and 006 in each of the
            ' following blocks.
            DB601005 = udDB601005.Value
            ' DB602 to DB609 share one shape: combo 001 (no selection stores ""), text 004,
            ' up-downs 005 and 006, value A07, flag B07 and checkbox 008. A change to one block
            ' usually belongs in all eight.
            If cmbDB602001.SelectedValue = Nothing Then
                DB602001 = ""
            Else
                DB602001 = cmbDB602001.SelectedValue
            End If
            DB602004 = txtDB602004.Text
            ' DB602005 and DB602006 come from up-downs through Value, while DB602A07 comes from a
            ' Value read on a text-style control.
            DB602005 = udDB602005.Value
            DB602006 = udDB602006.Value
            DB602A07 = txtDB602A07.Value
            ' Ticked stores "C" and unticked stores an empty string, not a Boolean. The same rule
            ' holds for DB603B07 to DB609B07.
            If chkDB602B07.Checked = True Then
                ' Example: chkDB602B07 ticked gives DB602B07 = "C", and cleared gives "". No other
                ' value is ever written to this field by Salva.
                DB602B07 = "C"
            Else
                DB602B07 = ""
            End If
            DB602008 = chkDB602008.Checked
            ' The DB603 block repeats DB602 with 602 replaced by 603 in every control and field
            ' name.
            If cmbDB603001.SelectedValue = Nothing Then
                DB603001 = ""
            Else
                DB603001 = cmbDB603001.SelectedValue
            End If
            DB603004 = txtDB603004.Text
            DB603005 = udDB603005.Value
            DB603006 = udDB603006.Value
            DB603A07 = txtDB603A07.Value
            If chkDB603B07.Checked = True Then
                DB603B07 = "C"
            Else
                DB603B07 = ""
            End If
            DB603008 = chkDB603008.Checked
            ' A failure inside one DB6xx block that is resumed skips only the failing statement.
            ' The later blocks still run, so a bad value in DB604 does not stop DB605 to DB609
            ' from being copied.
            If cmbDB604001.SelectedValue = Nothing Then
                DB604001 = ""
            Else
                DB604001 = cmbDB604001.SelectedValue
            End If
            DB604004 = txtDB604004.Text
            DB604005 = udDB604005.Value
            DB604006 = udDB604006.Value
            DB604A07 = txtDB604A07.Value
            If chkDB604B07.Checked = True Then
                DB604B07 = "C"
            Else
                DB604B07 = ""
            End If
            DB604008 = chkDB604008.Checked
            If cmbDB605001.SelectedValue = Nothing Then
                DB605001 = ""
            Else
                DB605001 = cmbDB605001.SelectedValue
            End If
            DB605004 = txtDB605004.Text
            DB605005 = udDB605005.Value
            DB605006 = udDB605006.Value
            DB605A07 = txtDB605A07.Value
            If chkDB605B07.Checked = True Then
                DB605B07 = "C"
            Else
                DB605B07 = ""
            End If
            DB605008 = chkDB605008.Checked
            If cmbDB606001.SelectedValue = Nothing Then
                DB606001 = ""
            Else
                DB606001 = cmbDB606001.SelectedValue
            End If
            DB606004 = txtDB606004.Text
            DB606005 = udDB606005.Value
            DB606006 = udDB606006.Value
            DB606A07 = txtDB606A07.Value
            If chkDB606B07.Checked = True Then
                DB606B07 = "C"
            Else
                DB606B07 = ""
            End If
            DB606008 = chkDB606008.Checked
            If cmbDB607001.SelectedValue = Nothing Then
                DB607001 = ""
            Else
                DB607001 = cmbDB607001.SelectedValue
            End If
            DB607004 = txtDB607004.Text
            DB607005 = udDB607005.Value
            DB607006 = udDB607006.Value
            DB607A07 = txtDB607A07.Value
            If chkDB607B07.Checked = True Then
                DB607B07 = "C"
            Else
                DB607B07 = ""
            End If
            DB607008 = chkDB607008.Checked
            If cmbDB608001.SelectedValue = Nothing Then
                DB608001 = ""
            Else
                DB608001 = cmbDB608001.SelectedValue
            End If
            DB608004 = txtDB608004.Text
            DB608005 = udDB608005.Value
            DB608006 = udDB608006.Value
            DB608A07 = txtDB608A07.Value
            If chkDB608B07.Checked = True Then
                DB608B07 = "C"
            Else
                DB608B07 = ""
            End If
            DB608008 = chkDB608008.Checked
            If cmbDB609001.SelectedValue = Nothing Then
                DB609001 = ""
            Else
                DB609001 = cmbDB609001.SelectedValue
            End If
            DB609004 = txtDB609004.Text
            DB609005 = udDB609005.Value
            DB609006 = udDB609006.Value
            DB609A07 = txtDB609A07.Value
            If chkDB609B07.Checked = True Then
                DB609B07 = "C"
            Else
                DB609B07 = ""
            End If
            DB609008 = chkDB609008.Checked
            ' A single value that follows the repeated DB6xx blocks and belongs to none of them.
            DB610001 = txtDB610001.Value
            ' Between DB001701 and DB001713, the combos 702, 703, 709 and 710 fall back to 0.
            ' Fields 701, 705, 707, 708 and 712 are Text, 706 and 713 are checkboxes, and 704 and
            ' 711 are Value reads.
            DB001701 = txtDB001701.Text
            If cmbDB001702.SelectedValue = Nothing Then
                DB001702 = 0
            Else
                DB001702 = cmbDB001702.SelectedValue
            End If
            If cmbDB001703.SelectedValue = Nothing Then
                DB001703 = 0
            Else
                DB001703 = cmbDB001703.SelectedValue
            End If
            DB001704 = txtDB001704.Value
            DB001705 = txtDB001705.Text
            DB001706 = chkDB001706.Checked
            DB001707 = txtDB001707.Text
            DB001708 = txtDB001708.Text
            If cmbDB001709.SelectedValue = Nothing Then
                DB001709 = 0
            Else
                DB001709 = cmbDB001709.SelectedValue
            End If
            If cmbDB001710.SelectedValue = Nothing Then
                DB001710 = 0
            Else
                DB001710 = cmbDB001710.SelectedValue
            End If
            DB001711 = txtDB001711.Value
            DB001712 = txtDB001712.Text
            DB001713 = chkDB001713.Checked
            ' The DC, DF and DN groups and ANNOTAZIONI still sit inside the chkQuadroG block, so
            ' they are saved only when section G is ticked.
            DC001001 = txtDC001001.Text
            ' DC001002, DC001003 and DC001007 take the checkbox state directly, unlike the
            ' twelve-checkbox groups below, which become "1"/"0" digits.
            DC001002 = chkDC001002.Checked
            DC001003 = chkDC001003.Checked
            DC001004 = txtDC001004.Value
            DC001005 = txtDC001005.Value
            DC001006 = txtDC001006.Value
            DC001007 = chkDC001007.Checked
            ' An upper bound of 12 gives indexes 0 to 12, and index 0 is never used. The same
            ' array is reused for DC001036, DC001038, DC001042 and DC001048. That works only
            ' because each block below rewrites all twelve slots before they are joined. A block
            ' that skipped a slot would carry over the previous field's digit.
            Dim VettCuoriDC001008(12) As String
            ' Slot n always comes from the checkbox with suffix _n. The If blocks could be
            ' reordered without changing the result as long as each index stays paired with its
            ' suffix.
            If chkDC001008_1.Checked = True Then
                VettCuoriDC001008(1) = "1"
            Else
                VettCuoriDC001008(1) = "0"
            End If
            If chkDC001008_2.Checked = True Then
                VettCuoriDC001008(2) = "1"
            Else
                VettCuoriDC001008(2) = "0"
            End If
            If chkDC001008_3.Checked = True Then
                VettCuoriDC001008(3) = "1"
            Else
                VettCuoriDC001008(3) = "0"
            End If
            If chkDC001008_4.Checked = True Then
                VettCuoriDC001008(4) = "1"
            Else
                VettCuoriDC001008(4) = "0"
            End If
            If chkDC001008_5.Checked = True Then
                VettCuoriDC001008(5) = "1"
            Else
                VettCuoriDC001008(5) = "0"
            End If
            If chkDC001008_6.Checked = True Then
                VettCuoriDC001008(6) = "1"
            Else
                VettCuoriDC001008(6) = "0"
            End If
            If chkDC001008_7.Checked = True Then
                VettCuoriDC001008(7) = "1"
            Else
                VettCuoriDC001008(7) = "0"
            End If
            If chkDC001008_8.Checked = True Then
                VettCuoriDC001008(8) = "1"
            Else
                VettCuoriDC001008(8) = "0"
            End If
            If chkDC001008_9.Checked = True Then
                VettCuoriDC001008(9) = "1"
            Else
                VettCuoriDC001008(9) = "0"
            End If
            If chkDC001008_10.Checked = True Then
                VettCuoriDC001008(10) = "1"
            Else
                VettCuoriDC001008(10) = "0"
            End If
            If chkDC001008_11.Checked = True Then
                VettCuoriDC001008(11) = "1"
            Else
                VettCuoriDC001008(11) = "0"
            End If
            If chkDC001008_12.Checked = True Then
                VettCuoriDC001008(12) = "1"
            Else
                VettCuoriDC001008(12) = "0"
            End If
            ' The result is four spaces followed by twelve "1"/"0" characters, 16 in all, with
            ' checkbox _1 first. Example: only _1 and _12 ticked gives "    100000000001". The
            ' leading spaces and the 1 To 12 order fix each position, so keep both.
            DC001008 = "    "
            For Indice As Integer = 1 To 12
                ' Each pass appends one character, so after twelve passes the string is 4 + 12 =
                ' 16 characters long. The loop starts at 1 and never reads slot 0.
                DC001008 = DC001008 & VettCuoriDC001008(Indice)
            Next
            ' DC001009 to DC001011 are Text, and DC001012 onward are Value reads, with DC001017 as
            ' the only Text field among them.
            DC001009 = txtDC001009.Text
            DC001010 = txtDC001010.Text
            DC001011 = txtDC001011.Text
            DC001012 = txtDC001012.Value
            ' DC001A13 and DC001B13 split number 13 into two Value fields, like DB001A89/B89.
            DC001A13 = txtDC001A13.Value
            DC001B13 = txtDC001B13.Value
            DC001014 = txtDC001014.Value
            DC001015 = txtDC001015.Value
            DC001016 = txtDC001016.Value
            DC001017 = txtDC001017.Text
            DC001018 = txtDC001018.Value
            DC001019 = txtDC001019.Value
            DC001020 = txtDC001020.Value
            DC001021 = txtDC001021.Value
            DC001022 = txtDC001022.Value
            DC001023 = txtDC001023.Value
            DC001024 = txtDC001024.Value
            DC001025 = txtDC001025.Value
            DC001026 = txtDC001026.Value
            DC001027 = txtDC001027.Value
            DC001028 = txtDC001028.Value
            DC001029 = txtDC001029.Value
            DC001030 = txtDC001030.Value
            DC001031 = txtDC001031.Value
            DC001032 = txtDC001032.Value
            DC001033 = txtDC001033.Value
            DC001034 = txtDC001034.Value
            DC001035 = chkDC001035.Checked
            ' From here the array is overwritten for DC001036. DC001008 already holds its finished
            ' string, so the overwrite does not change it.
            If chkDC001036_1.Checked = True Then
                VettCuoriDC001008(1) = "1"
            Else
                VettCuoriDC001008(1) = "0"
            End If
            If chkDC001036_2.Checked = True Then
                VettCuoriDC001008(2) = "1"
            Else
                VettCuoriDC001008(2) = "0"
            End If
            If chkDC001036_3.Checked = True Then
                VettCuoriDC001008(3) = "1"
            Else
                VettCuoriDC001008(3) = "0"
            End If
            If chkDC001036_4.Checked = True Then
                VettCuoriDC001008(4) = "1"
            Else
                VettCuoriDC001008(4) = "0"
            End If
            If chkDC001036_5.Checked = True Then
                VettCuoriDC001008(5) = "1"
            Else
                VettCuoriDC001008(5) = "0"
            End If
            If chkDC001036_6.Checked = True Then
                VettCuoriDC001008(6) = "1"
            Else
                VettCuoriDC001008(6) = "0"
            End If
            If chkDC001036_7.Checked = True Then
                VettCuoriDC001008(7) = "1"
            Else
                VettCuoriDC001008(7) = "0"
            End If
            If chkDC001036_8.Checked = True Then
                VettCuoriDC001008(8) = "1"
            Else
                VettCuoriDC001008(8) = "0"
            End If
            If chkDC001036_9.Checked = True Then
                VettCuoriDC001008(9) = "1"
            Else
                VettCuoriDC001008(9) = "0"
            End If
            If chkDC001036_10.Checked = True Then
                VettCuoriDC001008(10) = "1"
            Else
                VettCuoriDC001008(10) = "0"
            End If
            If chkDC001036_11.Checked = True Then
                VettCuoriDC001008(11) = "1"
            Else
                VettCuoriDC001008(11) = "0"
            End If
            If chkDC001036_12.Checked = True Then
                VettCuoriDC001008(12) = "1"
            Else
                VettCuoriDC001008(12) = "0"
            End If
            ' Same layout as DC001008: four spaces, then twelve digits from chkDC001036_1 to _12.
            DC001036 = "    "
            ' Example: with only chkDC001036_3 and _4 ticked, DC001036 becomes "    001100000000".
            For Indice As Integer = 1 To 12
                DC001036 = DC001036 & VettCuoriDC001008(Indice)
            Next
            ' DC001037 is copied between two uses of the array and does not touch it.
            DC001037 = txtDC001037.Text
            If chkDC001038_1.Checked = True Then
                VettCuoriDC001008(1) = "1"
            Else
                VettCuoriDC001008(1) = "0"
            End If
            If chkDC001038_2.Checked = True Then
                VettCuoriDC001008(2) = "1"
            Else
                VettCuoriDC001008(2) = "0"
            End If
            If chkDC001038_3.Checked = True Then
                VettCuoriDC001008(3) = "1"
            Else
                VettCuoriDC001008(3) = "0"
            End If
            If chkDC001038_4.Checked = True Then
                VettCuoriDC001008(4) = "1"
            Else
                VettCuoriDC001008(4) = "0"
            End If
            If chkDC001038_5.Checked = True Then
                VettCuoriDC001008(5) = "1"
            Else
                VettCuoriDC001008(5) = "0"
            End If
            If chkDC001038_6.Checked = True Then
                VettCuoriDC001008(6) = "1"
            Else
                VettCuoriDC001008(6) = "0"
            End If
            If chkDC001038_7.Checked = True Then
                VettCuoriDC001008(7) = "1"
            Else
                VettCuoriDC001008(7) = "0"
            End If
            If chkDC001038_8.Checked = True Then
                VettCuoriDC001008(8) = "1"
            Else
                VettCuoriDC001008(8) = "0"
            End If
            If chkDC001038_9.Checked = True Then
                VettCuoriDC001008(9) = "1"
            Else
                VettCuoriDC001008(9) = "0"
            End If
            If chkDC001038_10.Checked = True Then
                VettCuoriDC001008(10) = "1"
            Else
                VettCuoriDC001008(10) = "0"
            End If
            If chkDC001038_11.Checked = True Then
                VettCuoriDC001008(11) = "1"
            Else
                VettCuoriDC001008(11) = "0"
            End If
            If chkDC001038_12.Checked = True Then
                VettCuoriDC001008(12) = "1"
            Else
                VettCuoriDC001008(12) = "0"
            End If
            ' Same layout as DC001008: four spaces, then twelve digits from chkDC001038_1 to _12.
            DC001038 = "    "
            ' Example: all twelve chkDC001038 boxes ticked gives "    111111111111", and none
            ' ticked gives four spaces and twelve zeros.
            For Indice As Integer = 1 To 12
                DC001038 = DC001038 & VettCuoriDC001008(Indice)
            Next
            DC001039 = txtDC001039.Text
            DC001040 = txtDC001040.Value
            DC001041 = txtDC001041.Text
            ' Fourth use of the same array. Every slot from 1 to 12 is rewritten again before the
            ' join below.
            If chkDC001042_1.Checked = True Then
                VettCuoriDC001008(1) = "1"
            Else
                VettCuoriDC001008(1) = "0"
            End If
            If chkDC001042_2.Checked = True Then
                VettCuoriDC001008(2) = "1"
            Else
                VettCuoriDC001008(2) = "0"
            End If
            If chkDC001042_3.Checked = True Then
                VettCuoriDC001008(3) = "1"
            Else
                VettCuoriDC001008(3) = "0"
            End If
            If chkDC001042_4.Checked = True Then
                VettCuoriDC001008(4) = "1"
            Else
                VettCuoriDC001008(4) = "0"
            End If
            If chkDC001042_5.Checked = True Then
                VettCuoriDC001008(5) = "1"
            Else
                VettCuoriDC001008(5) = "0"
            End If
            If chkDC001042_6.Checked = True Then
                VettCuoriDC001008(6) = "1"
            Else
                VettCuoriDC001008(6) = "0"
            End If
            If chkDC001042_7.Checked = True Then
                VettCuoriDC001008(7) = "1"
            Else
                VettCuoriDC001008(7) = "0"
            End If
            If chkDC001042_8.Checked = True Then
                VettCuoriDC001008(8) = "1"
            Else
                VettCuoriDC001008(8) = "0"
            End If
            If chkDC001042_9.Checked = True Then
                VettCuoriDC001008(9) = "1"
            Else
                VettCuoriDC001008(9) = "0"
            End If
            If chkDC001042_10.Checked = True Then
                VettCuoriDC001008(10) = "1"
            Else
                VettCuoriDC001008(10) = "0"
            End If
            If chkDC001042_11.Checked = True Then
                VettCuoriDC001008(11) = "1"
            Else
                VettCuoriDC001008(11) = "0"
            End If
            If chkDC001042_12.Checked = True Then
                VettCuoriDC001008(12) = "1"
            Else
                VettCuoriDC001008(12) = "0"
            End If
            ' Same layout as DC001008: four spaces, then twelve digits from chkDC001042_1 to _12.
            DC001042 = "    "
            ' Example: only chkDC001042_12 ticked gives "    000000000001", with the single 1 as
            ' the last character.
            For Indice As Integer = 1 To 12
                DC001042 = DC001042 & VettCuoriDC001008(Indice)
            Next
            DC001043 = txtDC001043.Value
            DC001044 = txtDC001044.Value
            DC001045 = txtDC001045.Value
            DC001046 = txtDC001046.Value
            DC001047 = chkDC001047.Checked
            ' Fifth and last use of the array. Once DC001048 is built, the array is not read again
            ' in Salva.
            If chkDC001048_1.Checked = True Then
                VettCuoriDC001008(1) = "1"
            Else
                VettCuoriDC001008(1) = "0"
            End If
            If chkDC001048_2.Checked = True Then
                VettCuoriDC001008(2) = "1"
            Else
                VettCuoriDC001008(2) = "0"
            End If
            If chkDC001048_3.Checked = True Then
                VettCuoriDC001008(3) = "1"
            Else
                VettCuoriDC001008(3) = "0"
            End If
            If chkDC001048_4.Checked = True Then
                VettCuoriDC001008(4) = "1"
            Else
                VettCuoriDC001008(4) = "0"
            End If
            If chkDC001048_5.Checked = True Then
                VettCuoriDC001008(5) = "1"
            Else
                VettCuoriDC001008(5) = "0"
            End If
            If chkDC001048_6.Checked = True Then
                VettCuoriDC001008(6) = "1"
            Else
                VettCuoriDC001008(6) = "0"
            End If
            If chkDC001048_7.Checked = True Then
                VettCuoriDC001008(7) = "1"
            Else
                VettCuoriDC001008(7) = "0"
            End If
            If chkDC001048_8.Checked = True Then
                VettCuoriDC001008(8) = "1"
            Else
                VettCuoriDC001008(8) = "0"
            End If
            If chkDC001048_9.Checked = True Then
                VettCuoriDC001008(9) = "1"
            Else
                VettCuoriDC001008(9) = "0"
            End If
            If chkDC001048_10.Checked = True Then
                VettCuoriDC001008(10) = "1"
            Else
                VettCuoriDC001008(10) = "0"
            End If
            If chkDC001048_11.Checked = True Then
                VettCuoriDC001008(11) = "1"
            Else
                VettCuoriDC001008(11) = "0"
            End If
            If chkDC001048_12.Checked = True Then
                VettCuoriDC001008(12) = "1"
            Else
                VettCuoriDC001008(12) = "0"
            End If
            ' Same layout as DC001008: four spaces, then twelve digits from chkDC001048_1 to _12.
            DC001048 = "    "
            For Indice As Integer = 1 To 12
                DC001048 = DC001048 & VettCuoriDC001008(Indice)
            Next
            ' DC001049, DC001054 and DC001071 all fall back to "", unlike most DB combos, which
            ' fall back to 0.
            If cmbDC001049.SelectedValue = Nothing Then
                DC001049 = ""
            Else
                DC001049 = cmbDC001049.SelectedValue
            End If
            DC001050 = txtDC001050.Text
            DC001051 = txtDC001051.Text
            DC001052 = txtDC001052.Text
            DC001053 = txtDC001053.Text
            If cmbDC001054.SelectedValue = Nothing Then
                DC001054 = ""
            Else
                DC001054 = cmbDC001054.SelectedValue
            End If
            DC001055 = txtDC001055.Value
            DC001056 = txtDC001056.Value
            DC001057 = txtDC001057.Value
            DC001058 = txtDC001058.Value
            DC001059 = chkDC001059.Checked
            DC001060 = txtDC001060.Value
            If cmbDC001071.SelectedValue = Nothing Then
                DC001071 = ""
            Else
                DC001071 = cmbDC001071.SelectedValue
            End If
            DC001072 = txtDC001072.Text
            DC001073 = txtDC001073.Text
            DC001074 = txtDC001074.Text
            DC001075 = txtDC001075.Text
            ' DC001076 is the last DC field. The DF group follows without any test of its own,
            ' still inside the section G block.
            DC001076 = chkDC001076.Checked
            ' DF001801 to DF001813 are thirteen Value reads, followed by two Text fields, 814 and
            ' 815.
            DF001801 = txtDF001801.Value
            DF001802 = txtDF001802.Value
            DF001803 = txtDF001803.Value
            DF001804 = txtDF001804.Value
            DF001805 = txtDF001805.Value
            DF001806 = txtDF001806.Value
            DF001807 = txtDF001807.Value
            DF001808 = txtDF001808.Value
            DF001809 = txtDF001809.Value
            DF001810 = txtDF001810.Value
            DF001811 = txtDF001811.Value
            DF001812 = txtDF001812.Value
            DF001813 = txtDF001813.Value
            DF001814 = txtDF001814.Text
            DF001815 = txtDF001815.Text
            DF001816 = txtDF001816.Value
            DF001817 = txtDF001817.Value
            DF001818 = chkDF001818.Checked
            DF001819 = txtDF001819.Text
            ' DF A/B pairs appear at 20 to 22 here and again at 35 to 37, 57 to 59, 75, 83, 96 and
            ' 97.
            DF001A20 = txtDF001A20.Value
            DF001B20 = txtDF001B20.Value
            DF001A21 = txtDF001A21.Value
            DF001B21 = txtDF001B21.Value
            DF001A22 = txtDF001A22.Value
            DF001B22 = txtDF001B22.Value
            DF001823 = txtDF001823.Value
            DF001824 = txtDF001824.Value
            DF001825 = txtDF001825.Text
            DF001826 = txtDF001826.Value
            DF001827 = txtDF001827.Value
            DF001828 = txtDF001828.Value
            DF001829 = txtDF001829.Text
            DF001830 = txtDF001830.Value
            DF001831 = txtDF001831.Text
            DF001832 = txtDF001832.Value
            DF001833 = txtDF001833.Text
            DF001834 = txtDF001834.Text
            DF001A35 = txtDF001A35.Value
            DF001B35 = txtDF001B35.Value
            DF001A36 = txtDF001A36.Value
            DF001B36 = txtDF001B36.Value
            DF001A37 = txtDF001A37.Value
            DF001B37 = txtDF001B37.Value
            DF001838 = txtDF001838.Value
            DF001839 = txtDF001839.Value
            DF001840 = txtDF001840.Value
            DF001841 = txtDF001841.Text
            DF001842 = txtDF001842.Value
            DF001843 = txtDF001843.Value
            DF001844 = txtDF001844.Value
            DF001845 = txtDF001845.Text
            DF001846 = txtDF001846.Value
            DF001847 = txtDF001847.Value
            DF001848 = txtDF001848.Value
            DF001849 = txtDF001849.Value
            DF001850 = txtDF001850.Text
            DF001851 = txtDF001851.Value
            DF001852 = txtDF001852.Text
            DF001853 = txtDF001853.Text
            DF001854 = chkDF001854.Checked
            DF001855 = chkDF001855.Checked
            DF001856 = txtDF001856.Text
            DF001A57 = txtDF001A57.Value
            DF001B57 = txtDF001B57.Value
            DF001A58 = txtDF001A58.Value
            DF001B58 = txtDF001B58.Value
            DF001A59 = txtDF001A59.Value
            DF001B59 = txtDF001B59.Value
            DF001860 = txtDF001860.Value
            DF001861 = txtDF001861.Value
            DF001862 = txtDF001862.Value
            DF001863 = txtDF001863.Text
            DF001864 = txtDF001864.Value
            DF001865 = txtDF001865.Value
            DF001866 = txtDF001866.Value
            DF001867 = txtDF001867.Text
            DF001868 = txtDF001868.Value
            DF001869 = txtDF001869.Value
            DF001870 = txtDF001870.Text
            DF001871 = txtDF001871.Value
            DF001872 = txtDF001872.Text
            DF001873 = txtDF001873.Text
            DF001874 = txtDF001874.Value
            DF001A75 = txtDF001A75.Value
            DF001B75 = txtDF001B75.Value
            DF001876 = txtDF001876.Value
            DF001877 = txtDF001877.Text
            DF001878 = txtDF001878.Value
            DF001879 = txtDF001879.Text
            DF001880 = txtDF001880.Text
            DF001881 = txtDF001881.Value
            DF001882 = txtDF001882.Value
            DF001A83 = txtDF001A83.Value
            DF001B83 = txtDF001B83.Value
            DF001884 = txtDF001884.Value
            DF001885 = txtDF001885.Text
            DF001886 = txtDF001886.Value
            DF001887 = txtDF001887.Text
            DF001888 = txtDF001888.Value
            DF001889 = chkDF001889.Checked
            DF001890 = txtDF001890.Value
            DF001891 = txtDF001891.Value
            DF001892 = txtDF001892.Value
            DF001893 = txtDF001893.Value
            DF001894 = txtDF001894.Value
            DF001895 = chkDF001895.Checked
            ' DF001A96 and DF001A97 are Value reads while their B partners are Text. In every
            ' other DF A/B pair, both halves are Value reads.
            DF001A96 = txtDF001A96.Value
            DF001B96 = txtDF001B96.Text
            DF001A97 = txtDF001A97.Value
            DF001B97 = txtDF001B97.Text
            ' DF001898 to DF001911 are fourteen Value reads. The group ends with 914 and 915
            ' (Text) and 916 and 920 (Value).
            DF001898 = txtDF001898.Value
            DF001899 = txtDF001899.Value
            DF001900 = txtDF001900.Value
            DF001901 = txtDF001901.Value
            DF001902 = txtDF001902.Value
            DF001903 = txtDF001903.Value
            DF001904 = txtDF001904.Value
            DF001905 = txtDF001905.Value
            DF001906 = txtDF001906.Value
            DF001907 = txtDF001907.Value
            DF001908 = txtDF001908.Value
            DF001909 = txtDF001909.Value
            DF001910 = txtDF001910.Value
            DF001911 = txtDF001911.Value
            DF001914 = txtDF001914.Text
            DF001915 = txtDF001915.Text
            DF001916 = txtDF001916.Value
            DF001920 = txtDF001920.Value
            ' DN001001 to DN001048 are forty-eight Text copies, the only field group in Salva that
            ' is read entirely through Text.
            DN001001 = txtDN001001.Text
            DN001002 = txtDN001002.Text
            DN001003 = txtDN001003.Text
            DN001004 = txtDN001004.Text
            DN001005 = txtDN001005.Text
            DN001006 = txtDN001006.Text
            DN001007 = txtDN001007.Text
            DN001008 = txtDN001008.Text
            DN001009 = txtDN001009.Text
            DN001010 = txtDN001010.Text
            DN001011 = txtDN001011.Text
            DN001012 = txtDN001012.Text
            DN001013 = txtDN001013.Text
            DN001014 = txtDN001014.Text
            DN001015 = txtDN001015.Text
            DN001016 = txtDN001016.Text
            DN001017 = txtDN001017.Text
            DN001018 = txtDN001018.Text
            DN001019 = txtDN001019.Text
            DN001020 = txtDN001020.Text
            DN001021 = txtDN001021.Text
            DN001022 = txtDN001022.Text
            DN001023 = txtDN001023.Text
            DN001024 = txtDN001024.Text
            DN001025 = txtDN001025.Text
            DN001026 = txtDN001026.Text
            DN001027 = txtDN001027.Text
            DN001028 = txtDN001028.Text
            DN001029 = txtDN001029.Text
            DN001030 = txtDN001030.Text
            DN001031 = txtDN001031.Text
            DN001032 = txtDN001032.Text
            DN001033 = txtDN001033.Text
            DN001034 = txtDN001034.Text
            DN001035 = txtDN001035.Text
            DN001036 = txtDN001036.Text
            DN001037 = txtDN001037.Text
            DN001038 = txtDN001038.Text
            DN001039 = txtDN001039.Text
            DN001040 = txtDN001040.Text
            DN001041 = txtDN001041.Text
            DN001042 = txtDN001042.Text
            DN001043 = txtDN001043.Text
            DN001044 = txtDN001044.Text
            DN001045 = txtDN001045.Text
            DN001046 = txtDN001046.Text
            DN001047 = txtDN001047.Text
            DN001048 = txtDN001048.Text
            ' With section G unticked this line is not reached, and ANNOTAZIONI keeps its earlier
            ' value.
            ANNOTAZIONI = txtANNOTAZIONI.Text
        End If
        ' Keeps the normal path from running on into errGest.
        Exit Sub
' The call below reads Err.Number and Err.Description, which still describe the failing statement
' because nothing after the jump resets Err before they are read.
errGest:
        ' The default cursor is restored before GestioneERRORE runs, so any cursor set earlier
        ' does not remain while the error is handled.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Any reply other than "N" resumes at the statement after the one that failed, and the
        ' handler stays active, so one bad field is skipped and the rest are still copied. On "N"
        ' Salva ends here, and every later field keeps whatever it held before this save, so
        ' storage can hold a mix of new and old values.
        If GestioneERRORE(Err.Number, Err.Description, "Salva", False) <> "N" Then
            ' Example: if txtDB001022.Value cannot be assigned and the reply is not "N", DB001022
            ' keeps its old content and execution continues with DB001023.
            Resume Next
        End If
    End Sub
End Class
