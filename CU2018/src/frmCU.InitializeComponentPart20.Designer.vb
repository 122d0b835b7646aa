Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim SuperTipSettings20 As Janus.Windows.Common.SuperTipSettings = New Janus.Windows.Common.SuperTipSettings()
        Me.UiGroupBox25.Controls.Add(Me.txtDF001B75)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001A75)
        Me.UiGroupBox25.Controls.Add(Me.Label588)
        Me.UiGroupBox25.Controls.Add(Me.Label589)
        Me.UiGroupBox25.Controls.Add(Me.Label562)
        Me.UiGroupBox25.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox25.Name = "UiGroupBox25"
        Me.UiGroupBox25.Size = New System.Drawing.Size(851, 131)
        Me.UiGroupBox25.TabIndex = 0
        Me.UiGroupBox25.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE AL 31/12/2000 EROGATE DA FORME PENSIONI" &
    "STICHE"
        Me.UiGroupBox25.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001881
        '
        Me.txtDF001881.DecimalDigits = 0
        Me.txtDF001881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001881.FormatString = "0"
        Me.txtDF001881.Location = New System.Drawing.Point(376, 105)
        Me.txtDF001881.Name = "txtDF001881"
        Me.txtDF001881.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001881.TabIndex = 18
        Me.txtDF001881.Text = "0"
        Me.txtDF001881.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001881.Value = 0
        Me.txtDF001881.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDF001881.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001874
        '
        Me.txtDF001874.DecimalDigits = 0
        Me.txtDF001874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001874.FormatString = "0"
        Me.txtDF001874.Location = New System.Drawing.Point(9, 54)
        Me.txtDF001874.Name = "txtDF001874"
        Me.txtDF001874.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001874.TabIndex = 1
        Me.txtDF001874.Text = "0"
        Me.txtDF001874.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001874.Value = 0
        Me.txtDF001874.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDF001874.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001882
        '
        Me.txtDF001882.DecimalDigits = 2
        Me.txtDF001882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001882.Location = New System.Drawing.Point(444, 105)
        Me.txtDF001882.Name = "txtDF001882"
        Me.txtDF001882.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001882.TabIndex = 20
        Me.txtDF001882.Text = "0,00"
        Me.txtDF001882.Value = 0R
        Me.txtDF001882.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001882.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label596
        '
        Me.Label596.BackColor = System.Drawing.Color.Transparent
        Me.Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(437, 75)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(145, 27)
        Me.Label596.TabIndex = 19
        Me.Label596.Text = "882 - TFR interamente destinato al fondo pensione"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001878
        '
        Me.txtDF001878.DecimalDigits = 2
        Me.txtDF001878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001878.Location = New System.Drawing.Point(444, 54)
        Me.txtDF001878.Name = "txtDF001878"
        Me.txtDF001878.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001878.TabIndex = 12
        Me.txtDF001878.Text = "0,00"
        Me.txtDF001878.Value = 0R
        Me.txtDF001878.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001878.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label595
        '
        Me.Label595.BackColor = System.Drawing.Color.Transparent
        Me.Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.Location = New System.Drawing.Point(422, 24)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(145, 27)
        Me.Label595.TabIndex = 11
        Me.Label595.Text = "878 - Erogato in anni precedenti"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label594
        '
        Me.Label594.BackColor = System.Drawing.Color.Transparent
        Me.Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(359, 74)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(73, 27)
        Me.Label594.TabIndex = 17
        Me.Label594.Text = "881 - Vedere istruzioni"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label592
        '
        Me.Label592.Location = New System.Drawing.Point(83, 75)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(253, 27)
        Me.Label592.TabIndex = 15
        Me.Label592.Text = "880 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001880
        '
        Me.txtDF001880.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001880.Location = New System.Drawing.Point(134, 105)
        Me.txtDF001880.MaxLength = 16
        Me.txtDF001880.Name = "txtDF001880"
        Me.txtDF001880.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001880.TabIndex = 16
        Me.txtDF001880.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label593
        '
        Me.Label593.BackColor = System.Drawing.Color.Transparent
        Me.Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(0, 75)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(73, 29)
        Me.Label593.TabIndex = 13
        Me.Label593.Text = "879 - Anno di ultima erog."
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001879
        '
        Me.txtDF001879.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001879.Location = New System.Drawing.Point(18, 105)
        Me.txtDF001879.MaxLength = 4
        Me.txtDF001879.Name = "txtDF001879"
        Me.txtDF001879.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001879.TabIndex = 14
        Me.txtDF001879.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001879.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001876
        '
        Me.txtDF001876.DecimalDigits = 2
        Me.txtDF001876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001876.Location = New System.Drawing.Point(230, 54)
        Me.txtDF001876.Name = "txtDF001876"
        Me.txtDF001876.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001876.TabIndex = 8
        Me.txtDF001876.Text = "0,00"
        Me.txtDF001876.Value = 0R
        Me.txtDF001876.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDF001876.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label590
        '
        Me.Label590.BackColor = System.Drawing.Color.Transparent
        Me.Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.Location = New System.Drawing.Point(227, 25)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(145, 27)
        Me.Label590.TabIndex = 7
        Me.Label590.Text = "876 - Ammontare erogato nel 2017"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label591
        '
        Me.Label591.BackColor = System.Drawing.Color.Transparent
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(378, 24)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(37, 27)
        Me.Label591.TabIndex = 9
        Me.Label591.Text = "877 - Titolo"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001877
        '
        Me.txtDF001877.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001877.Location = New System.Drawing.Point(378, 54)
        Me.txtDF001877.MaxLength = 1
        Me.txtDF001877.Name = "txtDF001877"
        Me.txtDF001877.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001877.TabIndex = 10
        Me.txtDF001877.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001877.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label587
        '
        Me.Label587.BackColor = System.Drawing.Color.Transparent
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(147, 39)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(41, 14)
        Me.Label587.TabIndex = 5
        Me.Label587.Text = "mesi"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B75
        '
        Me.txtDF001B75.DecimalDigits = 0
        Me.txtDF001B75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B75.FormatString = "0"
        Me.txtDF001B75.Location = New System.Drawing.Point(147, 54)
        Me.txtDF001B75.Name = "txtDF001B75"
        Me.txtDF001B75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B75.TabIndex = 6
        Me.txtDF001B75.Text = "0"
        Me.txtDF001B75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B75.Value = 0
        Me.txtDF001B75.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDF001B75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A75
        '
        Me.txtDF001A75.DecimalDigits = 0
        Me.txtDF001A75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A75.FormatString = "0"
        Me.txtDF001A75.Location = New System.Drawing.Point(100, 54)
        Me.txtDF001A75.Name = "txtDF001A75"
        Me.txtDF001A75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A75.TabIndex = 4
        Me.txtDF001A75.Text = "0"
        Me.txtDF001A75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A75.Value = 0
        Me.txtDF001A75.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDF001A75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label588
        '
        Me.Label588.BackColor = System.Drawing.Color.Transparent
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(100, 39)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(41, 14)
        Me.Label588.TabIndex = 3
        Me.Label588.Text = "anni"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label589
        '
        Me.Label589.BackColor = System.Drawing.Color.Transparent
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(75, 13)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(146, 27)
        Me.Label589.TabIndex = 2
        Me.Label589.Text = "875 - Periodo di contribuzione al 31/12/2000"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(6, 13)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(48, 39)
        Me.Label562.TabIndex = 0
        Me.Label562.Text = "874 - Natura iscritto"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG15
        '
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox24)
        Me.UiTabPageG15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiTabPageG15.Key = "UiTabPageG15"
        Me.UiTabPageG15.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG15.Name = "UiTabPageG15"
        Me.UiTabPageG15.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG15.TabStop = True
        Me.UiTabPageG15.Text = "ANNOTAZIONI pag.15"
        '
        'UiGroupBox24
        '
        Me.UiGroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox24.Controls.Add(Me.Label700)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001048)
        Me.UiGroupBox24.Controls.Add(Me.Label678)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001047)
        Me.UiGroupBox24.Controls.Add(Me.Label677)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001046)
        Me.UiGroupBox24.Controls.Add(Me.Label676)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001045)
        Me.UiGroupBox24.Controls.Add(Me.Label675)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001044)
        Me.UiGroupBox24.Controls.Add(Me.Label637)
        Me.UiGroupBox24.Controls.Add(Me.cmdHelpAnnotazioni)
        Me.UiGroupBox24.Controls.Add(Me.UiGroupBox31)
        Me.UiGroupBox24.Controls.Add(Me.Label634)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001043)
        Me.UiGroupBox24.Controls.Add(Me.Label635)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001042)
        Me.UiGroupBox24.Controls.Add(Me.Label636)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001041)
        Me.UiGroupBox24.Controls.Add(Me.Label191)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001040)
        Me.UiGroupBox24.Controls.Add(Me.Label192)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001039)
        Me.UiGroupBox24.Controls.Add(Me.Label193)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001038)
        Me.UiGroupBox24.Controls.Add(Me.Label194)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001037)
        Me.UiGroupBox24.Controls.Add(Me.Label195)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001036)
        Me.UiGroupBox24.Controls.Add(Me.Label196)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001035)
        Me.UiGroupBox24.Controls.Add(Me.Label197)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001034)
        Me.UiGroupBox24.Controls.Add(Me.Label198)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001033)
        Me.UiGroupBox24.Controls.Add(Me.Label199)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001032)
        Me.UiGroupBox24.Controls.Add(Me.Label200)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001031)
        Me.UiGroupBox24.Controls.Add(Me.Label201)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001030)
        Me.UiGroupBox24.Controls.Add(Me.Label202)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001029)
        Me.UiGroupBox24.Controls.Add(Me.Label203)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001028)
        Me.UiGroupBox24.Controls.Add(Me.Label204)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001027)
        Me.UiGroupBox24.Controls.Add(Me.Label205)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001026)
        Me.UiGroupBox24.Controls.Add(Me.Label206)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001025)
        Me.UiGroupBox24.Controls.Add(Me.Label207)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001024)
        Me.UiGroupBox24.Controls.Add(Me.Label208)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001023)
        Me.UiGroupBox24.Controls.Add(Me.Label451)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001022)
        Me.UiGroupBox24.Controls.Add(Me.Label633)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001021)
        Me.UiGroupBox24.Controls.Add(Me.Label190)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001020)
        Me.UiGroupBox24.Controls.Add(Me.Label189)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001019)
        Me.UiGroupBox24.Controls.Add(Me.Label183)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001018)
        Me.UiGroupBox24.Controls.Add(Me.Label184)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001017)
        Me.UiGroupBox24.Controls.Add(Me.Label185)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001016)
        Me.UiGroupBox24.Controls.Add(Me.Label186)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001015)
        Me.UiGroupBox24.Controls.Add(Me.Label187)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001014)
        Me.UiGroupBox24.Controls.Add(Me.Label188)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001013)
        Me.UiGroupBox24.Controls.Add(Me.Label177)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001012)
        Me.UiGroupBox24.Controls.Add(Me.Label178)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001011)
        Me.UiGroupBox24.Controls.Add(Me.Label179)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001010)
        Me.UiGroupBox24.Controls.Add(Me.Label180)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001009)
        Me.UiGroupBox24.Controls.Add(Me.Label181)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001008)
        Me.UiGroupBox24.Controls.Add(Me.Label182)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001007)
        Me.UiGroupBox24.Controls.Add(Me.Label174)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001006)
        Me.UiGroupBox24.Controls.Add(Me.Label175)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001005)
        Me.UiGroupBox24.Controls.Add(Me.Label176)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001004)
        Me.UiGroupBox24.Controls.Add(Me.Label173)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001003)
        Me.UiGroupBox24.Controls.Add(Me.Label172)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001002)
        Me.UiGroupBox24.Controls.Add(Me.Label171)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001001)
        Me.UiGroupBox24.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox24.Name = "UiGroupBox24"
        Me.UiGroupBox24.Size = New System.Drawing.Size(855, 505)
        Me.UiGroupBox24.TabIndex = 0
        Me.UiGroupBox24.Text = "Annotazioni - Codici"
        Me.UiGroupBox24.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label700
        '
        Me.Label700.BackColor = System.Drawing.Color.Transparent
        Me.Label700.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.Location = New System.Drawing.Point(307, 100)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(30, 16)
        Me.Label700.TabIndex = 97
        Me.Label700.Text = "48"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001048
        '
        Me.txtDN001048.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001048.Location = New System.Drawing.Point(307, 118)
        Me.txtDN001048.MaxLength = 2
        Me.txtDN001048.Name = "txtDN001048"
        Me.txtDN001048.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001048.TabIndex = 98
        Me.txtDN001048.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001048.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label678
        '
        Me.Label678.BackColor = System.Drawing.Color.Transparent
        Me.Label678.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.Location = New System.Drawing.Point(264, 99)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(30, 16)
        Me.Label678.TabIndex = 92
        Me.Label678.Text = "47"
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001047
        '
        Me.txtDN001047.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001047.Location = New System.Drawing.Point(264, 118)
        Me.txtDN001047.MaxLength = 2
        Me.txtDN001047.Name = "txtDN001047"
        Me.txtDN001047.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001047.TabIndex = 93
        Me.txtDN001047.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001047.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label677
        '
        Me.Label677.BackColor = System.Drawing.Color.Transparent
        Me.Label677.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(221, 99)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(30, 16)
        Me.Label677.TabIndex = 90
        Me.Label677.Text = "46"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001046
        '
        Me.txtDN001046.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001046.Location = New System.Drawing.Point(221, 118)
        Me.txtDN001046.MaxLength = 2
        Me.txtDN001046.Name = "txtDN001046"
        Me.txtDN001046.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001046.TabIndex = 91
        Me.txtDN001046.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001046.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label676
        '
        Me.Label676.BackColor = System.Drawing.Color.Transparent
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.Location = New System.Drawing.Point(178, 99)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(30, 16)
        Me.Label676.TabIndex = 88
        Me.Label676.Text = "45"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001045
        '
        Me.txtDN001045.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001045.Location = New System.Drawing.Point(178, 118)
        Me.txtDN001045.MaxLength = 2
        Me.txtDN001045.Name = "txtDN001045"
        Me.txtDN001045.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001045.TabIndex = 89
        Me.txtDN001045.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001045.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label675
        '
        Me.Label675.BackColor = System.Drawing.Color.Transparent
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.Location = New System.Drawing.Point(135, 100)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(30, 16)
        Me.Label675.TabIndex = 86
        Me.Label675.Text = "44"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001044
        '
        Me.txtDN001044.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001044.Location = New System.Drawing.Point(135, 119)
        Me.txtDN001044.MaxLength = 2
        Me.txtDN001044.Name = "txtDN001044"
        Me.txtDN001044.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001044.TabIndex = 87
        Me.txtDN001044.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001044.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label637
        '
        Me.Label637.BackColor = System.Drawing.Color.Transparent
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(336, 111)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(259, 31)
        Me.Label637.TabIndex = 94
        Me.Label637.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" &
    "nnotazioni"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdHelpAnnotazioni
        '
        Me.cmdHelpAnnotazioni.Image = CType(resources.GetObject("cmdHelpAnnotazioni.Image"), System.Drawing.Image)
        Me.cmdHelpAnnotazioni.Location = New System.Drawing.Point(605, 119)
        Me.cmdHelpAnnotazioni.Name = "cmdHelpAnnotazioni"
        Me.cmdHelpAnnotazioni.Size = New System.Drawing.Size(244, 21)
        Me.cmdHelpAnnotazioni.TabIndex = 95
        Me.cmdHelpAnnotazioni.Text = "Consulta tabella C - Codifica Annotazioni"
        Me.cmdHelpAnnotazioni.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'UiGroupBox31
        '
        Me.UiGroupBox31.Controls.Add(Me.txtANNOTAZIONI)
        Me.UiGroupBox31.Location = New System.Drawing.Point(6, 145)
        Me.UiGroupBox31.Name = "UiGroupBox31"
        Me.UiGroupBox31.Size = New System.Drawing.Size(843, 354)
        Me.UiGroupBox31.TabIndex = 96
        Me.UiGroupBox31.Text = "Annotazioni"
        Me.UiGroupBox31.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtANNOTAZIONI
        '
        Me.txtANNOTAZIONI.AcceptsReturn = True
        Me.txtANNOTAZIONI.Location = New System.Drawing.Point(6, 19)
        Me.txtANNOTAZIONI.Multiline = True
        Me.txtANNOTAZIONI.Name = "txtANNOTAZIONI"
        Me.txtANNOTAZIONI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtANNOTAZIONI.Size = New System.Drawing.Size(831, 329)
        '
        'SuperTipSettings1
        '
        SuperTipSettings20.HeaderImage = CType(resources.GetObject("SuperTipSettings1.HeaderImage"), System.Drawing.Image)
        SuperTipSettings20.HeaderText = "Annotazioni"
        SuperTipSettings20.ImageListProvider = Nothing
        SuperTipSettings20.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" &
    "nnotazioni"
        Me.JanusSuperTip1.SetSuperTip(Me.txtANNOTAZIONI, SuperTipSettings20)
        Me.txtANNOTAZIONI.TabIndex = 0
        Me.txtANNOTAZIONI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label634
        '
        Me.Label634.BackColor = System.Drawing.Color.Transparent
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(92, 100)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(30, 16)
        Me.Label634.TabIndex = 84
        Me.Label634.Text = "43"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001043
        '
        Me.txtDN001043.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001043.Location = New System.Drawing.Point(92, 119)
        Me.txtDN001043.MaxLength = 2
        Me.txtDN001043.Name = "txtDN001043"
        Me.txtDN001043.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001043.TabIndex = 85
        Me.txtDN001043.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001043.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label635
        '
        Me.Label635.BackColor = System.Drawing.Color.Transparent
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(49, 100)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(30, 16)
        Me.Label635.TabIndex = 82
        Me.Label635.Text = "42"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001042
        '
        Me.txtDN001042.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001042.Location = New System.Drawing.Point(49, 119)
        Me.txtDN001042.MaxLength = 2
        Me.txtDN001042.Name = "txtDN001042"
        Me.txtDN001042.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001042.TabIndex = 83
        Me.txtDN001042.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001042.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label636
        '
        Me.Label636.BackColor = System.Drawing.Color.Transparent
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(6, 100)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(30, 16)
        Me.Label636.TabIndex = 80
        Me.Label636.Text = "41"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001041
        '
        Me.txtDN001041.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001041.Location = New System.Drawing.Point(6, 119)
        Me.txtDN001041.MaxLength = 2
        Me.txtDN001041.Name = "txtDN001041"
        Me.txtDN001041.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001041.TabIndex = 81
        Me.txtDN001041.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(821, 56)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(30, 16)
        Me.Label191.TabIndex = 78
        Me.Label191.Text = "40"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001040
        '
        Me.txtDN001040.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001040.Location = New System.Drawing.Point(821, 75)
        Me.txtDN001040.MaxLength = 2
        Me.txtDN001040.Name = "txtDN001040"
        Me.txtDN001040.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001040.TabIndex = 79
        Me.txtDN001040.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001040.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(780, 56)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(30, 16)
        Me.Label192.TabIndex = 76
        Me.Label192.Text = "39"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001039
        '
        Me.txtDN001039.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001039.Location = New System.Drawing.Point(780, 75)
        Me.txtDN001039.MaxLength = 2
        Me.txtDN001039.Name = "txtDN001039"
        Me.txtDN001039.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001039.TabIndex = 77
        Me.txtDN001039.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001039.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(737, 56)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(30, 16)
        Me.Label193.TabIndex = 74
        Me.Label193.Text = "38"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001038
        '
        Me.txtDN001038.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001038.Location = New System.Drawing.Point(737, 75)
        Me.txtDN001038.MaxLength = 2
        Me.txtDN001038.Name = "txtDN001038"
        Me.txtDN001038.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001038.TabIndex = 75
        Me.txtDN001038.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001038.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(694, 56)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(30, 16)
        Me.Label194.TabIndex = 72
        Me.Label194.Text = "37"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001037
        '
        Me.txtDN001037.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001037.Location = New System.Drawing.Point(694, 75)
        Me.txtDN001037.MaxLength = 2
        Me.txtDN001037.Name = "txtDN001037"
        Me.txtDN001037.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001037.TabIndex = 73
        Me.txtDN001037.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001037.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(651, 56)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(30, 16)
        Me.Label195.TabIndex = 70
        Me.Label195.Text = "36"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001036
        '
        Me.txtDN001036.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001036.Location = New System.Drawing.Point(651, 75)
        Me.txtDN001036.MaxLength = 2
        Me.txtDN001036.Name = "txtDN001036"
        Me.txtDN001036.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001036.TabIndex = 71
        Me.txtDN001036.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001036.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(608, 56)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(30, 16)
        Me.Label196.TabIndex = 68
        Me.Label196.Text = "35"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001035
        '
        Me.txtDN001035.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001035.Location = New System.Drawing.Point(608, 75)
        Me.txtDN001035.MaxLength = 2
        Me.txtDN001035.Name = "txtDN001035"
        Me.txtDN001035.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001035.TabIndex = 69
        Me.txtDN001035.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(565, 56)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(30, 16)
        Me.Label197.TabIndex = 66
        Me.Label197.Text = "34"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001034
        '
        Me.txtDN001034.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001034.Location = New System.Drawing.Point(565, 75)
        Me.txtDN001034.MaxLength = 2
        Me.txtDN001034.Name = "txtDN001034"
        Me.txtDN001034.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001034.TabIndex = 67
        Me.txtDN001034.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(522, 56)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(30, 16)
        Me.Label198.TabIndex = 64
        Me.Label198.Text = "33"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001033
        '
        Me.txtDN001033.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001033.Location = New System.Drawing.Point(522, 75)
        Me.txtDN001033.MaxLength = 2
        Me.txtDN001033.Name = "txtDN001033"
        Me.txtDN001033.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001033.TabIndex = 65
        Me.txtDN001033.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(479, 56)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(30, 16)
        Me.Label199.TabIndex = 62
        Me.Label199.Text = "32"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001032
        '
        Me.txtDN001032.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001032.Location = New System.Drawing.Point(479, 75)
        Me.txtDN001032.MaxLength = 2
        Me.txtDN001032.Name = "txtDN001032"
        Me.txtDN001032.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001032.TabIndex = 63
        Me.txtDN001032.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(436, 56)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(30, 16)
        Me.Label200.TabIndex = 60
        Me.Label200.Text = "31"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001031
        '
        Me.txtDN001031.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001031.Location = New System.Drawing.Point(436, 75)
        Me.txtDN001031.MaxLength = 2
        Me.txtDN001031.Name = "txtDN001031"
        Me.txtDN001031.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001031.TabIndex = 61
        Me.txtDN001031.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(393, 56)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(30, 16)
        Me.Label201.TabIndex = 58
        Me.Label201.Text = "30"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001030
        '
        Me.txtDN001030.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001030.Location = New System.Drawing.Point(393, 75)
        Me.txtDN001030.MaxLength = 2
        Me.txtDN001030.Name = "txtDN001030"
        Me.txtDN001030.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001030.TabIndex = 59
        Me.txtDN001030.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(350, 56)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(30, 16)
        Me.Label202.TabIndex = 56
        Me.Label202.Text = "29"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001029
        '
        Me.txtDN001029.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001029.Location = New System.Drawing.Point(350, 75)
        Me.txtDN001029.MaxLength = 2
        Me.txtDN001029.Name = "txtDN001029"
        Me.txtDN001029.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001029.TabIndex = 57
        Me.txtDN001029.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(307, 56)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(30, 16)
        Me.Label203.TabIndex = 54
        Me.Label203.Text = "28"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001028
        '
        Me.txtDN001028.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001028.Location = New System.Drawing.Point(307, 75)
        Me.txtDN001028.MaxLength = 2
        Me.txtDN001028.Name = "txtDN001028"
        Me.txtDN001028.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001028.TabIndex = 55
        Me.txtDN001028.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(264, 56)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(30, 16)
        Me.Label204.TabIndex = 52
        Me.Label204.Text = "27"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001027
        '
        Me.txtDN001027.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001027.Location = New System.Drawing.Point(264, 75)
        Me.txtDN001027.MaxLength = 2
        Me.txtDN001027.Name = "txtDN001027"
        Me.txtDN001027.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001027.TabIndex = 53
        Me.txtDN001027.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent

    End Sub

End Class
