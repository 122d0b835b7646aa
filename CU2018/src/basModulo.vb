Imports System.IO
Imports System.Reflection
Imports ADODB

''' <summary>
''' Globals shared by the forms (connections, current company, current recipient and its section
''' values) and the small helpers the forms call unqualified.
''' </summary>
Module basModulo

    ' Connection to the CU2018 database, opened by the start before the first form.
    Public Base As ADODB.Connection
    ' Connection to the Abaco archive, opened by ApriDBAbaco and closed by its caller.
    Public BaseAbaco As ADODB.Connection
    ' Full path of the database file and the connection string handed to the print library.
    Public CartellaDtb As String = ""
    Public StringaConnessioneDB As String = ""

    ' AB_AZIENDE.CodiceAz of the current company ("" = new company) and whether it came from Abaco.
    Public CodAnaAzienda As String = ""
    Public AziendaAbaco As Boolean = False

    ' Answers of frmSceltaModello and frmRicerca ("" = nothing chosen).
    Public ModelloNuovo As Boolean = False
    Public RisultatoRicerca As String = ""

    ' Choices of frmFitroStampa: layout, sort column ("" = printing cancelled) and ORDINEINTERNO group.
    Public StampaOrdinario As Boolean = False
    Public CampoDOrdinamentoStampa As String = ""
    Public CampoOrdinamentoDaStampare As String = ""

    ' Current recipient, one slot per grid column of frmModello.rptcD (0 PROGRESSIVO ... 36 NMODULIL).
    Public Dato(36) As Object

    ' Module numbers of sections G, H and L of the current recipient.
    Public NModuloQG As Integer
    Public NModuloQH As Integer
    Public NModuloQL As Integer

    ' Section values of the current recipient: the name of each is its column in G1/G2/G3 (DB, DC,
    ' DF, DN, ANNOTAZIONI), H (AU) or L (LB) and its field code in the telematic file.
    Public AU001001 As String = ""
    ''' <summary>
    ''' The declared type of each section value is what the reflection helpers below go by:
    ''' SvuotaDati and ValoreVuoto clear a String to "", a Boolean to False and a number to 0, and
    ''' ImpostaCampoQuadro converts a stored value to that same type. Changing a field's type
    ''' therefore changes how it is cleared and loaded.
    ''' </summary>
    Public AU001002 As String = ""
    Public AU001003 As Boolean
    Public AU001004 As Double
    Public AU001005 As Double
    Public AU001006 As String = ""
    Public AU001007 As Double
    Public AU001008 As Double
    Public AU001009 As Double
    Public AU001010 As Double
    Public AU001011 As Double
    Public AU001012 As Double
    Public AU001013 As Double
    Public AU001014 As Double
    Public AU001015 As Double
    Public AU001016 As Double
    Public AU001017 As Double
    Public AU001018 As Double
    Public AU001019 As Double
    Public AU001020 As Double
    Public AU001021 As Double
    Public AU001029 As String = ""
    Public AU001030 As String = ""
    Public AU001032 As String = ""
    Public AU001033 As String = ""
    Public AU001034 As Double
    Public AU001035 As Double
    Public AU001036 As Boolean
    Public AU001037 As Double
    Public AU001038 As Double
    Public AU001039 As Double
    Public AU001041 As Double
    Public AU001042 As Double
    Public AU001052 As String = ""
    Public AU001053 As Double
    Public AU001054 As Double
    Public AU001055 As Double
    Public AU001056 As Double
    Public AU001057 As Double
    Public AU001058 As Double
    Public AU001059 As Double
    Public AU001060 As Double
    Public AU001061 As Double
    Public AU001062 As Double
    Public AU001071 As String = ""
    Public AU001072 As String = ""
    Public AU001073 As String = ""
    Public AU001101 As String = ""
    Public AU001102 As Double
    Public AU001103 As Double
    Public AU001104 As Double
    Public AU001105 As String = ""
    Public AU001106 As Double
    Public AU001107 As Double
    Public AU001108 As Double
    Public AU001131 As Double
    Public AU001132 As Double
    Public AU001133 As Double
    Public AU001134 As Double
    Public AU001135 As Double
    Public AU001136 As Double
    Public AU001137 As Double
    Public AU001138 As Double
    Public DB001001 As Double
    Public DB001002 As Double
    Public DB001003 As Double
    Public DB001004 As Double
    Public DB001005 As Double
    Public DB001006 As Double
    Public DB001007 As Double
    Public DB001008 As String = ""
    Public DB001009 As String = ""
    Public DB001010 As Boolean
    Public DB001011 As String = ""
    Public DB001021 As Double
    Public DB001022 As Double
    Public DB001023 As Double
    Public DB001024 As Double
    Public DB001025 As Double
    Public DB001026 As Double
    Public DB001027 As Double
    Public DB001028 As Double
    Public DB001029 As Double
    Public DB001030 As Double
    Public DB001031 As Double
    Public DB001032 As Double
    Public DB001033 As Double
    Public DB001034 As Double
    Public DB001035 As Double
    Public DB001036 As Double
    Public DB001051 As String = ""
    Public DB001052 As Boolean
    Public DB001053 As Boolean
    Public DB001054 As Double
    Public DB001055 As Double
    Public DB001061 As Double
    Public DB001062 As Double
    Public DB001063 As Double
    Public DB001064 As Double
    Public DB001071 As Double
    Public DB001072 As Double
    Public DB001073 As Double
    Public DB001074 As Double
    Public DB001075 As Double
    Public DB001081 As Double
    Public DB001082 As Double
    Public DB001083 As Double
    Public DB001084 As Double
    Public DB001085 As String = ""
    Public DB001091 As Double
    Public DB001092 As Double
    Public DB001093 As Double
    Public DB001094 As Double
    Public DB001101 As Double
    Public DB001102 As Double
    Public DB001106 As Double
    Public DB001107 As Double
    Public DB001111 As Double
    Public DB001112 As Double
    Public DB001121 As Double
    Public DB001122 As Double
    Public DB001123 As Boolean
    Public DB001124 As Double
    Public DB001125 As String = ""
    Public DB001126 As Double
    Public DB001127 As Double
    Public DB001128 As Boolean
    Public DB001131 As Double
    Public DB001132 As Double
    Public DB001133 As Double
    Public DB001141 As Double
    Public DB001142 As Double
    Public DB001143 As Double
    Public DB001151 As Double
    Public DB001152 As Double
    Public DB001153 As Double
    Public DB001161 As Double
    Public DB001162 As Double
    Public DB001163 As Double
    Public DB001164 As Double
    Public DB001165 As Double
    Public DB001166 As Double
    Public DB001167 As Double
    Public DB001261 As Double
    Public DB001262 As Double
    Public DB001263 As Double
    Public DB001264 As Double
    Public DB001271 As Double
    Public DB001272 As Double
    Public DB001273 As Double
    Public DB001274 As Double
    Public DB001275 As Double
    Public DB001281 As Double
    Public DB001282 As Double
    Public DB001283 As Double
    Public DB001284 As Double
    Public DB001285 As String = ""
    Public DB001291 As Double
    Public DB001292 As Double
    Public DB001293 As Double
    Public DB001294 As Double
    Public DB001301 As Double
    Public DB001302 As Double
    Public DB001306 As Double
    Public DB001307 As Double
    Public DB001311 As Double
    Public DB001312 As Double
    Public DB001321 As Double
    Public DB001322 As Double
    Public DB001323 As Boolean
    Public DB001324 As Double
    Public DB001325 As String = ""
    Public DB001326 As Double
    Public DB001327 As Double
    Public DB001328 As Boolean
    Public DB001331 As Double
    Public DB001332 As Double
    Public DB001333 As Double
    Public DB001341 As String = ""
    Public DB001342 As Double
    Public DB001343 As String = ""
    Public DB001344 As Double
    Public DB001345 As String = ""
    Public DB001346 As Double
    Public DB001347 As String = ""
    Public DB001348 As Double
    Public DB001349 As String = ""
    Public DB001350 As Double
    Public DB001351 As String = ""
    Public DB001352 As Double
    Public DB001361 As Double
    Public DB001362 As Double
    Public DB001363 As Double
    Public DB001364 As Double
    Public DB001365 As Double
    Public DB001366 As Double
    Public DB001367 As Double
    Public DB001368 As Double
    Public DB001369 As Double
    Public DB001370 As Double
    Public DB001371 As Double
    Public DB001372 As Double
    Public DB001373 As Double
    Public DB001374 As Double
    Public DB001375 As String = ""
    Public DB001376 As String = ""
    Public DB001377 As Double
    Public DB001378 As Double
    Public DB001391 As String = ""
    Public DB001392 As Double
    Public DB001393 As Double
    Public DB001394 As Double
    Public DB001395 As String = ""
    Public DB001396 As Double
    Public DB001397 As Double
    Public DB001398 As Double
    Public DB001399 As String = ""
    Public DB001411 As String = ""
    Public DB001412 As Double
    Public DB001413 As Double
    Public DB001414 As Double
    Public DB001415 As String = ""
    Public DB001416 As Double
    Public DB001417 As Double
    Public DB001418 As Double
    Public DB001419 As Double
    Public DB001420 As Double
    Public DB001421 As Double
    Public DB001422 As Double
    Public DB001423 As Double
    Public DB001424 As String = ""
    Public DB001425 As String = ""
    Public DB001426 As String = ""
    Public DB001427 As String = ""
    Public DB001431 As Double
    Public DB001432 As String = ""
    Public DB001433 As Double
    Public DB001434 As String = ""
    Public DB001435 As Double
    Public DB001436 As String = ""
    Public DB001437 As Double
    Public DB001438 As Double
    Public DB001439 As Double
    Public DB001440 As Double
    Public DB001441 As Double
    Public DB001442 As Double
    Public DB001443 As String = ""
    Public DB001444 As Boolean
    Public DB001455 As Double
    Public DB001456 As Double
    Public DB001457 As Double
    Public DB001458 As Double
    Public DB001459 As Double
    Public DB001460 As Double
    Public DB001461 As Double
    Public DB001462 As Double
    Public DB001463 As Double
    Public DB001464 As Double
    Public DB001465 As Double
    Public DB001466 As String = ""
    Public DB001467 As Double
    Public DB001468 As String = ""
    Public DB001469 As Double
    Public DB001470 As String = ""
    Public DB001471 As Double
    Public DB001472 As Double
    Public DB001473 As Double
    Public DB001474 As Double
    Public DB001475 As Double
    Public DB001476 As Boolean
    Public DB001477 As String = ""
    Public DB001478 As Double
    Public DB001481 As Double
    Public DB001482 As Double
    Public DB001483 As Double
    Public DB001484 As String = ""
    Public DB001485 As Double
    Public DB001486 As String = ""
    Public DB001487 As Double
    Public DB001488 As Double
    Public DB001490 As Double
    Public DB001491 As Double
    Public DB001492 As String = ""
    Public DB001496 As Double
    Public DB001497 As Double
    Public DB001498 As Double
    Public DB001499 As Double
    Public DB001500 As Double
    Public DB001501 As Double
    Public DB001511 As Double
    Public DB001512 As Double
    Public DB001513 As Double
    Public DB001514 As Double
    Public DB001515 As String = ""
    Public DB001516 As Double
    Public DB001517 As Double
    Public DB001518 As Double
    Public DB001519 As Double
    Public DB001520 As Double
    Public DB001521 As String = ""
    Public DB001522 As String = ""
    Public DB001531 As Double
    Public DB001532 As Double
    Public DB001533 As Double
    Public DB001534 As Double
    Public DB001535 As Double
    Public DB001536 As String = ""
    Public DB001537 As String = ""
    Public DB001538 As Double
    Public DB001539 As Double
    Public DB001540 As Double
    Public DB001541 As Double
    Public DB001542 As Double
    Public DB001543 As Double
    Public DB001544 As Double
    Public DB001545 As Double
    Public DB001546 As Double
    Public DB001547 As Double
    Public DB001548 As Double
    Public DB001549 As Double
    Public DB001550 As Double
    Public DB001551 As String = ""
    Public DB001552 As Double
    Public DB001553 As String = ""
    Public DB001554 As Double
    Public DB001561 As Double
    Public DB001562 As Double
    Public DB001563 As Double
    Public DB001564 As Double
    Public DB001565 As Double
    Public DB001566 As Double
    Public DB001571 As String = ""
    Public DB001572 As Double
    Public DB001573 As Double
    Public DB001574 As Double
    Public DB001575 As Double
    Public DB001576 As Double
    Public DB001577 As Double
    Public DB001578 As Double
    Public DB001579 As Double
    Public DB001581 As String = ""
    Public DB001582 As Double
    Public DB001583 As Double
    Public DB001584 As Double
    Public DB001585 As Double
    Public DB001586 As Double
    Public DB001587 As Double
    Public DB001588 As Double
    Public DB001589 As Double
    Public DB001591 As Double
    Public DB001592 As Double
    Public DB001595 As String = ""
    Public DB001596 As String = ""
    Public DB001597 As Double
    Public DB001598 As Double
    Public DB001599 As Double
    Public DB001600 As Double
    Public DB001601 As Double
    Public DB001602 As Double
    Public DB001611 As String = ""
    Public DB001612 As Boolean
    Public DB001613 As Boolean
    Public DB001701 As String = ""
    Public DB001702 As String = ""
    Public DB001703 As String = ""
    Public DB001704 As Double
    Public DB001705 As String = ""
    Public DB001706 As Boolean
    Public DB001707 As String = ""
    Public DB001708 As String = ""
    Public DB001709 As String = ""
    Public DB001710 As String = ""
    Public DB001711 As Double
    Public DB001712 As String = ""
    Public DB001713 As Boolean
    Public DB001A89 As Double
    Public DB001B89 As Double
    ''' <summary>
    ''' DB601 has only the 001, 004 and 005 columns. DB602 to DB609 below repeat one set of seven
    ''' columns (001, 004, 005, 006, 008, A07, B07) with the same types, and DB610 has a single
    ''' number.
    ''' </summary>
    Public DB601001 As Boolean
    Public DB601004 As String = ""
    Public DB601005 As Integer
    ''' <summary>
    ''' The xx005 and xx006 columns of this repeated block are the only Integer section values.
    ''' ValoreVuoto's Integer branch and ImpostaCampoQuadro's CInt branch exist for them.
    ''' </summary>
    Public DB602001 As String = ""
    Public DB602004 As String = ""
    Public DB602005 As Integer
    Public DB602006 As Integer
    Public DB602008 As Boolean
    Public DB602A07 As Double
    Public DB602B07 As String = ""
    Public DB603001 As String = ""
    Public DB603004 As String = ""
    Public DB603005 As Integer
    Public DB603006 As Integer
    Public DB603008 As Boolean
    Public DB603A07 As Double
    Public DB603B07 As String = ""
    Public DB604001 As String = ""
    Public DB604004 As String = ""
    Public DB604005 As Integer
    Public DB604006 As Integer
    Public DB604008 As Boolean
    Public DB604A07 As Double
    Public DB604B07 As String = ""
    Public DB605001 As String = ""
    Public DB605004 As String = ""
    Public DB605005 As Integer
    Public DB605006 As Integer
    Public DB605008 As Boolean
    Public DB605A07 As Double
    Public DB605B07 As String = ""
    Public DB606001 As String = ""
    Public DB606004 As String = ""
    Public DB606005 As Integer
    Public DB606006 As Integer
    Public DB606008 As Boolean
    Public DB606A07 As Double
    Public DB606B07 As String = ""
    Public DB607001 As String = ""
    Public DB607004 As String = ""
    Public DB607005 As Integer
    Public DB607006 As Integer
    Public DB607008 As Boolean
    Public DB607A07 As Double
    Public DB607B07 As String = ""
    Public DB608001 As String = ""
    Public DB608004 As String = ""
    Public DB608005 As Integer
    Public DB608006 As Integer
    Public DB608008 As Boolean
    Public DB608A07 As Double
    Public DB608B07 As String = ""
    Public DB609001 As String = ""
    Public DB609004 As String = ""
    Public DB609005 As Integer
    Public DB609006 As Integer
    Public DB609008 As Boolean
    Public DB609A07 As Double
    Public DB609B07 As String = ""
    Public DB610001 As Double
    Public DC001001 As String = ""
    Public DC001002 As Boolean
    Public DC001003 As Boolean
    Public DC001004 As Double
    Public DC001005 As Double
    Public DC001006 As Double
    Public DC001007 As Boolean
    Public DC001008 As String = ""
    Public DC001009 As String = ""
    Public DC001010 As String = ""
    Public DC001011 As String = ""
    Public DC001012 As Double
    Public DC001014 As Double
    Public DC001015 As Double
    Public DC001016 As Double
    Public DC001017 As String = ""
    Public DC001018 As Double
    Public DC001019 As Double
    Public DC001020 As Double
    Public DC001021 As Double
    Public DC001022 As Double
    Public DC001023 As Double
    Public DC001024 As Double
    Public DC001025 As Double
    Public DC001026 As Double
    Public DC001027 As Double
    Public DC001028 As Double
    Public DC001029 As Double
    Public DC001030 As Double
    Public DC001031 As Double
    Public DC001032 As Double
    Public DC001033 As Double
    Public DC001034 As Double
    Public DC001035 As Boolean
    Public DC001036 As String = ""
    Public DC001037 As String = ""
    Public DC001038 As String = ""
    Public DC001039 As String = ""
    Public DC001040 As Double
    Public DC001041 As String = ""
    Public DC001042 As String = ""
    Public DC001043 As Double
    Public DC001044 As Double
    Public DC001045 As Double
    Public DC001046 As Double
    Public DC001047 As Boolean
    Public DC001048 As String = ""
    Public DC001049 As String = ""
    Public DC001050 As String = ""
    Public DC001051 As String = ""
    Public DC001052 As String = ""
    Public DC001053 As String = ""
    Public DC001054 As String = ""
    Public DC001055 As Double
    Public DC001056 As Double
    Public DC001057 As Double
    Public DC001058 As Double
    Public DC001059 As Boolean
    Public DC001060 As Double
    Public DC001071 As String = ""
    Public DC001072 As String = ""
    Public DC001073 As String = ""
    Public DC001074 As String = ""
    Public DC001075 As String = ""
    Public DC001076 As Boolean
    Public DC001A13 As Double
    Public DC001B13 As Double
    Public DF001801 As Double
    Public DF001802 As Double
    Public DF001803 As Double
    Public DF001804 As Double
    Public DF001805 As Double
    Public DF001806 As Double
    Public DF001807 As Double
    Public DF001808 As Double
    Public DF001809 As Double
    Public DF001810 As Double
    Public DF001811 As Double
    Public DF001812 As Double
    Public DF001813 As Double
    Public DF001814 As String = ""
    Public DF001815 As String = ""
    Public DF001816 As Double
    Public DF001817 As Double
    Public DF001818 As Boolean
    Public DF001819 As String = ""
    Public DF001823 As Double
    Public DF001824 As Double
    Public DF001825 As String = ""
    Public DF001826 As Double
    Public DF001827 As Double
    Public DF001828 As Double
    Public DF001829 As String = ""
    Public DF001830 As Double
    Public DF001831 As String = ""
    Public DF001832 As Double
    Public DF001833 As String = ""
    Public DF001834 As String = ""
    Public DF001838 As Double
    Public DF001839 As Double
    Public DF001840 As Double
    Public DF001841 As String = ""
    Public DF001842 As Double
    Public DF001843 As Double
    Public DF001844 As Double
    Public DF001845 As String = ""
    Public DF001846 As Double
    Public DF001847 As Double
    Public DF001848 As Double
    Public DF001849 As Double
    Public DF001850 As String = ""
    Public DF001851 As Double
    Public DF001852 As String = ""
    Public DF001853 As String = ""
    Public DF001854 As Boolean
    Public DF001855 As Boolean
    Public DF001856 As String = ""
    Public DF001860 As Double
    Public DF001861 As Double
    Public DF001862 As Double
    Public DF001863 As String = ""
    Public DF001864 As Double
    Public DF001865 As Double
    Public DF001866 As Double
    Public DF001867 As String = ""
    Public DF001868 As Double
    Public DF001869 As Double
    Public DF001870 As String = ""
    Public DF001871 As Double
    Public DF001872 As String = ""
    Public DF001873 As String = ""
    Public DF001874 As Double
    Public DF001876 As Double
    Public DF001877 As String = ""
    Public DF001878 As Double
    Public DF001879 As String = ""
    Public DF001880 As String = ""
    Public DF001881 As Double
    Public DF001882 As Double
    Public DF001884 As Double
    Public DF001885 As String = ""
    Public DF001886 As Double
    Public DF001887 As String = ""
    Public DF001888 As Double
    Public DF001889 As Boolean
    Public DF001890 As Double
    Public DF001891 As Double
    Public DF001892 As Double
    Public DF001893 As Double
    Public DF001894 As Double
    Public DF001895 As Boolean
    Public DF001898 As Double
    Public DF001899 As Double
    Public DF001900 As Double
    Public DF001901 As Double
    Public DF001902 As Double
    Public DF001903 As Double
    Public DF001904 As Double
    Public DF001905 As Double
    Public DF001906 As Double
    Public DF001907 As Double
    Public DF001908 As Double
    Public DF001909 As Double
    Public DF001910 As Double
    Public DF001911 As Double
    Public DF001914 As String = ""
    Public DF001915 As String = ""
    Public DF001916 As Double
    Public DF001920 As Double
    Public DF001A20 As Double
    Public DF001A21 As Double
    Public DF001A22 As Double
    Public DF001A35 As Double
    Public DF001A36 As Double
    Public DF001A37 As Double
    Public DF001A57 As Double
    Public DF001A58 As Double
    Public DF001A59 As Double
    Public DF001A75 As Double
    Public DF001A83 As Double
    Public DF001A96 As Double
    Public DF001A97 As Double
    Public DF001B20 As Double
    Public DF001B21 As Double
    Public DF001B22 As Double
    Public DF001B35 As Double
    Public DF001B36 As Double
    Public DF001B37 As Double
    Public DF001B57 As Double
    Public DF001B58 As Double
    Public DF001B59 As Double
    Public DF001B75 As Double
    Public DF001B83 As Double
    Public DF001B96 As String = ""
    Public DF001B97 As String = ""
    Public DN001001 As String = ""
    Public DN001002 As String = ""
    Public DN001003 As String = ""
    Public DN001004 As String = ""
    Public DN001005 As String = ""
    Public DN001006 As String = ""
    Public DN001007 As String = ""
    Public DN001008 As String = ""
    Public DN001009 As String = ""
    Public DN001010 As String = ""
    Public DN001011 As String = ""
    Public DN001012 As String = ""
    Public DN001013 As String = ""
    Public DN001014 As String = ""
    Public DN001015 As String = ""
    Public DN001016 As String = ""
    Public DN001017 As String = ""
    Public DN001018 As String = ""
    Public DN001019 As String = ""
    Public DN001020 As String = ""
    Public DN001021 As String = ""
    Public DN001022 As String = ""
    Public DN001023 As String = ""
    Public DN001024 As String = ""
    Public DN001025 As String = ""
    Public DN001026 As String = ""
    Public DN001027 As String = ""
    Public DN001028 As String = ""
    Public DN001029 As String = ""
    Public DN001030 As String = ""
    Public DN001031 As String = ""
    Public DN001032 As String = ""
    Public DN001033 As String = ""
    Public DN001034 As String = ""
    Public DN001035 As String = ""
    Public DN001036 As String = ""
    Public DN001037 As String = ""
    Public DN001038 As String = ""
    Public DN001039 As String = ""
    Public DN001040 As String = ""
    Public DN001041 As String = ""
    Public DN001042 As String = ""
    Public DN001043 As String = ""
    Public DN001044 As String = ""
    Public DN001045 As String = ""
    Public DN001046 As String = ""
    Public DN001047 As String = ""
    Public DN001048 As String = ""
    ''' <summary>
    ''' Section L has five blocks, LB0010xx to LB0014xx. Each has the same sixteen columns with the
    ''' same types in the same order: number, three flags, number, eight texts, two numbers, flag.
    ''' </summary>
    Public LB001001 As Double
    Public LB001002 As Boolean
    Public LB001003 As Boolean
    Public LB001004 As Boolean
    Public LB001005 As Double
    Public LB001006 As String = ""
    Public LB001007 As String = ""
    Public LB001008 As String = ""
    Public LB001009 As String = ""
    Public LB001010 As String = ""
    Public LB001011 As String = ""
    Public LB001012 As String = ""
    Public LB001013 As String = ""
    Public LB001014 As Double
    Public LB001015 As Double
    Public LB001016 As Boolean
    Public LB001101 As Double
    Public LB001102 As Boolean
    Public LB001103 As Boolean
    Public LB001104 As Boolean
    Public LB001105 As Double
    Public LB001106 As String = ""
    Public LB001107 As String = ""
    Public LB001108 As String = ""
    Public LB001109 As String = ""
    Public LB001110 As String = ""
    Public LB001111 As String = ""
    Public LB001112 As String = ""
    Public LB001113 As String = ""
    Public LB001114 As Double
    Public LB001115 As Double
    Public LB001116 As Boolean
    Public LB001201 As Double
    Public LB001202 As Boolean
    Public LB001203 As Boolean
    Public LB001204 As Boolean
    Public LB001205 As Double
    Public LB001206 As String = ""
    Public LB001207 As String = ""
    Public LB001208 As String = ""
    Public LB001209 As String = ""
    Public LB001210 As String = ""
    Public LB001211 As String = ""
    Public LB001212 As String = ""
    Public LB001213 As String = ""
    Public LB001214 As Double
    Public LB001215 As Double
    Public LB001216 As Boolean
    Public LB001301 As Double
    Public LB001302 As Boolean
    Public LB001303 As Boolean
    Public LB001304 As Boolean
    Public LB001305 As Double
    Public LB001306 As String = ""
    Public LB001307 As String = ""
    Public LB001308 As String = ""
    Public LB001309 As String = ""
    Public LB001310 As String = ""
    Public LB001311 As String = ""
    Public LB001312 As String = ""
    Public LB001313 As String = ""
    Public LB001314 As Double
    Public LB001315 As Double
    Public LB001316 As Boolean
    Public LB001401 As Double
    Public LB001402 As Boolean
    Public LB001403 As Boolean
    Public LB001404 As Boolean
    Public LB001405 As Double
    Public LB001406 As String = ""
    Public LB001407 As String = ""
    Public LB001408 As String = ""
    Public LB001409 As String = ""
    Public LB001410 As String = ""
    Public LB001411 As String = ""
    Public LB001412 As String = ""
    Public LB001413 As String = ""
    Public LB001414 As Double
    Public LB001415 As Double
    Public LB001416 As Boolean
    ''' <summary>
    ''' Its name has none of the section prefixes, so CampoQuadro accepts it by name. SvuotaDati
    ''' reaches it through its Case Else branch, so it is cleared with group G.
    ''' </summary>
    Public ANNOTAZIONI As String = ""

    ''' <summary>
    ''' Head of a DELETE statement, glued directly before the table name. The database is an SQLite
    ''' file whatever the server type, so it is always "DELETE FROM ".
    ''' </summary>
    Public Function strDELETE(ByVal TipoServer As String) As String
        ' TipoServer is ignored. A caller writes strDELETE(t) & "AB_AZIENDE", so the result must
        ' keep its trailing space.
        Return "DELETE FROM "
    End Function

    ''' <summary>
    ''' Clears the flagged groups: G = DB, DC, DF, DN and ANNOTAZIONI, H = AU, L = LB (text to "",
    ''' flags to False, numbers to 0), D = every slot of Dato (to Nothing).
    ''' </summary>
    Public Sub SvuotaDati(ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean, ByVal D As Boolean)
        Dim i As Integer

        ' GetFields with no flags returns the module's public fields. It also returns the
        ' non-section ones (Base, Dato, the choices), and CampoQuadro filters those out.
        For Each Campo As FieldInfo In GetType(basModulo).GetFields()
            ' A field counts as a section value only when CampoQuadro finds it by name. Dato,
            ' NModuloQG and CodAnaAzienda start with "DA", "NM" and "CO", so they are never
            ' touched here.
            If CampoQuadro(Campo.Name) IsNot Nothing Then
                ' This compares the exact two leading characters of the declared names, which are
                ' all upper case. ValoreVuoto is handed the field's own type, so each field
                ' receives a value it can hold.
                Select Case Strings.Left(Campo.Name, 2)
                    Case "AU" : If H Then Campo.SetValue(Nothing, ValoreVuoto(Campo.FieldType))
                    Case "LB" : If L Then Campo.SetValue(Nothing, ValoreVuoto(Campo.FieldType))
                    ' DB, DC, DF, DN and ANNOTAZIONI all land here, so flag G clears them
                    ' together.
                    Case Else : If G Then Campo.SetValue(Nothing, ValoreVuoto(Campo.FieldType))
                End Select
            End If
        Next

        ' D only resets the grid slots. Dato keeps its 37 slots (0 to 36), each set to Nothing
        ' rather than removed.
        If D Then
            For i = LBound(Dato) To UBound(Dato)
                Dato(i) = Nothing
            Next
        End If
    End Sub

    ''' <summary>
    ''' The section value named Nome (AU, LB, DB, DC, DF, DN or ANNOTAZIONI, any case), Nothing for
    ''' any other name, e.g. the key columns ID, PROGRESSIVO, CodiceAz, CF and MODULO.
    ''' </summary>
    Public Function CampoQuadro(ByVal Nome As String) As FieldInfo
        ' The prefix is upper-cased first, so "db001001" and "DB001001" pass the same way. A
        ' non-section name such as "CodiceAz" ("CO") is rejected before any reflection look-up.
        Select Case UCase(Strings.Left(Nome, 2))
            ' This Case has no body: a matching prefix simply falls through to the look-up below.
            Case "AU", "LB", "DB", "DC", "DF", "DN"
            Case Else
                If UCase(Nome) <> "ANNOTAZIONI" Then Return Nothing
        End Select
        ' IgnoreCase lets a column name read back from the database in any case find its field. A
        ' name that has a valid prefix but no field, such as "DB999999", still gives Nothing.
        Return GetType(basModulo).GetField(Nome, BindingFlags.Public Or BindingFlags.Static Or BindingFlags.IgnoreCase)
    End Function

    ''' <summary>
    ''' The empty value of a section value's type: "" for text, False for flags, 0 for numbers.
    ''' </summary>
    Public Function ValoreVuoto(ByVal Tipo As Type) As Object
        If Tipo Is GetType(String) Then Return ""
        If Tipo Is GetType(Boolean) Then Return False
        ' The Integer branch comes before the fallback. Reflection only widens numbers, so a boxed
        ' Double 0.0 could not be stored in an Integer field, while an Integer 0 is exact.
        If Tipo Is GetType(Integer) Then Return 0
        ' Every other type reaching here is Double in this module, so 0.0 matches the field type
        ' exactly.
        Return 0.0
    End Function

    ''' <summary>
    ''' Sets a section value from a stored one, converted to its type. DBNull, Nothing, and blank text
    ''' for a number or flag give the empty value.
    ''' </summary>
    Public Sub ImpostaCampoQuadro(ByVal Campo As FieldInfo, ByVal Valore As Object)
        Dim Tipo As Type = Campo.FieldType

        ' The order of the tests matters. Null is handled first. A String field then takes the
        ' text as it is, so blank text stays blank text. Only for a number or flag is blank text
        ' turned into the empty value, and that happens before CBool, CInt or CDbl see it.
        If Valore Is Nothing OrElse IsDBNull(Valore) Then
            Campo.SetValue(Nothing, ValoreVuoto(Tipo))
        ElseIf Tipo Is GetType(String) Then
            Campo.SetValue(Nothing, CStr(Valore))
        ElseIf TypeOf Valore Is String AndAlso Trim(Valore) = "" Then
            ' Without this step, an empty text column read into a Double field would reach
            ' CDbl("") and raise an error.
            Campo.SetValue(Nothing, ValoreVuoto(Tipo))
        ElseIf Tipo Is GetType(Boolean) Then
            Campo.SetValue(Nothing, CBool(Valore))
        ElseIf Tipo Is GetType(Integer) Then
            Campo.SetValue(Nothing, CInt(Valore))
        Else
            ' CDbl on text follows the current culture, which the start sets to it-IT. So
            ' "1234,50" becomes 1234.5.
            Campo.SetValue(Nothing, CDbl(Valore))
        End If
    End Sub

    ''' <summary>
    ''' Opens a recordset on Base for a statement whose values are "?" placeholders, filled in order
    ''' from Valori.
    ''' </summary>
    Public Function ApriRecordset(ByVal Sql As String, ByVal Blocco As LockTypeEnum, ByVal ParamArray Valori() As Object) As ADODB.Recordset
        Dim cmd As New ADODB.Command
        Dim rs As New ADODB.Recordset
        Dim i As Integer

        ' Base must already be open; ApriDatabase opens it before the first form. Each call builds
        ' its own Command, so no parameters carry over from one call to the next.
        cmd.ActiveConnection = Base
        cmd.CommandText = Sql
        ' With no values, the ParamArray is empty and UBound is -1, so the loop does not run and
        ' the statement is sent with no parameters.
        For i = 0 To UBound(Valori)
            ' Every value is passed as wide text of up to 255 characters, named P0, P1 and so on.
            ' Values are bound by position, so the order of Valori must follow the order of the
            ' "?" marks. A number is sent in its text form.
            cmd.Parameters.Append(cmd.CreateParameter("P" & i, DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, 255, Valori(i)))
        Next
        ' A keyset cursor with the caller's lock type. Callers that only read pass adLockReadOnly;
        ' SalvaAB_AZIENDE passes adLockOptimistic so the rows can be updated. The caller must
        ' close the recordset.
        rs.Open(cmd, , CursorTypeEnum.adOpenKeyset, Blocco)
        Return rs
    End Function

    ''' <summary>
    ''' Checks that Percorso is a telematic file as frmImportaFile reads it: records of one fixed
    ''' length, a record type letter in column 1, the first record of type "A". Shows the reason and
    ''' returns False otherwise.
    ''' </summary>
    Public Function ProvaLetturaFileTelematico(ByVal Percorso As String) As Boolean
        Dim Linea As String
        ' -1 means no record length has been accepted yet. It is also the failure mark that the
        ' checks below set.
        Dim Lunghezza As Integer = -1

        Try
            Using t As New StreamReader(Percorso)
                ' The Using block closes the reader on every Exit Do and on any error, before the
                ' result is decided.
                Do
                    Linea = t.ReadLine()
                    If Linea Is Nothing Then Exit Do
                    ' Blank lines are skipped by the import as well.
                    If Trim(Linea) <> "" Then
                        ' The first non-blank line fixes the length that every later record must
                        ' match.
                        If Lunghezza = -1 Then
                            ' If the file does not begin with an "A" record, the loop stops with
                            ' Lunghezza still -1, so the file is rejected.
                            If Strings.Left(Linea, 1) <> "A" Then Exit Do
                            Lunghezza = Len(Linea)
                        ElseIf Len(Linea) <> Lunghezza OrElse Not Char.IsUpper(Linea, 0) Then
                            ' Example: an A record of 100 characters followed by a record of 99
                            ' characters, or one whose first character is not an upper-case
                            ' letter, resets Lunghezza to -1 and rejects the file. The length
                            ' includes any trailing spaces.
                            Lunghezza = -1
                            Exit Do
                        End If
                    End If
                Loop
            End Using
        Catch ex As Exception
            MsgBox("Impossibile leggere il file. " & ex.Message, MsgBoxStyle.Exclamation, "Controllo file")
            Return False
        End Try

        ' An empty file, or one holding only blank lines, also ends here, since no A record ever
        ' set Lunghezza.
        If Lunghezza = -1 Then
            MsgBox("Il file selezionato non è un file telematico valido.", MsgBoxStyle.Exclamation, "Controllo file")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Inserts or updates the AB_AZIENDE row of CodAnaAzienda. A new company (CodAnaAzienda = "")
    ''' gets the next free number among the numeric codes, as "001", "002" ..., and CodAnaAzienda
    ''' takes it; a company with a code (an Abaco one too) keeps the code it was given. Extra is
    ''' not used.
    ''' </summary>
    Public Sub SalvaAB_AZIENDE(ByVal CF As String, ByVal Persona As Boolean, ByVal Cognome As String, ByVal Nome As String, ByVal RS As String,
                               ByVal Comune As String, ByVal PR As String, ByVal CAP As String, ByVal Indirizzo As String, ByVal TelFax As String,
                               ByVal Email As String, ByVal CodiceAttivita As String, ByVal CodiceSede As String, ByVal RCF As String,
                               ByVal RCodiceCarica As String, ByVal RCognome As String, ByVal RNome As String, ByVal RCFRS As String,
                               ByVal IntCF As String, ByVal Abaco As Boolean, ByVal Extra As String)
        ' Any failing statement jumps to errHandler. From there, Resume Next may carry on with the
        ' following assignment, so one field that fails to write does not stop the other fields.
        On Error GoTo errHandler

        Dim rsAz As ADODB.Recordset
        Dim Ultimo As Long = 0

        ' The numbering scan runs only for a new company. An existing or Abaco code is reused as
        ' it is.
        If CodAnaAzienda = "" Then
            rsAz = New ADODB.Recordset
            rsAz.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            Do While Not rsAz.EOF
                ' Only codes that read as numbers take part. Example: "001", "007" and "ABC" give
                ' Ultimo = 7, so the new code is "008". An empty table gives "001".
                If IsNumeric(rsAz.Fields("CodiceAz").Value & "") Then
                    ' The comparison is numeric, so "010" ranks above "009". A text comparison
                    ' would get such codes wrong once the digit counts differ.
                    If CDbl(rsAz.Fields("CodiceAz").Value) > Ultimo Then Ultimo = CDbl(rsAz.Fields("CodiceAz").Value)
                End If
                rsAz.MoveNext()
            Loop
            rsAz.Close()
            ' "000" pads to at least three digits; a thousandth company would get "1000".
            ' CodAnaAzienda is assigned here, before the row is written, so the look-up below and
            ' the caller both use the new code.
            CodAnaAzienda = Format(Ultimo + 1, "000")
        End If

        ' Optimistic locking makes this recordset writable, and the same path serves both insert
        ' and update.
        rsAz = ApriRecordset("SELECT * FROM AB_AZIENDE WHERE CodiceAz=?", LockTypeEnum.adLockOptimistic, CodAnaAzienda)
        ' No row with this code means a new company, or a given code that is not yet stored.
        ' Otherwise the existing row is overwritten field by field.
        If rsAz.EOF Then
            rsAz.AddNew()
            rsAz.Fields("CodiceAz").Value = CodAnaAzienda
        End If
        rsAz.Fields("CF").Value = CF
        rsAz.Fields("Persona").Value = Persona
        ' Surname and name belong to a person, the company name to another subject only.
        rsAz.Fields("COGNOME").Value = IIf(Persona, Cognome, "")
        rsAz.Fields("NOME").Value = IIf(Persona, Nome, "")
        rsAz.Fields("RS").Value = IIf(Persona, "", RS)
        rsAz.Fields("COMUNE").Value = Comune
        rsAz.Fields("PR").Value = PR
        rsAz.Fields("CAP").Value = CAP
        rsAz.Fields("INDIRIZZO").Value = Indirizzo
        rsAz.Fields("TEL_FAX").Value = TelFax
        rsAz.Fields("EMAIL").Value = Email
        rsAz.Fields("CODICEATTIVITA").Value = CodiceAttivita
        rsAz.Fields("CODICESEDE").Value = CodiceSede
        rsAz.Fields("RCF").Value = RCF
        rsAz.Fields("RCODICECARICA").Value = RCodiceCarica
        rsAz.Fields("RCOGNOME").Value = RCognome
        rsAz.Fields("RNOME").Value = RNome
        rsAz.Fields("RCFRS").Value = RCFRS
        rsAz.Fields("INTCF").Value = IntCF
        rsAz.Fields("ABACO").Value = Abaco
        ' Update writes the new or changed row. Every column listed above is replaced, including
        ' the ones set to "" by the Persona choice.
        rsAz.Update()
        rsAz.Close()

        Exit Sub

errHandler:
        ' GestioneERRORE receives the error number, text and routine name. Unless it answers "N",
        ' execution goes on after the failing line; "N" ends the routine without Resume.
        If GestioneERRORE(Err.Number, Err.Description, "SalvaAB_AZIENDE", False) <> "N" Then
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' "X" (any case), True and "True" give True; anything else, DBNull and Nothing give False.
    ''' </summary>
    Public Function DaXABoolean(ByVal Valore As Object) As Boolean
        ' Null input is answered first, so the CStr below never receives DBNull or Nothing.
        If Valore Is Nothing OrElse IsDBNull(Valore) Then Return False
        ' A real Boolean is returned as it is. Only text and other values go through the text
        ' comparison.
        If TypeOf Valore Is Boolean Then Return Valore
        ' Examples: "x " gives True and "True" gives True. "1", "Sì" and the number -1 (whose text
        ' is "-1") all give False.
        Select Case UCase(Trim(CStr(Valore)))
            Case "X", "TRUE" : Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' True gives "X", anything else "". The inverse of DaXABoolean.
    ''' </summary>
    Public Function DaBooleanAX(ByVal Valore As Object) As String
        ' Example: "x" gives "X", and so does True. "1" and DBNull give "", so writing back a
        ' value read through DaXABoolean gives only "X" or "".
        If DaXABoolean(Valore) Then Return "X"
        Return ""
    End Function

    ''' <summary>
    ''' Hands a web address or a local file to the desktop's opener. On Linux (Mono) the backslashes
    ''' of a local path become slashes and xdg-open is tried when the shell start fails; a missing
    ''' file or opener gives a message, never an error.
    ''' </summary>
    Public Sub ApriLink(ByVal Link As String)
        Dim Indirizzo As String = Trim(Link & "")
        Dim Avvio As ProcessStartInfo

        ' A blank or null link does nothing, with no message.
        If Indirizzo = "" Then Exit Sub

        ' Text with "://" or a "mailto:" start is handed on unchanged. Anything else is treated as
        ' a local path and must exist as a file or a folder.
        If InStr(Indirizzo, "://") = 0 AndAlso Not Indirizzo.StartsWith("mailto:", StringComparison.OrdinalIgnoreCase) Then
            ' On Unix, a path such as "C:\Docs\a.pdf" is rewritten with slashes before the
            ' existence check, so the same converted text is both checked and opened.
            If Environment.OSVersion.Platform = PlatformID.Unix Then Indirizzo = Replace(Indirizzo, "\", "/")
            ' The existence check comes before the start. Without it, a missing file would reach
            ' Process.Start and fall through to the xdg-open attempt instead of giving this
            ' message.
            If Not File.Exists(Indirizzo) AndAlso Not Directory.Exists(Indirizzo) Then
                MsgBox("File non trovato: " & Indirizzo, MsgBoxStyle.Exclamation, "Apertura collegamento")
                Exit Sub
            End If
        End If

        Try
            Avvio = New ProcessStartInfo(Indirizzo)
            ' The shell start lets the system choose the program for the address or file type.
            Avvio.UseShellExecute = True
            Process.Start(Avvio)
        Catch
            Try
                ' This is the fallback when the shell start fails. The link is quoted so a path
                ' with spaces stays one argument, and xdg-open is run directly without the shell.
                ' If this also fails, the error is shown as a message and not raised.
                Avvio = New ProcessStartInfo("xdg-open", """" & Indirizzo & """")
                Avvio.UseShellExecute = False
                Process.Start(Avvio)
            Catch ex As Exception
                MsgBox("Impossibile aprire " & Indirizzo & ". " & ex.Message, MsgBoxStyle.Exclamation, "Apertura collegamento")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' A date as an SQL literal for the Abaco archive. Here the archive is an SQLite file whatever
    ''' TipoServer says (its default is "ACCESS"), with dates stored as "yyyy-MM-dd" text, so the
    ''' literal is always '2017-12-31' and Formato (the Jet layout) is not needed.
    ''' </summary>
    Public Function DQ(ByVal Data As Date, ByVal Formato As String, ByVal TipoServer As String) As String
        ' The invariant culture keeps digits and separators fixed, whatever the it-IT culture set
        ' at start would give. Formato and TipoServer never change the result.
        Return "'" & Data.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "'"
    End Function

    ''' <summary>
    ''' Opens BaseAbaco on the Abaco archive, the SQLite file Abaco.db in the folder of the
    ''' AbaAziendale\Costanti\CartellaProgramma setting. False when the setting, the file or the
    ''' connection is missing.
    ''' </summary>
    Public Function ApriDBAbaco() As Boolean
        ' Without the setting, the function returns False at once and BaseAbaco is left untouched.
        Dim Cartella As String = Trim(GetSetting("AbaAziendale", "Costanti", "CartellaProgramma", ""))
        Dim Archivio As String

        If Cartella = "" Then Return False
        ' The setting may hold a Windows folder with backslashes. On Unix these become slashes so
        ' that Path.Combine and File.Exists see a usable path.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Cartella = Replace(Cartella, "\", "/")
        Archivio = Path.Combine(Cartella, "Abaco.db")
        ' A missing file also returns False before any connection is created.
        If Not File.Exists(Archivio) Then Return False

        Try
            BaseAbaco = New ADODB.Connection
            BaseAbaco.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Archivio & ";Persist Security Info=False;"
            BaseAbaco.Open()
        Catch
            ' After a failed open, BaseAbaco is Nothing and the result is False. Callers must test
            ' the result before using BaseAbaco, and close it themselves after a success.
            BaseAbaco = Nothing
            Return False
        End Try
        Return True
    End Function

End Module
