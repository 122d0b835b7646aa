Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'Può essere modificata in Windows Form Designer.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_1)
        Me.UiGroupBox37.Controls.Add(Me.Label699)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001040)
        Me.UiGroupBox37.Controls.Add(Me.Label673)
        Me.UiGroupBox37.Controls.Add(Me.Label671)
        Me.UiGroupBox37.Controls.Add(Me.Label670)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001039)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001037)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001016)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001034)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001033)
        Me.UiGroupBox37.Controls.Add(Me.Label669)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001032)
        Me.UiGroupBox37.Controls.Add(Me.Label668)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001027)
        Me.UiGroupBox37.Controls.Add(Me.Label667)
        Me.UiGroupBox37.Controls.Add(Me.Label253)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001031)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001026)
        Me.UiGroupBox37.Controls.Add(Me.Label666)
        Me.UiGroupBox37.Controls.Add(Me.Label254)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001030)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001025)
        Me.UiGroupBox37.Controls.Add(Me.Label665)
        Me.UiGroupBox37.Controls.Add(Me.Label255)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001029)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001024)
        Me.UiGroupBox37.Controls.Add(Me.Label664)
        Me.UiGroupBox37.Controls.Add(Me.Label256)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001028)
        Me.UiGroupBox37.Controls.Add(Me.Label663)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001023)
        Me.UiGroupBox37.Controls.Add(Me.Label257)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001022)
        Me.UiGroupBox37.Controls.Add(Me.Label252)
        Me.UiGroupBox37.Controls.Add(Me.Label251)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001017)
        Me.UiGroupBox37.Controls.Add(Me.Label250)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001015)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001014)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001B13)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001A13)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001012)
        Me.UiGroupBox37.Controls.Add(Me.Label249)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001011)
        Me.UiGroupBox37.Controls.Add(Me.Label248)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001010)
        Me.UiGroupBox37.Controls.Add(Me.Label247)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001009)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001021)
        Me.UiGroupBox37.Controls.Add(Me.Label240)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001020)
        Me.UiGroupBox37.Controls.Add(Me.Label241)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001019)
        Me.UiGroupBox37.Controls.Add(Me.Label242)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001018)
        Me.UiGroupBox37.Controls.Add(Me.Label243)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001038_1)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001036_1)
        Me.UiGroupBox37.Controls.Add(Me.Label244)
        Me.UiGroupBox37.Controls.Add(Me.Label672)
        Me.UiGroupBox37.Controls.Add(Me.Label245)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001035)
        Me.UiGroupBox37.Controls.Add(Me.Label246)
        Me.UiGroupBox37.Location = New System.Drawing.Point(9, 97)
        Me.UiGroupBox37.Name = "UiGroupBox37"
        Me.UiGroupBox37.Size = New System.Drawing.Size(831, 342)
        Me.UiGroupBox37.TabIndex = 1
        Me.UiGroupBox37.Text = "SEZIONE 2 INPS LAVORATORI SUBORDINATI GESTIONE DIPENDENTI PUBBLICI"
        Me.UiGroupBox37.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(168, 300)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(145, 13)
        Me.Label698.TabIndex = 84
        Me.Label698.Text = "41 - Cod.fiscale per denuncia"
        '
        'txtDC001041
        '
        Me.txtDC001041.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001041.Location = New System.Drawing.Point(168, 316)
        Me.txtDC001041.MaxLength = 16
        Me.txtDC001041.Name = "txtDC001041"
        Me.txtDC001041.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001041.TabIndex = 85
        Me.txtDC001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'chkDC001042_12
        '
        Me.chkDC001042_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_12.Location = New System.Drawing.Point(710, 316)
        Me.chkDC001042_12.Name = "chkDC001042_12"
        Me.chkDC001042_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_12.TabIndex = 98
        Me.chkDC001042_12.Text = "D"
        Me.chkDC001042_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_11
        '
        Me.chkDC001042_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_11.Location = New System.Drawing.Point(675, 316)
        Me.chkDC001042_11.Name = "chkDC001042_11"
        Me.chkDC001042_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_11.TabIndex = 97
        Me.chkDC001042_11.Text = "N"
        Me.chkDC001042_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_10
        '
        Me.chkDC001042_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_10.Location = New System.Drawing.Point(640, 316)
        Me.chkDC001042_10.Name = "chkDC001042_10"
        Me.chkDC001042_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_10.TabIndex = 96
        Me.chkDC001042_10.Text = "O"
        Me.chkDC001042_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_9
        '
        Me.chkDC001042_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_9.Location = New System.Drawing.Point(609, 316)
        Me.chkDC001042_9.Name = "chkDC001042_9"
        Me.chkDC001042_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_9.TabIndex = 95
        Me.chkDC001042_9.Text = "S"
        Me.chkDC001042_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_8
        '
        Me.chkDC001042_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_8.Location = New System.Drawing.Point(574, 316)
        Me.chkDC001042_8.Name = "chkDC001042_8"
        Me.chkDC001042_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_8.TabIndex = 94
        Me.chkDC001042_8.Text = "A"
        Me.chkDC001042_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_7
        '
        Me.chkDC001042_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_7.Location = New System.Drawing.Point(539, 316)
        Me.chkDC001042_7.Name = "chkDC001042_7"
        Me.chkDC001042_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_7.TabIndex = 93
        Me.chkDC001042_7.Text = "L"
        Me.chkDC001042_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_6
        '
        Me.chkDC001042_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_6.Location = New System.Drawing.Point(504, 316)
        Me.chkDC001042_6.Name = "chkDC001042_6"
        Me.chkDC001042_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_6.TabIndex = 92
        Me.chkDC001042_6.Text = "G"
        Me.chkDC001042_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_5
        '
        Me.chkDC001042_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_5.Location = New System.Drawing.Point(469, 316)
        Me.chkDC001042_5.Name = "chkDC001042_5"
        Me.chkDC001042_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_5.TabIndex = 91
        Me.chkDC001042_5.Text = "M"
        Me.chkDC001042_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_4
        '
        Me.chkDC001042_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_4.Location = New System.Drawing.Point(434, 316)
        Me.chkDC001042_4.Name = "chkDC001042_4"
        Me.chkDC001042_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_4.TabIndex = 90
        Me.chkDC001042_4.Text = "A"
        Me.chkDC001042_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_3
        '
        Me.chkDC001042_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_3.Location = New System.Drawing.Point(400, 316)
        Me.chkDC001042_3.Name = "chkDC001042_3"
        Me.chkDC001042_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_3.TabIndex = 89
        Me.chkDC001042_3.Text = "M"
        Me.chkDC001042_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_2
        '
        Me.chkDC001042_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_2.Location = New System.Drawing.Point(367, 316)
        Me.chkDC001042_2.Name = "chkDC001042_2"
        Me.chkDC001042_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_2.TabIndex = 88
        Me.chkDC001042_2.Text = "F"
        Me.chkDC001042_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001042_1
        '
        Me.chkDC001042_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001042_1.Location = New System.Drawing.Point(334, 315)
        Me.chkDC001042_1.Name = "chkDC001042_1"
        Me.chkDC001042_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001042_1.TabIndex = 87
        Me.chkDC001042_1.Text = "G"
        Me.chkDC001042_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label699
        '
        Me.Label699.BackColor = System.Drawing.Color.Transparent
        Me.Label699.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(334, 297)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(404, 16)
        Me.Label699.TabIndex = 86
        Me.Label699.Text = "42 - Periodi retributivi per denuncia"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001040
        '
        Me.txtDC001040.DecimalDigits = 2
        Me.txtDC001040.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001040.Location = New System.Drawing.Point(7, 316)
        Me.txtDC001040.Name = "txtDC001040"
        Me.txtDC001040.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001040.TabIndex = 83
        Me.txtDC001040.Text = "0,00"
        Me.txtDC001040.Value = 0.0R
        Me.txtDC001040.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001040.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label673
        '
        Me.Label673.BackColor = System.Drawing.Color.Transparent
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(4, 300)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(158, 13)
        Me.Label673.TabIndex = 82
        Me.Label673.Text = "40 - Imponibile conguaglio"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Location = New System.Drawing.Point(610, 261)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(149, 13)
        Me.Label671.TabIndex = 80
        Me.Label671.Text = "39 - Codice fiscale conguaglio"
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(6, 261)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(171, 13)
        Me.Label670.TabIndex = 65
        Me.Label670.Text = "37 - Cod.fiscale soggetto denuncia"
        '
        'txtDC001039
        '
        Me.txtDC001039.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001039.Location = New System.Drawing.Point(605, 277)
        Me.txtDC001039.MaxLength = 16
        Me.txtDC001039.Name = "txtDC001039"
        Me.txtDC001039.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001039.TabIndex = 81
        Me.txtDC001039.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001037
        '
        Me.txtDC001037.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001037.Location = New System.Drawing.Point(6, 277)
        Me.txtDC001037.MaxLength = 16
        Me.txtDC001037.Name = "txtDC001037"
        Me.txtDC001037.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001037.TabIndex = 66
        Me.txtDC001037.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001016
        '
        Me.txtDC001016.DecimalDigits = 0
        Me.txtDC001016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001016.FormatString = "0"
        Me.txtDC001016.Location = New System.Drawing.Point(722, 40)
        Me.txtDC001016.Name = "txtDC001016"
        Me.txtDC001016.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001016.TabIndex = 12
        Me.txtDC001016.Text = "0"
        Me.txtDC001016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001016.Value = 0
        Me.txtDC001016.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001034
        '
        Me.txtDC001034.DecimalDigits = 2
        Me.txtDC001034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001034.Location = New System.Drawing.Point(171, 232)
        Me.txtDC001034.Name = "txtDC001034"
        Me.txtDC001034.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001034.TabIndex = 48
        Me.txtDC001034.Text = "0,00"
        Me.txtDC001034.Value = 0.0R
        Me.txtDC001034.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001033
        '
        Me.txtDC001033.DecimalDigits = 2
        Me.txtDC001033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001033.Location = New System.Drawing.Point(7, 230)
        Me.txtDC001033.Name = "txtDC001033"
        Me.txtDC001033.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001033.TabIndex = 46
        Me.txtDC001033.Text = "0,00"
        Me.txtDC001033.Value = 0.0R
        Me.txtDC001033.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label669
        '
        Me.Label669.BackColor = System.Drawing.Color.Transparent
        Me.Label669.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.Location = New System.Drawing.Point(168, 203)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(158, 26)
        Me.Label669.TabIndex = 47
        Me.Label669.Text = "34 - Contributi ENAM trattenuti a carico lav."
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001032
        '
        Me.txtDC001032.DecimalDigits = 2
        Me.txtDC001032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001032.Location = New System.Drawing.Point(655, 174)
        Me.txtDC001032.Name = "txtDC001032"
        Me.txtDC001032.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001032.TabIndex = 44
        Me.txtDC001032.Text = "0,00"
        Me.txtDC001032.Value = 0.0R
        Me.txtDC001032.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label668
        '
        Me.Label668.BackColor = System.Drawing.Color.Transparent
        Me.Label668.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.Location = New System.Drawing.Point(4, 201)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(158, 26)
        Me.Label668.TabIndex = 45
        Me.Label668.Text = "33 - Contributi ENAM dovuti"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001027
        '
        Me.txtDC001027.DecimalDigits = 2
        Me.txtDC001027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001027.Location = New System.Drawing.Point(655, 122)
        Me.txtDC001027.Name = "txtDC001027"
        Me.txtDC001027.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001027.TabIndex = 34
        Me.txtDC001027.Text = "0,00"
        Me.txtDC001027.Value = 0.0R
        Me.txtDC001027.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label667
        '
        Me.Label667.BackColor = System.Drawing.Color.Transparent
        Me.Label667.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.Location = New System.Drawing.Point(652, 145)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(158, 26)
        Me.Label667.TabIndex = 43
        Me.Label667.Text = "32 - Imponibile ENAM"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(652, 104)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(158, 15)
        Me.Label253.TabIndex = 33
        Me.Label253.Text = "27 - Contr.Gest.Credito Dovuti"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001031
        '
        Me.txtDC001031.DecimalDigits = 2
        Me.txtDC001031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001031.Location = New System.Drawing.Point(500, 174)
        Me.txtDC001031.Name = "txtDC001031"
        Me.txtDC001031.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001031.TabIndex = 42
        Me.txtDC001031.Text = "0,00"
        Me.txtDC001031.Value = 0.0R
        Me.txtDC001031.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001026
        '
        Me.txtDC001026.DecimalDigits = 2
        Me.txtDC001026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001026.Location = New System.Drawing.Point(500, 122)
        Me.txtDC001026.Name = "txtDC001026"
        Me.txtDC001026.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001026.TabIndex = 32
        Me.txtDC001026.Text = "0,00"
        Me.txtDC001026.Value = 0.0R
        Me.txtDC001026.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label666
        '
        Me.Label666.BackColor = System.Drawing.Color.Transparent
        Me.Label666.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.Location = New System.Drawing.Point(497, 145)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(152, 26)
        Me.Label666.TabIndex = 41
        Me.Label666.Text = "31 - Contributi ENPDEP a carico del lav.tratt."
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(497, 104)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(152, 15)
        Me.Label254.TabIndex = 31
        Me.Label254.Text = "26 - Imp. Gestione Credito"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001030
        '
        Me.txtDC001030.DecimalDigits = 2
        Me.txtDC001030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001030.Location = New System.Drawing.Point(334, 174)
        Me.txtDC001030.Name = "txtDC001030"
        Me.txtDC001030.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001030.TabIndex = 40
        Me.txtDC001030.Text = "0,00"
        Me.txtDC001030.Value = 0.0R
        Me.txtDC001030.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001025
        '
        Me.txtDC001025.DecimalDigits = 2
        Me.txtDC001025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001025.Location = New System.Drawing.Point(334, 122)
        Me.txtDC001025.Name = "txtDC001025"
        Me.txtDC001025.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001025.TabIndex = 30
        Me.txtDC001025.Text = "0,00"
        Me.txtDC001025.Value = 0.0R
        Me.txtDC001025.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label665
        '
        Me.Label665.BackColor = System.Drawing.Color.Transparent
        Me.Label665.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.Location = New System.Drawing.Point(342, 145)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(152, 26)
        Me.Label665.TabIndex = 39
        Me.Label665.Text = "30 - Contributi ENPDEP dovuti"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(342, 104)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 15)
        Me.Label255.TabIndex = 29
        Me.Label255.Text = "25 - Contr. TFR dovuti"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001029
        '
        Me.txtDC001029.DecimalDigits = 2
        Me.txtDC001029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001029.Location = New System.Drawing.Point(171, 174)
        Me.txtDC001029.Name = "txtDC001029"
        Me.txtDC001029.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001029.TabIndex = 38
        Me.txtDC001029.Text = "0,00"
        Me.txtDC001029.Value = 0.0R
        Me.txtDC001029.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001024
        '
        Me.txtDC001024.DecimalDigits = 2
        Me.txtDC001024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001024.Location = New System.Drawing.Point(171, 122)
        Me.txtDC001024.Name = "txtDC001024"
        Me.txtDC001024.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001024.TabIndex = 28
        Me.txtDC001024.Text = "0,00"
        Me.txtDC001024.Value = 0.0R
        Me.txtDC001024.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label664
        '
        Me.Label664.BackColor = System.Drawing.Color.Transparent
        Me.Label664.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.Location = New System.Drawing.Point(168, 145)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(152, 26)
        Me.Label664.TabIndex = 37
        Me.Label664.Text = "29 - imponibile ENPDEP"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(168, 104)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(152, 15)
        Me.Label256.TabIndex = 27
        Me.Label256.Text = "24 - Imponibile TFR"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001028
        '
        Me.txtDC001028.DecimalDigits = 2
        Me.txtDC001028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001028.Location = New System.Drawing.Point(6, 174)
        Me.txtDC001028.Name = "txtDC001028"
        Me.txtDC001028.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001028.TabIndex = 36
        Me.txtDC001028.Text = "0,00"
        Me.txtDC001028.Value = 0.0R
        Me.txtDC001028.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label663
        '
        Me.Label663.BackColor = System.Drawing.Color.Transparent
        Me.Label663.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.Location = New System.Drawing.Point(3, 145)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(152, 26)
        Me.Label663.TabIndex = 35
        Me.Label663.Text = "28 - Contr.Gestione cred. tratt.a car. lav."
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001023
        '
        Me.txtDC001023.DecimalDigits = 2
        Me.txtDC001023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001023.Location = New System.Drawing.Point(6, 122)
        Me.txtDC001023.Name = "txtDC001023"
        Me.txtDC001023.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001023.TabIndex = 26
        Me.txtDC001023.Text = "0,00"
        Me.txtDC001023.Value = 0.0R
        Me.txtDC001023.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 104)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(162, 15)
        Me.Label257.TabIndex = 25
        Me.Label257.Text = "23 - Contr. TFS a carico lav.tratt."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001022
        '
        Me.txtDC001022.DecimalDigits = 2
        Me.txtDC001022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001022.Location = New System.Drawing.Point(655, 81)
        Me.txtDC001022.Name = "txtDC001022"
        Me.txtDC001022.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001022.TabIndex = 24
        Me.txtDC001022.Text = "0,00"
        Me.txtDC001022.Value = 0.0R
        Me.txtDC001022.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(652, 63)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 15)
        Me.Label252.TabIndex = 23
        Me.Label252.Text = "22 - Contributi TFS"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(754, 24)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(71, 14)
        Me.Label251.TabIndex = 13
        Me.Label251.Text = "17 - Anno rif."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001017
        '
        Me.txtDC001017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001017.Location = New System.Drawing.Point(774, 40)
        Me.txtDC001017.MaxLength = 4
        Me.txtDC001017.Name = "txtDC001017"
        Me.txtDC001017.Size = New System.Drawing.Size(36, 20)
        Me.txtDC001017.TabIndex = 14
        Me.txtDC001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(514, 13)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(239, 24)
        Me.Label250.TabIndex = 6
        Me.Label250.Text = "Gest. Pens. - Prev. - Cred. - Enpdep  - Enam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      12             13          1" & _
            "4             15           16"
        '
        'txtDC001015
        '
        Me.txtDC001015.DecimalDigits = 0
        Me.txtDC001015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001015.FormatString = "0"
        Me.txtDC001015.Location = New System.Drawing.Point(678, 40)
        Me.txtDC001015.Name = "txtDC001015"
        Me.txtDC001015.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001015.TabIndex = 11
        Me.txtDC001015.Text = "0"
        Me.txtDC001015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001015.Value = 0
        Me.txtDC001015.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001014
        '
        Me.txtDC001014.DecimalDigits = 0
        Me.txtDC001014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001014.FormatString = "0"
        Me.txtDC001014.Location = New System.Drawing.Point(625, 40)
        Me.txtDC001014.Name = "txtDC001014"
        Me.txtDC001014.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001014.TabIndex = 10
        Me.txtDC001014.Text = "0"
        Me.txtDC001014.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001014.Value = 0
        Me.txtDC001014.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001B13
        '
        Me.txtDC001B13.DecimalDigits = 0
        Me.txtDC001B13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001B13.FormatString = "0"
        Me.txtDC001B13.Location = New System.Drawing.Point(592, 40)
        Me.txtDC001B13.Name = "txtDC001B13"
        Me.txtDC001B13.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001B13.TabIndex = 9
        Me.txtDC001B13.Text = "0"
        Me.txtDC001B13.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001B13.Value = 0
        Me.txtDC001B13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001B13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001A13
        '
        Me.txtDC001A13.DecimalDigits = 0
        Me.txtDC001A13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001A13.FormatString = "0"
        Me.txtDC001A13.Location = New System.Drawing.Point(574, 40)
        Me.txtDC001A13.Name = "txtDC001A13"
        Me.txtDC001A13.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001A13.TabIndex = 8
        Me.txtDC001A13.Text = "0"
        Me.txtDC001A13.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001A13.Value = 0
        Me.txtDC001A13.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001A13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001012
        '
        Me.txtDC001012.DecimalDigits = 0
        Me.txtDC001012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001012.FormatString = "0"
        Me.txtDC001012.Location = New System.Drawing.Point(534, 40)
        Me.txtDC001012.Name = "txtDC001012"
        Me.txtDC001012.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001012.TabIndex = 7
        Me.txtDC001012.Text = "0"
        Me.txtDC001012.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDC001012.Value = 0
        Me.txtDC001012.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDC001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(354, 24)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(112, 13)
        Me.Label249.TabIndex = 4
        Me.Label249.Text = "11 - NoiPa dichiarante"
        '
        'txtDC001011
        '
        Me.txtDC001011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001011.Location = New System.Drawing.Point(334, 40)
        Me.txtDC001011.MaxLength = 16
        Me.txtDC001011.Name = "txtDC001011"
        Me.txtDC001011.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001011.TabIndex = 5
        Me.txtDC001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(186, 24)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(124, 13)
        Me.Label248.TabIndex = 2
        Me.Label248.Text = "10 - Progressivo Azienda"
        '
        'txtDC001010
        '
        Me.txtDC001010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001010.Location = New System.Drawing.Point(196, 40)
        Me.txtDC001010.MaxLength = 16
        Me.txtDC001010.Name = "txtDC001010"
        Me.txtDC001010.Size = New System.Drawing.Size(124, 20)
        Me.txtDC001010.TabIndex = 3
        Me.txtDC001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 24)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(160, 13)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "9 - Codice fiscale Amm./Azienda"
        '
        'txtDC001009
        '
        Me.txtDC001009.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001009.Location = New System.Drawing.Point(6, 40)
        Me.txtDC001009.MaxLength = 16
        Me.txtDC001009.Name = "txtDC001009"
        Me.txtDC001009.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001009.TabIndex = 1
        Me.txtDC001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001021
        '
        Me.txtDC001021.DecimalDigits = 2
        Me.txtDC001021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001021.Location = New System.Drawing.Point(500, 81)
        Me.txtDC001021.Name = "txtDC001021"
        Me.txtDC001021.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001021.TabIndex = 22
        Me.txtDC001021.Text = "0,00"
        Me.txtDC001021.Value = 0.0R
        Me.txtDC001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(497, 63)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 21
        Me.Label240.Text = "21 - Imponibili TFS"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001020
        '
        Me.txtDC001020.DecimalDigits = 2
        Me.txtDC001020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001020.Location = New System.Drawing.Point(334, 81)
        Me.txtDC001020.Name = "txtDC001020"
        Me.txtDC001020.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001020.TabIndex = 20
        Me.txtDC001020.Text = "0,00"
        Me.txtDC001020.Value = 0.0R
        Me.txtDC001020.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(330, 63)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(170, 15)
        Me.Label241.TabIndex = 19
        Me.Label241.Text = "20 - Contr.pens. a carico lav. tratt."
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001019
        '
        Me.txtDC001019.DecimalDigits = 2
        Me.txtDC001019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001019.Location = New System.Drawing.Point(171, 81)
        Me.txtDC001019.Name = "txtDC001019"
        Me.txtDC001019.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001019.TabIndex = 18
        Me.txtDC001019.Text = "0,00"
        Me.txtDC001019.Value = 0.0R
        Me.txtDC001019.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001019.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(168, 63)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 15)
        Me.Label242.TabIndex = 17
        Me.Label242.Text = "19 - Contr.  pensionistici dovuti"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001018
        '
        Me.txtDC001018.DecimalDigits = 2
        Me.txtDC001018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001018.Location = New System.Drawing.Point(6, 81)
        Me.txtDC001018.Name = "txtDC001018"
        Me.txtDC001018.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001018.TabIndex = 16
        Me.txtDC001018.Text = "0,00"
        Me.txtDC001018.Value = 0.0R
        Me.txtDC001018.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 63)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(152, 15)
        Me.Label243.TabIndex = 15
        Me.Label243.Text = "18 - Imp. pensionistico"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001038_12
        '
        Me.chkDC001038_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_12.Location = New System.Drawing.Point(548, 277)
        Me.chkDC001038_12.Name = "chkDC001038_12"
        Me.chkDC001038_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_12.TabIndex = 79
        Me.chkDC001038_12.Text = "D"
        Me.chkDC001038_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001036_12
        '
        Me.chkDC001036_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_12.Location = New System.Drawing.Point(758, 235)
        Me.chkDC001036_12.Name = "chkDC001036_12"
        Me.chkDC001036_12.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_12.TabIndex = 64
        Me.chkDC001036_12.Text = "D"
        Me.chkDC001036_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001038_11
        '
        Me.chkDC001038_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_11.Location = New System.Drawing.Point(513, 277)
        Me.chkDC001038_11.Name = "chkDC001038_11"
        Me.chkDC001038_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_11.TabIndex = 78
        Me.chkDC001038_11.Text = "N"
    End Sub

End Class
