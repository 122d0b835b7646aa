Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(6, 348)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(797, 13)
        Me.Label457.TabIndex = 50
        Me.Label457.Text = resources.GetString("Label457.Text")
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(6, 296)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(391, 14)
        Me.Label461.TabIndex = 41
        Me.Label461.Text = "                                            REDDITI ESENTI                                                       "
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001546
        '
        Me.txtDB001546.DecimalDigits = 2
        Me.txtDB001546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001546.Location = New System.Drawing.Point(319, 219)
        Me.txtDB001546.Name = "txtDB001546"
        Me.txtDB001546.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001546.TabIndex = 32
        Me.txtDB001546.Text = "0,00"
        Me.txtDB001546.Value = CType(0.0R, Object)
        Me.txtDB001546.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001546.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label462
        '
        Me.Label462.BackColor = System.Drawing.Color.Transparent
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(316, 189)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(152, 27)
        Me.Label462.TabIndex = 31
        Me.Label462.Text = "546 - Addizionale comunale saldo 2017"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001545
        '
        Me.txtDB001545.DecimalDigits = 2
        Me.txtDB001545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001545.Location = New System.Drawing.Point(164, 219)
        Me.txtDB001545.Name = "txtDB001545"
        Me.txtDB001545.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001545.TabIndex = 30
        Me.txtDB001545.Text = "0,00"
        Me.txtDB001545.Value = CType(0.0R, Object)
        Me.txtDB001545.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001545.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.Color.Transparent
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(155, 189)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(152, 27)
        Me.Label463.TabIndex = 29
        Me.Label463.Text = "545 - Addizionale comunale acconto 2017"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001544
        '
        Me.txtDB001544.DecimalDigits = 2
        Me.txtDB001544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001544.Location = New System.Drawing.Point(9, 219)
        Me.txtDB001544.Name = "txtDB001544"
        Me.txtDB001544.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001544.TabIndex = 28
        Me.txtDB001544.Text = "0,00"
        Me.txtDB001544.Value = CType(0.0R, Object)
        Me.txtDB001544.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001544.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label464
        '
        Me.Label464.BackColor = System.Drawing.Color.Transparent
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(6, 189)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(152, 27)
        Me.Label464.TabIndex = 27
        Me.Label464.Text = "544 - Addizionale regionale"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001548
        '
        Me.txtDB001548.DecimalDigits = 2
        Me.txtDB001548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001548.Location = New System.Drawing.Point(164, 273)
        Me.txtDB001548.Name = "txtDB001548"
        Me.txtDB001548.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001548.TabIndex = 36
        Me.txtDB001548.Text = "0,00"
        Me.txtDB001548.Value = CType(0.0R, Object)
        Me.txtDB001548.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001548.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.Transparent
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(161, 243)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(152, 27)
        Me.Label465.TabIndex = 35
        Me.Label465.Text = "548 - Addizionale regionale sospesa"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001543
        '
        Me.txtDB001543.DecimalDigits = 2
        Me.txtDB001543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001543.Location = New System.Drawing.Point(474, 167)
        Me.txtDB001543.Name = "txtDB001543"
        Me.txtDB001543.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001543.TabIndex = 26
        Me.txtDB001543.Text = "0,00"
        Me.txtDB001543.Value = CType(0.0R, Object)
        Me.txtDB001543.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001543.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.Transparent
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(471, 137)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(152, 27)
        Me.Label466.TabIndex = 25
        Me.Label466.Text = "543 - Ritenute"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001547
        '
        Me.txtDB001547.DecimalDigits = 2
        Me.txtDB001547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001547.Location = New System.Drawing.Point(9, 273)
        Me.txtDB001547.Name = "txtDB001547"
        Me.txtDB001547.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001547.TabIndex = 34
        Me.txtDB001547.Text = "0,00"
        Me.txtDB001547.Value = CType(0.0R, Object)
        Me.txtDB001547.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001547.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.Color.Transparent
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(6, 243)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(152, 27)
        Me.Label467.TabIndex = 33
        Me.Label467.Text = "547 - Ritenute sospese"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001542
        '
        Me.txtDB001542.DecimalDigits = 2
        Me.txtDB001542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001542.Location = New System.Drawing.Point(319, 168)
        Me.txtDB001542.Name = "txtDB001542"
        Me.txtDB001542.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001542.TabIndex = 24
        Me.txtDB001542.Text = "0,00"
        Me.txtDB001542.Value = CType(0.0R, Object)
        Me.txtDB001542.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001542.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label468
        '
        Me.Label468.BackColor = System.Drawing.Color.Transparent
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(316, 138)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(152, 27)
        Me.Label468.TabIndex = 23
        Me.Label468.Text = "542 - Reddito conguagliato già compreso nel punto 5"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001541
        '
        Me.txtDB001541.DecimalDigits = 2
        Me.txtDB001541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001541.Location = New System.Drawing.Point(164, 168)
        Me.txtDB001541.Name = "txtDB001541"
        Me.txtDB001541.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001541.TabIndex = 22
        Me.txtDB001541.Text = "0,00"
        Me.txtDB001541.Value = CType(0.0R, Object)
        Me.txtDB001541.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001541.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.Transparent
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(161, 138)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(152, 27)
        Me.Label469.TabIndex = 21
        Me.Label469.Text = "541 - Reddito conguagliato già compreso nel punto 4"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001539
        '
        Me.txtDB001539.DecimalDigits = 2
        Me.txtDB001539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001539.Location = New System.Drawing.Point(629, 115)
        Me.txtDB001539.Name = "txtDB001539"
        Me.txtDB001539.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001539.TabIndex = 18
        Me.txtDB001539.Text = "0,00"
        Me.txtDB001539.Value = CType(0.0R, Object)
        Me.txtDB001539.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001539.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.Color.Transparent
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(626, 85)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(152, 27)
        Me.Label470.TabIndex = 17
        Me.Label470.Text = "539 - Reddito conguagliato già compreso nel punto 2"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001538
        '
        Me.txtDB001538.DecimalDigits = 2
        Me.txtDB001538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001538.Location = New System.Drawing.Point(474, 115)
        Me.txtDB001538.Name = "txtDB001538"
        Me.txtDB001538.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001538.TabIndex = 16
        Me.txtDB001538.Text = "0,00"
        Me.txtDB001538.Value = CType(0.0R, Object)
        Me.txtDB001538.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001538.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label471
        '
        Me.Label471.BackColor = System.Drawing.Color.Transparent
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(471, 85)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(152, 27)
        Me.Label471.TabIndex = 15
        Me.Label471.Text = "538 - Reddito conguagliato già compreso nel punto 1"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(16, 99)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(100, 13)
        Me.Label472.TabIndex = 11
        Me.Label472.Text = "536 - Codice fiscale"
        '
        'txtDB001536
        '
        Me.txtDB001536.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001536.Location = New System.Drawing.Point(9, 117)
        Me.txtDB001536.MaxLength = 16
        Me.txtDB001536.Name = "txtDB001536"
        Me.txtDB001536.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001536.TabIndex = 12
        Me.txtDB001536.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001535
        '
        Me.txtDB001535.DecimalDigits = 2
        Me.txtDB001535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001535.Location = New System.Drawing.Point(629, 59)
        Me.txtDB001535.Name = "txtDB001535"
        Me.txtDB001535.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001535.TabIndex = 10
        Me.txtDB001535.Text = "0,00"
        Me.txtDB001535.Value = CType(0.0R, Object)
        Me.txtDB001535.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001535.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.Color.Transparent
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(626, 29)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(162, 27)
        Me.Label473.TabIndex = 9
        Me.Label473.Text = "535 - Totale redditi conguagliati già compresi nel punto 5"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001534
        '
        Me.txtDB001534.DecimalDigits = 2
        Me.txtDB001534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001534.Location = New System.Drawing.Point(474, 59)
        Me.txtDB001534.Name = "txtDB001534"
        Me.txtDB001534.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001534.TabIndex = 8
        Me.txtDB001534.Text = "0,00"
        Me.txtDB001534.Value = CType(0.0R, Object)
        Me.txtDB001534.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001534.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label474
        '
        Me.Label474.BackColor = System.Drawing.Color.Transparent
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(471, 29)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(161, 27)
        Me.Label474.TabIndex = 7
        Me.Label474.Text = "534 - Totale redditi conguagliati già compresi nel punto 4"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001533
        '
        Me.txtDB001533.DecimalDigits = 2
        Me.txtDB001533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001533.Location = New System.Drawing.Point(319, 59)
        Me.txtDB001533.Name = "txtDB001533"
        Me.txtDB001533.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001533.TabIndex = 6
        Me.txtDB001533.Text = "0,00"
        Me.txtDB001533.Value = CType(0.0R, Object)
        Me.txtDB001533.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001533.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.Color.Transparent
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(316, 29)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(159, 27)
        Me.Label475.TabIndex = 5
        Me.Label475.Text = "533 - Totale redditi conguagliati già compresi nel punto 3"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001531
        '
        Me.txtDB001531.DecimalDigits = 2
        Me.txtDB001531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001531.Location = New System.Drawing.Point(9, 59)
        Me.txtDB001531.Name = "txtDB001531"
        Me.txtDB001531.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001531.TabIndex = 2
        Me.txtDB001531.Text = "0,00"
        Me.txtDB001531.Value = CType(0.0R, Object)
        Me.txtDB001531.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001531.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.Color.Transparent
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(6, 29)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(159, 27)
        Me.Label476.TabIndex = 1
        Me.Label476.Text = "531 - Totale redditi conguagliati già compresi nel punto 1"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label477
        '
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(6, 16)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(797, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = resources.GetString("Label477.Text")
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox30
        '
        Me.UiGroupBox30.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox30.Controls.Add(Me.Label450)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001522)
        Me.UiGroupBox30.Controls.Add(Me.Label449)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001521)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001520)
        Me.UiGroupBox30.Controls.Add(Me.Label448)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001519)
        Me.UiGroupBox30.Controls.Add(Me.Label447)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001518)
        Me.UiGroupBox30.Controls.Add(Me.Label446)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001517)
        Me.UiGroupBox30.Controls.Add(Me.Label445)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001516)
        Me.UiGroupBox30.Controls.Add(Me.Label444)
        Me.UiGroupBox30.Controls.Add(Me.Label443)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001515)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001514)
        Me.UiGroupBox30.Controls.Add(Me.Label167)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001513)
        Me.UiGroupBox30.Controls.Add(Me.Label168)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001512)
        Me.UiGroupBox30.Controls.Add(Me.Label169)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001511)
        Me.UiGroupBox30.Controls.Add(Me.Label170)
        Me.UiGroupBox30.Location = New System.Drawing.Point(3, 7)
        Me.UiGroupBox30.Name = "UiGroupBox30"
        Me.UiGroupBox30.Size = New System.Drawing.Size(848, 173)
        Me.UiGroupBox30.TabIndex = 0
        Me.UiGroupBox30.Text = "COMPENSI RELATIVI AGLI ANNI PRECEDENTI SOGGETTI A TASSAZIONE SEPARATA (da non indi" & _
            "care nella dichiarazione dei redditi)"
        Me.UiGroupBox30.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(471, 132)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(159, 13)
        Me.Label450.TabIndex = 22
        Me.Label450.Text = "522 - Codice fiscale del sostituto"
        '
        'txtDB001522
        '
        Me.txtDB001522.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001522.Location = New System.Drawing.Point(474, 148)
        Me.txtDB001522.MaxLength = 16
        Me.txtDB001522.Name = "txtDB001522"
        Me.txtDB001522.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001522.TabIndex = 23
        Me.txtDB001522.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.Transparent
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(336, 119)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(112, 26)
        Me.Label449.TabIndex = 20
        Me.Label449.Text = "521 - Periodo d’imposta"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001521
        '
        Me.txtDB001521.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001521.Location = New System.Drawing.Point(373, 148)
        Me.txtDB001521.MaxLength = 4
        Me.txtDB001521.Name = "txtDB001521"
        Me.txtDB001521.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001521.TabIndex = 21
        Me.txtDB001521.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001520
        '
        Me.txtDB001520.DecimalDigits = 2
        Me.txtDB001520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001520.Location = New System.Drawing.Point(164, 148)
        Me.txtDB001520.Name = "txtDB001520"
        Me.txtDB001520.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001520.TabIndex = 19
        Me.txtDB001520.Text = "0,00"
        Me.txtDB001520.Value = CType(0.0R, Object)
        Me.txtDB001520.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001520.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.Transparent
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(161, 119)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(152, 26)
        Me.Label448.TabIndex = 18
        Me.Label448.Text = "520 - Detrazioni (Art. 21, comma 4, del T.U.I.R.)"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001519
        '
        Me.txtDB001519.DecimalDigits = 2
        Me.txtDB001519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001519.Location = New System.Drawing.Point(12, 148)
        Me.txtDB001519.Name = "txtDB001519"
        Me.txtDB001519.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001519.TabIndex = 17
        Me.txtDB001519.Text = "0,00"
        Me.txtDB001519.Value = CType(0.0R, Object)
        Me.txtDB001519.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001519.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.Transparent
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(9, 119)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(152, 26)
        Me.Label447.TabIndex = 16
        Me.Label447.Text = "519 - Ritenute sospese"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001518
        '
        Me.txtDB001518.DecimalDigits = 2
        Me.txtDB001518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001518.Location = New System.Drawing.Point(685, 98)
        Me.txtDB001518.Name = "txtDB001518"
        Me.txtDB001518.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001518.TabIndex = 15
        Me.txtDB001518.Text = "0,00"
        Me.txtDB001518.Value = CType(0.0R, Object)
        Me.txtDB001518.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001518.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.Transparent
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(682, 68)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(152, 26)
        Me.Label446.TabIndex = 14
        Me.Label446.Text = "518 - Ritenute operate"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001517
        '
        Me.txtDB001517.DecimalDigits = 2
        Me.txtDB001517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001517.Location = New System.Drawing.Point(513, 98)
        Me.txtDB001517.Name = "txtDB001517"
        Me.txtDB001517.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001517.TabIndex = 13
        Me.txtDB001517.Text = "0,00"
        Me.txtDB001517.Value = CType(0.0R, Object)
        Me.txtDB001517.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001517.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.Transparent
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(497, 68)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(179, 26)
        Me.Label445.TabIndex = 12
        Me.Label445.Text = "517 - Compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001516
        '
        Me.txtDB001516.DecimalDigits = 2
        Me.txtDB001516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001516.Location = New System.Drawing.Point(299, 98)
        Me.txtDB001516.Name = "txtDB001516"
        Me.txtDB001516.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001516.TabIndex = 11
        Me.txtDB001516.Text = "0,00"
        Me.txtDB001516.Value = CType(0.0R, Object)
        Me.txtDB001516.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001516.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(259, 68)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(216, 26)
        Me.Label444.TabIndex = 10
        Me.Label444.Text = "516 - Compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.Transparent
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(66, 68)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(103, 26)
        Me.Label443.TabIndex = 8
        Me.Label443.Text = "515 - Anno apertura successione"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001515
        '
        Me.txtDB001515.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001515.Location = New System.Drawing.Point(103, 98)
        Me.txtDB001515.MaxLength = 4
        Me.txtDB001515.Name = "txtDB001515"
        Me.txtDB001515.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001515.TabIndex = 9
        Me.txtDB001515.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001514
        '
        Me.txtDB001514.DecimalDigits = 2
        Me.txtDB001514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001514.Location = New System.Drawing.Point(685, 46)
        Me.txtDB001514.Name = "txtDB001514"
        Me.txtDB001514.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001514.TabIndex = 7
        Me.txtDB001514.Text = "0,00"
        Me.txtDB001514.Value = CType(0.0R, Object)
        Me.txtDB001514.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001514.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(682, 16)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(152, 27)
        Me.Label167.TabIndex = 6
        Me.Label167.Text = "514 - Totale ritenute sospese"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001513
        '
        Me.txtDB001513.DecimalDigits = 2
        Me.txtDB001513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001513.Location = New System.Drawing.Point(513, 46)
        Me.txtDB001513.Name = "txtDB001513"
        Me.txtDB001513.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001513.TabIndex = 5
        Me.txtDB001513.Text = "0,00"
        Me.txtDB001513.Value = CType(0.0R, Object)
        Me.txtDB001513.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001513.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(510, 16)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(152, 27)
        Me.Label168.TabIndex = 4
        Me.Label168.Text = "513 - Totale ritenute operate"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001512
        '
        Me.txtDB001512.DecimalDigits = 2
        Me.txtDB001512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001512.Location = New System.Drawing.Point(299, 46)
        Me.txtDB001512.Name = "txtDB001512"
        Me.txtDB001512.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001512.TabIndex = 3
        Me.txtDB001512.Text = "0,00"
        Me.txtDB001512.Value = CType(0.0R, Object)
        Me.txtDB001512.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001512.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(254, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(220, 27)
        Me.Label169.TabIndex = 2
        Me.Label169.Text = "512 - Totale compensi arretrati per i quali non è possibile fruire delle detrazion" & _
            "i"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001511
        '
        Me.txtDB001511.DecimalDigits = 2
        Me.txtDB001511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001511.Location = New System.Drawing.Point(45, 46)
        Me.txtDB001511.Name = "txtDB001511"
        Me.txtDB001511.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001511.TabIndex = 1
        Me.txtDB001511.Text = "0,00"
        Me.txtDB001511.Value = CType(0.0R, Object)
        Me.txtDB001511.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001511.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(6, 16)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(240, 27)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "511 - Totale compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG8
        '
        Me.UiTabPageG8.Controls.Add(Me.UiGroupBox32)
        Me.UiTabPageG8.Key = "UiTabPageG8"
        Me.UiTabPageG8.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG8.Name = "UiTabPageG8"
        Me.UiTabPageG8.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG8.TabStop = True
        Me.UiTabPageG8.Text = "DATI FISCALI pag.8"
        '
        'UiGroupBox32
        '
        Me.UiGroupBox32.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox32.Controls.Add(Me.Label689)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001602)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001601)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001600)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001599)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001598)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001597)
        Me.UiGroupBox32.Controls.Add(Me.Label688)
        Me.UiGroupBox32.Controls.Add(Me.Label146)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001577)
        Me.UiGroupBox32.Controls.Add(Me.Label687)
        Me.UiGroupBox32.Controls.Add(Me.Label145)
        Me.UiGroupBox32.Controls.Add(Me.Label147)
        Me.UiGroupBox32.Controls.Add(Me.Label144)
        Me.UiGroupBox32.Controls.Add(Me.Label643)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001583)
        Me.UiGroupBox32.Controls.Add(Me.Label642)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001584)
        Me.UiGroupBox32.Controls.Add(Me.Label641)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001591)
        Me.UiGroupBox32.Controls.Add(Me.Label652)
        Me.UiGroupBox32.Controls.Add(Me.Label640)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001596)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001587)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001586)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001575)
        Me.UiGroupBox32.Controls.Add(Me.Label639)
        Me.UiGroupBox32.Controls.Add(Me.Label645)
        Me.UiGroupBox32.Controls.Add(Me.Label660)
        Me.UiGroupBox32.Controls.Add(Me.Label385)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001595)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001588)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001589)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001592)
        Me.UiGroupBox32.Controls.Add(Me.Label653)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001585)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001574)
        Me.UiGroupBox32.Controls.Add(Me.Label659)
        Me.UiGroupBox32.Controls.Add(Me.Label384)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001579)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001573)
        Me.UiGroupBox32.Controls.Add(Me.Label654)
        Me.UiGroupBox32.Controls.Add(Me.Label658)
        Me.UiGroupBox32.Controls.Add(Me.Label383)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001582)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001576)
        Me.UiGroupBox32.Controls.Add(Me.Label657)
        Me.UiGroupBox32.Controls.Add(Me.Label638)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001578)
        Me.UiGroupBox32.Controls.Add(Me.txtDB001572)
        Me.UiGroupBox32.Controls.Add(Me.Label655)
        Me.UiGroupBox32.Controls.Add(Me.Label656)
        Me.UiGroupBox32.Controls.Add(Me.Label336)
        Me.UiGroupBox32.Controls.Add(Me.Label644)
        Me.UiGroupBox32.Controls.Add(Me.Label335)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001581)
        Me.UiGroupBox32.Controls.Add(Me.cmbDB001571)
        Me.UiGroupBox32.Location = New System.Drawing.Point(9, 12)
        Me.UiGroupBox32.Name = "UiGroupBox32"
        Me.UiGroupBox32.Size = New System.Drawing.Size(834, 419)
        Me.UiGroupBox32.TabIndex = 0
        Me.UiGroupBox32.Text = "SOMME EROGATE PER PREMI DI RISULTATO IN FORZA DI CONTRATTI COLLETTIVI AZIENDALI O " & _
            "TERRITORIALI"
        Me.UiGroupBox32.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label689
        '
        Me.Label689.BackColor = System.Drawing.Color.Transparent
        Me.Label689.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(688, 350)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(130, 27)
        Me.Label689.TabIndex = 52
        Me.Label689.Text = "602 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001602
        '
        Me.txtDB001602.DecimalDigits = 2
        Me.txtDB001602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001602.Location = New System.Drawing.Point(688, 380)
        Me.txtDB001602.Name = "txtDB001602"
        Me.txtDB001602.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001602.TabIndex = 51
        Me.txtDB001602.Text = "0,00"
        Me.txtDB001602.Value = CType(0.0R, Object)
        Me.txtDB001602.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001602.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001601
        '
        Me.txtDB001601.DecimalDigits = 2
        Me.txtDB001601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001601.Location = New System.Drawing.Point(555, 380)
        Me.txtDB001601.Name = "txtDB001601"
        Me.txtDB001601.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001601.TabIndex = 50
        Me.txtDB001601.Text = "0,00"
        Me.txtDB001601.Value = CType(0.0R, Object)
        Me.txtDB001601.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001601.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001600
        '
        Me.txtDB001600.DecimalDigits = 2
        Me.txtDB001600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001600.Location = New System.Drawing.Point(422, 380)
        Me.txtDB001600.Name = "txtDB001600"
        Me.txtDB001600.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001600.TabIndex = 49
        Me.txtDB001600.Text = "0,00"
        Me.txtDB001600.Value = CType(0.0R, Object)
        Me.txtDB001600.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001600.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001599
        '
        Me.txtDB001599.DecimalDigits = 2
        Me.txtDB001599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001599.Location = New System.Drawing.Point(289, 380)
        Me.txtDB001599.Name = "txtDB001599"
        Me.txtDB001599.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001599.TabIndex = 48
        Me.txtDB001599.Text = "0,00"
        Me.txtDB001599.Value = CType(0.0R, Object)
        Me.txtDB001599.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001599.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001598
        '
        Me.txtDB001598.DecimalDigits = 2
        Me.txtDB001598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001598.Location = New System.Drawing.Point(156, 380)
        Me.txtDB001598.Name = "txtDB001598"
        Me.txtDB001598.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001598.TabIndex = 47
        Me.txtDB001598.Text = "0,00"
        Me.txtDB001598.Value = CType(0.0R, Object)
        Me.txtDB001598.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001598.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001597
        '
        Me.txtDB001597.DecimalDigits = 2
        Me.txtDB001597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001597.Location = New System.Drawing.Point(23, 380)
        Me.txtDB001597.Name = "txtDB001597"
        Me.txtDB001597.Size = New System.Drawing.Size(127, 20)
        Me.txtDB001597.TabIndex = 46
        Me.txtDB001597.Text = "0,00"
        Me.txtDB001597.Value = CType(0.0R, Object)
        Me.txtDB001597.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001597.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label688
        '
        Me.Label688.BackColor = System.Drawing.Color.Transparent
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(338, 203)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(130, 27)
        Me.Label688.TabIndex = 45
        Me.Label688.Text = "589 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(338, 84)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(130, 27)
        Me.Label146.TabIndex = 45
        Me.Label146.Text = "579 - Benefit di cui all'art. 51 comma 4 del Tuir"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001577
        '
        Me.txtDB001577.DecimalDigits = 2
        Me.txtDB001577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001577.Location = New System.Drawing.Point(23, 114)
        Me.txtDB001577.Name = "txtDB001577"
        Me.txtDB001577.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001577.TabIndex = 44
        Me.txtDB001577.Text = "0,00"
        Me.txtDB001577.Value = CType(0.0R, Object)
        Me.txtDB001577.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyPositive
        Me.txtDB001577.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label687
        '
        Me.Label687.BackColor = System.Drawing.Color.Transparent
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(520, 135)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(130, 42)
        Me.Label687.TabIndex = 43
        Me.Label687.Text = "585 - di cui sottoforma di contributI di assistenza sanitaria"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(520, 16)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(130, 42)
        Me.Label145.TabIndex = 43
        Me.Label145.Text = "575 - di cui sottoforma di contributi di assistenza sanitaria"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(372, 135)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(151, 42)
        Me.Label147.TabIndex = 43
        Me.Label147.Text = "584 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(372, 16)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(151, 42)
        Me.Label144.TabIndex = 43
        Me.Label144.Text = "574 - di cui sottoforma di contributo alle forme pensionistiche complementari"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label643
        '
        Me.Label643.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.Location = New System.Drawing.Point(20, 264)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(797, 13)
        Me.Label643.TabIndex = 24
        Me.Label643.Text = resources.GetString("Label643.Text")
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001583
        '
        Me.txtDB001583.DecimalDigits = 2
    End Sub

    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents txtDB001546 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents txtDB001545 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents txtDB001544 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents txtDB001548 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents txtDB001543 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents txtDB001547 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents txtDB001542 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents txtDB001541 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents txtDB001539 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents txtDB001538 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents txtDB001536 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB001535 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents txtDB001534 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents txtDB001533 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents txtDB001531 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox30 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents txtDB001522 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents txtDB001521 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB001520 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents txtDB001519 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents txtDB001518 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents txtDB001517 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents txtDB001516 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents txtDB001515 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB001514 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents txtDB001513 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents txtDB001512 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents txtDB001511 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents UiTabPageG8 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox32 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents txtDB001602 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001601 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001600 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001599 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001598 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001597 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label688 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents txtDB001577 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label687 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents txtDB001583 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents txtDB001584 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label641 As System.Windows.Forms.Label
    Friend WithEvents txtDB001591 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Label640 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001596 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents txtDB001587 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001586 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001575 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label639 As System.Windows.Forms.Label
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents txtDB001595 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtDB001588 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001589 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001592 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents txtDB001585 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001574 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents txtDB001579 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001573 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents txtDB001582 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001576 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label657 As System.Windows.Forms.Label
    Friend WithEvents Label638 As System.Windows.Forms.Label
    Friend WithEvents txtDB001578 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDB001572 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents cmbDB001581 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmbDB001571 As Janus.Windows.EditControls.UIComboBox
End Class
