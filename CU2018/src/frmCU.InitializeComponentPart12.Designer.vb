Partial Class frmCU
    Inherits System.Windows.Forms.Form
#Region "Sezione "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UIComboBoxItem217 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem218 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem219 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem220 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem221 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem222 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem223 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem224 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem225 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem226 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem227 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem228 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem229 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem230 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem231 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem232 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem233 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem234 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem235 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem236 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem237 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem238 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem239 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem240 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem241 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtDB001583.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001583.Location = New System.Drawing.Point(239, 180)
        Me.txtDB001583.Name = "txtDB001583"
        Me.txtDB001583.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001583.TabIndex = 26
        Me.txtDB001583.Text = "0,00"
        Me.txtDB001583.Value = 0.0R
        Me.txtDB001583.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001583.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label642
        '
        Me.Label642.BackColor = System.Drawing.Color.Transparent
        Me.Label642.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(10, 277)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(236, 27)
        Me.Label642.TabIndex = 25
        Me.Label642.Text = "591 - Somma già assoggettata ad imposta sostitutiva da assoggettare a tassazione " & _
            "ord."
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001584
        '
        Me.txtDB001584.DecimalDigits = 2
        Me.txtDB001584.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001584.Location = New System.Drawing.Point(375, 180)
        Me.txtDB001584.Name = "txtDB001584"
        Me.txtDB001584.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001584.TabIndex = 28
        Me.txtDB001584.Text = "0,00"
        Me.txtDB001584.Value = 0.0R
        Me.txtDB001584.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001584.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label641
        '
        Me.Label641.BackColor = System.Drawing.Color.Transparent
        Me.Label641.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.Location = New System.Drawing.Point(260, 277)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(222, 27)
        Me.Label641.TabIndex = 27
        Me.Label641.Text = "592 - Somme già assoggettate a tassazione ordinaria da assogg. ad imposta sost."
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001591
        '
        Me.txtDB001591.DecimalDigits = 2
        Me.txtDB001591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001591.Location = New System.Drawing.Point(23, 307)
        Me.txtDB001591.Name = "txtDB001591"
        Me.txtDB001591.Size = New System.Drawing.Size(210, 20)
        Me.txtDB001591.TabIndex = 42
        Me.txtDB001591.Text = "0,00"
        Me.txtDB001591.Value = 0.0R
        Me.txtDB001591.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001591.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label652
        '
        Me.Label652.BackColor = System.Drawing.Color.Transparent
        Me.Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.Location = New System.Drawing.Point(557, 330)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(125, 47)
        Me.Label652.TabIndex = 41
        Me.Label652.Text = "601 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label640
        '
        Me.Label640.BackColor = System.Drawing.Color.Transparent
        Me.Label640.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.Location = New System.Drawing.Point(741, 291)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(85, 13)
        Me.Label640.TabIndex = 31
        Me.Label640.Text = "596 - codice"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001596
        '
        Me.cmbDB001596.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem217.FormatStyle.Alpha = 0
        UIComboBoxItem217.IsSeparator = False
        UIComboBoxItem217.Text = ""
        UIComboBoxItem217.Value = 0
        UIComboBoxItem218.FormatStyle.Alpha = 0
        UIComboBoxItem218.IsSeparator = False
        UIComboBoxItem218.Text = "1"
        UIComboBoxItem218.Value = 1
        UIComboBoxItem219.FormatStyle.Alpha = 0
        UIComboBoxItem219.IsSeparator = False
        UIComboBoxItem219.Text = "2"
        UIComboBoxItem219.Value = 2
        Me.cmbDB001596.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem217, UIComboBoxItem218, UIComboBoxItem219})
        Me.cmbDB001596.Location = New System.Drawing.Point(758, 307)
        Me.cmbDB001596.Name = "cmbDB001596"
        Me.cmbDB001596.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001596.TabIndex = 32
        Me.cmbDB001596.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001587
        '
        Me.txtDB001587.DecimalDigits = 2
        Me.txtDB001587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001587.Location = New System.Drawing.Point(23, 233)
        Me.txtDB001587.Name = "txtDB001587"
        Me.txtDB001587.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001587.TabIndex = 34
        Me.txtDB001587.Text = "0,00"
        Me.txtDB001587.Value = 0.0R
        Me.txtDB001587.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001587.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001586
        '
        Me.txtDB001586.DecimalDigits = 2
        Me.txtDB001586.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001586.Location = New System.Drawing.Point(656, 180)
        Me.txtDB001586.Name = "txtDB001586"
        Me.txtDB001586.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001586.TabIndex = 21
        Me.txtDB001586.Text = "0,00"
        Me.txtDB001586.Value = 0.0R
        Me.txtDB001586.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001586.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001575
        '
        Me.txtDB001575.DecimalDigits = 2
        Me.txtDB001575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001575.Location = New System.Drawing.Point(520, 61)
        Me.txtDB001575.Name = "txtDB001575"
        Me.txtDB001575.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001575.TabIndex = 9
        Me.txtDB001575.Text = "0,00"
        Me.txtDB001575.Value = 0.0R
        Me.txtDB001575.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001575.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.Location = New System.Drawing.Point(512, 289)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(100, 13)
        Me.Label639.TabIndex = 29
        Me.Label639.Text = "595 - Codice fiscale"
        '
        'Label645
        '
        Me.Label645.BackColor = System.Drawing.Color.Transparent
        Me.Label645.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.Location = New System.Drawing.Point(24, 330)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(126, 47)
        Me.Label645.TabIndex = 33
        Me.Label645.Text = "597 - Premi di risultato assoggettati ad imposta sostitutiva"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label660
        '
        Me.Label660.BackColor = System.Drawing.Color.Transparent
        Me.Label660.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.Location = New System.Drawing.Point(20, 203)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(133, 27)
        Me.Label660.TabIndex = 20
        Me.Label660.Text = "587 - Imposta sostitutiva sospesa"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.Transparent
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(20, 84)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(133, 27)
        Me.Label385.TabIndex = 8
        Me.Label385.Text = "577 - Imposta sostitutiva sospesa"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001595
        '
        Me.txtDB001595.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001595.Location = New System.Drawing.Point(515, 307)
        Me.txtDB001595.MaxLength = 16
        Me.txtDB001595.Name = "txtDB001595"
        Me.txtDB001595.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001595.TabIndex = 30
        Me.txtDB001595.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001588
        '
        Me.txtDB001588.DecimalDigits = 2
        Me.txtDB001588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001588.Location = New System.Drawing.Point(176, 233)
        Me.txtDB001588.Name = "txtDB001588"
        Me.txtDB001588.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001588.TabIndex = 36
        Me.txtDB001588.Text = "0,00"
        Me.txtDB001588.Value = 0.0R
        Me.txtDB001588.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001588.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001589
        '
        Me.txtDB001589.DecimalDigits = 2
        Me.txtDB001589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001589.Location = New System.Drawing.Point(338, 233)
        Me.txtDB001589.Name = "txtDB001589"
        Me.txtDB001589.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001589.TabIndex = 38
        Me.txtDB001589.Text = "0,00"
        Me.txtDB001589.Value = 0.0R
        Me.txtDB001589.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001589.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001592
        '
        Me.txtDB001592.DecimalDigits = 2
        Me.txtDB001592.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001592.Location = New System.Drawing.Point(263, 307)
        Me.txtDB001592.Name = "txtDB001592"
        Me.txtDB001592.Size = New System.Drawing.Size(219, 20)
        Me.txtDB001592.TabIndex = 40
        Me.txtDB001592.Text = "0,00"
        Me.txtDB001592.Value = 0.0R
        Me.txtDB001592.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001592.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label653
        '
        Me.Label653.BackColor = System.Drawing.Color.Transparent
        Me.Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.Location = New System.Drawing.Point(422, 350)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(129, 27)
        Me.Label653.TabIndex = 39
        Me.Label653.Text = "600 - Imposta sostitutiva sospesa"
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001585
        '
        Me.txtDB001585.DecimalDigits = 2
        Me.txtDB001585.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001585.Location = New System.Drawing.Point(520, 180)
        Me.txtDB001585.Name = "txtDB001585"
        Me.txtDB001585.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001585.TabIndex = 19
        Me.txtDB001585.Text = "0,00"
        Me.txtDB001585.Value = 0.0R
        Me.txtDB001585.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001585.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001574
        '
        Me.txtDB001574.DecimalDigits = 2
        Me.txtDB001574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001574.Location = New System.Drawing.Point(375, 61)
        Me.txtDB001574.Name = "txtDB001574"
        Me.txtDB001574.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001574.TabIndex = 7
        Me.txtDB001574.Text = "0,00"
        Me.txtDB001574.Value = 0.0R
        Me.txtDB001574.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001574.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label659
        '
        Me.Label659.BackColor = System.Drawing.Color.Transparent
        Me.Label659.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.Location = New System.Drawing.Point(653, 137)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(133, 27)
        Me.Label659.TabIndex = 18
        Me.Label659.Text = "586 - Imposta sostitutiva"
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.Transparent
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(653, 31)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(133, 27)
        Me.Label384.TabIndex = 6
        Me.Label384.Text = "576 - Imposta sostitutiva"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001579
        '
        Me.txtDB001579.DecimalDigits = 2
        Me.txtDB001579.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001579.Location = New System.Drawing.Point(338, 114)
        Me.txtDB001579.Name = "txtDB001579"
        Me.txtDB001579.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001579.TabIndex = 17
        Me.txtDB001579.Text = "0,00"
        Me.txtDB001579.Value = 0.0R
        Me.txtDB001579.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001579.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001573
        '
        Me.txtDB001573.DecimalDigits = 2
        Me.txtDB001573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001573.Location = New System.Drawing.Point(239, 61)
        Me.txtDB001573.Name = "txtDB001573"
        Me.txtDB001573.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001573.TabIndex = 5
        Me.txtDB001573.Text = "0,00"
        Me.txtDB001573.Value = 0.0R
        Me.txtDB001573.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001573.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label654
        '
        Me.Label654.BackColor = System.Drawing.Color.Transparent
        Me.Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label654.Location = New System.Drawing.Point(286, 350)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(130, 27)
        Me.Label654.TabIndex = 37
        Me.Label654.Text = "599 - Imposta sostitutiva"
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label658
        '
        Me.Label658.BackColor = System.Drawing.Color.Transparent
        Me.Label658.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.Location = New System.Drawing.Point(236, 150)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(133, 27)
        Me.Label658.TabIndex = 16
        Me.Label658.Text = "583 - Benefit"
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.Transparent
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(233, 31)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(133, 27)
        Me.Label383.TabIndex = 4
        Me.Label383.Text = "573 - Benefit"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001582
        '
        Me.txtDB001582.DecimalDigits = 2
        Me.txtDB001582.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001582.Location = New System.Drawing.Point(84, 180)
        Me.txtDB001582.Name = "txtDB001582"
        Me.txtDB001582.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001582.TabIndex = 23
        Me.txtDB001582.Text = "0,00"
        Me.txtDB001582.Value = 0.0R
        Me.txtDB001582.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001582.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001576
        '
        Me.txtDB001576.DecimalDigits = 2
        Me.txtDB001576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001576.Location = New System.Drawing.Point(656, 61)
        Me.txtDB001576.Name = "txtDB001576"
        Me.txtDB001576.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001576.TabIndex = 11
        Me.txtDB001576.Text = "0,00"
        Me.txtDB001576.Value = 0.0R
        Me.txtDB001576.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001576.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label657
        '
        Me.Label657.BackColor = System.Drawing.Color.Transparent
        Me.Label657.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.Location = New System.Drawing.Point(159, 203)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(173, 27)
        Me.Label657.TabIndex = 22
        Me.Label657.Text = "588 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label638
        '
        Me.Label638.BackColor = System.Drawing.Color.Transparent
        Me.Label638.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.Location = New System.Drawing.Point(159, 84)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(173, 27)
        Me.Label638.TabIndex = 10
        Me.Label638.Text = "578 - Premi di risultato assoggettati a tassazione ordinaria"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001578
        '
        Me.txtDB001578.DecimalDigits = 2
        Me.txtDB001578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001578.Location = New System.Drawing.Point(176, 114)
        Me.txtDB001578.Name = "txtDB001578"
        Me.txtDB001578.Size = New System.Drawing.Size(130, 20)
        Me.txtDB001578.TabIndex = 15
        Me.txtDB001578.Text = "0,00"
        Me.txtDB001578.Value = 0.0R
        Me.txtDB001578.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001578.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001572
        '
        Me.txtDB001572.DecimalDigits = 2
        Me.txtDB001572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001572.Location = New System.Drawing.Point(84, 61)
        Me.txtDB001572.Name = "txtDB001572"
        Me.txtDB001572.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001572.TabIndex = 3
        Me.txtDB001572.Text = "0,00"
        Me.txtDB001572.Value = 0.0R
        Me.txtDB001572.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001572.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label655
        '
        Me.Label655.BackColor = System.Drawing.Color.Transparent
        Me.Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label655.Location = New System.Drawing.Point(156, 350)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(127, 27)
        Me.Label655.TabIndex = 35
        Me.Label655.Text = "598 - Benefit"
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label656
        '
        Me.Label656.BackColor = System.Drawing.Color.Transparent
        Me.Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.Location = New System.Drawing.Point(90, 137)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(143, 40)
        Me.Label656.TabIndex = 14
        Me.Label656.Text = "582 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.Transparent
        Me.Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(86, 16)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(147, 42)
        Me.Label336.TabIndex = 2
        Me.Label336.Text = "572 - Premi di risultato assoggettati a imposta sostitutiva"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label644
        '
        Me.Label644.BackColor = System.Drawing.Color.Transparent
        Me.Label644.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.Location = New System.Drawing.Point(10, 164)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(74, 13)
        Me.Label644.TabIndex = 12
        Me.Label644.Text = "581 - codice"
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.Transparent
        Me.Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(6, 45)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(74, 13)
        Me.Label335.TabIndex = 0
        Me.Label335.Text = "571 - codice"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001581
        '
        Me.cmbDB001581.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem220.FormatStyle.Alpha = 0
        UIComboBoxItem220.IsSeparator = False
        UIComboBoxItem220.Text = ""
        UIComboBoxItem220.Value = 0
        UIComboBoxItem221.FormatStyle.Alpha = 0
        UIComboBoxItem221.IsSeparator = False
        UIComboBoxItem221.Text = "1"
        UIComboBoxItem221.Value = 1
        UIComboBoxItem222.FormatStyle.Alpha = 0
        UIComboBoxItem222.IsSeparator = False
        UIComboBoxItem222.Text = "2"
        UIComboBoxItem222.Value = 2
        Me.cmbDB001581.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem220, UIComboBoxItem221, UIComboBoxItem222})
        Me.cmbDB001581.Location = New System.Drawing.Point(27, 180)
        Me.cmbDB001581.Name = "cmbDB001581"
        Me.cmbDB001581.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001581.TabIndex = 13
        Me.cmbDB001581.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'cmbDB001571
        '
        Me.cmbDB001571.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem223.FormatStyle.Alpha = 0
        UIComboBoxItem223.IsSeparator = False
        UIComboBoxItem223.Text = ""
        UIComboBoxItem223.Value = 0
        UIComboBoxItem224.FormatStyle.Alpha = 0
        UIComboBoxItem224.IsSeparator = False
        UIComboBoxItem224.Text = "1"
        UIComboBoxItem224.Value = 1
        UIComboBoxItem225.FormatStyle.Alpha = 0
        UIComboBoxItem225.IsSeparator = False
        UIComboBoxItem225.Text = "2"
        UIComboBoxItem225.Value = 2
        Me.cmbDB001571.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem223, UIComboBoxItem224, UIComboBoxItem225})
        Me.cmbDB001571.Location = New System.Drawing.Point(23, 61)
        Me.cmbDB001571.Name = "cmbDB001571"
        Me.cmbDB001571.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001571.TabIndex = 1
        Me.cmbDB001571.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'UiTabPageG9
        '
        Me.UiTabPageG9.Controls.Add(Me.UiGroupBox15)
        Me.UiTabPageG9.Controls.Add(Me.UiGroupBox54)
        Me.UiTabPageG9.Controls.Add(Me.UiGroupBox33)
        Me.UiTabPageG9.Key = "UiTabPageG9"
        Me.UiTabPageG9.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG9.Name = "UiTabPageG9"
        Me.UiTabPageG9.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG9.TabStop = True
        Me.UiTabPageG9.Text = "DATI FISCALI pag.9"
        '
        'UiGroupBox15
        '
        Me.UiGroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox15.Controls.Add(Me.chkDB001613)
        Me.UiGroupBox15.Controls.Add(Me.chkDB001612)
        Me.UiGroupBox15.Controls.Add(Me.Label460)
        Me.UiGroupBox15.Controls.Add(Me.txtDB001611)
        Me.UiGroupBox15.Location = New System.Drawing.Point(3, 14)
        Me.UiGroupBox15.Name = "UiGroupBox15"
        Me.UiGroupBox15.Size = New System.Drawing.Size(848, 57)
        Me.UiGroupBox15.TabIndex = 0
        Me.UiGroupBox15.Text = "CASI PARTICOLARI OPERAZIONI STRAORDINARIE"
        Me.UiGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkDB001613
        '
        Me.chkDB001613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001613.Location = New System.Drawing.Point(326, 31)
        Me.chkDB001613.Name = "chkDB001613"
        Me.chkDB001613.Size = New System.Drawing.Size(304, 20)
        Me.chkDB001613.TabIndex = 3
        Me.chkDB001613.Text = "613 - Compensi non aventi carattere fisso e continuativo"
        Me.chkDB001613.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkDB001612
        '
        Me.chkDB001612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001612.Location = New System.Drawing.Point(176, 31)
        Me.chkDB001612.Name = "chkDB001612"
        Me.chkDB001612.Size = New System.Drawing.Size(144, 20)
        Me.chkDB001612.TabIndex = 2
        Me.chkDB001612.Text = "612 - Vedere istruzioni"
        Me.chkDB001612.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(10, 13)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(100, 13)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "611 - Codice fiscale"
        '
        'txtDB001611
        '
        Me.txtDB001611.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001611.Location = New System.Drawing.Point(9, 31)
        Me.txtDB001611.MaxLength = 16
        Me.txtDB001611.Name = "txtDB001611"
        Me.txtDB001611.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001611.TabIndex = 1
        Me.txtDB001611.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox54
        '
        Me.UiGroupBox54.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox54.Controls.Add(Me.txtDB001711)
        Me.UiGroupBox54.Controls.Add(Me.cmbDB001710)
        Me.UiGroupBox54.Controls.Add(Me.Label693)
        Me.UiGroupBox54.Controls.Add(Me.cmbDB001709)
        Me.UiGroupBox54.Controls.Add(Me.Label694)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001708)
        Me.UiGroupBox54.Controls.Add(Me.chkDB001713)
        Me.UiGroupBox54.Controls.Add(Me.Label695)
        Me.UiGroupBox54.Controls.Add(Me.Label696)
        Me.UiGroupBox54.Controls.Add(Me.Label697)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001712)
        Me.UiGroupBox54.Controls.Add(Me.Label692)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001707)
        Me.UiGroupBox54.Controls.Add(Me.Label691)
        Me.UiGroupBox54.Controls.Add(Me.Label690)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001704)
        Me.UiGroupBox54.Controls.Add(Me.cmbDB001703)
        Me.UiGroupBox54.Controls.Add(Me.Label649)
        Me.UiGroupBox54.Controls.Add(Me.cmbDB001702)
        Me.UiGroupBox54.Controls.Add(Me.Label647)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001701)
        Me.UiGroupBox54.Controls.Add(Me.chkDB001706)
        Me.UiGroupBox54.Controls.Add(Me.Label648)
        Me.UiGroupBox54.Controls.Add(Me.Label650)
        Me.UiGroupBox54.Controls.Add(Me.Label646)
        Me.UiGroupBox54.Controls.Add(Me.txtDB001705)
        Me.UiGroupBox54.Location = New System.Drawing.Point(3, 394)
        Me.UiGroupBox54.Name = "UiGroupBox54"
        Me.UiGroupBox54.Size = New System.Drawing.Size(848, 225)
        Me.UiGroupBox54.TabIndex = 2
        Me.UiGroupBox54.Text = "RIMBORSI DI BENI E SERVIZI NON SOGGETTI A TASSAZIONE - ART. 51 TUIR"
        Me.UiGroupBox54.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001711
        '
        Me.txtDB001711.DecimalDigits = 2
        Me.txtDB001711.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001711.Location = New System.Drawing.Point(577, 156)
        Me.txtDB001711.Name = "txtDB001711"
        Me.txtDB001711.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001711.TabIndex = 36
        Me.txtDB001711.Text = "0,00"
        Me.txtDB001711.Value = 0.0R
        Me.txtDB001711.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001711.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cmbDB001710
        '
        Me.cmbDB001710.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem226.FormatStyle.Alpha = 0
        UIComboBoxItem226.IsSeparator = False
        UIComboBoxItem226.Text = ""
        UIComboBoxItem227.FormatStyle.Alpha = 0
        UIComboBoxItem227.IsSeparator = False
        UIComboBoxItem227.Text = "3"
        UIComboBoxItem227.Value = 3
        Me.cmbDB001710.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem226, UIComboBoxItem227})
        Me.cmbDB001710.Location = New System.Drawing.Point(461, 157)
        Me.cmbDB001710.Name = "cmbDB001710"
        Me.cmbDB001710.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001710.TabIndex = 34
        Me.cmbDB001710.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Location = New System.Drawing.Point(423, 141)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(148, 13)
        Me.Label693.TabIndex = 33
        Me.Label693.Text = "710 - Codice onere deducibile"
        '
        'cmbDB001709
        '
        Me.cmbDB001709.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem228.FormatStyle.Alpha = 0
        UIComboBoxItem228.IsSeparator = False
        UIComboBoxItem228.Text = ""
        UIComboBoxItem229.FormatStyle.Alpha = 0
        UIComboBoxItem229.IsSeparator = False
        UIComboBoxItem229.Text = "12"
        UIComboBoxItem229.Value = 12
        UIComboBoxItem230.FormatStyle.Alpha = 0
        UIComboBoxItem230.IsSeparator = False
        UIComboBoxItem230.Text = "13"
        UIComboBoxItem230.Value = 13S
        UIComboBoxItem231.FormatStyle.Alpha = 0
        UIComboBoxItem231.IsSeparator = False
        UIComboBoxItem231.Text = "15"
        UIComboBoxItem231.Value = 15
        UIComboBoxItem232.FormatStyle.Alpha = 0
        UIComboBoxItem232.IsSeparator = False
        UIComboBoxItem232.Text = "30"
        UIComboBoxItem232.Value = 30
        UIComboBoxItem233.FormatStyle.Alpha = 0
        UIComboBoxItem233.IsSeparator = False
        UIComboBoxItem233.Text = "33"
        UIComboBoxItem233.Value = 33
        Me.cmbDB001709.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem228, UIComboBoxItem229, UIComboBoxItem230, UIComboBoxItem231, UIComboBoxItem232, UIComboBoxItem233})
        Me.cmbDB001709.Location = New System.Drawing.Point(317, 156)
        Me.cmbDB001709.Name = "cmbDB001709"
        Me.cmbDB001709.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001709.TabIndex = 32
        Me.cmbDB001709.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label694
        '
        Me.Label694.BackColor = System.Drawing.Color.Transparent
        Me.Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.Location = New System.Drawing.Point(195, 140)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(71, 14)
        Me.Label694.TabIndex = 29
        Me.Label694.Text = "708 - Anno rif."
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001708
        '
        Me.txtDB001708.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001708.Location = New System.Drawing.Point(215, 156)
        Me.txtDB001708.MaxLength = 4
        Me.txtDB001708.Name = "txtDB001708"
        Me.txtDB001708.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001708.TabIndex = 30
        Me.txtDB001708.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDB001713
        '
        Me.chkDB001713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001713.Location = New System.Drawing.Point(545, 195)
        Me.chkDB001713.Name = "chkDB001713"
        Me.chkDB001713.Size = New System.Drawing.Size(242, 20)
        Me.chkDB001713.TabIndex = 39
        Me.chkDB001713.Text = "713 - Spesa rimborsata riferita al dipendente"
        Me.chkDB001713.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.Location = New System.Drawing.Point(279, 140)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(142, 13)
        Me.Label695.TabIndex = 31
        Me.Label695.Text = "709 - Codice onere detraibile"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Location = New System.Drawing.Point(590, 141)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(120, 13)
        Me.Label696.TabIndex = 35
        Me.Label696.Text = "711 - Importo rimborsato"
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Location = New System.Drawing.Point(195, 179)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(329, 13)
        Me.Label697.TabIndex = 37
        Me.Label697.Text = "712 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'txtDB001712
        '
        Me.txtDB001712.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001712.Location = New System.Drawing.Point(257, 195)
        Me.txtDB001712.MaxLength = 16
        Me.txtDB001712.Name = "txtDB001712"
        Me.txtDB001712.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001712.TabIndex = 38
        Me.txtDB001712.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Location = New System.Drawing.Point(28, 140)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(100, 13)
        Me.Label692.TabIndex = 27
        Me.Label692.Text = "707 - Codice fiscale"
        '
        'txtDB001707
        '
        Me.txtDB001707.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001707.Location = New System.Drawing.Point(29, 156)
        Me.txtDB001707.MaxLength = 16
        Me.txtDB001707.Name = "txtDB001707"
        Me.txtDB001707.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001707.TabIndex = 28
        Me.txtDB001707.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label691
        '
        Me.Label691.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.Location = New System.Drawing.Point(10, 116)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(797, 13)
        Me.Label691.TabIndex = 26
        Me.Label691.Text = resources.GetString("Label691.Text")
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label690
        '
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(7, 16)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(797, 13)
        Me.Label690.TabIndex = 25
        Me.Label690.Text = resources.GetString("Label690.Text")
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001704
        '
        Me.txtDB001704.DecimalDigits = 2
        Me.txtDB001704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001704.Location = New System.Drawing.Point(392, 54)
        Me.txtDB001704.Name = "txtDB001704"
        Me.txtDB001704.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001704.TabIndex = 7
        Me.txtDB001704.Text = "0,00"
        Me.txtDB001704.Value = 0.0R
        Me.txtDB001704.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001704.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cmbDB001703
        '
        Me.cmbDB001703.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem234.FormatStyle.Alpha = 0
        UIComboBoxItem234.IsSeparator = False
        UIComboBoxItem234.Text = ""
        UIComboBoxItem235.FormatStyle.Alpha = 0
        UIComboBoxItem235.IsSeparator = False
        UIComboBoxItem235.Text = "3"
        UIComboBoxItem235.Value = 3
        Me.cmbDB001703.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem234, UIComboBoxItem235})
        Me.cmbDB001703.Location = New System.Drawing.Point(276, 55)
        Me.cmbDB001703.Name = "cmbDB001703"
        Me.cmbDB001703.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001703.TabIndex = 5
        Me.cmbDB001703.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Location = New System.Drawing.Point(238, 39)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(148, 13)
        Me.Label649.TabIndex = 4
        Me.Label649.Text = "703 - Codice onere deducibile"
        '
        'cmbDB001702
        '
        Me.cmbDB001702.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem236.FormatStyle.Alpha = 0
        UIComboBoxItem236.IsSeparator = False
        UIComboBoxItem236.Text = ""
        UIComboBoxItem237.FormatStyle.Alpha = 0
        UIComboBoxItem237.IsSeparator = False
        UIComboBoxItem237.Text = "12"
        UIComboBoxItem237.Value = 12
        UIComboBoxItem238.FormatStyle.Alpha = 0
        UIComboBoxItem238.IsSeparator = False
        UIComboBoxItem238.Text = "13"
        UIComboBoxItem238.Value = 13S
        UIComboBoxItem239.FormatStyle.Alpha = 0
        UIComboBoxItem239.IsSeparator = False
        UIComboBoxItem239.Text = "15"
        UIComboBoxItem239.Value = 15
        UIComboBoxItem240.FormatStyle.Alpha = 0
        UIComboBoxItem240.IsSeparator = False
        UIComboBoxItem240.Text = "30"
        UIComboBoxItem240.Value = 30
        UIComboBoxItem241.FormatStyle.Alpha = 0
        UIComboBoxItem241.IsSeparator = False
        UIComboBoxItem241.Text = "33"
        UIComboBoxItem241.Value = 33
        Me.cmbDB001702.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem236, UIComboBoxItem237, UIComboBoxItem238, UIComboBoxItem239, UIComboBoxItem240, UIComboBoxItem241})
        Me.cmbDB001702.Location = New System.Drawing.Point(132, 54)
        Me.cmbDB001702.Name = "cmbDB001702"
        Me.cmbDB001702.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001702.TabIndex = 3
        Me.cmbDB001702.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label647
        '
        Me.Label647.BackColor = System.Drawing.Color.Transparent
        Me.Label647.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.Location = New System.Drawing.Point(10, 38)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(71, 14)
        Me.Label647.TabIndex = 0
        Me.Label647.Text = "701 - Anno rif."
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001701
        '
        Me.txtDB001701.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001701.Location = New System.Drawing.Point(30, 54)
        Me.txtDB001701.MaxLength = 4
        Me.txtDB001701.Name = "txtDB001701"
        Me.txtDB001701.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001701.TabIndex = 1
        Me.txtDB001701.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDB001706
        '
        Me.chkDB001706.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001706.Location = New System.Drawing.Point(360, 93)
        Me.chkDB001706.Name = "chkDB001706"
        Me.chkDB001706.Size = New System.Drawing.Size(242, 20)
        Me.chkDB001706.TabIndex = 10
        Me.chkDB001706.Text = "706 - Spesa rimborsata riferita al dipendente"
        Me.chkDB001706.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.Location = New System.Drawing.Point(94, 38)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(142, 13)
        Me.Label648.TabIndex = 2
        Me.Label648.Text = "702 - Codice onere detraibile"
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Location = New System.Drawing.Point(405, 39)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(120, 13)
        Me.Label650.TabIndex = 6
        Me.Label650.Text = "704 - Importo rimborsato"
        '
        'Label646
        '
        Me.Label646.AutoSize = True
        Me.Label646.Location = New System.Drawing.Point(10, 77)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(329, 13)
        Me.Label646.TabIndex = 8
        Me.Label646.Text = "705 - Codice fiscale del soggetto a cui si riferisce la spesa rimborsata"
        '
        'txtDB001705
        '
        Me.txtDB001705.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001705.Location = New System.Drawing.Point(72, 93)
        Me.txtDB001705.MaxLength = 16
        Me.txtDB001705.Name = "txtDB001705"
        Me.txtDB001705.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001705.TabIndex = 9
        Me.txtDB001705.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox33
        '
        Me.UiGroupBox33.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox33.Controls.Add(Me.txtDB610001)
        Me.UiGroupBox33.Controls.Add(Me.chkDB609B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB608B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB607B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB606B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB605B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB604B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB603B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB602B07)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB609001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB608001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB607001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB606001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB605001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB604001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB603001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB602001)
        Me.UiGroupBox33.Controls.Add(Me.chkDB609008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB608008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB607008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB606008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB605008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB604008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB603008)
        Me.UiGroupBox33.Controls.Add(Me.Label237)
        Me.UiGroupBox33.Controls.Add(Me.Label236)
        Me.UiGroupBox33.Controls.Add(Me.chkDB602008)
        Me.UiGroupBox33.Controls.Add(Me.txtDB609A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB608A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB607A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB606A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB605A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB604A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB603A07)
    End Sub
#End Region
End Class
