Partial Class frmModello
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModello))
        Dim rptcD_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.smallImageListStandard = New System.Windows.Forms.ImageList(Me.components)
        Me.uiCommandManagerStandard = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.UiCommandBarMenu = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.File1 = New Janus.Windows.UI.CommandBars.UICommand("File")
        Me.Lista1 = New Janus.Windows.UI.CommandBars.UICommand("Percipienti")
        Me.MenuAbout1 = New Janus.Windows.UI.CommandBars.UICommand("MenuAbout")
        Me.UiCommandBarBottoni = New Janus.Windows.UI.CommandBars.UICommandBar
        Me.cmdCambiaModello2 = New Janus.Windows.UI.CommandBars.UICommand("cmdCambiaModello")
        Me.Separator5 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdSalva2 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdInviaFile2 = New Janus.Windows.UI.CommandBars.UICommand("cmdInviaFile")
        Me.cmdEliminaModello2 = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaModello")
        Me.Separator6 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdStampaGenerale2 = New Janus.Windows.UI.CommandBars.UICommand("Stampe")
        Me.Separator8 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdInserisci2 = New Janus.Windows.UI.CommandBars.UICommand("cmdInserisci")
        Me.cmdModifica2 = New Janus.Windows.UI.CommandBars.UICommand("cmdModifica")
        Me.cmdElimina2 = New Janus.Windows.UI.CommandBars.UICommand("cmdElimina")
        Me.Separator9 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdRichiamaD1 = New Janus.Windows.UI.CommandBars.UICommand("cmdRichiamaD")
        Me.File = New Janus.Windows.UI.CommandBars.UICommand("File")
        Me.cmdCambiaModello1 = New Janus.Windows.UI.CommandBars.UICommand("cmdCambiaModello")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdSalva1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdInviaFile1 = New Janus.Windows.UI.CommandBars.UICommand("cmdInviaFile")
        Me.cmdEliminaModello1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaModello")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdImportDaJalvevio1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImportDaJalvevio")
        Me.Percipienti = New Janus.Windows.UI.CommandBars.UICommand("Percipienti")
        Me.cmdInserisci1 = New Janus.Windows.UI.CommandBars.UICommand("cmdInserisci")
        Me.cmdModifica1 = New Janus.Windows.UI.CommandBars.UICommand("cmdModifica")
        Me.cmdElimina1 = New Janus.Windows.UI.CommandBars.UICommand("cmdElimina")
        Me.cmdRichiamaD2 = New Janus.Windows.UI.CommandBars.UICommand("cmdRichiamaD")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdEliminaQuadro1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaQuadro")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdStampaGenerale1 = New Janus.Windows.UI.CommandBars.UICommand("Stampe")
        Me.UiCommand1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImportCSV")
        Me.cmdImportDaJalvevio2 = New Janus.Windows.UI.CommandBars.UICommand("cmdImportDaJalvevio")
        Me.cmdImportaPercipienti1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImportaPercipienti")
        Me.Stampe = New Janus.Windows.UI.CommandBars.UICommand("Stampe")
        Me.cmdStampaModello1 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaModello")
        Me.Separator7 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdStampaLista1 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaLista")
        Me.cmdStampaSingoloModello1 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaSingoloModello")
        Me.MenuAbout = New Janus.Windows.UI.CommandBars.UICommand("MenuAbout")
        Me.UiCommand5 = New Janus.Windows.UI.CommandBars.UICommand("cmdInformazioniSu")
        Me.cmdSalva = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdElimina = New Janus.Windows.UI.CommandBars.UICommand("cmdElimina")
        Me.cmdInserisci = New Janus.Windows.UI.CommandBars.UICommand("cmdInserisci")
        Me.cmdModifica = New Janus.Windows.UI.CommandBars.UICommand("cmdModifica")
        Me.cmdCambiaModello = New Janus.Windows.UI.CommandBars.UICommand("cmdCambiaModello")
        Me.cmdEliminaModello = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaModello")
        Me.cmdInformazioniSu = New Janus.Windows.UI.CommandBars.UICommand("cmdInformazioniSu")
        Me.cmdInviaFile = New Janus.Windows.UI.CommandBars.UICommand("cmdInviaFile")
        Me.cmdImportCSV = New Janus.Windows.UI.CommandBars.UICommand("cmdImportCSV")
        Me.cmdStampaLista = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaLista")
        Me.cmdStampaModello = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaModello")
        Me.cmdImportDaJalvevio = New Janus.Windows.UI.CommandBars.UICommand("cmdImportDaJalvevio")
        Me.cmdEliminaQuadro = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaQuadro")
        Me.cmdStampaSingoloModello = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaSingoloModello")
        Me.cmdRichiamaD = New Janus.Windows.UI.CommandBars.UICommand("cmdRichiamaD")
        Me.cmdImportaPercipienti = New Janus.Windows.UI.CommandBars.UICommand("cmdImportaPercipienti")
        Me.UiContextMenuRighi = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.cmdInserisci3 = New Janus.Windows.UI.CommandBars.UICommand("cmdInserisci")
        Me.cmdModifica3 = New Janus.Windows.UI.CommandBars.UICommand("cmdModifica")
        Me.cmdElimina3 = New Janus.Windows.UI.CommandBars.UICommand("cmdElimina")
        Me.cmdStampaSingoloModello2 = New Janus.Windows.UI.CommandBars.UICommand("cmdStampaSingoloModello")
        Me.cmdRichiamaD3 = New Janus.Windows.UI.CommandBars.UICommand("cmdRichiamaD")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.rptcD = New Janus.Windows.GridEX.GridEX
        Me.printDocument = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.ttGriglie = New System.Windows.Forms.ToolTip(Me.components)
        Me.UiTabPageCT = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.chkFIRMASOSTITUTO = New Janus.Windows.EditControls.UICheckBox
        Me.txtINTEMAIL = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtINTCELLULARE = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtINTCF = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtINTCODSEDEENTRATEL = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox
        Me.chkFISCONLINE = New Janus.Windows.EditControls.UICheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtCODSEDEENTRATEL = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtEMAIL = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCELLULARE = New Janus.Windows.GridEX.EditControls.EditBox
        Me.txtCTCF = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.UiTabPageD = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox7 = New Janus.Windows.EditControls.UIGroupBox
        Me.lblAnamalieDettagli = New System.Windows.Forms.Label
        Me.txtFiltro = New Janus.Windows.GridEX.EditControls.EditBox
        Me.grpD = New Janus.Windows.EditControls.UIGroupBox
        Me.tabModello = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPageDati = New Janus.Windows.UI.Tab.UITabPage
        Me.UiGroupBox8 = New Janus.Windows.EditControls.UIGroupBox
        Me.txtFIRMAST = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.chkFIRMA = New Janus.Windows.EditControls.UICheckBox
        Me.txtDATAFIRMA = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.lblNL = New System.Windows.Forms.Label
        Me.lblCT = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblNH = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblNG = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblRCODICECARICA = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblRCFRS = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblRCF = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblRDenominazione = New System.Windows.Forms.Label
        Me.UiGroupBox24 = New Janus.Windows.EditControls.UIGroupBox
        Me.optTIPO_IMPEGNO_2 = New Janus.Windows.EditControls.UIRadioButton
        Me.optTIPO_IMPEGNO_1 = New Janus.Windows.EditControls.UIRadioButton
        Me.txtFIRMASTINT = New Janus.Windows.GridEX.EditControls.EditBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtDATAIMPEGNO = New Janus.Windows.GridEX.EditControls.MaskedEditBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblINTCF = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTelFax = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblCF = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDenominazione = New System.Windows.Forms.Label
        Me.grpTipoModello = New Janus.Windows.EditControls.UIGroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblEVENTIECCEZIONALI = New System.Windows.Forms.Label
        Me.lblDATACREAZIONEMOD = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTIPOINVIO_1_2 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblTIPOINVIO_0 = New System.Windows.Forms.Label
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.stbModello = New Janus.Windows.Ribbon.RibbonStatusBar
        Me.LabelCommand2 = New Janus.Windows.Ribbon.LabelCommand
        Me.stbPanelLeftAna = New Janus.Windows.Ribbon.LabelCommand
        Me.stbPanelLeftTempo = New Janus.Windows.Ribbon.ContainerControlCommand
        Me.pgbTempo = New System.Windows.Forms.ProgressBar
        Me.LabelCommand3 = New Janus.Windows.Ribbon.LabelCommand
        Me.stbPanelLeft = New Janus.Windows.Ribbon.LabelCommand
        Me.LabelCommand1 = New Janus.Windows.Ribbon.LabelCommand
        Me.FolderBrowserDialogCartellaSingoliFile = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TimerErroreiClassi = New System.Windows.Forms.Timer(Me.components)
        CType(Me.uiCommandManagerStandard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBarMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBarBottoni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuRighi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.rptcD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageCT.SuspendLayout()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiTabPageD.SuspendLayout()
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.grpD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpD.SuspendLayout()
        CType(Me.tabModello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabModello.SuspendLayout()
        Me.UiTabPageDati.SuspendLayout()
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox8.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox24.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.grpTipoModello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTipoModello.SuspendLayout()
        Me.SuspendLayout()
        '
        'smallImageListStandard
        '
        Me.smallImageListStandard.ImageStream = CType(resources.GetObject("smallImageListStandard.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImageListStandard.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImageListStandard.Images.SetKeyName(0, "save.ico")
        Me.smallImageListStandard.Images.SetKeyName(1, "undo.ico")
        Me.smallImageListStandard.Images.SetKeyName(2, "delete.ico")
        Me.smallImageListStandard.Images.SetKeyName(3, "print.ico")
        Me.smallImageListStandard.Images.SetKeyName(4, "exit.ico")
        Me.smallImageListStandard.Images.SetKeyName(5, "filter.ico")
        Me.smallImageListStandard.Images.SetKeyName(6, "grid row insert.ico")
        Me.smallImageListStandard.Images.SetKeyName(7, "edit.ico")
        Me.smallImageListStandard.Images.SetKeyName(8, "eu1.jpg")
        Me.smallImageListStandard.Images.SetKeyName(9, "cambia_Modello.jpg")
        Me.smallImageListStandard.Images.SetKeyName(10, "grid row delete-2.ico")
        Me.smallImageListStandard.Images.SetKeyName(11, "db previous.ico")
        Me.smallImageListStandard.Images.SetKeyName(12, "invio.jpg")
        Me.smallImageListStandard.Images.SetKeyName(13, "save as pdf.ico")
        Me.smallImageListStandard.Images.SetKeyName(14, "Jalvevio4.ico")
        Me.smallImageListStandard.Images.SetKeyName(15, "excel.ico")
        Me.smallImageListStandard.Images.SetKeyName(16, "clear.ico")
        Me.smallImageListStandard.Images.SetKeyName(17, "zoom-2.ico")
        Me.smallImageListStandard.Images.SetKeyName(18, "folder options.ico")
        '
        'uiCommandManagerStandard
        '
        Me.uiCommandManagerStandard.BottomRebar = Me.BottomRebar1
        Me.uiCommandManagerStandard.BuiltInTextsData = "<LocalizableData ID=""LocalizableStrings"" Collection=""true""><AddRemoveButtons>Ag" & _
            "giungi Rimuovi bottoni</AddRemoveButtons></LocalizableData>"
        Me.uiCommandManagerStandard.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBarMenu, Me.UiCommandBarBottoni})
        Me.uiCommandManagerStandard.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.File, Me.Percipienti, Me.Stampe, Me.MenuAbout, Me.cmdSalva, Me.cmdElimina, Me.cmdInserisci, Me.cmdModifica, Me.cmdCambiaModello, Me.cmdEliminaModello, Me.cmdInformazioniSu, Me.cmdInviaFile, Me.cmdImportCSV, Me.cmdStampaLista, Me.cmdStampaModello, Me.cmdImportDaJalvevio, Me.cmdEliminaQuadro, Me.cmdStampaSingoloModello, Me.cmdRichiamaD, Me.cmdImportaPercipienti})
        Me.uiCommandManagerStandard.ContainerControl = Me
        Me.uiCommandManagerStandard.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenuRighi})
        Me.uiCommandManagerStandard.EditContextMenu.Key = ""
        Me.uiCommandManagerStandard.Id = New System.Guid("a954a9b9-f7a5-4b1d-b682-7a2f90c2b978")
        Me.uiCommandManagerStandard.ImageList = Me.smallImageListStandard
        Me.uiCommandManagerStandard.LeftRebar = Me.LeftRebar1
        Me.uiCommandManagerStandard.RightRebar = Me.RightRebar1
        Me.uiCommandManagerStandard.ShowAddRemoveButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiCommandManagerStandard.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiCommandManagerStandard.TopRebar = Me.TopRebar1
        Me.uiCommandManagerStandard.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.uiCommandManagerStandard
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'UiCommandBarMenu
        '
        Me.UiCommandBarMenu.CommandBarType = Janus.Windows.UI.CommandBars.CommandBarType.MenuBar
        Me.UiCommandBarMenu.CommandManager = Me.uiCommandManagerStandard
        Me.UiCommandBarMenu.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.File1, Me.Lista1, Me.MenuAbout1})
        Me.UiCommandBarMenu.FullRow = True
        Me.UiCommandBarMenu.Key = "UiCommandBarMenu"
        Me.UiCommandBarMenu.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBarMenu.LockCommandBar = Janus.Windows.UI.InheritableBoolean.[True]
        Me.UiCommandBarMenu.Name = "UiCommandBarMenu"
        Me.UiCommandBarMenu.RowIndex = 0
        Me.UiCommandBarMenu.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.UiCommandBarMenu.ShowToolTips = Janus.Windows.UI.InheritableBoolean.[True]
        Me.UiCommandBarMenu.Size = New System.Drawing.Size(971, 22)
        Me.UiCommandBarMenu.Text = "Menu"
        '
        'File1
        '
        Me.File1.Key = "File"
        Me.File1.Name = "File1"
        '
        'Lista1
        '
        Me.Lista1.Key = "Percipienti"
        Me.Lista1.Name = "Lista1"
        Me.Lista1.Text = "&Percipienti"
        '
        'MenuAbout1
        '
        Me.MenuAbout1.Key = "MenuAbout"
        Me.MenuAbout1.Name = "MenuAbout1"
        '
        'UiCommandBarBottoni
        '
        Me.UiCommandBarBottoni.AllowClose = Janus.Windows.UI.InheritableBoolean.[False]
        Me.UiCommandBarBottoni.Animation = Janus.Windows.UI.DropDownAnimation.System
        Me.UiCommandBarBottoni.CommandManager = Me.uiCommandManagerStandard
        Me.UiCommandBarBottoni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdCambiaModello2, Me.Separator5, Me.cmdSalva2, Me.cmdInviaFile2, Me.cmdEliminaModello2, Me.Separator6, Me.cmdStampaGenerale2, Me.Separator8, Me.cmdInserisci2, Me.cmdModifica2, Me.cmdElimina2, Me.Separator9, Me.cmdRichiamaD1})
        Me.UiCommandBarBottoni.CommandsStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageAndText
        Me.UiCommandBarBottoni.Key = "UiCommandBarBottoni"
        Me.UiCommandBarBottoni.Location = New System.Drawing.Point(0, 22)
        Me.UiCommandBarBottoni.Name = "UiCommandBarBottoni"
        Me.UiCommandBarBottoni.RowIndex = 1
        Me.UiCommandBarBottoni.Size = New System.Drawing.Size(776, 28)
        Me.UiCommandBarBottoni.Text = "Bottoni"
        Me.UiCommandBarBottoni.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'cmdCambiaModello2
        '
        Me.cmdCambiaModello2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdCambiaModello2.Key = "cmdCambiaModello"
        Me.cmdCambiaModello2.Name = "cmdCambiaModello2"
        Me.cmdCambiaModello2.ToolTipText = "Cambia modello"
        '
        'Separator5
        '
        Me.Separator5.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator5.Key = "Separator"
        Me.Separator5.Name = "Separator5"
        '
        'cmdSalva2
        '
        Me.cmdSalva2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdSalva2.Key = "cmdSalva"
        Me.cmdSalva2.Name = "cmdSalva2"
        Me.cmdSalva2.ToolTipText = "Salva Modello"
        '
        'cmdInviaFile2
        '
        Me.cmdInviaFile2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdInviaFile2.Key = "cmdInviaFile"
        Me.cmdInviaFile2.Name = "cmdInviaFile2"
        Me.cmdInviaFile2.ToolTipText = "Crea telematico"
        '
        'cmdEliminaModello2
        '
        Me.cmdEliminaModello2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdEliminaModello2.Key = "cmdEliminaModello"
        Me.cmdEliminaModello2.Name = "cmdEliminaModello2"
        Me.cmdEliminaModello2.ToolTipText = "Elimina modello"
        '
        'Separator6
        '
        Me.Separator6.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator6.Key = "Separator"
        Me.Separator6.Name = "Separator6"
        '
        'cmdStampaGenerale2
        '
        Me.cmdStampaGenerale2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdStampaGenerale2.Key = "Stampe"
        Me.cmdStampaGenerale2.Name = "cmdStampaGenerale2"
        '
        'Separator8
        '
        Me.Separator8.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator8.Key = "Separator"
        Me.Separator8.Name = "Separator8"
        '
        'cmdInserisci2
        '
        Me.cmdInserisci2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdInserisci2.Key = "cmdInserisci"
        Me.cmdInserisci2.Name = "cmdInserisci2"
        Me.cmdInserisci2.Shortcut = System.Windows.Forms.Shortcut.Ins
        Me.cmdInserisci2.ToolTipText = "Inserisci rigo (Ins)"
        '
        'cmdModifica2
        '
        Me.cmdModifica2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdModifica2.Key = "cmdModifica"
        Me.cmdModifica2.Name = "cmdModifica2"
        Me.cmdModifica2.Shortcut = System.Windows.Forms.Shortcut.CtrlIns
        Me.cmdModifica2.ToolTipText = "Modifica Rigo (Ctrl+Ins)"
        '
        'cmdElimina2
        '
        Me.cmdElimina2.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.ImageOnly
        Me.cmdElimina2.Key = "cmdElimina"
        Me.cmdElimina2.Name = "cmdElimina2"
        Me.cmdElimina2.ToolTipText = "Elimina rigo"
        '
        'Separator9
        '
        Me.Separator9.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator9.Key = "Separator"
        Me.Separator9.Name = "Separator9"
        '
        'cmdRichiamaD1
        '
        Me.cmdRichiamaD1.Key = "cmdRichiamaD"
        Me.cmdRichiamaD1.Name = "cmdRichiamaD1"
        '
        'File
        '
        Me.File.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdCambiaModello1, Me.Separator1, Me.cmdSalva1, Me.cmdInviaFile1, Me.cmdEliminaModello1, Me.Separator2, Me.cmdImportDaJalvevio1})
        Me.File.Key = "File"
        Me.File.Name = "File"
        Me.File.Text = "&File"
        '
        'cmdCambiaModello1
        '
        Me.cmdCambiaModello1.Key = "cmdCambiaModello"
        Me.cmdCambiaModello1.Name = "cmdCambiaModello1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'cmdSalva1
        '
        Me.cmdSalva1.Key = "cmdSalva"
        Me.cmdSalva1.Name = "cmdSalva1"
        '
        'cmdInviaFile1
        '
        Me.cmdInviaFile1.Key = "cmdInviaFile"
        Me.cmdInviaFile1.Name = "cmdInviaFile1"
        '
        'cmdEliminaModello1
        '
        Me.cmdEliminaModello1.Key = "cmdEliminaModello"
        Me.cmdEliminaModello1.Name = "cmdEliminaModello1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'cmdImportDaJalvevio1
        '
        Me.cmdImportDaJalvevio1.Key = "cmdImportDaJalvevio"
        Me.cmdImportDaJalvevio1.Name = "cmdImportDaJalvevio1"
        '
        'Percipienti
        '
        Me.Percipienti.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdInserisci1, Me.cmdModifica1, Me.cmdElimina1, Me.cmdRichiamaD2, Me.Separator3, Me.cmdEliminaQuadro1, Me.Separator4, Me.cmdStampaGenerale1, Me.UiCommand1, Me.cmdImportDaJalvevio2, Me.cmdImportaPercipienti1})
        Me.Percipienti.Key = "Percipienti"
        Me.Percipienti.Name = "Percipienti"
        Me.Percipienti.Text = "&Lista"
        '
        'cmdInserisci1
        '
        Me.cmdInserisci1.Key = "cmdInserisci"
        Me.cmdInserisci1.Name = "cmdInserisci1"
        '
        'cmdModifica1
        '
        Me.cmdModifica1.Key = "cmdModifica"
        Me.cmdModifica1.Name = "cmdModifica1"
        '
        'cmdElimina1
        '
        Me.cmdElimina1.Key = "cmdElimina"
        Me.cmdElimina1.Name = "cmdElimina1"
        '
        'cmdRichiamaD2
        '
        Me.cmdRichiamaD2.Key = "cmdRichiamaD"
        Me.cmdRichiamaD2.Name = "cmdRichiamaD2"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'cmdEliminaQuadro1
        '
        Me.cmdEliminaQuadro1.Key = "cmdEliminaQuadro"
        Me.cmdEliminaQuadro1.Name = "cmdEliminaQuadro1"
        '
        'Separator4
        '
        Me.Separator4.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator4.Key = "Separator"
        Me.Separator4.Name = "Separator4"
        '
        'cmdStampaGenerale1
        '
        Me.cmdStampaGenerale1.Key = "Stampe"
        Me.cmdStampaGenerale1.Name = "cmdStampaGenerale1"
        '
        'UiCommand1
        '
        Me.UiCommand1.Key = "cmdImportCSV"
        Me.UiCommand1.Name = "UiCommand1"
        '
        'cmdImportDaJalvevio2
        '
        Me.cmdImportDaJalvevio2.Key = "cmdImportDaJalvevio"
        Me.cmdImportDaJalvevio2.Name = "cmdImportDaJalvevio2"
        '
        'cmdImportaPercipienti1
        '
        Me.cmdImportaPercipienti1.Key = "cmdImportaPercipienti"
        Me.cmdImportaPercipienti1.Name = "cmdImportaPercipienti1"
        '
        'Stampe
        '
        Me.Stampe.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdStampaModello1, Me.Separator7, Me.cmdStampaLista1, Me.cmdStampaSingoloModello1})
        Me.Stampe.CommandType = Janus.Windows.UI.CommandBars.CommandType.All
        Me.Stampe.ImageIndex = 3
        Me.Stampe.Key = "Stampe"
        Me.Stampe.Name = "Stampe"
        Me.Stampe.Text = "Stampe"
        '
        'cmdStampaModello1
        '
        Me.cmdStampaModello1.Key = "cmdStampaModello"
        Me.cmdStampaModello1.Name = "cmdStampaModello1"
        '
        'Separator7
        '
        Me.Separator7.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator7.Key = "Separator"
        Me.Separator7.Name = "Separator7"
        '
        'cmdStampaLista1
        '
        Me.cmdStampaLista1.Key = "cmdStampaLista"
        Me.cmdStampaLista1.Name = "cmdStampaLista1"
        '
        'cmdStampaSingoloModello1
        '
        Me.cmdStampaSingoloModello1.Key = "cmdStampaSingoloModello"
        Me.cmdStampaSingoloModello1.Name = "cmdStampaSingoloModello1"
        '
        'MenuAbout
        '
        Me.MenuAbout.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.UiCommand5})
        Me.MenuAbout.Key = "MenuAbout"
        Me.MenuAbout.Name = "MenuAbout"
        Me.MenuAbout.Text = "&?"
        '
        'UiCommand5
        '
        Me.UiCommand5.Key = "cmdInformazioniSu"
        Me.UiCommand5.Name = "UiCommand5"
        '
        'cmdSalva
        '
        Me.cmdSalva.ImageIndex = 0
        Me.cmdSalva.Key = "cmdSalva"
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Text = "&Salva"
        '
        'cmdElimina
        '
        Me.cmdElimina.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdElimina.ImageIndex = 10
        Me.cmdElimina.Key = "cmdElimina"
        Me.cmdElimina.Name = "cmdElimina"
        Me.cmdElimina.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.cmdElimina.Text = "&Elimina Rigo"
        '
        'cmdInserisci
        '
        Me.cmdInserisci.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdInserisci.ImageIndex = 6
        Me.cmdInserisci.Key = "cmdInserisci"
        Me.cmdInserisci.Name = "cmdInserisci"
        Me.cmdInserisci.Shortcut = System.Windows.Forms.Shortcut.Ins
        Me.cmdInserisci.Text = "&Nuovo Rigo"
        '
        'cmdModifica
        '
        Me.cmdModifica.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdModifica.ImageIndex = 7
        Me.cmdModifica.Key = "cmdModifica"
        Me.cmdModifica.Name = "cmdModifica"
        Me.cmdModifica.Shortcut = System.Windows.Forms.Shortcut.CtrlIns
        Me.cmdModifica.Text = "&Modifica Rigo"
        '
        'cmdCambiaModello
        '
        Me.cmdCambiaModello.ImageIndex = 11
        Me.cmdCambiaModello.Key = "cmdCambiaModello"
        Me.cmdCambiaModello.Name = "cmdCambiaModello"
        Me.cmdCambiaModello.Text = "Torna alla scelta modelli."
        '
        'cmdEliminaModello
        '
        Me.cmdEliminaModello.ImageIndex = 2
        Me.cmdEliminaModello.Key = "cmdEliminaModello"
        Me.cmdEliminaModello.Name = "cmdEliminaModello"
        Me.cmdEliminaModello.Text = "&Elimina modello"
        '
        'cmdInformazioniSu
        '
        Me.cmdInformazioniSu.Key = "cmdInformazioniSu"
        Me.cmdInformazioniSu.Name = "cmdInformazioniSu"
        Me.cmdInformazioniSu.Text = "Informazioni Su..."
        '
        'cmdInviaFile
        '
        Me.cmdInviaFile.ImageIndex = 12
        Me.cmdInviaFile.Key = "cmdInviaFile"
        Me.cmdInviaFile.Name = "cmdInviaFile"
        Me.cmdInviaFile.Text = "Invia file"
        '
        'cmdImportCSV
        '
        Me.cmdImportCSV.Key = "cmdImportCSV"
        Me.cmdImportCSV.Name = "cmdImportCSV"
        Me.cmdImportCSV.Text = "Importa Percipienti da File CSV"
        '
        'cmdStampaLista
        '
        Me.cmdStampaLista.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdStampaLista.ImageIndex = 3
        Me.cmdStampaLista.Key = "cmdStampaLista"
        Me.cmdStampaLista.Name = "cmdStampaLista"
        Me.cmdStampaLista.Text = "&Stampa elenco percipienti"
        '
        'cmdStampaModello
        '
        Me.cmdStampaModello.ImageIndex = 13
        Me.cmdStampaModello.Key = "cmdStampaModello"
        Me.cmdStampaModello.Name = "cmdStampaModello"
        Me.cmdStampaModello.Text = "Stampa Certificazione Unica"
        '
        'cmdImportDaJalvevio
        '
        Me.cmdImportDaJalvevio.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdImportDaJalvevio.ImageIndex = 14
        Me.cmdImportDaJalvevio.Key = "cmdImportDaJalvevio"
        Me.cmdImportDaJalvevio.Name = "cmdImportDaJalvevio"
        Me.cmdImportDaJalvevio.Text = "Importa percipienti quadro H da Jalvevio Enterprise"
        '
        'cmdEliminaQuadro
        '
        Me.cmdEliminaQuadro.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdEliminaQuadro.ImageIndex = 16
        Me.cmdEliminaQuadro.Key = "cmdEliminaQuadro"
        Me.cmdEliminaQuadro.Name = "cmdEliminaQuadro"
        Me.cmdEliminaQuadro.Text = "Cancella Elenco Percipienti"
        '
        'cmdStampaSingoloModello
        '
        Me.cmdStampaSingoloModello.ImageIndex = 13
        Me.cmdStampaSingoloModello.Key = "cmdStampaSingoloModello"
        Me.cmdStampaSingoloModello.Name = "cmdStampaSingoloModello"
        Me.cmdStampaSingoloModello.Text = "Stampa singole certificazioni selezionate (modello sintetico)"
        '
        'cmdRichiamaD
        '
        Me.cmdRichiamaD.ImageIndex = 18
        Me.cmdRichiamaD.Key = "cmdRichiamaD"
        Me.cmdRichiamaD.Name = "cmdRichiamaD"
        Me.cmdRichiamaD.Text = "Richiama certificazione da modificare/annullare"
        Me.cmdRichiamaD.ToolTipText = "Richiama certificazione da modificare/annullare"
        Me.cmdRichiamaD.Visible = Janus.Windows.UI.InheritableBoolean.[False]
        '
        'cmdImportaPercipienti
        '
        Me.cmdImportaPercipienti.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdImportaPercipienti.Key = "cmdImportaPercipienti"
        Me.cmdImportaPercipienti.Name = "cmdImportaPercipienti"
        Me.cmdImportaPercipienti.Text = "Importa anagrafica percipienti da ZallaFen CU 2017"
        '
        'UiContextMenuRighi
        '
        Me.UiContextMenuRighi.CommandManager = Me.uiCommandManagerStandard
        Me.UiContextMenuRighi.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdInserisci3, Me.cmdModifica3, Me.cmdElimina3, Me.cmdStampaSingoloModello2, Me.cmdRichiamaD3})
        Me.UiContextMenuRighi.Key = "ContextMenuRighi"
        Me.UiContextMenuRighi.View = Janus.Windows.UI.CommandBars.View.Standard
        Me.UiContextMenuRighi.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'cmdInserisci3
        '
        Me.cmdInserisci3.Key = "cmdInserisci"
        Me.cmdInserisci3.Name = "cmdInserisci3"
        '
        'cmdModifica3
        '
        Me.cmdModifica3.Key = "cmdModifica"
        Me.cmdModifica3.Name = "cmdModifica3"
        '
        'cmdElimina3
        '
        Me.cmdElimina3.Key = "cmdElimina"
        Me.cmdElimina3.Name = "cmdElimina3"
        '
        'cmdStampaSingoloModello2
        '
        Me.cmdStampaSingoloModello2.Key = "cmdStampaSingoloModello"
        Me.cmdStampaSingoloModello2.Name = "cmdStampaSingoloModello2"
        '
        'cmdRichiamaD3
        '
        Me.cmdRichiamaD3.Key = "cmdRichiamaD"
        Me.cmdRichiamaD3.Name = "cmdRichiamaD3"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.uiCommandManagerStandard
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.uiCommandManagerStandard
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBarMenu, Me.UiCommandBarBottoni})
        Me.TopRebar1.CommandManager = Me.uiCommandManagerStandard
        Me.TopRebar1.Controls.Add(Me.UiCommandBarMenu)
        Me.TopRebar1.Controls.Add(Me.UiCommandBarBottoni)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(971, 50)
        Me.TopRebar1.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'rptcD
        '
        Me.rptcD.AllowColumnDrag = False
        Me.rptcD.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.rptcD.AlternatingColors = True
        Me.rptcD.BuiltInTextsData = resources.GetString("rptcD.BuiltInTextsData")
        Me.rptcD.CenterSingleCard = False
        Me.rptcD.ColumnAutoResize = True
        Me.uiCommandManagerStandard.SetContextMenu(Me.rptcD, Me.UiContextMenuRighi)
        Me.rptcD.Cursor = System.Windows.Forms.Cursors.IBeam
        rptcD_DesignTimeLayout.LayoutString = resources.GetString("rptcD_DesignTimeLayout.LayoutString")
        Me.rptcD.DesignTimeLayout = rptcD_DesignTimeLayout
        Me.rptcD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptcD.DynamicFiltering = True
        Me.rptcD.FilterRowUpdateMode = Janus.Windows.GridEX.FilterRowUpdateMode.CellValueChange
        Me.rptcD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rptcD.GroupByBoxVisible = False
        Me.rptcD.Location = New System.Drawing.Point(3, 8)
        Me.rptcD.Name = "rptcD"
        Me.rptcD.RecordNavigator = True
        Me.rptcD.SettingsKey = "rptcFA"
        Me.rptcD.Size = New System.Drawing.Size(957, 599)
        Me.rptcD.TabIndex = 16
        Me.ttGriglie.SetToolTip(Me.rptcD, "Doppio click per modificare un rigo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ins  - Nuovo rigo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Ins  - Modifica rigo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Del - Elimina rigo ")
        Me.rptcD.UseCompatibleTextRendering = True
        Me.rptcD.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'printDocument
        '
        Me.printDocument.PrintCellBackground = False
        '
        'ttGriglie
        '
        Me.ttGriglie.ShowAlways = True
        Me.ttGriglie.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ttGriglie.ToolTipTitle = "Comunicazione Unica 2018"
        '
        'UiTabPageCT
        '
        Me.UiTabPageCT.Controls.Add(Me.UiGroupBox6)
        Me.UiTabPageCT.Controls.Add(Me.UiGroupBox4)
        Me.UiTabPageCT.Controls.Add(Me.UiGroupBox3)
        Me.UiTabPageCT.Key = "UiTabPageCT"
        Me.UiTabPageCT.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageCT.Name = "UiTabPageCT"
        Me.UiTabPageCT.Size = New System.Drawing.Size(969, 689)
        Me.UiTabPageCT.TabStop = True
        Me.UiTabPageCT.Text = "Quadro CT"
        Me.ttGriglie.SetToolTip(Me.UiTabPageCT, "QUADRO CT - COMUNICAZIONE PER LA RICEZIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN VIA TEL" & _
                "EMATICA DEI DATI RELATIVI AI MOD. 730-4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RESI DISPONIBILI DAL" & _
                "L’AGENZIA DELLE ENTRATE")
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox6.Controls.Add(Me.Label27)
        Me.UiGroupBox6.Controls.Add(Me.chkFIRMASOSTITUTO)
        Me.UiGroupBox6.Controls.Add(Me.txtINTEMAIL)
        Me.UiGroupBox6.Controls.Add(Me.Label25)
        Me.UiGroupBox6.Controls.Add(Me.txtINTCELLULARE)
        Me.UiGroupBox6.Controls.Add(Me.Label26)
        Me.UiGroupBox6.Controls.Add(Me.Label24)
        Me.UiGroupBox6.Controls.Add(Me.txtINTCF)
        Me.UiGroupBox6.Controls.Add(Me.Label21)
        Me.UiGroupBox6.Controls.Add(Me.Label22)
        Me.UiGroupBox6.Controls.Add(Me.txtINTCODSEDEENTRATEL)
        Me.UiGroupBox6.Controls.Add(Me.Label23)
        Me.UiGroupBox6.Location = New System.Drawing.Point(18, 207)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(940, 222)
        Me.UiGroupBox6.TabIndex = 2
        Me.UiGroupBox6.Text = "SEZIONE B (Richiesta che i dati relativi ai mod. 730-4 siano resi disponibili pre" & _
            "sso l'indirizzo telematico dell'intermediario incaricato)"
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 143)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(675, 26)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "alla ricezione dei dati relativi ai modelli 730-4, dei propri dipendenti/pensiona" & _
            "ti/titolari di taluni redditi assimilati a quello di lavoro dipendente, resi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "disponibili dall’Ag" & _
            "enzia delle Entrate."
        '
        'chkFIRMASOSTITUTO
        '
        Me.chkFIRMASOSTITUTO.Location = New System.Drawing.Point(6, 185)
        Me.chkFIRMASOSTITUTO.Name = "chkFIRMASOSTITUTO"
        Me.chkFIRMASOSTITUTO.Size = New System.Drawing.Size(268, 18)
        Me.chkFIRMASOSTITUTO.TabIndex = 11
        Me.chkFIRMASOSTITUTO.Text = "FIRMA DEL SOSTITUTO"
        Me.chkFIRMASOSTITUTO.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtINTEMAIL
        '
        Me.txtINTEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtINTEMAIL.Location = New System.Drawing.Point(260, 120)
        Me.txtINTEMAIL.MaxLength = 100
        Me.txtINTEMAIL.Name = "txtINTEMAIL"
        Me.txtINTEMAIL.Size = New System.Drawing.Size(661, 20)
        Me.txtINTEMAIL.TabIndex = 9
        Me.txtINTEMAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(257, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(282, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "4 - Indirizzo di posta elettronica dell’intermediario incaricato"
        '
        'txtINTCELLULARE
        '
        Me.txtINTCELLULARE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCELLULARE.Location = New System.Drawing.Point(6, 120)
        Me.txtINTCELLULARE.MaxLength = 16
        Me.txtINTCELLULARE.Name = "txtINTCELLULARE"
        Me.txtINTCELLULARE.Size = New System.Drawing.Size(160, 20)
        Me.txtINTCELLULARE.TabIndex = 7
        Me.txtINTCELLULARE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(242, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "3 - Numero di cellulare dell’intermediario incaricato"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(270, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(218, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "1 - Codice fiscale dell’intermediario incaricato"
        '
        'txtINTCF
        '
        Me.txtINTCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCF.Location = New System.Drawing.Point(270, 73)
        Me.txtINTCF.MaxLength = 16
        Me.txtINTCF.Name = "txtINTCF"
        Me.txtINTCF.Size = New System.Drawing.Size(160, 20)
        Me.txtINTCF.TabIndex = 3
        Me.txtINTCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(688, 26)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = resources.GetString("Label21.Text")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 77)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(258, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Il sottoscritto sostituto d’imposta delega l’intermediario"
        '
        'txtINTCODSEDEENTRATEL
        '
        Me.txtINTCODSEDEENTRATEL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCODSEDEENTRATEL.Location = New System.Drawing.Point(488, 73)
        Me.txtINTCODSEDEENTRATEL.MaxLength = 3
        Me.txtINTCODSEDEENTRATEL.Name = "txtINTCODSEDEENTRATEL"
        Me.txtINTCODSEDEENTRATEL.Size = New System.Drawing.Size(30, 20)
        Me.txtINTCODSEDEENTRATEL.TabIndex = 5
        Me.txtINTCODSEDEENTRATEL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(485, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(250, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "2 - Codice sede Entratel dell’intermediario incaricato"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.chkFISCONLINE)
        Me.UiGroupBox4.Controls.Add(Me.Label15)
        Me.UiGroupBox4.Controls.Add(Me.Label16)
        Me.UiGroupBox4.Controls.Add(Me.txtCODSEDEENTRATEL)
        Me.UiGroupBox4.Controls.Add(Me.Label19)
        Me.UiGroupBox4.Location = New System.Drawing.Point(18, 95)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(940, 106)
        Me.UiGroupBox4.TabIndex = 1
        Me.UiGroupBox4.Text = "SEZIONE A (Richiesta che i dati relativi ai mod. 730-4 siano resi disponibili dir" & _
            "ettamente all'indirizzo telematico del sostituto)"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkFISCONLINE
        '
        Me.chkFISCONLINE.Location = New System.Drawing.Point(6, 65)
        Me.chkFISCONLINE.Name = "chkFISCONLINE"
        Me.chkFISCONLINE.Size = New System.Drawing.Size(268, 18)
        Me.chkFISCONLINE.TabIndex = 1
        Me.chkFISCONLINE.Text = "UTENTI ABILITATI AL SERVIZIO FISCONLINE"
        Me.chkFISCONLINE.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(682, 26)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(280, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(229, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "UTENTI ABILITATI AL SERVIZIO ENTRATEL"
        '
        'txtCODSEDEENTRATEL
        '
        Me.txtCODSEDEENTRATEL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODSEDEENTRATEL.Location = New System.Drawing.Point(626, 64)
        Me.txtCODSEDEENTRATEL.MaxLength = 3
        Me.txtCODSEDEENTRATEL.Name = "txtCODSEDEENTRATEL"
        Me.txtCODSEDEENTRATEL.Size = New System.Drawing.Size(30, 20)
        Me.txtCODSEDEENTRATEL.TabIndex = 4
        Me.txtCODSEDEENTRATEL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(515, 68)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Codice sede Entratel"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.txtEMAIL)
        Me.UiGroupBox3.Controls.Add(Me.Label12)
        Me.UiGroupBox3.Controls.Add(Me.Label14)
        Me.UiGroupBox3.Controls.Add(Me.txtCELLULARE)
        Me.UiGroupBox3.Controls.Add(Me.txtCTCF)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Location = New System.Drawing.Point(18, 19)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(940, 70)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "DATI DEL SOSTITUTO D'IMPOSTA RICHIEDENTE"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtEMAIL
        '
        Me.txtEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtEMAIL.Location = New System.Drawing.Point(338, 32)
        Me.txtEMAIL.MaxLength = 100
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Size = New System.Drawing.Size(583, 20)
        Me.txtEMAIL.TabIndex = 5
        Me.txtEMAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Codice Fiscale"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(338, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Indirizzo di posta elettronica"
        '
        'txtCELLULARE
        '
        Me.txtCELLULARE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCELLULARE.Location = New System.Drawing.Point(172, 32)
        Me.txtCELLULARE.MaxLength = 16
        Me.txtCELLULARE.Name = "txtCELLULARE"
        Me.txtCELLULARE.Size = New System.Drawing.Size(160, 20)
        Me.txtCELLULARE.TabIndex = 3
        Me.txtCELLULARE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtCTCF
        '
        Me.txtCTCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCTCF.Location = New System.Drawing.Point(6, 32)
        Me.txtCTCF.MaxLength = 16
        Me.txtCTCF.Name = "txtCTCF"
        Me.txtCTCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCTCF.TabIndex = 1
        Me.txtCTCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(172, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Numero di cellulare"
        '
        'UiTabPageD
        '
        Me.UiTabPageD.Controls.Add(Me.UiGroupBox7)
        Me.UiTabPageD.Controls.Add(Me.grpD)
        Me.UiTabPageD.Key = "UiTabPagePercipienti"
        Me.UiTabPageD.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageD.Name = "UiTabPageD"
        Me.UiTabPageD.Size = New System.Drawing.Size(969, 689)
        Me.UiTabPageD.TabStop = True
        Me.UiTabPageD.Text = "Percipienti"
        Me.ttGriglie.SetToolTip(Me.UiTabPageD, "CERTIFICAZIONE DI CUI ALL’ART. 4, COMMI 6-ter e 6-quater," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEL D.P.R. 22 LUGL" & _
                "IO 1998, n. 322, RELATIVA ALL’ANNO 2017")
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox7.BackColor = System.Drawing.Color.White
        Me.UiGroupBox7.Controls.Add(Me.lblAnamalieDettagli)
        Me.UiGroupBox7.Controls.Add(Me.txtFiltro)
        Me.UiGroupBox7.Location = New System.Drawing.Point(3, 7)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Size = New System.Drawing.Size(963, 44)
        Me.UiGroupBox7.TabIndex = 18
        Me.UiGroupBox7.Text = "Cerca..."
        Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblAnamalieDettagli
        '
        Me.lblAnamalieDettagli.AutoSize = True
        Me.lblAnamalieDettagli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnamalieDettagli.ForeColor = System.Drawing.Color.Red
        Me.lblAnamalieDettagli.Location = New System.Drawing.Point(747, 26)
        Me.lblAnamalieDettagli.Name = "lblAnamalieDettagli"
        Me.lblAnamalieDettagli.Size = New System.Drawing.Size(208, 13)
        Me.lblAnamalieDettagli.TabIndex = 3
        Me.lblAnamalieDettagli.Text = "Presenza di anomalie (dati in rosso)"
        Me.lblAnamalieDettagli.Visible = False
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(8, 18)
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Size = New System.Drawing.Size(216, 20)
        Me.txtFiltro.TabIndex = 0
        Me.txtFiltro.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'grpD
        '
        Me.grpD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpD.Controls.Add(Me.rptcD)
        Me.grpD.Location = New System.Drawing.Point(3, 52)
        Me.grpD.Name = "grpD"
        Me.grpD.Size = New System.Drawing.Size(963, 610)
        Me.grpD.TabIndex = 17
        Me.grpD.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabModello
        '
        Me.tabModello.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabModello.Location = New System.Drawing.Point(0, 50)
        Me.tabModello.MultiLine = True
        Me.tabModello.Name = "tabModello"
        Me.tabModello.Size = New System.Drawing.Size(971, 711)
        Me.tabModello.TabIndex = 0
        Me.tabModello.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageDati, Me.UiTabPageCT, Me.UiTabPageD})
        Me.tabModello.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2007
        '
        'UiTabPageDati
        '
        Me.UiTabPageDati.Controls.Add(Me.UiGroupBox8)
        Me.UiTabPageDati.Controls.Add(Me.UiGroupBox2)
        Me.UiTabPageDati.Controls.Add(Me.UiGroupBox1)
        Me.UiTabPageDati.Controls.Add(Me.UiGroupBox24)
        Me.UiTabPageDati.Controls.Add(Me.UiGroupBox5)
        Me.UiTabPageDati.Controls.Add(Me.grpTipoModello)
        Me.UiTabPageDati.Key = "UiTabPageDati"
        Me.UiTabPageDati.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageDati.Name = "UiTabPageDati"
        Me.UiTabPageDati.Size = New System.Drawing.Size(969, 689)
        Me.UiTabPageDati.TabStop = True
        Me.UiTabPageDati.Text = "Dati generali e anagrafici modello"
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox8.Controls.Add(Me.txtFIRMAST)
        Me.UiGroupBox8.Controls.Add(Me.Label29)
        Me.UiGroupBox8.Controls.Add(Me.chkFIRMA)
        Me.UiGroupBox8.Controls.Add(Me.txtDATAFIRMA)
        Me.UiGroupBox8.Controls.Add(Me.Label7)
        Me.UiGroupBox8.Location = New System.Drawing.Point(11, 366)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Size = New System.Drawing.Size(948, 94)
        Me.UiGroupBox8.TabIndex = 30
        Me.UiGroupBox8.Text = "Firma del sostituto"
        Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtFIRMAST
        '
        Me.txtFIRMAST.Location = New System.Drawing.Point(10, 66)
        Me.txtFIRMAST.MaxLength = 30
        Me.txtFIRMAST.Name = "txtFIRMAST"
        Me.txtFIRMAST.Size = New System.Drawing.Size(300, 20)
        Me.txtFIRMAST.TabIndex = 29
        Me.txtFIRMAST.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 50)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(197, 13)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "Firma in stampa del sostituto (facoltativo)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkFIRMA
        '
        Me.chkFIRMA.Checked = True
        Me.chkFIRMA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFIRMA.Location = New System.Drawing.Point(10, 16)
        Me.chkFIRMA.Name = "chkFIRMA"
        Me.chkFIRMA.Size = New System.Drawing.Size(75, 25)
        Me.chkFIRMA.TabIndex = 27
        Me.chkFIRMA.Text = "Firmato"
        Me.chkFIRMA.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtDATAFIRMA
        '
        Me.txtDATAFIRMA.Location = New System.Drawing.Point(210, 19)
        Me.txtDATAFIRMA.Mask = "00/00/0000"
        Me.txtDATAFIRMA.MaxLength = 10
        Me.txtDATAFIRMA.Name = "txtDATAFIRMA"
        Me.txtDATAFIRMA.Numeric = True
        Me.txtDATAFIRMA.Size = New System.Drawing.Size(81, 20)
        Me.txtDATAFIRMA.TabIndex = 26
        Me.txtDATAFIRMA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDATAFIRMA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(113, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Data della firma"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.lblNL)
        Me.UiGroupBox2.Controls.Add(Me.lblCT)
        Me.UiGroupBox2.Controls.Add(Me.Label33)
        Me.UiGroupBox2.Controls.Add(Me.Label20)
        Me.UiGroupBox2.Controls.Add(Me.lblNH)
        Me.UiGroupBox2.Controls.Add(Me.Label18)
        Me.UiGroupBox2.Controls.Add(Me.lblNG)
        Me.UiGroupBox2.Controls.Add(Me.Label17)
        Me.UiGroupBox2.Location = New System.Drawing.Point(11, 310)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(948, 50)
        Me.UiGroupBox2.TabIndex = 29
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblNL
        '
        Me.lblNL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNL.Location = New System.Drawing.Point(676, 19)
        Me.lblNL.Name = "lblNL"
        Me.lblNL.Size = New System.Drawing.Size(58, 20)
        Me.lblNL.TabIndex = 15
        Me.lblNL.Text = "0"
        Me.lblNL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCT
        '
        Me.lblCT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCT.Location = New System.Drawing.Point(804, 19)
        Me.lblCT.Name = "lblCT"
        Me.lblCT.Size = New System.Drawing.Size(45, 20)
        Me.lblCT.TabIndex = 13
        Me.lblCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(527, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(143, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "N. cert. redditi locazioni brevi"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(740, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Quadro CT"
        '
        'lblNH
        '
        Me.lblNH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNH.Location = New System.Drawing.Point(463, 19)
        Me.lblNH.Name = "lblNH"
        Me.lblNH.Size = New System.Drawing.Size(58, 20)
        Me.lblNH.TabIndex = 11
        Me.lblNH.Text = "0"
        Me.lblNH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(270, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(187, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "N. cert. lavoro autonomo e provvigioni"
        '
        'lblNG
        '
        Me.lblNG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNG.Location = New System.Drawing.Point(206, 19)
        Me.lblNG.Name = "lblNG"
        Me.lblNG.Size = New System.Drawing.Size(58, 20)
        Me.lblNG.TabIndex = 9
        Me.lblNG.Text = "0"
        Me.lblNG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(189, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "N. cert. lavoro dipendente ed assimilati"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.Label6)
        Me.UiGroupBox1.Controls.Add(Me.lblRCODICECARICA)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.lblRCFRS)
        Me.UiGroupBox1.Controls.Add(Me.Label11)
        Me.UiGroupBox1.Controls.Add(Me.lblRCF)
        Me.UiGroupBox1.Controls.Add(Me.Label13)
        Me.UiGroupBox1.Controls.Add(Me.lblRDenominazione)
        Me.UiGroupBox1.Location = New System.Drawing.Point(11, 186)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(948, 118)
        Me.UiGroupBox1.TabIndex = 28
        Me.UiGroupBox1.Text = "DATI RELATIVI AL RAPPRESENTANTE FIRMATARIO DELLA COMUNICAZIONE"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(252, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Codice carica"
        '
        'lblRCODICECARICA
        '
        Me.lblRCODICECARICA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCODICECARICA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCODICECARICA.Location = New System.Drawing.Point(330, 16)
        Me.lblRCODICECARICA.Name = "lblRCODICECARICA"
        Me.lblRCODICECARICA.Size = New System.Drawing.Size(30, 20)
        Me.lblRCODICECARICA.TabIndex = 12
        Me.lblRCODICECARICA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(198, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Codice fiscale società o ente dichiarante"
        '
        'lblRCFRS
        '
        Me.lblRCFRS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCFRS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCFRS.Location = New System.Drawing.Point(9, 86)
        Me.lblRCFRS.Name = "lblRCFRS"
        Me.lblRCFRS.Size = New System.Drawing.Size(160, 20)
        Me.lblRCFRS.TabIndex = 10
        Me.lblRCFRS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Codice fiscale:"
        '
        'lblRCF
        '
        Me.lblRCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRCF.Location = New System.Drawing.Point(86, 16)
        Me.lblRCF.Name = "lblRCF"
        Me.lblRCF.Size = New System.Drawing.Size(160, 20)
        Me.lblRCF.TabIndex = 8
        Me.lblRCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Cognome e Nome"
        '
        'lblRDenominazione
        '
        Me.lblRDenominazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRDenominazione.Location = New System.Drawing.Point(9, 53)
        Me.lblRDenominazione.Name = "lblRDenominazione"
        Me.lblRDenominazione.Size = New System.Drawing.Size(600, 20)
        Me.lblRDenominazione.TabIndex = 6
        Me.lblRDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox24
        '
        Me.UiGroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox24.Controls.Add(Me.optTIPO_IMPEGNO_2)
        Me.UiGroupBox24.Controls.Add(Me.optTIPO_IMPEGNO_1)
        Me.UiGroupBox24.Controls.Add(Me.txtFIRMASTINT)
        Me.UiGroupBox24.Controls.Add(Me.Label28)
        Me.UiGroupBox24.Controls.Add(Me.txtDATAIMPEGNO)
        Me.UiGroupBox24.Controls.Add(Me.Label4)
        Me.UiGroupBox24.Controls.Add(Me.lblINTCF)
        Me.UiGroupBox24.Controls.Add(Me.Label30)
        Me.UiGroupBox24.Location = New System.Drawing.Point(11, 471)
        Me.UiGroupBox24.Name = "UiGroupBox24"
        Me.UiGroupBox24.Size = New System.Drawing.Size(947, 94)
        Me.UiGroupBox24.TabIndex = 27
        Me.UiGroupBox24.Text = "IMPEGNO ALLA PRESENTAZIONE TELEMATICA"
        Me.UiGroupBox24.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'optTIPO_IMPEGNO_2
        '
        Me.optTIPO_IMPEGNO_2.Location = New System.Drawing.Point(564, 66)
        Me.optTIPO_IMPEGNO_2.Name = "optTIPO_IMPEGNO_2"
        Me.optTIPO_IMPEGNO_2.Size = New System.Drawing.Size(217, 18)
        Me.optTIPO_IMPEGNO_2.TabIndex = 30
        Me.optTIPO_IMPEGNO_2.Text = "(2) Com. predisposta da chi effettua l'invio"
        Me.optTIPO_IMPEGNO_2.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'optTIPO_IMPEGNO_1
        '
        Me.optTIPO_IMPEGNO_1.Checked = True
        Me.optTIPO_IMPEGNO_1.Location = New System.Drawing.Point(312, 66)
        Me.optTIPO_IMPEGNO_1.Name = "optTIPO_IMPEGNO_1"
        Me.optTIPO_IMPEGNO_1.Size = New System.Drawing.Size(246, 18)
        Me.optTIPO_IMPEGNO_1.TabIndex = 29
        Me.optTIPO_IMPEGNO_1.TabStop = True
        Me.optTIPO_IMPEGNO_1.Text = "(1) Comunicazione predisposta dal contribuente"
        Me.optTIPO_IMPEGNO_1.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtFIRMASTINT
        '
        Me.txtFIRMASTINT.Location = New System.Drawing.Point(6, 66)
        Me.txtFIRMASTINT.MaxLength = 30
        Me.txtFIRMASTINT.Name = "txtFIRMASTINT"
        Me.txtFIRMASTINT.Size = New System.Drawing.Size(300, 20)
        Me.txtFIRMASTINT.TabIndex = 28
        Me.txtFIRMASTINT.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(218, 13)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "Firma in stampa dell'intermediario (facoltativo)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDATAIMPEGNO
        '
        Me.txtDATAIMPEGNO.Location = New System.Drawing.Point(437, 16)
        Me.txtDATAIMPEGNO.Mask = "00/00/0000"
        Me.txtDATAIMPEGNO.MaxLength = 10
        Me.txtDATAIMPEGNO.Name = "txtDATAIMPEGNO"
        Me.txtDATAIMPEGNO.Numeric = True
        Me.txtDATAIMPEGNO.Size = New System.Drawing.Size(81, 20)
        Me.txtDATAIMPEGNO.TabIndex = 26
        Me.txtDATAIMPEGNO.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDATAIMPEGNO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Data dell'impegno"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblINTCF
        '
        Me.lblINTCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblINTCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblINTCF.Location = New System.Drawing.Point(174, 16)
        Me.lblINTCF.Name = "lblINTCF"
        Me.lblINTCF.Size = New System.Drawing.Size(160, 20)
        Me.lblINTCF.TabIndex = 9
        Me.lblINTCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(156, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Codice fiscale dell'intermediario:"
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Controls.Add(Me.Label3)
        Me.UiGroupBox5.Controls.Add(Me.lblEmail)
        Me.UiGroupBox5.Controls.Add(Me.Label2)
        Me.UiGroupBox5.Controls.Add(Me.lblTelFax)
        Me.UiGroupBox5.Controls.Add(Me.Label5)
        Me.UiGroupBox5.Controls.Add(Me.lblCF)
        Me.UiGroupBox5.Controls.Add(Me.Label10)
        Me.UiGroupBox5.Controls.Add(Me.lblDenominazione)
        Me.UiGroupBox5.Location = New System.Drawing.Point(11, 62)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(948, 118)
        Me.UiGroupBox5.TabIndex = 10
        Me.UiGroupBox5.Text = "DATI RELATIVI AL SOSTITUTO"
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(352, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Indirizzo di posta elettronica"
        '
        'lblEmail
        '
        Me.lblEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEmail.Location = New System.Drawing.Point(355, 86)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(585, 20)
        Me.lblEmail.TabIndex = 12
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Telefono, fax"
        '
        'lblTelFax
        '
        Me.lblTelFax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTelFax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTelFax.Location = New System.Drawing.Point(9, 86)
        Me.lblTelFax.Name = "lblTelFax"
        Me.lblTelFax.Size = New System.Drawing.Size(340, 20)
        Me.lblTelFax.TabIndex = 10
        Me.lblTelFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Codice fiscale:"
        '
        'lblCF
        '
        Me.lblCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCF.Location = New System.Drawing.Point(86, 16)
        Me.lblCF.Name = "lblCF"
        Me.lblCF.Size = New System.Drawing.Size(160, 20)
        Me.lblCF.TabIndex = 8
        Me.lblCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(261, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Cognome e Nome o Denominazione/Ragione sociale:"
        '
        'lblDenominazione
        '
        Me.lblDenominazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDenominazione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDenominazione.Location = New System.Drawing.Point(9, 53)
        Me.lblDenominazione.Name = "lblDenominazione"
        Me.lblDenominazione.Size = New System.Drawing.Size(600, 20)
        Me.lblDenominazione.TabIndex = 6
        Me.lblDenominazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTipoModello
        '
        Me.grpTipoModello.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTipoModello.BackColor = System.Drawing.Color.Transparent
        Me.grpTipoModello.Controls.Add(Me.Label31)
        Me.grpTipoModello.Controls.Add(Me.lblEVENTIECCEZIONALI)
        Me.grpTipoModello.Controls.Add(Me.lblDATACREAZIONEMOD)
        Me.grpTipoModello.Controls.Add(Me.lblID)
        Me.grpTipoModello.Controls.Add(Me.Label1)
        Me.grpTipoModello.Controls.Add(Me.lblTIPOINVIO_1_2)
        Me.grpTipoModello.Controls.Add(Me.Label35)
        Me.grpTipoModello.Controls.Add(Me.lblTIPOINVIO_0)
        Me.grpTipoModello.Location = New System.Drawing.Point(11, 13)
        Me.grpTipoModello.Name = "grpTipoModello"
        Me.grpTipoModello.Size = New System.Drawing.Size(948, 43)
        Me.grpTipoModello.TabIndex = 9
        Me.grpTipoModello.Text = "TIPO CERTIFICAZIONI - Anno di riferimento 2017"
        Me.grpTipoModello.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(297, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(93, 13)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "Eventi eccezionali"
        '
        'lblEVENTIECCEZIONALI
        '
        Me.lblEVENTIECCEZIONALI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblEVENTIECCEZIONALI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEVENTIECCEZIONALI.Location = New System.Drawing.Point(396, 16)
        Me.lblEVENTIECCEZIONALI.Name = "lblEVENTIECCEZIONALI"
        Me.lblEVENTIECCEZIONALI.Size = New System.Drawing.Size(20, 20)
        Me.lblEVENTIECCEZIONALI.TabIndex = 11
        Me.lblEVENTIECCEZIONALI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDATACREAZIONEMOD
        '
        Me.lblDATACREAZIONEMOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDATACREAZIONEMOD.Location = New System.Drawing.Point(785, 14)
        Me.lblDATACREAZIONEMOD.Name = "lblDATACREAZIONEMOD"
        Me.lblDATACREAZIONEMOD.Size = New System.Drawing.Size(67, 18)
        Me.lblDATACREAZIONEMOD.TabIndex = 10
        Me.lblDATACREAZIONEMOD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDATACREAZIONEMOD.Visible = False
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(858, 16)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(67, 18)
        Me.lblID.TabIndex = 8
        Me.lblID.Text = "0"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblID.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Sostitutive/Annullamento"
        '
        'lblTIPOINVIO_1_2
        '
        Me.lblTIPOINVIO_1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTIPOINVIO_1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTIPOINVIO_1_2.Location = New System.Drawing.Point(243, 16)
        Me.lblTIPOINVIO_1_2.Name = "lblTIPOINVIO_1_2"
        Me.lblTIPOINVIO_1_2.Size = New System.Drawing.Size(20, 20)
        Me.lblTIPOINVIO_1_2.TabIndex = 8
        Me.lblTIPOINVIO_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(11, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "Ordinarie"
        '
        'lblTIPOINVIO_0
        '
        Me.lblTIPOINVIO_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTIPOINVIO_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTIPOINVIO_0.Location = New System.Drawing.Point(64, 15)
        Me.lblTIPOINVIO_0.Name = "lblTIPOINVIO_0"
        Me.lblTIPOINVIO_0.Size = New System.Drawing.Size(20, 20)
        Me.lblTIPOINVIO_0.TabIndex = 6
        Me.lblTIPOINVIO_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "UiTabPageDati"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(708, 95)
        Me.UiTabPage1.TabStop = True
        Me.UiTabPage1.Text = "Dati generali e anagrafici modello"
        '
        'stbModello
        '
        Me.stbModello.ImageList = Me.smallImageListStandard
        Me.stbModello.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.LabelCommand2, Me.stbPanelLeftAna, Me.stbPanelLeftTempo})
        Me.stbModello.Location = New System.Drawing.Point(0, 739)
        Me.stbModello.Name = "stbModello"
        Me.stbModello.RightPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.LabelCommand3})
        Me.stbModello.ShowToolTips = False
        Me.stbModello.Size = New System.Drawing.Size(971, 22)
        Me.stbModello.SuperTipComponent.AutoPopDelay = 2000
        Me.stbModello.SuperTipComponent.ImageList = Nothing
        Me.stbModello.TabIndex = 2
        Me.stbModello.UseCompatibleTextRendering = False
        '
        'LabelCommand2
        '
        Me.LabelCommand2.ImageKey = "cambia_Modello.jpg"
        Me.LabelCommand2.Key = "stbPanelLeft"
        Me.LabelCommand2.Name = "LabelCommand2"
        '
        'stbPanelLeftAna
        '
        Me.stbPanelLeftAna.ImageKey = "eu1.jpg"
        Me.stbPanelLeftAna.Key = "stbPanelLeftAna"
        Me.stbPanelLeftAna.Name = "stbPanelLeftAna"
        '
        'stbPanelLeftTempo
        '
        Me.stbPanelLeftTempo.Control = Me.pgbTempo
        Me.stbPanelLeftTempo.ControlWidth = 300
        Me.stbPanelLeftTempo.Key = "stbPanelLeftTempo"
        Me.stbPanelLeftTempo.Name = "stbPanelLeftTempo"
        Me.stbPanelLeftTempo.Visible = False
        '
        'pgbTempo
        '
        Me.pgbTempo.Location = New System.Drawing.Point(48, 5)
        Me.pgbTempo.Name = "pgbTempo"
        Me.pgbTempo.Size = New System.Drawing.Size(300, 14)
        Me.pgbTempo.TabIndex = 6
        Me.pgbTempo.Visible = False
        '
        'LabelCommand3
        '
        Me.LabelCommand3.Key = "stbPanelRight"
        Me.LabelCommand3.Name = "LabelCommand3"
        '
        'stbPanelLeft
        '
        Me.stbPanelLeft.ImageKey = "cambia_Modello.jpg"
        Me.stbPanelLeft.Key = "stbPanelLeft"
        Me.stbPanelLeft.Name = "stbPanelLeft"
        '
        'LabelCommand1
        '
        Me.LabelCommand1.ImageKey = "cambia_Modello.jpg"
        Me.LabelCommand1.Key = "stbPanelLeft"
        Me.LabelCommand1.Name = "stbPanelLeft"
        '
        'FolderBrowserDialogCartellaSingoliFile
        '
        Me.FolderBrowserDialogCartellaSingoliFile.Description = "Seleziona la cartella di destinazione"
        '
        'TimerErroreiClassi
        '
        Me.TimerErroreiClassi.Interval = 1000
        '
        'frmModello
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(971, 761)
        Me.Controls.Add(Me.stbModello)
        Me.Controls.Add(Me.tabModello)
        Me.Controls.Add(Me.TopRebar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmModello"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificazione Unica 2018"
        CType(Me.uiCommandManagerStandard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBarMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBarBottoni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuRighi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.rptcD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageCT.ResumeLayout(False)
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiTabPageD.ResumeLayout(False)
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        CType(Me.grpD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpD.ResumeLayout(False)
        CType(Me.tabModello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabModello.ResumeLayout(False)
        Me.UiTabPageDati.ResumeLayout(False)
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox24.ResumeLayout(False)
        Me.UiGroupBox24.PerformLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.grpTipoModello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTipoModello.ResumeLayout(False)
        Me.grpTipoModello.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
