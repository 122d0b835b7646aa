Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        CType(Me.UiGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox18.SuspendLayout()
        CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox11.SuspendLayout()
        CType(Me.UiGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox14.SuspendLayout()
        Me.UiTabPageG13.SuspendLayout()
        CType(Me.UiGroupBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox21.SuspendLayout()
        CType(Me.UiGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox19.SuspendLayout()
        Me.UiTabPageG14.SuspendLayout()
        CType(Me.UiGroupBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox53.SuspendLayout()
        CType(Me.UiGroupBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox51.SuspendLayout()
        CType(Me.UiGroupBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox50.SuspendLayout()
        CType(Me.UiGroupBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox28.SuspendLayout()
        CType(Me.UiGroupBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox27.SuspendLayout()
        CType(Me.UiGroupBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox25.SuspendLayout()
        Me.UiTabPageG15.SuspendLayout()
        CType(Me.UiGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox24.SuspendLayout()
        CType(Me.UiGroupBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox31.SuspendLayout()
        Me.tabH.SuspendLayout()
        CType(Me.UiTabPageH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageH.SuspendLayout()
        Me.UiTabPageH1.SuspendLayout()
        CType(Me.UiGroupBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox42.SuspendLayout()
        CType(Me.UiGroupBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox40.SuspendLayout()
        CType(Me.UiGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox12.SuspendLayout()
        Me.UiTabPageH2.SuspendLayout()
        CType(Me.UiGroupBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox45.SuspendLayout()
        CType(Me.UiGroupBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox44.SuspendLayout()
        CType(Me.UiGroupBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox43.SuspendLayout()
        Me.UiTabPageH3.SuspendLayout()
        CType(Me.UiGroupBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox48.SuspendLayout()
        CType(Me.UiGroupBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox47.SuspendLayout()
        CType(Me.UiGroupBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox49.SuspendLayout()
        CType(Me.UiGroupBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox46.SuspendLayout()
        Me.tabL.SuspendLayout()
        CType(Me.UiTabPageL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPageL.SuspendLayout()
        Me.UiTabPageL1.SuspendLayout()
        CType(Me.UiGroupBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox59.SuspendLayout()
        CType(Me.UiGroupBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox58.SuspendLayout()
        CType(Me.UiGroupBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox57.SuspendLayout()
        CType(Me.UiGroupBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox56.SuspendLayout()
        CType(Me.UiGroupBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox55.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.UiGroupBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox60.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabCertificazione
        '
        Me.tabCertificazione.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCertificazione.Location = New System.Drawing.Point(0, 0)
        Me.tabCertificazione.Name = "tabCertificazione"
        Me.tabCertificazione.Size = New System.Drawing.Size(876, 723)
        Me.tabCertificazione.TabIndex = 0
        Me.tabCertificazione.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabPercipiente, Me.tabG, Me.tabH, Me.tabL})
        Me.tabCertificazione.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabPercipiente
        '
        Me.tabPercipiente.Controls.Add(Me.grpTIPOINVIO)
        Me.tabPercipiente.Controls.Add(Me.UiGroupBox38)
        Me.tabPercipiente.Controls.Add(Me.UiGroupBox5)
        Me.tabPercipiente.Controls.Add(Me.UiGroupBox4)
        Me.tabPercipiente.Controls.Add(Me.UiGroupBox3)
        Me.tabPercipiente.Key = "tabPercipiente"
        Me.tabPercipiente.Location = New System.Drawing.Point(1, 21)
        Me.tabPercipiente.Name = "tabPercipiente"
        Me.tabPercipiente.Size = New System.Drawing.Size(874, 701)
        Me.tabPercipiente.TabStop = True
        Me.tabPercipiente.Text = "Percipiente"
        '
        'grpTIPOINVIO
        '
        Me.grpTIPOINVIO.BackColor = System.Drawing.Color.Transparent
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO)
        Me.grpTIPOINVIO.Controls.Add(Me.Label266)
        Me.grpTIPOINVIO.Controls.Add(Me.txtPROTOCOLLO_SOST_ANN)
        Me.grpTIPOINVIO.Controls.Add(Me.Label267)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_2)
        Me.grpTIPOINVIO.Controls.Add(Me.optTipoInvio_1)
        Me.grpTIPOINVIO.Location = New System.Drawing.Point(687, 266)
        Me.grpTIPOINVIO.Name = "grpTIPOINVIO"
        Me.grpTIPOINVIO.Size = New System.Drawing.Size(170, 177)
        Me.grpTIPOINVIO.TabIndex = 3
        Me.grpTIPOINVIO.Text = "Tipo di comunicazione"
        Me.grpTIPOINVIO.Visible = False
        Me.grpTIPOINVIO.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtPROTOCOLLO
        '
        Me.txtPROTOCOLLO.FormatString = "000000"
        Me.txtPROTOCOLLO.Location = New System.Drawing.Point(10, 145)
        Me.txtPROTOCOLLO.MaxLength = 6
        Me.txtPROTOCOLLO.Name = "txtPROTOCOLLO"
        Me.txtPROTOCOLLO.Size = New System.Drawing.Size(49, 20)
        Me.txtPROTOCOLLO.TabIndex = 5
        Me.txtPROTOCOLLO.Text = "000000"
        Me.txtPROTOCOLLO.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.txtPROTOCOLLO.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPROTOCOLLO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(6, 129)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(113, 13)
        Me.Label266.TabIndex = 4
        Me.Label266.Text = "Protocollo documento:"
        '
        'txtPROTOCOLLO_SOST_ANN
        '
        Me.txtPROTOCOLLO_SOST_ANN.FormatString = "00000000000000000"
        Me.txtPROTOCOLLO_SOST_ANN.Location = New System.Drawing.Point(9, 102)
        Me.txtPROTOCOLLO_SOST_ANN.MaxLength = 17
        Me.txtPROTOCOLLO_SOST_ANN.Name = "txtPROTOCOLLO_SOST_ANN"
        Me.txtPROTOCOLLO_SOST_ANN.Size = New System.Drawing.Size(120, 20)
        Me.txtPROTOCOLLO_SOST_ANN.TabIndex = 3
        Me.txtPROTOCOLLO_SOST_ANN.Text = "00000000000000000"
        Me.txtPROTOCOLLO_SOST_ANN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPROTOCOLLO_SOST_ANN.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPROTOCOLLO_SOST_ANN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(7, 66)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(157, 33)
        Me.Label267.TabIndex = 2
        Me.Label267.Text = "Protocollo cert.. da sostituire/annullare:"
        '
        'optTipoInvio_2
        '
        Me.optTipoInvio_2.AutoSize = True
        Me.optTipoInvio_2.Location = New System.Drawing.Point(6, 42)
        Me.optTipoInvio_2.Name = "optTipoInvio_2"
        Me.optTipoInvio_2.Size = New System.Drawing.Size(158, 17)
        Me.optTipoInvio_2.TabIndex = 1
        Me.optTipoInvio_2.Text = "Certificazioni di Annullamento"
        Me.optTipoInvio_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'optTipoInvio_1
        '
        Me.optTipoInvio_1.Location = New System.Drawing.Point(6, 19)
        Me.optTipoInvio_1.Name = "optTipoInvio_1"
        Me.optTipoInvio_1.Size = New System.Drawing.Size(151, 17)
        Me.optTipoInvio_1.TabIndex = 0
        Me.optTipoInvio_1.Text = "Certificazioni di Sostituzione"
        Me.optTipoInvio_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox38
        '
        Me.UiGroupBox38.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox38.Controls.Add(Me.cmdQuadroL)
        Me.UiGroupBox38.Controls.Add(Me.chkQuadroL)
        Me.UiGroupBox38.Controls.Add(Me.Label265)
        Me.UiGroupBox38.Controls.Add(Me.txtORDINEINTERNO)
        Me.UiGroupBox38.Controls.Add(Me.cmdQuadroH)
        Me.UiGroupBox38.Controls.Add(Me.cmdQuadroG)
        Me.UiGroupBox38.Controls.Add(Me.chkQuadroH)
        Me.UiGroupBox38.Controls.Add(Me.chkQuadroG)
        Me.UiGroupBox38.Location = New System.Drawing.Point(11, 449)
        Me.UiGroupBox38.Name = "UiGroupBox38"
        Me.UiGroupBox38.Size = New System.Drawing.Size(846, 145)
        Me.UiGroupBox38.TabIndex = 4
        Me.UiGroupBox38.Text = "QUADRI COMPILATI"
        Me.UiGroupBox38.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmdQuadroL
        '
        Me.cmdQuadroL.Enabled = False
        Me.cmdQuadroL.Location = New System.Drawing.Point(282, 105)
        Me.cmdQuadroL.Name = "cmdQuadroL"
        Me.cmdQuadroL.Size = New System.Drawing.Size(244, 21)
        Me.cmdQuadroL.TabIndex = 7
        Me.cmdQuadroL.Text = "Vai al quadro Certif. Redd. - Locaz. Brevi >>"
        Me.cmdQuadroL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkQuadroL
        '
        Me.chkQuadroL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuadroL.Location = New System.Drawing.Point(9, 104)
        Me.chkQuadroL.Name = "chkQuadroL"
        Me.chkQuadroL.Size = New System.Drawing.Size(267, 20)
        Me.chkQuadroL.TabIndex = 6
        Me.chkQuadroL.Text = "Certificazione Redditi - Locazioni Brevi"
        Me.chkQuadroL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(550, 23)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(290, 31)
        Me.Label265.TabIndex = 4
        Me.Label265.Text = "Raggruppamento (campo facoltativo ad uso interno utilizzabile per l'ordinamento de" & _
            "lla stampa dei percipienti)"
        '
        'txtORDINEINTERNO
        '
        Me.txtORDINEINTERNO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtORDINEINTERNO.Location = New System.Drawing.Point(553, 57)
        Me.txtORDINEINTERNO.MaxLength = 100
        Me.txtORDINEINTERNO.Multiline = True
        Me.txtORDINEINTERNO.Name = "txtORDINEINTERNO"
        Me.txtORDINEINTERNO.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtORDINEINTERNO.Size = New System.Drawing.Size(287, 27)
        Me.txtORDINEINTERNO.TabIndex = 5
        Me.txtORDINEINTERNO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmdQuadroH
        '
        Me.cmdQuadroH.Enabled = False
        Me.cmdQuadroH.Location = New System.Drawing.Point(282, 62)
        Me.cmdQuadroH.Name = "cmdQuadroH"
        Me.cmdQuadroH.Size = New System.Drawing.Size(244, 21)
        Me.cmdQuadroH.TabIndex = 3
        Me.cmdQuadroH.Text = "Vai al quadro Lav. Aut. Provv. e Redd. Div. >>"
        Me.cmdQuadroH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdQuadroG
        '
        Me.cmdQuadroG.Enabled = False
        Me.cmdQuadroG.Location = New System.Drawing.Point(282, 19)
        Me.cmdQuadroG.Name = "cmdQuadroG"
        Me.cmdQuadroG.Size = New System.Drawing.Size(244, 21)
        Me.cmdQuadroG.TabIndex = 1
        Me.cmdQuadroG.Text = "Vai al quadro Lav.Dip. e Ass. >>"
        Me.cmdQuadroG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkQuadroH
        '
        Me.chkQuadroH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuadroH.Location = New System.Drawing.Point(9, 61)
        Me.chkQuadroH.Name = "chkQuadroH"
        Me.chkQuadroH.Size = New System.Drawing.Size(267, 20)
        Me.chkQuadroH.TabIndex = 2
        Me.chkQuadroH.Text = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        Me.chkQuadroH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkQuadroG
        '
        Me.chkQuadroG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuadroG.Location = New System.Drawing.Point(9, 19)
        Me.chkQuadroG.Name = "chkQuadroG"
        Me.chkQuadroG.Size = New System.Drawing.Size(267, 20)
        Me.chkQuadroG.TabIndex = 0
        Me.chkQuadroG.Text = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        Me.chkQuadroG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Controls.Add(Me.chkENORESSHUMAKER)
        Me.UiGroupBox5.Controls.Add(Me.Label20)
        Me.UiGroupBox5.Controls.Add(Me.cmbECODICESTATO)
        Me.UiGroupBox5.Controls.Add(Me.Label19)
        Me.UiGroupBox5.Controls.Add(Me.Label18)
        Me.UiGroupBox5.Controls.Add(Me.txtEINDIRIZZO)
        Me.UiGroupBox5.Controls.Add(Me.txtELOCALITA)
        Me.UiGroupBox5.Controls.Add(Me.Label17)
        Me.UiGroupBox5.Controls.Add(Me.txtECF)
        Me.UiGroupBox5.Location = New System.Drawing.Point(11, 336)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(670, 107)
        Me.UiGroupBox5.TabIndex = 2
        Me.UiGroupBox5.Text = "RISERVATO AI PERCIPIENTI ESTERI"
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkENORESSHUMAKER
        '
        Me.chkENORESSHUMAKER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkENORESSHUMAKER.Location = New System.Drawing.Point(359, 58)
        Me.chkENORESSHUMAKER.Name = "chkENORESSHUMAKER"
        Me.chkENORESSHUMAKER.Size = New System.Drawing.Size(92, 43)
        Me.chkENORESSHUMAKER.TabIndex = 6
        Me.chkENORESSHUMAKER.Text = "43 - Non residenti Schumacker"
        Me.chkENORESSHUMAKER.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(457, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "44 - Codice Stato estero"
        '
        'cmbECODICESTATO
        '
        Me.cmbECODICESTATO.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbECODICESTATO.Location = New System.Drawing.Point(457, 71)
        Me.cmbECODICESTATO.Name = "cmbECODICESTATO"
        Me.cmbECODICESTATO.Size = New System.Drawing.Size(207, 20)
        Me.cmbECODICESTATO.TabIndex = 8
        Me.cmbECODICESTATO.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "42 - Via e numero civico"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(219, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "41 - Località di residenza estera"
        '
        'txtEINDIRIZZO
        '
        Me.txtEINDIRIZZO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEINDIRIZZO.Location = New System.Drawing.Point(6, 71)
        Me.txtEINDIRIZZO.MaxLength = 40
        Me.txtEINDIRIZZO.Name = "txtEINDIRIZZO"
        Me.txtEINDIRIZZO.Size = New System.Drawing.Size(347, 20)
        Me.txtEINDIRIZZO.TabIndex = 5
        Me.txtEINDIRIZZO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtELOCALITA
        '
        Me.txtELOCALITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtELOCALITA.Location = New System.Drawing.Point(219, 32)
        Me.txtELOCALITA.MaxLength = 40
        Me.txtELOCALITA.Name = "txtELOCALITA"
        Me.txtELOCALITA.Size = New System.Drawing.Size(364, 20)
        Me.txtELOCALITA.TabIndex = 3
        Me.txtELOCALITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(207, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "40 - Codice di identificazione fiscale estero"
        '
        'txtECF
        '
        Me.txtECF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtECF.Location = New System.Drawing.Point(6, 32)
        Me.txtECF.MaxLength = 16
        Me.txtECF.Name = "txtECF"
        Me.txtECF.Size = New System.Drawing.Size(160, 20)
        Me.txtECF.TabIndex = 1
        Me.txtECF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.Label14)
        Me.UiGroupBox4.Controls.Add(Me.txtRCF)
        Me.UiGroupBox4.Location = New System.Drawing.Point(11, 266)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(670, 64)
        Me.UiGroupBox4.TabIndex = 1
        Me.UiGroupBox4.Text = "DATI RELATIVI AL RAPPRESENTANTE"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "30 - Codice Fiscale"
        '
        'txtRCF
        '
        Me.txtRCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Location = New System.Drawing.Point(6, 32)
        Me.txtRCF.MaxLength = 16
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Size = New System.Drawing.Size(160, 20)
        Me.txtRCF.TabIndex = 1
        Me.txtRCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.cmbCASIDIESCLUSIONE)
        Me.UiGroupBox3.Controls.Add(Me.Label258)
        Me.UiGroupBox3.Controls.Add(Me.UiGroupBox2)
        Me.UiGroupBox3.Controls.Add(Me.UiGroupBox1)
        Me.UiGroupBox3.Controls.Add(Me.cmbEVENTIECCEZ)
        Me.UiGroupBox3.Controls.Add(Me.Label7)
        Me.UiGroupBox3.Controls.Add(Me.cmbCATECORIEPARTICOLARI)
        Me.UiGroupBox3.Controls.Add(Me.Label6)
        Me.UiGroupBox3.Controls.Add(Me.Label5)
        Me.UiGroupBox3.Controls.Add(Me.txtPRNASCITA)
        Me.UiGroupBox3.Controls.Add(Me.Label4)
        Me.UiGroupBox3.Controls.Add(Me.txtCOMUNENASCITA)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Controls.Add(Me.txtDATANASCITA)
        Me.UiGroupBox3.Controls.Add(Me.cmbSESSO)
        Me.UiGroupBox3.Controls.Add(Me.Label2)
        Me.UiGroupBox3.Controls.Add(Me.txtNOME)
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.Label12)
        Me.UiGroupBox3.Controls.Add(Me.txtCOGNOME)
        Me.UiGroupBox3.Controls.Add(Me.txtCF)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Location = New System.Drawing.Point(11, 15)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(846, 245)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "DATI RELATIVI AL DIPENDENTE, PENSIONATO O ALTRO PERCETTORE DELLE SOMME"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbCASIDIESCLUSIONE
        '
        Me.cmbCASIDIESCLUSIONE.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = ""
        UIComboBoxItem1.Value = ""
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "1"
        UIComboBoxItem2.Value = "1"
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "2"
        UIComboBoxItem3.Value = "2"
        Me.cmbCASIDIESCLUSIONE.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3})
        Me.cmbCASIDIESCLUSIONE.Location = New System.Drawing.Point(727, 71)
        Me.cmbCASIDIESCLUSIONE.Name = "cmbCASIDIESCLUSIONE"
        Me.cmbCASIDIESCLUSIONE.Size = New System.Drawing.Size(49, 20)
        Me.cmbCASIDIESCLUSIONE.TabIndex = 19
        Me.cmbCASIDIESCLUSIONE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(700, 42)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(118, 26)
        Me.Label258.TabIndex = 18
        Me.Label258.Text = "10 - Casi di esclusione dalla precompilata"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.Label651)
        Me.UiGroupBox2.Controls.Add(Me.Label13)
        Me.UiGroupBox2.Controls.Add(Me.txtFUSIONECOMUNI2018)
        Me.UiGroupBox2.Controls.Add(Me.txtCODICECOMUNE2018)
        Me.UiGroupBox2.Controls.Add(Me.Label15)
        Me.UiGroupBox2.Controls.Add(Me.txtPR2018)
        Me.UiGroupBox2.Controls.Add(Me.Label16)
        Me.UiGroupBox2.Controls.Add(Me.txtCOMUNE2018)
        Me.UiGroupBox2.Location = New System.Drawing.Point(9, 167)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(685, 64)
        Me.UiGroupBox2.TabIndex = 21
        Me.UiGroupBox2.Text = "DOMICILIO FISCALE ALL’ 1/1/2018"
        Me.UiGroupBox2.TextAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label651
        '
        Me.Label651.AutoSize = True
        Me.Label651.Location = New System.Drawing.Point(550, 16)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(103, 13)
        Me.Label651.TabIndex = 6
        Me.Label651.Text = "27 - Fusione Comuni"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(441, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "26 - Codice Comune"
        '
        'txtFUSIONECOMUNI2018
        '
        Me.txtFUSIONECOMUNI2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFUSIONECOMUNI2018.Location = New System.Drawing.Point(564, 32)
        Me.txtFUSIONECOMUNI2018.MaxLength = 4
        Me.txtFUSIONECOMUNI2018.Name = "txtFUSIONECOMUNI2018"
        Me.txtFUSIONECOMUNI2018.Size = New System.Drawing.Size(73, 20)
        Me.txtFUSIONECOMUNI2018.TabIndex = 7
        Me.txtFUSIONECOMUNI2018.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtFUSIONECOMUNI2018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtCODICECOMUNE2018
        '
        Me.txtCODICECOMUNE2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2018.Location = New System.Drawing.Point(451, 32)
        Me.txtCODICECOMUNE2018.MaxLength = 4
        Me.txtCODICECOMUNE2018.Name = "txtCODICECOMUNE2018"
        Me.txtCODICECOMUNE2018.Size = New System.Drawing.Size(73, 20)
        Me.txtCODICECOMUNE2018.TabIndex = 5
        Me.txtCODICECOMUNE2018.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCODICECOMUNE2018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(362, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "25 - Provincia"
        '
        'txtPR2018
        '
        Me.txtPR2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2018.Location = New System.Drawing.Point(362, 32)
        Me.txtPR2018.MaxLength = 2
        Me.txtPR2018.Name = "txtPR2018"
        Me.txtPR2018.Size = New System.Drawing.Size(73, 20)
        Me.txtPR2018.TabIndex = 3
        Me.txtPR2018.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPR2018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "24 - Comune"
        '
        'txtCOMUNE2018
        '
        Me.txtCOMUNE2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2018.Location = New System.Drawing.Point(6, 32)
        Me.txtCOMUNE2018.MaxLength = 35
        Me.txtCOMUNE2018.Name = "txtCOMUNE2018"
        Me.txtCOMUNE2018.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2018.TabIndex = 1
        Me.txtCOMUNE2018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Label54)
        Me.UiGroupBox1.Controls.Add(Me.txtFUSIONECOMUNI2017)
        Me.UiGroupBox1.Controls.Add(Me.Label11)
        Me.UiGroupBox1.Controls.Add(Me.txtCODICECOMUNE2017)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.txtPR2017)
        Me.UiGroupBox1.Controls.Add(Me.Label10)
        Me.UiGroupBox1.Controls.Add(Me.txtCOMUNE2017)
        Me.UiGroupBox1.Location = New System.Drawing.Point(9, 97)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(685, 64)
        Me.UiGroupBox1.TabIndex = 20
        Me.UiGroupBox1.Text = "DOMICILIO FISCALE ALL’ 1/1/2017"
        Me.UiGroupBox1.TextAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(550, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(103, 13)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "23 - Fusione Comuni"
        '
        'txtFUSIONECOMUNI2017
        '
        Me.txtFUSIONECOMUNI2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFUSIONECOMUNI2017.Location = New System.Drawing.Point(564, 32)
        Me.txtFUSIONECOMUNI2017.MaxLength = 4
        Me.txtFUSIONECOMUNI2017.Name = "txtFUSIONECOMUNI2017"
        Me.txtFUSIONECOMUNI2017.Size = New System.Drawing.Size(73, 20)
        Me.txtFUSIONECOMUNI2017.TabIndex = 9
        Me.txtFUSIONECOMUNI2017.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtFUSIONECOMUNI2017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(441, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "22 - Codice Comune"
        '
        'txtCODICECOMUNE2017
        '
        Me.txtCODICECOMUNE2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2017.Location = New System.Drawing.Point(444, 32)
        Me.txtCODICECOMUNE2017.MaxLength = 4
        Me.txtCODICECOMUNE2017.Name = "txtCODICECOMUNE2017"
        Me.txtCODICECOMUNE2017.Size = New System.Drawing.Size(73, 20)
        Me.txtCODICECOMUNE2017.TabIndex = 5
        Me.txtCODICECOMUNE2017.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCODICECOMUNE2017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(362, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "21 - Provincia"
        '
        'txtPR2017
        '
        Me.txtPR2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2017.Location = New System.Drawing.Point(362, 32)
        Me.txtPR2017.MaxLength = 2
        Me.txtPR2017.Name = "txtPR2017"
        Me.txtPR2017.Size = New System.Drawing.Size(73, 20)
        Me.txtPR2017.TabIndex = 3
        Me.txtPR2017.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPR2017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "20 - Comune"
        '
        'txtCOMUNE2017
        '
        Me.txtCOMUNE2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2017.Location = New System.Drawing.Point(6, 32)
        Me.txtCOMUNE2017.MaxLength = 35
        Me.txtCOMUNE2017.Name = "txtCOMUNE2017"
        Me.txtCOMUNE2017.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2017.TabIndex = 1
        Me.txtCOMUNE2017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmbEVENTIECCEZ
        '
        Me.cmbEVENTIECCEZ.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = ""
        UIComboBoxItem4.Value = "0"
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "1"
        UIComboBoxItem5.Value = "1"
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "2"
        UIComboBoxItem6.Value = "2"
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "3"
        UIComboBoxItem7.Value = "3"
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "4"
        UIComboBoxItem8.Value = "4"
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "6"
        UIComboBoxItem9.Value = "6"
        Me.cmbEVENTIECCEZ.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9})
        Me.cmbEVENTIECCEZ.Location = New System.Drawing.Point(613, 71)
        Me.cmbEVENTIECCEZ.Name = "cmbEVENTIECCEZ"
        Me.cmbEVENTIECCEZ.Size = New System.Drawing.Size(49, 20)
        Me.cmbEVENTIECCEZ.TabIndex = 17
        Me.cmbEVENTIECCEZ.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(586, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "9 - Eventi eccezionali"
        '
        'cmbCATECORIEPARTICOLARI
        '
        Me.cmbCATECORIEPARTICOLARI.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCATECORIEPARTICOLARI.Location = New System.Drawing.Point(471, 71)
        Me.cmbCATECORIEPARTICOLARI.Name = "cmbCATECORIEPARTICOLARI"
        Me.cmbCATECORIEPARTICOLARI.Size = New System.Drawing.Size(112, 20)
        Me.cmbCATECORIEPARTICOLARI.TabIndex = 15
        Me.cmbCATECORIEPARTICOLARI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(468, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "8 - Categorie particolari"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(392, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "7 - Prov. nasc."
        '
        'txtPRNASCITA
        '
        Me.txtPRNASCITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPRNASCITA.Location = New System.Drawing.Point(392, 71)
        Me.txtPRNASCITA.MaxLength = 2
        Me.txtPRNASCITA.Name = "txtPRNASCITA"
        Me.txtPRNASCITA.Size = New System.Drawing.Size(73, 20)
        Me.txtPRNASCITA.TabIndex = 13
        Me.txtPRNASCITA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPRNASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(202, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "6 - Comune (o Stato estero) di nascita"
        '
        'txtCOMUNENASCITA
        '
        Me.txtCOMUNENASCITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNENASCITA.Location = New System.Drawing.Point(202, 71)
        Me.txtCOMUNENASCITA.MaxLength = 35
        Me.txtCOMUNENASCITA.Name = "txtCOMUNENASCITA"
        Me.txtCOMUNENASCITA.Size = New System.Drawing.Size(184, 20)
        Me.txtCOMUNENASCITA.TabIndex = 11
        Me.txtCOMUNENASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "5 - Data di nascita"
        '
        'txtDATANASCITA
        '
        Me.txtDATANASCITA.Location = New System.Drawing.Point(97, 71)
        Me.txtDATANASCITA.Mask = "00/00/0000"
        Me.txtDATANASCITA.MaxLength = 10
        Me.txtDATANASCITA.Name = "txtDATANASCITA"
        Me.txtDATANASCITA.Numeric = True
        Me.txtDATANASCITA.Size = New System.Drawing.Size(99, 20)
        Me.txtDATANASCITA.TabIndex = 9
        Me.txtDATANASCITA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDATANASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmbSESSO
        '
        Me.cmbSESSO.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = ""
        UIComboBoxItem10.Value = ""
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "M"
        UIComboBoxItem11.Value = "M"
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "F"
        UIComboBoxItem12.Value = "F"
        Me.cmbSESSO.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12})
        Me.cmbSESSO.Location = New System.Drawing.Point(9, 71)
        Me.cmbSESSO.Name = "cmbSESSO"
        Me.cmbSESSO.Size = New System.Drawing.Size(49, 20)
        Me.cmbSESSO.TabIndex = 7
        Me.cmbSESSO.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "4 - Sesso (M o F)"
        '
        'txtNOME
        '
        Me.txtNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNOME.Location = New System.Drawing.Point(418, 32)
        Me.txtNOME.MaxLength = 20
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 5
        Me.txtNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(415, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "3 - Nome"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "1 - Codice Fiscale"
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOGNOME.Location = New System.Drawing.Point(172, 32)
        Me.txtCOGNOME.MaxLength = 24
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 3
        Me.txtCOGNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtCF
        '
        Me.txtCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Location = New System.Drawing.Point(6, 32)
        Me.txtCF.MaxLength = 16
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCF.TabIndex = 1
        Me.txtCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(169, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "2 - Cognome o Denominazione"
        '
        'tabG
        '
        Me.tabG.Controls.Add(Me.UiTabPageG)
        Me.tabG.Key = "tabG"
        Me.tabG.Location = New System.Drawing.Point(1, 21)
        Me.tabG.Name = "tabG"
        Me.tabG.Size = New System.Drawing.Size(874, 701)
        Me.tabG.TabStop = True
        Me.tabG.Text = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        '
        'UiTabPageG
        '
        Me.UiTabPageG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiTabPageG.Location = New System.Drawing.Point(1, 2)
        Me.UiTabPageG.MultiLine = True
        Me.UiTabPageG.Name = "UiTabPageG"
        Me.UiTabPageG.Size = New System.Drawing.Size(870, 695)
        Me.UiTabPageG.TabIndex = 0
        Me.UiTabPageG.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageG1, Me.UiTabPageG2, Me.UiTabPageG3, Me.UiTabPageG4, Me.UiTabPageG5, Me.UiTabPageG6, Me.UiTabPageG7, Me.UiTabPageG8, Me.UiTabPageG9, Me.UiTabPageG10, Me.UiTabPageG11, Me.UiTabPageG12, Me.UiTabPageG13, Me.UiTabPageG14, Me.UiTabPageG15})
        Me.UiTabPageG.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPageG1
        '
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox9)
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox7)
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox41)
        Me.UiTabPageG1.Key = "UiTabPageG1"
        Me.UiTabPageG1.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG1.Name = "UiTabPageG1"
        Me.UiTabPageG1.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG1.TabStop = True
        Me.UiTabPageG1.Text = "DATI FISCALI pag.1"
        '
        'UiGroupBox9
        '
        Me.UiGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox9.Controls.Add(Me.txtDB001036)
        Me.UiGroupBox9.Controls.Add(Me.Label48)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001035)
        Me.UiGroupBox9.Controls.Add(Me.Label47)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001032)
        Me.UiGroupBox9.Controls.Add(Me.Label46)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001029)
        Me.UiGroupBox9.Controls.Add(Me.Label319)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001028)
        Me.UiGroupBox9.Controls.Add(Me.Label318)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001024)
        Me.UiGroupBox9.Controls.Add(Me.Label317)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001023)
        Me.UiGroupBox9.Controls.Add(Me.Label316)
        Me.UiGroupBox9.Controls.Add(Me.Label42)
        Me.UiGroupBox9.Controls.Add(Me.Label41)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001034)
        Me.UiGroupBox9.Controls.Add(Me.Label40)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001033)
        Me.UiGroupBox9.Controls.Add(Me.Label39)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001031)
        Me.UiGroupBox9.Controls.Add(Me.Label38)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001030)
        Me.UiGroupBox9.Controls.Add(Me.Label37)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001027)
        Me.UiGroupBox9.Controls.Add(Me.Label36)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001026)
        Me.UiGroupBox9.Controls.Add(Me.Label35)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001025)
        Me.UiGroupBox9.Controls.Add(Me.Label34)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001022)
        Me.UiGroupBox9.Controls.Add(Me.Label33)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001021)
        Me.UiGroupBox9.Controls.Add(Me.Label32)
        Me.UiGroupBox9.Location = New System.Drawing.Point(7, 200)
        Me.UiGroupBox9.Name = "UiGroupBox9"
        Me.UiGroupBox9.Size = New System.Drawing.Size(844, 266)
        Me.UiGroupBox9.TabIndex = 2
        Me.UiGroupBox9.Text = "RITENUTE"
        Me.UiGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDB001036
        '
        Me.txtDB001036.DecimalDigits = 2
        Me.txtDB001036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
