Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim UIComboBoxItem295 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem296 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem297 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem298 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem299 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem300 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem301 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem302 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem303 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem304 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem305 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem306 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(152, 102)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(172, 34)
        Me.Label129.TabIndex = 13
        Me.Label129.Text = "417 - Imp. ecc. escl. dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001416
        '
        Me.txtDB001416.DecimalDigits = 2
        Me.txtDB001416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001416.Location = New System.Drawing.Point(9, 139)
        Me.txtDB001416.Name = "txtDB001416"
        Me.txtDB001416.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001416.TabIndex = 12
        Me.txtDB001416.Text = "0,00"
        Me.txtDB001416.Value = 0R
        Me.txtDB001416.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001416.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(6, 102)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(152, 34)
        Me.Label130.TabIndex = 11
        Me.Label130.Text = "416 - Versati nell’anno"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(6, 89)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(827, 13)
        Me.Label127.TabIndex = 10
        Me.Label127.Text = "                                                            CONTRIBUTI PREVIDENZA COMPLEMENTARE LAVORATORI DI PRIMA OCCUPAZIONE                                                            "
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(736, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(93, 43)
        Me.Label126.TabIndex = 8
        Me.Label126.Text = "415 - Data iscrizione al fondo"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001415
        '
        Me.txtDB001415.Location = New System.Drawing.Point(734, 62)
        Me.txtDB001415.Mask = "00/00/0000"
        Me.txtDB001415.MaxLength = 10
        Me.txtDB001415.Name = "txtDB001415"
        Me.txtDB001415.Numeric = True
        Me.txtDB001415.Size = New System.Drawing.Size(99, 20)
        Me.txtDB001415.TabIndex = 9
        Me.txtDB001415.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001415.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001414
        '
        Me.txtDB001414.DecimalDigits = 2
        Me.txtDB001414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001414.Location = New System.Drawing.Point(579, 62)
        Me.txtDB001414.Name = "txtDB001414"
        Me.txtDB001414.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001414.TabIndex = 7
        Me.txtDB001414.Text = "0,00"
        Me.txtDB001414.Value = 0R
        Me.txtDB001414.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001414.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(576, 10)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(152, 49)
        Me.Label125.TabIndex = 6
        Me.Label125.Text = "414 - TFR destinato al fondo"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001413
        '
        Me.txtDB001413.DecimalDigits = 2
        Me.txtDB001413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001413.Location = New System.Drawing.Point(424, 62)
        Me.txtDB001413.Name = "txtDB001413"
        Me.txtDB001413.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001413.TabIndex = 5
        Me.txtDB001413.Text = "0,00"
        Me.txtDB001413.Value = 0R
        Me.txtDB001413.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001413.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(424, 10)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(152, 48)
        Me.Label122.TabIndex = 4
        Me.Label122.Text = "413 - Contr. prev. compl. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "non dedotti dai redditi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001412
        '
        Me.txtDB001412.DecimalDigits = 2
        Me.txtDB001412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001412.Location = New System.Drawing.Point(269, 62)
        Me.txtDB001412.Name = "txtDB001412"
        Me.txtDB001412.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001412.TabIndex = 3
        Me.txtDB001412.Text = "0,00"
        Me.txtDB001412.Value = 0R
        Me.txtDB001412.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001412.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(281, 10)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(137, 49)
        Me.Label123.TabIndex = 2
        Me.Label123.Text = "412 - Contr. prev. compl. dedotti dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 45)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(162, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "411 - Previdenza complementare"
        '
        'cmbDB001411
        '
        Me.cmbDB001411.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001411.Location = New System.Drawing.Point(6, 62)
        Me.cmbDB001411.Name = "cmbDB001411"
        Me.cmbDB001411.Size = New System.Drawing.Size(257, 20)
        Me.cmbDB001411.TabIndex = 1
        Me.cmbDB001411.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiTabPageG6
        '
        Me.UiTabPageG6.Controls.Add(Me.UiGroupBox23)
        Me.UiTabPageG6.Controls.Add(Me.UiGroupBox29)
        Me.UiTabPageG6.Key = "UiTabPageG6"
        Me.UiTabPageG6.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG6.Name = "UiTabPageG6"
        Me.UiTabPageG6.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG6.TabStop = True
        Me.UiTabPageG6.Text = "DATI FISCALI pag.6"
        '
        'UiGroupBox23
        '
        Me.UiGroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox23.Controls.Add(Me.txtDB001461)
        Me.UiGroupBox23.Controls.Add(Me.Label142)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001460)
        Me.UiGroupBox23.Controls.Add(Me.Label141)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001475)
        Me.UiGroupBox23.Controls.Add(Me.Label334)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001478)
        Me.UiGroupBox23.Controls.Add(Me.Label431)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001473)
        Me.UiGroupBox23.Controls.Add(Me.Label430)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001471)
        Me.UiGroupBox23.Controls.Add(Me.Label429)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001470)
        Me.UiGroupBox23.Controls.Add(Me.Label428)
        Me.UiGroupBox23.Controls.Add(Me.Label427)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001469)
        Me.UiGroupBox23.Controls.Add(Me.Label425)
        Me.UiGroupBox23.Controls.Add(Me.Label426)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001468)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001467)
        Me.UiGroupBox23.Controls.Add(Me.Label424)
        Me.UiGroupBox23.Controls.Add(Me.Label143)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001466)
        Me.UiGroupBox23.Controls.Add(Me.Label423)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001465)
        Me.UiGroupBox23.Controls.Add(Me.Label422)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001464)
        Me.UiGroupBox23.Controls.Add(Me.Label421)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001463)
        Me.UiGroupBox23.Controls.Add(Me.Label420)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001462)
        Me.UiGroupBox23.Controls.Add(Me.Label419)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001459)
        Me.UiGroupBox23.Controls.Add(Me.Label155)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001458)
        Me.UiGroupBox23.Controls.Add(Me.Label152)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001457)
        Me.UiGroupBox23.Controls.Add(Me.Label153)
        Me.UiGroupBox23.Controls.Add(Me.Label154)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001456)
        Me.UiGroupBox23.Controls.Add(Me.Label416)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001455)
        Me.UiGroupBox23.Controls.Add(Me.Label417)
        Me.UiGroupBox23.Controls.Add(Me.Label418)
        Me.UiGroupBox23.Controls.Add(Me.Label151)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001477)
        Me.UiGroupBox23.Controls.Add(Me.chkDB001476)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001474)
        Me.UiGroupBox23.Controls.Add(Me.Label148)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001472)
        Me.UiGroupBox23.Controls.Add(Me.Label149)
        Me.UiGroupBox23.Controls.Add(Me.Label150)
        Me.UiGroupBox23.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox23.Name = "UiGroupBox23"
        Me.UiGroupBox23.Size = New System.Drawing.Size(844, 278)
        Me.UiGroupBox23.TabIndex = 0
        Me.UiGroupBox23.Text = "ALTRI DATI"
        Me.UiGroupBox23.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001461
        '
        Me.txtDB001461.DecimalDigits = 2
        Me.txtDB001461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001461.Location = New System.Drawing.Point(32, 127)
        Me.txtDB001461.Name = "txtDB001461"
        Me.txtDB001461.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001461.TabIndex = 61
        Me.txtDB001461.Text = "0,00"
        Me.txtDB001461.Value = 0R
        Me.txtDB001461.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001461.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(32, 98)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(111, 26)
        Me.Label142.TabIndex = 60
        Me.Label142.Text = "461 - Pensione orfani non campione d'Italia"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001460
        '
        Me.txtDB001460.DecimalDigits = 2
        Me.txtDB001460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001460.Location = New System.Drawing.Point(703, 58)
        Me.txtDB001460.Name = "txtDB001460"
        Me.txtDB001460.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001460.TabIndex = 59
        Me.txtDB001460.Text = "0,00"
        Me.txtDB001460.Value = 0R
        Me.txtDB001460.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001460.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(703, 29)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(100, 26)
        Me.Label141.TabIndex = 58
        Me.Label141.Text = "460 - Pensione orfani"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001475
        '
        Me.txtDB001475.DecimalDigits = 2
        Me.txtDB001475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001475.Location = New System.Drawing.Point(422, 252)
        Me.txtDB001475.Name = "txtDB001475"
        Me.txtDB001475.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001475.TabIndex = 52
        Me.txtDB001475.Text = "0,00"
        Me.txtDB001475.Value = 0R
        Me.txtDB001475.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001475.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.Transparent
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(601, 165)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(100, 13)
        Me.Label334.TabIndex = 44
        Me.Label334.Text = "472 - ritenute"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001478
        '
        Me.txtDB001478.DecimalDigits = 2
        Me.txtDB001478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001478.Location = New System.Drawing.Point(738, 243)
        Me.txtDB001478.Name = "txtDB001478"
        Me.txtDB001478.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001478.TabIndex = 57
        Me.txtDB001478.Text = "0,00"
        Me.txtDB001478.Value = 0R
        Me.txtDB001478.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001478.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(738, 227)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(100, 13)
        Me.Label431.TabIndex = 55
        Me.Label431.Text = "478 - Quota TFR"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001473
        '
        Me.txtDB001473.DecimalDigits = 2
        Me.txtDB001473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001473.Location = New System.Drawing.Point(43, 252)
        Me.txtDB001473.Name = "txtDB001473"
        Me.txtDB001473.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001473.TabIndex = 48
        Me.txtDB001473.Text = "0,00"
        Me.txtDB001473.Value = 0R
        Me.txtDB001473.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001473.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.Color.Transparent
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(194, 215)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(195, 34)
        Me.Label430.TabIndex = 49
        Me.Label430.Text = "474 - Irpef trattenuta dal sostituto successivamente al 28 febbraio 2017"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001471
        '
        Me.txtDB001471.DecimalDigits = 2
        Me.txtDB001471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001471.Location = New System.Drawing.Point(495, 179)
        Me.txtDB001471.Name = "txtDB001471"
        Me.txtDB001471.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001471.TabIndex = 43
        Me.txtDB001471.Text = "0,00"
        Me.txtDB001471.Value = 0R
        Me.txtDB001471.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001471.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(495, 165)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(100, 13)
        Me.Label429.TabIndex = 42
        Me.Label429.Text = "471 - eccedenza"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001470
        '
        Me.txtDB001470.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001470.Location = New System.Drawing.Point(431, 179)
        Me.txtDB001470.MaxLength = 4
        Me.txtDB001470.Name = "txtDB001470"
        Me.txtDB001470.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001470.TabIndex = 41
        Me.txtDB001470.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001470.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.Transparent
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(428, 165)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(64, 13)
        Me.Label428.TabIndex = 40
        Me.Label428.Text = "470 - anno"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(429, 150)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(272, 13)
        Me.Label427.TabIndex = 39
        Me.Label427.Text = "                    BONUS E STOCK OPTION                    "
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001469
        '
        Me.txtDB001469.DecimalDigits = 2
        Me.txtDB001469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001469.Location = New System.Drawing.Point(292, 179)
        Me.txtDB001469.Name = "txtDB001469"
        Me.txtDB001469.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001469.TabIndex = 38
        Me.txtDB001469.Text = "0,00"
        Me.txtDB001469.Value = 0R
        Me.txtDB001469.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001469.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(292, 163)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(100, 13)
        Me.Label425.TabIndex = 37
        Me.Label425.Text = "469 - ammontare"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.Transparent
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(214, 163)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(85, 13)
        Me.Label426.TabIndex = 35
        Me.Label426.Text = "468 - codice"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001468
        '
        Me.cmbDB001468.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem295.FormatStyle.Alpha = 0
        UIComboBoxItem295.IsSeparator = False
        UIComboBoxItem295.Text = ""
        UIComboBoxItem295.Value = 0
        UIComboBoxItem296.FormatStyle.Alpha = 0
        UIComboBoxItem296.IsSeparator = False
        UIComboBoxItem296.Text = "3"
        UIComboBoxItem296.Value = 3
        UIComboBoxItem297.FormatStyle.Alpha = 0
        UIComboBoxItem297.IsSeparator = False
        UIComboBoxItem297.Text = "4"
        UIComboBoxItem297.Value = 4
        UIComboBoxItem298.FormatStyle.Alpha = 0
        UIComboBoxItem298.IsSeparator = False
        UIComboBoxItem298.Text = "6"
        UIComboBoxItem298.Value = 6
        UIComboBoxItem299.FormatStyle.Alpha = 0
        UIComboBoxItem299.IsSeparator = False
        UIComboBoxItem299.Text = "7"
        UIComboBoxItem299.Value = 7
        UIComboBoxItem300.FormatStyle.Alpha = 0
        UIComboBoxItem300.IsSeparator = False
        UIComboBoxItem300.Text = "8"
        UIComboBoxItem300.Value = 8
        Me.cmbDB001468.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem295, UIComboBoxItem296, UIComboBoxItem297, UIComboBoxItem298, UIComboBoxItem299, UIComboBoxItem300})
        Me.cmbDB001468.Location = New System.Drawing.Point(231, 179)
        Me.cmbDB001468.Name = "cmbDB001468"
        Me.cmbDB001468.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001468.TabIndex = 36
        Me.cmbDB001468.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001467
        '
        Me.txtDB001467.DecimalDigits = 2
        Me.txtDB001467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001467.Location = New System.Drawing.Point(95, 179)
        Me.txtDB001467.Name = "txtDB001467"
        Me.txtDB001467.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001467.TabIndex = 34
        Me.txtDB001467.Text = "0,00"
        Me.txtDB001467.Value = 0R
        Me.txtDB001467.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001467.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Transparent
        Me.Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(95, 163)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(100, 13)
        Me.Label424.TabIndex = 33
        Me.Label424.Text = "467 - ammontare"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(17, 163)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(85, 13)
        Me.Label143.TabIndex = 31
        Me.Label143.Text = "466 - codice"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001466
        '
        Me.cmbDB001466.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem301.FormatStyle.Alpha = 0
        UIComboBoxItem301.IsSeparator = False
        UIComboBoxItem301.Text = ""
        UIComboBoxItem301.Value = 0
        UIComboBoxItem302.FormatStyle.Alpha = 0
        UIComboBoxItem302.IsSeparator = False
        UIComboBoxItem302.Text = "1"
        UIComboBoxItem302.Value = 1
        UIComboBoxItem303.FormatStyle.Alpha = 0
        UIComboBoxItem303.IsSeparator = False
        UIComboBoxItem303.Text = "2"
        UIComboBoxItem303.Value = 2
        Me.cmbDB001466.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem301, UIComboBoxItem302, UIComboBoxItem303})
        Me.cmbDB001466.Location = New System.Drawing.Point(34, 179)
        Me.cmbDB001466.Name = "cmbDB001466"
        Me.cmbDB001466.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001466.TabIndex = 32
        Me.cmbDB001466.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(11, 150)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(412, 13)
        Me.Label423.TabIndex = 30
        Me.Label423.Text = "                                                 REDDITI ESENTI                                                 "
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001465
        '
        Me.txtDB001465.DecimalDigits = 0
        Me.txtDB001465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001465.FormatString = "000"
        Me.txtDB001465.Location = New System.Drawing.Point(597, 127)
        Me.txtDB001465.Name = "txtDB001465"
        Me.txtDB001465.Size = New System.Drawing.Size(67, 20)
        Me.txtDB001465.TabIndex = 29
        Me.txtDB001465.Text = "000"
        Me.txtDB001465.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001465.Value = 0
        Me.txtDB001465.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001465.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.Transparent
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(574, 98)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(117, 26)
        Me.Label422.TabIndex = 28
        Me.Label422.Text = "465 - Periodo di pensione"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001464
        '
        Me.txtDB001464.DecimalDigits = 2
        Me.txtDB001464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001464.Location = New System.Drawing.Point(434, 127)
        Me.txtDB001464.Name = "txtDB001464"
        Me.txtDB001464.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001464.TabIndex = 27
        Me.txtDB001464.Text = "0,00"
        Me.txtDB001464.Value = 0R
        Me.txtDB001464.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001464.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.Transparent
        Me.Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(434, 98)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(100, 26)
        Me.Label421.TabIndex = 26
        Me.Label421.Text = "464 - Abitazione principale"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001463
        '
        Me.txtDB001463.DecimalDigits = 2
        Me.txtDB001463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001463.Location = New System.Drawing.Point(289, 127)
        Me.txtDB001463.Name = "txtDB001463"
        Me.txtDB001463.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001463.TabIndex = 25
        Me.txtDB001463.Text = "0,00"
        Me.txtDB001463.Value = 0R
        Me.txtDB001463.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001463.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(289, 98)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(100, 26)
        Me.Label420.TabIndex = 24
        Me.Label420.Text = "463 - Altri redditi"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001462
        '
        Me.txtDB001462.DecimalDigits = 0
        Me.txtDB001462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001462.FormatString = "000"
        Me.txtDB001462.Location = New System.Drawing.Point(182, 127)
        Me.txtDB001462.Name = "txtDB001462"
        Me.txtDB001462.Size = New System.Drawing.Size(67, 20)
        Me.txtDB001462.TabIndex = 23
        Me.txtDB001462.Text = "000"
        Me.txtDB001462.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001462.Value = 0
        Me.txtDB001462.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001462.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.Transparent
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(159, 98)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(117, 26)
        Me.Label419.TabIndex = 22
        Me.Label419.Text = "462 - Numero giorni marittimi"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001459
        '
        Me.txtDB001459.DecimalDigits = 2
        Me.txtDB001459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001459.Location = New System.Drawing.Point(579, 58)
        Me.txtDB001459.Name = "txtDB001459"
        Me.txtDB001459.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001459.TabIndex = 21
        Me.txtDB001459.Text = "0,00"
        Me.txtDB001459.Value = 0R
        Me.txtDB001459.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001459.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(579, 29)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(100, 26)
        Me.Label155.TabIndex = 20
        Me.Label155.Text = "459 - Pensione"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001458
        '
        Me.txtDB001458.DecimalDigits = 2
        Me.txtDB001458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001458.Location = New System.Drawing.Point(434, 58)
        Me.txtDB001458.Name = "txtDB001458"
        Me.txtDB001458.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001458.TabIndex = 19
        Me.txtDB001458.Text = "0,00"
        Me.txtDB001458.Value = 0R
        Me.txtDB001458.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001458.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(420, 29)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(139, 26)
        Me.Label152.TabIndex = 18
        Me.Label152.Text = "458 - Lavoro dipendente contratto tempo determinato"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001457
        '
        Me.txtDB001457.DecimalDigits = 2
        Me.txtDB001457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001457.Location = New System.Drawing.Point(289, 58)
        Me.txtDB001457.Name = "txtDB001457"
        Me.txtDB001457.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001457.TabIndex = 17
        Me.txtDB001457.Text = "0,00"
        Me.txtDB001457.Value = 0R
        Me.txtDB001457.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001457.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(264, 29)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(150, 26)
        Me.Label153.TabIndex = 16
        Me.Label153.Text = "457 - Lavoro dipendente contratto tempo indeterminato"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(267, 16)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(536, 13)
        Me.Label154.TabIndex = 15
        Me.Label154.Text = "                                                           CAMPIONE D’ITALIA                                                           "
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001456
        '
        Me.txtDB001456.DecimalDigits = 2
        Me.txtDB001456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001456.Location = New System.Drawing.Point(151, 60)
        Me.txtDB001456.Name = "txtDB001456"
        Me.txtDB001456.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001456.TabIndex = 14
        Me.txtDB001456.Text = "0,00"
        Me.txtDB001456.Value = 0R
        Me.txtDB001456.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001456.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Transparent
        Me.Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(148, 31)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(107, 26)
        Me.Label416.TabIndex = 13
        Me.Label416.Text = "456 - Con contratto a tempo determinato"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001455
        '
        Me.txtDB001455.DecimalDigits = 2
        Me.txtDB001455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001455.Location = New System.Drawing.Point(32, 60)
        Me.txtDB001455.Name = "txtDB001455"
        Me.txtDB001455.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001455.TabIndex = 12
        Me.txtDB001455.Text = "0,00"
        Me.txtDB001455.Value = 0R
        Me.txtDB001455.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001455.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.Transparent
        Me.Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(29, 31)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(107, 26)
        Me.Label417.TabIndex = 11
        Me.Label417.Text = "455 - Con contratto a tempo indeterminato"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(17, 16)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(244, 13)
        Me.Label418.TabIndex = 10
        Me.Label418.Text = "          REDDITO FRONTALIERI          "
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(679, 211)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(65, 26)
        Me.Label151.TabIndex = 54
        Me.Label151.Text = "477 - Casi particolari"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001477
        '
        Me.cmbDB001477.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem304.FormatStyle.Alpha = 0
        UIComboBoxItem304.IsSeparator = False
        UIComboBoxItem304.Text = ""
        UIComboBoxItem305.FormatStyle.Alpha = 0
        UIComboBoxItem305.IsSeparator = False
        UIComboBoxItem305.Text = "A"
        UIComboBoxItem305.Value = "A"
        UIComboBoxItem306.FormatStyle.Alpha = 0
        UIComboBoxItem306.IsSeparator = False
        UIComboBoxItem306.Text = "B"
        UIComboBoxItem306.Value = "B"
        Me.cmbDB001477.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem304, UIComboBoxItem305, UIComboBoxItem306})
        Me.cmbDB001477.Location = New System.Drawing.Point(687, 243)
        Me.cmbDB001477.Name = "cmbDB001477"
        Me.cmbDB001477.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001477.TabIndex = 56
        Me.cmbDB001477.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB001476
        '
        Me.chkDB001476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001476.Location = New System.Drawing.Point(563, 231)
        Me.chkDB001476.Name = "chkDB001476"
        Me.chkDB001476.Size = New System.Drawing.Size(113, 31)
        Me.chkDB001476.TabIndex = 53
        Me.chkDB001476.Text = "476 - Applicazione maggiore ritenuta"
        Me.chkDB001476.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001474
        '
        Me.txtDB001474.DecimalDigits = 2
        Me.txtDB001474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001474.Location = New System.Drawing.Point(239, 252)
        Me.txtDB001474.Name = "txtDB001474"
        Me.txtDB001474.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001474.TabIndex = 50
        Me.txtDB001474.Text = "0,00"
        Me.txtDB001474.Value = 0R
        Me.txtDB001474.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001474.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(395, 215)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(165, 34)
        Me.Label148.TabIndex = 51
        Me.Label148.Text = "475 - Irpef da versare all’erario da parte del dipendente"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001472
        '
        Me.txtDB001472.DecimalDigits = 2
        Me.txtDB001472.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001472.Location = New System.Drawing.Point(601, 179)
        Me.txtDB001472.Name = "txtDB001472"
        Me.txtDB001472.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001472.TabIndex = 45
        Me.txtDB001472.Text = "0,00"
        Me.txtDB001472.Value = 0R
        Me.txtDB001472.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001472.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(11, 215)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(177, 34)
        Me.Label149.TabIndex = 47
        Me.Label149.Text = "473 - Irpef da trattenere dal sostituto successivamente al 28 febbraio"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(17, 202)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(553, 13)
        Me.Label150.TabIndex = 46
        Me.Label150.Text = "                                                          INCAPIENZA IN SEDE DI CONGUAGLIO                                                          "
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox29
        '
        Me.UiGroupBox29.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox29.Controls.Add(Me.Label442)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001492)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001491)
        Me.UiGroupBox29.Controls.Add(Me.Label441)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001490)
        Me.UiGroupBox29.Controls.Add(Me.Label440)
        Me.UiGroupBox29.Controls.Add(Me.Label439)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001B89)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001A89)
        Me.UiGroupBox29.Controls.Add(Me.Label438)
        Me.UiGroupBox29.Controls.Add(Me.Label437)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001488)
        Me.UiGroupBox29.Controls.Add(Me.Label436)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001487)
        Me.UiGroupBox29.Controls.Add(Me.Label435)
        Me.UiGroupBox29.Controls.Add(Me.Label434)
        Me.UiGroupBox29.Controls.Add(Me.cmbDB001486)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001485)
        Me.UiGroupBox29.Controls.Add(Me.Label433)
        Me.UiGroupBox29.Controls.Add(Me.Label432)
        Me.UiGroupBox29.Controls.Add(Me.cmbDB001484)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001501)
        Me.UiGroupBox29.Controls.Add(Me.Label166)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001500)
        Me.UiGroupBox29.Controls.Add(Me.Label165)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001499)
        Me.UiGroupBox29.Controls.Add(Me.Label164)
        Me.UiGroupBox29.Controls.Add(Me.Label160)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001498)
        Me.UiGroupBox29.Controls.Add(Me.Label161)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001497)
        Me.UiGroupBox29.Controls.Add(Me.Label162)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001496)
        Me.UiGroupBox29.Controls.Add(Me.Label163)
        Me.UiGroupBox29.Controls.Add(Me.Label156)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001483)
        Me.UiGroupBox29.Controls.Add(Me.Label157)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001482)
        Me.UiGroupBox29.Controls.Add(Me.Label158)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001481)
        Me.UiGroupBox29.Controls.Add(Me.Label159)
        Me.UiGroupBox29.Location = New System.Drawing.Point(7, 282)
        Me.UiGroupBox29.Name = "UiGroupBox29"
        Me.UiGroupBox29.Size = New System.Drawing.Size(844, 220)
        Me.UiGroupBox29.TabIndex = 1
        Me.UiGroupBox29.Text = "REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA"
        Me.UiGroupBox29.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(257, 107)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(159, 13)
        Me.Label442.TabIndex = 26
        Me.Label442.Text = "492 - Codice fiscale del sostituto"
        '
        'txtDB001492
        '
        Me.txtDB001492.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001492.Location = New System.Drawing.Point(260, 123)
        Me.txtDB001492.MaxLength = 16
        Me.txtDB001492.Name = "txtDB001492"
        Me.txtDB001492.Size = New System.Drawing.Size(160, 20)
    End Sub
End Class
