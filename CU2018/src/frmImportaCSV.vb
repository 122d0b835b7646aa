Imports RegistrazioneCU2018
Imports ADODB
Imports System.IO

Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form

#Region "Generazione file esempio"

    ''' <summary>
    ''' Writes an empty CSV template for the section picked with the option buttons: G (employees),
    ''' H (self-employed), G notes, or L (rentals). Each branch suggests a file name in the user's
    ''' Documents folder, deletes any file already at the chosen path, and writes one
    ''' semicolon-separated header row. The column names and their order are the ones the import
    ''' expects, so they are written exactly as spelled here, including names such as
    ''' 8CATECORIEPARTICOLARI and 43ENORESSHUMAKER.
    ''' </summary>
    Private Sub cmdGeneraFileEsempio_Click(sender As Object, e As EventArgs) Handles cmdGeneraFileEsempio.Click

        ' This handler covers the whole method. Errors from the dialog, the delete and every Write
        ' all jump to gesterr.
        On Error GoTo gesterr

        Dim noFile As String = ""

        ' Each of the four option checks is a separate If, not an ElseIf chain. Every checked
        ' option opens its own save dialog and writes its own file.
        If optQuadroG.Checked = True Then
            'quadro G
            SaveFileDialogCSV.FileName = "G_dipendenti.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            ' Personal resolves to the current user's Documents folder.
            SaveFileDialogCSV.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)

            ' Cancel leaves before the form is disabled, so nothing needs restoring and no file is
            ' touched. Any other result, such as OK, goes on to write the file.
            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            noFile = SaveFileDialogCSV.FileName
            ' An empty name writes nothing, but the method still goes on to the message and the
            ' re-enable step.
            If noFile <> "" Then

                ' The form is disabled and shows the wait cursor from here until the end of the
                ' method, and only those final lines turn it back on. Any new Exit Sub placed
                ' after this point in any of the four branches would leave the form locked with a
                ' busy cursor.
                Me.Enabled = False
                Me.UseWaitCursor = True

                'eliminazione file preesistente
                If IO.File.Exists(noFile) = True Then
                    ' The old file is removed before the writer opens it. If the delete fails, the
                    ' error goes to gesterr before anything is written.
                    Kill(noFile)
                End If

                ' Encoding.UTF8 makes StreamWriter put a UTF-8 byte-order mark at the start of the
                ' file. The first header cell is therefore preceded by those bytes, and any reader
                ' of these templates has to accept them. With append set to False the writer
                ' replaces any earlier content.
                Using sw As New StreamWriter(noFile, False, System.Text.Encoding.UTF8)

                    ' The first 24 columns, from 1CF to 44ECODICESTATO, are repeated identically
                    ' in the H and L templates. If one copy changes, the others need the same
                    ' change for the templates to stay consistent.
                    sw.Write("1CF;")                '1CF
                    sw.Write("2COGNOME;")           '2COGNOME
                    sw.Write("3NOME;")              '3NOME
                    sw.Write("4SESSO;")                 '4SESSO
                    sw.Write("5DATANASCITA;")           '5DATANASCITA
                    sw.Write("6COMUNENASCITA;")         '6COMUNENASCITA
                    sw.Write("7PRNASCITA;")             '7PRNASCITA
                    sw.Write("8CATECORIEPARTICOLARI;")  '8CATECORIEPARTICOLARI
                    sw.Write("9EVENTIECCEZ;")           '9EVENTIECCEZ
                    sw.Write("10CASIDIESCLUSIONE;")     '10CASIDIESCLUSIONE

                    ' The municipality columns come in two matching groups of four, one for 2017
                    ' and one for 2018, in the same order: name, province, code, merger.
                    sw.Write("20COMUNE2017;")               '20COMUNE2017 
                    sw.Write("21PR2017;")                   '21PR2017
                    sw.Write("22CODICECOMUNE2017;")         '22CODICE COMUNE2017
                    sw.Write("23FUSIONECOMUNI2017;")        '23FUSIONE COMUNI2017
                    sw.Write("24COMUNE2018;")               '24COMUNE2018
                    sw.Write("25PR2018;")                   '25PR2018
                    sw.Write("26CODICECOMUNE2018;")         '26CODICECOMUNE2018
                    sw.Write("27FUSIONECOMUNI2018;")        '27FUSIONECOMUNI2018

                    sw.Write("30RCF;")              '30RCF
                    sw.Write("40ECF;")              '40ECF
                    sw.Write("41ELOCALITA;")        '41ELOCALITA
                    sw.Write("42EINDIRIZZO;")       '42EINDIRIZZO
                    sw.Write("43ENORESSHUMAKER;")   '43ENORESSHUMAKER
                    sw.Write("44ECODICESTATO;")     '44ECODICESTATO

                    'CODICI PRESENTAZIONE 
                    sw.Write("DB001001;")               'DB001001
                    sw.Write("DB001002;")               'DB001002
                    sw.Write("DB001003;")               'DB001003
                    sw.Write("DB001004;")               'DB001004
                    sw.Write("DB001005;")               'DB001005
                    sw.Write("DB001006;")               'DB001006
                    sw.Write("DB001007;")               'DB001007
                    sw.Write("DB001008;")               'DB001008
                    sw.Write("DB001009;")               'DB001009
                    sw.Write("DB001010;")               '  DB001010
                    sw.Write("DB001011;")               ' DB001011

                    sw.Write("DB001021;")               'DB001021
                    sw.Write("DB001022;")               'DB001022
                    sw.Write("DB001023;")               'DB001023
                    sw.Write("DB001024;")               'DB001024
                    sw.Write("DB001025;")               'DB001025
                    sw.Write("DB001026;")               'DB001026
                    sw.Write("DB001027;")               'DB001027
                    sw.Write("DB001028;")               'DB001028
                    sw.Write("DB001029;")               'DB001029
                    sw.Write("DB001030;")               ' DB001030
                    sw.Write("DB001031;")               'DB001031
                    sw.Write("DB001032;")               'DB001032
                    sw.Write("DB001033;")               'DB001033
                    sw.Write("DB001034;")               'DB001034
                    sw.Write("DB001035;")               'DB001035
                    sw.Write("DB001036;")               'DB001036

                    sw.Write("DB001051;")               'DB001051
                    sw.Write("DB001052;")               'DB001052
                    sw.Write("DB001053;")               'DB001053
                    sw.Write("DB001054;")               'DB001054
                    sw.Write("DB001055;")               '  DB001055

                    sw.Write("DB001061;")               'DB001061
                    sw.Write("DB001062;")               'DB001062
                    sw.Write("DB001063;")               'DB001063
                    sw.Write("DB001064;")               'DB001064

                    sw.Write("DB001071;")               'DB001071
                    sw.Write("DB001072;")               'DB001072
                    sw.Write("DB001073;")               'DB001073
                    sw.Write("DB001074;")               '  DB001074
                    sw.Write("DB001075;")               'DB001075


                    sw.Write("DB001081;")               'DB001081
                    sw.Write("DB001082;")               'DB001082
                    sw.Write("DB001083;")               'DB001083
                    sw.Write("DB001084;")               'DB001084
                    sw.Write("DB001085;")               'DB001085

                    sw.Write("DB001091;")               'DB001091
                    sw.Write("DB001092;")               'DB001092
                    sw.Write("DB001093;")               'DB001093
                    sw.Write("DB001094;")               '  DB001094

                    'contributi sanitari per carichi di famiglia
                    sw.Write("DB001101;")               'DB001101
                    sw.Write("DB001102;")               'DB001102

                    sw.Write("DB001106;")               'DB001106
                    sw.Write("DB001107;")               'DB001107

                    'contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB001111;")               'DB001111
                    sw.Write("DB001112;")               'DB001112

                    'contributi sanitari di assistenza (art. 31 del decreto del Presidente della Repubblica del 22 dicembre1986, n. 917):
                    sw.Write("DB001121;")               'DB001121
                    sw.Write("DB001122;")               'DB001122
                    sw.Write("DB001123;")               'DB001123
                    sw.Write("DB001124;")               '  DB001124
                    sw.Write("DB001125;")               'DB001125
                    sw.Write("DB001126;")               'DB001126
                    sw.Write("DB001127;")               'DB001127
                    sw.Write("DB001128;")               'DB001128

                    'contributi di mantenimento e gli assegni alimentari, nei casi di separazione e divorzio (art. 10, comma 1, lettera c), del decreto del Presidente della Repubblica n. 917 del 1986): 
                    sw.Write("DB001131;")               'DB001131
                    sw.Write("DB001132;")               'DB001132
                    sw.Write("DB001133;")               'DB001133

                    'contributi versati ai gestori di forme pensionistiche complementari che assicurano prestazioni in forma di rendita (art. 10, comma 1, lettera e-bis), del decreto del Presidente della Repubblica n. 917 del 1986): 
                    sw.Write("DB001141;")               'DB001141
                    sw.Write("DB001142;")               'DB001142
                    sw.Write("DB001143;")               'DB001143

                    'contributi dovuti in base a piani individuali pensionistici stipulati a favore dei soggetti deboli e ai contributi versati alle Mutue di assistenza o di previdenza (art. 10, comma 1, lettera e-ter), del decreto del Presidente della Repubblica n. 917 del 1986):
                    sw.Write("DB001151;")               'DB001151
                    sw.Write("DB001152;")               'DB001152
                    sw.Write("DB001153;")               'DB001153

                    'premi per l'assicurazione obbligatoria contro gli infortuni sul lavoro e delle malattie professionali assicurati all’INAIL
                    'premi per l’assicurazione obbligatoria contro gli infortuni sul lavoro e delle malattie professionali - anno precedente
                    sw.Write("DB001161;")               'DB001161
                    sw.Write("DB001162;")               'DB001162
                    sw.Write("DB001163;")               'DB001163
                    sw.Write("DB001164;")               'DB001164
                    sw.Write("DB001165;")               'DB001165
                    sw.Write("DB001166;")               '  DB001166
                    sw.Write("DB001167;")               'DB001167

                    'spese sanitarie per portatori di handicap
                    sw.Write("DB001261;")               'DB001261
                    sw.Write("DB001262;")               'DB001262
                    sw.Write("DB001263;")               'DB001263
                    sw.Write("DB001264;")               'DB001264

                    'Altre spese
                    sw.Write("DB001271;")               'DB001271
                    sw.Write("DB001272;")               'DB001272
                    sw.Write("DB001273;")               'DB001273
                    sw.Write("DB001274;")               'DB001274
                    sw.Write("DB001275;")               'DB001275

                    'Spese funebri
                    sw.Write("DB001281;")               'DB001281
                    sw.Write("DB001282;")               'DB001282
                    sw.Write("DB001283;")               'DB001283
                    sw.Write("DB001284;")               'DB001284
                    sw.Write("DB001285;")               'DB001285

                    'Spese veterinarie
                    sw.Write("DB001291;")               'DB001291
                    sw.Write("DB001292;")               'DB001292
                    sw.Write("DB001293;")               'DB001293
                    sw.Write("DB001294;")               'DB001294

                    'contributi sanitari per carichi di famiglia
                    sw.Write("DB001301;")               'DB001301
                    sw.Write("DB001302;")               'DB001302

                    sw.Write("DB001306;")               'DB001306
                    sw.Write("DB001307;")               'DB001307

                    'contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB001311;")               'DB001311
                    sw.Write("DB001312;")               'DB001312

                    'contributi sanitari di assistenza (art. 31 del decreto del Presidente della Repubblica del 22 dicembre1986, n. 917):
                    sw.Write("DB001321;")               'DB001321
                    sw.Write("DB001322;")               'DB001322
                    sw.Write("DB001323;")               'DB001323
                    sw.Write("DB001324;")               '  DB001324
                    sw.Write("DB001325;")               'DB001325
                    sw.Write("DB001326;")               'DB001326
                    sw.Write("DB001327;")               'DB001327
                    sw.Write("DB001328;")               'DB001328

                    'contributi di mantenimento e gli assegni alimentari, nei casi di separazione e divorzio (art. 10, comma 1, lettera c), del decreto del Presidente della Repubblica n. 917 del 1986): 
                    sw.Write("DB001331;")               'DB001331
                    sw.Write("DB001332;")               'DB001332
                    sw.Write("DB001333;")               'DB001333

                    'spese per addetti all’assistenza personale nei casi di non autosufficienza nel compiere gli atti quotidiani della vita
                    sw.Write("DB001341;")               'DB001341
                    sw.Write("DB001342;")               'DB001342
                    sw.Write("DB001343;")               'DB001343
                    sw.Write("DB001344;")               '  DB001344
                    sw.Write("DB001345;")               'DB001345
                    sw.Write("DB001346;")               'DB001346
                    sw.Write("DB001347;")               'DB001347
                    sw.Write("DB001348;")               'DB001348

                    sw.Write("DB001349;")               'DB001349
                    sw.Write("DB001350;")               'DB001350
                    sw.Write("DB001351;")               '  DB001351
                    sw.Write("DB001352;")               'DB001352

                    'contributi previdenziali e assistenziali dovuti per gli addetti ai servizi domestici e all’assistenza personale o familiare indicati al numero 2 dell’art. 10 della legge 2 aprile 1958, n. 339
                    sw.Write("DB001361;")               'DB001361
                    sw.Write("DB001362;")               'DB001362
                    sw.Write("DB001363;")               'DB001363
                    sw.Write("DB001364;")               '  DB001364
                    sw.Write("DB001365;")               'DB001365
                    sw.Write("DB001366;")               'DB001366
                    sw.Write("DB001367;")               'DB001367
                    sw.Write("DB001368;")               'DB001368

                    sw.Write("DB001369;")               'DB001369
                    sw.Write("DB001370;")               'DB001370
                    sw.Write("DB001371;")               '  DB001371
                    sw.Write("DB001372;")               'DB001372

                    sw.Write("DB001373;")               'DB001373
                    sw.Write("DB001374;")               '  DB001374
                    sw.Write("DB001375;")               '  DB001375

                    sw.Write("DB001376;")               'DB001376
                    sw.Write("DB001377;")               'DB001377
                    sw.Write("DB001378;")               'DB001378


                    'quote annuali per abbonamenti a trasporto pubblici locali, regionali (fino al 2014, a trasporto extraurbano), interregionali e ferroviari
                    'A
                    sw.Write("DB001391;")               'DB001391
                    sw.Write("DB001392;")               'DB001392
                    sw.Write("DB001393;")               'DB001393
                    sw.Write("DB001394;")               'DB001394
                    sw.Write("DB001395;")               'DB001395
                    sw.Write("DB001396;")               'DB001396
                    sw.Write("DB001397;")               '  DB001397
                    sw.Write("DB001398;")               'DB001398
                    sw.Write("DB001399;")               'DB001399

                    'grandi invalidi di guerra ed agli invalidi per servizio categorie 1° - 5° e 9°
                    sw.Write("DB001411;")               'DB001411
                    sw.Write("DB001412;")               'DB001412
                    sw.Write("DB001413;")               '  DB001413
                    sw.Write("DB001414;")               'DB001414
                    sw.Write("DB001415;")               '  DB001415
                    sw.Write("DB001416;")               'DB001416
                    sw.Write("DB001417;")               '  DB001417
                    sw.Write("DB001418;")               'DB001418
                    sw.Write("DB001419;")               '  DB001419
                    sw.Write("DB001420;")               '  DB001420
                    sw.Write("DB001421;")               '  DB001421
                    sw.Write("DB001422;")               '  DB001422
                    sw.Write("DB001423;")               '  DB001423
                    sw.Write("DB001424;")               '  DB001424
                    sw.Write("DB001425;")               '  DB001425
                    sw.Write("DB001426;")               '  DB001426
                    sw.Write("DB001427;")               '  DB001427

                    'invalidi per la guerra nella misura del 100%, mutilati, invalidi per fatto di guerra ed invalidi per servizio castrese.
                    sw.Write("DB001431;")               '  DB001431
                    sw.Write("DB001432;")               '  DB001432
                    sw.Write("DB001433;")               '  DB001433
                    sw.Write("DB001434;")               '  DB001434
                    sw.Write("DB001435;")               '  DB001435
                    sw.Write("DB001436;")               '  DB001436
                    sw.Write("DB001437;")               '  DB001437
                    sw.Write("DB001438;")               '  DB001438
                    sw.Write("DB001439;")               '  DB001439
                    sw.Write("DB001440;")               '  DB001440
                    sw.Write("DB001441;")               '  DB001441
                    sw.Write("DB001442;")               '  DB001442
                    sw.Write("DB001443;")               '  DB001443
                    sw.Write("DB001444;")               '  DB001444

                    'ciechi assoluti o con residuo visivo non superiore ad un decimo, i sordomuti, nonché i portatori di handicap con diminuzione permanente della capacità motoria e alle persone pluriamputate
                    sw.Write("DB001455;")               '  DB001455
                    sw.Write("DB001456;")               '  DB001456
                    sw.Write("DB001457;")               '  DB001457
                    sw.Write("DB001458;")               '  DB001458
                    sw.Write("DB001459;")               '  DB001459
                    sw.Write("DB001460;")               '  DB001460
                    sw.Write("DB001461;")               '  DB001461
                    sw.Write("DB001462;")               '  DB001462
                    sw.Write("DB001463;")               '  DB001463
                    sw.Write("DB001464;")               '  DB001464
                    sw.Write("DB001465;")               '  DB001465
                    sw.Write("DB001466;")               '  DB001466
                    sw.Write("DB001467;")               '  DB001467
                    sw.Write("DB001468;")               '  DB001468
                    sw.Write("DB001469;")               '  DB001469
                    sw.Write("DB001470;")               '  DB001470
                    sw.Write("DB001471;")               '  DB001471
                    sw.Write("DB001472;")               '  DB001472
                    sw.Write("DB001473;")               '  DB001473
                    sw.Write("DB001474;")               '  DB001474
                    sw.Write("DB001475;")               '  DB001475
                    sw.Write("DB001476;")               '  DB001476
                    sw.Write("DB001477;")               '  DB001477
                    sw.Write("DB001478;")               '  DB001478

                    'Per i soggetti totalmente o parzialmente non vedenti di cui all’art. 3, comma 1, lettere a) e b), della Legge 3 aprile 2001, n. 138, le spese sostenute per l’acquisto dei cani guida.
                    sw.Write("DB001481;")               'DB001481
                    sw.Write("DB001482;")               'DB001482
                    sw.Write("DB001483;")               'DB001483
                    sw.Write("DB001484;")               'DB001484
                    sw.Write("DB001485;")               '  DB001485
                    sw.Write("DB001486;")               '  DB001486
                    sw.Write("DB001487;")               '  DB001487
                    sw.Write("DB001488;")               '  DB001488

                    'Per i soggetti totalmente o parzialmente non vedenti di cui all’art. 3, comma 1, lettere a) e b), della Legge 3 aprile 2001, n. 138, le spese sostenute per l’acquisto dei cani guida.
                    'DB001A89 valore non empty (colonna AA...AS)
                    'DB001B89 valore empty (colonna BA...BS)
                    sw.Write("DB001A89;")               'DB001A89
                    ' The A and B variants of a code are two separate columns, written one after
                    ' the other in that order.
                    sw.Write("DB001B89;")               'DB001B89
                    sw.Write("DB001490;")               '  DB001490

                    'altre erogazioni liberali
                    sw.Write("DB001491;")               '  DB001491
                    sw.Write("DB001492;")               '  DB001492

                    'contributi associativi
                    sw.Write("DB001496;")               '  DB001496
                    sw.Write("DB001497;")               '  DB001497

                    'contriburi SSN
                    sw.Write("DB001498;")               '  DB001498
                    sw.Write("DB001499;")               '  DB001499

                    'altre erogazioni liberali
                    sw.Write("DB001500;")               '  DB001500
                    sw.Write("DB001501;")               '  DB001501

                    'Spese per prestazioni connesse alle assicurazioni sulla vita e contro gli infortuni
                    sw.Write("DB001511;")               '  DB001511
                    sw.Write("DB001512;")               '  DB001512
                    sw.Write("DB001513;")               '  DB001513
                    sw.Write("DB001514;")               '  DB001514
                    sw.Write("DB001515;")               '  DB001515
                    sw.Write("DB001516;")               '  DB001516
                    sw.Write("DB001517;")               '  DB001517
                    sw.Write("DB001518;")               '  DB001518
                    sw.Write("DB001519;")               '  DB001519
                    sw.Write("DB001520;")               '  DB001520
                    sw.Write("DB001521;")               '  DB001521
                    sw.Write("DB001522;")               '  DB001522

                    'Erogazioni liberali a favore delle ONLUS
                    sw.Write("DB001531;")               '  DB001531
                    sw.Write("DB001532;")               '  DB001532
                    sw.Write("DB001533;")               '  DB001533
                    sw.Write("DB001534;")               '  DB001534
                    sw.Write("DB001535;")               '  DB001535
                    sw.Write("DB001536;")               '  DB001536
                    sw.Write("DB001537;")               '  DB001537
                    sw.Write("DB001538;")               '  DB001538
                    sw.Write("DB001539;")               '  DB001539
                    sw.Write("DB001540;")               '  DB001540
                    sw.Write("DB001541;")               '  DB001541
                    sw.Write("DB001542;")               '  DB001542
                    sw.Write("DB001543;")               '  DB001543
                    sw.Write("DB001544;")               '  DB001544
                    sw.Write("DB001545;")               '  DB001545
                    sw.Write("DB001546;")               '  DB001546
                    sw.Write("DB001547;")               '  DB001547
                    sw.Write("DB001548;")               '  DB001548
                    sw.Write("DB001549;")               '  DB001549
                    sw.Write("DB001550;")               '  DB001550
                    sw.Write("DB001551;")               '  DB001551
                    sw.Write("DB001552;")               '  DB001552
                    sw.Write("DB001553;")               '  DB001553
                    sw.Write("DB001554;")               '  DB001554

                    'Oneri pluriennali
                    sw.Write("DB001561;")               '  DB001561
                    sw.Write("DB001562;")               '  DB001562
                    sw.Write("DB001563;")               '  DB001563
                    sw.Write("DB001564;")               '  DB001564
                    sw.Write("DB001565;")               '  DB001565
                    sw.Write("DB001566;")               '  DB001566

                    'Oneri sostenuti per l’acquisto o la costruzione del box pertinenziale
                    sw.Write("DB001571;")               '  DB001571
                    sw.Write("DB001572;")               '  DB001572
                    sw.Write("DB001573;")               '  DB001573
                    sw.Write("DB001574;")               '  DB001574
                    sw.Write("DB001575;")               '  DB001575
                    sw.Write("DB001576;")               '  DB001576
                    sw.Write("DB001577;")               '  DB001577
                    sw.Write("DB001578;")               '  DB001578
                    sw.Write("DB001579;")               '  DB001579

                    'Altre spese pluriennali
                    sw.Write("DB001581;")               '  DB001581
                    sw.Write("DB001582;")               '  DB001582
                    sw.Write("DB001583;")               '  DB001583
                    sw.Write("DB001584;")               '  DB001584
                    sw.Write("DB001585;")               '  DB001585
                    sw.Write("DB001586;")               '  DB001586
                    sw.Write("DB001587;")               '  DB001587
                    sw.Write("DB001588;")               '  DB001588
                    sw.Write("DB001589;")               '  DB001589

                    'valore non empty

                    'contributi associativi
                    sw.Write("DB001591;")               '  DB001591
                    sw.Write("DB001592;")               '  DB001592
                    'valore empty
                    sw.Write("DB001595;")               '  DB001595
                    sw.Write("DB001596;")               '  DB001596

                    'contriburi SSN
                    sw.Write("DB001597;")               '  DB001597
                    sw.Write("DB001598;")               '  DB001598

                    'altre erogazioni liberali
                    sw.Write("DB001599;")               '  DB001599
                    sw.Write("DB001600;")               '  DB001600

                    'valore non empty
                    sw.Write("DB001601;")               '  DB001601
                    'valore empty
                    sw.Write("DB001602;")               '  DB001602

                    'contributi associativi
                    sw.Write("DB001611;")               '  DB001611
                    'valore empty
                    sw.Write("DB001612;")               '  DB001612

                    'contriburi SSN
                    sw.Write("DB001613;")               '  DB001613

                    'CODICI CONTEGGIANO LA SPESA
                    'FAMILIARE a carico

                    'valorizzare FAMILIARE a carico anche a "NO" esempio: DB601001;NO;;DB601004;NO;;DB602001;NO;;DB601004;NO;;DB603001;NO;;
                    'cognome                                                             codice capo famiglia (familiare 00)                 
                    sw.Write("DB601001;")              '  DB601001 Contributi Santari per carichi di famiglia
                    ' For each dependant the codes follow one layout, DB6nn plus a three-character
                    ' suffix. The first group has 001, 004 and 005. The later groups add 006, A07,
                    ' B07 and 008. The last group, DB610, has only 001.
                    sw.Write("DB601004;")              '  DB601004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB601005;")              '  DB601005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992

                    'cognome                                                             codice  primo familiare                 
                    sw.Write("DB602001;")              '  DB602001 Contributi Santari per carichi di famiglia
                    sw.Write("DB602004;")              '  DB602004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB602005;")              '  DB602005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB602006;")              '  DB602006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB602A07;")              '  DB602A07 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB602B07;")              '  DB602B07 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB602008;")              '  DB602008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  secondo familiare                 
                    sw.Write("DB603001;")              '  DB603001 Contributi Santari per carichi di famiglia
                    sw.Write("DB603004;")              '  DB603004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB603005;")              '  DB603005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB603006;")              '  DB603006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB603A07;")              '  DB603007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB603B07;")              '  DB603007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB603008;")              '  DB603008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  terzo familiare                 
                    sw.Write("DB604001;")              '  DB604001 Contributi Santari per carichi di famiglia
                    sw.Write("DB604004;")              '  DB604004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB604005;")              '  DB604005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB604006;")              '  DB604006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB604A07;")              '  DB604007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB604B07;")              '  DB604007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB604008;")              '  DB604008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  quarto familiare                 
                    sw.Write("DB605001;")              '  DB605001 Contributi Santari per carichi di famiglia
                    sw.Write("DB605004;")              '  DB605004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB605005;")              '  DB605005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB605006;")              '  DB605006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB605A07;")              '  DB605007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB605B07;")              '  DB605007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB605008;")              '  DB605008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  quinto familiare                 
                    sw.Write("DB606001;")              '  DB606001 Contributi Santari per carichi di famiglia
                    sw.Write("DB606004;")              '  DB606004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB606005;")              '  DB606005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB606006;")              '  DB606006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB606A07;")              '  DB606007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB606B07;")              '  DB606007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB606008;")              '  DB606008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  sesto familiare                 
                    sw.Write("DB607001;")              '  DB607001 Contributi Santari per carichi di famiglia
                    sw.Write("DB607004;")              '  DB607004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB607005;")              '  DB607005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB607006;")              '  DB607006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB607A07;")              '  DB607007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB607B07;")              '  DB607007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB607008;")              '  DB607008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  settimo familiare                 
                    sw.Write("DB608001;")              '  DB608001 Contributi Santari per carichi di famiglia
                    sw.Write("DB608004;")              '  DB608004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB608005;")              '  DB608005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB608006;")              '  DB608006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB608A07;")              '  DB608007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB608B07;")              '  DB608007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB608008;")              '  DB608008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  ottavo familiare                 
                    sw.Write("DB609001;")              '  DB609001 Contributi Santari per carichi di famiglia
                    sw.Write("DB609004;")              '  DB609004 Contributi di solidarietà sul reddito di starter_ex_art_46
                    sw.Write("DB609005;")              '  DB609005 Contributi Sanitari per addetti all’assistenza personale - ai sensi dell’art. 12 Legge 104/1992
                    sw.Write("DB609006;")              '  DB609006 Contributi previdenziali e assistenziali per addetti all’assistenza personale
                    sw.Write("DB609A07;")              '  DB609007 Spese per addetti all’assistenza personale (assistenza NON generica)
                    sw.Write("DB609B07;")              '  DB609007 Spese per addetti all’assistenza personale (assistenza generica)
                    sw.Write("DB609008;")              '  DB609008 Spese sanitarie per portatori di handicap

                    'cognome                                                             codice  NONO familiare                 
                    sw.Write("DB610001;")              '  DB610001 Contributi Santari per carichi di famiglia

                    'CONTRIBUTI PREVIDENZIALI E ASSISTENZIALI PER I DIPENDENTI OCCUPATI IN DUE O PIU'  RAPPORTI DI LAVORO A TEMPO DETERMINATO NELL'ANNO
                    sw.Write("DB001701;")               'DB001701
                    sw.Write("DB001702;")               'DB001702
                    sw.Write("DB001703;")               'DB001703
                    sw.Write("DB001704;")               'DB001704
                    sw.Write("DB001705;")               'DB001705
                    sw.Write("DB001706;")               'DB001706
                    sw.Write("DB001707;")               'DB001707
                    sw.Write("DB001708;")               'DB001708
                    sw.Write("DB001709;")               'DB001709
                    sw.Write("DB001710;")               'DB001710
                    sw.Write("DB001711;")               'DB001711
                    sw.Write("DB001712;")               'DB001712
                    sw.Write("DB001713;")               'DB001713

                    'SPESE VETERINARIE
                    sw.Write("DC001001;")           'DC001001
                    sw.Write("DC001002;")           'DC001002
                    sw.Write("DC001003;")           'DC001003
                    sw.Write("DC001004;")           'DC001004

                    sw.Write("DC001005;")           'DC001005
                    sw.Write("DC001006;")           'DC001006
                    sw.Write("DC001007;")           'DC001007
                    sw.Write("DC001008;")           'DC001008 

                    sw.Write("DC001009;")           'DC001009
                    sw.Write("DC001010;")           'DC001010 
                    sw.Write("DC001011;")           '  DC001011
                    sw.Write("DC001012;")           'DC001012

                    'Spese per la frequenza degli asili nido
                    sw.Write("DC001A13;")           'DC001A13
                    sw.Write("DC001B13;")           'DC001B13
                    sw.Write("DC001014;")           '  DC001014 
                    sw.Write("DC001015;")           '  DC001015
                    sw.Write("DC001016;")           '  DC001016
                    sw.Write("DC001017;")           '  DC001017


                    'Spese per gli addetti all’assistenza personale nei casi di non autosufficienza nel compiere gli altri quotidiani della vita
                    sw.Write("DC001018;")           '  DC001018
                    sw.Write("DC001019;")           '  DC001019
                    sw.Write("DC001020;")           '  DC001020
                    sw.Write("DC001021;")           '  DC001021

                    sw.Write("DC001022;")           '  DC001022
                    sw.Write("DC001023;")           '  DC001023
                    sw.Write("DC001024;")           '  DC001024
                    sw.Write("DC001025;")           '  DC001025


                    'DC001026 portatore di handicap
                    sw.Write("DC001026;")           '  DC001026                 
                    sw.Write("DC001027;")           '  DC001027
                    sw.Write("DC001028;")           '  DC001028                                
                    sw.Write("DC001029;")           '  DC001029

                    'SPESE FUNEBRI
                    sw.Write("DC001030;")           '  DC001030
                    sw.Write("DC001031;")           '  DC001031
                    sw.Write("DC001032;")           '  DC001032
                    sw.Write("DC001033;")           '  DC001033
                    sw.Write("DC001034;")           '  DC001034
                    sw.Write("DC001035;")           '  DC001035
                    sw.Write("DC001036;")           '  DC001036
                    sw.Write("DC001037;")           '  DC001037
                    sw.Write("DC001038;")           '  DC001038
                    sw.Write("DC001039;")           '  DC001039

                    'DC001040;ASSICURAZIONE SULLA VITA E SERVIZI DI ASSISTENZA MALATTIA E NON AUTOSUFFICIENZA
                    sw.Write("DC001040;")           '  DC001040
                    sw.Write("DC001041;")           '  DC001041
                    sw.Write("DC001042;")           '  DC001042
                    sw.Write("DC001043;")           '  DC001043
                    sw.Write("DC001044;")           '  DC001044
                    sw.Write("DC001045;")           '  DC001045
                    sw.Write("DC001046;")           '  DC001046
                    sw.Write("DC001047;")           '  DC001047
                    sw.Write("DC001048;")           '  DC001048
                    sw.Write("DC001049;")           '  DC001049

                    'EROGAZIONI LIBERALI
                    sw.Write("DC001050;")           '  DC001050
                    sw.Write("DC001051;")           '  DC001051
                    sw.Write("DC001052;")           '  DC001052
                    sw.Write("DC001053;")           '  DC001053
                    sw.Write("DC001054;")           '  DC001054
                    sw.Write("DC001055;")           '  DC001055
                    sw.Write("DC001056;")           '  DC001056
                    sw.Write("DC001057;")           '  DC001057
                    sw.Write("DC001058;")           '  DC001058
                    sw.Write("DC001059;")           '  DC001059
                    sw.Write("DC001060;")           '  DC001060

                    'GRANDI INVALIDI DI GUERRA
                    sw.Write("DC001071;")           '  DC001071
                    sw.Write("DC001072;")           '  DC001072
                    sw.Write("DC001073;")           '  DC001073
                    sw.Write("DC001074;")           '  DC001074
                    sw.Write("DC001075;")           '  DC001075
                    sw.Write("DC001076;")           '  DC001076

                    'CONTRIBUTI PREVIDENZIALI E ASSISTENZIALI PER I DIPENDENTI OCCUPATI IN DUE O PIU'  RAPPORTI DI LAVORO A TEMPO DETERMINATO
                    sw.Write("DF001801;")           '  DF001801
                    sw.Write("DF001802;")           '  DF001802
                    sw.Write("DF001803;")           '  DF001803
                    sw.Write("DF001804;")           '  DF001804
                    sw.Write("DF001805;")           '  DF001805
                    sw.Write("DF001806;")           '  DF001806
                    sw.Write("DF001807;")           '  DF001807
                    sw.Write("DF001808;")           '  DF001808
                    sw.Write("DF001809;")           '  DF001809
                    sw.Write("DF001810;")           '  DF001810
                    sw.Write("DF001811;")           '  DF001811
                    sw.Write("DF001812;")           '  DF001812
                    sw.Write("DF001813;")           '  DF001813
                    sw.Write("DF001814;")           '  DF001814
                    sw.Write("DF001815;")           '  DF001815
                    sw.Write("DF001816;")           '  DF001816
                    sw.Write("DF001817;")           '  DF001817
                    sw.Write("DF001818;")           '  DF001818
                    sw.Write("DF001819;")           '  DF001819

                    ' Each A/B pair takes the place of a single numbered code in the DF001
                    ' sequence, here 20, 21 and 22. The numbered columns then carry on from 823.
                    sw.Write("DF001A20;")           '  DF001A20 codice non empty (colonne N..Q)
                    sw.Write("DF001B20;")           '  DF001B20 codice empty (colonne R...U)

                    sw.Write("DF001A21;")           '  DF001A21 codice non empty (colonne N..Q)
                    sw.Write("DF001B21;")           '  DF001B21 codice empty (colonne R...U)

                    sw.Write("DF001A22;")           '  DF001A22 codice non empty (colonne N..Q)
                    sw.Write("DF001B22;")           '  DF001B22 codice empty (colonne R...U)

                    sw.Write("DF001823;")           '  DF001823
                    sw.Write("DF001824;")           '  DF001824
                    sw.Write("DF001825;")           '  DF001825
                    sw.Write("DF001826;")           '  DF001826
                    sw.Write("DF001827;")           '  DF001827
                    sw.Write("DF001828;")           '  DF001828
                    sw.Write("DF001829;")           '  DF001829
                    sw.Write("DF001830;")           '  DF001830
                    sw.Write("DF001831;")           '  DF001831
                    sw.Write("DF001832;")           '  DF001832
                    sw.Write("DF001833;")           '  DF001833
                    sw.Write("DF001834;")           '  DF001834

                    sw.Write("DF001A35;")           '  DF001A35 codice non empty (colonne N..Q)
                    sw.Write("DF001B35;")           '  DF001B35 codice empty (colonne R...U)

                    sw.Write("DF001A36;")           '  DF001A36 codice non empty (colonne N..Q)
                    sw.Write("DF001B36;")           '  DF001B36 codice empty (colonne R...U)

                    sw.Write("DF001A37;")           '  DF001A37 codice non empty (colonne N..Q)
                    sw.Write("DF001B37;")           '  DF001B37 codice empty (colonne R...U)

                    sw.Write("DF001838;")           '  DF001838
                    sw.Write("DF001839;")           '  DF001839
                    sw.Write("DF001840;")           '  DF001840
                    sw.Write("DF001841;")           '  DF001841
                    sw.Write("DF001842;")           '  DF001842
                    sw.Write("DF001843;")           '  DF001843
                    sw.Write("DF001844;")           '  DF001844
                    sw.Write("DF001845;")           '  DF001845
                    sw.Write("DF001846;")           '  DF001846
                    sw.Write("DF001847;")           '  DF001847
                    sw.Write("DF001848;")           '  DF001848
                    sw.Write("DF001849;")           '  DF001849
                    sw.Write("DF001850;")           '  DF001850
                    sw.Write("DF001851;")           '  DF001851
                    sw.Write("DF001852;")           '  DF001852
                    sw.Write("DF001853;")           '  DF001853
                    sw.Write("DF001854;")           '  DF001854
                    sw.Write("DF001855;")           '  DF001855
                    sw.Write("DF001856;")           '  DF001856

                    sw.Write("DF001A57;")           '  DF001A57 codice non empty (colonne N..Q)
                    sw.Write("DF001B57;")           '  DF001B57 codice empty (colonne R...U)

                    sw.Write("DF001A58;")           '  DF001A58 codice non empty (colonne N..Q)
                    sw.Write("DF001B58;")           '  DF001B58 codice empty (colonne R...U)

                    sw.Write("DF001A59;")           '  DF001A59 codice non empty (colonne N..Q)
                    sw.Write("DF001B59;")           '  DF001B59 codice empty (colonne R...U)

                    sw.Write("DF001860;")           '  DF001860
                    sw.Write("DF001861;")           '  DF001861
                    sw.Write("DF001862;")           '  DF001862
                    sw.Write("DF001863;")           '  DF001863
                    sw.Write("DF001864;")           '  DF001864
                    sw.Write("DF001865;")           '  DF001865
                    sw.Write("DF001866;")           '  DF001866
                    sw.Write("DF001867;")           '  DF001867
                    sw.Write("DF001868;")           '  DF001868
                    sw.Write("DF001869;")           '  DF001869
                    sw.Write("DF001870;")           '  DF001870
                    sw.Write("DF001871;")           '  DF001871
                    sw.Write("DF001872;")           '  DF001872
                    sw.Write("DF001873;")           '  DF001873
                    sw.Write("DF001874;")           '  DF001874

                    sw.Write("DF001A75;")           '  DF001A75 codice non empty (colonne N..Q)
                    sw.Write("DF001B75;")           '  DF001B75 codice empty (colonne R...U)

                    sw.Write("DF001876;")           '  DF001876
                    sw.Write("DF001877;")           '  DF001877
                    sw.Write("DF001878;")           '  DF001878
                    sw.Write("DF001879;")           '  DF001879
                    sw.Write("DF001880;")           '  DF001880
                    sw.Write("DF001881;")           '  DF001881
                    sw.Write("DF001882;")           '  DF001882

                    sw.Write("DF001A83;")           '  DF001A83 codice non empty (colonne N..Q)
                    sw.Write("DF001B83;")           '  DF001B83 codice empty (colonne R...U)


                    sw.Write("DF001884;")           '  DF001884
                    sw.Write("DF001885;")           '  DF001885
                    sw.Write("DF001886;")           '  DF001886
                    sw.Write("DF001887;")           '  DF001887
                    sw.Write("DF001888;")           '  DF001888
                    sw.Write("DF001889;")           '  DF001889
                    sw.Write("DF001890;")           '  DF001890
                    sw.Write("DF001891;")           '  DF001891
                    sw.Write("DF001892;")           '  DF001892
                    sw.Write("DF001893;")           '  DF001893
                    sw.Write("DF001894;")           '  DF001894
                    sw.Write("DF001895;")           '  DF001895

                    sw.Write("DF001A96;")           '  DF001A96 codice non empty (colonne N..Q)
                    sw.Write("DF001B96;")           '  DF001B96 codice empty (colonne R...U)

                    sw.Write("DF001A97;")           '  DF001A97 codice non empty (colonne N..Q)
                    sw.Write("DF001B97;")           '  DF001B97 codice empty (colonne R...U)

                    sw.Write("DF001898;")           '  DF001898
                    sw.Write("DF001899;")           '  DF001899
                    sw.Write("DF001900;")           '  DF001900
                    sw.Write("DF001901;")           '  DF001901
                    sw.Write("DF001902;")           '  DF001902
                    sw.Write("DF001903;")           '  DF001903
                    sw.Write("DF001904;")           '  DF001904
                    sw.Write("DF001905;")           '  DF001905
                    sw.Write("DF001906;")           '  DF001906
                    sw.Write("DF001907;")           '  DF001907
                    sw.Write("DF001908;")           '  DF001908
                    sw.Write("DF001909;")           '  DF001909
                    sw.Write("DF001910;")           '  DF001910
                    sw.Write("DF001911;")           '  DF001911

                    sw.Write("DF001914;")           '  DF001914
                    sw.Write("DF001915;")           '  DF001915
                    sw.Write("DF001916;")           '  DF001916

                    sw.Write("DF001920;")           '  DF001920

                    'PREMI ASSICURATIVI

                    sw.Write("DN001001;")           '  DN001001
                    sw.Write("DN001002;")           '  DN001002
                    sw.Write("DN001003;")           '  DN001003
                    sw.Write("DN001004;")           '  DN001004
                    sw.Write("DN001005;")           '  DN001005
                    sw.Write("DN001006;")           '  DN001006
                    sw.Write("DN001007;")           '  DN001007
                    sw.Write("DN001008;")           '  DN001008
                    sw.Write("DN001009;")           '  DN001009
                    sw.Write("DN001010;")           '  DN001010
                    sw.Write("DN001011;")           '  DN001011
                    sw.Write("DN001012;")           '  DN001012
                    sw.Write("DN001013;")           '  DN001013
                    sw.Write("DN001014;")           '  DN001014
                    sw.Write("DN001015;")           '  DN001015
                    sw.Write("DN001016;")           '  DN001016
                    sw.Write("DN001017;")           '  DN001017
                    sw.Write("DN001018;")           '  DN001018
                    sw.Write("DN001019;")           '  DN001019
                    sw.Write("DN001020;")           '  DN001020
                    sw.Write("DN001021;")           '  DN001021
                    sw.Write("DN001022;")           '  DN001022
                    sw.Write("DN001023;")           '  DN001023
                    sw.Write("DN001024;")           '  DN001024
                    sw.Write("DN001025;")           '  DN001025
                    sw.Write("DN001026;")           '  DN001026
                    sw.Write("DN001027;")           '  DN001027
                    sw.Write("DN001028;")           '  DN001028
                    sw.Write("DN001029;")           '  DN001029
                    sw.Write("DN001030;")           '  DN001030
                    sw.Write("DN001031;")           '  DN001031
                    sw.Write("DN001032;")           '  DN001032
                    sw.Write("DN001033;")           '  DN001033
                    sw.Write("DN001034;")           '  DN001034
                    sw.Write("DN001035;")           '  DN001035
                    sw.Write("DN001036;")           '  DN001036
                    sw.Write("DN001037;")           '  DN001037
                    sw.Write("DN001038;")           '  DN001038
                    sw.Write("DN001039;")           '  DN001039
                    sw.Write("DN001040;")           '  DN001040
                    sw.Write("DN001041;")           '  DN001041
                    sw.Write("DN001042;")           '  DN001042
                    sw.Write("DN001043;")           '  DN001043              
                    sw.Write("DN001044;")           '  DN001044                  
                    sw.Write("DN001045;")           '  DN001045
                    sw.Write("DN001046;")           '  DN001046
                    sw.Write("DN001047;")           '  DN001047
                    sw.Write("DN001048;")           '  DN001048

                    'VALORI PER TESTO AGGIUNTIVO 
                    sw.Write("TESTO ANNOTAZIONE;")
                    ' This is the last column, so it has no trailing semicolon. Only Write is
                    ' used, never WriteLine, so the file is a single header row with no line
                    ' terminator. Semicolons go between columns only. Adding a column after this
                    ' one means giving this line a semicolon.
                    sw.Write("ORDINE USO INTERNO")

                    ' The Using block also disposes the writer when it ends.
                    sw.Close()

                End Using

            End If

        End If

        ' The H template is the same 24 personal columns, then the AU001 activity codes, then the
        ' internal-order column. That is 24 + 63 + 1 = 88 columns, separated by 87 semicolons.
        If optQuadroH.Checked = True Then
            'quadro H

            SaveFileDialogCSV.FileName = "H_autonomo.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            SaveFileDialogCSV.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)

            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' The H branch follows the same steps: cancel exits untouched, an empty name writes
            ' nothing, and an existing file is deleted before writing.
            noFile = SaveFileDialogCSV.FileName
            If noFile <> "" Then

                ' Same locking as in the G branch. It is undone only by the common re-enable step
                ' at the end of the method.
                Me.Enabled = False
                Me.UseWaitCursor = True

                'eliminazione file preesistente
                If IO.File.Exists(noFile) = True Then
                    Kill(noFile)
                End If

                Using sw As New StreamWriter(noFile, False, System.Text.Encoding.UTF8)

                    sw.Write("1CF;")                '1CF
                    sw.Write("2COGNOME;")           '2COGNOME
                    sw.Write("3NOME;")              '3NOME
                    sw.Write("4SESSO;")                 '4SESSO
                    sw.Write("5DATANASCITA;")           '5DATANASCITA
                    sw.Write("6COMUNENASCITA;")         '6COMUNENASCITA
                    sw.Write("7PRNASCITA;")             '7PRNASCITA
                    sw.Write("8CATECORIEPARTICOLARI;")  '8CATECORIEPARTICOLARI
                    sw.Write("9EVENTIECCEZ;")           '9EVENTIECCEZ
                    sw.Write("10CASIDIESCLUSIONE;")     '10CASIDIESCLUSIONE

                    sw.Write("20COMUNE2017;")               '20COMUNE2017 
                    sw.Write("21PR2017;")                   '21PR2017
                    sw.Write("22CODICECOMUNE2017;")         '22CODICE COMUNE2017
                    sw.Write("23FUSIONECOMUNI2017;")        '23FUSIONE COMUNI2017
                    sw.Write("24COMUNE2018;")               '24COMUNE2018
                    sw.Write("25PR2018;")                   '25PR2018
                    sw.Write("26CODICECOMUNE2018;")         '26CODICECOMUNE2018
                    sw.Write("27FUSIONECOMUNI2018;")        '27FUSIONECOMUNI2018

                    ' Same personal and address columns as the G template, in the same order.
                    sw.Write("30RCF;")              '30RCF
                    sw.Write("40ECF;")              '40ECF
                    sw.Write("41ELOCALITA;")        '41ELOCALITA
                    sw.Write("42EINDIRIZZO;")       '42EINDIRIZZO
                    sw.Write("43ENORESSHUMAKER;")   '43ENORESSHUMAKER
                    sw.Write("44ECODICESTATO;")     '44ECODICESTATO

                    'CODICI ATTIVITA IDONEE
                    sw.Write("AU001001;")  'AU001001
                    sw.Write("AU001002;")  'AU001002
                    sw.Write("AU001003;")  'AU001003
                    sw.Write("AU001004;")  'AU001004
                    sw.Write("AU001005;")  'AU001005
                    sw.Write("AU001006;")  'AU001006
                    sw.Write("AU001007;")  'AU001007
                    sw.Write("AU001008;")  'AU001008
                    sw.Write("AU001009;")  'AU001009
                    sw.Write("AU001010;")  'AU001010
                    sw.Write("AU001011;")  'AU001011
                    sw.Write("AU001012;")  'AU001012
                    sw.Write("AU001013;")  'AU001013
                    sw.Write("AU001014;")  '  AU001014
                    sw.Write("AU001015;")  'AU001015
                    sw.Write("AU001016;")  'AU001016
                    sw.Write("AU001017;")  '  AU001017
                    sw.Write("AU001018;")  '  AU001018
                    sw.Write("AU001019;")  '  AU001019
                    sw.Write("AU001020;")  '  AU001020
                    sw.Write("AU001021;")  '  AU001021
                    sw.Write("AU001029;")  '  AU001029
                    sw.Write("AU001030;")  '  AU001030
                    sw.Write("AU001032;")  '  AU001032
                    sw.Write("AU001033;")  '  AU001033
                    sw.Write("AU001034;")  '  AU001034
                    sw.Write("AU001035;")  '  AU001035
                    sw.Write("AU001036;")  '  AU001036
                    sw.Write("AU001037;")  '  AU001037
                    sw.Write("AU001038;")  '  AU001038
                    sw.Write("AU001039;")  '  AU001039
                    sw.Write("AU001041;")  '  AU001041
                    sw.Write("AU001042;")  '  AU001042
                    sw.Write("AU001052;")  '  AU001052
                    sw.Write("AU001053;")  '  AU001053
                    sw.Write("AU001054;")  '  AU001054
                    sw.Write("AU001055;")  '  AU001055
                    sw.Write("AU001056;")  '  AU001056
                    sw.Write("AU001057;")  '  AU001057
                    sw.Write("AU001058;")  '  AU001058
                    sw.Write("AU001059;")  '  AU001059
                    sw.Write("AU001060;")  '  AU001060
                    sw.Write("AU001061;")  '  AU001061
                    sw.Write("AU001062;")  '  AU001062
                    sw.Write("AU001071;")  '  AU001071
                    sw.Write("AU001072;")  '  AU001072
                    sw.Write("AU001073;")  '  AU001073
                    sw.Write("AU001101;")  '  AU001101
                    sw.Write("AU001102;")  '  AU001102
                    sw.Write("AU001103;")  '  AU001103
                    sw.Write("AU001104;")  '  AU001104
                    sw.Write("AU001105;")  '  AU001105
                    sw.Write("AU001106;")  '  AU001106
                    sw.Write("AU001107;")  '  AU001107
                    sw.Write("AU001108;")  '  AU001108
                    sw.Write("AU001131;")  '  AU001131
                    sw.Write("AU001132;")  '  AU001132
                    sw.Write("AU001133;")  '  AU001133
                    sw.Write("AU001134;")  '  AU001134
                    sw.Write("AU001135;")  '  AU001135
                    sw.Write("AU001136;")  '  AU001136
                    sw.Write("AU001137;")  '  AU001137
                    sw.Write("AU001138;")  '  AU001138


                    'VALORI PER TESTO AGGIUNTIVO 
                    sw.Write("ORDINE USO INTERNO")

                    sw.Close()

                End Using

            End If

        End If

        ' The G notes template has just two columns, CF and TESTO ANNOTAZIONE. Its first column is
        ' CF, not 1CF as in the other three templates, so the identical 24-column block does not
        ' apply here.
        If optQuadroGNote.Checked = True Then
            'quadro GNote

            SaveFileDialogCSV.FileName = "G_note_dipendenti.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            SaveFileDialogCSV.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)

            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' The G notes branch follows the same steps as the others: cancel exits untouched, an
            ' empty name writes nothing, and an existing file is deleted before writing.
            noFile = SaveFileDialogCSV.FileName
            If noFile <> "" Then

                Me.Enabled = False
                Me.UseWaitCursor = True

                'eliminazione file preesistente
                If IO.File.Exists(noFile) = True Then
                    Kill(noFile)
                End If

                Using sw As New StreamWriter(noFile, False, System.Text.Encoding.UTF8)

                    ' Only the first column ends with a semicolon, because there is one separator
                    ' between two columns.
                    sw.Write("CF;")  'CODICE FISCALE
                    sw.Write("TESTO ANNOTAZIONE")  'NOTE

                    sw.Close()

                End Using

            End If

        End If

        ' The L template is the 24 personal columns followed by five LB001 blocks of 16 codes
        ' each. That is 24 + 5 × 16 = 104 columns, separated by 103 semicolons.
        If optQuadroL.Checked = True Then
            'quadro L

            SaveFileDialogCSV.FileName = "L_locazioni.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            SaveFileDialogCSV.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)

            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' The L branch follows the same steps: cancel exits untouched, an empty name writes
            ' nothing, and an existing file is deleted before writing.
            noFile = SaveFileDialogCSV.FileName
            If noFile <> "" Then

                ' Same locking as the other branches. It is released only at the end of the
                ' method.
                Me.Enabled = False
                Me.UseWaitCursor = True

                'eliminazione file preesistente
                If IO.File.Exists(noFile) = True Then
                    Kill(noFile)
                End If

                Using sw As New StreamWriter(noFile, False, System.Text.Encoding.UTF8)

                    ' Same 24 opening columns as the G and H templates, in the same order.
                    sw.Write("1CF;")                '1CF
                    sw.Write("2COGNOME;")           '2COGNOME
                    sw.Write("3NOME;")              '3NOME
                    sw.Write("4SESSO;")             '4SESSO
                    sw.Write("5DATANASCITA;")      '5DATANASCITA
                    sw.Write("6COMUNENASCITA;")         '6COMUNENASCITA
                    sw.Write("7PRNASCITA;")             '7PRNASCITA
                    sw.Write("8CATECORIEPARTICOLARI;")  '8CATECORIEPARTICOLARI
                    sw.Write("9EVENTIECCEZ;")           '9EVENTIECCEZ
                    sw.Write("10CASIDIESCLUSIONE;")     '10CASIDIESCLUSIONE

                    sw.Write("20COMUNE2017;")               '20COMUNE2017 
                    sw.Write("21PR2017;")                   '21PR2017
                    sw.Write("22CODICECOMUNE2017;")         '22CODICE COMUNE2017
                    sw.Write("23FUSIONECOMUNI2017;")        '23FUSIONE COMUNI2017
                    sw.Write("24COMUNE2018;")               '24COMUNE2018
                    sw.Write("25PR2018;")                   '25PR2018
                    sw.Write("26CODICECOMUNE2018;")         '26CODICECOMUNE2018
                    sw.Write("27FUSIONECOMUNI2018;")        '27FUSIONECOMUNI2018

                    sw.Write("30RCF;")              '30RCF
                    sw.Write("40ECF;")              '40ECF
                    sw.Write("41ELOCALITA;")        '41ELOCALITA
                    sw.Write("42EINDIRIZZO;")       '42EINDIRIZZO
                    sw.Write("43ENORESSHUMAKER;")   '43ENORESSHUMAKER
                    sw.Write("44ECODICESTATO;")     '44ECODICESTATO

                    'CANONI DI LOCAZIONE PER ABITAZIONE PRINCIPALE
                    sw.Write("LB001001;")  'LB001001
                    sw.Write("LB001002;")  'LB001002
                    sw.Write("LB001003;")  'LB001003
                    sw.Write("LB001004;")  'LB001004
                    sw.Write("LB001005;")  'LB001005
                    sw.Write("LB001006;")  'LB001006
                    sw.Write("LB001007;")  'LB001007
                    sw.Write("LB001008;")  'LB001008
                    sw.Write("LB001009;")  'LB001009
                    sw.Write("LB001010;")  'LB001010
                    sw.Write("LB001011;")  'LB001011
                    sw.Write("LB001012;")  'LB001012
                    sw.Write("LB001013;")  'LB001013
                    sw.Write("LB001014;")  'LB001014
                    sw.Write("LB001015;")  'LB001015
                    sw.Write("LB001016;")  'LB001016

                    'CANONI DI LOCAZIONE PER ABITAZIONE PRINCIPALE SOGGETTI TITOLARI DI CONTRATTO ASSISTITI DA ASSOCIAZIONI DEI PROPRIETARI		 
                    sw.Write("LB001101;")  'LB001101 
                    sw.Write("LB001102;")  'LB001102 
                    sw.Write("LB001103;")  'LB001103 
                    sw.Write("LB001104;")  'LB001104 
                    sw.Write("LB001105;")  'LB001105 
                    sw.Write("LB001106;")  'LB001106 
                    sw.Write("LB001107;")  'LB001107 
                    sw.Write("LB001108;")  'LB001108 
                    sw.Write("LB001109;")  'LB001109 
                    sw.Write("LB001110;")  'LB001110 
                    sw.Write("LB001111;")  'LB001111 
                    sw.Write("LB001112;")  'LB001112 
                    sw.Write("LB001113;")  'LB001113 
                    sw.Write("LB001114;")  'LB001114 
                    sw.Write("LB001115;")  'LB001115 
                    sw.Write("LB001116;") 'LB001116

                    'CANONI LOCAZIONE PER ABITAZIONE SITUATA FUORI REGIONE DEL CONTRIBUENTE PER MOTIVI DI STUDIO O ATTIVITA' LAVORATIVA   
                    sw.Write("LB001201;")  'LB001201 
                    sw.Write("LB001202;")  'LB001202
                    sw.Write("LB001203;")  'LB001203
                    sw.Write("LB001204;")  'LB001204
                    sw.Write("LB001205;")  'LB001205
                    sw.Write("LB001206;")  'LB001206
                    sw.Write("LB001207;")  'LB001207
                    sw.Write("LB001208;")  'LB001208
                    sw.Write("LB001209;")  'LB001209
                    sw.Write("LB001210;")  'LB001210
                    sw.Write("LB001211;")  'LB001211
                    sw.Write("LB001212;")  'LB001212
                    sw.Write("LB001213;")  'LB001213
                    sw.Write("LB001214;")  'LB001214
                    sw.Write("LB001215;")  'LB001215
                    sw.Write("LB001216;") 'LB001216

                    'CANONI LOCAZIONE PER ABITAZIONE SITUATA FUORI REGIONE DEL CONTRIBUENTE PER MOTIVI DI STUDIO O ATTIVITA' LAVORATIVA  RAPPORTO DI LOCAZIONE SOGGETTI TITOLARI DI CONTRATTO ASSISTITI DA ASSOCIAZIONI DEI PROPRIETARI 
                    sw.Write("LB001301;")  'LB001301 
                    sw.Write("LB001302;")  'LB001302 
                    sw.Write("LB001303;")  'LB001303 
                    sw.Write("LB001304;")  'LB001304 
                    sw.Write("LB001305;")  'LB001305 
                    sw.Write("LB001306;")  'LB001306 
                    sw.Write("LB001307;")  'LB001307 
                    sw.Write("LB001308;")  'LB001308 
                    sw.Write("LB001309;")  'LB001309 
                    sw.Write("LB001310;")  'LB001310 
                    sw.Write("LB001311;")  'LB001311 
                    sw.Write("LB001312;")  'LB001312 
                    sw.Write("LB001313;")  'LB001313 
                    sw.Write("LB001314;")  'LB001314 
                    sw.Write("LB001315;")  'LB001315 
                    sw.Write("LB001316;") 'LB001316

                    'CANONI DI LOCAZIONE PER ABITAZIONI SITUATE NEI COMUNI AD ELEVATA TENSIONE ABITATIVA, PER IL PERIODO 15 aprile . 31 dicembre 2008     
                    sw.Write("LB001401;")  'LB001401
                    sw.Write("LB001402;")  'LB001402
                    sw.Write("LB001403;")  'LB001403
                    sw.Write("LB001404;")  'LB001404
                    sw.Write("LB001405;")  'LB001405
                    sw.Write("LB001406;")  'LB001406
                    sw.Write("LB001407;")  'LB001407
                    sw.Write("LB001408;")  'LB001408
                    sw.Write("LB001409;")  'LB001409
                    sw.Write("LB001410;")  'LB001410
                    sw.Write("LB001411;")  'LB001411
                    sw.Write("LB001412;")  'LB001412
                    sw.Write("LB001413;")  'LB001413
                    sw.Write("LB001414;")  'LB001414
                    sw.Write("LB001415;")  'LB001415
                    ' The last L column, with no semicolon and no line break after it.
                    sw.Write("LB001416")   'LB001416

                    sw.Close()

                End Using

            End If

        End If

        ' The message is shown once, whichever option was chosen, after the chosen branch has
        ' finished.
        MsgBox("Creazione file ultimata.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Crea file")


        ' This is the only place that turns the form back on. Every branch that wrote a file ends
        ' up here, and so does every error that was resumed. It runs after the message box is
        ' closed, so the form stays disabled while the message is on screen.
        Me.Enabled = True
        Me.UseWaitCursor = False


        ' Stops normal flow from running into the error handler below.
        Exit Sub

gesterr:
        ' Whatever GestioneERRORE returns decides what happens next. Any value other than "N"
        ' makes Resume Next continue at the statement after the one that failed. So a failed Kill
        ' or Write does not stop the method: the remaining columns are still written and the
        ' success message is still shown. "N" runs End, which closes the whole application at
        ' once, not just this form.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdGeneraFileEsempio_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If

    End Sub

#End Region


End Class
