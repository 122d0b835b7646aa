Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.Label632.TabIndex = 4
        Me.Label632.Text = "916 - Quota spettante per le indennità erogate"
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.txtDF001920.DecimalDigits = 2
        Me.txtDF001920.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001920.Location = New System.Drawing.Point(66, 77)
        Me.txtDF001920.Name = "txtDF001920"
        Me.txtDF001920.Size = New System.Drawing.Size(106, 20)
        Me.txtDF001920.TabIndex = 7
        Me.txtDF001920.Text = "0,00"
        Me.txtDF001920.Value = 0R
        Me.txtDF001920.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001920.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtDF001916.DecimalDigits = 3
        Me.txtDF001916.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001916.Location = New System.Drawing.Point(519, 35)
        Me.txtDF001916.Name = "txtDF001916"
        Me.txtDF001916.Size = New System.Drawing.Size(58, 20)
        Me.txtDF001916.TabIndex = 5
        Me.txtDF001916.Text = "0,000"
        Me.txtDF001916.Value = 0R
        Me.txtDF001916.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001916.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label631.Location = New System.Drawing.Point(239, 20)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(186, 12)
        Me.Label631.TabIndex = 2
        Me.Label631.Text = "915 - Codice fiscale dell’avente diritto"
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.txtDF001915.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001915.Location = New System.Drawing.Point(247, 35)
        Me.txtDF001915.MaxLength = 16
        Me.txtDF001915.Name = "txtDF001915"
        Me.txtDF001915.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001915.TabIndex = 3
        Me.txtDF001915.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label630.Location = New System.Drawing.Point(11, 20)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(222, 12)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "914 - Codice fiscale del dipendente deceduto"
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.txtDF001914.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001914.Location = New System.Drawing.Point(35, 35)
        Me.txtDF001914.MaxLength = 16
        Me.txtDF001914.Name = "txtDF001914"
        Me.txtDF001914.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001914.TabIndex = 1
        Me.txtDF001914.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.UiGroupBox51.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox51.Controls.Add(Me.txtDF001911)
        Me.UiGroupBox51.Controls.Add(Me.Label629)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001910)
        Me.UiGroupBox51.Controls.Add(Me.Label626)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001909)
        Me.UiGroupBox51.Controls.Add(Me.Label627)
        Me.UiGroupBox51.Controls.Add(Me.Label628)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001908)
        Me.UiGroupBox51.Controls.Add(Me.Label625)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001907)
        Me.UiGroupBox51.Controls.Add(Me.Label624)
        Me.UiGroupBox51.Controls.Add(Me.Label623)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001906)
        Me.UiGroupBox51.Controls.Add(Me.Label622)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001905)
        Me.UiGroupBox51.Controls.Add(Me.Label621)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001904)
        Me.UiGroupBox51.Controls.Add(Me.Label620)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001903)
        Me.UiGroupBox51.Controls.Add(Me.Label619)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001902)
        Me.UiGroupBox51.Controls.Add(Me.Label618)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001901)
        Me.UiGroupBox51.Controls.Add(Me.Label617)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001900)
        Me.UiGroupBox51.Controls.Add(Me.Label616)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001899)
        Me.UiGroupBox51.Controls.Add(Me.Label615)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001898)
        Me.UiGroupBox51.Controls.Add(Me.Label614)
        Me.UiGroupBox51.Controls.Add(Me.Label612)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001B97)
        Me.UiGroupBox51.Controls.Add(Me.Label613)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001A97)
        Me.UiGroupBox51.Controls.Add(Me.Label611)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001B96)
        Me.UiGroupBox51.Controls.Add(Me.Label610)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001A96)
        Me.UiGroupBox51.Controls.Add(Me.chkDF001895)
        Me.UiGroupBox51.Controls.Add(Me.txtDF001894)
        Me.UiGroupBox51.Controls.Add(Me.Label609)
        Me.UiGroupBox51.Location = New System.Drawing.Point(7, 279)
        Me.UiGroupBox51.Name = "UiGroupBox51"
        Me.UiGroupBox51.Size = New System.Drawing.Size(851, 182)
        Me.UiGroupBox51.TabIndex = 4
        Me.UiGroupBox51.Text = "DATI RIEPILOGATIVI"
        Me.UiGroupBox51.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.txtDF001911.DecimalDigits = 2
        Me.txtDF001911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001911.Location = New System.Drawing.Point(330, 156)
        Me.txtDF001911.Name = "txtDF001911"
        Me.txtDF001911.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001911.TabIndex = 41
        Me.txtDF001911.Text = "0,00"
        Me.txtDF001911.Value = 0R
        Me.txtDF001911.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001911.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label629.BackColor = System.Drawing.Color.Transparent
        Me.Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(300, 121)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(154, 29)
        Me.Label629.TabIndex = 40
        Me.Label629.Text = "911 - Rivalutazioni sul TFR già assoggettate ad imposta"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001910.DecimalDigits = 2
        Me.txtDF001910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001910.Location = New System.Drawing.Point(150, 156)
        Me.txtDF001910.Name = "txtDF001910"
        Me.txtDF001910.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001910.TabIndex = 39
        Me.txtDF001910.Text = "0,00"
        Me.txtDF001910.Value = 0R
        Me.txtDF001910.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001910.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label626.BackColor = System.Drawing.Color.Transparent
        Me.Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.Location = New System.Drawing.Point(121, 141)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(173, 13)
        Me.Label626.TabIndex = 38
        Me.Label626.Text = "910 - Ritenute post 01/01/2007"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001909.DecimalDigits = 2
        Me.txtDF001909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001909.Location = New System.Drawing.Point(9, 156)
        Me.txtDF001909.Name = "txtDF001909"
        Me.txtDF001909.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001909.TabIndex = 37
        Me.txtDF001909.Text = "0,00"
        Me.txtDF001909.Value = 0R
        Me.txtDF001909.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001909.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label627.BackColor = System.Drawing.Color.Transparent
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(6, 141)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(94, 13)
        Me.Label627.TabIndex = 36
        Me.Label627.Text = "909 - Ris.33/2003"
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.Location = New System.Drawing.Point(9, 123)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(275, 13)
        Me.Label628.TabIndex = 35
        Me.Label628.Text = "                            COMPENSAZIONI                            "
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.txtDF001908.DecimalDigits = 2
        Me.txtDF001908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001908.Location = New System.Drawing.Point(732, 100)
        Me.txtDF001908.Name = "txtDF001908"
        Me.txtDF001908.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001908.TabIndex = 34
        Me.txtDF001908.Text = "0,00"
        Me.txtDF001908.Value = 0R
        Me.txtDF001908.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001908.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label625.BackColor = System.Drawing.Color.Transparent
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(723, 85)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(121, 13)
        Me.Label625.TabIndex = 33
        Me.Label625.Text = "908 - Anni precedenti"
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001907.DecimalDigits = 2
        Me.txtDF001907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001907.Location = New System.Drawing.Point(611, 100)
        Me.txtDF001907.Name = "txtDF001907"
        Me.txtDF001907.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001907.TabIndex = 32
        Me.txtDF001907.Text = "0,00"
        Me.txtDF001907.Value = 0R
        Me.txtDF001907.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001907.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label624.BackColor = System.Drawing.Color.Transparent
        Me.Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.Location = New System.Drawing.Point(608, 85)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(94, 13)
        Me.Label624.TabIndex = 31
        Me.Label624.Text = "907 - Anno 2017"
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(611, 67)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(215, 13)
        Me.Label623.TabIndex = 30
        Me.Label623.Text = "IMPORTO A TASSAZIONE ORDINARIA"
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.txtDF001906.DecimalDigits = 2
        Me.txtDF001906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001906.Location = New System.Drawing.Point(493, 98)
        Me.txtDF001906.Name = "txtDF001906"
        Me.txtDF001906.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001906.TabIndex = 29
        Me.txtDF001906.Text = "0,00"
        Me.txtDF001906.Value = 0R
        Me.txtDF001906.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001906.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label622.BackColor = System.Drawing.Color.Transparent
        Me.Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.Location = New System.Drawing.Point(493, 66)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(94, 29)
        Me.Label622.TabIndex = 28
        Me.Label622.Text = "906 - Ritenute del 2017 sospese"
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001905.DecimalDigits = 2
        Me.txtDF001905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001905.Location = New System.Drawing.Point(393, 98)
        Me.txtDF001905.Name = "txtDF001905"
        Me.txtDF001905.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001905.TabIndex = 27
        Me.txtDF001905.Text = "0,00"
        Me.txtDF001905.Value = 0R
        Me.txtDF001905.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001905.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label621.BackColor = System.Drawing.Color.Transparent
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.Location = New System.Drawing.Point(392, 66)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(95, 29)
        Me.Label621.TabIndex = 26
        Me.Label621.Text = "905 - Ritenute operate nel 2017"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001904.DecimalDigits = 2
        Me.txtDF001904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001904.Location = New System.Drawing.Point(293, 99)
        Me.txtDF001904.Name = "txtDF001904"
        Me.txtDF001904.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001904.TabIndex = 25
        Me.txtDF001904.Text = "0,00"
        Me.txtDF001904.Value = 0R
        Me.txtDF001904.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001904.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label620.BackColor = System.Drawing.Color.Transparent
        Me.Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(276, 67)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(111, 29)
        Me.Label620.TabIndex = 24
        Me.Label620.Text = "904 - Ritenute di anni precedenti sospese"
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001903.DecimalDigits = 2
        Me.txtDF001903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001903.Location = New System.Drawing.Point(158, 100)
        Me.txtDF001903.Name = "txtDF001903"
        Me.txtDF001903.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001903.TabIndex = 23
        Me.txtDF001903.Text = "0,00"
        Me.txtDF001903.Value = 0R
        Me.txtDF001903.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001903.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label619.BackColor = System.Drawing.Color.Transparent
        Me.Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(147, 67)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(123, 29)
        Me.Label619.TabIndex = 22
        Me.Label619.Text = "903 - Ritenute operate in anni precedenti"
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001902.DecimalDigits = 2
        Me.txtDF001902.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001902.Location = New System.Drawing.Point(9, 100)
        Me.txtDF001902.Name = "txtDF001902"
        Me.txtDF001902.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001902.TabIndex = 21
        Me.txtDF001902.Text = "0,00"
        Me.txtDF001902.Value = 0R
        Me.txtDF001902.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001902.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label618.BackColor = System.Drawing.Color.Transparent
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(9, 65)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(132, 29)
        Me.Label618.TabIndex = 20
        Me.Label618.Text = "902 - Detrazione di cui al decreto 20/03/08"
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001901.DecimalDigits = 2
        Me.txtDF001901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001901.Location = New System.Drawing.Point(729, 44)
        Me.txtDF001901.Name = "txtDF001901"
        Me.txtDF001901.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001901.TabIndex = 19
        Me.txtDF001901.Text = "0,00"
        Me.txtDF001901.Value = 0R
        Me.txtDF001901.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001901.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label617.BackColor = System.Drawing.Color.Transparent
        Me.Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(729, 12)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(94, 29)
        Me.Label617.TabIndex = 18
        Me.Label617.Text = "901 - Detrazioni d’imposta"
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001900.DecimalDigits = 2
        Me.txtDF001900.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001900.Location = New System.Drawing.Point(629, 44)
        Me.txtDF001900.Name = "txtDF001900"
        Me.txtDF001900.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001900.TabIndex = 17
        Me.txtDF001900.Text = "0,00"
        Me.txtDF001900.Value = 0R
        Me.txtDF001900.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001900.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label616.BackColor = System.Drawing.Color.Transparent
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(629, 12)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(94, 29)
        Me.Label616.TabIndex = 16
        Me.Label616.Text = "900 - Imposta complessiva"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001899.DecimalDigits = 2
        Me.txtDF001899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001899.Location = New System.Drawing.Point(529, 44)
        Me.txtDF001899.Name = "txtDF001899"
        Me.txtDF001899.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001899.TabIndex = 15
        Me.txtDF001899.Text = "0,00"
        Me.txtDF001899.Value = 0R
        Me.txtDF001899.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001899.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label615.BackColor = System.Drawing.Color.Transparent
        Me.Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(529, 12)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(94, 29)
        Me.Label615.TabIndex = 14
        Me.Label615.Text = "899 - Totale imponibile"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001898.DecimalDigits = 2
        Me.txtDF001898.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001898.Location = New System.Drawing.Point(429, 44)
        Me.txtDF001898.Name = "txtDF001898"
        Me.txtDF001898.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001898.TabIndex = 13
        Me.txtDF001898.Text = "0,00"
        Me.txtDF001898.Value = 0R
        Me.txtDF001898.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001898.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label614.BackColor = System.Drawing.Color.Transparent
        Me.Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(429, 28)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(94, 13)
        Me.Label614.TabIndex = 12
        Me.Label614.Text = "898 - Riduzioni"
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label612.BackColor = System.Drawing.Color.Transparent
        Me.Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.Location = New System.Drawing.Point(367, 29)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(50, 14)
        Me.Label612.TabIndex = 10
        Me.Label612.Text = "Clausola"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001B97.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B97.Location = New System.Drawing.Point(370, 44)
        Me.txtDF001B97.MaxLength = 1
        Me.txtDF001B97.Name = "txtDF001B97"
        Me.txtDF001B97.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001B97.TabIndex = 11
        Me.txtDF001B97.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label613.BackColor = System.Drawing.Color.Transparent
        Me.Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(313, 17)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(104, 12)
        Me.Label613.TabIndex = 8
        Me.Label613.Text = "897 - Aliquota"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001A97.DecimalDigits = 3
        Me.txtDF001A97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A97.Location = New System.Drawing.Point(316, 44)
        Me.txtDF001A97.Name = "txtDF001A97"
        Me.txtDF001A97.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A97.TabIndex = 9
        Me.txtDF001A97.Text = "0,000"
        Me.txtDF001A97.Value = 0R
        Me.txtDF001A97.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001A97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label611.BackColor = System.Drawing.Color.Transparent
        Me.Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.Location = New System.Drawing.Point(255, 29)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(50, 14)
        Me.Label611.TabIndex = 6
        Me.Label611.Text = "Clausola"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001B96.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001B96.Location = New System.Drawing.Point(258, 44)
        Me.txtDF001B96.MaxLength = 1
        Me.txtDF001B96.Name = "txtDF001B96"
        Me.txtDF001B96.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001B96.TabIndex = 7
        Me.txtDF001B96.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label610.BackColor = System.Drawing.Color.Transparent
        Me.Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.Location = New System.Drawing.Point(201, 17)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(104, 12)
        Me.Label610.TabIndex = 4
        Me.Label610.Text = "896 - Aliquota"
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001A96.DecimalDigits = 3
        Me.txtDF001A96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A96.Location = New System.Drawing.Point(204, 44)
        Me.txtDF001A96.Name = "txtDF001A96"
        Me.txtDF001A96.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A96.TabIndex = 5
        Me.txtDF001A96.Text = "0,000"
        Me.txtDF001A96.Value = 0R
        Me.txtDF001A96.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001A96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.chkDF001895.Location = New System.Drawing.Point(119, 27)
        Me.chkDF001895.Name = "chkDF001895"
        Me.chkDF001895.Size = New System.Drawing.Size(102, 35)
        Me.chkDF001895.TabIndex = 3
        Me.chkDF001895.Text = "895 - Vedere istruzioni"
        Me.chkDF001895.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtDF001894.DecimalDigits = 2
        Me.txtDF001894.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001894.Location = New System.Drawing.Point(9, 44)
        Me.txtDF001894.Name = "txtDF001894"
        Me.txtDF001894.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001894.TabIndex = 1
        Me.txtDF001894.Text = "0,00"
        Me.txtDF001894.Value = 0R
        Me.txtDF001894.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001894.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label609.BackColor = System.Drawing.Color.Transparent
        Me.Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.Location = New System.Drawing.Point(3, 16)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(104, 28)
        Me.Label609.TabIndex = 0
        Me.Label609.Text = "894 - Reddito di riferimento"
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox50.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox50.Controls.Add(Me.txtDF001893)
        Me.UiGroupBox50.Controls.Add(Me.Label608)
        Me.UiGroupBox50.Controls.Add(Me.txtDF001892)
        Me.UiGroupBox50.Controls.Add(Me.Label607)
        Me.UiGroupBox50.Location = New System.Drawing.Point(349, 222)
        Me.UiGroupBox50.Name = "UiGroupBox50"
        Me.UiGroupBox50.Size = New System.Drawing.Size(509, 55)
        Me.UiGroupBox50.TabIndex = 3
        Me.UiGroupBox50.Text = "RAPPORTI DI LAVORO CESSATI AL 31/12/1973"
        Me.UiGroupBox50.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.txtDF001893.DecimalDigits = 2
        Me.txtDF001893.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001893.Location = New System.Drawing.Point(272, 31)
        Me.txtDF001893.Name = "txtDF001893"
        Me.txtDF001893.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001893.TabIndex = 3
        Me.txtDF001893.Text = "0,00"
        Me.txtDF001893.Value = 0R
        Me.txtDF001893.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001893.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label608.BackColor = System.Drawing.Color.Transparent
        Me.Label608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.Location = New System.Drawing.Point(266, 15)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(145, 13)
        Me.Label608.TabIndex = 2
        Me.Label608.Text = "893 - Totale imponibile"
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001892.DecimalDigits = 2
        Me.txtDF001892.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001892.Location = New System.Drawing.Point(55, 31)
        Me.txtDF001892.Name = "txtDF001892"
        Me.txtDF001892.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001892.TabIndex = 1
        Me.txtDF001892.Text = "0,00"
        Me.txtDF001892.Value = 0R
        Me.txtDF001892.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001892.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label607.BackColor = System.Drawing.Color.Transparent
        Me.Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.Location = New System.Drawing.Point(8, 16)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(217, 13)
        Me.Label607.TabIndex = 0
        Me.Label607.Text = "892 - Erogazioni rapporti cessati ante 1974"
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox28.Controls.Add(Me.Label606)
        Me.UiGroupBox28.Controls.Add(Me.txtDF001891)
        Me.UiGroupBox28.Controls.Add(Me.txtDF001890)
        Me.UiGroupBox28.Controls.Add(Me.Label605)
        Me.UiGroupBox28.Location = New System.Drawing.Point(7, 222)
        Me.UiGroupBox28.Name = "UiGroupBox28"
        Me.UiGroupBox28.Size = New System.Drawing.Size(336, 55)
        Me.UiGroupBox28.TabIndex = 2
        Me.UiGroupBox28.Text = "ART. 4, 3° COMMA, LEGGE N. 482/1985"
        Me.UiGroupBox28.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label606.BackColor = System.Drawing.Color.Transparent
        Me.Label606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.Location = New System.Drawing.Point(238, 17)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(80, 12)
        Me.Label606.TabIndex = 2
        Me.Label606.Text = "891 - Aliquota"
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001891.DecimalDigits = 3
        Me.txtDF001891.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001891.Location = New System.Drawing.Point(246, 31)
        Me.txtDF001891.Name = "txtDF001891"
        Me.txtDF001891.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001891.TabIndex = 3
        Me.txtDF001891.Text = "0,000"
        Me.txtDF001891.Value = 0R
        Me.txtDF001891.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001891.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtDF001890.DecimalDigits = 2
        Me.txtDF001890.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001890.Location = New System.Drawing.Point(31, 31)
        Me.txtDF001890.Name = "txtDF001890"
        Me.txtDF001890.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001890.TabIndex = 1
        Me.txtDF001890.Text = "0,00"
        Me.txtDF001890.Value = 0R
        Me.txtDF001890.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001890.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label605.BackColor = System.Drawing.Color.Transparent
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(0, 16)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(232, 12)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "890 - Retribuzione media biennio precedente"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox27.Controls.Add(Me.chkDF001889)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001888)
        Me.UiGroupBox27.Controls.Add(Me.Label604)
        Me.UiGroupBox27.Controls.Add(Me.Label603)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001887)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001886)
        Me.UiGroupBox27.Controls.Add(Me.Label602)
        Me.UiGroupBox27.Controls.Add(Me.Label601)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001885)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001884)
        Me.UiGroupBox27.Controls.Add(Me.Label600)
        Me.UiGroupBox27.Controls.Add(Me.Label597)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001B83)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001A83)
        Me.UiGroupBox27.Controls.Add(Me.Label598)
        Me.UiGroupBox27.Controls.Add(Me.Label599)
        Me.UiGroupBox27.Location = New System.Drawing.Point(7, 140)
        Me.UiGroupBox27.Name = "UiGroupBox27"
        Me.UiGroupBox27.Size = New System.Drawing.Size(851, 81)
        Me.UiGroupBox27.TabIndex = 1
        Me.UiGroupBox27.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE DAL 1/1/2001 AL 31/12/2006 EROGATE DA F" & _
            "ORME PENSIONISTICHE"
        Me.UiGroupBox27.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.chkDF001889.Location = New System.Drawing.Point(723, 41)
        Me.chkDF001889.Name = "chkDF001889"
        Me.chkDF001889.Size = New System.Drawing.Size(121, 35)
        Me.chkDF001889.TabIndex = 15
        Me.chkDF001889.Text = "889 - Vecchi iscritti a vecchi fondi"
        Me.chkDF001889.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtDF001888.DecimalDigits = 2
        Me.txtDF001888.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001888.Location = New System.Drawing.Point(584, 57)
        Me.txtDF001888.Name = "txtDF001888"
        Me.txtDF001888.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001888.TabIndex = 14
        Me.txtDF001888.Text = "0,00"
        Me.txtDF001888.Value = 0R
        Me.txtDF001888.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001888.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(581, 28)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(127, 27)
        Me.Label604.TabIndex = 13
        Me.Label604.Text = "888 - Redditi già assoggettati ad imposta"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(503, 27)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(73, 29)
        Me.Label603.TabIndex = 11
        Me.Label603.Text = "887 - Anno di ultima erog."
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001887.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001887.Location = New System.Drawing.Point(521, 57)
        Me.txtDF001887.MaxLength = 4
        Me.txtDF001887.Name = "txtDF001887"
        Me.txtDF001887.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001887.TabIndex = 12
        Me.txtDF001887.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001887.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtDF001886.DecimalDigits = 2
        Me.txtDF001886.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001886.Location = New System.Drawing.Point(381, 57)
        Me.txtDF001886.Name = "txtDF001886"
        Me.txtDF001886.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001886.TabIndex = 10
        Me.txtDF001886.Text = "0,00"
        Me.txtDF001886.Value = 0R
        Me.txtDF001886.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001886.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(359, 27)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(145, 27)
        Me.Label602.TabIndex = 9
        Me.Label602.Text = "886 - Erogato in anni precedenti"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(316, 27)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(37, 27)
        Me.Label601.TabIndex = 7
        Me.Label601.Text = "885 - Titolo"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001885.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001885.Location = New System.Drawing.Point(316, 57)
        Me.txtDF001885.MaxLength = 1
        Me.txtDF001885.Name = "txtDF001885"
        Me.txtDF001885.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001885.TabIndex = 8
        Me.txtDF001885.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001885.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtDF001884.DecimalDigits = 2
        Me.txtDF001884.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001884.Location = New System.Drawing.Point(171, 57)
        Me.txtDF001884.Name = "txtDF001884"
        Me.txtDF001884.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001884.TabIndex = 6
        Me.txtDF001884.Text = "0,00"
        Me.txtDF001884.Value = 0R
        Me.txtDF001884.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001884.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label600.BackColor = System.Drawing.Color.Transparent
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(168, 28)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(145, 27)
        Me.Label600.TabIndex = 5
        Me.Label600.Text = "884 - Ammontare erogato nel 2017"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label597.BackColor = System.Drawing.Color.Transparent
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(78, 42)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(41, 14)
        Me.Label597.TabIndex = 3
        Me.Label597.Text = "mesi"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDF001B83.DecimalDigits = 0
        Me.txtDF001B83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B83.FormatString = "0"
        Me.txtDF001B83.Location = New System.Drawing.Point(78, 57)
        Me.txtDF001B83.Name = "txtDF001B83"
        Me.txtDF001B83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B83.TabIndex = 4
        Me.txtDF001B83.Text = "0"
        Me.txtDF001B83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B83.Value = 0
        Me.txtDF001B83.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001B83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.txtDF001A83.DecimalDigits = 0
        Me.txtDF001A83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A83.FormatString = "0"
        Me.txtDF001A83.Location = New System.Drawing.Point(31, 57)
        Me.txtDF001A83.Name = "txtDF001A83"
        Me.txtDF001A83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A83.TabIndex = 2
        Me.txtDF001A83.Text = "0"
        Me.txtDF001A83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A83.Value = 0
        Me.txtDF001A83.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDF001A83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label598.BackColor = System.Drawing.Color.Transparent
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(31, 42)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(41, 14)
        Me.Label598.TabIndex = 1
        Me.Label598.Text = "anni"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(6, 16)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(146, 27)
        Me.Label599.TabIndex = 0
        Me.Label599.Text = "883 - Periodo di contribuzione al 31/12/2001"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox25.Controls.Add(Me.txtDF001881)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001874)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001882)
        Me.UiGroupBox25.Controls.Add(Me.Label596)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001878)
        Me.UiGroupBox25.Controls.Add(Me.Label595)
        Me.UiGroupBox25.Controls.Add(Me.Label594)
        Me.UiGroupBox25.Controls.Add(Me.Label592)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001880)
        Me.UiGroupBox25.Controls.Add(Me.Label593)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001879)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001876)
        Me.UiGroupBox25.Controls.Add(Me.Label590)
        Me.UiGroupBox25.Controls.Add(Me.Label591)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001877)
        Me.UiGroupBox25.Controls.Add(Me.Label587)

    End Sub

End Class
