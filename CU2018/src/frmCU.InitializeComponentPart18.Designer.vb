Partial Class frmCU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Me.txtDF001865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001865.FormatString = "0"
        Me.txtDF001865.Location = New System.Drawing.Point(102, 163)
        Me.txtDF001865.Name = "txtDF001865"
        Me.txtDF001865.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001865.TabIndex = 30
        Me.txtDF001865.Text = "0"
        Me.txtDF001865.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001865.Value = 0
        Me.txtDF001865.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001865.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001864
        '
        Me.txtDF001864.DecimalDigits = 0
        Me.txtDF001864.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001864.FormatString = "0"
        Me.txtDF001864.Location = New System.Drawing.Point(55, 163)
        Me.txtDF001864.Name = "txtDF001864"
        Me.txtDF001864.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001864.TabIndex = 29
        Me.txtDF001864.Text = "0"
        Me.txtDF001864.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001864.Value = 0
        Me.txtDF001864.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001864.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label574
        '
        Me.Label574.BackColor = System.Drawing.Color.Transparent
        Me.Label574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.Location = New System.Drawing.Point(12, 133)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(37, 27)
        Me.Label574.TabIndex = 26
        Me.Label574.Text = "863 - Titolo"
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001863
        '
        Me.txtDF001863.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001863.Location = New System.Drawing.Point(12, 163)
        Me.txtDF001863.MaxLength = 1
        Me.txtDF001863.Name = "txtDF001863"
        Me.txtDF001863.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001863.TabIndex = 27
        Me.txtDF001863.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001863.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001861
        '
        Me.txtDF001861.DecimalDigits = 2
        Me.txtDF001861.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001861.Location = New System.Drawing.Point(371, 112)
        Me.txtDF001861.Name = "txtDF001861"
        Me.txtDF001861.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001861.TabIndex = 22
        Me.txtDF001861.Text = "0,00"
        Me.txtDF001861.Value = 0.0R
        Me.txtDF001861.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001861.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label575
        '
        Me.Label575.BackColor = System.Drawing.Color.Transparent
        Me.Label575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.Location = New System.Drawing.Point(368, 97)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(126, 12)
        Me.Label575.TabIndex = 21
        Me.Label575.Text = "861 - TFR maturato"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label576
        '
        Me.Label576.BackColor = System.Drawing.Color.Transparent
        Me.Label576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.Location = New System.Drawing.Point(327, 97)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(41, 14)
        Me.Label576.TabIndex = 19
        Me.Label576.Text = "%"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001860
        '
        Me.txtDF001860.DecimalDigits = 3
        Me.txtDF001860.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001860.Location = New System.Drawing.Point(317, 112)
        Me.txtDF001860.Name = "txtDF001860"
        Me.txtDF001860.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001860.TabIndex = 20
        Me.txtDF001860.Text = "0,000"
        Me.txtDF001860.Value = 0.0R
        Me.txtDF001860.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001860.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label577
        '
        Me.Label577.BackColor = System.Drawing.Color.Transparent
        Me.Label577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label577.Location = New System.Drawing.Point(270, 97)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(41, 14)
        Me.Label577.TabIndex = 17
        Me.Label577.Text = "mesi"
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B59
        '
        Me.txtDF001B59.DecimalDigits = 0
        Me.txtDF001B59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B59.FormatString = "0"
        Me.txtDF001B59.Location = New System.Drawing.Point(270, 112)
        Me.txtDF001B59.Name = "txtDF001B59"
        Me.txtDF001B59.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B59.TabIndex = 18
        Me.txtDF001B59.Text = "0"
        Me.txtDF001B59.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B59.Value = 0
        Me.txtDF001B59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A59
        '
        Me.txtDF001A59.DecimalDigits = 0
        Me.txtDF001A59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A59.FormatString = "0"
        Me.txtDF001A59.Location = New System.Drawing.Point(223, 112)
        Me.txtDF001A59.Name = "txtDF001A59"
        Me.txtDF001A59.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A59.TabIndex = 16
        Me.txtDF001A59.Text = "0"
        Me.txtDF001A59.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A59.Value = 0
        Me.txtDF001A59.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A59.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label578
        '
        Me.Label578.BackColor = System.Drawing.Color.Transparent
        Me.Label578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(223, 97)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(41, 14)
        Me.Label578.TabIndex = 15
        Me.Label578.Text = "anni"
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label579
        '
        Me.Label579.BackColor = System.Drawing.Color.Transparent
        Me.Label579.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.Location = New System.Drawing.Point(220, 82)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(148, 15)
        Me.Label579.TabIndex = 14
        Me.Label579.Text = "859 - Tempo parziale - 860"
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label580
        '
        Me.Label580.BackColor = System.Drawing.Color.Transparent
        Me.Label580.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.Location = New System.Drawing.Point(157, 97)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(41, 14)
        Me.Label580.TabIndex = 12
        Me.Label580.Text = "mesi"
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B58
        '
        Me.txtDF001B58.DecimalDigits = 0
        Me.txtDF001B58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B58.FormatString = "0"
        Me.txtDF001B58.Location = New System.Drawing.Point(157, 112)
        Me.txtDF001B58.Name = "txtDF001B58"
        Me.txtDF001B58.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B58.TabIndex = 13
        Me.txtDF001B58.Text = "0"
        Me.txtDF001B58.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B58.Value = 0
        Me.txtDF001B58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A58
        '
        Me.txtDF001A58.DecimalDigits = 0
        Me.txtDF001A58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A58.FormatString = "0"
        Me.txtDF001A58.Location = New System.Drawing.Point(110, 112)
        Me.txtDF001A58.Name = "txtDF001A58"
        Me.txtDF001A58.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A58.TabIndex = 11
        Me.txtDF001A58.Text = "0"
        Me.txtDF001A58.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A58.Value = 0
        Me.txtDF001A58.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A58.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label581
        '
        Me.Label581.BackColor = System.Drawing.Color.Transparent
        Me.Label581.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.Location = New System.Drawing.Point(110, 97)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(41, 14)
        Me.Label581.TabIndex = 10
        Me.Label581.Text = "anni"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label582
        '
        Me.Label582.BackColor = System.Drawing.Color.Transparent
        Me.Label582.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.Location = New System.Drawing.Point(107, 70)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(91, 27)
        Me.Label582.TabIndex = 9
        Me.Label582.Text = "858 - Periodo convenzionale"
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label583
        '
        Me.Label583.BackColor = System.Drawing.Color.Transparent
        Me.Label583.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.Location = New System.Drawing.Point(60, 97)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(41, 14)
        Me.Label583.TabIndex = 7
        Me.Label583.Text = "mesi"
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B57
        '
        Me.txtDF001B57.DecimalDigits = 0
        Me.txtDF001B57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B57.FormatString = "0"
        Me.txtDF001B57.Location = New System.Drawing.Point(60, 112)
        Me.txtDF001B57.Name = "txtDF001B57"
        Me.txtDF001B57.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B57.TabIndex = 8
        Me.txtDF001B57.Text = "0"
        Me.txtDF001B57.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B57.Value = 0
        Me.txtDF001B57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A57
        '
        Me.txtDF001A57.DecimalDigits = 0
        Me.txtDF001A57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A57.FormatString = "0"
        Me.txtDF001A57.Location = New System.Drawing.Point(13, 112)
        Me.txtDF001A57.Name = "txtDF001A57"
        Me.txtDF001A57.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A57.TabIndex = 6
        Me.txtDF001A57.Text = "0"
        Me.txtDF001A57.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A57.Value = 0
        Me.txtDF001A57.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A57.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label584
        '
        Me.Label584.BackColor = System.Drawing.Color.Transparent
        Me.Label584.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.Location = New System.Drawing.Point(13, 97)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(41, 14)
        Me.Label584.TabIndex = 5
        Me.Label584.Text = "anni"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label585
        '
        Me.Label585.BackColor = System.Drawing.Color.Transparent
        Me.Label585.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.Location = New System.Drawing.Point(10, 70)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(91, 27)
        Me.Label585.TabIndex = 4
        Me.Label585.Text = "857 - Periodo di commisurazione"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label586
        '
        Me.Label586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.Location = New System.Drawing.Point(367, 66)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(288, 16)
        Me.Label586.TabIndex = 23
        Me.Label586.Text = "                                                TFR                                         "
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiGroupBox19
        '
        Me.UiGroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox19.Controls.Add(Me.txtDF001848)
        Me.UiGroupBox19.Controls.Add(Me.Label560)
        Me.UiGroupBox19.Controls.Add(Me.Label559)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001847)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001846)
        Me.UiGroupBox19.Controls.Add(Me.Label558)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001840)
        Me.UiGroupBox19.Controls.Add(Me.Label557)
        Me.UiGroupBox19.Controls.Add(Me.Label535)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001853)
        Me.UiGroupBox19.Controls.Add(Me.Label536)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001851)
        Me.UiGroupBox19.Controls.Add(Me.Label537)
        Me.UiGroupBox19.Controls.Add(Me.Label538)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001852)
        Me.UiGroupBox19.Controls.Add(Me.Label539)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001850)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001849)
        Me.UiGroupBox19.Controls.Add(Me.Label540)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001844)
        Me.UiGroupBox19.Controls.Add(Me.Label541)
        Me.UiGroupBox19.Controls.Add(Me.Label542)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001845)
        Me.UiGroupBox19.Controls.Add(Me.Label543)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001843)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001842)
        Me.UiGroupBox19.Controls.Add(Me.Label544)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001841)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001839)
        Me.UiGroupBox19.Controls.Add(Me.Label545)
        Me.UiGroupBox19.Controls.Add(Me.Label546)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001838)
        Me.UiGroupBox19.Controls.Add(Me.Label547)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001B37)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001A37)
        Me.UiGroupBox19.Controls.Add(Me.Label548)
        Me.UiGroupBox19.Controls.Add(Me.Label549)
        Me.UiGroupBox19.Controls.Add(Me.Label550)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001B36)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001A36)
        Me.UiGroupBox19.Controls.Add(Me.Label551)
        Me.UiGroupBox19.Controls.Add(Me.Label552)
        Me.UiGroupBox19.Controls.Add(Me.Label553)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001B35)
        Me.UiGroupBox19.Controls.Add(Me.txtDF001A35)
        Me.UiGroupBox19.Controls.Add(Me.Label554)
        Me.UiGroupBox19.Controls.Add(Me.Label555)
        Me.UiGroupBox19.Controls.Add(Me.Label556)
        Me.UiGroupBox19.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox19.Name = "UiGroupBox19"
        Me.UiGroupBox19.Size = New System.Drawing.Size(851, 219)
        Me.UiGroupBox19.TabIndex = 0
        Me.UiGroupBox19.Text = "TFR ED ALTRE INDENNITÀ MATURATE AL 31/12/2000 – PASSAGGI DA INDENNITÀ EQUIPOLLENTI A TFR"
        Me.UiGroupBox19.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001848
        '
        Me.txtDF001848.DecimalDigits = 2
        Me.txtDF001848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001848.Location = New System.Drawing.Point(456, 124)
        Me.txtDF001848.Name = "txtDF001848"
        Me.txtDF001848.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001848.TabIndex = 36
        Me.txtDF001848.Text = "0,00"
        Me.txtDF001848.Value = 0.0R
        Me.txtDF001848.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001848.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.Transparent
        Me.Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.Location = New System.Drawing.Point(453, 94)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(127, 27)
        Me.Label560.TabIndex = 35
        Me.Label560.Text = "848 - Riduzioni riconosciute dal fondo"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.Transparent
        Me.Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.Location = New System.Drawing.Point(371, 94)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(72, 29)
        Me.Label559.TabIndex = 33
        Me.Label559.Text = "847 - Percentuale"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001847
        '
        Me.txtDF001847.DecimalDigits = 3
        Me.txtDF001847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001847.Location = New System.Drawing.Point(383, 124)
        Me.txtDF001847.Name = "txtDF001847"
        Me.txtDF001847.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001847.TabIndex = 34
        Me.txtDF001847.Text = "0,000"
        Me.txtDF001847.Value = 0.0R
        Me.txtDF001847.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001847.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001846
        '
        Me.txtDF001846.DecimalDigits = 2
        Me.txtDF001846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001846.Location = New System.Drawing.Point(225, 124)
        Me.txtDF001846.Name = "txtDF001846"
        Me.txtDF001846.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001846.TabIndex = 32
        Me.txtDF001846.Text = "0,00"
        Me.txtDF001846.Value = 0.0R
        Me.txtDF001846.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001846.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.Transparent
        Me.Label558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(222, 94)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(127, 27)
        Me.Label558.TabIndex = 31
        Me.Label558.Text = "846 - TFR destinato al fondo"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001840
        '
        Me.txtDF001840.DecimalDigits = 2
        Me.txtDF001840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001840.Location = New System.Drawing.Point(518, 71)
        Me.txtDF001840.Name = "txtDF001840"
        Me.txtDF001840.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001840.TabIndex = 21
        Me.txtDF001840.Text = "0,00"
        Me.txtDF001840.Value = 0.0R
        Me.txtDF001840.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001840.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.Location = New System.Drawing.Point(496, 41)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(145, 27)
        Me.Label557.TabIndex = 20
        Me.Label557.Text = "840 - TFR erogato nel 2017"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label535
        '
        Me.Label535.Location = New System.Drawing.Point(405, 161)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(253, 27)
        Me.Label535.TabIndex = 46
        Me.Label535.Text = "853 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001853
        '
        Me.txtDF001853.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001853.Location = New System.Drawing.Point(456, 191)
        Me.txtDF001853.MaxLength = 16
        Me.txtDF001853.Name = "txtDF001853"
        Me.txtDF001853.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001853.TabIndex = 47
        Me.txtDF001853.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label536
        '
        Me.Label536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(9, 147)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(368, 17)
        Me.Label536.TabIndex = 37
        Me.Label536.Text = "                                        Altre indennità                                             "
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001851
        '
        Me.txtDF001851.DecimalDigits = 2
        Me.txtDF001851.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001851.Location = New System.Drawing.Point(206, 191)
        Me.txtDF001851.Name = "txtDF001851"
        Me.txtDF001851.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001851.TabIndex = 43
        Me.txtDF001851.Text = "0,00"
        Me.txtDF001851.Value = 0.0R
        Me.txtDF001851.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001851.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.Location = New System.Drawing.Point(203, 161)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(101, 27)
        Me.Label537.TabIndex = 42
        Me.Label537.Text = "851 - Erogato in anni precedenti"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.Location = New System.Drawing.Point(301, 161)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(73, 29)
        Me.Label538.TabIndex = 44
        Me.Label538.Text = "852 - Anno di ultima erog."
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001852
        '
        Me.txtDF001852.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001852.Location = New System.Drawing.Point(319, 191)
        Me.txtDF001852.MaxLength = 4
        Me.txtDF001852.Name = "txtDF001852"
        Me.txtDF001852.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001852.TabIndex = 45
        Me.txtDF001852.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001852.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(161, 161)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(37, 27)
        Me.Label539.TabIndex = 40
        Me.Label539.Text = "850 - Titolo"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001850
        '
        Me.txtDF001850.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001850.Location = New System.Drawing.Point(161, 191)
        Me.txtDF001850.MaxLength = 1
        Me.txtDF001850.Name = "txtDF001850"
        Me.txtDF001850.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001850.TabIndex = 41
        Me.txtDF001850.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001850.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001849
        '
        Me.txtDF001849.DecimalDigits = 2
        Me.txtDF001849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001849.Location = New System.Drawing.Point(6, 191)
        Me.txtDF001849.Name = "txtDF001849"
        Me.txtDF001849.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001849.TabIndex = 39
        Me.txtDF001849.Text = "0,00"
        Me.txtDF001849.Value = 0.0R
        Me.txtDF001849.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001849.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(3, 161)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(152, 27)
        Me.Label540.TabIndex = 38
        Me.Label540.Text = "849 - Ammontare erogato nel 2017"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001844
        '
        Me.txtDF001844.DecimalDigits = 2
        Me.txtDF001844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001844.Location = New System.Drawing.Point(12, 124)
        Me.txtDF001844.Name = "txtDF001844"
        Me.txtDF001844.Size = New System.Drawing.Size(124, 20)
        Me.txtDF001844.TabIndex = 28
        Me.txtDF001844.Text = "0,00"
        Me.txtDF001844.Value = 0.0R
        Me.txtDF001844.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001844.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label541
        '
        Me.Label541.BackColor = System.Drawing.Color.Transparent
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(9, 94)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(127, 27)
        Me.Label541.TabIndex = 27
        Me.Label541.Text = "844 - TFR erogato in anni precedenti"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.Transparent
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(138, 94)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(81, 29)
        Me.Label542.TabIndex = 29
        Me.Label542.Text = "845 - Anno di ultima erog."
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001845
        '
        Me.txtDF001845.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001845.Location = New System.Drawing.Point(156, 124)
        Me.txtDF001845.MaxLength = 4
        Me.txtDF001845.Name = "txtDF001845"
        Me.txtDF001845.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001845.TabIndex = 30
        Me.txtDF001845.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001845.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.Transparent
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(709, 41)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(88, 27)
        Me.Label543.TabIndex = 24
        Me.Label543.Text = "842 - Rate - 843"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001843
        '
        Me.txtDF001843.DecimalDigits = 0
        Me.txtDF001843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001843.FormatString = "0"
        Me.txtDF001843.Location = New System.Drawing.Point(750, 71)
        Me.txtDF001843.Name = "txtDF001843"
        Me.txtDF001843.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001843.TabIndex = 26
        Me.txtDF001843.Text = "0"
        Me.txtDF001843.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001843.Value = 0
        Me.txtDF001843.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001843.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001842
        '
        Me.txtDF001842.DecimalDigits = 0
        Me.txtDF001842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001842.FormatString = "0"
        Me.txtDF001842.Location = New System.Drawing.Point(703, 71)
        Me.txtDF001842.Name = "txtDF001842"
        Me.txtDF001842.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001842.TabIndex = 25
        Me.txtDF001842.Text = "0"
        Me.txtDF001842.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001842.Value = 0
        Me.txtDF001842.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001842.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(660, 41)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(37, 27)
        Me.Label544.TabIndex = 22
        Me.Label544.Text = "841 - Titolo"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001841
        '
        Me.txtDF001841.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001841.Location = New System.Drawing.Point(660, 71)
        Me.txtDF001841.MaxLength = 1
        Me.txtDF001841.Name = "txtDF001841"
        Me.txtDF001841.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001841.TabIndex = 23
        Me.txtDF001841.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001841.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001839
        '
        Me.txtDF001839.DecimalDigits = 2
        Me.txtDF001839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001839.Location = New System.Drawing.Point(370, 71)
        Me.txtDF001839.Name = "txtDF001839"
        Me.txtDF001839.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001839.TabIndex = 19
        Me.txtDF001839.Text = "0,00"
        Me.txtDF001839.Value = 0.0R
        Me.txtDF001839.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001839.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label545
        '
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(367, 41)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(126, 27)
        Me.Label545.TabIndex = 18
        Me.Label545.Text = "839 - TFR maturato"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.Color.Transparent
        Me.Label546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(326, 56)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(41, 14)
        Me.Label546.TabIndex = 16
        Me.Label546.Text = "%"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001838
        '
        Me.txtDF001838.DecimalDigits = 3
        Me.txtDF001838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001838.Location = New System.Drawing.Point(316, 71)
        Me.txtDF001838.Name = "txtDF001838"
        Me.txtDF001838.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001838.TabIndex = 17
        Me.txtDF001838.Text = "0,000"
        Me.txtDF001838.Value = 0.0R
        Me.txtDF001838.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001838.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.Transparent
        Me.Label547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.Location = New System.Drawing.Point(269, 56)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(41, 14)
        Me.Label547.TabIndex = 14
        Me.Label547.Text = "mesi"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B37
        '
        Me.txtDF001B37.DecimalDigits = 0
        Me.txtDF001B37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B37.FormatString = "0"
        Me.txtDF001B37.Location = New System.Drawing.Point(269, 71)
        Me.txtDF001B37.Name = "txtDF001B37"
        Me.txtDF001B37.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B37.TabIndex = 15
        Me.txtDF001B37.Text = "0"
        Me.txtDF001B37.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B37.Value = 0
        Me.txtDF001B37.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B37.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A37
        '
        Me.txtDF001A37.DecimalDigits = 0
        Me.txtDF001A37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A37.FormatString = "0"
        Me.txtDF001A37.Location = New System.Drawing.Point(222, 71)
        Me.txtDF001A37.Name = "txtDF001A37"
        Me.txtDF001A37.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A37.TabIndex = 13
        Me.txtDF001A37.Text = "0"
        Me.txtDF001A37.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A37.Value = 0
        Me.txtDF001A37.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A37.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.Transparent
        Me.Label548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.Location = New System.Drawing.Point(222, 56)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(41, 14)
        Me.Label548.TabIndex = 12
        Me.Label548.Text = "anni"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.Location = New System.Drawing.Point(219, 41)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(148, 15)
        Me.Label549.TabIndex = 11
        Me.Label549.Text = "837 - Tempo parziale - 838"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.Location = New System.Drawing.Point(156, 56)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(41, 14)
        Me.Label550.TabIndex = 9
        Me.Label550.Text = "mesi"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B36
        '
        Me.txtDF001B36.DecimalDigits = 0
        Me.txtDF001B36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B36.FormatString = "0"
        Me.txtDF001B36.Location = New System.Drawing.Point(156, 71)
        Me.txtDF001B36.Name = "txtDF001B36"
        Me.txtDF001B36.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B36.TabIndex = 10
        Me.txtDF001B36.Text = "0"
        Me.txtDF001B36.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B36.Value = 0
        Me.txtDF001B36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B36.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A36
        '
        Me.txtDF001A36.DecimalDigits = 0
        Me.txtDF001A36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A36.FormatString = "0"
        Me.txtDF001A36.Location = New System.Drawing.Point(109, 71)
        Me.txtDF001A36.Name = "txtDF001A36"
        Me.txtDF001A36.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A36.TabIndex = 8
        Me.txtDF001A36.Text = "0"
        Me.txtDF001A36.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A36.Value = 0
        Me.txtDF001A36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A36.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(109, 56)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(41, 14)
        Me.Label551.TabIndex = 7
        Me.Label551.Text = "anni"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(106, 29)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(91, 27)
        Me.Label552.TabIndex = 6
        Me.Label552.Text = "836 - Periodo convenzionale"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(59, 56)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(41, 14)
        Me.Label553.TabIndex = 4
        Me.Label553.Text = "mesi"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B35
        '
        Me.txtDF001B35.DecimalDigits = 0
        Me.txtDF001B35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B35.FormatString = "0"
        Me.txtDF001B35.Location = New System.Drawing.Point(59, 71)
        Me.txtDF001B35.Name = "txtDF001B35"
        Me.txtDF001B35.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B35.TabIndex = 5
        Me.txtDF001B35.Text = "0"
        Me.txtDF001B35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B35.Value = 0
        Me.txtDF001B35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B35.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A35
        '
        Me.txtDF001A35.DecimalDigits = 0
        Me.txtDF001A35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A35.FormatString = "0"
        Me.txtDF001A35.Location = New System.Drawing.Point(12, 71)
        Me.txtDF001A35.Name = "txtDF001A35"
        Me.txtDF001A35.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A35.TabIndex = 3
        Me.txtDF001A35.Text = "0"
        Me.txtDF001A35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A35.Value = 0
        Me.txtDF001A35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A35.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(12, 56)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(41, 14)
        Me.Label554.TabIndex = 2
        Me.Label554.Text = "anni"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.Location = New System.Drawing.Point(9, 29)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(91, 27)
        Me.Label555.TabIndex = 1
        Me.Label555.Text = "835 - Periodo di commisurazione"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label556
        '
        Me.Label556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.Location = New System.Drawing.Point(15, 15)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(797, 13)
        Me.Label556.TabIndex = 0
        Me.Label556.Text = "                                                        TFR                                                        "
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiTabPageG14
        '
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox53)
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox51)
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox50)
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox28)
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox27)
        Me.UiTabPageG14.Controls.Add(Me.UiGroupBox25)
        Me.UiTabPageG14.Key = "UiTabPageG14"
        Me.UiTabPageG14.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG14.Name = "UiTabPageG14"
        Me.UiTabPageG14.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG14.TabStop = True
        Me.UiTabPageG14.Text = "TRATTAMENTO DI FINE RAPPORTO pag.14"
        '
        'UiGroupBox53
        '
        Me.UiGroupBox53.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox53.Controls.Add(Me.Label674)
        Me.UiGroupBox53.Controls.Add(Me.Label632)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001920)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001916)
        Me.UiGroupBox53.Controls.Add(Me.Label631)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001915)
        Me.UiGroupBox53.Controls.Add(Me.Label630)
        Me.UiGroupBox53.Controls.Add(Me.txtDF001914)
        Me.UiGroupBox53.Location = New System.Drawing.Point(6, 461)
        Me.UiGroupBox53.Name = "UiGroupBox53"
        Me.UiGroupBox53.Size = New System.Drawing.Size(855, 111)
        Me.UiGroupBox53.TabIndex = 5
        Me.UiGroupBox53.Text = "ART. 2122 CODICE CIVILE"
        Me.UiGroupBox53.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label674
        '
        Me.Label674.Location = New System.Drawing.Point(11, 58)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(233, 16)
        Me.Label674.TabIndex = 6
        Me.Label674.Text = "920 - Imposta sostitutiva sulle rivalutazioni TFR"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label632
        '
        Me.Label632.Location = New System.Drawing.Point(442, 16)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(233, 16)
    End Sub

End Class
