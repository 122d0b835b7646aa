<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestioneModello
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UIComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem20 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestioneModello))
        Me.UiGroupBox8 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cmbEVENTIECCEZIONALI = New Janus.Windows.EditControls.UIComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.optTipoInvio_1_2 = New Janus.Windows.EditControls.UIRadioButton()
        Me.optTipoInvio_0 = New Janus.Windows.EditControls.UIRadioButton()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtINTCF = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtCODICESEDE = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCODICEATTIVITA = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.grpPerosnaGiuridica = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtRS = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grpPerosnaFisica = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtNOME = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtCOGNOME = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.optPersona2 = New Janus.Windows.EditControls.UIRadioButton()
        Me.optPersona1 = New Janus.Windows.EditControls.UIRadioButton()
        Me.txtTEL_FAX = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtEMAIL = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCF = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtRCFRS = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRNOME = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtRCOGNOME = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.cmbRCODICECARICA = New Janus.Windows.EditControls.UIComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtRCF = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdModello = New Janus.Windows.EditControls.UIButton()
        Me.cmdCambioAzienda = New Janus.Windows.EditControls.UIButton()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.txtINDIRIZZO = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtCAP = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.txtPR = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCOMUNE = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox8.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.grpPerosnaGiuridica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPerosnaGiuridica.SuspendLayout()
        CType(Me.grpPerosnaFisica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPerosnaFisica.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.Controls.Add(Me.cmbEVENTIECCEZIONALI)
        Me.UiGroupBox8.Controls.Add(Me.Label11)
        Me.UiGroupBox8.Controls.Add(Me.optTipoInvio_1_2)
        Me.UiGroupBox8.Controls.Add(Me.optTipoInvio_0)
        Me.UiGroupBox8.Location = New System.Drawing.Point(653, 12)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Size = New System.Drawing.Size(180, 118)
        Me.UiGroupBox8.TabIndex = 4
        Me.UiGroupBox8.Text = "Tipo di comunicazione"
        Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbEVENTIECCEZIONALI
        '
        Me.cmbEVENTIECCEZIONALI.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem17.FormatStyle.Alpha = 0
        UIComboBoxItem17.IsSeparator = False
        UIComboBoxItem17.Text = ""
        UIComboBoxItem17.Value = 0
        UIComboBoxItem18.FormatStyle.Alpha = 0
        UIComboBoxItem18.IsSeparator = False
        UIComboBoxItem18.Text = "Tipo 1"
        UIComboBoxItem18.Value = 1
        UIComboBoxItem19.FormatStyle.Alpha = 0
        UIComboBoxItem19.IsSeparator = False
        UIComboBoxItem19.Text = "Tipo 3"
        UIComboBoxItem19.Value = 3
        UIComboBoxItem20.FormatStyle.Alpha = 0
        UIComboBoxItem20.IsSeparator = False
        UIComboBoxItem20.Text = "Tipo 8"
        UIComboBoxItem20.Value = 8
        Me.cmbEVENTIECCEZIONALI.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem17, UIComboBoxItem18, UIComboBoxItem19, UIComboBoxItem20})
        Me.cmbEVENTIECCEZIONALI.Location = New System.Drawing.Point(105, 81)
        Me.cmbEVENTIECCEZIONALI.Name = "cmbEVENTIECCEZIONALI"
        Me.cmbEVENTIECCEZIONALI.Size = New System.Drawing.Size(63, 20)
        Me.cmbEVENTIECCEZIONALI.TabIndex = 7
        Me.cmbEVENTIECCEZIONALI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Eventi eccezionali"
        '
        'optTipoInvio_1_2
        '
        Me.optTipoInvio_1_2.Location = New System.Drawing.Point(6, 39)
        Me.optTipoInvio_1_2.Name = "optTipoInvio_1_2"
        Me.optTipoInvio_1_2.Size = New System.Drawing.Size(158, 43)
        Me.optTipoInvio_1_2.TabIndex = 1
        Me.optTipoInvio_1_2.Text = "Certificazioni di Sostituzione o Annullamento"
        Me.optTipoInvio_1_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'optTipoInvio_0
        '
        Me.optTipoInvio_0.AutoSize = True
        Me.optTipoInvio_0.Checked = True
        Me.optTipoInvio_0.Location = New System.Drawing.Point(6, 19)
        Me.optTipoInvio_0.Name = "optTipoInvio_0"
        Me.optTipoInvio_0.Size = New System.Drawing.Size(125, 17)
        Me.optTipoInvio_0.TabIndex = 0
        Me.optTipoInvio_0.TabStop = True
        Me.optTipoInvio_0.Text = "Certificazioni Ordinarie"
        Me.optTipoInvio_0.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.txtINTCF)
        Me.UiGroupBox1.Location = New System.Drawing.Point(13, 477)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(633, 50)
        Me.UiGroupBox1.TabIndex = 3
        Me.UiGroupBox1.Text = "Codice fiscale dell'intermediario"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtINTCF
        '
        Me.txtINTCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINTCF.Location = New System.Drawing.Point(9, 19)
        Me.txtINTCF.MaxLength = 16
        Me.txtINTCF.Name = "txtINTCF"
        Me.txtINTCF.Size = New System.Drawing.Size(160, 20)
        Me.txtINTCF.TabIndex = 0
        Me.txtINTCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.txtCODICESEDE)
        Me.UiGroupBox2.Controls.Add(Me.Label4)
        Me.UiGroupBox2.Controls.Add(Me.Label2)
        Me.UiGroupBox2.Controls.Add(Me.txtCODICEATTIVITA)
        Me.UiGroupBox2.Controls.Add(Me.grpPerosnaGiuridica)
        Me.UiGroupBox2.Controls.Add(Me.grpPerosnaFisica)
        Me.UiGroupBox2.Controls.Add(Me.optPersona2)
        Me.UiGroupBox2.Controls.Add(Me.optPersona1)
        Me.UiGroupBox2.Controls.Add(Me.txtTEL_FAX)
        Me.UiGroupBox2.Controls.Add(Me.txtEMAIL)
        Me.UiGroupBox2.Controls.Add(Me.Label5)
        Me.UiGroupBox2.Controls.Add(Me.Label3)
        Me.UiGroupBox2.Controls.Add(Me.txtCF)
        Me.UiGroupBox2.Controls.Add(Me.Label1)
        Me.UiGroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(634, 232)
        Me.UiGroupBox2.TabIndex = 0
        Me.UiGroupBox2.Text = "Dati relativi al sostituto"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtCODICESEDE
        '
        Me.txtCODICESEDE.FormatString = "000"
        Me.txtCODICESEDE.Location = New System.Drawing.Point(593, 42)
        Me.txtCODICESEDE.MaxLength = 6
        Me.txtCODICESEDE.Name = "txtCODICESEDE"
        Me.txtCODICESEDE.Size = New System.Drawing.Size(29, 20)
        Me.txtCODICESEDE.TabIndex = 6
        Me.txtCODICESEDE.Text = "001"
        Me.txtCODICESEDE.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCODICESEDE.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtCODICESEDE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(499, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Progressivo sede"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(382, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Codice attività"
        '
        'txtCODICEATTIVITA
        '
        Me.txtCODICEATTIVITA.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        Me.txtCODICEATTIVITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICEATTIVITA.Location = New System.Drawing.Point(467, 15)
        Me.txtCODICEATTIVITA.MaxLength = 14
        Me.txtCODICEATTIVITA.Name = "txtCODICEATTIVITA"
        Me.txtCODICEATTIVITA.Size = New System.Drawing.Size(155, 20)
        Me.txtCODICEATTIVITA.TabIndex = 4
        Me.txtCODICEATTIVITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'grpPerosnaGiuridica
        '
        Me.grpPerosnaGiuridica.Controls.Add(Me.txtRS)
        Me.grpPerosnaGiuridica.Controls.Add(Me.Label10)
        Me.grpPerosnaGiuridica.Location = New System.Drawing.Point(9, 165)
        Me.grpPerosnaGiuridica.Name = "grpPerosnaGiuridica"
        Me.grpPerosnaGiuridica.Size = New System.Drawing.Size(615, 50)
        Me.grpPerosnaGiuridica.TabIndex = 14
        Me.grpPerosnaGiuridica.Text = "Denominazione/Ragione Sociale:"
        Me.grpPerosnaGiuridica.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtRS
        '
        Me.txtRS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRS.Location = New System.Drawing.Point(6, 19)
        Me.txtRS.MaxLength = 60
        Me.txtRS.Name = "txtRS"
        Me.txtRS.Size = New System.Drawing.Size(600, 20)
        Me.txtRS.TabIndex = 0
        Me.txtRS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 13)
        Me.Label10.TabIndex = 1
        '
        'grpPerosnaFisica
        '
        Me.grpPerosnaFisica.Controls.Add(Me.txtNOME)
        Me.grpPerosnaFisica.Controls.Add(Me.txtCOGNOME)
        Me.grpPerosnaFisica.Location = New System.Drawing.Point(9, 109)
        Me.grpPerosnaFisica.Name = "grpPerosnaFisica"
        Me.grpPerosnaFisica.Size = New System.Drawing.Size(615, 50)
        Me.grpPerosnaFisica.TabIndex = 13
        Me.grpPerosnaFisica.Text = "Cognome e Nome"
        Me.grpPerosnaFisica.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtNOME
        '
        Me.txtNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNOME.Location = New System.Drawing.Point(252, 19)
        Me.txtNOME.MaxLength = 20
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 1
        Me.txtNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOGNOME.Location = New System.Drawing.Point(6, 19)
        Me.txtCOGNOME.MaxLength = 24
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 0
        Me.txtCOGNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'optPersona2
        '
        Me.optPersona2.Location = New System.Drawing.Point(113, 88)
        Me.optPersona2.Name = "optPersona2"
        Me.optPersona2.Size = New System.Drawing.Size(198, 15)
        Me.optPersona2.TabIndex = 12
        Me.optPersona2.Text = "Soggetto diverso da persona fisica"
        Me.optPersona2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'optPersona1
        '
        Me.optPersona1.Checked = True
        Me.optPersona1.Location = New System.Drawing.Point(9, 88)
        Me.optPersona1.Name = "optPersona1"
        Me.optPersona1.Size = New System.Drawing.Size(98, 15)
        Me.optPersona1.TabIndex = 11
        Me.optPersona1.TabStop = True
        Me.optPersona1.Text = "Persona Fisica"
        Me.optPersona1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtTEL_FAX
        '
        Me.txtTEL_FAX.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTEL_FAX.Location = New System.Drawing.Point(356, 62)
        Me.txtTEL_FAX.MaxLength = 12
        Me.txtTEL_FAX.Name = "txtTEL_FAX"
        Me.txtTEL_FAX.Size = New System.Drawing.Size(120, 20)
        Me.txtTEL_FAX.TabIndex = 10
        Me.txtTEL_FAX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtEMAIL
        '
        Me.txtEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtEMAIL.Location = New System.Drawing.Point(9, 62)
        Me.txtEMAIL.MaxLength = 100
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Size = New System.Drawing.Size(341, 20)
        Me.txtEMAIL.TabIndex = 8
        Me.txtEMAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(353, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Telefono o fax"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Indirizzo di posta elettronica"
        '
        'txtCF
        '
        Me.txtCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Location = New System.Drawing.Point(108, 15)
        Me.txtCF.MaxLength = 16
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCF.TabIndex = 1
        Me.txtCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CODICE FISCALE:"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.txtRCFRS)
        Me.UiGroupBox3.Controls.Add(Me.Label16)
        Me.UiGroupBox3.Controls.Add(Me.Label14)
        Me.UiGroupBox3.Controls.Add(Me.Label13)
        Me.UiGroupBox3.Controls.Add(Me.txtRNOME)
        Me.UiGroupBox3.Controls.Add(Me.txtRCOGNOME)
        Me.UiGroupBox3.Controls.Add(Me.cmbRCODICECARICA)
        Me.UiGroupBox3.Controls.Add(Me.Label26)
        Me.UiGroupBox3.Controls.Add(Me.txtRCF)
        Me.UiGroupBox3.Controls.Add(Me.Label12)
        Me.UiGroupBox3.Location = New System.Drawing.Point(13, 366)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(633, 105)
        Me.UiGroupBox3.TabIndex = 2
        Me.UiGroupBox3.Text = "Dati relativi al rappresentante firmatario della comunicazione"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtRCFRS
        '
        Me.txtRCFRS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCFRS.Location = New System.Drawing.Point(491, 72)
        Me.txtRCFRS.MaxLength = 11
        Me.txtRCFRS.Name = "txtRCFRS"
        Me.txtRCFRS.Size = New System.Drawing.Size(110, 20)
        Me.txtRCFRS.TabIndex = 9
        Me.txtRCFRS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(458, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(165, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Cod. Fisc. soc. o ente dichiarante"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Cognome"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(255, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Nome"
        '
        'txtRNOME
        '
        Me.txtRNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRNOME.Location = New System.Drawing.Point(255, 72)
        Me.txtRNOME.MaxLength = 20
        Me.txtRNOME.Name = "txtRNOME"
        Me.txtRNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtRNOME.TabIndex = 7
        Me.txtRNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtRCOGNOME
        '
        Me.txtRCOGNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCOGNOME.Location = New System.Drawing.Point(9, 72)
        Me.txtRCOGNOME.MaxLength = 24
        Me.txtRCOGNOME.Name = "txtRCOGNOME"
        Me.txtRCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtRCOGNOME.TabIndex = 5
        Me.txtRCOGNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmbRCODICECARICA
        '
        Me.cmbRCODICECARICA.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbRCODICECARICA.Location = New System.Drawing.Point(175, 32)
        Me.cmbRCODICECARICA.Name = "cmbRCODICECARICA"
        Me.cmbRCODICECARICA.Size = New System.Drawing.Size(446, 20)
        Me.cmbRCODICECARICA.TabIndex = 3
        Me.cmbRCODICECARICA.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(172, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Codice carica:"
        '
        'txtRCF
        '
        Me.txtRCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Location = New System.Drawing.Point(9, 32)
        Me.txtRCF.MaxLength = 16
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Size = New System.Drawing.Size(160, 20)
        Me.txtRCF.TabIndex = 2
        Me.txtRCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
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
        'cmdModello
        '
        Me.cmdModello.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModello.Image = CType(resources.GetObject("cmdModello.Image"), System.Drawing.Image)
        Me.cmdModello.Location = New System.Drawing.Point(653, 450)
        Me.cmdModello.Name = "cmdModello"
        Me.cmdModello.Size = New System.Drawing.Size(180, 36)
        Me.cmdModello.TabIndex = 5
        Me.cmdModello.Text = "Modello"
        Me.cmdModello.ToolTipText = "Gestione modello"
        Me.cmdModello.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdCambioAzienda
        '
        Me.cmdCambioAzienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCambioAzienda.Image = CType(resources.GetObject("cmdCambioAzienda.Image"), System.Drawing.Image)
        Me.cmdCambioAzienda.Location = New System.Drawing.Point(652, 492)
        Me.cmdCambioAzienda.Name = "cmdCambioAzienda"
        Me.cmdCambioAzienda.Size = New System.Drawing.Size(181, 36)
        Me.cmdCambioAzienda.TabIndex = 6
        Me.cmdCambioAzienda.Text = "Elenco Aziende"
        Me.cmdCambioAzienda.ToolTipText = "Elenco Aziende"
        Me.cmdCambioAzienda.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.txtINDIRIZZO)
        Me.UiGroupBox4.Controls.Add(Me.txtCAP)
        Me.UiGroupBox4.Controls.Add(Me.txtPR)
        Me.UiGroupBox4.Controls.Add(Me.Label9)
        Me.UiGroupBox4.Controls.Add(Me.Label8)
        Me.UiGroupBox4.Controls.Add(Me.Label7)
        Me.UiGroupBox4.Controls.Add(Me.Label6)
        Me.UiGroupBox4.Controls.Add(Me.txtCOMUNE)
        Me.UiGroupBox4.Location = New System.Drawing.Point(12, 250)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(634, 110)
        Me.UiGroupBox4.TabIndex = 1
        Me.UiGroupBox4.Text = "Residenza fiscale"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtINDIRIZZO
        '
        Me.txtINDIRIZZO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtINDIRIZZO.Location = New System.Drawing.Point(10, 74)
        Me.txtINDIRIZZO.MaxLength = 35
        Me.txtINDIRIZZO.Name = "txtINDIRIZZO"
        Me.txtINDIRIZZO.Size = New System.Drawing.Size(350, 20)
        Me.txtINDIRIZZO.TabIndex = 7
        Me.txtINDIRIZZO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtCAP
        '
        Me.txtCAP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCAP.Location = New System.Drawing.Point(450, 35)
        Me.txtCAP.MaxLength = 5
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Size = New System.Drawing.Size(50, 20)
        Me.txtCAP.TabIndex = 5
        Me.txtCAP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCAP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtPR
        '
        Me.txtPR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR.Location = New System.Drawing.Point(416, 35)
        Me.txtPR.MaxLength = 2
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Size = New System.Drawing.Size(28, 20)
        Me.txtPR.TabIndex = 3
        Me.txtPR.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPR.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Comune"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(424, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Pr."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(462, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Cap"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Via e numero civico"
        '
        'txtCOMUNE
        '
        Me.txtCOMUNE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE.Location = New System.Drawing.Point(10, 35)
        Me.txtCOMUNE.MaxLength = 40
        Me.txtCOMUNE.Name = "txtCOMUNE"
        Me.txtCOMUNE.Size = New System.Drawing.Size(400, 20)
        Me.txtCOMUNE.TabIndex = 1
        Me.txtCOMUNE.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'frmGestioneModello
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(853, 551)
        Me.Controls.Add(Me.UiGroupBox4)
        Me.Controls.Add(Me.cmdModello)
        Me.Controls.Add(Me.cmdCambioAzienda)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGestioneModello"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificazione Unica 2018 - Dati Sostituto"
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.grpPerosnaGiuridica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPerosnaGiuridica.ResumeLayout(False)
        Me.grpPerosnaGiuridica.PerformLayout()
        CType(Me.grpPerosnaFisica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPerosnaFisica.ResumeLayout(False)
        Me.grpPerosnaFisica.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtRNOME As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtRCOGNOME As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cmbRCODICECARICA As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtRCF As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents grpPerosnaGiuridica As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtRS As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents grpPerosnaFisica As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtNOME As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCOGNOME As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents optPersona2 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optPersona1 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents txtTEL_FAX As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtEMAIL As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCF As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox8 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents optTipoInvio_1_2 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optTipoInvio_0 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents txtRCFRS As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmdModello As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCambioAzienda As Janus.Windows.EditControls.UIButton
    Friend WithEvents txtINTCF As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCODICESEDE As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCODICEATTIVITA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtCOMUNE As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtINDIRIZZO As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtCAP As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtPR As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbEVENTIECCEZIONALI As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
