Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(6, 191)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(152, 34)
        Me.Label112.TabIndex = 26
        Me.Label112.Text = "374 - Credito d’imposta per le imposte pagate all’estero"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001373
        '
        Me.txtDB001373.DecimalDigits = 2
        Me.txtDB001373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001373.Location = New System.Drawing.Point(322, 171)
        Me.txtDB001373.Name = "txtDB001373"
        Me.txtDB001373.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001373.TabIndex = 25
        Me.txtDB001373.Text = "0,00"
        Me.txtDB001373.Value = 0R
        Me.txtDB001373.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001373.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(319, 134)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(152, 34)
        Me.Label113.TabIndex = 24
        Me.Label113.Text = "373 - Totale detrazioni"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001372
        '
        Me.txtDB001372.DecimalDigits = 2
        Me.txtDB001372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001372.Location = New System.Drawing.Point(164, 171)
        Me.txtDB001372.Name = "txtDB001372"
        Me.txtDB001372.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001372.TabIndex = 23
        Me.txtDB001372.Text = "0,00"
        Me.txtDB001372.Value = 0R
        Me.txtDB001372.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001372.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(161, 134)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(152, 34)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "372 - Credito per canoni di locazione recuperato"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001371
        '
        Me.txtDB001371.DecimalDigits = 2
        Me.txtDB001371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001371.Location = New System.Drawing.Point(9, 171)
        Me.txtDB001371.Name = "txtDB001371"
        Me.txtDB001371.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001371.TabIndex = 21
        Me.txtDB001371.Text = "0,00"
        Me.txtDB001371.Value = 0R
        Me.txtDB001371.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001371.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(6, 134)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(152, 34)
        Me.Label115.TabIndex = 20
        Me.Label115.Text = "371 - Credito non riconosciuto per canoni di locazione"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001370
        '
        Me.txtDB001370.DecimalDigits = 2
        Me.txtDB001370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001370.Location = New System.Drawing.Point(632, 111)
        Me.txtDB001370.Name = "txtDB001370"
        Me.txtDB001370.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001370.TabIndex = 19
        Me.txtDB001370.Text = "0,00"
        Me.txtDB001370.Value = 0R
        Me.txtDB001370.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001370.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(629, 74)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(152, 34)
        Me.Label109.TabIndex = 18
        Me.Label109.Text = "370 - Credito riconosciuto per canoni di locazione"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001369
        '
        Me.txtDB001369.DecimalDigits = 2
        Me.txtDB001369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001369.Location = New System.Drawing.Point(477, 111)
        Me.txtDB001369.Name = "txtDB001369"
        Me.txtDB001369.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001369.TabIndex = 17
        Me.txtDB001369.Text = "0,00"
        Me.txtDB001369.Value = 0R
        Me.txtDB001369.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001369.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(474, 74)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(152, 34)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "369 - Detrazioni per canoni di locazione"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001368
        '
        Me.txtDB001368.DecimalDigits = 2
        Me.txtDB001368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001368.Location = New System.Drawing.Point(322, 111)
        Me.txtDB001368.Name = "txtDB001368"
        Me.txtDB001368.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001368.TabIndex = 15
        Me.txtDB001368.Text = "0,00"
        Me.txtDB001368.Value = 0R
        Me.txtDB001368.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001368.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(319, 74)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(152, 34)
        Me.Label101.TabIndex = 14
        Me.Label101.Text = "368 -Totale detrazioni per oneri"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001367
        '
        Me.txtDB001367.DecimalDigits = 2
        Me.txtDB001367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001367.Location = New System.Drawing.Point(164, 111)
        Me.txtDB001367.Name = "txtDB001367"
        Me.txtDB001367.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001367.TabIndex = 13
        Me.txtDB001367.Text = "0,00"
        Me.txtDB001367.Value = 0R
        Me.txtDB001367.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001367.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(161, 74)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(152, 34)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "367 - Detr. per lav. dip., pensioni e redditi assimilati"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001366
        '
        Me.txtDB001366.DecimalDigits = 2
        Me.txtDB001366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001366.Location = New System.Drawing.Point(9, 111)
        Me.txtDB001366.Name = "txtDB001366"
        Me.txtDB001366.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001366.TabIndex = 11
        Me.txtDB001366.Text = "0,00"
        Me.txtDB001366.Value = 0R
        Me.txtDB001366.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001366.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(6, 74)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(152, 34)
        Me.Label103.TabIndex = 10
        Me.Label103.Text = "366 - Credito per famiglie numerose recuperato"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001365
        '
        Me.txtDB001365.DecimalDigits = 2
        Me.txtDB001365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001365.Location = New System.Drawing.Point(629, 51)
        Me.txtDB001365.Name = "txtDB001365"
        Me.txtDB001365.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001365.TabIndex = 9
        Me.txtDB001365.Text = "0,00"
        Me.txtDB001365.Value = 0R
        Me.txtDB001365.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001365.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(626, 14)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(152, 34)
        Me.Label104.TabIndex = 8
        Me.Label104.Text = "365 - Credito non riconosciuto per famiglie numerose"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001364
        '
        Me.txtDB001364.DecimalDigits = 2
        Me.txtDB001364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001364.Location = New System.Drawing.Point(474, 51)
        Me.txtDB001364.Name = "txtDB001364"
        Me.txtDB001364.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001364.TabIndex = 7
        Me.txtDB001364.Text = "0,00"
        Me.txtDB001364.Value = 0R
        Me.txtDB001364.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001364.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(471, 14)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(152, 34)
        Me.Label105.TabIndex = 6
        Me.Label105.Text = "364 - Credito riconosciuto per famiglie numerose"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001363
        '
        Me.txtDB001363.DecimalDigits = 2
        Me.txtDB001363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001363.Location = New System.Drawing.Point(319, 51)
        Me.txtDB001363.Name = "txtDB001363"
        Me.txtDB001363.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001363.TabIndex = 5
        Me.txtDB001363.Text = "0,00"
        Me.txtDB001363.Value = 0R
        Me.txtDB001363.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001363.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(316, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(152, 32)
        Me.Label106.TabIndex = 4
        Me.Label106.Text = "363 - Detrazioni per famiglie numerose"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001362
        '
        Me.txtDB001362.DecimalDigits = 2
        Me.txtDB001362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001362.Location = New System.Drawing.Point(164, 51)
        Me.txtDB001362.Name = "txtDB001362"
        Me.txtDB001362.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001362.TabIndex = 3
        Me.txtDB001362.Text = "0,00"
        Me.txtDB001362.Value = 0R
        Me.txtDB001362.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001362.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(161, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(152, 34)
        Me.Label107.TabIndex = 2
        Me.Label107.Text = "362 - Detrazioni per carichi di famiglia"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001361
        '
        Me.txtDB001361.DecimalDigits = 2
        Me.txtDB001361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001361.Location = New System.Drawing.Point(9, 51)
        Me.txtDB001361.Name = "txtDB001361"
        Me.txtDB001361.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001361.TabIndex = 1
        Me.txtDB001361.Text = "0,00"
        Me.txtDB001361.Value = 0R
        Me.txtDB001361.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001361.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(6, 14)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(152, 34)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "361 - Imposta lorda"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG5
        '
        Me.UiTabPageG5.Controls.Add(Me.UiGroupBox22)
        Me.UiTabPageG5.Controls.Add(Me.UiGroupBox16)
        Me.UiTabPageG5.Key = "UiTabPageG5"
        Me.UiTabPageG5.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG5.Name = "UiTabPageG5"
        Me.UiTabPageG5.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG5.TabStop = True
        Me.UiTabPageG5.Text = "DATI FISCALI pag.5"
        '
        'UiGroupBox22
        '
        Me.UiGroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox22.Controls.Add(Me.Label415)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001443)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001439)
        Me.UiGroupBox22.Controls.Add(Me.Label414)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001438)
        Me.UiGroupBox22.Controls.Add(Me.Label413)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001437)
        Me.UiGroupBox22.Controls.Add(Me.Label411)
        Me.UiGroupBox22.Controls.Add(Me.Label412)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001436)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001435)
        Me.UiGroupBox22.Controls.Add(Me.Label409)
        Me.UiGroupBox22.Controls.Add(Me.Label410)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001434)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001433)
        Me.UiGroupBox22.Controls.Add(Me.Label408)
        Me.UiGroupBox22.Controls.Add(Me.Label367)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001432)
        Me.UiGroupBox22.Controls.Add(Me.Label366)
        Me.UiGroupBox22.Controls.Add(Me.chkDB001444)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001442)
        Me.UiGroupBox22.Controls.Add(Me.Label140)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001441)
        Me.UiGroupBox22.Controls.Add(Me.Label139)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001440)
        Me.UiGroupBox22.Controls.Add(Me.Label138)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001431)
        Me.UiGroupBox22.Controls.Add(Me.Label137)
        Me.UiGroupBox22.Location = New System.Drawing.Point(6, 288)
        Me.UiGroupBox22.Name = "UiGroupBox22"
        Me.UiGroupBox22.Size = New System.Drawing.Size(840, 187)
        Me.UiGroupBox22.TabIndex = 1
        Me.UiGroupBox22.Text = "ONERI DEDUCIBILI"
        Me.UiGroupBox22.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(18, 141)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(185, 13)
        Me.Label415.TabIndex = 25
        Me.Label415.Text = "443 - Codice fiscale degli enti o casse"
        '
        'txtDB001443
        '
        Me.txtDB001443.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001443.Location = New System.Drawing.Point(21, 157)
        Me.txtDB001443.MaxLength = 16
        Me.txtDB001443.Name = "txtDB001443"
        Me.txtDB001443.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001443.TabIndex = 26
        Me.txtDB001443.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001439
        '
        Me.txtDB001439.DecimalDigits = 2
        Me.txtDB001439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001439.Location = New System.Drawing.Point(176, 118)
        Me.txtDB001439.Name = "txtDB001439"
        Me.txtDB001439.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001439.TabIndex = 18
        Me.txtDB001439.Text = "0,00"
        Me.txtDB001439.Value = 0R
        Me.txtDB001439.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001439.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Transparent
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(173, 85)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(152, 34)
        Me.Label414.TabIndex = 17
        Me.Label414.Text = "439 - Residuo anno precedente"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001438
        '
        Me.txtDB001438.DecimalDigits = 2
        Me.txtDB001438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001438.Location = New System.Drawing.Point(21, 118)
        Me.txtDB001438.Name = "txtDB001438"
        Me.txtDB001438.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001438.TabIndex = 16
        Me.txtDB001438.Text = "0,00"
        Me.txtDB001438.Value = 0R
        Me.txtDB001438.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001438.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Transparent
        Me.Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(18, 85)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(152, 34)
        Me.Label413.TabIndex = 15
        Me.Label413.Text = "438 - Somme restituite nell'anno"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001437
        '
        Me.txtDB001437.DecimalDigits = 2
        Me.txtDB001437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001437.Location = New System.Drawing.Point(752, 48)
        Me.txtDB001437.Name = "txtDB001437"
        Me.txtDB001437.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001437.TabIndex = 14
        Me.txtDB001437.Text = "0,00"
        Me.txtDB001437.Value = 0R
        Me.txtDB001437.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001437.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(756, 32)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(78, 13)
        Me.Label411.TabIndex = 13
        Me.Label411.Text = "437 - Importo"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(649, 32)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(97, 13)
        Me.Label412.TabIndex = 11
        Me.Label412.Text = "436 - Codice onere"
        '
        'cmbDB001436
        '
        Me.cmbDB001436.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001436.Location = New System.Drawing.Point(649, 48)
        Me.cmbDB001436.Name = "cmbDB001436"
        Me.cmbDB001436.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001436.TabIndex = 12
        Me.cmbDB001436.VisualStyle = Janus.Windows.UI.VisualStyle.TabletPC
        '
        'txtDB001435
        '
        Me.txtDB001435.DecimalDigits = 2
        Me.txtDB001435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001435.Location = New System.Drawing.Point(562, 48)
        Me.txtDB001435.Name = "txtDB001435"
        Me.txtDB001435.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001435.TabIndex = 10
        Me.txtDB001435.Text = "0,00"
        Me.txtDB001435.Value = 0R
        Me.txtDB001435.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001435.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(566, 32)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(78, 13)
        Me.Label409.TabIndex = 9
        Me.Label409.Text = "435 - Importo"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(459, 32)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(97, 13)
        Me.Label410.TabIndex = 7
        Me.Label410.Text = "434 - Codice onere"
        '
        'cmbDB001434
        '
        Me.cmbDB001434.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001434.Location = New System.Drawing.Point(459, 48)
        Me.cmbDB001434.Name = "cmbDB001434"
        Me.cmbDB001434.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001434.TabIndex = 8
        Me.cmbDB001434.VisualStyle = Janus.Windows.UI.VisualStyle.TabletPC
        '
        'txtDB001433
        '
        Me.txtDB001433.DecimalDigits = 2
        Me.txtDB001433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001433.Location = New System.Drawing.Point(371, 48)
        Me.txtDB001433.Name = "txtDB001433"
        Me.txtDB001433.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001433.TabIndex = 6
        Me.txtDB001433.Text = "0,00"
        Me.txtDB001433.Value = 0R
        Me.txtDB001433.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001433.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.Transparent
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(368, 32)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(85, 13)
        Me.Label408.TabIndex = 5
        Me.Label408.Text = "433 - Importo"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(268, 32)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(97, 13)
        Me.Label367.TabIndex = 3
        Me.Label367.Text = "432 - Codice onere"
        '
        'cmbDB001432
        '
        Me.cmbDB001432.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001432.Location = New System.Drawing.Point(268, 48)
        Me.cmbDB001432.Name = "cmbDB001432"
        Me.cmbDB001432.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001432.TabIndex = 4
        Me.cmbDB001432.VisualStyle = Janus.Windows.UI.VisualStyle.TabletPC
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(268, 9)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(566, 20)
        Me.Label366.TabIndex = 2
        Me.Label366.Text = "                                                                            ONERI DEDUCIBILI                                                                             "
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001444
        '
        Me.chkDB001444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001444.Location = New System.Drawing.Point(207, 159)
        Me.chkDB001444.Name = "chkDB001444"
        Me.chkDB001444.Size = New System.Drawing.Size(184, 15)
        Me.chkDB001444.TabIndex = 27
        Me.chkDB001444.Text = "444 - Assicurazioni sanitarie"
        Me.chkDB001444.VisualStyle = Janus.Windows.UI.VisualStyle.TabletPC
        '
        'txtDB001442
        '
        Me.txtDB001442.DecimalDigits = 2
        Me.txtDB001442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001442.Location = New System.Drawing.Point(641, 118)
        Me.txtDB001442.Name = "txtDB001442"
        Me.txtDB001442.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001442.TabIndex = 24
        Me.txtDB001442.Text = "0,00"
        Me.txtDB001442.Value = 0R
        Me.txtDB001442.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001442.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(638, 70)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(152, 45)
        Me.Label140.TabIndex = 23
        Me.Label140.Text = "442 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali n" & _
            "on dedotti"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001441
        '
        Me.txtDB001441.DecimalDigits = 2
        Me.txtDB001441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001441.Location = New System.Drawing.Point(486, 118)
        Me.txtDB001441.Name = "txtDB001441"
        Me.txtDB001441.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001441.TabIndex = 22
        Me.txtDB001441.Text = "0,00"
        Me.txtDB001441.Value = 0R
        Me.txtDB001441.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001441.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(483, 70)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(152, 45)
        Me.Label139.TabIndex = 21
        Me.Label139.Text = "441 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali d" & _
            "edotti"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001440
        '
        Me.txtDB001440.DecimalDigits = 2
        Me.txtDB001440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001440.Location = New System.Drawing.Point(331, 118)
        Me.txtDB001440.Name = "txtDB001440"
        Me.txtDB001440.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001440.TabIndex = 20
        Me.txtDB001440.Text = "0,00"
        Me.txtDB001440.Value = 0R
        Me.txtDB001440.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001440.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(328, 70)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(152, 45)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "440 - Somme restituite non escluse dai redditi indicati nei punti 1, 2, 3, 4 e 5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001431
        '
        Me.txtDB001431.DecimalDigits = 2
        Me.txtDB001431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001431.Location = New System.Drawing.Point(21, 48)
        Me.txtDB001431.Name = "txtDB001431"
        Me.txtDB001431.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001431.TabIndex = 1
        Me.txtDB001431.Text = "0,00"
        Me.txtDB001431.Value = 0R
        Me.txtDB001431.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001431.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(7, 14)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(206, 34)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "431 - Totale oneri deducibili esclusi dai redditi indicati nei punti 1, 2, 3, 4 e " & _
            "5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox16
        '
        Me.UiGroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox16.Controls.Add(Me.Label365)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001427)
        Me.UiGroupBox16.Controls.Add(Me.Label364)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001426)
        Me.UiGroupBox16.Controls.Add(Me.Label363)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001425)
        Me.UiGroupBox16.Controls.Add(Me.Label362)
        Me.UiGroupBox16.Controls.Add(Me.Label361)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001424)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001423)
        Me.UiGroupBox16.Controls.Add(Me.Label134)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001422)
        Me.UiGroupBox16.Controls.Add(Me.Label135)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001421)
        Me.UiGroupBox16.Controls.Add(Me.Label136)
        Me.UiGroupBox16.Controls.Add(Me.Label133)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001420)
        Me.UiGroupBox16.Controls.Add(Me.Label132)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001419)
        Me.UiGroupBox16.Controls.Add(Me.Label131)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001418)
        Me.UiGroupBox16.Controls.Add(Me.Label128)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001417)
        Me.UiGroupBox16.Controls.Add(Me.Label129)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001416)
        Me.UiGroupBox16.Controls.Add(Me.Label130)
        Me.UiGroupBox16.Controls.Add(Me.Label127)
        Me.UiGroupBox16.Controls.Add(Me.Label126)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001415)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001414)
        Me.UiGroupBox16.Controls.Add(Me.Label125)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001413)
        Me.UiGroupBox16.Controls.Add(Me.Label122)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001412)
        Me.UiGroupBox16.Controls.Add(Me.Label123)
        Me.UiGroupBox16.Controls.Add(Me.Label124)
        Me.UiGroupBox16.Controls.Add(Me.cmbDB001411)
        Me.UiGroupBox16.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox16.Name = "UiGroupBox16"
        Me.UiGroupBox16.Size = New System.Drawing.Size(839, 279)
        Me.UiGroupBox16.TabIndex = 0
        Me.UiGroupBox16.Text = "PREVIDENZA COMPLEMENTARE"
        Me.UiGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(369, 235)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(100, 13)
        Me.Label365.TabIndex = 35
        Me.Label365.Text = "427 - Codice fiscale"
        '
        'txtDB001427
        '
        Me.txtDB001427.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001427.Location = New System.Drawing.Point(341, 251)
        Me.txtDB001427.MaxLength = 16
        Me.txtDB001427.Name = "txtDB001427"
        Me.txtDB001427.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001427.TabIndex = 36
        Me.txtDB001427.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(203, 235)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(100, 13)
        Me.Label364.TabIndex = 33
        Me.Label364.Text = "426 - Codice fiscale"
        '
        'txtDB001426
        '
        Me.txtDB001426.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001426.Location = New System.Drawing.Point(175, 251)
        Me.txtDB001426.MaxLength = 16
        Me.txtDB001426.Name = "txtDB001426"
        Me.txtDB001426.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001426.TabIndex = 34
        Me.txtDB001426.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(37, 235)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(100, 13)
        Me.Label363.TabIndex = 31
        Me.Label363.Text = "425 - Codice fiscale"
        '
        'txtDB001425
        '
        Me.txtDB001425.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001425.Location = New System.Drawing.Point(9, 251)
        Me.txtDB001425.MaxLength = 16
        Me.txtDB001425.Name = "txtDB001425"
        Me.txtDB001425.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001425.TabIndex = 32
        Me.txtDB001425.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(5, 215)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(496, 20)
        Me.Label362.TabIndex = 30
        Me.Label362.Text = "                                                     IDENTIFICATIVO DEL FONDO                                                    "
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(474, 176)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(199, 13)
        Me.Label361.TabIndex = 28
        Me.Label361.Text = "424 - Codice fiscale del familiare a carico"
        '
        'txtDB001424
        '
        Me.txtDB001424.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001424.Location = New System.Drawing.Point(488, 192)
        Me.txtDB001424.MaxLength = 16
        Me.txtDB001424.Name = "txtDB001424"
        Me.txtDB001424.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001424.TabIndex = 29
        Me.txtDB001424.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001423
        '
        Me.txtDB001423.DecimalDigits = 2
        Me.txtDB001423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001423.Location = New System.Drawing.Point(319, 192)
        Me.txtDB001423.Name = "txtDB001423"
        Me.txtDB001423.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001423.TabIndex = 27
        Me.txtDB001423.Text = "0,00"
        Me.txtDB001423.Value = 0R
        Me.txtDB001423.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001423.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(316, 175)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(152, 14)
        Me.Label134.TabIndex = 26
        Me.Label134.Text = "423 - Non dedotti"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001422
        '
        Me.txtDB001422.DecimalDigits = 2
        Me.txtDB001422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001422.Location = New System.Drawing.Point(164, 192)
        Me.txtDB001422.Name = "txtDB001422"
        Me.txtDB001422.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001422.TabIndex = 25
        Me.txtDB001422.Text = "0,00"
        Me.txtDB001422.Value = 0R
        Me.txtDB001422.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001422.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(161, 175)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(152, 14)
        Me.Label135.TabIndex = 24
        Me.Label135.Text = "422 - Dedotti"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001421
        '
        Me.txtDB001421.DecimalDigits = 2
        Me.txtDB001421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001421.Location = New System.Drawing.Point(9, 192)
        Me.txtDB001421.Name = "txtDB001421"
        Me.txtDB001421.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001421.TabIndex = 23
        Me.txtDB001421.Text = "0,00"
        Me.txtDB001421.Value = 0R
        Me.txtDB001421.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001421.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(6, 175)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(152, 14)
        Me.Label136.TabIndex = 22
        Me.Label136.Text = "421 - Versati"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(12, 162)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(827, 13)
        Me.Label133.TabIndex = 21
        Me.Label133.Text = resources.GetString("Label133.Text")
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001420
        '
        Me.txtDB001420.DecimalDigits = 0
        Me.txtDB001420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001420.Location = New System.Drawing.Point(653, 139)
        Me.txtDB001420.Name = "txtDB001420"
        Me.txtDB001420.Size = New System.Drawing.Size(45, 20)
        Me.txtDB001420.TabIndex = 20
        Me.txtDB001420.Text = "0"
        Me.txtDB001420.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001420.Value = 0
        Me.txtDB001420.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001420.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(626, 102)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(102, 34)
        Me.Label132.TabIndex = 19
        Me.Label132.Text = "420 - Annui residui"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001419
        '
        Me.txtDB001419.DecimalDigits = 2
        Me.txtDB001419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001419.Location = New System.Drawing.Point(474, 139)
        Me.txtDB001419.Name = "txtDB001419"
        Me.txtDB001419.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001419.TabIndex = 18
        Me.txtDB001419.Text = "0,00"
        Me.txtDB001419.Value = 0R
        Me.txtDB001419.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001419.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(471, 102)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(152, 34)
        Me.Label131.TabIndex = 17
        Me.Label131.Text = "419 - Differenziale"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001418
        '
        Me.txtDB001418.DecimalDigits = 2
        Me.txtDB001418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001418.Location = New System.Drawing.Point(319, 139)
        Me.txtDB001418.Name = "txtDB001418"
        Me.txtDB001418.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001418.TabIndex = 16
        Me.txtDB001418.Text = "0,00"
        Me.txtDB001418.Value = 0R
        Me.txtDB001418.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001418.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(316, 102)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(152, 34)
        Me.Label128.TabIndex = 15
        Me.Label128.Text = "418 - Importo totale"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001417
        '
        Me.txtDB001417.DecimalDigits = 2
        Me.txtDB001417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001417.Location = New System.Drawing.Point(164, 139)
        Me.txtDB001417.Name = "txtDB001417"
        Me.txtDB001417.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001417.TabIndex = 14
        Me.txtDB001417.Text = "0,00"
        Me.txtDB001417.Value = 0R
        Me.txtDB001417.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyDouble
        Me.txtDB001417.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
