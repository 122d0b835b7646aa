Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.UiGroupBox47.Size = New System.Drawing.Size(844, 132)
        Me.UiGroupBox47.TabIndex = 1
        Me.UiGroupBox47.Text = "Somme liquidate a seguito di pignoramento presso terzi"
        Me.UiGroupBox47.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP2
        '
        'UiGroupBox49
        '
        Me.UiGroupBox49.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox49.Controls.Add(Me.txtAU001107)
        Me.UiGroupBox49.Controls.Add(Me.txtAU001108)
        Me.UiGroupBox49.Controls.Add(Me.Label517)
        Me.UiGroupBox49.Controls.Add(Me.Label295)
        Me.UiGroupBox49.Controls.Add(Me.txtAU001106)
        Me.UiGroupBox49.Controls.Add(Me.Label296)
        Me.UiGroupBox49.Controls.Add(Me.Label297)
        Me.UiGroupBox49.Controls.Add(Me.txtAU001105)
        Me.UiGroupBox49.Location = New System.Drawing.Point(9, 61)
        Me.UiGroupBox49.Name = "UiGroupBox49"
        Me.UiGroupBox49.Size = New System.Drawing.Size(829, 63)
        Me.UiGroupBox49.TabIndex = 8
        Me.UiGroupBox49.Text = "Riservata al soggetto erogatore delle somme"
        Me.UiGroupBox49.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP2
        '
        'txtAU001107
        '
        Me.txtAU001107.DecimalDigits = 2
        Me.txtAU001107.Location = New System.Drawing.Point(387, 35)
        Me.txtAU001107.Name = "txtAU001107"
        Me.txtAU001107.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001107.TabIndex = 5
        Me.txtAU001107.Text = "0,00"
        Me.txtAU001107.Value = 0.0R
        Me.txtAU001107.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001107.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtAU001108
        '
        Me.txtAU001108.DecimalDigits = 2
        Me.txtAU001108.Location = New System.Drawing.Point(564, 35)
        Me.txtAU001108.Name = "txtAU001108"
        Me.txtAU001108.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001108.TabIndex = 7
        Me.txtAU001108.Text = "0,00"
        Me.txtAU001108.Value = 0.0R
        Me.txtAU001108.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001108.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.Transparent
        Me.Label517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.Location = New System.Drawing.Point(564, 16)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(170, 18)
        Me.Label517.TabIndex = 6
        Me.Label517.Text = "108 - Somme erogate non tassate"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(387, 16)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(170, 18)
        Me.Label295.TabIndex = 4
        Me.Label295.Text = "107 - Ritenute operate"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001106
        '
        Me.txtAU001106.DecimalDigits = 2
        Me.txtAU001106.Location = New System.Drawing.Point(210, 35)
        Me.txtAU001106.Name = "txtAU001106"
        Me.txtAU001106.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001106.TabIndex = 3
        Me.txtAU001106.Text = "0,00"
        Me.txtAU001106.Value = 0.0R
        Me.txtAU001106.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001106.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(210, 16)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(170, 18)
        Me.Label296.TabIndex = 2
        Me.Label296.Text = "106 - Somme erogate"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(6, 16)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(194, 16)
        Me.Label297.TabIndex = 0
        Me.Label297.Text = "105 - Codice fiscale debitore principale"
        '
        'txtAU001105
        '
        Me.txtAU001105.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001105.Location = New System.Drawing.Point(12, 35)
        Me.txtAU001105.MaxLength = 16
        Me.txtAU001105.Name = "txtAU001105"
        Me.txtAU001105.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001105.TabIndex = 1
        Me.txtAU001105.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtAU001104
        '
        Me.txtAU001104.DecimalDigits = 2
        Me.txtAU001104.Location = New System.Drawing.Point(561, 35)
        Me.txtAU001104.Name = "txtAU001104"
        Me.txtAU001104.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001104.TabIndex = 7
        Me.txtAU001104.Text = "0,00"
        Me.txtAU001104.Value = 0.0R
        Me.txtAU001104.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001104.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(561, 16)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(170, 18)
        Me.Label84.TabIndex = 6
        Me.Label84.Text = "104 - Somme erogate non tassate"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001103
        '
        Me.txtAU001103.DecimalDigits = 2
        Me.txtAU001103.Location = New System.Drawing.Point(384, 35)
        Me.txtAU001103.Name = "txtAU001103"
        Me.txtAU001103.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001103.TabIndex = 5
        Me.txtAU001103.Text = "0,00"
        Me.txtAU001103.Value = 0.0R
        Me.txtAU001103.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001103.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(384, 16)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(170, 18)
        Me.Label294.TabIndex = 4
        Me.Label294.Text = "103 - Ritenute operate"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001102
        '
        Me.txtAU001102.DecimalDigits = 2
        Me.txtAU001102.Location = New System.Drawing.Point(207, 35)
        Me.txtAU001102.Name = "txtAU001102"
        Me.txtAU001102.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001102.TabIndex = 3
        Me.txtAU001102.Text = "0,00"
        Me.txtAU001102.Value = 0.0R
        Me.txtAU001102.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtAU001102.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(207, 16)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(170, 18)
        Me.Label293.TabIndex = 2
        Me.Label293.Text = "102 - Somme erogate"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(3, 16)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(194, 16)
        Me.Label292.TabIndex = 0
        Me.Label292.Text = "101 - Codice fiscale debitore principale"
        '
        'txtAU001101
        '
        Me.txtAU001101.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001101.Location = New System.Drawing.Point(9, 35)
        Me.txtAU001101.MaxLength = 16
        Me.txtAU001101.Name = "txtAU001101"
        Me.txtAU001101.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001101.TabIndex = 1
        Me.txtAU001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'UiGroupBox46
        '
        Me.UiGroupBox46.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox46.Controls.Add(Me.Label291)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001073)
        Me.UiGroupBox46.Controls.Add(Me.Label290)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001072)
        Me.UiGroupBox46.Controls.Add(Me.Label289)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001071)
        Me.UiGroupBox46.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox46.Name = "UiGroupBox46"
        Me.UiGroupBox46.Size = New System.Drawing.Size(844, 72)
        Me.UiGroupBox46.TabIndex = 0
        Me.UiGroupBox46.Text = "Casi particolari Operazioni straordinarie"
        Me.UiGroupBox46.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP2
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(373, 16)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(163, 27)
        Me.Label291.TabIndex = 4
        Me.Label291.Text = "73 - Codice fiscale (sezione indennità di esproprio)"
        '
        'txtAU001073
        '
        Me.txtAU001073.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001073.Location = New System.Drawing.Point(376, 46)
        Me.txtAU001073.MaxLength = 16
        Me.txtAU001073.Name = "txtAU001073"
        Me.txtAU001073.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001073.TabIndex = 5
        Me.txtAU001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(190, 16)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(163, 27)
        Me.Label290.TabIndex = 2
        Me.Label290.Text = "72 - Codice fiscale (sezione pignoramento presso terzi)"
        '
        'txtAU001072
        '
        Me.txtAU001072.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001072.Location = New System.Drawing.Point(193, 46)
        Me.txtAU001072.MaxLength = 16
        Me.txtAU001072.Name = "txtAU001072"
        Me.txtAU001072.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001072.TabIndex = 3
        Me.txtAU001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(6, 16)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(178, 27)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "71 - Codice fiscale (sezione lavoro autonomo e redditi diversi)"
        '
        'txtAU001071
        '
        Me.txtAU001071.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001071.Location = New System.Drawing.Point(6, 46)
        Me.txtAU001071.MaxLength = 16
        Me.txtAU001071.Name = "txtAU001071"
        Me.txtAU001071.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001071.TabIndex = 1
        Me.txtAU001071.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'tabL
        '
        Me.tabL.Controls.Add(Me.UiTabPageL)
        Me.tabL.Key = "tabL"
        Me.tabL.Location = New System.Drawing.Point(1, 21)
        Me.tabL.Name = "tabL"
        Me.tabL.Size = New System.Drawing.Size(874, 701)
        Me.tabL.TabStop = True
        Me.tabL.Text = "Certificazione Redditi - Locazioni Brevi"
        '
        'UiTabPageL
        '
        Me.UiTabPageL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiTabPageL.Location = New System.Drawing.Point(-1, 3)
        Me.UiTabPageL.Name = "UiTabPageL"
        Me.UiTabPageL.Size = New System.Drawing.Size(872, 695)
        Me.UiTabPageL.TabIndex = 0
        Me.UiTabPageL.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageL1, Me.UiTabPage1})
        Me.UiTabPageL.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPageL1
        '
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox59)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox58)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox57)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox56)
        Me.UiTabPageL1.Controls.Add(Me.UiGroupBox55)
        Me.UiTabPageL1.Key = "UiTabPageL1"
        Me.UiTabPageL1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageL1.Name = "UiTabPageL1"
        Me.UiTabPageL1.Size = New System.Drawing.Size(870, 673)
        Me.UiTabPageL1.TabStop = True
        Me.UiTabPageL1.Text = "Pagina 1"
        '
        'UiGroupBox59
        '
        Me.UiGroupBox59.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox59.Controls.Add(Me.chkLB001316)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001315)
        Me.UiGroupBox59.Controls.Add(Me.Label739)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001314)
        Me.UiGroupBox59.Controls.Add(Me.Label740)
        Me.UiGroupBox59.Controls.Add(Me.Label741)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001313)
        Me.UiGroupBox59.Controls.Add(Me.Label742)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001312)
        Me.UiGroupBox59.Controls.Add(Me.Label743)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001311)
        Me.UiGroupBox59.Controls.Add(Me.Label744)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001310)
        Me.UiGroupBox59.Controls.Add(Me.Label745)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001309)
        Me.UiGroupBox59.Controls.Add(Me.Label746)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001308)
        Me.UiGroupBox59.Controls.Add(Me.Label747)
        Me.UiGroupBox59.Controls.Add(Me.Label748)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001307)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001306)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001305)
        Me.UiGroupBox59.Controls.Add(Me.Label749)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001304)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001303)
        Me.UiGroupBox59.Controls.Add(Me.chkLB001302)
        Me.UiGroupBox59.Controls.Add(Me.txtLB001301)
        Me.UiGroupBox59.Controls.Add(Me.Label750)
        Me.UiGroupBox59.Location = New System.Drawing.Point(3, 523)
        Me.UiGroupBox59.Name = "UiGroupBox59"
        Me.UiGroupBox59.Size = New System.Drawing.Size(858, 127)
        Me.UiGroupBox59.TabIndex = 4
        Me.UiGroupBox59.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP2
        '
        'chkLB001316
        '
        Me.chkLB001316.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001316.Name = "chkLB001316"
        Me.chkLB001316.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001316.TabIndex = 27
        Me.chkLB001316.Text = "316 - Locatore non proprietario"
        Me.chkLB001316.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtLB001315
        '
        Me.txtLB001315.DecimalDigits = 2
        Me.txtLB001315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001315.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001315.Name = "txtLB001315"
        Me.txtLB001315.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001315.TabIndex = 26
        Me.txtLB001315.Text = "0,00"
        Me.txtLB001315.Value = 0.0R
        Me.txtLB001315.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtLB001315.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.BackColor = System.Drawing.Color.Transparent
        Me.Label739.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.Location = New System.Drawing.Point(293, 106)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(113, 13)
        Me.Label739.TabIndex = 25
        Me.Label739.Text = "315 - Ritenuta operata"
        '
        'txtLB001314
        '
        Me.txtLB001314.DecimalDigits = 2
        Me.txtLB001314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001314.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001314.Name = "txtLB001314"
        Me.txtLB001314.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001314.TabIndex = 24
        Me.txtLB001314.Text = "0,00"
        Me.txtLB001314.Value = 0.0R
        Me.txtLB001314.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtLB001314.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.BackColor = System.Drawing.Color.Transparent
        Me.Label740.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.Location = New System.Drawing.Point(3, 106)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(129, 13)
        Me.Label740.TabIndex = 23
        Me.Label740.Text = "314 - Importo corrispettivo"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(731, 60)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(67, 13)
        Me.Label741.TabIndex = 21
        Me.Label741.Text = "313 - Interno"
        '
        'txtLB001313
        '
        Me.txtLB001313.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001313.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001313.MaxLength = 16
        Me.txtLB001313.Name = "txtLB001313"
        Me.txtLB001313.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001313.TabIndex = 22
        Me.txtLB001313.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Location = New System.Drawing.Point(661, 60)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(61, 13)
        Me.Label742.TabIndex = 19
        Me.Label742.Text = "312 - Scala"
        '
        'txtLB001312
        '
        Me.txtLB001312.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001312.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001312.MaxLength = 16
        Me.txtLB001312.Name = "txtLB001312"
        Me.txtLB001312.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001312.TabIndex = 20
        Me.txtLB001312.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(582, 60)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(76, 13)
        Me.Label743.TabIndex = 17
        Me.Label743.Text = "311 - N. civico"
        '
        'txtLB001311
        '
        Me.txtLB001311.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001311.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001311.MaxLength = 16
        Me.txtLB001311.Name = "txtLB001311"
        Me.txtLB001311.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001311.TabIndex = 18
        Me.txtLB001311.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Location = New System.Drawing.Point(176, 60)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(72, 13)
        Me.Label744.TabIndex = 15
        Me.Label744.Text = "310 - Indirizzo"
        '
        'txtLB001310
        '
        Me.txtLB001310.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001310.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001310.MaxLength = 40
        Me.txtLB001310.Name = "txtLB001310"
        Me.txtLB001310.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001310.TabIndex = 16
        Me.txtLB001310.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Location = New System.Drawing.Point(3, 60)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(163, 13)
        Me.Label745.TabIndex = 13
        Me.Label745.Text = "309 - Tipologia (via, piazza, ecc.)"
        '
        'txtLB001309
        '
        Me.txtLB001309.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001309.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001309.MaxLength = 16
        Me.txtLB001309.Name = "txtLB001309"
        Me.txtLB001309.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001309.TabIndex = 14
        Me.txtLB001309.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Location = New System.Drawing.Point(648, 41)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(109, 13)
        Me.Label746.TabIndex = 11
        Me.Label746.Text = "308 - Codice Comune"
        '
        'txtLB001308
        '
        Me.txtLB001308.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001308.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001308.MaxLength = 4
        Me.txtLB001308.Name = "txtLB001308"
        Me.txtLB001308.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001308.TabIndex = 12
        Me.txtLB001308.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001308.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.Location = New System.Drawing.Point(495, 40)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(108, 13)
        Me.Label747.TabIndex = 9
        Me.Label747.Text = "307 - Provincia (sigla)"
        '
        'Label748
        '
        Me.Label748.AutoSize = True
        Me.Label748.Location = New System.Drawing.Point(3, 41)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(73, 13)
        Me.Label748.TabIndex = 7
        Me.Label748.Text = "306 - Comune"
        '
        'txtLB001307
        '
        Me.txtLB001307.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001307.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001307.MaxLength = 2
        Me.txtLB001307.Name = "txtLB001307"
        Me.txtLB001307.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001307.TabIndex = 10
        Me.txtLB001307.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001307.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtLB001306
        '
        Me.txtLB001306.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001306.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001306.MaxLength = 40
        Me.txtLB001306.Name = "txtLB001306"
        Me.txtLB001306.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001306.TabIndex = 8
        Me.txtLB001306.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtLB001305
        '
        Me.txtLB001305.DecimalDigits = 0
        Me.txtLB001305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001305.FormatString = "000"
        Me.txtLB001305.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001305.Name = "txtLB001305"
        Me.txtLB001305.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001305.TabIndex = 6
        Me.txtLB001305.Text = "000"
        Me.txtLB001305.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001305.Value = 0
        Me.txtLB001305.ValueType = Janus.Windows.GridEX.NumericEditValueType.SingleText
        Me.txtLB001305.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.BackColor = System.Drawing.Color.Transparent
        Me.Label749.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(581, 15)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(236, 13)
        Me.Label749.TabIndex = 5
        Me.Label749.Text = "305 - Durata del contratto nell’anno di riferimento"
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkLB001304
        '
        Me.chkLB001304.AutoSize = True
        Me.chkLB001304.Location = New System.Drawing.Point(508, 12)
        Me.chkLB001304.Name = "chkLB001304"
        Me.chkLB001304.Size = New System.Drawing.Size(72, 17)
        Me.chkLB001304.TabIndex = 4
        Me.chkLB001304.Text = "304 - 2018"
        Me.chkLB001304.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkLB001303
        '
        Me.chkLB001303.AutoSize = True
        Me.chkLB001303.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001303.Name = "chkLB001303"
        Me.chkLB001303.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001303.TabIndex = 3
        Me.chkLB001303.Text = "303 - Unità immobiliare parziale"
        Me.chkLB001303.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkLB001302
        '
        Me.chkLB001302.AutoSize = True
        Me.chkLB001302.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001302.Name = "chkLB001302"
        Me.chkLB001302.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001302.TabIndex = 2
        Me.chkLB001302.Text = "302 - Unità immobiliare intera"
        Me.chkLB001302.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtLB001301
        '
        Me.txtLB001301.DecimalDigits = 0
        Me.txtLB001301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001301.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001301.Name = "txtLB001301"
        Me.txtLB001301.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001301.TabIndex = 1
        Me.txtLB001301.Text = "0"
        Me.txtLB001301.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001301.Value = 0
        Me.txtLB001301.ValueType = Janus.Windows.GridEX.NumericEditValueType.SingleText
        Me.txtLB001301.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.BackColor = System.Drawing.Color.Transparent
        Me.Label750.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.Location = New System.Drawing.Point(3, 14)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(134, 13)
        Me.Label750.TabIndex = 0
        Me.Label750.Text = "301 - N. contratti locazione"
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox58
        '
        Me.UiGroupBox58.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox58.Controls.Add(Me.chkLB001216)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001215)
        Me.UiGroupBox58.Controls.Add(Me.Label727)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001214)
        Me.UiGroupBox58.Controls.Add(Me.Label728)
        Me.UiGroupBox58.Controls.Add(Me.Label729)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001213)
        Me.UiGroupBox58.Controls.Add(Me.Label730)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001212)
        Me.UiGroupBox58.Controls.Add(Me.Label731)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001211)
        Me.UiGroupBox58.Controls.Add(Me.Label732)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001210)
        Me.UiGroupBox58.Controls.Add(Me.Label733)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001209)
        Me.UiGroupBox58.Controls.Add(Me.Label734)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001208)
        Me.UiGroupBox58.Controls.Add(Me.Label735)
        Me.UiGroupBox58.Controls.Add(Me.Label736)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001207)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001206)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001205)
        Me.UiGroupBox58.Controls.Add(Me.Label737)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001204)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001203)
        Me.UiGroupBox58.Controls.Add(Me.chkLB001202)
        Me.UiGroupBox58.Controls.Add(Me.txtLB001201)
        Me.UiGroupBox58.Controls.Add(Me.Label738)
        Me.UiGroupBox58.Location = New System.Drawing.Point(3, 379)
        Me.UiGroupBox58.Name = "UiGroupBox58"
        Me.UiGroupBox58.Size = New System.Drawing.Size(858, 127)
        Me.UiGroupBox58.TabIndex = 3
        Me.UiGroupBox58.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.OfficeXP2
        '
        'chkLB001216
        '
        Me.chkLB001216.Location = New System.Drawing.Point(567, 102)
        Me.chkLB001216.Name = "chkLB001216"
        Me.chkLB001216.Size = New System.Drawing.Size(206, 20)
        Me.chkLB001216.TabIndex = 27
        Me.chkLB001216.Text = "216 - Locatore non proprietario"
        Me.chkLB001216.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtLB001215
        '
        Me.txtLB001215.DecimalDigits = 2
        Me.txtLB001215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001215.Location = New System.Drawing.Point(412, 102)
        Me.txtLB001215.Name = "txtLB001215"
        Me.txtLB001215.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001215.TabIndex = 26
        Me.txtLB001215.Text = "0,00"
        Me.txtLB001215.Value = 0.0R
        Me.txtLB001215.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtLB001215.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label727
        '
        Me.Label727.AutoSize = True
        Me.Label727.BackColor = System.Drawing.Color.Transparent
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.Location = New System.Drawing.Point(293, 106)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(113, 13)
        Me.Label727.TabIndex = 25
        Me.Label727.Text = "215 - Ritenuta operata"
        '
        'txtLB001214
        '
        Me.txtLB001214.DecimalDigits = 2
        Me.txtLB001214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001214.Location = New System.Drawing.Point(138, 102)
        Me.txtLB001214.Name = "txtLB001214"
        Me.txtLB001214.Size = New System.Drawing.Size(149, 20)
        Me.txtLB001214.TabIndex = 24
        Me.txtLB001214.Text = "0,00"
        Me.txtLB001214.Value = 0.0R
        Me.txtLB001214.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtLB001214.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.BackColor = System.Drawing.Color.Transparent
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(3, 106)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(129, 13)
        Me.Label728.TabIndex = 23
        Me.Label728.Text = "214 - Importo corrispettivo"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label729
        '
        Me.Label729.AutoSize = True
        Me.Label729.Location = New System.Drawing.Point(731, 60)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(67, 13)
        Me.Label729.TabIndex = 21
        Me.Label729.Text = "213 - Interno"
        '
        'txtLB001213
        '
        Me.txtLB001213.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001213.Location = New System.Drawing.Point(731, 76)
        Me.txtLB001213.MaxLength = 16
        Me.txtLB001213.Name = "txtLB001213"
        Me.txtLB001213.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001213.TabIndex = 22
        Me.txtLB001213.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.Location = New System.Drawing.Point(661, 60)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(61, 13)
        Me.Label730.TabIndex = 19
        Me.Label730.Text = "212 - Scala"
        '
        'txtLB001212
        '
        Me.txtLB001212.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001212.Location = New System.Drawing.Point(661, 76)
        Me.txtLB001212.MaxLength = 16
        Me.txtLB001212.Name = "txtLB001212"
        Me.txtLB001212.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001212.TabIndex = 20
        Me.txtLB001212.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label731
        '
        Me.Label731.AutoSize = True
        Me.Label731.Location = New System.Drawing.Point(582, 60)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(76, 13)
        Me.Label731.TabIndex = 17
        Me.Label731.Text = "211 - N. civico"
        '
        'txtLB001211
        '
        Me.txtLB001211.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001211.Location = New System.Drawing.Point(587, 76)
        Me.txtLB001211.MaxLength = 16
        Me.txtLB001211.Name = "txtLB001211"
        Me.txtLB001211.Size = New System.Drawing.Size(64, 20)
        Me.txtLB001211.TabIndex = 18
        Me.txtLB001211.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.Location = New System.Drawing.Point(176, 60)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(72, 13)
        Me.Label732.TabIndex = 15
        Me.Label732.Text = "210 - Indirizzo"
        '
        'txtLB001210
        '
        Me.txtLB001210.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001210.Location = New System.Drawing.Point(176, 76)
        Me.txtLB001210.MaxLength = 40
        Me.txtLB001210.Name = "txtLB001210"
        Me.txtLB001210.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001210.TabIndex = 16
        Me.txtLB001210.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Location = New System.Drawing.Point(3, 60)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(163, 13)
        Me.Label733.TabIndex = 13
        Me.Label733.Text = "209 - Tipologia (via, piazza, ecc.)"
        '
        'txtLB001209
        '
        Me.txtLB001209.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001209.Location = New System.Drawing.Point(3, 76)
        Me.txtLB001209.MaxLength = 16
        Me.txtLB001209.Name = "txtLB001209"
        Me.txtLB001209.Size = New System.Drawing.Size(160, 20)
        Me.txtLB001209.TabIndex = 14
        Me.txtLB001209.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Location = New System.Drawing.Point(648, 41)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(109, 13)
        Me.Label734.TabIndex = 11
        Me.Label734.Text = "208 - Codice Comune"
        '
        'txtLB001208
        '
        Me.txtLB001208.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001208.Location = New System.Drawing.Point(763, 37)
        Me.txtLB001208.MaxLength = 4
        Me.txtLB001208.Name = "txtLB001208"
        Me.txtLB001208.Size = New System.Drawing.Size(50, 20)
        Me.txtLB001208.TabIndex = 12
        Me.txtLB001208.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001208.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.Location = New System.Drawing.Point(495, 40)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(108, 13)
        Me.Label735.TabIndex = 9
        Me.Label735.Text = "207 - Provincia (sigla)"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.Location = New System.Drawing.Point(3, 41)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(73, 13)
        Me.Label736.TabIndex = 7
        Me.Label736.Text = "206 - Comune"
        '
        'txtLB001207
        '
        Me.txtLB001207.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001207.Location = New System.Drawing.Point(609, 37)
        Me.txtLB001207.MaxLength = 2
        Me.txtLB001207.Name = "txtLB001207"
        Me.txtLB001207.Size = New System.Drawing.Size(33, 20)
        Me.txtLB001207.TabIndex = 10
        Me.txtLB001207.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001207.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtLB001206
        '
        Me.txtLB001206.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLB001206.Location = New System.Drawing.Point(89, 36)
        Me.txtLB001206.MaxLength = 40
        Me.txtLB001206.Name = "txtLB001206"
        Me.txtLB001206.Size = New System.Drawing.Size(400, 20)
        Me.txtLB001206.TabIndex = 8
        Me.txtLB001206.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'txtLB001205
        '
        Me.txtLB001205.DecimalDigits = 0
        Me.txtLB001205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001205.FormatString = "000"
        Me.txtLB001205.Location = New System.Drawing.Point(819, 11)
        Me.txtLB001205.Name = "txtLB001205"
        Me.txtLB001205.Size = New System.Drawing.Size(30, 20)
        Me.txtLB001205.TabIndex = 6
        Me.txtLB001205.Text = "000"
        Me.txtLB001205.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001205.Value = 0
        Me.txtLB001205.ValueType = Janus.Windows.GridEX.NumericEditValueType.SingleText
        Me.txtLB001205.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label737
        '
        Me.Label737.AutoSize = True
        Me.Label737.BackColor = System.Drawing.Color.Transparent
        Me.Label737.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.Location = New System.Drawing.Point(581, 15)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(236, 13)
        Me.Label737.TabIndex = 5
        Me.Label737.Text = "205 - Durata del contratto nell’anno di riferimento"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkLB001204
        '
        Me.chkLB001204.AutoSize = True
        Me.chkLB001204.Location = New System.Drawing.Point(508, 12)
        Me.chkLB001204.Name = "chkLB001204"
        Me.chkLB001204.Size = New System.Drawing.Size(72, 17)
        Me.chkLB001204.TabIndex = 4
        Me.chkLB001204.Text = "204 - 2018"
        Me.chkLB001204.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkLB001203
        '
        Me.chkLB001203.AutoSize = True
        Me.chkLB001203.Location = New System.Drawing.Point(343, 12)
        Me.chkLB001203.Name = "chkLB001203"
        Me.chkLB001203.Size = New System.Drawing.Size(166, 17)
        Me.chkLB001203.TabIndex = 3
        Me.chkLB001203.Text = "203 - Unità immobiliare parziale"
        Me.chkLB001203.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkLB001202
        '
        Me.chkLB001202.AutoSize = True
        Me.chkLB001202.Location = New System.Drawing.Point(185, 12)
        Me.chkLB001202.Name = "chkLB001202"
        Me.chkLB001202.Size = New System.Drawing.Size(156, 17)
        Me.chkLB001202.TabIndex = 2
        Me.chkLB001202.Text = "202 - Unità immobiliare intera"
        Me.chkLB001202.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtLB001201
        '
        Me.txtLB001201.DecimalDigits = 0
        Me.txtLB001201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLB001201.Location = New System.Drawing.Point(138, 10)
        Me.txtLB001201.Name = "txtLB001201"
        Me.txtLB001201.Size = New System.Drawing.Size(42, 20)
        Me.txtLB001201.TabIndex = 1
        Me.txtLB001201.Text = "0"
        Me.txtLB001201.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtLB001201.Value = 0
        Me.txtLB001201.ValueType = Janus.Windows.GridEX.NumericEditValueType.SingleText
        Me.txtLB001201.VisualStyle = Janus.Windows.GridEX.VisualStyle.Standard
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.BackColor = System.Drawing.Color.Transparent
        Me.Label738.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.Location = New System.Drawing.Point(3, 14)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(134, 13)
        Me.Label738.TabIndex = 0
        Me.Label738.Text = "201 - N. contratti locazione"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox57
        '
        Me.UiGroupBox57.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox57.Controls.Add(Me.chkLB001116)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001115)
        Me.UiGroupBox57.Controls.Add(Me.Label715)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001114)
        Me.UiGroupBox57.Controls.Add(Me.Label716)
        Me.UiGroupBox57.Controls.Add(Me.Label717)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001113)
        Me.UiGroupBox57.Controls.Add(Me.Label718)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001112)
        Me.UiGroupBox57.Controls.Add(Me.Label719)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001111)
        Me.UiGroupBox57.Controls.Add(Me.Label720)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001110)
        Me.UiGroupBox57.Controls.Add(Me.Label721)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001109)
        Me.UiGroupBox57.Controls.Add(Me.Label722)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001108)
        Me.UiGroupBox57.Controls.Add(Me.Label723)
        Me.UiGroupBox57.Controls.Add(Me.Label724)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001107)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001106)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001105)
        Me.UiGroupBox57.Controls.Add(Me.Label725)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001104)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001103)
        Me.UiGroupBox57.Controls.Add(Me.chkLB001102)
        Me.UiGroupBox57.Controls.Add(Me.txtLB001101)
        Me.UiGroupBox57.Controls.Add(Me.Label726)
        Me.UiGroupBox57.Location = New System.Drawing.Point(3, 228)
    End Sub

End Class
