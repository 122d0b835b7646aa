Partial Class frmCU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtDB001264.DecimalDigits = 2
        Me.txtDB001264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001264.Location = New System.Drawing.Point(471, 44)
        Me.txtDB001264.Name = "txtDB001264"
        Me.txtDB001264.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001264.TabIndex = 8
        Me.txtDB001264.Text = "0,00"
        Me.txtDB001264.Value = 0.0R
        Me.txtDB001264.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001264.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label404
        '
        Me.Label404.BackColor = System.Drawing.Color.Transparent
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(468, 27)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(152, 15)
        Me.Label404.TabIndex = 7
        Me.Label404.Text = "264 - non rimborsato"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001263
        '
        Me.txtDB001263.DecimalDigits = 2
        Me.txtDB001263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001263.Location = New System.Drawing.Point(316, 44)
        Me.txtDB001263.Name = "txtDB001263"
        Me.txtDB001263.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001263.TabIndex = 6
        Me.txtDB001263.Text = "0,00"
        Me.txtDB001263.Value = 0.0R
        Me.txtDB001263.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001263.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.Transparent
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(313, 27)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(152, 15)
        Me.Label405.TabIndex = 5
        Me.Label405.Text = "263 - non trattenuto"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001262
        '
        Me.txtDB001262.DecimalDigits = 2
        Me.txtDB001262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001262.Location = New System.Drawing.Point(161, 44)
        Me.txtDB001262.Name = "txtDB001262"
        Me.txtDB001262.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001262.TabIndex = 4
        Me.txtDB001262.Text = "0,00"
        Me.txtDB001262.Value = 0.0R
        Me.txtDB001262.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001262.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.Transparent
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(158, 27)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(152, 15)
        Me.Label406.TabIndex = 3
        Me.Label406.Text = "262 - Rimborsato"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001261
        '
        Me.txtDB001261.DecimalDigits = 2
        Me.txtDB001261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001261.Location = New System.Drawing.Point(6, 44)
        Me.txtDB001261.Name = "txtDB001261"
        Me.txtDB001261.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001261.TabIndex = 2
        Me.txtDB001261.Text = "0,00"
        Me.txtDB001261.Value = 0.0R
        Me.txtDB001261.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001261.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.Transparent
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(3, 27)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(152, 15)
        Me.Label407.TabIndex = 1
        Me.Label407.Text = "261 - Trattenuto"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox13
        '
        Me.UiGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox13.Controls.Add(Me.txtDB001167)
        Me.UiGroupBox13.Controls.Add(Me.Label44)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001166)
        Me.UiGroupBox13.Controls.Add(Me.Label45)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001165)
        Me.UiGroupBox13.Controls.Add(Me.Label682)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001164)
        Me.UiGroupBox13.Controls.Add(Me.Label55)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001163)
        Me.UiGroupBox13.Controls.Add(Me.Label56)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001162)
        Me.UiGroupBox13.Controls.Add(Me.Label57)
        Me.UiGroupBox13.Controls.Add(Me.txtDB001161)
        Me.UiGroupBox13.Controls.Add(Me.Label58)
        Me.UiGroupBox13.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox13.Name = "UiGroupBox13"
        Me.UiGroupBox13.Size = New System.Drawing.Size(855, 53)
        Me.UiGroupBox13.TabIndex = 0
        Me.UiGroupBox13.Text = "ASSISTENZA FISCALE SOSPESA"
        Me.UiGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001167
        '
        Me.txtDB001167.DecimalDigits = 2
        Me.txtDB001167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001167.Location = New System.Drawing.Point(739, 29)
        Me.txtDB001167.Name = "txtDB001167"
        Me.txtDB001167.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001167.TabIndex = 13
        Me.txtDB001167.Text = "0,00"
        Me.txtDB001167.Value = 0.0R
        Me.txtDB001167.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001167.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(739, 11)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(103, 16)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "167-Contrib. solid."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001166
        '
        Me.txtDB001166.DecimalDigits = 2
        Me.txtDB001166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001166.Location = New System.Drawing.Point(623, 29)
        Me.txtDB001166.Name = "txtDB001166"
        Me.txtDB001166.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001166.TabIndex = 11
        Me.txtDB001166.Text = "0,00"
        Me.txtDB001166.Value = 0.0R
        Me.txtDB001166.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001166.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(620, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 16)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "166-Ced.secca locaz."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001165
        '
        Me.txtDB001165.DecimalDigits = 2
        Me.txtDB001165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001165.Location = New System.Drawing.Point(508, 29)
        Me.txtDB001165.Name = "txtDB001165"
        Me.txtDB001165.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001165.TabIndex = 7
        Me.txtDB001165.Text = "0,00"
        Me.txtDB001165.Value = 0.0R
        Me.txtDB001165.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001165.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label682
        '
        Me.Label682.BackColor = System.Drawing.Color.Transparent
        Me.Label682.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.Location = New System.Drawing.Point(508, 11)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(132, 16)
        Me.Label682.TabIndex = 6
        Me.Label682.Text = "165-Imposta sostitutiva"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001164
        '
        Me.txtDB001164.DecimalDigits = 2
        Me.txtDB001164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001164.Location = New System.Drawing.Point(370, 29)
        Me.txtDB001164.Name = "txtDB001164"
        Me.txtDB001164.Size = New System.Drawing.Size(132, 20)
        Me.txtDB001164.TabIndex = 7
        Me.txtDB001164.Text = "0,00"
        Me.txtDB001164.Value = 0.0R
        Me.txtDB001164.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001164.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(370, 11)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 16)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "164-Acc.tassaz.separata"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001163
        '
        Me.txtDB001163.DecimalDigits = 2
        Me.txtDB001163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001163.Location = New System.Drawing.Point(241, 29)
        Me.txtDB001163.Name = "txtDB001163"
        Me.txtDB001163.Size = New System.Drawing.Size(123, 20)
        Me.txtDB001163.TabIndex = 5
        Me.txtDB001163.Text = "0,00"
        Me.txtDB001163.Value = 0.0R
        Me.txtDB001163.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001163.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(238, 11)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "163-Saldo add.com.Irpef"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001162
        '
        Me.txtDB001162.DecimalDigits = 2
        Me.txtDB001162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001162.Location = New System.Drawing.Point(125, 29)
        Me.txtDB001162.Name = "txtDB001162"
        Me.txtDB001162.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001162.TabIndex = 3
        Me.txtDB001162.Text = "0,00"
        Me.txtDB001162.Value = 0.0R
        Me.txtDB001162.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001162.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(122, 11)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(118, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "162 - Add. reg. all’Irpef"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDB001161
        '
        Me.txtDB001161.DecimalDigits = 2
        Me.txtDB001161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001161.Location = New System.Drawing.Point(9, 29)
        Me.txtDB001161.Name = "txtDB001161"
        Me.txtDB001161.Size = New System.Drawing.Size(110, 20)
        Me.txtDB001161.TabIndex = 1
        Me.txtDB001161.Text = "0,00"
        Me.txtDB001161.Value = 0.0R
        Me.txtDB001161.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001161.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(6, 11)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 16)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "161 - Saldo Irpef"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UiTabPageG4
        '
        Me.UiTabPageG4.Controls.Add(Me.UiGroupBox8)
        Me.UiTabPageG4.Controls.Add(Me.UiGroupBox20)
        Me.UiTabPageG4.Key = "UiTabPageG4"
        Me.UiTabPageG4.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG4.Name = "UiTabPageG4"
        Me.UiTabPageG4.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG4.TabStop = True
        Me.UiTabPageG4.Text = "DATI FISCALI pag.4"
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox8.Controls.Add(Me.txtDB001352)
        Me.UiGroupBox8.Controls.Add(Me.Label95)
        Me.UiGroupBox8.Controls.Add(Me.Label96)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001351)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001350)
        Me.UiGroupBox8.Controls.Add(Me.Label97)
        Me.UiGroupBox8.Controls.Add(Me.Label98)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001349)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001348)
        Me.UiGroupBox8.Controls.Add(Me.Label99)
        Me.UiGroupBox8.Controls.Add(Me.Label100)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001347)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001346)
        Me.UiGroupBox8.Controls.Add(Me.Label93)
        Me.UiGroupBox8.Controls.Add(Me.Label94)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001345)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001344)
        Me.UiGroupBox8.Controls.Add(Me.Label91)
        Me.UiGroupBox8.Controls.Add(Me.Label92)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001343)
        Me.UiGroupBox8.Controls.Add(Me.txtDB001342)
        Me.UiGroupBox8.Controls.Add(Me.Label90)
        Me.UiGroupBox8.Controls.Add(Me.Label89)
        Me.UiGroupBox8.Controls.Add(Me.cmbDB001341)
        Me.UiGroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Size = New System.Drawing.Size(855, 112)
        Me.UiGroupBox8.TabIndex = 0
        Me.UiGroupBox8.Text = "ONERI DETRAIBILI"
        Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001352
        '
        Me.txtDB001352.DecimalDigits = 2
        Me.txtDB001352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001352.Location = New System.Drawing.Point(699, 81)
        Me.txtDB001352.Name = "txtDB001352"
        Me.txtDB001352.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001352.TabIndex = 23
        Me.txtDB001352.Text = "0,00"
        Me.txtDB001352.Value = 0.0R
        Me.txtDB001352.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001352.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(696, 60)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 16)
        Me.Label95.TabIndex = 22
        Me.Label95.Text = "352 - Importo"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(530, 60)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 16)
        Me.Label96.TabIndex = 20
        Me.Label96.Text = "351 - Codice onere"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001351
        '
        Me.cmbDB001351.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001351.Location = New System.Drawing.Point(533, 81)
        Me.cmbDB001351.Name = "cmbDB001351"
        Me.cmbDB001351.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001351.TabIndex = 21
        Me.cmbDB001351.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001350
        '
        Me.txtDB001350.DecimalDigits = 2
        Me.txtDB001350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001350.Location = New System.Drawing.Point(437, 81)
        Me.txtDB001350.Name = "txtDB001350"
        Me.txtDB001350.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001350.TabIndex = 19
        Me.txtDB001350.Text = "0,00"
        Me.txtDB001350.Value = 0.0R
        Me.txtDB001350.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001350.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(434, 60)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(93, 16)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "350 - Importo"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(268, 60)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(100, 16)
        Me.Label98.TabIndex = 16
        Me.Label98.Text = "349 - Codice onere"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001349
        '
        Me.cmbDB001349.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001349.Location = New System.Drawing.Point(271, 81)
        Me.cmbDB001349.Name = "cmbDB001349"
        Me.cmbDB001349.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001349.TabIndex = 17
        Me.cmbDB001349.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001348
        '
        Me.txtDB001348.DecimalDigits = 2
        Me.txtDB001348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001348.Location = New System.Drawing.Point(175, 81)
        Me.txtDB001348.Name = "txtDB001348"
        Me.txtDB001348.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001348.TabIndex = 15
        Me.txtDB001348.Text = "0,00"
        Me.txtDB001348.Value = 0.0R
        Me.txtDB001348.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001348.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(172, 60)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(93, 16)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "348 - Importo"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(6, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 16)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "347 - Codice onere"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001347
        '
        Me.cmbDB001347.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001347.Location = New System.Drawing.Point(9, 81)
        Me.cmbDB001347.Name = "cmbDB001347"
        Me.cmbDB001347.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001347.TabIndex = 13
        Me.cmbDB001347.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001346
        '
        Me.txtDB001346.DecimalDigits = 2
        Me.txtDB001346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001346.Location = New System.Drawing.Point(699, 37)
        Me.txtDB001346.Name = "txtDB001346"
        Me.txtDB001346.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001346.TabIndex = 11
        Me.txtDB001346.Text = "0,00"
        Me.txtDB001346.Value = 0.0R
        Me.txtDB001346.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001346.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(696, 16)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(93, 16)
        Me.Label93.TabIndex = 10
        Me.Label93.Text = "346 - Importo"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(530, 16)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 16)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "345 - Codice onere"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001345
        '
        Me.cmbDB001345.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001345.Location = New System.Drawing.Point(533, 37)
        Me.cmbDB001345.Name = "cmbDB001345"
        Me.cmbDB001345.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001345.TabIndex = 9
        Me.cmbDB001345.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001344
        '
        Me.txtDB001344.DecimalDigits = 2
        Me.txtDB001344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001344.Location = New System.Drawing.Point(437, 37)
        Me.txtDB001344.Name = "txtDB001344"
        Me.txtDB001344.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001344.TabIndex = 7
        Me.txtDB001344.Text = "0,00"
        Me.txtDB001344.Value = 0.0R
        Me.txtDB001344.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001344.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(434, 16)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(93, 16)
        Me.Label91.TabIndex = 6
        Me.Label91.Text = "344 - Importo"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(268, 16)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(100, 16)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "343 - Codice onere"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001343
        '
        Me.cmbDB001343.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001343.Location = New System.Drawing.Point(271, 37)
        Me.cmbDB001343.Name = "cmbDB001343"
        Me.cmbDB001343.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001343.TabIndex = 5
        Me.cmbDB001343.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001342
        '
        Me.txtDB001342.DecimalDigits = 2
        Me.txtDB001342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001342.Location = New System.Drawing.Point(175, 37)
        Me.txtDB001342.Name = "txtDB001342"
        Me.txtDB001342.Size = New System.Drawing.Size(90, 20)
        Me.txtDB001342.TabIndex = 3
        Me.txtDB001342.Text = "0,00"
        Me.txtDB001342.Value = 0.0R
        Me.txtDB001342.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001342.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(172, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(93, 16)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "342 - Importo"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(100, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "341 - Codice onere"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001341
        '
        Me.cmbDB001341.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001341.Location = New System.Drawing.Point(9, 37)
        Me.cmbDB001341.Name = "cmbDB001341"
        Me.cmbDB001341.Size = New System.Drawing.Size(160, 20)
        Me.cmbDB001341.TabIndex = 1
        Me.cmbDB001341.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'UiGroupBox20
        '
        Me.UiGroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox20.Controls.Add(Me.Label360)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001399)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001397)
        Me.UiGroupBox20.Controls.Add(Me.Label74)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001396)
        Me.UiGroupBox20.Controls.Add(Me.Label73)
        Me.UiGroupBox20.Controls.Add(Me.Label65)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001395)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001398)
        Me.UiGroupBox20.Controls.Add(Me.Label686)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001394)
        Me.UiGroupBox20.Controls.Add(Me.Label63)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001393)
        Me.UiGroupBox20.Controls.Add(Me.Label43)
        Me.UiGroupBox20.Controls.Add(Me.Label120)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001392)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001376)
        Me.UiGroupBox20.Controls.Add(Me.Label121)
        Me.UiGroupBox20.Controls.Add(Me.Label118)
        Me.UiGroupBox20.Controls.Add(Me.Label119)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001391)
        Me.UiGroupBox20.Controls.Add(Me.cmbDB001375)
        Me.UiGroupBox20.Controls.Add(Me.Label116)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001378)
        Me.UiGroupBox20.Controls.Add(Me.Label117)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001377)
        Me.UiGroupBox20.Controls.Add(Me.Label111)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001374)
        Me.UiGroupBox20.Controls.Add(Me.Label112)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001373)
        Me.UiGroupBox20.Controls.Add(Me.Label113)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001372)
        Me.UiGroupBox20.Controls.Add(Me.Label114)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001371)
        Me.UiGroupBox20.Controls.Add(Me.Label115)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001370)
        Me.UiGroupBox20.Controls.Add(Me.Label109)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001369)
        Me.UiGroupBox20.Controls.Add(Me.Label110)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001368)
        Me.UiGroupBox20.Controls.Add(Me.Label101)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001367)
        Me.UiGroupBox20.Controls.Add(Me.Label102)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001366)
        Me.UiGroupBox20.Controls.Add(Me.Label103)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001365)
        Me.UiGroupBox20.Controls.Add(Me.Label104)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001364)
        Me.UiGroupBox20.Controls.Add(Me.Label105)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001363)
        Me.UiGroupBox20.Controls.Add(Me.Label106)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001362)
        Me.UiGroupBox20.Controls.Add(Me.Label107)
        Me.UiGroupBox20.Controls.Add(Me.txtDB001361)
        Me.UiGroupBox20.Controls.Add(Me.Label108)
        Me.UiGroupBox20.Location = New System.Drawing.Point(3, 116)
        Me.UiGroupBox20.Name = "UiGroupBox20"
        Me.UiGroupBox20.Size = New System.Drawing.Size(855, 353)
        Me.UiGroupBox20.TabIndex = 1
        Me.UiGroupBox20.Text = "DETRAZIONI E CREDITI"
        Me.UiGroupBox20.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(689, 308)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(142, 13)
        Me.Label360.TabIndex = 51
        Me.Label360.Text = "399 - Codice fiscale sostituto"
        '
        'txtDB001399
        '
        Me.txtDB001399.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001399.Location = New System.Drawing.Point(689, 324)
        Me.txtDB001399.MaxLength = 16
        Me.txtDB001399.Name = "txtDB001399"
        Me.txtDB001399.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001399.TabIndex = 52
        Me.txtDB001399.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001397
        '
        Me.txtDB001397.DecimalDigits = 2
        Me.txtDB001397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001397.Location = New System.Drawing.Point(380, 324)
        Me.txtDB001397.Name = "txtDB001397"
        Me.txtDB001397.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001397.TabIndex = 50
        Me.txtDB001397.Text = "0,00"
        Me.txtDB001397.Value = 0.0R
        Me.txtDB001397.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001397.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(380, 309)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(152, 13)
        Me.Label74.TabIndex = 49
        Me.Label74.Text = "397 - Bonus non erogato"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001396
        '
        Me.txtDB001396.DecimalDigits = 2
        Me.txtDB001396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001396.Location = New System.Drawing.Point(225, 324)
        Me.txtDB001396.Name = "txtDB001396"
        Me.txtDB001396.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001396.TabIndex = 48
        Me.txtDB001396.Text = "0,00"
        Me.txtDB001396.Value = 0.0R
        Me.txtDB001396.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001396.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(222, 309)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(152, 13)
        Me.Label73.TabIndex = 47
        Me.Label73.Text = "396 - Bonus erogato"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(9, 308)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(99, 13)
        Me.Label65.TabIndex = 45
        Me.Label65.Text = "395 - Codice bonus"
        '
        'cmbDB001395
        '
        Me.cmbDB001395.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001395.Location = New System.Drawing.Point(9, 324)
        Me.cmbDB001395.Name = "cmbDB001395"
        Me.cmbDB001395.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001395.TabIndex = 46
        Me.cmbDB001395.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001398
        '
        Me.txtDB001398.DecimalDigits = 2
        Me.txtDB001398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001398.Location = New System.Drawing.Point(534, 324)
        Me.txtDB001398.Name = "txtDB001398"
        Me.txtDB001398.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001398.TabIndex = 44
        Me.txtDB001398.Text = "0,00"
        Me.txtDB001398.Value = 0.0R
        Me.txtDB001398.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001398.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label686
        '
        Me.Label686.BackColor = System.Drawing.Color.Transparent
        Me.Label686.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.Location = New System.Drawing.Point(534, 308)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(152, 14)
        Me.Label686.TabIndex = 43
        Me.Label686.Text = "398 - Bonus recuperato"
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001394
        '
        Me.txtDB001394.DecimalDigits = 2
        Me.txtDB001394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001394.Location = New System.Drawing.Point(535, 285)
        Me.txtDB001394.Name = "txtDB001394"
        Me.txtDB001394.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001394.TabIndex = 44
        Me.txtDB001394.Text = "0,00"
        Me.txtDB001394.Value = 0.0R
        Me.txtDB001394.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001394.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(535, 265)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(152, 18)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "394 - Bonus recuperato"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001393
        '
        Me.txtDB001393.DecimalDigits = 2
        Me.txtDB001393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001393.Location = New System.Drawing.Point(380, 285)
        Me.txtDB001393.Name = "txtDB001393"
        Me.txtDB001393.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001393.TabIndex = 42
        Me.txtDB001393.Text = "0,00"
        Me.txtDB001393.Value = 0.0R
        Me.txtDB001393.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001393.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(29, 252)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(498, 15)
        Me.Label43.TabIndex = 36
        Me.Label43.Text = "                                                          CREDITO BONUS IRPEF                                                          "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(380, 265)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(152, 18)
        Me.Label120.TabIndex = 41
        Me.Label120.Text = "393 - Bonus non erogato"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001392
        '
        Me.txtDB001392.DecimalDigits = 2
        Me.txtDB001392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001392.Location = New System.Drawing.Point(225, 285)
        Me.txtDB001392.Name = "txtDB001392"
        Me.txtDB001392.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001392.TabIndex = 40
        Me.txtDB001392.Text = "0,00"
        Me.txtDB001392.Value = 0.0R
        Me.txtDB001392.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001392.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001376
        '
        Me.txtDB001376.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001376.Location = New System.Drawing.Point(383, 228)
        Me.txtDB001376.MaxLength = 4
        Me.txtDB001376.Name = "txtDB001376"
        Me.txtDB001376.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001376.TabIndex = 31
        Me.txtDB001376.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001376.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(222, 265)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(152, 18)
        Me.Label121.TabIndex = 39
        Me.Label121.Text = "392 - Bonus erogato"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(161, 213)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(127, 13)
        Me.Label118.TabIndex = 28
        Me.Label118.Text = "375 - Codice Stato estero"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(9, 269)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(99, 13)
        Me.Label119.TabIndex = 37
        Me.Label119.Text = "391 - Codice bonus"
        '
        'cmbDB001391
        '
        Me.cmbDB001391.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001391.Location = New System.Drawing.Point(9, 285)
        Me.cmbDB001391.Name = "cmbDB001391"
        Me.cmbDB001391.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001391.TabIndex = 38
        Me.cmbDB001391.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'cmbDB001375
        '
        Me.cmbDB001375.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001375.Location = New System.Drawing.Point(161, 229)
        Me.cmbDB001375.Name = "cmbDB001375"
        Me.cmbDB001375.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001375.TabIndex = 29
        Me.cmbDB001375.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(349, 192)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(128, 33)
        Me.Label116.TabIndex = 30
        Me.Label116.Text = "376 - Anno di percezione reddito estero"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001378
        '
        Me.txtDB001378.DecimalDigits = 2
        Me.txtDB001378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001378.Location = New System.Drawing.Point(632, 229)
        Me.txtDB001378.Name = "txtDB001378"
        Me.txtDB001378.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001378.TabIndex = 35
        Me.txtDB001378.Text = "0,00"
        Me.txtDB001378.Value = 0.0R
        Me.txtDB001378.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001378.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(629, 192)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(152, 34)
        Me.Label117.TabIndex = 34
        Me.Label117.Text = "378 - Imposta estera definitiva"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001377
        '
        Me.txtDB001377.DecimalDigits = 2
        Me.txtDB001377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001377.Location = New System.Drawing.Point(474, 229)
        Me.txtDB001377.Name = "txtDB001377"
        Me.txtDB001377.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001377.TabIndex = 33
        Me.txtDB001377.Text = "0,00"
        Me.txtDB001377.Value = 0.0R
        Me.txtDB001377.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001377.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(471, 192)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(152, 34)
        Me.Label111.TabIndex = 32
        Me.Label111.Text = "377 - Reddito prodotto all’estero"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001374
        '
        Me.txtDB001374.DecimalDigits = 2
        Me.txtDB001374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001374.Location = New System.Drawing.Point(9, 228)
        Me.txtDB001374.Name = "txtDB001374"
        Me.txtDB001374.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001374.TabIndex = 27
        Me.txtDB001374.Text = "0,00"
        Me.txtDB001374.Value = 0.0R
        Me.txtDB001374.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001374.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
    End Sub
End Class
