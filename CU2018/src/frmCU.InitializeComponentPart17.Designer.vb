Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.txtDF001B21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B21.FormatString = "0"
        Me.txtDF001B21.Location = New System.Drawing.Point(156, 67)
        Me.txtDF001B21.Name = "txtDF001B21"
        Me.txtDF001B21.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B21.TabIndex = 10
        Me.txtDF001B21.Text = "0"
        Me.txtDF001B21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B21.Value = 0
        Me.txtDF001B21.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A21
        '
        Me.txtDF001A21.DecimalDigits = 0
        Me.txtDF001A21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A21.FormatString = "0"
        Me.txtDF001A21.Location = New System.Drawing.Point(109, 67)
        Me.txtDF001A21.Name = "txtDF001A21"
        Me.txtDF001A21.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A21.TabIndex = 8
        Me.txtDF001A21.Text = "0"
        Me.txtDF001A21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A21.Value = 0
        Me.txtDF001A21.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.Color.Transparent
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(109, 52)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(41, 14)
        Me.Label515.TabIndex = 7
        Me.Label515.Text = "anni"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.Transparent
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(106, 25)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(91, 27)
        Me.Label516.TabIndex = 6
        Me.Label516.Text = "821 - Periodo convenzionale"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label505
        '
        Me.Label505.BackColor = System.Drawing.Color.Transparent
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(59, 52)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(41, 14)
        Me.Label505.TabIndex = 4
        Me.Label505.Text = "mesi"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B20
        '
        Me.txtDF001B20.DecimalDigits = 0
        Me.txtDF001B20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B20.FormatString = "0"
        Me.txtDF001B20.Location = New System.Drawing.Point(59, 67)
        Me.txtDF001B20.Name = "txtDF001B20"
        Me.txtDF001B20.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B20.TabIndex = 5
        Me.txtDF001B20.Text = "0"
        Me.txtDF001B20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001B20.Value = 0
        Me.txtDF001B20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A20
        '
        Me.txtDF001A20.DecimalDigits = 0
        Me.txtDF001A20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A20.FormatString = "0"
        Me.txtDF001A20.Location = New System.Drawing.Point(12, 67)
        Me.txtDF001A20.Name = "txtDF001A20"
        Me.txtDF001A20.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A20.TabIndex = 3
        Me.txtDF001A20.Text = "0"
        Me.txtDF001A20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001A20.Value = 0
        Me.txtDF001A20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.Color.Transparent
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(12, 52)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(41, 14)
        Me.Label506.TabIndex = 2
        Me.Label506.Text = "anni"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.Color.Transparent
        Me.Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(9, 25)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(91, 27)
        Me.Label507.TabIndex = 1
        Me.Label507.Text = "820 - Periodo di commisurazione"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label503
        '
        Me.Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(15, 8)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(797, 13)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = resources.GetString("Label503.Text")
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiGroupBox11
        '
        Me.UiGroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox11.Controls.Add(Me.Label502)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001819)
        Me.UiGroupBox11.Controls.Add(Me.chkDF001818)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001817)
        Me.UiGroupBox11.Controls.Add(Me.Label501)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001816)
        Me.UiGroupBox11.Controls.Add(Me.Label500)
        Me.UiGroupBox11.Controls.Add(Me.Label264)
        Me.UiGroupBox11.Controls.Add(Me.Label499)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001815)
        Me.UiGroupBox11.Controls.Add(Me.txtDF001814)
        Me.UiGroupBox11.Location = New System.Drawing.Point(7, 183)
        Me.UiGroupBox11.Name = "UiGroupBox11"
        Me.UiGroupBox11.Size = New System.Drawing.Size(844, 66)
        Me.UiGroupBox11.TabIndex = 1
        Me.UiGroupBox11.Text = "DATI RELATIVI AL RAPPORTO DI LAVORO"
        Me.UiGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(587, 12)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(160, 27)
        Me.Label502.TabIndex = 9
        Me.Label502.Text = "819 - Operazioni straordinarie (codice fiscale del sostituto)"
        '
        'txtDF001819
        '
        Me.txtDF001819.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001819.Location = New System.Drawing.Point(587, 42)
        Me.txtDF001819.MaxLength = 16
        Me.txtDF001819.Name = "txtDF001819"
        Me.txtDF001819.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001819.TabIndex = 10
        Me.txtDF001819.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDF001818
        '
        Me.chkDF001818.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDF001818.Location = New System.Drawing.Point(474, 42)
        Me.chkDF001818.Name = "chkDF001818"
        Me.chkDF001818.Size = New System.Drawing.Size(119, 20)
        Me.chkDF001818.TabIndex = 8
        Me.chkDF001818.Text = "818 - Tempo deter."
        Me.chkDF001818.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtDF001817
        '
        Me.txtDF001817.DecimalDigits = 0
        Me.txtDF001817.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001817.Location = New System.Drawing.Point(421, 42)
        Me.txtDF001817.Name = "txtDF001817"
        Me.txtDF001817.Size = New System.Drawing.Size(47, 20)
        Me.txtDF001817.TabIndex = 7
        Me.txtDF001817.Text = "0"
        Me.txtDF001817.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001817.Value = 0
        Me.txtDF001817.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001817.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label501
        '
        Me.Label501.BackColor = System.Drawing.Color.Transparent
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(388, 12)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(111, 27)
        Me.Label501.TabIndex = 6
        Me.Label501.Text = "817 - Giorni di sospensione"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001816
        '
        Me.txtDF001816.DecimalDigits = 2
        Me.txtDF001816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001816.Location = New System.Drawing.Point(257, 42)
        Me.txtDF001816.Name = "txtDF001816"
        Me.txtDF001816.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001816.TabIndex = 5
        Me.txtDF001816.Text = "0,00"
        Me.txtDF001816.Value = 0.0R
        Me.txtDF001816.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001816.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label500
        '
        Me.Label500.BackColor = System.Drawing.Color.Transparent
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(254, 12)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(152, 27)
        Me.Label500.TabIndex = 4
        Me.Label500.Text = "816 - Quota eccedente"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(125, 5)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(138, 34)
        Me.Label264.TabIndex = 2
        Me.Label264.Text = "815 - Data di cessazione rapporto di lavoro"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label499
        '
        Me.Label499.BackColor = System.Drawing.Color.Transparent
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(9, 5)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(118, 34)
        Me.Label499.TabIndex = 0
        Me.Label499.Text = "814 - Data di inizio rapporto di lavoro"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001815
        '
        Me.txtDF001815.Location = New System.Drawing.Point(133, 42)
        Me.txtDF001815.Mask = "00/00/0000"
        Me.txtDF001815.MaxLength = 10
        Me.txtDF001815.Name = "txtDF001815"
        Me.txtDF001815.Numeric = True
        Me.txtDF001815.Size = New System.Drawing.Size(118, 20)
        Me.txtDF001815.TabIndex = 3
        Me.txtDF001815.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001815.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001814
        '
        Me.txtDF001814.Location = New System.Drawing.Point(9, 42)
        Me.txtDF001814.Mask = "00/00/0000"
        Me.txtDF001814.MaxLength = 10
        Me.txtDF001814.Name = "txtDF001814"
        Me.txtDF001814.Numeric = True
        Me.txtDF001814.Size = New System.Drawing.Size(118, 20)
        Me.txtDF001814.TabIndex = 1
        Me.txtDF001814.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001814.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox14
        '
        Me.UiGroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox14.Controls.Add(Me.txtDF001808)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001813)
        Me.UiGroupBox14.Controls.Add(Me.Label478)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001812)
        Me.UiGroupBox14.Controls.Add(Me.Label479)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001811)
        Me.UiGroupBox14.Controls.Add(Me.Label480)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001810)
        Me.UiGroupBox14.Controls.Add(Me.Label481)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001809)
        Me.UiGroupBox14.Controls.Add(Me.Label482)
        Me.UiGroupBox14.Controls.Add(Me.Label483)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001807)
        Me.UiGroupBox14.Controls.Add(Me.Label484)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001806)
        Me.UiGroupBox14.Controls.Add(Me.Label485)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001805)
        Me.UiGroupBox14.Controls.Add(Me.Label486)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001804)
        Me.UiGroupBox14.Controls.Add(Me.Label487)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001803)
        Me.UiGroupBox14.Controls.Add(Me.Label488)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001802)
        Me.UiGroupBox14.Controls.Add(Me.Label489)
        Me.UiGroupBox14.Controls.Add(Me.txtDF001801)
        Me.UiGroupBox14.Controls.Add(Me.Label490)
        Me.UiGroupBox14.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox14.Name = "UiGroupBox14"
        Me.UiGroupBox14.Size = New System.Drawing.Size(844, 179)
        Me.UiGroupBox14.TabIndex = 0
        Me.UiGroupBox14.Text = "TRATTAMENTO DI FINE RAPPORTO, ALTRE INDENNITÀ E SOMME SOGGETTE A TASSAZIONE SEPAR" & _
            "ATA"
        Me.UiGroupBox14.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001808
        '
        Me.txtDF001808.DecimalDigits = 3
        Me.txtDF001808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001808.Location = New System.Drawing.Point(370, 99)
        Me.txtDF001808.Name = "txtDF001808"
        Me.txtDF001808.Size = New System.Drawing.Size(56, 20)
        Me.txtDF001808.TabIndex = 15
        Me.txtDF001808.Text = "0,000"
        Me.txtDF001808.Value = 0.0R
        Me.txtDF001808.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001808.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001813
        '
        Me.txtDF001813.DecimalDigits = 2
        Me.txtDF001813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001813.Location = New System.Drawing.Point(319, 152)
        Me.txtDF001813.Name = "txtDF001813"
        Me.txtDF001813.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001813.TabIndex = 25
        Me.txtDF001813.Text = "0,00"
        Me.txtDF001813.Value = 0.0R
        Me.txtDF001813.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001813.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label478
        '
        Me.Label478.BackColor = System.Drawing.Color.Transparent
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(316, 122)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(152, 27)
        Me.Label478.TabIndex = 24
        Me.Label478.Text = "813 - TFR mat. dall’1/1/2007 e versato al fondo"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001812
        '
        Me.txtDF001812.DecimalDigits = 2
        Me.txtDF001812.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001812.Location = New System.Drawing.Point(164, 152)
        Me.txtDF001812.Name = "txtDF001812"
        Me.txtDF001812.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001812.TabIndex = 23
        Me.txtDF001812.Text = "0,00"
        Me.txtDF001812.Value = 0.0R
        Me.txtDF001812.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001812.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label479
        '
        Me.Label479.BackColor = System.Drawing.Color.Transparent
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.Location = New System.Drawing.Point(161, 122)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(152, 27)
        Me.Label479.TabIndex = 22
        Me.Label479.Text = "812 - TFR mat. dall’1/1/2001 al 31/12/2006 e vers. al fondo"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001811
        '
        Me.txtDF001811.DecimalDigits = 2
        Me.txtDF001811.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001811.Location = New System.Drawing.Point(9, 152)
        Me.txtDF001811.Name = "txtDF001811"
        Me.txtDF001811.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001811.TabIndex = 21
        Me.txtDF001811.Text = "0,00"
        Me.txtDF001811.Value = 0.0R
        Me.txtDF001811.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001811.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label480
        '
        Me.Label480.BackColor = System.Drawing.Color.Transparent
        Me.Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.Location = New System.Drawing.Point(6, 122)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(152, 27)
        Me.Label480.TabIndex = 20
        Me.Label480.Text = "811 - TFR mat. fino al 31/12/2000 e ver. al f.do"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001810
        '
        Me.txtDF001810.DecimalDigits = 2
        Me.txtDF001810.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001810.Location = New System.Drawing.Point(629, 99)
        Me.txtDF001810.Name = "txtDF001810"
        Me.txtDF001810.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001810.TabIndex = 19
        Me.txtDF001810.Text = "0,00"
        Me.txtDF001810.Value = 0.0R
        Me.txtDF001810.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001810.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label481
        '
        Me.Label481.BackColor = System.Drawing.Color.Transparent
        Me.Label481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.Location = New System.Drawing.Point(626, 69)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(152, 27)
        Me.Label481.TabIndex = 18
        Me.Label481.Text = "810 - TFR maturato dall’ 1/1/2001 e rimasto in azienda"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001809
        '
        Me.txtDF001809.DecimalDigits = 2
        Me.txtDF001809.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001809.Location = New System.Drawing.Point(474, 99)
        Me.txtDF001809.Name = "txtDF001809"
        Me.txtDF001809.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001809.TabIndex = 17
        Me.txtDF001809.Text = "0,00"
        Me.txtDF001809.Value = 0.0R
        Me.txtDF001809.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001809.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label482
        '
        Me.Label482.BackColor = System.Drawing.Color.Transparent
        Me.Label482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.Location = New System.Drawing.Point(471, 69)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(152, 27)
        Me.Label482.TabIndex = 16
        Me.Label482.Text = "809 - TFR mat. fino al 31/12/2000 e rimasto in az."
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label483
        '
        Me.Label483.BackColor = System.Drawing.Color.Transparent
        Me.Label483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.Location = New System.Drawing.Point(316, 69)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(152, 27)
        Me.Label483.TabIndex = 14
        Me.Label483.Text = "808 - Quota spett. per ind. erog. ai sensi art. 2122 c.c."
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001807
        '
        Me.txtDF001807.DecimalDigits = 2
        Me.txtDF001807.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001807.Location = New System.Drawing.Point(164, 99)
        Me.txtDF001807.Name = "txtDF001807"
        Me.txtDF001807.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001807.TabIndex = 13
        Me.txtDF001807.Text = "0,00"
        Me.txtDF001807.Value = 0.0R
        Me.txtDF001807.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001807.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label484
        '
        Me.Label484.BackColor = System.Drawing.Color.Transparent
        Me.Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.Location = New System.Drawing.Point(161, 69)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(152, 27)
        Me.Label484.TabIndex = 12
        Me.Label484.Text = "807 - Ritenute di anni precedenti sospese"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001806
        '
        Me.txtDF001806.DecimalDigits = 2
        Me.txtDF001806.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001806.Location = New System.Drawing.Point(9, 99)
        Me.txtDF001806.Name = "txtDF001806"
        Me.txtDF001806.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001806.TabIndex = 11
        Me.txtDF001806.Text = "0,00"
        Me.txtDF001806.Value = 0.0R
        Me.txtDF001806.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001806.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label485
        '
        Me.Label485.BackColor = System.Drawing.Color.Transparent
        Me.Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.Location = New System.Drawing.Point(6, 69)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(152, 27)
        Me.Label485.TabIndex = 10
        Me.Label485.Text = "806 - Ritenute operate in anni precedenti"
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001805
        '
        Me.txtDF001805.DecimalDigits = 2
        Me.txtDF001805.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001805.Location = New System.Drawing.Point(629, 46)
        Me.txtDF001805.Name = "txtDF001805"
        Me.txtDF001805.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001805.TabIndex = 9
        Me.txtDF001805.Text = "0,00"
        Me.txtDF001805.Value = 0.0R
        Me.txtDF001805.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001805.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label486
        '
        Me.Label486.BackColor = System.Drawing.Color.Transparent
        Me.Label486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.Location = New System.Drawing.Point(626, 16)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(152, 27)
        Me.Label486.TabIndex = 8
        Me.Label486.Text = "805 - Ritenute sospese"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001804
        '
        Me.txtDF001804.DecimalDigits = 2
        Me.txtDF001804.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001804.Location = New System.Drawing.Point(474, 46)
        Me.txtDF001804.Name = "txtDF001804"
        Me.txtDF001804.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001804.TabIndex = 7
        Me.txtDF001804.Text = "0,00"
        Me.txtDF001804.Value = 0.0R
        Me.txtDF001804.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001804.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label487
        '
        Me.Label487.BackColor = System.Drawing.Color.Transparent
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(471, 16)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(152, 27)
        Me.Label487.TabIndex = 6
        Me.Label487.Text = "804 - Ritenuta netta operata nell’anno"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001803
        '
        Me.txtDF001803.DecimalDigits = 2
        Me.txtDF001803.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001803.Location = New System.Drawing.Point(319, 46)
        Me.txtDF001803.Name = "txtDF001803"
        Me.txtDF001803.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001803.TabIndex = 5
        Me.txtDF001803.Text = "0,00"
        Me.txtDF001803.Value = 0.0R
        Me.txtDF001803.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001803.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label488
        '
        Me.Label488.BackColor = System.Drawing.Color.Transparent
        Me.Label488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.Location = New System.Drawing.Point(316, 16)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(152, 27)
        Me.Label488.TabIndex = 4
        Me.Label488.Text = "803 - Detrazione"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001802
        '
        Me.txtDF001802.DecimalDigits = 2
        Me.txtDF001802.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001802.Location = New System.Drawing.Point(164, 46)
        Me.txtDF001802.Name = "txtDF001802"
        Me.txtDF001802.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001802.TabIndex = 3
        Me.txtDF001802.Text = "0,00"
        Me.txtDF001802.Value = 0.0R
        Me.txtDF001802.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001802.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label489
        '
        Me.Label489.BackColor = System.Drawing.Color.Transparent
        Me.Label489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.Location = New System.Drawing.Point(161, 16)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(152, 27)
        Me.Label489.TabIndex = 2
        Me.Label489.Text = "802 - Acconti ed anticipazioni erogati in anni precedenti"
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001801
        '
        Me.txtDF001801.DecimalDigits = 2
        Me.txtDF001801.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001801.Location = New System.Drawing.Point(9, 46)
        Me.txtDF001801.Name = "txtDF001801"
        Me.txtDF001801.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001801.TabIndex = 1
        Me.txtDF001801.Text = "0,00"
        Me.txtDF001801.Value = 0.0R
        Me.txtDF001801.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001801.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.Color.Transparent
        Me.Label490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.Location = New System.Drawing.Point(6, 16)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(152, 27)
        Me.Label490.TabIndex = 0
        Me.Label490.Text = "801 - Ind., acc., ant. e somme erogate nell’anno"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG13
        '
        Me.UiTabPageG13.Controls.Add(Me.UiGroupBox21)
        Me.UiTabPageG13.Controls.Add(Me.UiGroupBox19)
        Me.UiTabPageG13.Key = "UiTabPageG13"
        Me.UiTabPageG13.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG13.Name = "UiTabPageG13"
        Me.UiTabPageG13.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG13.TabStop = True
        Me.UiTabPageG13.Text = "TRATTAMENTO DI FINE RAPPORTO pag.13"
        '
        'UiGroupBox21
        '
        Me.UiGroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox21.Controls.Add(Me.txtDF001862)
        Me.UiGroupBox21.Controls.Add(Me.Label561)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001873)
        Me.UiGroupBox21.Controls.Add(Me.chkDF001855)
        Me.UiGroupBox21.Controls.Add(Me.chkDF001854)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001868)
        Me.UiGroupBox21.Controls.Add(Me.Label563)
        Me.UiGroupBox21.Controls.Add(Me.Label564)
        Me.UiGroupBox21.Controls.Add(Me.Label565)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001856)
        Me.UiGroupBox21.Controls.Add(Me.Label566)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001871)
        Me.UiGroupBox21.Controls.Add(Me.Label567)
        Me.UiGroupBox21.Controls.Add(Me.Label568)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001872)
        Me.UiGroupBox21.Controls.Add(Me.Label569)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001870)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001869)
        Me.UiGroupBox21.Controls.Add(Me.Label570)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001866)
        Me.UiGroupBox21.Controls.Add(Me.Label571)
        Me.UiGroupBox21.Controls.Add(Me.Label572)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001867)
        Me.UiGroupBox21.Controls.Add(Me.Label573)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001865)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001864)
        Me.UiGroupBox21.Controls.Add(Me.Label574)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001863)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001861)
        Me.UiGroupBox21.Controls.Add(Me.Label575)
        Me.UiGroupBox21.Controls.Add(Me.Label576)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001860)
        Me.UiGroupBox21.Controls.Add(Me.Label577)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001B59)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001A59)
        Me.UiGroupBox21.Controls.Add(Me.Label578)
        Me.UiGroupBox21.Controls.Add(Me.Label579)
        Me.UiGroupBox21.Controls.Add(Me.Label580)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001B58)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001A58)
        Me.UiGroupBox21.Controls.Add(Me.Label581)
        Me.UiGroupBox21.Controls.Add(Me.Label582)
        Me.UiGroupBox21.Controls.Add(Me.Label583)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001B57)
        Me.UiGroupBox21.Controls.Add(Me.txtDF001A57)
        Me.UiGroupBox21.Controls.Add(Me.Label584)
        Me.UiGroupBox21.Controls.Add(Me.Label585)
        Me.UiGroupBox21.Controls.Add(Me.Label586)
        Me.UiGroupBox21.Location = New System.Drawing.Point(7, 224)
        Me.UiGroupBox21.Name = "UiGroupBox21"
        Me.UiGroupBox21.Size = New System.Drawing.Size(851, 259)
        Me.UiGroupBox21.TabIndex = 1
        Me.UiGroupBox21.Text = "TFR ED ALTRE INDENNITÀ MATURATE DAL 1/1/2001"
        Me.UiGroupBox21.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001862
        '
        Me.txtDF001862.DecimalDigits = 2
        Me.txtDF001862.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001862.Location = New System.Drawing.Point(508, 112)
        Me.txtDF001862.Name = "txtDF001862"
        Me.txtDF001862.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001862.TabIndex = 25
        Me.txtDF001862.Text = "0,00"
        Me.txtDF001862.Value = 0.0R
        Me.txtDF001862.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001862.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label561
        '
        Me.Label561.Location = New System.Drawing.Point(420, 200)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(253, 27)
        Me.Label561.TabIndex = 46
        Me.Label561.Text = "873 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001873
        '
        Me.txtDF001873.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001873.Location = New System.Drawing.Point(471, 230)
        Me.txtDF001873.MaxLength = 16
        Me.txtDF001873.Name = "txtDF001873"
        Me.txtDF001873.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001873.TabIndex = 47
        Me.txtDF001873.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDF001855
        '
        Me.chkDF001855.Location = New System.Drawing.Point(141, 43)
        Me.chkDF001855.Name = "chkDF001855"
        Me.chkDF001855.Size = New System.Drawing.Size(163, 15)
        Me.chkDF001855.TabIndex = 1
        Me.chkDF001855.Text = "855 - Fondo di tesoreria"
        Me.chkDF001855.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDF001854
        '
        Me.chkDF001854.Location = New System.Drawing.Point(11, 43)
        Me.chkDF001854.Name = "chkDF001854"
        Me.chkDF001854.Size = New System.Drawing.Size(124, 15)
        Me.chkDF001854.TabIndex = 0
        Me.chkDF001854.Text = "854 - Datore di lavoro"
        Me.chkDF001854.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtDF001868
        '
        Me.txtDF001868.DecimalDigits = 2
        Me.txtDF001868.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001868.Location = New System.Drawing.Point(518, 163)
        Me.txtDF001868.Name = "txtDF001868"
        Me.txtDF001868.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001868.TabIndex = 36
        Me.txtDF001868.Text = "0,00"
        Me.txtDF001868.Value = 0.0R
        Me.txtDF001868.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001868.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.Color.Transparent
        Me.Label563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label563.Location = New System.Drawing.Point(515, 133)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(127, 27)
        Me.Label563.TabIndex = 35
        Me.Label563.Text = "868 - TFR destinato al fondo"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label564.Location = New System.Drawing.Point(497, 97)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(145, 12)
        Me.Label564.TabIndex = 24
        Me.Label564.Text = "862 - TFR erogato nel 2017"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label565
        '
        Me.Label565.Location = New System.Drawing.Point(268, 13)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(253, 27)
        Me.Label565.TabIndex = 2
        Me.Label565.Text = "856 - Codice fiscale del datore di lavoro che ha erogato il TFR maturato al 31/12/" & _
            "2006"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001856
        '
        Me.txtDF001856.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001856.Location = New System.Drawing.Point(319, 43)
        Me.txtDF001856.MaxLength = 16
        Me.txtDF001856.Name = "txtDF001856"
        Me.txtDF001856.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001856.TabIndex = 3
        Me.txtDF001856.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label566
        '
        Me.Label566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label566.Location = New System.Drawing.Point(14, 186)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(368, 17)
        Me.Label566.TabIndex = 37
        Me.Label566.Text = "                                        Altre indennità                                             "
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001871
        '
        Me.txtDF001871.DecimalDigits = 2
        Me.txtDF001871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001871.Location = New System.Drawing.Point(211, 230)
        Me.txtDF001871.Name = "txtDF001871"
        Me.txtDF001871.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001871.TabIndex = 43
        Me.txtDF001871.Text = "0,00"
        Me.txtDF001871.Value = 0.0R
        Me.txtDF001871.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001871.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label567
        '
        Me.Label567.BackColor = System.Drawing.Color.Transparent
        Me.Label567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.Location = New System.Drawing.Point(208, 200)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(101, 27)
        Me.Label567.TabIndex = 42
        Me.Label567.Text = "871 - Erogato in anni precedenti"
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label568
        '
        Me.Label568.BackColor = System.Drawing.Color.Transparent
        Me.Label568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.Location = New System.Drawing.Point(306, 200)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(73, 29)
        Me.Label568.TabIndex = 44
        Me.Label568.Text = "872 - Anno di ultima erog."
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001872
        '
        Me.txtDF001872.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001872.Location = New System.Drawing.Point(324, 230)
        Me.txtDF001872.MaxLength = 4
        Me.txtDF001872.Name = "txtDF001872"
        Me.txtDF001872.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001872.TabIndex = 45
        Me.txtDF001872.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001872.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label569
        '
        Me.Label569.BackColor = System.Drawing.Color.Transparent
        Me.Label569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.Location = New System.Drawing.Point(166, 200)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(37, 27)
        Me.Label569.TabIndex = 40
        Me.Label569.Text = "870 - Titolo"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001870
        '
        Me.txtDF001870.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001870.Location = New System.Drawing.Point(166, 230)
        Me.txtDF001870.MaxLength = 1
        Me.txtDF001870.Name = "txtDF001870"
        Me.txtDF001870.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001870.TabIndex = 41
        Me.txtDF001870.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001870.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001869
        '
        Me.txtDF001869.DecimalDigits = 2
        Me.txtDF001869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001869.Location = New System.Drawing.Point(11, 230)
        Me.txtDF001869.Name = "txtDF001869"
        Me.txtDF001869.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001869.TabIndex = 39
        Me.txtDF001869.Text = "0,00"
        Me.txtDF001869.Value = 0.0R
        Me.txtDF001869.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001869.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label570
        '
        Me.Label570.BackColor = System.Drawing.Color.Transparent
        Me.Label570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.Location = New System.Drawing.Point(8, 200)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(152, 27)
        Me.Label570.TabIndex = 38
        Me.Label570.Text = "869 - Ammontare erogato nel 2017"
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001866
        '
        Me.txtDF001866.DecimalDigits = 2
        Me.txtDF001866.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001866.Location = New System.Drawing.Point(305, 163)
        Me.txtDF001866.Name = "txtDF001866"
        Me.txtDF001866.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001866.TabIndex = 32
        Me.txtDF001866.Text = "0,00"
        Me.txtDF001866.Value = 0.0R
        Me.txtDF001866.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001866.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label571
        '
        Me.Label571.BackColor = System.Drawing.Color.Transparent
        Me.Label571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.Location = New System.Drawing.Point(302, 133)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(127, 27)
        Me.Label571.TabIndex = 31
        Me.Label571.Text = "866 - TFR erogato in anni precedenti"
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label572
        '
        Me.Label572.BackColor = System.Drawing.Color.Transparent
        Me.Label572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.Location = New System.Drawing.Point(431, 133)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(81, 29)
        Me.Label572.TabIndex = 33
        Me.Label572.Text = "867 - Anno di ultima erog."
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001867
        '
        Me.txtDF001867.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001867.Location = New System.Drawing.Point(449, 163)
        Me.txtDF001867.MaxLength = 4
        Me.txtDF001867.Name = "txtDF001867"
        Me.txtDF001867.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001867.TabIndex = 34
        Me.txtDF001867.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDF001867.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label573
        '
        Me.Label573.BackColor = System.Drawing.Color.Transparent
        Me.Label573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.Location = New System.Drawing.Point(61, 133)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(88, 27)
        Me.Label573.TabIndex = 28
        Me.Label573.Text = "864 - Rate - 865"
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001865
        '
        Me.txtDF001865.DecimalDigits = 0
    End Sub

End Class
