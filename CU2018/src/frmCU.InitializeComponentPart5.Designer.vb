Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.txtDB001054.Value = 0
        Me.txtDB001054.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001054.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label701
        '
        Me.Label701.BackColor = System.Drawing.Color.Transparent
        Me.Label701.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.Location = New System.Drawing.Point(531, 11)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(89, 33)
        Me.Label701.TabIndex = 92
        Me.Label701.Text = "54 - Presenza 730/4 integrativo"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001053
        '
        Me.chkDB001053.AutoSize = True
        Me.chkDB001053.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001053.Location = New System.Drawing.Point(395, 20)
        Me.chkDB001053.Name = "chkDB001053"
        Me.chkDB001053.Size = New System.Drawing.Size(119, 17)
        Me.chkDB001053.TabIndex = 3
        Me.chkDB001053.Text = "53 - Vedere istruzioni"
        Me.chkDB001053.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001111
        '
        Me.txtDB001111.DecimalDigits = 2
        Me.txtDB001111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001111.Location = New System.Drawing.Point(322, 371)
        Me.txtDB001111.Name = "txtDB001111"
        Me.txtDB001111.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001111.TabIndex = 55
        Me.txtDB001111.Text = "0,00"
        Me.txtDB001111.Value = 0R
        Me.txtDB001111.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001111.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(721, 526)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(128, 15)
        Me.Label356.TabIndex = 90
        Me.Label356.Text = "153 - Comune"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(587, 526)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(128, 15)
        Me.Label357.TabIndex = 88
        Me.Label357.Text = "152 - Regione"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(450, 526)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(131, 15)
        Me.Label358.TabIndex = 86
        Me.Label358.Text = "151 - Erario"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(450, 507)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(399, 23)
        Me.Label359.TabIndex = 85
        Me.Label359.Text = "                                INTERESSI PER INCAPIENZA/RETTIFICA                              "
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001153
        '
        Me.txtDB001153.DecimalDigits = 2
        Me.txtDB001153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001153.Location = New System.Drawing.Point(720, 544)
        Me.txtDB001153.Name = "txtDB001153"
        Me.txtDB001153.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001153.TabIndex = 91
        Me.txtDB001153.Text = "0,00"
        Me.txtDB001153.Value = 0R
        Me.txtDB001153.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001153.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001152
        '
        Me.txtDB001152.DecimalDigits = 2
        Me.txtDB001152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001152.Location = New System.Drawing.Point(586, 544)
        Me.txtDB001152.Name = "txtDB001152"
        Me.txtDB001152.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001152.TabIndex = 89
        Me.txtDB001152.Text = "0,00"
        Me.txtDB001152.Value = 0R
        Me.txtDB001152.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001152.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001151
        '
        Me.txtDB001151.DecimalDigits = 2
        Me.txtDB001151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001151.Location = New System.Drawing.Point(452, 544)
        Me.txtDB001151.Name = "txtDB001151"
        Me.txtDB001151.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001151.TabIndex = 87
        Me.txtDB001151.Text = "0,00"
        Me.txtDB001151.Value = 0R
        Me.txtDB001151.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001151.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001143
        '
        Me.txtDB001143.DecimalDigits = 2
        Me.txtDB001143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001143.Location = New System.Drawing.Point(277, 544)
        Me.txtDB001143.Name = "txtDB001143"
        Me.txtDB001143.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001143.TabIndex = 84
        Me.txtDB001143.Text = "0,00"
        Me.txtDB001143.Value = 0R
        Me.txtDB001143.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001143.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(277, 526)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(128, 15)
        Me.Label355.TabIndex = 83
        Me.Label355.Text = "143 - Comune"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001142
        '
        Me.txtDB001142.DecimalDigits = 2
        Me.txtDB001142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001142.Location = New System.Drawing.Point(143, 544)
        Me.txtDB001142.Name = "txtDB001142"
        Me.txtDB001142.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001142.TabIndex = 82
        Me.txtDB001142.Text = "0,00"
        Me.txtDB001142.Value = 0R
        Me.txtDB001142.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001142.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(143, 526)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(128, 15)
        Me.Label352.TabIndex = 81
        Me.Label352.Text = "142 - Regione"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001141
        '
        Me.txtDB001141.DecimalDigits = 2
        Me.txtDB001141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001141.Location = New System.Drawing.Point(9, 544)
        Me.txtDB001141.Name = "txtDB001141"
        Me.txtDB001141.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001141.TabIndex = 80
        Me.txtDB001141.Text = "0,00"
        Me.txtDB001141.Value = 0R
        Me.txtDB001141.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001141.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.Color.Transparent
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(6, 526)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(131, 15)
        Me.Label353.TabIndex = 79
        Me.Label353.Text = "141 - Erario"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(6, 507)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(399, 23)
        Me.Label354.TabIndex = 78
        Me.Label354.Text = "                                        INTERESSI PER RATEAZIONE                                   "
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001133
        '
        Me.txtDB001133.DecimalDigits = 2
        Me.txtDB001133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001133.Location = New System.Drawing.Point(500, 484)
        Me.txtDB001133.Name = "txtDB001133"
        Me.txtDB001133.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001133.TabIndex = 77
        Me.txtDB001133.Text = "0,00"
        Me.txtDB001133.Value = 0R
        Me.txtDB001133.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001133.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.Transparent
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(500, 454)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(114, 30)
        Me.Label351.TabIndex = 76
        Me.Label351.Text = "133 - Acconti cedolare secca sospesi"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001132
        '
        Me.txtDB001132.DecimalDigits = 2
        Me.txtDB001132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001132.Location = New System.Drawing.Point(380, 484)
        Me.txtDB001132.Name = "txtDB001132"
        Me.txtDB001132.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001132.TabIndex = 75
        Me.txtDB001132.Text = "0,00"
        Me.txtDB001132.Value = 0R
        Me.txtDB001132.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001132.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.Transparent
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(380, 453)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(114, 30)
        Me.Label350.TabIndex = 74
        Me.Label350.Text = "132 - Acc. add. com. Irpef sospeso"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001131
        '
        Me.txtDB001131.DecimalDigits = 2
        Me.txtDB001131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001131.Location = New System.Drawing.Point(260, 484)
        Me.txtDB001131.Name = "txtDB001131"
        Me.txtDB001131.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001131.TabIndex = 73
        Me.txtDB001131.Text = "0,00"
        Me.txtDB001131.Value = 0R
        Me.txtDB001131.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001131.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.Transparent
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(257, 452)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(117, 30)
        Me.Label349.TabIndex = 72
        Me.Label349.Text = "131 - Acconti Irpef sospesi"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001128
        '
        Me.chkDB001128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001128.Location = New System.Drawing.Point(156, 471)
        Me.chkDB001128.Name = "chkDB001128"
        Me.chkDB001128.Size = New System.Drawing.Size(115, 33)
        Me.chkDB001128.TabIndex = 71
        Me.chkDB001128.Text = "128 - Richiesta di minor acconto"
        Me.chkDB001128.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001127
        '
        Me.txtDB001127.DecimalDigits = 2
        Me.txtDB001127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001127.Location = New System.Drawing.Point(22, 484)
        Me.txtDB001127.Name = "txtDB001127"
        Me.txtDB001127.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001127.TabIndex = 70
        Me.txtDB001127.Text = "0,00"
        Me.txtDB001127.Value = 0R
        Me.txtDB001127.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001127.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.Transparent
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(9, 452)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(141, 30)
        Me.Label348.TabIndex = 69
        Me.Label348.Text = "127 - Seconda o unica rata di acconto cedolare secca"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001126
        '
        Me.txtDB001126.DecimalDigits = 2
        Me.txtDB001126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001126.Location = New System.Drawing.Point(626, 427)
        Me.txtDB001126.Name = "txtDB001126"
        Me.txtDB001126.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001126.TabIndex = 68
        Me.txtDB001126.Text = "0,00"
        Me.txtDB001126.Value = 0R
        Me.txtDB001126.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001126.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(623, 395)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(131, 30)
        Me.Label347.TabIndex = 67
        Me.Label347.Text = "126 - Prima rata di acconto cedolare secca"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001125
        '
        Me.txtDB001125.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001125.Location = New System.Drawing.Point(563, 427)
        Me.txtDB001125.MaxLength = 4
        Me.txtDB001125.Name = "txtDB001125"
        Me.txtDB001125.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001125.TabIndex = 66
        Me.txtDB001125.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001125.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(550, 395)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(70, 30)
        Me.Label346.TabIndex = 65
        Me.Label346.Text = "125 - Codice Comune"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001124
        '
        Me.txtDB001124.DecimalDigits = 2
        Me.txtDB001124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001124.Location = New System.Drawing.Point(413, 427)
        Me.txtDB001124.Name = "txtDB001124"
        Me.txtDB001124.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001124.TabIndex = 64
        Me.txtDB001124.Text = "0,00"
        Me.txtDB001124.Value = 0R
        Me.txtDB001124.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001124.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(410, 392)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(131, 32)
        Me.Label345.TabIndex = 63
        Me.Label345.Text = "124 - Acconto addizionale comunale all’Irpef"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001123
        '
        Me.chkDB001123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001123.Location = New System.Drawing.Point(301, 411)
        Me.chkDB001123.Name = "chkDB001123"
        Me.chkDB001123.Size = New System.Drawing.Size(113, 38)
        Me.chkDB001123.TabIndex = 62
        Me.chkDB001123.Text = "123 - Richiesta di minor acconto"
        Me.chkDB001123.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001122
        '
        Me.txtDB001122.DecimalDigits = 2
        Me.txtDB001122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001122.Location = New System.Drawing.Point(167, 429)
        Me.txtDB001122.Name = "txtDB001122"
        Me.txtDB001122.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001122.TabIndex = 61
        Me.txtDB001122.Text = "0,00"
        Me.txtDB001122.Value = 0R
        Me.txtDB001122.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001122.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(143, 394)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(160, 32)
        Me.Label344.TabIndex = 60
        Me.Label344.Text = "122 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001121
        '
        Me.txtDB001121.DecimalDigits = 2
        Me.txtDB001121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001121.Location = New System.Drawing.Point(12, 429)
        Me.txtDB001121.Name = "txtDB001121"
        Me.txtDB001121.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001121.TabIndex = 59
        Me.txtDB001121.Text = "0,00"
        Me.txtDB001121.Value = 0R
        Me.txtDB001121.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001121.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.Transparent
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(9, 394)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(131, 32)
        Me.Label343.TabIndex = 58
        Me.Label343.Text = "121 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001112
        '
        Me.txtDB001112.DecimalDigits = 2
        Me.txtDB001112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001112.Location = New System.Drawing.Point(477, 371)
        Me.txtDB001112.Name = "txtDB001112"
        Me.txtDB001112.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001112.TabIndex = 57
        Me.txtDB001112.Text = "0,00"
        Me.txtDB001112.Value = 0R
        Me.txtDB001112.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001112.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(474, 353)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(152, 15)
        Me.Label341.TabIndex = 56
        Me.Label341.Text = "112 - non trattenuto"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(319, 353)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(152, 15)
        Me.Label342.TabIndex = 54
        Me.Label342.Text = "111 - Trattenuto"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.Transparent
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(319, 334)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(304, 23)
        Me.Label340.TabIndex = 53
        Me.Label340.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label681
        '
        Me.Label681.BackColor = System.Drawing.Color.Transparent
        Me.Label681.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.Location = New System.Drawing.Point(9, 274)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(307, 23)
        Me.Label681.TabIndex = 48
        Me.Label681.Text = "            IMPOSTA SOSTITUTIVA PREMI DI RISULTATO         "
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001102
        '
        Me.txtDB001102.DecimalDigits = 2
        Me.txtDB001102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001102.Location = New System.Drawing.Point(167, 311)
        Me.txtDB001102.Name = "txtDB001102"
        Me.txtDB001102.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001102.TabIndex = 52
        Me.txtDB001102.Text = "0,00"
        Me.txtDB001102.Value = 0R
        Me.txtDB001102.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001102.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.Transparent
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(9, 334)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(304, 23)
        Me.Label337.TabIndex = 48
        Me.Label337.Text = "                        CONTRIBUTO DI SOLIDARIETÀ                     "
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label680
        '
        Me.Label680.BackColor = System.Drawing.Color.Transparent
        Me.Label680.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.Location = New System.Drawing.Point(164, 293)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(152, 15)
        Me.Label680.TabIndex = 51
        Me.Label680.Text = "102 - non trattenuto"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001107
        '
        Me.txtDB001107.DecimalDigits = 2
        Me.txtDB001107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001107.Location = New System.Drawing.Point(167, 371)
        Me.txtDB001107.Name = "txtDB001107"
        Me.txtDB001107.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001107.TabIndex = 52
        Me.txtDB001107.Text = "0,00"
        Me.txtDB001107.Value = 0R
        Me.txtDB001107.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001107.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001101
        '
        Me.txtDB001101.DecimalDigits = 2
        Me.txtDB001101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001101.Location = New System.Drawing.Point(12, 311)
        Me.txtDB001101.Name = "txtDB001101"
        Me.txtDB001101.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001101.TabIndex = 50
        Me.txtDB001101.Text = "0,00"
        Me.txtDB001101.Value = 0R
        Me.txtDB001101.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.Transparent
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(164, 353)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(152, 15)
        Me.Label338.TabIndex = 51
        Me.Label338.Text = "107 - non trattenuto"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label679
        '
        Me.Label679.BackColor = System.Drawing.Color.Transparent
        Me.Label679.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.Location = New System.Drawing.Point(9, 293)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(152, 15)
        Me.Label679.TabIndex = 49
        Me.Label679.Text = "101 - Trattenuto"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001106
        '
        Me.txtDB001106.DecimalDigits = 2
        Me.txtDB001106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001106.Location = New System.Drawing.Point(12, 371)
        Me.txtDB001106.Name = "txtDB001106"
        Me.txtDB001106.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001106.TabIndex = 50
        Me.txtDB001106.Text = "0,00"
        Me.txtDB001106.Value = 0R
        Me.txtDB001106.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001106.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.Transparent
        Me.Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(9, 353)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(152, 15)
        Me.Label339.TabIndex = 49
        Me.Label339.Text = "106 - Trattenuto"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(6, 214)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(816, 23)
        Me.Label329.TabIndex = 34
        Me.Label329.Text = resources.GetString("Label329.Text")
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001094
        '
        Me.txtDB001094.DecimalDigits = 2
        Me.txtDB001094.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001094.Location = New System.Drawing.Point(474, 251)
        Me.txtDB001094.Name = "txtDB001094"
        Me.txtDB001094.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001094.TabIndex = 42
        Me.txtDB001094.Text = "0,00"
        Me.txtDB001094.Value = 0R
        Me.txtDB001094.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001094.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(471, 233)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(152, 15)
        Me.Label330.TabIndex = 41
        Me.Label330.Text = "94 - non rimborsato"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001093
        '
        Me.txtDB001093.DecimalDigits = 2
        Me.txtDB001093.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001093.Location = New System.Drawing.Point(319, 251)
        Me.txtDB001093.Name = "txtDB001093"
        Me.txtDB001093.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001093.TabIndex = 40
        Me.txtDB001093.Text = "0,00"
        Me.txtDB001093.Value = 0R
        Me.txtDB001093.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001093.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.Transparent
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(316, 233)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(152, 15)
        Me.Label331.TabIndex = 39
        Me.Label331.Text = "93 - non trattenuto"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001092
        '
        Me.txtDB001092.DecimalDigits = 2
        Me.txtDB001092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001092.Location = New System.Drawing.Point(164, 251)
        Me.txtDB001092.Name = "txtDB001092"
        Me.txtDB001092.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001092.TabIndex = 38
        Me.txtDB001092.Text = "0,00"
        Me.txtDB001092.Value = 0R
        Me.txtDB001092.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001092.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(161, 233)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(152, 15)
        Me.Label332.TabIndex = 37
        Me.Label332.Text = "92 - Rimborsato"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001091
        '
        Me.txtDB001091.DecimalDigits = 2
        Me.txtDB001091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001091.Location = New System.Drawing.Point(9, 251)
        Me.txtDB001091.Name = "txtDB001091"
        Me.txtDB001091.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001091.TabIndex = 36
        Me.txtDB001091.Text = "0,00"
        Me.txtDB001091.Value = 0R
        Me.txtDB001091.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001091.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(6, 233)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(152, 15)
        Me.Label333.TabIndex = 35
        Me.Label333.Text = "91 - Trattenuto"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001085
        '
        Me.txtDB001085.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001085.Location = New System.Drawing.Point(658, 193)
        Me.txtDB001085.MaxLength = 4
        Me.txtDB001085.Name = "txtDB001085"
        Me.txtDB001085.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001085.TabIndex = 33
        Me.txtDB001085.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001085.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.Transparent
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(626, 175)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(111, 15)
        Me.Label323.TabIndex = 32
        Me.Label323.Text = "85 - Codice Comune"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(6, 156)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(819, 23)
        Me.Label324.TabIndex = 23
        Me.Label324.Text = resources.GetString("Label324.Text")
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001084
        '
        Me.txtDB001084.DecimalDigits = 2
        Me.txtDB001084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001084.Location = New System.Drawing.Point(474, 193)
        Me.txtDB001084.Name = "txtDB001084"
        Me.txtDB001084.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001084.TabIndex = 31
        Me.txtDB001084.Text = "0,00"
        Me.txtDB001084.Value = 0R
        Me.txtDB001084.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001084.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(471, 175)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(152, 15)
        Me.Label325.TabIndex = 30
        Me.Label325.Text = "84 - non rimborsato"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001083
        '
        Me.txtDB001083.DecimalDigits = 2
        Me.txtDB001083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001083.Location = New System.Drawing.Point(319, 193)
        Me.txtDB001083.Name = "txtDB001083"
        Me.txtDB001083.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001083.TabIndex = 29
        Me.txtDB001083.Text = "0,00"
        Me.txtDB001083.Value = 0R
        Me.txtDB001083.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001083.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.Transparent
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(316, 175)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(152, 15)
        Me.Label326.TabIndex = 28
        Me.Label326.Text = "83 - non trattenuto"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001082
        '
        Me.txtDB001082.DecimalDigits = 2
        Me.txtDB001082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001082.Location = New System.Drawing.Point(164, 193)
        Me.txtDB001082.Name = "txtDB001082"
        Me.txtDB001082.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001082.TabIndex = 27
        Me.txtDB001082.Text = "0,00"
        Me.txtDB001082.Value = 0R
        Me.txtDB001082.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001082.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(161, 175)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(152, 15)
        Me.Label327.TabIndex = 26
        Me.Label327.Text = "82 - Rimborsato"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001081
        '
        Me.txtDB001081.DecimalDigits = 2
        Me.txtDB001081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001081.Location = New System.Drawing.Point(9, 193)
        Me.txtDB001081.Name = "txtDB001081"
        Me.txtDB001081.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001081.TabIndex = 25
        Me.txtDB001081.Text = "0,00"
        Me.txtDB001081.Value = 0R
        Me.txtDB001081.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001081.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.Transparent
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(6, 175)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(152, 15)
        Me.Label328.TabIndex = 24
        Me.Label328.Text = "81 - Trattenuto"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001075
        '
        Me.txtDB001075.DecimalDigits = 0
        Me.txtDB001075.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001075.Location = New System.Drawing.Point(658, 135)
        Me.txtDB001075.Name = "txtDB001075"
        Me.txtDB001075.Size = New System.Drawing.Size(47, 20)
        Me.txtDB001075.TabIndex = 22
        Me.txtDB001075.Text = "0"
        Me.txtDB001075.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001075.Value = 0
        Me.txtDB001075.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001075.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(626, 117)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(111, 15)
        Me.Label322.TabIndex = 21
        Me.Label322.Text = "75 - Codice Regione"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 98)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(819, 23)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = resources.GetString("Label51.Text")
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001074
        '
        Me.txtDB001074.DecimalDigits = 2
        Me.txtDB001074.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001074.Location = New System.Drawing.Point(474, 135)
        Me.txtDB001074.Name = "txtDB001074"
        Me.txtDB001074.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001074.TabIndex = 20
        Me.txtDB001074.Text = "0,00"
        Me.txtDB001074.Value = 0R
        Me.txtDB001074.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001074.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(471, 117)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 15)
        Me.Label52.TabIndex = 19
        Me.Label52.Text = "74 - non rimborsato"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001073
        '
        Me.txtDB001073.DecimalDigits = 2
        Me.txtDB001073.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001073.Location = New System.Drawing.Point(319, 135)
        Me.txtDB001073.Name = "txtDB001073"
        Me.txtDB001073.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001073.TabIndex = 18
        Me.txtDB001073.Text = "0,00"
        Me.txtDB001073.Value = 0R
        Me.txtDB001073.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(316, 117)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 15)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "73 - non trattenuto"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001072
        '
        Me.txtDB001072.DecimalDigits = 2
        Me.txtDB001072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001072.Location = New System.Drawing.Point(164, 135)
        Me.txtDB001072.Name = "txtDB001072"
        Me.txtDB001072.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001072.TabIndex = 16
        Me.txtDB001072.Text = "0,00"
        Me.txtDB001072.Value = 0R
        Me.txtDB001072.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(161, 117)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(152, 15)
        Me.Label320.TabIndex = 15
        Me.Label320.Text = "72 - Rimborsato"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001071
        '
        Me.txtDB001071.DecimalDigits = 2
        Me.txtDB001071.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001071.Location = New System.Drawing.Point(9, 135)
        Me.txtDB001071.Name = "txtDB001071"
        Me.txtDB001071.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001071.TabIndex = 14
        Me.txtDB001071.Text = "0,00"
        Me.txtDB001071.Value = 0R
        Me.txtDB001071.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001071.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(6, 117)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(152, 15)
        Me.Label321.TabIndex = 13
        Me.Label321.Text = "71 - Trattenuto"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(9, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(819, 23)
        Me.Label50.TabIndex = 5
        Me.Label50.Text = resources.GetString("Label50.Text")
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001064
        '
        Me.txtDB001064.DecimalDigits = 2
        Me.txtDB001064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001064.Location = New System.Drawing.Point(474, 77)
        Me.txtDB001064.Name = "txtDB001064"
        Me.txtDB001064.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001064.TabIndex = 11
        Me.txtDB001064.Text = "0,00"
        Me.txtDB001064.Value = 0R
        Me.txtDB001064.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001064.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(471, 59)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 15)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "64 - non rimborsato"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001063
        '
        Me.txtDB001063.DecimalDigits = 2
        Me.txtDB001063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001063.Location = New System.Drawing.Point(319, 77)
        Me.txtDB001063.Name = "txtDB001063"
        Me.txtDB001063.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001063.TabIndex = 9
        Me.txtDB001063.Text = "0,00"
        Me.txtDB001063.Value = 0R
        Me.txtDB001063.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB001063.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(316, 59)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(152, 15)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "63 - non trattenuto"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
    End Sub

End Class
