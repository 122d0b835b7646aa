Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.Label75.Location = New System.Drawing.Point(365, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(174, 18)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "10 - Ritenute a titolo d'imposta"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001009
        '
        Me.txtAU001009.DecimalDigits = 2
        Me.txtAU001009.Location = New System.Drawing.Point(188, 151)
        Me.txtAU001009.Name = "txtAU001009"
        Me.txtAU001009.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001009.TabIndex = 14
        Me.txtAU001009.Text = "0,00"
        Me.txtAU001009.Value = 0.0R
        Me.txtAU001009.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(185, 132)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(174, 18)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "9 - Ritenute a titolo d'acconto"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001008
        '
        Me.txtAU001008.DecimalDigits = 2
        Me.txtAU001008.Location = New System.Drawing.Point(11, 151)
        Me.txtAU001008.Name = "txtAU001008"
        Me.txtAU001008.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001008.TabIndex = 12
        Me.txtAU001008.Text = "0,00"
        Me.txtAU001008.Value = 0.0R
        Me.txtAU001008.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(7, 132)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(174, 18)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "8 - Imponibile"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001004
        '
        Me.txtAU001004.DecimalDigits = 2
        Me.txtAU001004.Location = New System.Drawing.Point(191, 53)
        Me.txtAU001004.Name = "txtAU001004"
        Me.txtAU001004.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001004.TabIndex = 4
        Me.txtAU001004.Text = "0,00"
        Me.txtAU001004.Value = 0.0R
        Me.txtAU001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(191, 17)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(171, 34)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "4 - Ammontare lordo corrisposto"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(10, 93)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 13)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "6 - Codice"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAU001005
        '
        Me.txtAU001005.DecimalDigits = 2
        Me.txtAU001005.Location = New System.Drawing.Point(368, 53)
        Me.txtAU001005.Name = "txtAU001005"
        Me.txtAU001005.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001005.TabIndex = 6
        Me.txtAU001005.Text = "0,00"
        Me.txtAU001005.Value = 0.0R
        Me.txtAU001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(365, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(174, 34)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "5 - Somma non soggetta a ritenuta per regime convenzionale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001002
        '
        Me.txtAU001002.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001002.Location = New System.Drawing.Point(10, 53)
        Me.txtAU001002.MaxLength = 4
        Me.txtAU001002.Name = "txtAU001002"
        Me.txtAU001002.Size = New System.Drawing.Size(60, 20)
        Me.txtAU001002.TabIndex = 1
        Me.txtAU001002.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtAU001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 37)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "2 - Anno"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAU001003
        '
        Me.chkAU001003.Location = New System.Drawing.Point(76, 55)
        Me.chkAU001003.Name = "chkAU001003"
        Me.chkAU001003.Size = New System.Drawing.Size(112, 15)
        Me.chkAU001003.TabIndex = 2
        Me.chkAU001003.Text = "3 - Anticipazione"
        Me.chkAU001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtAU001007
        '
        Me.txtAU001007.DecimalDigits = 2
        Me.txtAU001007.Location = New System.Drawing.Point(541, 109)
        Me.txtAU001007.Name = "txtAU001007"
        Me.txtAU001007.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001007.TabIndex = 10
        Me.txtAU001007.Text = "0,00"
        Me.txtAU001007.Value = 0.0R
        Me.txtAU001007.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(545, 74)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(174, 34)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "7 - Altre somme non soggette a ritenuta"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageH2
        '
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox45)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox44)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox43)
        Me.UiTabPageH2.Key = "UiTabPageH2"
        Me.UiTabPageH2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH2.Name = "UiTabPageH2"
        Me.UiTabPageH2.Size = New System.Drawing.Size(866, 673)
        Me.UiTabPageH2.TabStop = True
        Me.UiTabPageH2.Text = "Dati Previdenziali  - Fallimento e liquidazione coatta amministrativa - Redditi e" & _
    "rogati da altri soggetti"
        '
        'UiGroupBox45
        '
        Me.UiGroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox45.Controls.Add(Me.txtAU001062)
        Me.UiGroupBox45.Controls.Add(Me.Label288)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001061)
        Me.UiGroupBox45.Controls.Add(Me.Label287)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001060)
        Me.UiGroupBox45.Controls.Add(Me.Label286)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001056)
        Me.UiGroupBox45.Controls.Add(Me.Label285)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001059)
        Me.UiGroupBox45.Controls.Add(Me.Label284)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001058)
        Me.UiGroupBox45.Controls.Add(Me.Label283)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001057)
        Me.UiGroupBox45.Controls.Add(Me.Label282)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001055)
        Me.UiGroupBox45.Controls.Add(Me.Label281)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001054)
        Me.UiGroupBox45.Controls.Add(Me.Label280)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001053)
        Me.UiGroupBox45.Controls.Add(Me.Label279)
        Me.UiGroupBox45.Controls.Add(Me.Label278)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001052)
        Me.UiGroupBox45.Location = New System.Drawing.Point(7, 274)
        Me.UiGroupBox45.Name = "UiGroupBox45"
        Me.UiGroupBox45.Size = New System.Drawing.Size(844, 171)
        Me.UiGroupBox45.TabIndex = 2
        Me.UiGroupBox45.Text = "REDDITI EROGATI DA ALTRI SOGGETTI"
        Me.UiGroupBox45.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtAU001062
        '
        Me.txtAU001062.DecimalDigits = 2
        Me.txtAU001062.Location = New System.Drawing.Point(360, 145)
        Me.txtAU001062.Name = "txtAU001062"
        Me.txtAU001062.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001062.TabIndex = 21
        Me.txtAU001062.Text = "0,00"
        Me.txtAU001062.Value = 0.0R
        Me.txtAU001062.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001062.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(357, 114)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(174, 30)
        Me.Label288.TabIndex = 20
        Me.Label288.Text = "62 - Addizionale comunale sospesa"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001061
        '
        Me.txtAU001061.DecimalDigits = 2
        Me.txtAU001061.Location = New System.Drawing.Point(183, 145)
        Me.txtAU001061.Name = "txtAU001061"
        Me.txtAU001061.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001061.TabIndex = 19
        Me.txtAU001061.Text = "0,00"
        Me.txtAU001061.Value = 0.0R
        Me.txtAU001061.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001061.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(179, 114)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(174, 30)
        Me.Label287.TabIndex = 18
        Me.Label287.Text = "61 - Addizionale comunale a titolo d’imposta"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001060
        '
        Me.txtAU001060.DecimalDigits = 2
        Me.txtAU001060.Location = New System.Drawing.Point(5, 145)
        Me.txtAU001060.Name = "txtAU001060"
        Me.txtAU001060.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001060.TabIndex = 17
        Me.txtAU001060.Text = "0,00"
        Me.txtAU001060.Value = 0.0R
        Me.txtAU001060.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001060.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(3, 114)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(174, 28)
        Me.Label286.TabIndex = 16
        Me.Label286.Text = "60 - Addizionale comunale a titolo d’acconto"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001056
        '
        Me.txtAU001056.DecimalDigits = 2
        Me.txtAU001056.Location = New System.Drawing.Point(6, 91)
        Me.txtAU001056.Name = "txtAU001056"
        Me.txtAU001056.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001056.TabIndex = 9
        Me.txtAU001056.Text = "0,00"
        Me.txtAU001056.Value = 0.0R
        Me.txtAU001056.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001056.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(3, 70)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(174, 18)
        Me.Label285.TabIndex = 8
        Me.Label285.Text = "56 - Ritenute sospese"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001059
        '
        Me.txtAU001059.DecimalDigits = 2
        Me.txtAU001059.Location = New System.Drawing.Point(537, 91)
        Me.txtAU001059.Name = "txtAU001059"
        Me.txtAU001059.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001059.TabIndex = 15
        Me.txtAU001059.Text = "0,00"
        Me.txtAU001059.Value = 0.0R
        Me.txtAU001059.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001059.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(537, 54)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(174, 34)
        Me.Label284.TabIndex = 14
        Me.Label284.Text = "59 - Addizionale Regionale sospesa"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001058
        '
        Me.txtAU001058.DecimalDigits = 2
        Me.txtAU001058.Location = New System.Drawing.Point(360, 91)
        Me.txtAU001058.Name = "txtAU001058"
        Me.txtAU001058.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001058.TabIndex = 13
        Me.txtAU001058.Text = "0,00"
        Me.txtAU001058.Value = 0.0R
        Me.txtAU001058.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001058.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(363, 54)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(174, 34)
        Me.Label283.TabIndex = 12
        Me.Label283.Text = "58 - Addizionale Regionale a titolo d’imposta"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001057
        '
        Me.txtAU001057.DecimalDigits = 2
        Me.txtAU001057.Location = New System.Drawing.Point(183, 91)
        Me.txtAU001057.Name = "txtAU001057"
        Me.txtAU001057.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001057.TabIndex = 11
        Me.txtAU001057.Text = "0,00"
        Me.txtAU001057.Value = 0.0R
        Me.txtAU001057.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001057.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(183, 54)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(174, 34)
        Me.Label282.TabIndex = 10
        Me.Label282.Text = "57 - Addizionale Regionale a titolo d’acconto"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001055
        '
        Me.txtAU001055.DecimalDigits = 2
        Me.txtAU001055.Location = New System.Drawing.Point(537, 31)
        Me.txtAU001055.Name = "txtAU001055"
        Me.txtAU001055.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001055.TabIndex = 7
        Me.txtAU001055.Text = "0,00"
        Me.txtAU001055.Value = 0.0R
        Me.txtAU001055.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001055.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(533, 12)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(174, 18)
        Me.Label281.TabIndex = 6
        Me.Label281.Text = "55 - Ritenute a titolo d’imposta"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001054
        '
        Me.txtAU001054.DecimalDigits = 2
        Me.txtAU001054.Location = New System.Drawing.Point(360, 31)
        Me.txtAU001054.Name = "txtAU001054"
        Me.txtAU001054.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001054.TabIndex = 5
        Me.txtAU001054.Text = "0,00"
        Me.txtAU001054.Value = 0.0R
        Me.txtAU001054.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001054.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(356, 12)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(174, 18)
        Me.Label280.TabIndex = 4
        Me.Label280.Text = "54 - Ritenute a titolo d’acconto"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001053
        '
        Me.txtAU001053.DecimalDigits = 2
        Me.txtAU001053.Location = New System.Drawing.Point(183, 31)
        Me.txtAU001053.Name = "txtAU001053"
        Me.txtAU001053.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001053.TabIndex = 3
        Me.txtAU001053.Text = "0,00"
        Me.txtAU001053.Value = 0.0R
        Me.txtAU001053.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001053.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(179, 12)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(174, 18)
        Me.Label279.TabIndex = 2
        Me.Label279.Text = "53 - Imponibile"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(6, 15)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(97, 13)
        Me.Label278.TabIndex = 0
        Me.Label278.Text = "52 - Codice Fiscale"
        '
        'txtAU001052
        '
        Me.txtAU001052.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001052.Location = New System.Drawing.Point(6, 31)
        Me.txtAU001052.MaxLength = 16
        Me.txtAU001052.Name = "txtAU001052"
        Me.txtAU001052.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001052.TabIndex = 1
        Me.txtAU001052.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox44
        '
        Me.UiGroupBox44.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox44.Controls.Add(Me.txtAU001042)
        Me.UiGroupBox44.Controls.Add(Me.txtAU001041)
        Me.UiGroupBox44.Controls.Add(Me.Label276)
        Me.UiGroupBox44.Controls.Add(Me.Label277)
        Me.UiGroupBox44.Location = New System.Drawing.Point(7, 200)
        Me.UiGroupBox44.Name = "UiGroupBox44"
        Me.UiGroupBox44.Size = New System.Drawing.Size(844, 73)
        Me.UiGroupBox44.TabIndex = 1
        Me.UiGroupBox44.Text = "FALLIMENTO E LIQUIDAZIONE COATTA AMMINISTRATIVA"
        Me.UiGroupBox44.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtAU001042
        '
        Me.txtAU001042.DecimalDigits = 2
        Me.txtAU001042.Location = New System.Drawing.Point(182, 47)
        Me.txtAU001042.Name = "txtAU001042"
        Me.txtAU001042.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001042.TabIndex = 3
        Me.txtAU001042.Text = "0,00"
        Me.txtAU001042.Value = 0.0R
        Me.txtAU001042.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001042.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtAU001041
        '
        Me.txtAU001041.DecimalDigits = 2
        Me.txtAU001041.Location = New System.Drawing.Point(5, 47)
        Me.txtAU001041.Name = "txtAU001041"
        Me.txtAU001041.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001041.TabIndex = 1
        Me.txtAU001041.Text = "0,00"
        Me.txtAU001041.Value = 0.0R
        Me.txtAU001041.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(179, 16)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(174, 28)
        Me.Label276.TabIndex = 2
        Me.Label276.Text = "42 - Somme corrisposte dal curatore/commissario"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(2, 16)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(174, 28)
        Me.Label277.TabIndex = 0
        Me.Label277.Text = "41 - Somme corrisposte prima della data di fallimento"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox43
        '
        Me.UiGroupBox43.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox43.Controls.Add(Me.chkAU001036)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001039)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001038)
        Me.UiGroupBox43.Controls.Add(Me.Label275)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001035)
        Me.UiGroupBox43.Controls.Add(Me.Label274)
        Me.UiGroupBox43.Controls.Add(Me.Label272)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001037)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001034)
        Me.UiGroupBox43.Controls.Add(Me.Label273)
        Me.UiGroupBox43.Controls.Add(Me.Label271)
        Me.UiGroupBox43.Controls.Add(Me.cmbAU001033)
        Me.UiGroupBox43.Controls.Add(Me.Label270)
        Me.UiGroupBox43.Controls.Add(Me.Label269)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001032)
        Me.UiGroupBox43.Controls.Add(Me.Label85)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001030)
        Me.UiGroupBox43.Controls.Add(Me.txtAU001029)
        Me.UiGroupBox43.Controls.Add(Me.Label268)
        Me.UiGroupBox43.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox43.Name = "UiGroupBox43"
        Me.UiGroupBox43.Size = New System.Drawing.Size(844, 196)
        Me.UiGroupBox43.TabIndex = 0
        Me.UiGroupBox43.Text = "DATI PREVIDENZIALI"
        Me.UiGroupBox43.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkAU001036
        '
        Me.chkAU001036.Location = New System.Drawing.Point(371, 133)
        Me.chkAU001036.Name = "chkAU001036"
        Me.chkAU001036.Size = New System.Drawing.Size(112, 15)
        Me.chkAU001036.TabIndex = 14
        Me.chkAU001036.Text = "36 - Altri contributi"
        Me.chkAU001036.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtAU001039
        '
        Me.txtAU001039.DecimalDigits = 2
        Me.txtAU001039.Location = New System.Drawing.Point(360, 170)
        Me.txtAU001039.Name = "txtAU001039"
        Me.txtAU001039.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001039.TabIndex = 20
        Me.txtAU001039.Text = "0,00"
        Me.txtAU001039.Value = 0.0R
        Me.txtAU001039.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001039.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtAU001038
        '
        Me.txtAU001038.DecimalDigits = 2
        Me.txtAU001038.Location = New System.Drawing.Point(183, 170)
        Me.txtAU001038.Name = "txtAU001038"
        Me.txtAU001038.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001038.TabIndex = 18
        Me.txtAU001038.Text = "0,00"
        Me.txtAU001038.Value = 0.0R
        Me.txtAU001038.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001038.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(356, 151)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(174, 18)
        Me.Label275.TabIndex = 19
        Me.Label275.Text = "39 - Contributi versati"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001035
        '
        Me.txtAU001035.DecimalDigits = 2
        Me.txtAU001035.Location = New System.Drawing.Point(185, 128)
        Me.txtAU001035.Name = "txtAU001035"
        Me.txtAU001035.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001035.TabIndex = 13
        Me.txtAU001035.Text = "0,00"
        Me.txtAU001035.Value = 0.0R
        Me.txtAU001035.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(179, 151)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(174, 18)
        Me.Label274.TabIndex = 17
        Me.Label274.Text = "38 - Contributi dovuti"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(179, 93)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(174, 32)
        Me.Label272.TabIndex = 12
        Me.Label272.Text = "35 - Contributi previdenziali a carico del percipiente"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001037
        '
        Me.txtAU001037.DecimalDigits = 2
        Me.txtAU001037.Location = New System.Drawing.Point(6, 170)
        Me.txtAU001037.Name = "txtAU001037"
        Me.txtAU001037.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001037.TabIndex = 16
        Me.txtAU001037.Text = "0,00"
        Me.txtAU001037.Value = 0.0R
        Me.txtAU001037.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001037.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtAU001034
        '
        Me.txtAU001034.DecimalDigits = 2
        Me.txtAU001034.Location = New System.Drawing.Point(8, 128)
        Me.txtAU001034.Name = "txtAU001034"
        Me.txtAU001034.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001034.TabIndex = 11
        Me.txtAU001034.Text = "0,00"
        Me.txtAU001034.Value = 0.0R
        Me.txtAU001034.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(2, 151)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(174, 18)
        Me.Label273.TabIndex = 15
        Me.Label273.Text = "37 - Importo altri contributi"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(2, 93)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(174, 32)
        Me.Label271.TabIndex = 10
        Me.Label271.Text = "34 - Contributi previdenziali a carico del soggetto erogante"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbAU001033
        '
        Me.cmbAU001033.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbAU001033.Location = New System.Drawing.Point(172, 71)
        Me.cmbAU001033.Name = "cmbAU001033"
        Me.cmbAU001033.Size = New System.Drawing.Size(301, 20)
        Me.cmbAU001033.TabIndex = 9
        Me.cmbAU001033.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(172, 55)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(73, 13)
        Me.Label270.TabIndex = 8
        Me.Label270.Text = "33 - Categoria"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(6, 55)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(101, 13)
        Me.Label269.TabIndex = 6
        Me.Label269.Text = "32 - Codice azienda"
        '
        'txtAU001032
        '
        Me.txtAU001032.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001032.Location = New System.Drawing.Point(6, 71)
        Me.txtAU001032.MaxLength = 16
        Me.txtAU001032.Name = "txtAU001032"
        Me.txtAU001032.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001032.TabIndex = 7
        Me.txtAU001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 16)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(187, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "29 - Codice Fiscale Ente previdenziale"
        '
        'txtAU001030
        '
        Me.txtAU001030.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001030.Location = New System.Drawing.Point(202, 32)
        Me.txtAU001030.MaxLength = 16
        Me.txtAU001030.Name = "txtAU001030"
        Me.txtAU001030.Size = New System.Drawing.Size(240, 20)
        Me.txtAU001030.TabIndex = 3
        Me.txtAU001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtAU001029
        '
        Me.txtAU001029.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001029.Location = New System.Drawing.Point(6, 32)
        Me.txtAU001029.MaxLength = 16
        Me.txtAU001029.Name = "txtAU001029"
        Me.txtAU001029.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001029.TabIndex = 1
        Me.txtAU001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(199, 16)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(191, 13)
        Me.Label268.TabIndex = 2
        Me.Label268.Text = "30 - Denominazione Ente previdenziale"
        '
        'UiTabPageH3
        '
        Me.UiTabPageH3.Controls.Add(Me.UiGroupBox48)
        Me.UiTabPageH3.Controls.Add(Me.UiGroupBox47)
        Me.UiTabPageH3.Controls.Add(Me.UiGroupBox46)
        Me.UiTabPageH3.Key = "UiTabPageH3"
        Me.UiTabPageH3.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH3.Name = "UiTabPageH3"
        Me.UiTabPageH3.Size = New System.Drawing.Size(866, 673)
        Me.UiTabPageH3.TabStop = True
        Me.UiTabPageH3.Text = "Altri dati"
        '
        'UiGroupBox48
        '
        Me.UiGroupBox48.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox48.Controls.Add(Me.Label314)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001138)
        Me.UiGroupBox48.Controls.Add(Me.Label312)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001137)
        Me.UiGroupBox48.Controls.Add(Me.Label313)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001136)
        Me.UiGroupBox48.Controls.Add(Me.Label310)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001135)
        Me.UiGroupBox48.Controls.Add(Me.Label311)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001134)
        Me.UiGroupBox48.Controls.Add(Me.Label308)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001133)
        Me.UiGroupBox48.Controls.Add(Me.Label309)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001132)
        Me.UiGroupBox48.Controls.Add(Me.Label307)
        Me.UiGroupBox48.Controls.Add(Me.txtAU001131)
        Me.UiGroupBox48.Controls.Add(Me.Label306)
        Me.UiGroupBox48.Controls.Add(Me.Label304)
        Me.UiGroupBox48.Controls.Add(Me.Label305)
        Me.UiGroupBox48.Controls.Add(Me.Label302)
        Me.UiGroupBox48.Controls.Add(Me.Label303)
        Me.UiGroupBox48.Controls.Add(Me.Label300)
        Me.UiGroupBox48.Controls.Add(Me.Label301)
        Me.UiGroupBox48.Controls.Add(Me.Label299)
        Me.UiGroupBox48.Controls.Add(Me.Label298)
        Me.UiGroupBox48.Location = New System.Drawing.Point(7, 214)
        Me.UiGroupBox48.Name = "UiGroupBox48"
        Me.UiGroupBox48.Size = New System.Drawing.Size(844, 204)
        Me.UiGroupBox48.TabIndex = 2
        Me.UiGroupBox48.Text = "Somme corrisposte a titolo di indennità di esproprio, altre indennità e interessi"
        Me.UiGroupBox48.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label314
        '
        Me.Label314.Location = New System.Drawing.Point(18, 96)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(754, 24)
        Me.Label314.TabIndex = 12
        Me.Label314.Text = "__________________________________________________________________________________________________________________________________________________"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtAU001138
        '
        Me.txtAU001138.DecimalDigits = 2
        Me.txtAU001138.Location = New System.Drawing.Point(601, 167)
        Me.txtAU001138.Name = "txtAU001138"
        Me.txtAU001138.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001138.TabIndex = 24
        Me.txtAU001138.Text = "0,00"
        Me.txtAU001138.Value = 0.0R
        Me.txtAU001138.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001138.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(601, 148)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(170, 18)
        Me.Label312.TabIndex = 23
        Me.Label312.Text = "138 - Ritenute operate"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001137
        '
        Me.txtAU001137.DecimalDigits = 2
        Me.txtAU001137.Location = New System.Drawing.Point(424, 167)
        Me.txtAU001137.Name = "txtAU001137"
        Me.txtAU001137.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001137.TabIndex = 22
        Me.txtAU001137.Text = "0,00"
        Me.txtAU001137.Value = 0.0R
        Me.txtAU001137.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001137.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(424, 148)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(170, 18)
        Me.Label313.TabIndex = 21
        Me.Label313.Text = "137 - Somme corrisposte"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001136
        '
        Me.txtAU001136.DecimalDigits = 2
        Me.txtAU001136.Location = New System.Drawing.Point(195, 167)
        Me.txtAU001136.Name = "txtAU001136"
        Me.txtAU001136.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001136.TabIndex = 18
        Me.txtAU001136.Text = "0,00"
        Me.txtAU001136.Value = 0.0R
        Me.txtAU001136.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001136.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Transparent
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(195, 148)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(170, 18)
        Me.Label310.TabIndex = 17
        Me.Label310.Text = "136 - Ritenute operate"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001135
        '
        Me.txtAU001135.DecimalDigits = 2
        Me.txtAU001135.Location = New System.Drawing.Point(18, 167)
        Me.txtAU001135.Name = "txtAU001135"
        Me.txtAU001135.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001135.TabIndex = 16
        Me.txtAU001135.Text = "0,00"
        Me.txtAU001135.Value = 0.0R
        Me.txtAU001135.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001135.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(18, 148)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(170, 18)
        Me.Label311.TabIndex = 15
        Me.Label311.Text = "135 - Somme corrisposte"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001134
        '
        Me.txtAU001134.DecimalDigits = 2
        Me.txtAU001134.Location = New System.Drawing.Point(600, 73)
        Me.txtAU001134.Name = "txtAU001134"
        Me.txtAU001134.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001134.TabIndex = 11
        Me.txtAU001134.Text = "0,00"
        Me.txtAU001134.Value = 0.0R
        Me.txtAU001134.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001134.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(600, 54)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(170, 18)
        Me.Label308.TabIndex = 10
        Me.Label308.Text = "134 - Ritenute operate"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001133
        '
        Me.txtAU001133.DecimalDigits = 2
        Me.txtAU001133.Location = New System.Drawing.Point(423, 73)
        Me.txtAU001133.Name = "txtAU001133"
        Me.txtAU001133.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001133.TabIndex = 9
        Me.txtAU001133.Text = "0,00"
        Me.txtAU001133.Value = 0.0R
        Me.txtAU001133.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001133.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(423, 54)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(170, 18)
        Me.Label309.TabIndex = 8
        Me.Label309.Text = "133 - Somme corrisposte"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001132
        '
        Me.txtAU001132.DecimalDigits = 2
        Me.txtAU001132.Location = New System.Drawing.Point(195, 73)
        Me.txtAU001132.Name = "txtAU001132"
        Me.txtAU001132.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001132.TabIndex = 5
        Me.txtAU001132.Text = "0,00"
        Me.txtAU001132.Value = 0.0R
        Me.txtAU001132.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001132.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label307
        '
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(195, 54)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(170, 18)
        Me.Label307.TabIndex = 4
        Me.Label307.Text = "132 - Ritenute operate"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001131
        '
        Me.txtAU001131.DecimalDigits = 2
        Me.txtAU001131.Location = New System.Drawing.Point(18, 73)
        Me.txtAU001131.Name = "txtAU001131"
        Me.txtAU001131.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001131.TabIndex = 3
        Me.txtAU001131.Text = "0,00"
        Me.txtAU001131.Value = 0.0R
        Me.txtAU001131.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtAU001131.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(18, 54)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(170, 18)
        Me.Label306.TabIndex = 2
        Me.Label306.Text = "131 - Somme corrisposte"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label304
        '
        Me.Label304.Location = New System.Drawing.Point(418, 134)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(353, 14)
        Me.Label304.TabIndex = 20
        Me.Label304.Text = "________________________________________________________"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label305
        '
        Me.Label305.Location = New System.Drawing.Point(432, 120)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(314, 14)
        Me.Label305.TabIndex = 19
        Me.Label305.Text = "ALTRE INDENNITÀ E INTERESSI"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(15, 134)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(353, 14)
        Me.Label302.TabIndex = 14
        Me.Label302.Text = "________________________________________________________"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label303
        '
        Me.Label303.Location = New System.Drawing.Point(29, 120)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(314, 14)
        Me.Label303.TabIndex = 13
        Me.Label303.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(418, 40)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(353, 14)
        Me.Label300.TabIndex = 7
        Me.Label300.Text = "________________________________________________________"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label301
        '
        Me.Label301.Location = New System.Drawing.Point(432, 26)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(314, 14)
        Me.Label301.TabIndex = 6
        Me.Label301.Text = "ALTRE INDENNITÀ E INTERESSI"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.Location = New System.Drawing.Point(18, 40)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(353, 14)
        Me.Label299.TabIndex = 1
        Me.Label299.Text = "________________________________________________________"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(29, 26)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(314, 14)
        Me.Label298.TabIndex = 0
        Me.Label298.Text = "INDENNITÀ DI ESPROPRIO E RISARCIMENTO DEL DANNO"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiGroupBox47
        '
        Me.UiGroupBox47.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox47.Controls.Add(Me.UiGroupBox49)
        Me.UiGroupBox47.Controls.Add(Me.txtAU001104)
        Me.UiGroupBox47.Controls.Add(Me.Label84)
        Me.UiGroupBox47.Controls.Add(Me.txtAU001103)
        Me.UiGroupBox47.Controls.Add(Me.Label294)
        Me.UiGroupBox47.Controls.Add(Me.txtAU001102)
        Me.UiGroupBox47.Controls.Add(Me.Label293)
        Me.UiGroupBox47.Controls.Add(Me.Label292)
        Me.UiGroupBox47.Controls.Add(Me.txtAU001101)
        Me.UiGroupBox47.Location = New System.Drawing.Point(7, 76)
        Me.UiGroupBox47.Name = "UiGroupBox47"
    End Sub

End Class
