Imports ControlliTelematici.cfunzioni
Imports RegistrazioneCU2018.modmain
Imports ZallaFenGestioneErrore.basGestioneErrore

Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every declaration of the imported company (IDcom) into the open company
    ''' (IDcomAziendaPresente), together with its H, L, G1, G2 and G3 section rows. The imported
    ''' company's data is deleted only after all declarations and sections have been copied.
    ''' </summary>
    Private Sub FondiDichiarazioni()
        ' Read-only recordset over the open company's D rows. It serves only the opening scan that
        ' sets I, and it is closed before any copying starts.
        Dim RsEstrazioneNumeroSocietà As New ADODB.Recordset
        ' Updatable recordset over the whole D table. It receives one appended row per source
        ' declaration and stays open until every declaration has been processed.
        Dim RsDD As New ADODB.Recordset
        ' Target for copied H rows. It is opened and closed once per declaration, inside the outer
        ' loop, before the L section is handled.
        Dim RsDH As New ADODB.Recordset
        ' Shared read-only source cursor. Within one declaration it is opened in turn on the
        ' imported company's H, G1, G2 and G3 rows, and never on two tables at once.
        Dim RsDF As New ADODB.Recordset
        ' Target for copied G1 rows. It is opened on the whole G1 table only while the G1 loop for
        ' the current declaration runs.
        Dim RsDG1 As New ADODB.Recordset
        ' Target for copied G2 rows. It is opened after RsDG1 has been closed and is closed again
        ' before G3 starts.
        Dim RsDG2 As New ADODB.Recordset
        ' Target for copied G3 rows, the last section written for each declaration.
        Dim RsDG3 As New ADODB.Recordset
        ' Target for copied L rows. Unlike the H and G sections, its source rows are read through
        ' RsDN instead of RsDF.
        Dim RsDL As New ADODB.Recordset
        ' Read-only cursor over the imported company's D rows, and it drives the outer loop. Its
        ' current row supplies the PROGRESSIVO used in every section filter and the CodiceAz
        ' written into every copied section row.
        Dim RsDLSorgente As New ADODB.Recordset
        ' Read-only source for the current declaration's L rows. It is closed at the end of each L
        ' loop so it can be reopened with the next declaration's filter.
        Dim RsDN As New ADODB.Recordset
        ' Set when any copy step raises an error, so the imported company's data is kept.
        Dim ErroreCopia As Boolean = False

        ' Next free PROGRESSIVO in the open company. Each copied declaration and all its section
        ' rows take this value, and it is then raised by one.
        Dim I As Long

        ' Starting at 1 means a company with no declarations, or only ones with a null
        ' PROGRESSIVO, numbers the copies from 1.
        I = 1
        ' From here on, any runtime error jumps to the handler at the end of the method.
        On Error GoTo errFrmImportaFile
        ' Read-only pass: cursor type 1 is keyset and lock type 1 is read-only. It is used only to
        ' find the highest PROGRESSIVO already in use.
        RsEstrazioneNumeroSocietà.Open("SELECT * FROM D WHERE ID=" & IDcomAziendaPresente & " ORDER BY PROGRESSIVO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        '**************** 17/10/2017 ******************
        Do While RsEstrazioneNumeroSocietà.EOF = False
            ' Rows with a null PROGRESSIVO are skipped, so they never affect the numbering.
            If IsDBNull(RsEstrazioneNumeroSocietà!PROGRESSIVO) = False Then
                If RsEstrazioneNumeroSocietà!PROGRESSIVO >= I Then
                    I = RsEstrazioneNumeroSocietà!PROGRESSIVO + 1
                End If
            End If
            ' MoveNext is the only step that advances this scan, so the loop ends once the open
            ' company's last row has been read.
            RsEstrazioneNumeroSocietà.MoveNext()
        Loop
        ' Closed before the D table is reopened for writing, so this cursor is not held open
        ' during the copy.
        RsEstrazioneNumeroSocietà.Close()


        ' The whole D table is opened updatable (lock type 2, pessimistic), but only to append
        ' rows with AddNew. No existing row is changed.
        RsDD.Open("SELECT * FROM D", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        ' Ordering by PROGRESSIVO keeps the imported declarations in their original relative order
        ' under the new numbers. For example, source values 1 and 3 become 6 and 7.
        RsDLSorgente.Open("SELECT * FROM D WHERE ID=" & IDcom & " ORDER BY PROGRESSIVO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        ' New rows take the open company's ID, so they never fall under this source filter while
        ' the loop runs. This holds only while the two IDs differ.
        Do While RsDLSorgente.EOF = False
            ' AddNew puts RsDD on a fresh row. Columns not assigned below are never given a value
            ' by this code, so they take whatever the database gives an unassigned column when
            ' Update writes the row.
            RsDD.AddNew()
            ' Only ID and PROGRESSIVO are rewritten. Every other column is copied unchanged from
            ' the source declaration.
            RsDD!ID = IDcomAziendaPresente
            RsDD!PROGRESSIVO = I
            ' From here to the Update call, each column is a straight copy from the current source
            ' row. A null in the source is assigned as it is, with no default put in its place.
            RsDD!CodiceAz = RsDLSorgente!CodiceAz
            ' After the copy, the new row is tied to its source only by these copied values. The
            ' source row itself stays under IDcom until the deletion at the end.
            RsDD!CF = RsDLSorgente!CF
            RsDD!COGNOME = RsDLSorgente!COGNOME
            RsDD!NOME = RsDLSorgente!NOME
            RsDD!SESSO = RsDLSorgente!SESSO
            RsDD!DATANASCITA = RsDLSorgente!DATANASCITA

            ' COMUNENASCITA and PRNASCITA are copied exactly as stored. No lookup or check is done
            ' on them here.
            RsDD!COMUNENASCITA = RsDLSorgente!COMUNENASCITA
            RsDD!PRNASCITA = RsDLSorgente!PRNASCITA

            ' These three columns are copied as stored, with no check against the section rows
            ' copied later.
            RsDD!CATECORIEPARTICOLARI = RsDLSorgente!CATECORIEPARTICOLARI
            RsDD!EVENTIECCEZ = RsDLSorgente!EVENTIECCEZ
            RsDD!CASIDIESCLUSIONE = RsDLSorgente!CASIDIESCLUSIONE
            ' The 2017 and 2018 column groups are copied independently. No value in one group is
            ' derived from the other.
            RsDD!COMUNE2017 = RsDLSorgente!COMUNE2017
            RsDD!PR2017 = RsDLSorgente!PR2017
            RsDD!CODICECOMUNE2017 = RsDLSorgente!CODICECOMUNE2017
            RsDD!FUSIONECOMUNI2017 = RsDLSorgente!FUSIONECOMUNI2017

            RsDD!COMUNE2018 = RsDLSorgente!COMUNE2018
            RsDD!PR2018 = RsDLSorgente!PR2018
            RsDD!CODICECOMUNE2018 = RsDLSorgente!CODICECOMUNE2018
            RsDD!FUSIONECOMUNI2018 = RsDLSorgente!FUSIONECOMUNI2018


            ' RCF through ECODICESTATO are copied as stored, with the same null handling as the
            ' columns above.
            RsDD!RCF = RsDLSorgente!RCF
            RsDD!ECF = RsDLSorgente!ECF
            RsDD!ELOCALITA = RsDLSorgente!ELOCALITA
            RsDD!EINDIRIZZO = RsDLSorgente!EINDIRIZZO
            RsDD!ENORESSHUMAKER = RsDLSorgente!ENORESSHUMAKER
            RsDD!ECODICESTATO = RsDLSorgente!ECODICESTATO

            '**************** 04/02/2020 ******************
            RsDD!QUADROG = RsDLSorgente!QUADROG
            ' QUADROG, QUADROH and QUADROL are taken from the source row. They are not set from
            ' whether any G, H or L rows are actually found below, so they keep whatever the
            ' imported company stored.
            RsDD!QUADROH = RsDLSorgente!QUADROH
            RsDD!QUADROL = RsDLSorgente!QUADROL
            '**************** 04/02/2020 ******************


            RsDD!DatoAnomalo = RsDLSorgente!DatoAnomalo

            ' ORDINEINTERNO is copied unchanged. Unlike PROGRESSIVO, it is not renumbered for the
            ' open company.
            RsDD!ORDINEINTERNO = RsDLSorgente!ORDINEINTERNO
            ' The NMODULI counters are copied as stored. They are not recounted from the section
            ' rows appended below.
            RsDD!NMODULIG = RsDLSorgente!NMODULIG
            RsDD!NMODULIH = RsDLSorgente!NMODULIH
            RsDD!NMODULIL = RsDLSorgente!NMODULIL
            ' The declaration row is committed before its section rows are written under the same
            ' ID and PROGRESSIVO.
            RsDD.Update()

            ' Each section follows the same pattern. Open the whole target table updatable, open
            ' the source rows matching the imported ID and the source declaration's PROGRESSIVO,
            ' then append one copy per source row.
            RsDH.Open("SELECT * FROM H", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' RsDF is reused for the H, G1, G2 and G3 sources. It must be closed before each
            ' reopen, so the Close calls after every section loop cannot be dropped or reordered.
            RsDF.Open("SELECT * FROM H WHERE ID=" & IDcom & " AND PROGRESSIVO=" & RsDLSorgente!PROGRESSIVO & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' A declaration with no H rows makes this loop run zero times, and the D row added
            ' above is still kept.
            Do While RsDF.EOF = False
                ' Each pass appends exactly one H row per source row, so the copy has as many H
                ' rows as the source declaration had, duplicates included.
                RsDH.AddNew()
                ' Section rows must carry the same new ID and PROGRESSIVO as the declaration just
                ' added, or they would no longer belong to it.
                RsDH!ID = IDcomAziendaPresente
                RsDH!PROGRESSIVO = I
                ' CodiceAz comes from the source declaration row, not from the section row.
                ' Sections therefore always carry their declaration's code.
                RsDH!CodiceAz = RsDLSorgente!CodiceAz

                ' CF and MODULO come from the section row itself. A declaration can have several
                ' section rows, told apart by MODULO.
                RsDH!CF = RsDF!CF
                RsDH!MODULO = RsDF!MODULO
                ' Each AU001 column is copied by name from the matching source column. Only the
                ' listed columns are assigned, so any other H column is left for the database to
                ' fill.
                RsDH!AU001001 = RsDF!AU001001
                RsDH!AU001002 = RsDF!AU001002
                RsDH!AU001003 = RsDF!AU001003
                RsDH!AU001004 = RsDF!AU001004
                RsDH!AU001005 = RsDF!AU001005
                RsDH!AU001006 = RsDF!AU001006
                RsDH!AU001007 = RsDF!AU001007
                RsDH!AU001008 = RsDF!AU001008
                RsDH!AU001009 = RsDF!AU001009
                RsDH!AU001010 = RsDF!AU001010
                RsDH!AU001011 = RsDF!AU001011
                RsDH!AU001012 = RsDF!AU001012
                RsDH!AU001013 = RsDF!AU001013
                RsDH!AU001014 = RsDF!AU001014
                RsDH!AU001015 = RsDF!AU001015
                RsDH!AU001016 = RsDF!AU001016

                RsDH!AU001017 = RsDF!AU001017
                RsDH!AU001018 = RsDF!AU001018
                RsDH!AU001019 = RsDF!AU001019
                RsDH!AU001020 = RsDF!AU001020
                RsDH!AU001021 = RsDF!AU001021

                ' Suffixes 022 to 028 and 031 are absent from the list, so those H columns are not
                ' assigned.
                RsDH!AU001029 = RsDF!AU001029
                RsDH!AU001030 = RsDF!AU001030
                RsDH!AU001032 = RsDF!AU001032
                RsDH!AU001033 = RsDF!AU001033
                RsDH!AU001034 = RsDF!AU001034
                RsDH!AU001035 = RsDF!AU001035
                RsDH!AU001036 = RsDF!AU001036
                RsDH!AU001037 = RsDF!AU001037

                RsDH!AU001038 = RsDF!AU001038
                RsDH!AU001039 = RsDF!AU001039
                '---- MUD ----
                RsDH!AU001041 = RsDF!AU001041
                RsDH!AU001042 = RsDF!AU001042

                ' The gaps continue between groups: 040, 043 to 051, 063 to 070, 074 to 100 and
                ' 109 to 130 are not assigned.
                RsDH!AU001052 = RsDF!AU001052
                RsDH!AU001053 = RsDF!AU001053
                RsDH!AU001054 = RsDF!AU001054
                RsDH!AU001055 = RsDF!AU001055
                RsDH!AU001056 = RsDF!AU001056
                RsDH!AU001057 = RsDF!AU001057
                RsDH!AU001058 = RsDF!AU001058
                RsDH!AU001059 = RsDF!AU001059
                RsDH!AU001060 = RsDF!AU001060
                RsDH!AU001061 = RsDF!AU001061
                RsDH!AU001062 = RsDF!AU001062

                RsDH!AU001071 = RsDF!AU001071
                RsDH!AU001072 = RsDF!AU001072
                RsDH!AU001073 = RsDF!AU001073

                ' Blank lines only group the assignments. Their order within a row has no effect,
                ' since nothing reaches the table until Update.
                RsDH!AU001101 = RsDF!AU001101
                RsDH!AU001102 = RsDF!AU001102
                RsDH!AU001103 = RsDF!AU001103
                RsDH!AU001104 = RsDF!AU001104
                RsDH!AU001105 = RsDF!AU001105
                RsDH!AU001106 = RsDF!AU001106
                RsDH!AU001107 = RsDF!AU001107
                RsDH!AU001108 = RsDF!AU001108


                RsDH!AU001131 = RsDF!AU001131
                RsDH!AU001132 = RsDF!AU001132
                RsDH!AU001133 = RsDF!AU001133
                RsDH!AU001134 = RsDF!AU001134
                RsDH!AU001135 = RsDF!AU001135
                RsDH!AU001136 = RsDF!AU001136
                RsDH!AU001137 = RsDF!AU001137
                RsDH!AU001138 = RsDF!AU001138


                ' Update commits the row before MoveNext advances the source. The next AddNew
                ' starts a fresh row.
                RsDH.Update()
                ' Without this MoveNext the loop would never reach EOF and would keep appending
                ' copies of the same source row.
                RsDF.MoveNext()
            Loop
            ' Both recordsets are closed here so that RsDF can be reopened on G1 further down.
            RsDF.Close()
            ' Closing the target after each declaration releases whatever the pessimistic cursor
            ' holds before the next section table is opened.
            RsDH.Close()

            ' The L section uses RsDN as its source rather than RsDF. The pattern and
            ' ID/PROGRESSIVO rewriting are the same as for H.
            RsDL.Open("SELECT * FROM L", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' The filter uses the imported ID and the source PROGRESSIVO, not I, because the
            ' source rows still carry their old numbers. RsDN is read-only, so nothing in the
            ' imported company is changed here.
            RsDN.Open("SELECT * FROM L WHERE ID=" & IDcom & " AND PROGRESSIVO=" & RsDLSorgente!PROGRESSIVO & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' Zero matching L rows leaves the new declaration without L rows, and no error is
            ' raised.
            Do While RsDN.EOF = False
                RsDL.AddNew()
                ' Same renumbering as the declaration row: new company ID and the current I.
                RsDL!ID = IDcomAziendaPresente
                RsDL!PROGRESSIVO = I
                ' As in every section, CodiceAz comes from the source declaration row, while CF
                ' and MODULO come from the L row itself.
                RsDL!CodiceAz = RsDLSorgente!CodiceAz
                RsDL!CF = RsDN!CF
                RsDL!MODULO = RsDN!MODULO
                ' The LB001 columns are copied in five blocks of sixteen, with suffixes 001 to
                ' 016, 101 to 116, 201 to 216, 301 to 316 and 401 to 416. Suffixes outside these
                ' ranges are not assigned.
                RsDL!LB001001 = RsDN!LB001001
                RsDL!LB001002 = RsDN!LB001002
                RsDL!LB001003 = RsDN!LB001003
                RsDL!LB001004 = RsDN!LB001004
                RsDL!LB001005 = RsDN!LB001005
                RsDL!LB001006 = RsDN!LB001006
                RsDL!LB001007 = RsDN!LB001007
                RsDL!LB001008 = RsDN!LB001008
                RsDL!LB001009 = RsDN!LB001009
                RsDL!LB001010 = RsDN!LB001010
                RsDL!LB001011 = RsDN!LB001011
                RsDL!LB001012 = RsDN!LB001012
                RsDL!LB001013 = RsDN!LB001013
                RsDL!LB001014 = RsDN!LB001014
                RsDL!LB001015 = RsDN!LB001015
                RsDL!LB001016 = RsDN!LB001016


                RsDL!LB001101 = RsDN!LB001101
                RsDL!LB001102 = RsDN!LB001102
                RsDL!LB001103 = RsDN!LB001103
                RsDL!LB001104 = RsDN!LB001104
                RsDL!LB001105 = RsDN!LB001105
                RsDL!LB001106 = RsDN!LB001106
                RsDL!LB001107 = RsDN!LB001107
                RsDL!LB001108 = RsDN!LB001108
                RsDL!LB001109 = RsDN!LB001109
                RsDL!LB001110 = RsDN!LB001110
                RsDL!LB001111 = RsDN!LB001111
                RsDL!LB001112 = RsDN!LB001112
                RsDL!LB001113 = RsDN!LB001113
                RsDL!LB001114 = RsDN!LB001114
                RsDL!LB001115 = RsDN!LB001115
                RsDL!LB001116 = RsDN!LB001116

                RsDL!LB001201 = RsDN!LB001201
                RsDL!LB001202 = RsDN!LB001202
                RsDL!LB001203 = RsDN!LB001203
                RsDL!LB001204 = RsDN!LB001204
                RsDL!LB001205 = RsDN!LB001205
                RsDL!LB001206 = RsDN!LB001206
                RsDL!LB001207 = RsDN!LB001207
                RsDL!LB001208 = RsDN!LB001208
                RsDL!LB001209 = RsDN!LB001209
                RsDL!LB001210 = RsDN!LB001210
                RsDL!LB001211 = RsDN!LB001211
                RsDL!LB001212 = RsDN!LB001212
                RsDL!LB001213 = RsDN!LB001213
                RsDL!LB001214 = RsDN!LB001214
                RsDL!LB001215 = RsDN!LB001215
                RsDL!LB001216 = RsDN!LB001216

                RsDL!LB001301 = RsDN!LB001301
                RsDL!LB001302 = RsDN!LB001302
                RsDL!LB001303 = RsDN!LB001303
                RsDL!LB001304 = RsDN!LB001304
                RsDL!LB001305 = RsDN!LB001305
                RsDL!LB001306 = RsDN!LB001306
                RsDL!LB001307 = RsDN!LB001307
                RsDL!LB001308 = RsDN!LB001308
                RsDL!LB001309 = RsDN!LB001309
                RsDL!LB001310 = RsDN!LB001310
                RsDL!LB001311 = RsDN!LB001311
                RsDL!LB001312 = RsDN!LB001312
                RsDL!LB001313 = RsDN!LB001313
                RsDL!LB001314 = RsDN!LB001314
                RsDL!LB001315 = RsDN!LB001315
                RsDL!LB001316 = RsDN!LB001316


                RsDL!LB001401 = RsDN!LB001401
                RsDL!LB001402 = RsDN!LB001402
                RsDL!LB001403 = RsDN!LB001403
                RsDL!LB001404 = RsDN!LB001404
                RsDL!LB001405 = RsDN!LB001405
                RsDL!LB001406 = RsDN!LB001406
                RsDL!LB001407 = RsDN!LB001407
                RsDL!LB001408 = RsDN!LB001408
                RsDL!LB001409 = RsDN!LB001409
                RsDL!LB001410 = RsDN!LB001410
                RsDL!LB001411 = RsDN!LB001411
                RsDL!LB001412 = RsDN!LB001412
                RsDL!LB001413 = RsDN!LB001413
                RsDL!LB001414 = RsDN!LB001414
                RsDL!LB001415 = RsDN!LB001415
                RsDL!LB001416 = RsDN!LB001416


                ' Update writes the L row before the source advances. If it raises an error, the
                ' handler runs, and with Resume Next the MoveNext below follows, so the loop goes
                ' on to the next source row.
                RsDL.Update()
                RsDN.MoveNext()
            Loop
            ' RsDN must be closed here because it is opened again with a new filter for the next
            ' declaration. ADO does not allow Open on a recordset that is already open.
            RsDN.Close()
            ' The target table is reopened for each declaration and each section, so no updatable
            ' recordset stays open across declarations.
            RsDL.Close()

            ' G1 rows are copied with the same rewrite rules: ID and PROGRESSIVO from the open
            ' company, CodiceAz from the source declaration.
            RsDG1.Open("SELECT * FROM G1", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' Same filter shape as H and L: the imported ID plus the source number. RsDLSorgente
            ' has not moved since the D row was written.
            RsDF.Open("SELECT * FROM G1 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & RsDLSorgente!PROGRESSIVO & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsDF.EOF = False
                ' One G1 row is appended per source row, so MODULO values, and any duplicates
                ' among them, are carried across unchanged.
                RsDG1.AddNew()
                ' Rewritten keys tie this G1 row to the declaration numbered I.
                RsDG1!ID = IDcomAziendaPresente
                RsDG1!PROGRESSIVO = I
                RsDG1!CodiceAz = RsDLSorgente!CodiceAz
                RsDG1!CF = RsDF!CF
                RsDG1!MODULO = RsDF!MODULO
                ' G1 copies DB001 columns in groups whose suffixes run from 001 up to 501, with
                ' gaps between groups. A column in a gap is not assigned.
                RsDG1!DB001001 = RsDF!DB001001
                RsDG1!DB001002 = RsDF!DB001002
                RsDG1!DB001003 = RsDF!DB001003
                RsDG1!DB001004 = RsDF!DB001004
                RsDG1!DB001005 = RsDF!DB001005
                RsDG1!DB001006 = RsDF!DB001006
                RsDG1!DB001007 = RsDF!DB001007
                RsDG1!DB001008 = RsDF!DB001008
                RsDG1!DB001009 = RsDF!DB001009
                RsDG1!DB001010 = RsDF!DB001010
                RsDG1!DB001011 = RsDF!DB001011
                RsDG1!DB001021 = RsDF!DB001021
                RsDG1!DB001022 = RsDF!DB001022
                RsDG1!DB001023 = RsDF!DB001023
                RsDG1!DB001024 = RsDF!DB001024
                RsDG1!DB001025 = RsDF!DB001025
                RsDG1!DB001026 = RsDF!DB001026
                RsDG1!DB001027 = RsDF!DB001027
                RsDG1!DB001028 = RsDF!DB001028
                RsDG1!DB001029 = RsDF!DB001029
                RsDG1!DB001030 = RsDF!DB001030

                RsDG1!DB001031 = RsDF!DB001031
                RsDG1!DB001032 = RsDF!DB001032
                RsDG1!DB001033 = RsDF!DB001033
                RsDG1!DB001034 = RsDF!DB001034
                RsDG1!DB001035 = RsDF!DB001035
                RsDG1!DB001036 = RsDF!DB001036

                RsDG1!DB001051 = RsDF!DB001051
                RsDG1!DB001052 = RsDF!DB001052
                RsDG1!DB001053 = RsDF!DB001053
                RsDG1!DB001054 = RsDF!DB001054
                RsDG1!DB001055 = RsDF!DB001055

                RsDG1!DB001061 = RsDF!DB001061
                RsDG1!DB001062 = RsDF!DB001062
                RsDG1!DB001063 = RsDF!DB001063
                RsDG1!DB001064 = RsDF!DB001064

                RsDG1!DB001071 = RsDF!DB001071
                RsDG1!DB001072 = RsDF!DB001072
                RsDG1!DB001073 = RsDF!DB001073
                RsDG1!DB001074 = RsDF!DB001074
                RsDG1!DB001075 = RsDF!DB001075

                RsDG1!DB001081 = RsDF!DB001081
                RsDG1!DB001082 = RsDF!DB001082
                RsDG1!DB001083 = RsDF!DB001083
                RsDG1!DB001084 = RsDF!DB001084
                RsDG1!DB001085 = RsDF!DB001085

                RsDG1!DB001091 = RsDF!DB001091
                RsDG1!DB001092 = RsDF!DB001092
                RsDG1!DB001093 = RsDF!DB001093
                RsDG1!DB001094 = RsDF!DB001094


                RsDG1!DB001101 = RsDF!DB001101
                RsDG1!DB001102 = RsDF!DB001102

                RsDG1!DB001106 = RsDF!DB001106
                RsDG1!DB001107 = RsDF!DB001107

                RsDG1!DB001111 = RsDF!DB001111
                RsDG1!DB001112 = RsDF!DB001112

                RsDG1!DB001121 = RsDF!DB001121
                RsDG1!DB001122 = RsDF!DB001122
                RsDG1!DB001123 = RsDF!DB001123
                RsDG1!DB001124 = RsDF!DB001124
                RsDG1!DB001125 = RsDF!DB001125
                RsDG1!DB001126 = RsDF!DB001126
                RsDG1!DB001127 = RsDF!DB001127
                RsDG1!DB001128 = RsDF!DB001128

                RsDG1!DB001131 = RsDF!DB001131
                RsDG1!DB001132 = RsDF!DB001132
                RsDG1!DB001133 = RsDF!DB001133

                RsDG1!DB001141 = RsDF!DB001141
                RsDG1!DB001142 = RsDF!DB001142
                RsDG1!DB001143 = RsDF!DB001143

                RsDG1!DB001151 = RsDF!DB001151
                RsDG1!DB001152 = RsDF!DB001152
                RsDG1!DB001153 = RsDF!DB001153

                RsDG1!DB001161 = RsDF!DB001161
                RsDG1!DB001162 = RsDF!DB001162
                RsDG1!DB001163 = RsDF!DB001163
                RsDG1!DB001164 = RsDF!DB001164
                RsDG1!DB001165 = RsDF!DB001165
                RsDG1!DB001166 = RsDF!DB001166
                RsDG1!DB001167 = RsDF!DB001167


                ' The suffixes jump from 167 to 261 here, and nothing between them is copied for
                ' G1.
                RsDG1!DB001261 = RsDF!DB001261
                RsDG1!DB001262 = RsDF!DB001262
                RsDG1!DB001263 = RsDF!DB001263
                RsDG1!DB001264 = RsDF!DB001264

                RsDG1!DB001271 = RsDF!DB001271
                RsDG1!DB001272 = RsDF!DB001272
                RsDG1!DB001273 = RsDF!DB001273
                RsDG1!DB001274 = RsDF!DB001274
                RsDG1!DB001275 = RsDF!DB001275


                RsDG1!DB001281 = RsDF!DB001281
                RsDG1!DB001282 = RsDF!DB001282
                RsDG1!DB001283 = RsDF!DB001283
                RsDG1!DB001284 = RsDF!DB001284
                RsDG1!DB001285 = RsDF!DB001285

                RsDG1!DB001291 = RsDF!DB001291
                RsDG1!DB001292 = RsDF!DB001292
                RsDG1!DB001293 = RsDF!DB001293
                RsDG1!DB001294 = RsDF!DB001294


                RsDG1!DB001301 = RsDF!DB001301
                RsDG1!DB001302 = RsDF!DB001302

                RsDG1!DB001306 = RsDF!DB001306
                RsDG1!DB001307 = RsDF!DB001307

                RsDG1!DB001311 = RsDF!DB001311
                RsDG1!DB001312 = RsDF!DB001312

                RsDG1!DB001321 = RsDF!DB001321
                RsDG1!DB001322 = RsDF!DB001322
                RsDG1!DB001323 = RsDF!DB001323
                RsDG1!DB001324 = RsDF!DB001324
                RsDG1!DB001325 = RsDF!DB001325
                RsDG1!DB001326 = RsDF!DB001326
                RsDG1!DB001327 = RsDF!DB001327
                RsDG1!DB001328 = RsDF!DB001328

                RsDG1!DB001331 = RsDF!DB001331
                RsDG1!DB001332 = RsDF!DB001332
                RsDG1!DB001333 = RsDF!DB001333

                RsDG1!DB001341 = RsDF!DB001341
                RsDG1!DB001342 = RsDF!DB001342
                RsDG1!DB001343 = RsDF!DB001343
                RsDG1!DB001344 = RsDF!DB001344
                RsDG1!DB001345 = RsDF!DB001345
                RsDG1!DB001346 = RsDF!DB001346
                RsDG1!DB001347 = RsDF!DB001347
                RsDG1!DB001348 = RsDF!DB001348
                RsDG1!DB001349 = RsDF!DB001349
                RsDG1!DB001350 = RsDF!DB001350
                RsDG1!DB001351 = RsDF!DB001351
                RsDG1!DB001352 = RsDF!DB001352

                RsDG1!DB001361 = RsDF!DB001361
                RsDG1!DB001362 = RsDF!DB001362
                RsDG1!DB001363 = RsDF!DB001363
                RsDG1!DB001364 = RsDF!DB001364
                RsDG1!DB001365 = RsDF!DB001365
                RsDG1!DB001366 = RsDF!DB001366
                RsDG1!DB001367 = RsDF!DB001367
                RsDG1!DB001368 = RsDF!DB001368
                RsDG1!DB001369 = RsDF!DB001369
                RsDG1!DB001370 = RsDF!DB001370
                RsDG1!DB001371 = RsDF!DB001371
                RsDG1!DB001372 = RsDF!DB001372
                RsDG1!DB001373 = RsDF!DB001373
                RsDG1!DB001374 = RsDF!DB001374
                RsDG1!DB001375 = RsDF!DB001375
                RsDG1!DB001376 = RsDF!DB001376
                RsDG1!DB001377 = RsDF!DB001377
                RsDG1!DB001378 = RsDF!DB001378

                RsDG1!DB001391 = RsDF!DB001391
                RsDG1!DB001392 = RsDF!DB001392
                RsDG1!DB001393 = RsDF!DB001393
                RsDG1!DB001394 = RsDF!DB001394
                RsDG1!DB001395 = RsDF!DB001395
                RsDG1!DB001396 = RsDF!DB001396
                RsDG1!DB001397 = RsDF!DB001397
                RsDG1!DB001398 = RsDF!DB001398
                RsDG1!DB001399 = RsDF!DB001399

                RsDG1!DB001411 = RsDF!DB001411
                RsDG1!DB001412 = RsDF!DB001412
                RsDG1!DB001413 = RsDF!DB001413
                RsDG1!DB001414 = RsDF!DB001414
                RsDG1!DB001415 = RsDF!DB001415
                RsDG1!DB001416 = RsDF!DB001416
                RsDG1!DB001417 = RsDF!DB001417
                RsDG1!DB001418 = RsDF!DB001418
                RsDG1!DB001419 = RsDF!DB001419
                RsDG1!DB001420 = RsDF!DB001420
                RsDG1!DB001421 = RsDF!DB001421
                RsDG1!DB001422 = RsDF!DB001422
                RsDG1!DB001423 = RsDF!DB001423
                RsDG1!DB001424 = RsDF!DB001424
                RsDG1!DB001425 = RsDF!DB001425
                RsDG1!DB001426 = RsDF!DB001426
                RsDG1!DB001427 = RsDF!DB001427

                RsDG1!DB001431 = RsDF!DB001431
                RsDG1!DB001432 = RsDF!DB001432
                RsDG1!DB001433 = RsDF!DB001433
                RsDG1!DB001434 = RsDF!DB001434
                RsDG1!DB001435 = RsDF!DB001435
                RsDG1!DB001436 = RsDF!DB001436
                RsDG1!DB001437 = RsDF!DB001437
                RsDG1!DB001438 = RsDF!DB001438
                RsDG1!DB001439 = RsDF!DB001439
                RsDG1!DB001440 = RsDF!DB001440
                RsDG1!DB001441 = RsDF!DB001441
                RsDG1!DB001442 = RsDF!DB001442
                RsDG1!DB001443 = RsDF!DB001443
                RsDG1!DB001444 = RsDF!DB001444

                RsDG1!DB001455 = RsDF!DB001455
                RsDG1!DB001456 = RsDF!DB001456
                RsDG1!DB001457 = RsDF!DB001457
                RsDG1!DB001458 = RsDF!DB001458
                RsDG1!DB001459 = RsDF!DB001459
                RsDG1!DB001460 = RsDF!DB001460
                RsDG1!DB001461 = RsDF!DB001461
                RsDG1!DB001462 = RsDF!DB001462
                RsDG1!DB001463 = RsDF!DB001463
                RsDG1!DB001464 = RsDF!DB001464
                RsDG1!DB001465 = RsDF!DB001465
                RsDG1!DB001466 = RsDF!DB001466
                RsDG1!DB001467 = RsDF!DB001467
                RsDG1!DB001468 = RsDF!DB001468
                RsDG1!DB001469 = RsDF!DB001469
                RsDG1!DB001470 = RsDF!DB001470
                RsDG1!DB001471 = RsDF!DB001471
                RsDG1!DB001472 = RsDF!DB001472
                RsDG1!DB001473 = RsDF!DB001473
                RsDG1!DB001474 = RsDF!DB001474
                RsDG1!DB001475 = RsDF!DB001475
                RsDG1!DB001476 = RsDF!DB001476
                RsDG1!DB001477 = RsDF!DB001477
                RsDG1!DB001478 = RsDF!DB001478

                RsDG1!DB001481 = RsDF!DB001481
                RsDG1!DB001482 = RsDF!DB001482
                RsDG1!DB001483 = RsDF!DB001483
                RsDG1!DB001484 = RsDF!DB001484
                RsDG1!DB001485 = RsDF!DB001485
                RsDG1!DB001486 = RsDF!DB001486
                RsDG1!DB001487 = RsDF!DB001487
                RsDG1!DB001488 = RsDF!DB001488

                ' Columns with A or B in the middle are copied like the numeric ones. The column
                ' list must match the table, because a missing column raises an error on
                ' assignment.
                RsDG1!DB001A89 = RsDF!DB001A89
                RsDG1!DB001B89 = RsDF!DB001B89

                ' The numeric sequence resumes at 490 after the A89 and B89 pair, then skips 493
                ' to 495.
                RsDG1!DB001490 = RsDF!DB001490
                RsDG1!DB001491 = RsDF!DB001491
                RsDG1!DB001492 = RsDF!DB001492

                RsDG1!DB001496 = RsDF!DB001496
                RsDG1!DB001497 = RsDF!DB001497
                RsDG1!DB001498 = RsDF!DB001498
                RsDG1!DB001499 = RsDF!DB001499
                RsDG1!DB001500 = RsDF!DB001500
                RsDG1!DB001501 = RsDF!DB001501

                ' Update commits the G1 row. Nothing assigned above reaches the table before this
                ' call.
                RsDG1.Update()
                RsDF.MoveNext()
            Loop
            ' RsDF is freed here for reuse on G2.
            RsDF.Close()
            ' Closing RsDG1 releases the G1 table before G2 is opened. No two section targets are
            ' open at the same time, though RsDD stays open throughout.
            RsDG1.Close()

            ' G2 rows are copied with the same rewrite rules as the other sections.
            RsDG2.Open("SELECT * FROM G2", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' The G2 source is filtered the same way, by the imported ID and the unchanged source
            ' PROGRESSIVO.
            RsDF.Open("SELECT * FROM G2 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & RsDLSorgente!PROGRESSIVO & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' No G2 rows for this declaration means no G2 copies, because the loop body never
            ' runs.
            Do While RsDF.EOF = False
                RsDG2.AddNew()
                ' Rewritten keys tie this G2 row to the declaration numbered I.
                RsDG2!ID = IDcomAziendaPresente
                RsDG2!PROGRESSIVO = I
                RsDG2!CodiceAz = RsDLSorgente!CodiceAz
                RsDG2!CF = RsDF!CF
                RsDG2!MODULO = RsDF!MODULO
                ' G2 copies DB001 suffixes 511 to 613 and 701 to 713, the DB6 group and the DC001
                ' columns. The DB001 ranges have gaps, and columns in the gaps are not copied.
                RsDG2!DB001511 = RsDF!DB001511
                RsDG2!DB001512 = RsDF!DB001512
                RsDG2!DB001513 = RsDF!DB001513
                RsDG2!DB001514 = RsDF!DB001514
                RsDG2!DB001515 = RsDF!DB001515
                RsDG2!DB001516 = RsDF!DB001516
                RsDG2!DB001517 = RsDF!DB001517
                RsDG2!DB001518 = RsDF!DB001518
                RsDG2!DB001519 = RsDF!DB001519
                RsDG2!DB001520 = RsDF!DB001520
                RsDG2!DB001521 = RsDF!DB001521
                RsDG2!DB001522 = RsDF!DB001522

                RsDG2!DB001531 = RsDF!DB001531
                RsDG2!DB001532 = RsDF!DB001532
                RsDG2!DB001533 = RsDF!DB001533
                RsDG2!DB001534 = RsDF!DB001534
                RsDG2!DB001535 = RsDF!DB001535
                RsDG2!DB001536 = RsDF!DB001536
                RsDG2!DB001537 = RsDF!DB001537
                RsDG2!DB001538 = RsDF!DB001538
                RsDG2!DB001539 = RsDF!DB001539
                RsDG2!DB001540 = RsDF!DB001540
                RsDG2!DB001541 = RsDF!DB001541
                RsDG2!DB001542 = RsDF!DB001542
                RsDG2!DB001543 = RsDF!DB001543
                RsDG2!DB001544 = RsDF!DB001544
                RsDG2!DB001545 = RsDF!DB001545
                RsDG2!DB001546 = RsDF!DB001546
                RsDG2!DB001547 = RsDF!DB001547
                RsDG2!DB001548 = RsDF!DB001548
                RsDG2!DB001549 = RsDF!DB001549
                RsDG2!DB001550 = RsDF!DB001550
                RsDG2!DB001551 = RsDF!DB001551
                RsDG2!DB001552 = RsDF!DB001552
                RsDG2!DB001553 = RsDF!DB001553
                RsDG2!DB001554 = RsDF!DB001554

                RsDG2!DB001561 = RsDF!DB001561
                RsDG2!DB001562 = RsDF!DB001562
                RsDG2!DB001563 = RsDF!DB001563
                RsDG2!DB001564 = RsDF!DB001564
                RsDG2!DB001565 = RsDF!DB001565
                RsDG2!DB001566 = RsDF!DB001566

                RsDG2!DB001571 = RsDF!DB001571
                RsDG2!DB001572 = RsDF!DB001572
                RsDG2!DB001573 = RsDF!DB001573
                RsDG2!DB001574 = RsDF!DB001574
                RsDG2!DB001575 = RsDF!DB001575
                RsDG2!DB001576 = RsDF!DB001576
                RsDG2!DB001577 = RsDF!DB001577
                RsDG2!DB001578 = RsDF!DB001578
                RsDG2!DB001579 = RsDF!DB001579


                RsDG2!DB001581 = RsDF!DB001581
                RsDG2!DB001582 = RsDF!DB001582
                RsDG2!DB001583 = RsDF!DB001583
                RsDG2!DB001584 = RsDF!DB001584
                RsDG2!DB001585 = RsDF!DB001585
                RsDG2!DB001586 = RsDF!DB001586
                RsDG2!DB001587 = RsDF!DB001587
                RsDG2!DB001588 = RsDF!DB001588
                RsDG2!DB001589 = RsDF!DB001589

                RsDG2!DB001591 = RsDF!DB001591
                RsDG2!DB001592 = RsDF!DB001592

                RsDG2!DB001595 = RsDF!DB001595
                RsDG2!DB001596 = RsDF!DB001596
                RsDG2!DB001597 = RsDF!DB001597
                RsDG2!DB001598 = RsDF!DB001598
                RsDG2!DB001599 = RsDF!DB001599
                RsDG2!DB001600 = RsDF!DB001600
                RsDG2!DB001601 = RsDF!DB001601
                RsDG2!DB001602 = RsDF!DB001602

                RsDG2!DB001611 = RsDF!DB001611
                RsDG2!DB001612 = RsDF!DB001612
                RsDG2!DB001613 = RsDF!DB001613

                ' The DB6 columns follow one pattern per middle number. Groups 602 to 609 each
                ' copy suffixes 001, 004, 005, 006, A07, B07 and 008, while 601 copies only 001,
                ' 004 and 005, and 610 only 001.
                RsDG2!DB601001 = RsDF!DB601001
                RsDG2!DB601004 = RsDF!DB601004
                RsDG2!DB601005 = RsDF!DB601005
                RsDG2!DB602001 = RsDF!DB602001

                RsDG2!DB602004 = RsDF!DB602004
                RsDG2!DB602005 = RsDF!DB602005
                RsDG2!DB602006 = RsDF!DB602006

                ' Each of these groups copies an A07 and a B07 column and no plain 007 column.
                RsDG2!DB602A07 = RsDF!DB602A07
                RsDG2!DB602B07 = RsDF!DB602B07


                RsDG2!DB602008 = RsDF!DB602008

                RsDG2!DB603001 = RsDF!DB603001
                RsDG2!DB603004 = RsDF!DB603004
                RsDG2!DB603005 = RsDF!DB603005
                RsDG2!DB603006 = RsDF!DB603006
                RsDG2!DB603A07 = RsDF!DB603A07
                RsDG2!DB603B07 = RsDF!DB603B07
                RsDG2!DB603008 = RsDF!DB603008

                RsDG2!DB604001 = RsDF!DB604001
                RsDG2!DB604004 = RsDF!DB604004
                RsDG2!DB604005 = RsDF!DB604005
                RsDG2!DB604006 = RsDF!DB604006
                RsDG2!DB604A07 = RsDF!DB604A07
                RsDG2!DB604B07 = RsDF!DB604B07
                RsDG2!DB604008 = RsDF!DB604008

                RsDG2!DB605001 = RsDF!DB605001
                RsDG2!DB605004 = RsDF!DB605004
                RsDG2!DB605005 = RsDF!DB605005
                RsDG2!DB605006 = RsDF!DB605006
                RsDG2!DB605A07 = RsDF!DB605A07
                RsDG2!DB605B07 = RsDF!DB605B07
                RsDG2!DB605008 = RsDF!DB605008

                RsDG2!DB606001 = RsDF!DB606001
                RsDG2!DB606004 = RsDF!DB606004
                RsDG2!DB606005 = RsDF!DB606005
                RsDG2!DB606006 = RsDF!DB606006
                RsDG2!DB606A07 = RsDF!DB606A07
                RsDG2!DB606B07 = RsDF!DB606B07
                RsDG2!DB606008 = RsDF!DB606008

                RsDG2!DB607001 = RsDF!DB607001
                RsDG2!DB607004 = RsDF!DB607004
                RsDG2!DB607005 = RsDF!DB607005
                RsDG2!DB607006 = RsDF!DB607006
                RsDG2!DB607A07 = RsDF!DB607A07
                RsDG2!DB607B07 = RsDF!DB607B07
                RsDG2!DB607008 = RsDF!DB607008

                RsDG2!DB608001 = RsDF!DB608001
                RsDG2!DB608004 = RsDF!DB608004
                RsDG2!DB608005 = RsDF!DB608005
                RsDG2!DB608006 = RsDF!DB608006
                RsDG2!DB608A07 = RsDF!DB608A07
                RsDG2!DB608B07 = RsDF!DB608B07
                RsDG2!DB608008 = RsDF!DB608008

                RsDG2!DB609001 = RsDF!DB609001
                RsDG2!DB609004 = RsDF!DB609004
                RsDG2!DB609005 = RsDF!DB609005
                RsDG2!DB609006 = RsDF!DB609006
                RsDG2!DB609A07 = RsDF!DB609A07
                RsDG2!DB609B07 = RsDF!DB609B07
                RsDG2!DB609008 = RsDF!DB609008

                RsDG2!DB610001 = RsDF!DB610001


                ' The DB001 sequence resumes at 701 to 713 after the DB6 group.
                RsDG2!DB001701 = RsDF!DB001701
                RsDG2!DB001702 = RsDF!DB001702
                RsDG2!DB001703 = RsDF!DB001703
                RsDG2!DB001704 = RsDF!DB001704
                RsDG2!DB001705 = RsDF!DB001705
                RsDG2!DB001706 = RsDF!DB001706
                RsDG2!DB001707 = RsDF!DB001707
                RsDG2!DB001708 = RsDF!DB001708
                RsDG2!DB001709 = RsDF!DB001709
                RsDG2!DB001710 = RsDF!DB001710
                RsDG2!DB001711 = RsDF!DB001711
                RsDG2!DB001712 = RsDF!DB001712
                RsDG2!DB001713 = RsDF!DB001713

                ' DC001 columns run from 001 to 060 and from 071 to 076. Suffix 013 is copied only
                ' as the A13 and B13 pair.
                RsDG2!DC001001 = RsDF!DC001001
                RsDG2!DC001002 = RsDF!DC001002
                RsDG2!DC001003 = RsDF!DC001003
                RsDG2!DC001004 = RsDF!DC001004
                RsDG2!DC001005 = RsDF!DC001005
                RsDG2!DC001006 = RsDF!DC001006
                RsDG2!DC001007 = RsDF!DC001007
                RsDG2!DC001008 = RsDF!DC001008
                RsDG2!DC001009 = RsDF!DC001009
                RsDG2!DC001010 = RsDF!DC001010
                RsDG2!DC001011 = RsDF!DC001011
                RsDG2!DC001012 = RsDF!DC001012

                RsDG2!DC001A13 = RsDF!DC001A13
                RsDG2!DC001B13 = RsDF!DC001B13

                RsDG2!DC001014 = RsDF!DC001014
                RsDG2!DC001015 = RsDF!DC001015
                RsDG2!DC001016 = RsDF!DC001016
                RsDG2!DC001017 = RsDF!DC001017
                RsDG2!DC001018 = RsDF!DC001018
                RsDG2!DC001019 = RsDF!DC001019
                RsDG2!DC001020 = RsDF!DC001020

                RsDG2!DC001021 = RsDF!DC001021
                RsDG2!DC001022 = RsDF!DC001022
                RsDG2!DC001023 = RsDF!DC001023
                RsDG2!DC001024 = RsDF!DC001024
                RsDG2!DC001025 = RsDF!DC001025
                RsDG2!DC001026 = RsDF!DC001026
                RsDG2!DC001027 = RsDF!DC001027
                RsDG2!DC001028 = RsDF!DC001028
                RsDG2!DC001029 = RsDF!DC001029
                RsDG2!DC001030 = RsDF!DC001030
                RsDG2!DC001031 = RsDF!DC001031
                RsDG2!DC001032 = RsDF!DC001032
                RsDG2!DC001033 = RsDF!DC001033
                RsDG2!DC001034 = RsDF!DC001034
                RsDG2!DC001035 = RsDF!DC001035
                RsDG2!DC001036 = RsDF!DC001036

                RsDG2!DC001037 = RsDF!DC001037
                RsDG2!DC001038 = RsDF!DC001038
                RsDG2!DC001039 = RsDF!DC001039
                RsDG2!DC001040 = RsDF!DC001040
                RsDG2!DC001041 = RsDF!DC001041
                RsDG2!DC001042 = RsDF!DC001042
                RsDG2!DC001043 = RsDF!DC001043
                RsDG2!DC001044 = RsDF!DC001044
                RsDG2!DC001045 = RsDF!DC001045
                RsDG2!DC001046 = RsDF!DC001046
                RsDG2!DC001047 = RsDF!DC001047
                RsDG2!DC001048 = RsDF!DC001048
                RsDG2!DC001049 = RsDF!DC001049
                RsDG2!DC001050 = RsDF!DC001050
                RsDG2!DC001051 = RsDF!DC001051
                RsDG2!DC001052 = RsDF!DC001052
                RsDG2!DC001053 = RsDF!DC001053
                RsDG2!DC001054 = RsDF!DC001054
                RsDG2!DC001055 = RsDF!DC001055
                RsDG2!DC001056 = RsDF!DC001056
                RsDG2!DC001057 = RsDF!DC001057
                RsDG2!DC001058 = RsDF!DC001058
                RsDG2!DC001059 = RsDF!DC001059
                RsDG2!DC001060 = RsDF!DC001060

                RsDG2!DC001071 = RsDF!DC001071
                RsDG2!DC001072 = RsDF!DC001072
                RsDG2!DC001073 = RsDF!DC001073
                RsDG2!DC001074 = RsDF!DC001074
                RsDG2!DC001075 = RsDF!DC001075
                RsDG2!DC001076 = RsDF!DC001076



                ' Update commits the G2 row before the source moves on.
                RsDG2.Update()
                RsDF.MoveNext()
            Loop
            ' RsDF is freed here for reuse on G3.
            RsDF.Close()
            ' Closing RsDG2 here, along with RsDF just above, lets both tables be opened afresh
            ' for the next declaration.
            RsDG2.Close()

            ' G3 is the last section copied for each declaration. It uses the same open, copy and
            ' close sequence as G1 and G2.
            RsDG3.Open("SELECT * FROM G3", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' RsDLSorgente still points at the same source row, since it moves only at the end of
            ' the outer loop. All five section filters therefore use one PROGRESSIVO.
            RsDF.Open("SELECT * FROM G3 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & RsDLSorgente!PROGRESSIVO & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While RsDF.EOF = False
                ' One G3 row is appended per source G3 row, with the same key rewrite as the other
                ' sections.
                RsDG3.AddNew()
                ' Rewritten keys tie this G3 row to the declaration numbered I.
                RsDG3!ID = IDcomAziendaPresente
                RsDG3!PROGRESSIVO = I
                RsDG3!CodiceAz = RsDLSorgente!CodiceAz
                RsDG3!CF = RsDF!CF
                RsDG3!MODULO = RsDF!MODULO
                ' G3 copies DF001 columns with suffixes from 801 to 920, then DN001 columns 001 to
                ' 048, all into one row.
                RsDG3!DF001801 = RsDF!DF001801
                RsDG3!DF001802 = RsDF!DF001802
                RsDG3!DF001803 = RsDF!DF001803
                RsDG3!DF001804 = RsDF!DF001804
                RsDG3!DF001805 = RsDF!DF001805
                RsDG3!DF001806 = RsDF!DF001806
                RsDG3!DF001807 = RsDF!DF001807
                RsDG3!DF001808 = RsDF!DF001808
                RsDG3!DF001809 = RsDF!DF001809
                RsDG3!DF001810 = RsDF!DF001810
                RsDG3!DF001811 = RsDF!DF001811
                RsDG3!DF001812 = RsDF!DF001812
                RsDG3!DF001813 = RsDF!DF001813
                RsDG3!DF001814 = RsDF!DF001814
                RsDG3!DF001815 = RsDF!DF001815

                RsDG3!DF001816 = RsDF!DF001816
                RsDG3!DF001817 = RsDF!DF001817
                RsDG3!DF001818 = RsDF!DF001818

                RsDG3!DF001819 = RsDF!DF001819
                ' For suffixes 20, 21 and 22, only the A and B columns are assigned. There is no
                ' DF001820, DF001821 or DF001822 assignment.
                RsDG3!DF001A20 = RsDF!DF001A20
                RsDG3!DF001B20 = RsDF!DF001B20
                RsDG3!DF001A21 = RsDF!DF001A21
                RsDG3!DF001B21 = RsDF!DF001B21
                RsDG3!DF001A22 = RsDF!DF001A22
                RsDG3!DF001B22 = RsDF!DF001B22
                RsDG3!DF001823 = RsDF!DF001823
                RsDG3!DF001824 = RsDF!DF001824
                RsDG3!DF001825 = RsDF!DF001825
                RsDG3!DF001826 = RsDF!DF001826
                RsDG3!DF001827 = RsDF!DF001827
                RsDG3!DF001828 = RsDF!DF001828
                RsDG3!DF001829 = RsDF!DF001829
                RsDG3!DF001830 = RsDF!DF001830
                RsDG3!DF001831 = RsDF!DF001831
                RsDG3!DF001832 = RsDF!DF001832
                RsDG3!DF001833 = RsDF!DF001833
                RsDG3!DF001834 = RsDF!DF001834

                ' Suffixes 35 to 37, and later 57 to 59, 75, 83, 96 and 97, follow the same A and
                ' B pattern.
                RsDG3!DF001A35 = RsDF!DF001A35
                RsDG3!DF001B35 = RsDF!DF001B35
                RsDG3!DF001A36 = RsDF!DF001A36
                RsDG3!DF001B36 = RsDF!DF001B36
                RsDG3!DF001A37 = RsDF!DF001A37
                RsDG3!DF001B37 = RsDF!DF001B37

                RsDG3!DF001838 = RsDF!DF001838
                RsDG3!DF001839 = RsDF!DF001839
                RsDG3!DF001840 = RsDF!DF001840
                RsDG3!DF001841 = RsDF!DF001841
                RsDG3!DF001842 = RsDF!DF001842
                RsDG3!DF001843 = RsDF!DF001843
                RsDG3!DF001844 = RsDF!DF001844
                RsDG3!DF001845 = RsDF!DF001845
                RsDG3!DF001846 = RsDF!DF001846
                RsDG3!DF001847 = RsDF!DF001847
                RsDG3!DF001848 = RsDF!DF001848
                RsDG3!DF001849 = RsDF!DF001849
                RsDG3!DF001850 = RsDF!DF001850
                RsDG3!DF001851 = RsDF!DF001851
                RsDG3!DF001852 = RsDF!DF001852
                RsDG3!DF001853 = RsDF!DF001853
                RsDG3!DF001854 = RsDF!DF001854
                RsDG3!DF001855 = RsDF!DF001855
                RsDG3!DF001856 = RsDF!DF001856

                RsDG3!DF001A57 = RsDF!DF001A57
                RsDG3!DF001B57 = RsDF!DF001B57
                RsDG3!DF001A58 = RsDF!DF001A58
                RsDG3!DF001B58 = RsDF!DF001B58
                RsDG3!DF001A59 = RsDF!DF001A59
                RsDG3!DF001B59 = RsDF!DF001B59
                RsDG3!DF001860 = RsDF!DF001860
                RsDG3!DF001861 = RsDF!DF001861
                RsDG3!DF001862 = RsDF!DF001862
                RsDG3!DF001863 = RsDF!DF001863
                RsDG3!DF001864 = RsDF!DF001864
                RsDG3!DF001865 = RsDF!DF001865
                RsDG3!DF001866 = RsDF!DF001866
                RsDG3!DF001867 = RsDF!DF001867
                RsDG3!DF001868 = RsDF!DF001868
                RsDG3!DF001869 = RsDF!DF001869
                RsDG3!DF001870 = RsDF!DF001870
                RsDG3!DF001871 = RsDF!DF001871
                RsDG3!DF001872 = RsDF!DF001872
                RsDG3!DF001873 = RsDF!DF001873
                RsDG3!DF001874 = RsDF!DF001874

                RsDG3!DF001A75 = RsDF!DF001A75
                RsDG3!DF001B75 = RsDF!DF001B75
                RsDG3!DF001876 = RsDF!DF001876
                RsDG3!DF001877 = RsDF!DF001877
                RsDG3!DF001878 = RsDF!DF001878
                RsDG3!DF001879 = RsDF!DF001879
                RsDG3!DF001880 = RsDF!DF001880
                RsDG3!DF001881 = RsDF!DF001881
                RsDG3!DF001882 = RsDF!DF001882

                RsDG3!DF001A83 = RsDF!DF001A83
                RsDG3!DF001B83 = RsDF!DF001B83
                RsDG3!DF001884 = RsDF!DF001884
                RsDG3!DF001885 = RsDF!DF001885
                RsDG3!DF001886 = RsDF!DF001886
                RsDG3!DF001887 = RsDF!DF001887
                RsDG3!DF001888 = RsDF!DF001888
                RsDG3!DF001889 = RsDF!DF001889
                RsDG3!DF001890 = RsDF!DF001890
                RsDG3!DF001891 = RsDF!DF001891
                RsDG3!DF001892 = RsDF!DF001892
                RsDG3!DF001893 = RsDF!DF001893
                RsDG3!DF001894 = RsDF!DF001894
                RsDG3!DF001895 = RsDF!DF001895
                RsDG3!DF001A96 = RsDF!DF001A96
                RsDG3!DF001B96 = RsDF!DF001B96
                RsDG3!DF001A97 = RsDF!DF001A97
                RsDG3!DF001B97 = RsDF!DF001B97
                RsDG3!DF001898 = RsDF!DF001898
                RsDG3!DF001899 = RsDF!DF001899
                RsDG3!DF001900 = RsDF!DF001900
                RsDG3!DF001901 = RsDF!DF001901
                RsDG3!DF001902 = RsDF!DF001902
                RsDG3!DF001903 = RsDF!DF001903
                RsDG3!DF001904 = RsDF!DF001904
                RsDG3!DF001905 = RsDF!DF001905
                RsDG3!DF001906 = RsDF!DF001906
                RsDG3!DF001907 = RsDF!DF001907
                RsDG3!DF001908 = RsDF!DF001908
                RsDG3!DF001909 = RsDF!DF001909
                RsDG3!DF001910 = RsDF!DF001910
                RsDG3!DF001911 = RsDF!DF001911

                ' Suffixes 912, 913 and 917 to 919 are skipped, so those columns are not assigned
                ' here.
                RsDG3!DF001914 = RsDF!DF001914
                RsDG3!DF001915 = RsDF!DF001915
                RsDG3!DF001916 = RsDF!DF001916

                RsDG3!DF001920 = RsDF!DF001920

                ' The DN001 columns 001 to 048 go into the same G3 row as the DF001 columns above.
                ' All of them are written by the single Update below.
                RsDG3!DN001001 = RsDF!DN001001
                RsDG3!DN001002 = RsDF!DN001002
                RsDG3!DN001003 = RsDF!DN001003
                RsDG3!DN001004 = RsDF!DN001004
                RsDG3!DN001005 = RsDF!DN001005
                RsDG3!DN001006 = RsDF!DN001006
                RsDG3!DN001007 = RsDF!DN001007
                RsDG3!DN001008 = RsDF!DN001008
                RsDG3!DN001009 = RsDF!DN001009
                RsDG3!DN001010 = RsDF!DN001010
                RsDG3!DN001011 = RsDF!DN001011
                RsDG3!DN001012 = RsDF!DN001012
                RsDG3!DN001013 = RsDF!DN001013
                RsDG3!DN001014 = RsDF!DN001014
                RsDG3!DN001015 = RsDF!DN001015
                RsDG3!DN001016 = RsDF!DN001016
                RsDG3!DN001017 = RsDF!DN001017
                RsDG3!DN001018 = RsDF!DN001018
                RsDG3!DN001019 = RsDF!DN001019
                RsDG3!DN001020 = RsDF!DN001020
                RsDG3!DN001021 = RsDF!DN001021
                RsDG3!DN001022 = RsDF!DN001022
                RsDG3!DN001023 = RsDF!DN001023
                RsDG3!DN001024 = RsDF!DN001024
                RsDG3!DN001025 = RsDF!DN001025
                RsDG3!DN001026 = RsDF!DN001026
                RsDG3!DN001027 = RsDF!DN001027
                RsDG3!DN001028 = RsDF!DN001028
                RsDG3!DN001029 = RsDF!DN001029
                RsDG3!DN001030 = RsDF!DN001030
                RsDG3!DN001031 = RsDF!DN001031
                RsDG3!DN001032 = RsDF!DN001032
                RsDG3!DN001033 = RsDF!DN001033
                RsDG3!DN001034 = RsDF!DN001034
                RsDG3!DN001035 = RsDF!DN001035
                RsDG3!DN001036 = RsDF!DN001036
                RsDG3!DN001037 = RsDF!DN001037
                RsDG3!DN001038 = RsDF!DN001038
                RsDG3!DN001039 = RsDF!DN001039
                RsDG3!DN001040 = RsDF!DN001040
                RsDG3!DN001041 = RsDF!DN001041
                RsDG3!DN001042 = RsDF!DN001042
                RsDG3!DN001043 = RsDF!DN001043
                RsDG3!DN001044 = RsDF!DN001044
                RsDG3!DN001045 = RsDF!DN001045
                RsDG3!DN001046 = RsDF!DN001046
                RsDG3!DN001047 = RsDF!DN001047
                RsDG3!DN001048 = RsDF!DN001048

                ' Update writes the G3 row. This is the last write made for the current
                ' declaration.
                RsDG3.Update()
                RsDF.MoveNext()
            Loop
            ' Both G3 recordsets are closed before the number moves on. Only RsDD and RsDLSorgente
            ' stay open between declarations.
            RsDF.Close()
            RsDG3.Close()
            I = I + 1

            ' Advancing RsDLSorgente after the sections, not before, keeps its PROGRESSIVO and
            ' CodiceAz valid for every section filter and copy above.
            RsDLSorgente.MoveNext()
        Loop
        ' The source and target declaration recordsets stay open for the whole loop and are closed
        ' only once every declaration has been handled.
        RsDLSorgente.Close()
        ' RsDD is closed only here, after the last D row has been written.
        RsDD.Close()
        ' This must run last, because every copy above reads from the imported company's rows.
        ' Deleting earlier would leave nothing to copy.
        If ErroreCopia = False Then EliminaModelloImportato(IDcom)
        ' Leaves before the handler label, so a normal run never reaches the error code.
        Exit Sub
' Every runtime error from the On Error point onward lands here. With Resume Next it can be
' entered several times in one run, and ErroreCopia stays True after the first time.
errFrmImportaFile:
        ' Any value other than "N" from the shared handler resumes at the statement after the
        ' failing one, and the merge goes on from there. "N" reaches End, which stops the whole
        ' application, not just this method.
        ErroreCopia = True
        ' The handler receives the error number, its description, the form caption followed by the
        ' method label, and a False flag whose meaning is up to GestioneERRORE. ErroreCopia is
        ' never cleared, so after even one resumed error the deletion call is skipped. The copies
        ' already written stay in the open company, and the imported rows stay where they were.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " FondiDichiarazione", False) <> "N" Then Resume Next
        End
    End Sub

End Class
