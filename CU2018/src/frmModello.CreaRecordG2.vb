' For this form, one call adds a new row to the "G2" table of dsG2 and fills it. The row's key
' columns come from the two parameters, the ID label and the CF and company values. Each other
' column it sets is copied from the form member of the same name, and the method only reads those
' members, so they must hold the wanted values before the call. Any runtime error goes to
' GestioneERRORE, whose answer decides whether the remaining assignments go on or the program
' ends.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the progressive and module numbers from the caller and returns nothing. The only
    ''' result is the row left in dsG2.Tables("G2").
    ''' </summary>
    Public Sub CreaRecordG2(ByVal crg2Progressivo As Long, ByVal crg2Modulo As Long)
        ' With this handler active, a failing assignment jumps to errHandler. From there the
        ' method may resume at the statement after the failure, so a row can end up only partly
        ' filled.
        On Error GoTo errHandler

        ' NewRow gives a row with the G2 table's schema that is detached until it is added to
        ' Rows.
        Dim rec As DataRow = dsG2.Tables("G2").NewRow()

        ' The row is added to the table before any value is set. From this point it is part of the
        ' table even if a later assignment fails.
        dsG2.Tables("G2").Rows.Add(rec)
        ' BeginEdit groups all the column assignments below into one edit of the row, which
        ' EndEdit later completes.
        rec.BeginEdit()

        ' The ID is parsed from the label text, so a label showing "12" stores 12. Text that CLng
        ' cannot convert raises an error and goes to errHandler.
        rec("ID") = CLng(lblID.Text)
        rec("PROGRESSIVO") = CLng(crg2Progressivo)

        rec("CodiceAz") = CodAnaAzienda
        ' CF is read from element 1 of Dato, not element 0.
        rec("CF") = Dato(1)
        rec("MODULO") = CLng(crg2Modulo)
        ' From here on, each column name is matched by a form member with the same name. A column
        ' that is added, removed or renamed needs the same change on both sides, or the row lookup
        ' fails at runtime.
        rec("DB001511") = DB001511
        rec("DB001512") = DB001512
        rec("DB001513") = DB001513
        rec("DB001514") = DB001514
        rec("DB001515") = DB001515
        rec("DB001516") = DB001516
        rec("DB001517") = DB001517
        rec("DB001518") = DB001518
        rec("DB001519") = DB001519
        rec("DB001520") = DB001520
        rec("DB001521") = DB001521
        rec("DB001522") = DB001522
        rec("DB001531") = DB001531
        rec("DB001532") = DB001532
        rec("DB001533") = DB001533
        rec("DB001534") = DB001534
        rec("DB001535") = DB001535
        rec("DB001536") = DB001536
        rec("DB001537") = DB001537
        rec("DB001538") = DB001538
        rec("DB001539") = DB001539
        rec("DB001540") = DB001540
        rec("DB001541") = DB001541
        rec("DB001542") = DB001542
        rec("DB001543") = DB001543
        rec("DB001544") = DB001544
        rec("DB001545") = DB001545
        rec("DB001546") = DB001546
        rec("DB001547") = DB001547
        rec("DB001548") = DB001548
        rec("DB001549") = DB001549
        rec("DB001550") = DB001550
        rec("DB001551") = DB001551
        rec("DB001552") = DB001552
        rec("DB001553") = DB001553
        rec("DB001554") = DB001554
        rec("DB001561") = DB001561
        rec("DB001562") = DB001562
        rec("DB001563") = DB001563
        rec("DB001564") = DB001564
        rec("DB001565") = DB001565
        rec("DB001566") = DB001566
        rec("DB001571") = DB001571
        rec("DB001572") = DB001572
        rec("DB001573") = DB001573
        rec("DB001574") = DB001574
        rec("DB001575") = DB001575
        rec("DB001576") = DB001576
        rec("DB001577") = DB001577
        rec("DB001578") = DB001578
        rec("DB001579") = DB001579
        rec("DB001581") = DB001581
        rec("DB001582") = DB001582
        rec("DB001583") = DB001583
        rec("DB001584") = DB001584
        rec("DB001585") = DB001585
        rec("DB001586") = DB001586
        rec("DB001587") = DB001587
        rec("DB001588") = DB001588
        rec("DB001589") = DB001589
        rec("DB001591") = DB001591
        rec("DB001592") = DB001592
        rec("DB001595") = DB001595
        rec("DB001596") = DB001596
        rec("DB001597") = DB001597
        rec("DB001598") = DB001598
        rec("DB001599") = DB001599
        rec("DB001600") = DB001600
        rec("DB001601") = DB001601
        rec("DB001602") = DB001602
        rec("DB001611") = DB001611
        rec("DB001612") = DB001612
        rec("DB001613") = DB001613


        ' This block copies the DB6xx columns. Groups 602 to 609 each have the same set of
        ' suffixes, while groups 601 and 610 have fewer.
        rec("DB601001") = DB601001
        rec("DB601004") = DB601004
        rec("DB601005") = DB601005
        rec("DB602001") = DB602001
        rec("DB602004") = DB602004
        rec("DB602005") = DB602005
        rec("DB602006") = DB602006
        ' The A07 and B07 columns are two separate columns that take the place of a single 007 in
        ' each group.
        rec("DB602A07") = DB602A07
        rec("DB602B07") = DB602B07
        rec("DB602008") = DB602008
        rec("DB603001") = DB603001
        rec("DB603004") = DB603004
        rec("DB603005") = DB603005
        rec("DB603006") = DB603006
        rec("DB603A07") = DB603A07
        rec("DB603B07") = DB603B07
        rec("DB603008") = DB603008
        rec("DB604001") = DB604001
        rec("DB604004") = DB604004
        rec("DB604005") = DB604005
        rec("DB604006") = DB604006
        rec("DB604A07") = DB604A07
        rec("DB604B07") = DB604B07
        rec("DB604008") = DB604008
        rec("DB605001") = DB605001
        rec("DB605004") = DB605004
        rec("DB605005") = DB605005
        rec("DB605006") = DB605006
        rec("DB605A07") = DB605A07
        rec("DB605B07") = DB605B07
        rec("DB605008") = DB605008
        rec("DB606001") = DB606001
        rec("DB606004") = DB606004
        rec("DB606005") = DB606005
        rec("DB606006") = DB606006
        rec("DB606A07") = DB606A07
        rec("DB606B07") = DB606B07
        rec("DB606008") = DB606008
        rec("DB607001") = DB607001
        rec("DB607004") = DB607004
        rec("DB607005") = DB607005
        rec("DB607006") = DB607006
        rec("DB607A07") = DB607A07
        rec("DB607B07") = DB607B07
        rec("DB607008") = DB607008
        rec("DB608001") = DB608001
        rec("DB608004") = DB608004
        rec("DB608005") = DB608005
        rec("DB608006") = DB608006
        rec("DB608A07") = DB608A07
        rec("DB608B07") = DB608B07
        rec("DB608008") = DB608008
        rec("DB609001") = DB609001
        rec("DB609004") = DB609004
        rec("DB609005") = DB609005
        rec("DB609006") = DB609006
        rec("DB609A07") = DB609A07
        rec("DB609B07") = DB609B07
        rec("DB609008") = DB609008
        rec("DB610001") = DB610001


        ' This block copies the DB0017 columns, 01 to 13 in sequence.
        rec("DB001701") = DB001701
        rec("DB001702") = DB001702
        rec("DB001703") = DB001703
        rec("DB001704") = DB001704
        rec("DB001705") = DB001705
        rec("DB001706") = DB001706
        rec("DB001707") = DB001707
        rec("DB001708") = DB001708
        rec("DB001709") = DB001709
        rec("DB001710") = DB001710
        rec("DB001711") = DB001711
        rec("DB001712") = DB001712
        rec("DB001713") = DB001713

        ' This block copies the DC001 columns. Here too, position 13 is split into A13 and B13.
        rec("DC001001") = DC001001
        rec("DC001002") = DC001002
        rec("DC001003") = DC001003
        rec("DC001004") = DC001004
        rec("DC001005") = DC001005
        rec("DC001006") = DC001006
        rec("DC001007") = DC001007
        rec("DC001008") = DC001008
        rec("DC001009") = DC001009
        rec("DC001010") = DC001010
        rec("DC001011") = DC001011
        rec("DC001012") = DC001012
        rec("DC001A13") = DC001A13
        rec("DC001B13") = DC001B13
        rec("DC001014") = DC001014
        rec("DC001015") = DC001015
        rec("DC001016") = DC001016
        rec("DC001017") = DC001017
        rec("DC001018") = DC001018
        rec("DC001019") = DC001019
        rec("DC001020") = DC001020
        rec("DC001021") = DC001021
        rec("DC001022") = DC001022
        rec("DC001023") = DC001023
        rec("DC001024") = DC001024
        rec("DC001025") = DC001025
        rec("DC001026") = DC001026
        rec("DC001027") = DC001027
        rec("DC001028") = DC001028
        rec("DC001029") = DC001029
        rec("DC001030") = DC001030
        rec("DC001031") = DC001031
        rec("DC001032") = DC001032
        rec("DC001033") = DC001033
        rec("DC001034") = DC001034
        rec("DC001035") = DC001035
        rec("DC001036") = DC001036
        rec("DC001037") = DC001037
        rec("DC001038") = DC001038
        rec("DC001039") = DC001039
        rec("DC001040") = DC001040
        rec("DC001041") = DC001041
        rec("DC001042") = DC001042
        rec("DC001043") = DC001043
        rec("DC001044") = DC001044
        rec("DC001045") = DC001045
        rec("DC001046") = DC001046
        rec("DC001047") = DC001047
        rec("DC001048") = DC001048
        rec("DC001049") = DC001049
        rec("DC001050") = DC001050
        rec("DC001051") = DC001051
        rec("DC001052") = DC001052
        rec("DC001053") = DC001053
        rec("DC001054") = DC001054
        rec("DC001055") = DC001055
        rec("DC001056") = DC001056
        rec("DC001057") = DC001057
        rec("DC001058") = DC001058
        rec("DC001059") = DC001059
        rec("DC001060") = DC001060
        ' After DC001060 the numbering goes straight to 071, so columns 061 to 070 are not set
        ' here.
        rec("DC001071") = DC001071
        rec("DC001072") = DC001072
        rec("DC001073") = DC001073
        rec("DC001074") = DC001074
        rec("DC001075") = DC001075
        rec("DC001076") = DC001076

        ' EndEdit closes the edit that BeginEdit opened. Exit Sub then keeps the normal path from
        ' running into the error handler.
        rec.EndEdit()
        Exit Sub

errHandler:
        ' GestioneERRORE gets the error number, the error text and the form caption with the
        ' method name, plus False as its last argument. Any return other than "N" resumes at the
        ' statement after the one that failed.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG2", False) <> "N" Then
            ' Resume Next leaves the failed column at whatever the new row held for it and goes on
            ' with the rest. An "N" answer instead reaches End, which stops the whole program, not
            ' just this method.
            Resume Next
        End If
        End
    End Sub


End Class
