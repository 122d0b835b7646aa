' Fills the certificate form's drop-down lists and keeps some of its fields in step with what the
' user enters. RiempiCombo loads each combo with fixed code/description pairs, plus a list of
' countries read through the Base connection from the [_PAESI_INTERNAZIONALI] table. When txtCF
' loses focus with a 16-character fiscal code, the empty birth place, province and date fields are
' derived from it, and the sex combo is set from it. Each of the G, H and L checkboxes enables its
' own tab page and command button. Errors in the two main routines go to GestioneERRORE, whose
' reply decides whether execution resumes after the failing statement.
Imports ADODB

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each combo gets a display text and a stored value, and the value is what the rest of the
    ''' form reads back, so a code must never be changed without its text. Only the first three
    ''' combos are cleared first. The others are only appended to, so running this more than once on
    ''' the same form repeats their entries.
    ''' </summary>
    Private Sub RiempiCombo()

        ' Any run-time error below jumps to errgestione, which may resume at the statement after
        ' the one that failed, so one bad entry does not stop the remaining combos from loading.
        On Error GoTo errgestione


        ' Clearing first means the category list holds only the entries below, even if the combo
        ' was filled at design time or by an earlier call.
        Me.cmbCATECORIEPARTICOLARI.Items.Clear()
        ' The empty first entry, with an empty string as its value, lets a record have no special
        ' category. The other string-coded lists below start the same way.
        Me.cmbCATECORIEPARTICOLARI.Items.Add("", "")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("A - Pensionati", "A")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("B - Pensionati da casellario pensionistico", "B")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("C - Insegnanti universitari, compresi docenti, incaricati, ricercatori e assimilati", "C")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("D - Insegnanti e presidi di scuola media", "D")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("E - Insegnanti e direttori di scuola elementare e materna", "E")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("F - Graduati e truppa", "F")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("G - Sottufficiali", "G")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("H - Ufficiali", "H")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("K - Magistrati", "K")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("L - Dipendenti all'estero", "L")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("M - Soci delle cooperative di produzione e lavoro, delle cooperative di servizi, delle cooperative agricole e di prima trasformazione dei prodotti agricoli e delle cooperative della piccola pesca (art. 50,comma 1, lett. a), del Tuir)", "M")
        ' ChrW(160) is a non-breaking space joined into the text with &, so the displayed
        ' description holds that character rather than an ordinary space. The stored value is
        ' still the plain code "N".
        Me.cmbCATECORIEPARTICOLARI.Items.Add("N - Percipienti indennità" & ChrW(160) & " e compensi erogati per incarichi svolti in qualitÃ" & ChrW(160) & " di dipendente (art. 50, comma 1, lett. B), del Tuir)", "N")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("P - Beneficiari di borse di studio o di assegno, premio o sussidio per fini di studio o di addestramento professionale, non legati da rapporti di lavoro dipendente nei confronti del soggetto erogante (art. 50, comma 1, lett. c) del Tuir)", "P")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("Q - Ministri del culto (art. 50, comma 1, lett. d), del Tuir)", "Q")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("R - Medici che svolgono attività" & ChrW(160) & " libero - professionale intramuraria (art. 50, comma 1, lett. E), del Tuir)", "R")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("S - Percipienti indennità" & ChrW(160) & ", gettoni di presenza e altri compensi corrisposti dallo Stato, dalle Regioni, dalle Province e dai Comuni per l'esercizio di pubbliche funzioni, membri delle Commissioni tributarie", "S")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("T - Percipienti indennità" & ChrW(160) & ", comunque denominate, erogate per le cariche elettive di cui all'art. 114 della Costituzione (indennità" & ChrW(160) & " per i consiglieri regionali, provinciali e comunali) e alla L. 27 dicembre 1985, n. 816", "T")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("T1 - Indennità" & ChrW(160) & " a parlamentare o a giudice costituzionale", "T1")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("T2 - Assegno vitalizio diretto o di reversibilità" & ChrW(160) & " a parlamentare o a giudice costituzionale", "T2")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("T3 - Indennità" & ChrW(160) & " o assegno vitalizio a parlamentare cessato dal mandato in corso d'anno", "T3")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("T4 - Corte Costituzionale categoria ad esaurimento", "T4")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("U - Percipienti rendite vitalizie e rendite a tempo determinato, costituite a titolo oneroso (art. 50, comma 1, lett. h), del Tuir)", "U")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("V - Percipienti prestazioni comunque erogate in forma di trattamento periodico delle forme pensionistiche complementari, ai sensi del D.Lgs. 21 aprile 1993, n. 124 (art. 50, comma 1, lett. h-bis), del Tuir)", "V")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("W - Percipienti assegni periodici, comunque denominati, alla cui produzione non concorrono né capitale né lavoro (art. 50, comma 1, lett. i), del Tuir)", "W")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("Y - Lavoratori impegnati in lavori socialmente utili (art. 50, comma 1, lett. I), del Tuir)", "Y")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("Z - Eredi", "Z")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("Z2 - Ex coniuge (in caso di procedure di pignoramento presso terzi)", "Z2")
        Me.cmbCATECORIEPARTICOLARI.Items.Add("Z3 - Riservato agli enti pensionistici nel caso di redditi gestiti dal Casellario della pensione", "Z3")

        'PAESI ESTERI JANUS
        Me.cmbECODICESTATO.Items.Clear()
        ' Both country lists start with an empty entry so that no country can be selected. They
        ' are then filled from the same recordset in one pass, so they always hold the same
        ' countries in the same order.
        Me.cmbECODICESTATO.Items.Add("", "")

        'PAESI PER STAMPA 29/01/2018
        Me.cmbDB001375.Items.Clear()
        Me.cmbDB001375.Items.Add("", "")

        Dim rsTemp As ADODB.Recordset
        rsTemp = New ADODB.Recordset
        ' A keyset cursor with a read-only lock is enough for a single forward read. ORDER BY
        ' DESCRIZIONE makes both combos list the countries alphabetically by description, not by
        ' code.
        rsTemp.Open("SELECT * FROM [_PAESI_INTERNAZIONALI] ORDER BY DESCRIZIONE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        While Not rsTemp.EOF
            ' The shown text is the description followed by the code in parentheses with no space,
            ' for example description "ABC" and code "123" give "ABC(123)". The stored value is
            ' the bare CODICE, so lookups match on the code alone.
            Me.cmbECODICESTATO.Items.Add(rsTemp.Fields("DESCRIZIONE").Value & "(" & rsTemp.Fields("CODICE").Value & ")", rsTemp.Fields("CODICE").Value)
            'PER STAMPA
            Me.cmbDB001375.Items.Add(rsTemp.Fields("DESCRIZIONE").Value & "(" & rsTemp.Fields("CODICE").Value & ")", rsTemp.Fields("CODICE").Value)
            ' Without MoveNext the While loop would never reach EOF and would add the first
            ' country forever.
            rsTemp.MoveNext()
        End While
        ' On the normal path the recordset is closed here. On the error path it is closed in the
        ' handler, and only when that handler does not resume.
        rsTemp.Close()

        ' Unlike the lists above, this combo is not cleared before its blank entry and its A to F
        ' reasons are added.
        Me.cmbDB001051.Items.Add("", "")
        Me.cmbDB001051.Items.Add("A - cessazione del rapporto di lavoro", "A")
        Me.cmbDB001051.Items.Add("B - aspettativa senza retribuzione", "B")
        Me.cmbDB001051.Items.Add("C - decesso", "C")
        Me.cmbDB001051.Items.Add("D - retribuzione insufficiente", "D")
        Me.cmbDB001051.Items.Add("E - rimborso non effettuato in tutto o in parte per incapienza del monte ritunute", "E")
        Me.cmbDB001051.Items.Add("F - passaggio di dipendenti senza interruzione del rapporto di lavoro", "F")


        'TIPO ONERE
        For index As Integer = 1 To 6
            ' TipoOnere is only an alias for one of the six deduction-type combos. The loop fills
            ' each of the six with an identical list, so the six stay interchangeable.
            Dim TipoOnere As Janus.Windows.EditControls.UIComboBox

            ' The cases cover exactly 1 to 6, matching the loop bounds. An index outside that
            ' range would leave TipoOnere unassigned, and the Items.Add below would then fail.
            Select Case index
                Case 1
                    TipoOnere = Me.cmbDB001341
                Case 2
                    TipoOnere = Me.cmbDB001343
                Case 3
                    TipoOnere = Me.cmbDB001345
                Case 4
                    TipoOnere = Me.cmbDB001347
                Case 5
                    TipoOnere = Me.cmbDB001349
                Case 6
                    TipoOnere = Me.cmbDB001351
            End Select

            ' These lists use integer values, and 0 means no type selected. The codes are not
            ' contiguous: there is no 12, 19, 34, 37 or 40, and 99 covers other deductible
            ' expenses.
            TipoOnere.Items.Add("", 0)
            TipoOnere.Items.Add("1 Spese sanitarie", 1)
            TipoOnere.Items.Add("2 Spese sanitarie per familiari non a carico", 2)
            TipoOnere.Items.Add("3 Spese sanitarie per persona con disabilità di promozione sociale", 3)
            TipoOnere.Items.Add("4 Spese per veicoli per persona con disabilità", 4)
            TipoOnere.Items.Add("5 Spese per l’acquisto di cani guida", 5)
            TipoOnere.Items.Add("6 Totale spese sanitarie per le quali è stata richiesta la rateizzazione nella precedente dichiarazione", 6)
            TipoOnere.Items.Add("7 Interessi per mutui ipotecari per acquisto abitazione principale", 7)
            TipoOnere.Items.Add("8 Interessi per mutui ipotecari per acquisto altri immobili", 8)
            TipoOnere.Items.Add("9 Interessi per mutui contratti nel 1997 per recupero edilizio", 9)
            TipoOnere.Items.Add("10 Interessi per mutui ipotecari per costruzione abitazione principale", 10)
            TipoOnere.Items.Add("11 Interessi per prestiti o mutui agrari", 11)
            TipoOnere.Items.Add("13 Spese per istruzione", 13)
            TipoOnere.Items.Add("14 Spese funebri", 14)
            TipoOnere.Items.Add("15 Spese per addetti all’assistenza personale", 15)
            TipoOnere.Items.Add("16 Spese per attività sportive per ragazzi (palestre, piscine ed altre strutture sportive)", 16)
            TipoOnere.Items.Add("17 Spese per intermediazione immobiliare", 17)
            TipoOnere.Items.Add("18 Spese per canoni di locazione sostenute da studenti universitari fuori sede", 18)
            TipoOnere.Items.Add("20 Erogazioni liberali a favore delle popolazioni colpite da calamità pubbliche o eventi straordinari", 20)

            ' The values match the leading number in each description, so the number seen by the
            ' user is the one stored.
            TipoOnere.Items.Add("21 Erogazioni liberali alle società ed associazioni sportive dilettantistiche", 21)
            TipoOnere.Items.Add("22 Erogazioni liberali alle società di mutuo soccorso", 22)
            TipoOnere.Items.Add("23 Erogazioni liberali a favore delle associazioni di promozione sociale", 23)
            TipoOnere.Items.Add("24 Erogazioni liberali a favore della società di cultura Biennale di Venezia", 24)
            TipoOnere.Items.Add("25 Spese relative a beni soggetti a regime vincolistico", 25)
            TipoOnere.Items.Add("26 Erogazioni liberali per attività culturali ed artistiche", 26)
            TipoOnere.Items.Add("27 Erogazioni liberali a favore di enti operanti nello spettacolo", 27)
            TipoOnere.Items.Add("28 Erogazioni liberali a favore di fondazioni operanti nel settore musicale", 28)
            TipoOnere.Items.Add("29 Spese veterinarie", 29)
            TipoOnere.Items.Add("30 Spese sostenute per servizi di interpretariato dai soggetti ricosciuti sordomuti", 30)
            TipoOnere.Items.Add("31 Erogazioni liberali a favore degli istituti scolastici di ogni ordine e grado", 31)
            TipoOnere.Items.Add("32 Spese relative ai contributi versati per il riscatto degli anni di laurea dei familiari a carico", 32)
            TipoOnere.Items.Add("33 Spese per asili nido", 33)
            TipoOnere.Items.Add("35 Erogazioni liberali al fondo per l’ammortamento di titoli di Stato", 35)
            TipoOnere.Items.Add("36 Premi per assicurazioni sulla vita e contro gli infortuni", 36)
            TipoOnere.Items.Add("38 Premi relativi alle assicurazioni finalizzata alla tutela delle persone con disabilità grava", 38)
            TipoOnere.Items.Add("39 Premi per assicurazioni per rischio di non autosufficienza", 39)
            TipoOnere.Items.Add("41 Erogazioni liberali a favore delle ONLUS", 41)
            TipoOnere.Items.Add("42 Erogazioni liberali a favore dei partiti politici", 42)
            TipoOnere.Items.Add("99 Altri oneri detraibili", 99)

        Next
        'BONUS L. 17/2017
        Me.cmbDB001391.Items.Add("", 0)
        ' Values are integers, with 0 for the blank entry and 1 or 2 for the two bonus outcomes.
        ' The same three entries are repeated for cmbDB001395 below.
        Me.cmbDB001391.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        Me.cmbDB001391.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)

        ' This is the same value set as cmbDB001391, so both combos can be read with the same
        ' meaning for 1 and 2.
        Me.cmbDB001395.Items.Add("", 0)
        Me.cmbDB001395.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        Me.cmbDB001395.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)


        'DEDUZIONI CONTRIBUTI VERSATI ANNO 2017
        Me.cmbDB001411.Items.Add("", 0)
        ' Codes 1 to 4 name the case for deducting contributions paid, and the blank entry stores
        ' 0.
        Me.cmbDB001411.Items.Add("1 - per i soggetti per i quali è prevista la ded. dei contr. vers. per un imp. non sup. a e.5164,57", 1)
        Me.cmbDB001411.Items.Add("2 - per i soggetti iscr. a forme pens. per le quali è stato accertato lo squilibrio finanziario ed approvato il piano di riequilibrio da parte del Ministero del Lavoro e delle Politiche Sociali", 2)
        Me.cmbDB001411.Items.Add("3 - per i lavoratori di prima occupazione successiva alla data di entrata in vigore del D.Lgs. n. 252 del 5 dicembre 2005", 3)
        Me.cmbDB001411.Items.Add("4 - per i dipendenti pubblici iscritti a forme pensionistiche loro destinate. Si precisa che al punto 144 nelle annotazioni (cod. BD) andrà indicato l’importo di TFR destinato al fondo", 4)

        'TIPO ONERE
        For index As Integer = 1 To 3
            ' This follows the same aliasing as the six-combo loop above, here for the three
            ' combos named in the Select. Each of the three gets the identical list.
            Dim TipoOnere As Janus.Windows.EditControls.UIComboBox

            Select Case index
                Case 1
                    TipoOnere = Me.cmbDB001432
                Case 2
                    TipoOnere = Me.cmbDB001434
                Case 3
                    TipoOnere = Me.cmbDB001436
            End Select

            ' The blank entry stores 0. The remaining values are the leading numbers of the
            ' descriptions.
            TipoOnere.Items.Add("", 0)
            TipoOnere.Items.Add("1 Contributi previdenziali e assistenziali versati in ottemperanza a disposizioni di legge, nonché i contributi volontari versati alla gestione della forma pensionistica obbligatoria di appartenenza", 1)
            TipoOnere.Items.Add("2 Assegni periodici corrisposti al coniuge", 2)
            TipoOnere.Items.Add("4 Erogazioni liberali a favore di istituzioni religiose", 4)
            TipoOnere.Items.Add("5 Spese mediche e di assistenza specifica per persone con disabilità", 5)
            TipoOnere.Items.Add("6 Contributi versati ai fondi integrativi al Servizio sanitario nazionale", 6)
            TipoOnere.Items.Add("7 Contributi, donazioni e le oblazioni erogate alle organizzazioni non governative (ONG) riconosciute idonee, che operano nel campo della cooperazione con i Paesi in via di sviluppo", 7)
            TipoOnere.Items.Add("9 Erogazioni liberali in denaro a favore di enti universitari, di ricerca pubblica e di quelli vigilati nonché degli enti parco regionali e nazionali", 9)
            TipoOnere.Items.Add("10 Somme che in precedenti periodi d’imposta sono state assoggettate a tassazione, anche separata, e che nel 2017 sono state restituite al soggetto erogatore", 10)
            ' Six entries share the value 21, so the stored value alone does not show which of
            ' these descriptions the user picked. Setting the combo by value can only land on one
            ' of them.
            TipoOnere.Items.Add("21 Assegni periodici corrisposti in forza di testamento o donazione modale e nella misura in cui risultano da provvedimenti dell’autorità giudiziaria, gli assegni alimentari corrisposti ai familiari indicati nell’art. 433 del c.c.", 21)
            TipoOnere.Items.Add("21 Canoni, livelli, censi e altri oneri gravanti sui redditi degli immobili che concorrono a formare il reddito complessivo, compresi i contributi ai consorzi obbligatori per legge o in dipendenza di provvedimenti della Pubblica Amministrazione", 21)
            TipoOnere.Items.Add("21 Indennità per perdita dell’avviamento corrisposte per disposizione di legge al conduttore in caso di cessazione della locazione di immobili urbani adibiti per usi diversi da quello di abitazione", 21)
            TipoOnere.Items.Add("21 Erogazioni liberali per oneri difensivi dei soggetti che fruiscono del patrocinio a spese dello Stato", 21)
            TipoOnere.Items.Add("21 Somme corrisposte ai dipendenti chiamati ad adempiere funzioni presso gli uffici elettorali in ottemperanza alla legge", 21)
            TipoOnere.Items.Add("21 Il 50% delle spese sostenute dai genitori adottivi per l’espletamento della procedure di adozione di minori stranieri", 21)

        Next


        ' The integer values follow the leading numbers of the descriptions. There is no 7 or 10,
        ' and 11 covers anything else.
        Me.cmbDB001537.Items.Add("", 0)
        Me.cmbDB001537.Items.Add("1 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro con estinzione del precedente sostituto", 1)
        Me.cmbDB001537.Items.Add("2 Successioni con prosecuzione dell’attività da parte dell’erede", 2)
        Me.cmbDB001537.Items.Add("3 Indennità erogate dall’INAIL", 3)
        Me.cmbDB001537.Items.Add("4 Indennità erogate dall’INPS", 4)
        Me.cmbDB001537.Items.Add("5 Redditi corrisposti da altri soggetti e comunicati dall’erogante al sostituto d’imposta (ad esempio, compensi in natura)", 5)
        Me.cmbDB001537.Items.Add("6 Redditi corrisposti da altri soggetti e dei quali il dipendente ha chiesto di tenere conto nelle operazioni di conguaglio", 6)
        Me.cmbDB001537.Items.Add("8 Compensi non aventi carattere fisso e continuativo conguagliati a seguito di comunicazione affettuata in base a quanto stabilito dal comma 2 articolo 29 del D.P.R. n. 600/1973", 8)
        Me.cmbDB001537.Items.Add("9 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro senza estinzione del precedente sostituto", 9)
        Me.cmbDB001537.Items.Add("11 Altro", 11)


        'CASSE, FONDI...QUADRO C
        Me.cmbDC001054.Items.Add("", "")
        ' The entries use letter codes A to N with no J or K. The blank entry stores an empty
        ' string rather than 0.
        Me.cmbDC001054.Items.Add("A ENPAB Biologo specialista ambulatoriale", "A")
        Me.cmbDC001054.Items.Add("B ENPAM Medico specialista ambulatoriale", "B")
        Me.cmbDC001054.Items.Add("C ENPAM Medico della Medicina dei Servizi a tempo indeterminato", "C")
        Me.cmbDC001054.Items.Add("D ENPAM Medico dell’Emergenza territoriale a tempo indeterminato", "D")
        Me.cmbDC001054.Items.Add("E ENPAM Medico della Continuità assistenziale a tempo indeterminato", "E")
        Me.cmbDC001054.Items.Add("F ENPAM Transitato alla dipendenza – gestione ambulatoriali", "F")
        Me.cmbDC001054.Items.Add("G ENPAM Transitato alla dipendenza – gestione medicina generale", "G")
        Me.cmbDC001054.Items.Add("H ENPAP Psicologo specialista ambulatoriale", "H")
        Me.cmbDC001054.Items.Add("I ENPAPI Infermieri iscritti alla Gestione Separata ENPAPI", "I")
        Me.cmbDC001054.Items.Add("L ENPAV Veterinario specialista ambulatoriale", "L")
        Me.cmbDC001054.Items.Add("M INPGI Giornalista lavoro dipendente", "M")
        Me.cmbDC001054.Items.Add("N INPGI Giornalista lavoro parasubordinato", "N")

        'CASSE, FONDI...QUADRO D
        Me.cmbAU001001.Items.Add("", "")
        ' Most codes are single letters, but some carry a digit (L1, M1, M2, O1, V1, V2) and one
        ' is "ZO", so the stored values must be handled as strings of up to two characters.
        Me.cmbAU001001.Items.Add("A – prestazioni di lavoro autonomo rientranti nell’esercizio di arte o professione abituale;", "A")
        Me.cmbAU001001.Items.Add("B – utilizzazione economica, da parte dell’autore o dell’inventore, di opere dell’ingegno, di brevetti industriali e di processi, formule o informazioni relativi ad esperienze acquisite in campo industriale, commerciale o scientifico;", "B")
        Me.cmbAU001001.Items.Add("C – utili derivanti da contratti di associazione in partecipazione e da contratti di cointeressenza, quando l’apporto è costituito esclusivamente dalla prestazione di lavoro;", "C")
        Me.cmbAU001001.Items.Add("D – utili spettanti ai soci promotori ed ai soci fondatori delle società di capitali;", "D")
        Me.cmbAU001001.Items.Add("E – levata di protesti cambiari da parte dei segretari comunali;", "E")
        Me.cmbAU001001.Items.Add("F – indennità corrisposte ai giudici onorari di pace e ai vice procuratori onorari;", "F")
        Me.cmbAU001001.Items.Add("G – indennità corrisposte per la cessazione di attività sportiva professionale;", "G")
        Me.cmbAU001001.Items.Add("H – indennità corrisposte per la cessazione dei rapporti di agenzia delle persone fisiche e delle società di persone con esclusione delle somme maturate entro il 31 dicembre 2003, già imputate per competenza e tassate come reddito d’impresa;", "H")
        Me.cmbAU001001.Items.Add("I – indennità corrisposte per la cessazione da funzioni notarili;", "I")
        Me.cmbAU001001.Items.Add("J – compensi corrisposti ai raccoglitori occasionali di tartufi non identificati ai fini dell’imposta sul valore aggiunto, in relazione alla cessione di tartufi;", "J")
        Me.cmbAU001001.Items.Add("K – assegni di servizio civile di cui all’art.16 del D.lgs. n. 40 del 6 marzo 2017;", "K")
        Me.cmbAU001001.Items.Add("L – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti dagli aventi causa a titolo gratuito (ad es. eredi e legatari dell’autore e inventore);", "L")
        Me.cmbAU001001.Items.Add("L1 – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti da soggetti che abbiano acquistato a titolo oneroso i diritti alla loro utilizzazione;", "L1")
        Me.cmbAU001001.Items.Add("M – prestazioni di lavoro autonomo non esercitate abitualmente;", "M")
        Me.cmbAU001001.Items.Add("M1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere;", "M1")
        Me.cmbAU001001.Items.Add("M2 – prestazioni di lavoro autonomo non esercitate abitualmente per le quali sussiste l’obbligo di iscrizione alla Gestione Separata ENPAPI;", "M2")
        Me.cmbAU001001.Items.Add("N – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati:", "N")
        Me.cmbAU001001.Items.Add("O – prestazioni di lavoro autonomo non esercitate abitualmente, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O")
        Me.cmbAU001001.Items.Add("O1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O1")
        Me.cmbAU001001.Items.Add("P – compensi corrisposti a soggetti non residenti;", "P")
        Me.cmbAU001001.Items.Add("Q – provvigioni corrisposte ad agente o rappresentante di commercio monomandatario;", "Q")
        Me.cmbAU001001.Items.Add("R – provvigioni corrisposte ad agente o rappresentante di commercio plurimandatario;", "R")
        Me.cmbAU001001.Items.Add("S – provvigioni corrisposte a commissionario;", "S")
        Me.cmbAU001001.Items.Add("T – provvigioni corrisposte a mediatore;", "T")
        Me.cmbAU001001.Items.Add("U – provvigioni corrisposte a procacciatore di affari;", "U")
        Me.cmbAU001001.Items.Add("V – provvigioni corrisposte a incaricato per le vendite a domicilio;", "V")
        Me.cmbAU001001.Items.Add("V1 – redditi derivanti da attività commerciali non esercitate abitualmente (ad esempio, provvigioni corrisposte per prestazioni occasionali ad agente o rappresentante di commercio, mediatore, procacciatore d’affari o incaricato per le vendite a domicilio);", "V1")
        Me.cmbAU001001.Items.Add("V2 - redditi derivanti dalle prestazioni non esercitate abitualmente rese dagli incaricati alla vendita diretta a domicilio;", "V2")
        ' W is kept in the list alongside the current codes, as the trailing comment notes, so
        ' records already saved with W can still show their value.
        Me.cmbAU001001.Items.Add("W – corrispettivi erogati nel 2017 per prestazioni relative a contratti d’appalto;", "W") 'lasciato per pregregresse
        Me.cmbAU001001.Items.Add("X – canoni corrisposti nel 2004 da società o enti residenti;", "X")
        Me.cmbAU001001.Items.Add("Y – canoni corrisposti dal 1° gennaio 2005 al 26 luglio 2005 da società o enti residenti;", "Y")
        ' The final code is the string "ZO", as written in both the text and the value.
        Me.cmbAU001001.Items.Add("ZO – titolo diverso dai precedenti.", "ZO")


        'CASSE FONDI QUADRO D COLONNA MOTIVO
        Me.cmbAU001006.Items.Add("0 - Redditi soggetti a ritenuta", "0") 'scelta default 
        ' This combo has no blank entry, so a record always shows one of the reason codes 0, 1, 2,
        ' 5, 6 or 7. The values are digit strings, not integers.
        Me.cmbAU001006.Items.Add("1 - somme che non hanno concorso a formare il reddito imponibile, relativo ai compensi percepiti dai docenti e dai ricercatori", "1")
        Me.cmbAU001006.Items.Add("2 - somme che non hanno concorso a formare il reddito imponibile per i lavoratori appartenenti alle categorie individuate con Decreto del Ministro dell’Economia e delle Finanze del 3 giugno 2011", "2")
        Me.cmbAU001006.Items.Add("5 - somme corrisposte che non hanno concorso a formare il reddito imponibile, relative ai compensi percepiti dai soggetti che hanno avviato un’attività di lavoro autonomo o di impresa, in base a quanto stabilito dall’articolo 16 del D.lgs. n. 147 del 2015", "5")
        Me.cmbAU001006.Items.Add("6 - Assegni di servizio civile di cui all'art.16 del D.lgs. n.40 del 2017 per i quali la norma ha previsto la loro esenzione", "6")
        Me.cmbAU001006.Items.Add("7 - erogazione di altri redditi non soggetti a ritenuta ovvero esenti", "7")

        ' The codes O, P, Q, U and V complement the letters used by cmbDC001054. The list starts
        ' with an empty entry.
        Me.cmbAU001033.Items.Add("", "")
        Me.cmbAU001033.Items.Add("O - ENPAM Medico di assistenza primaria", "O")
        Me.cmbAU001033.Items.Add("P - ENPAM Pediatra di libera scelta", "P")
        Me.cmbAU001033.Items.Add("Q - ENPAM Medico specialista esterno", "Q")
        Me.cmbAU001033.Items.Add("U - ENPAPI Infermieri prestatori d’opera occasionali", "U")
        Me.cmbAU001033.Items.Add("V - Gestione ex Enpals", "V")


        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
' Control reaches this label only through On Error GoTo.
errgestione:
        ' The wait cursor is put back before any message is shown, so the user is not left with a
        ' busy pointer.
        Cursor.Current = Cursors.Default
        ' GestioneERRORE receives the error number, the description and the routine name. Any
        ' reply other than "N" resumes at the statement after the one that failed, so the
        ' remaining combos still load.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCombo", False) <> "N" Then Resume Next
        ' This is reached only when the reply is "N". It closes the recordset if it was created
        ' and is still open, then the routine ends with the combos partly filled.
        If Not rsTemp Is Nothing AndAlso rsTemp.State <> ADODB.ObjectStateEnum.adStateClosed Then rsTemp.Close()

    End Sub

    ''' <summary>
    ''' Runs whenever the fiscal code box loses focus. It derives birth place, province, birth date
    ''' and sex through ComuneNascitaDaCodiceFiscale, ProvinciaDaComune, DataNascitaDaCodiceFicale
    ''' and SessoDaCodiceFiscale.
    ''' </summary>
    Private Sub txtCF_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtCF.LostFocus
        ''ESTRAPOLO LUOGO DI NASCITA E SESSO
        On Error GoTo errgestione

        ' Only a code that is exactly 16 characters after trimming is decoded. Shorter or longer
        ' input leaves every field untouched.
        If Len(Trim(txtCF.Text)) = 16 Then

            ' The birth place is derived only when the field is blank, so a value the user typed
            ' is never overwritten.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                Me.txtCOMUNENASCITA.Text = ComuneNascitaDaCodiceFiscale(txtCF.Text)
                ' The province is looked up from the commune just written, and only inside this
                ' branch. If the user already entered a commune, an empty province is not filled
                ' in.
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(txtCOMUNENASCITA.Text)
                End If
            End If

            ' As with the commune, the birth date is filled only when empty. It is passed the
            ' untrimmed text, while the length check above used the trimmed one.
            If Trim(txtDATANASCITA.Text) = "" Then
                txtDATANASCITA.Text = DataNascitaDaCodiceFicale(txtCF.Text)
            End If

            ' Unlike the fields above, sex is set every time a valid-length code is left,
            ' replacing any earlier choice.
            cmbSESSO.SelectedValue = SessoDaCodiceFiscale(txtCF.Text)
        End If

        ' Exit Sub stops the normal path before the handler.
        Exit Sub

errgestione:
        ' The handler restores the cursor and re-enables the form, so an error raised while either
        ' was changed does not leave the window unusable.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' The routine name is prefixed with the form caption so the message identifies the window.
        ' A reply other than "N" resumes after the failing statement. With "N", the End statement
        ' that follows terminates the whole application, not just this handler.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " txt01DettCF_TextChanged", False) <> "N" Then Resume Next
        End

    End Sub

    ''' <summary>
    ''' Ties quadro G's availability to its checkbox. Both the tab page and the cmdQuadroG button
    ''' follow the checked state.
    ''' </summary>
    Private Sub chkQuadroG_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkQuadroG.CheckedChanged

        ' TabPages is zero-based, so index 1 is the second page. The first page is never affected
        ' by these checkboxes.
        Me.tabCertificazione.TabPages(1).Enabled = chkQuadroG.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked

    End Sub

    ''' <summary>
    ''' Works like the G handler, for the third tab page and the cmdQuadroH button.
    ''' </summary>
    Private Sub chkQuadroH_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkQuadroH.CheckedChanged

        ' Index 2 is the third tab page. Unchecking disables the page together with its button,
        ' and checking re-enables both.
        Me.tabCertificazione.TabPages(2).Enabled = chkQuadroH.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked

    End Sub

    ''' <summary>
    ''' Works like the G and H handlers, for the fourth tab page and the cmdQuadroL button.
    ''' </summary>
    Private Sub chkQuadroL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkQuadroL.CheckedChanged

        ' Index 3 is the fourth page. These indexes assume the tabs stay in the order G, H, L
        ' after the first page, so reordering the tabs would tie each checkbox to the wrong page.
        Me.tabCertificazione.TabPages(3).Enabled = chkQuadroL.Checked
        cmdQuadroL.Enabled = chkQuadroL.Checked


    End Sub


End Class
