Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UiComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem16 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem17 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem18 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem19 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.txtDB001036.Location = New System.Drawing.Point(503, 232)
        Me.txtDB001036.Name = "txtDB001036"
        Me.txtDB001036.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001036.TabIndex = 33
        Me.txtDB001036.Text = "0,00"
        Me.txtDB001036.Value = 0R
        Me.txtDB001036.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001036.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(485, 212)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(180, 17)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "36 - su trattenute 2017 in acconto"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001035
        '
        Me.txtDB001035.DecimalDigits = 2
        Me.txtDB001035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001035.Location = New System.Drawing.Point(319, 232)
        Me.txtDB001035.Name = "txtDB001035"
        Me.txtDB001035.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001035.TabIndex = 31
        Me.txtDB001035.Text = "0,00"
        Me.txtDB001035.Value = 0R
        Me.txtDB001035.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(316, 212)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 17)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "35 - su trattenute 2017 a saldo"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001032
        '
        Me.txtDB001032.DecimalDigits = 2
        Me.txtDB001032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001032.Location = New System.Drawing.Point(319, 171)
        Me.txtDB001032.Name = "txtDB001032"
        Me.txtDB001032.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001032.TabIndex = 24
        Me.txtDB001032.Text = "0,00"
        Me.txtDB001032.Value = 0R
        Me.txtDB001032.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(316, 134)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(152, 34)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "32 - Addizionale regionale sospesa per trattenute 2017"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001029
        '
        Me.txtDB001029.DecimalDigits = 2
        Me.txtDB001029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001029.Location = New System.Drawing.Point(632, 111)
        Me.txtDB001029.Name = "txtDB001029"
        Me.txtDB001029.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001029.TabIndex = 18
        Me.txtDB001029.Text = "0,00"
        Me.txtDB001029.Value = 0R
        Me.txtDB001029.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(629, 92)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(152, 16)
        Me.Label319.TabIndex = 17
        Me.Label319.Text = "29 - Acconto 2018"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001028
        '
        Me.txtDB001028.DecimalDigits = 2
        Me.txtDB001028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001028.Location = New System.Drawing.Point(477, 111)
        Me.txtDB001028.Name = "txtDB001028"
        Me.txtDB001028.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001028.TabIndex = 16
        Me.txtDB001028.Text = "0,00"
        Me.txtDB001028.Value = 0R
        Me.txtDB001028.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(474, 92)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(152, 16)
        Me.Label318.TabIndex = 15
        Me.Label318.Text = "28 - Rapporti cessati 2017"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001024
        '
        Me.txtDB001024.DecimalDigits = 2
        Me.txtDB001024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001024.Location = New System.Drawing.Point(474, 51)
        Me.txtDB001024.Name = "txtDB001024"
        Me.txtDB001024.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001024.TabIndex = 7
        Me.txtDB001024.Text = "0,00"
        Me.txtDB001024.Value = 0R
        Me.txtDB001024.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(471, 14)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(152, 34)
        Me.Label317.TabIndex = 6
        Me.Label317.Text = "24 - Addizionale regionale 2017 rapporti cessati"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001023
        '
        Me.txtDB001023.DecimalDigits = 2
        Me.txtDB001023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001023.Location = New System.Drawing.Point(319, 51)
        Me.txtDB001023.Name = "txtDB001023"
        Me.txtDB001023.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001023.TabIndex = 5
        Me.txtDB001023.Text = "0,00"
        Me.txtDB001023.Value = 0R
        Me.txtDB001023.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(316, 14)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(152, 34)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "23 - Addizionale regionale 2016 trattenuta nel 2017"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 197)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(828, 15)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(816, 18)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001034
        '
        Me.txtDB001034.DecimalDigits = 2
        Me.txtDB001034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001034.Location = New System.Drawing.Point(164, 232)
        Me.txtDB001034.Name = "txtDB001034"
        Me.txtDB001034.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001034.TabIndex = 29
        Me.txtDB001034.Text = "0,00"
        Me.txtDB001034.Value = 0R
        Me.txtDB001034.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(161, 212)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 17)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "34 - Saldo 2017"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001033
        '
        Me.txtDB001033.DecimalDigits = 2
        Me.txtDB001033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001033.Location = New System.Drawing.Point(9, 232)
        Me.txtDB001033.Name = "txtDB001033"
        Me.txtDB001033.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001033.TabIndex = 27
        Me.txtDB001033.Text = "0,00"
        Me.txtDB001033.Value = 0R
        Me.txtDB001033.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 212)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 17)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "33 - Acconto 2017"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001031
        '
        Me.txtDB001031.DecimalDigits = 2
        Me.txtDB001031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001031.Location = New System.Drawing.Point(164, 171)
        Me.txtDB001031.Name = "txtDB001031"
        Me.txtDB001031.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001031.TabIndex = 22
        Me.txtDB001031.Text = "0,00"
        Me.txtDB001031.Value = 0R
        Me.txtDB001031.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(161, 134)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 34)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "31 - Addizionale regionale all’Irpef sospesa"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001030
        '
        Me.txtDB001030.DecimalDigits = 2
        Me.txtDB001030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001030.Location = New System.Drawing.Point(9, 171)
        Me.txtDB001030.Name = "txtDB001030"
        Me.txtDB001030.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001030.TabIndex = 20
        Me.txtDB001030.Text = "0,00"
        Me.txtDB001030.Value = 0R
        Me.txtDB001030.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 134)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 34)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "30 - Ritenute Irpef sospese"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001027
        '
        Me.txtDB001027.DecimalDigits = 2
        Me.txtDB001027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001027.Location = New System.Drawing.Point(322, 111)
        Me.txtDB001027.Name = "txtDB001027"
        Me.txtDB001027.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001027.TabIndex = 14
        Me.txtDB001027.Text = "0,00"
        Me.txtDB001027.Value = 0R
        Me.txtDB001027.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(319, 92)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "27 - Saldo 2017"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001026
        '
        Me.txtDB001026.DecimalDigits = 2
        Me.txtDB001026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001026.Location = New System.Drawing.Point(167, 111)
        Me.txtDB001026.Name = "txtDB001026"
        Me.txtDB001026.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001026.TabIndex = 12
        Me.txtDB001026.Text = "0,00"
        Me.txtDB001026.Value = 0R
        Me.txtDB001026.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(164, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 16)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "26 - Acconto 2017"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001025
        '
        Me.txtDB001025.DecimalDigits = 2
        Me.txtDB001025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001025.Location = New System.Drawing.Point(12, 111)
        Me.txtDB001025.Name = "txtDB001025"
        Me.txtDB001025.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001025.TabIndex = 10
        Me.txtDB001025.Text = "0,00"
        Me.txtDB001025.Value = 0R
        Me.txtDB001025.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(9, 92)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25 - Saldo 2016"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001022
        '
        Me.txtDB001022.DecimalDigits = 2
        Me.txtDB001022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001022.Location = New System.Drawing.Point(164, 51)
        Me.txtDB001022.Name = "txtDB001022"
        Me.txtDB001022.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001022.TabIndex = 3
        Me.txtDB001022.Text = "0,00"
        Me.txtDB001022.Value = 0R
        Me.txtDB001022.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(161, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 34)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "22 - Addizionale regionale all’Irpef"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001021
        '
        Me.txtDB001021.DecimalDigits = 2
        Me.txtDB001021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001021.Location = New System.Drawing.Point(9, 51)
        Me.txtDB001021.Name = "txtDB001021"
        Me.txtDB001021.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001021.TabIndex = 1
        Me.txtDB001021.Text = "0,00"
        Me.txtDB001021.Value = 0R
        Me.txtDB001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(162, 34)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "21 - Ritenute Irpef"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox7.Controls.Add(Me.Label315)
        Me.UiGroupBox7.Controls.Add(Me.cmbDB001011)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001002)
        Me.UiGroupBox7.Controls.Add(Me.Label31)
        Me.UiGroupBox7.Controls.Add(Me.chkDB001010)
        Me.UiGroupBox7.Controls.Add(Me.Label30)
        Me.UiGroupBox7.Controls.Add(Me.Label29)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001009)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001008)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001007)
        Me.UiGroupBox7.Controls.Add(Me.Label28)
        Me.UiGroupBox7.Controls.Add(Me.Label27)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001006)
        Me.UiGroupBox7.Controls.Add(Me.Label26)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001005)
        Me.UiGroupBox7.Controls.Add(Me.Label25)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001004)
        Me.UiGroupBox7.Controls.Add(Me.Label24)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001003)
        Me.UiGroupBox7.Controls.Add(Me.Label23)
        Me.UiGroupBox7.Controls.Add(Me.Label22)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001001)
        Me.UiGroupBox7.Controls.Add(Me.Label21)
        Me.UiGroupBox7.Location = New System.Drawing.Point(7, 59)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Size = New System.Drawing.Size(844, 135)
        Me.UiGroupBox7.TabIndex = 1
        Me.UiGroupBox7.Text = "REDDITI"
        Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(635, 92)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(118, 15)
        Me.Label315.TabIndex = 21
        Me.Label315.Text = "11 - Periodi particolari"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001011
        '
        Me.cmbDB001011.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem15.FormatStyle.Alpha = 0
        UiComboBoxItem15.IsSeparator = False
        UiComboBoxItem15.Text = ""
        UiComboBoxItem15.Value = 0
        UiComboBoxItem16.FormatStyle.Alpha = 0
        UiComboBoxItem16.IsSeparator = False
        UiComboBoxItem16.Text = "1"
        UiComboBoxItem16.Value = 1
        UiComboBoxItem17.FormatStyle.Alpha = 0
        UiComboBoxItem17.IsSeparator = False
        UiComboBoxItem17.Text = "2"
        UiComboBoxItem17.Value = 2
        UiComboBoxItem18.FormatStyle.Alpha = 0
        UiComboBoxItem18.IsSeparator = False
        UiComboBoxItem18.Text = "3"
        UiComboBoxItem18.Value = 3
        UiComboBoxItem19.FormatStyle.Alpha = 0
        UiComboBoxItem19.IsSeparator = False
        UiComboBoxItem19.Text = "4"
        UiComboBoxItem19.Value = 4
        Me.cmbDB001011.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem15, UiComboBoxItem16, UiComboBoxItem17, UiComboBoxItem18, UiComboBoxItem19})
        Me.cmbDB001011.Location = New System.Drawing.Point(672, 112)
        Me.cmbDB001011.Name = "cmbDB001011"
        Me.cmbDB001011.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001011.TabIndex = 22
        Me.cmbDB001011.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001002
        '
        Me.txtDB001002.DecimalDigits = 2
        Me.txtDB001002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001002.Location = New System.Drawing.Point(163, 53)
        Me.txtDB001002.Name = "txtDB001002"
        Me.txtDB001002.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001002.TabIndex = 6
        Me.txtDB001002.Text = "0,00"
        Me.txtDB001002.Value = 0R
        Me.txtDB001002.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(255, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(498, 15)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "                                                          RAPPORTO DI LAVORO                                                          "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001010
        '
        Me.chkDB001010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001010.Location = New System.Drawing.Point(503, 113)
        Me.chkDB001010.Name = "chkDB001010"
        Me.chkDB001010.Size = New System.Drawing.Size(126, 15)
        Me.chkDB001010.TabIndex = 20
        Me.chkDB001010.Text = "10 - In forza al 31/12"
        Me.chkDB001010.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(376, 95)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 15)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "9 - Data di cessazione"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(255, 95)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 15)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "8 - Data di inizio"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001009
        '
        Me.txtDB001009.Location = New System.Drawing.Point(379, 113)
        Me.txtDB001009.Mask = "00/00/0000"
        Me.txtDB001009.MaxLength = 10
        Me.txtDB001009.Name = "txtDB001009"
        Me.txtDB001009.Numeric = True
        Me.txtDB001009.Size = New System.Drawing.Size(118, 20)
        Me.txtDB001009.TabIndex = 19
        Me.txtDB001009.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001008
        '
        Me.txtDB001008.Location = New System.Drawing.Point(255, 113)
        Me.txtDB001008.Mask = "00/00/0000"
        Me.txtDB001008.MaxLength = 10
        Me.txtDB001008.Name = "txtDB001008"
        Me.txtDB001008.Numeric = True
        Me.txtDB001008.Size = New System.Drawing.Size(118, 20)
        Me.txtDB001008.TabIndex = 17
        Me.txtDB001008.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001007
        '
        Me.txtDB001007.DecimalDigits = 0
        Me.txtDB001007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001007.FormatString = "000"
        Me.txtDB001007.Location = New System.Drawing.Point(132, 113)
        Me.txtDB001007.Name = "txtDB001007"
        Me.txtDB001007.Size = New System.Drawing.Size(117, 20)
        Me.txtDB001007.TabIndex = 14
        Me.txtDB001007.Text = "000"
        Me.txtDB001007.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001007.Value = 0
        Me.txtDB001007.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(132, 95)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 15)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "7 - Pensione"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 15)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Numero di giorni per i quali spettano le detrazioni"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001006
        '
        Me.txtDB001006.DecimalDigits = 0
        Me.txtDB001006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001006.FormatString = "000"
        Me.txtDB001006.Location = New System.Drawing.Point(9, 113)
        Me.txtDB001006.Name = "txtDB001006"
        Me.txtDB001006.Size = New System.Drawing.Size(117, 20)
        Me.txtDB001006.TabIndex = 12
        Me.txtDB001006.Text = "000"
        Me.txtDB001006.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001006.Value = 0
        Me.txtDB001006.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 15)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "6 - Lavoro dipendente"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001005
        '
        Me.txtDB001005.DecimalDigits = 2
        Me.txtDB001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001005.Location = New System.Drawing.Point(629, 53)
        Me.txtDB001005.Name = "txtDB001005"
        Me.txtDB001005.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001005.TabIndex = 9
        Me.txtDB001005.Text = "0,00"
        Me.txtDB001005.Value = 0R
        Me.txtDB001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(629, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(149, 34)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "5 - Assegni periodici corrisposti dal coniuge"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001004
        '
        Me.txtDB001004.DecimalDigits = 2
        Me.txtDB001004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001004.Location = New System.Drawing.Point(474, 53)
        Me.txtDB001004.Name = "txtDB001004"
        Me.txtDB001004.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001004.TabIndex = 8
        Me.txtDB001004.Text = "0,00"
        Me.txtDB001004.Value = 0R
        Me.txtDB001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(474, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 34)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "4 - Altri redditi assimilati"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001003
        '
        Me.txtDB001003.DecimalDigits = 2
        Me.txtDB001003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001003.Location = New System.Drawing.Point(319, 53)
        Me.txtDB001003.Name = "txtDB001003"
        Me.txtDB001003.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001003.TabIndex = 7
        Me.txtDB001003.Text = "0,00"
        Me.txtDB001003.Value = 0R
        Me.txtDB001003.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001003.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(319, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(149, 34)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "3 - Redditi di pensione"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(161, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 39)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "2 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001001
        '
        Me.txtDB001001.DecimalDigits = 2
        Me.txtDB001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001001.Location = New System.Drawing.Point(9, 53)
        Me.txtDB001001.Name = "txtDB001001"
        Me.txtDB001001.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001001.TabIndex = 5
        Me.txtDB001001.Text = "0,00"
        Me.txtDB001001.Value = 0R
        Me.txtDB001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "1 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox41
        '
        Me.UiGroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox41.Controls.Add(Me.cmdEliminaModuloG)
        Me.UiGroupBox41.Controls.Add(Me.cmdNuovoModuloG)
        Me.UiGroupBox41.Controls.Add(Me.udNModuliG)
        Me.UiGroupBox41.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox41.Name = "UiGroupBox41"
        Me.UiGroupBox41.Size = New System.Drawing.Size(282, 50)
        Me.UiGroupBox41.TabIndex = 0
        Me.UiGroupBox41.Text = "Numero Modulo"
        Me.UiGroupBox41.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmdEliminaModuloG
        '
        Me.cmdEliminaModuloG.Location = New System.Drawing.Point(169, 18)
        Me.cmdEliminaModuloG.Name = "cmdEliminaModuloG"
        Me.cmdEliminaModuloG.Size = New System.Drawing.Size(91, 21)
        Me.cmdEliminaModuloG.TabIndex = 2
        Me.cmdEliminaModuloG.Text = "Elimina modulo"
        Me.cmdEliminaModuloG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdNuovoModuloG
        '
        Me.cmdNuovoModuloG.Location = New System.Drawing.Point(72, 18)
        Me.cmdNuovoModuloG.Name = "cmdNuovoModuloG"
        Me.cmdNuovoModuloG.Size = New System.Drawing.Size(91, 21)
        Me.cmdNuovoModuloG.TabIndex = 1
        Me.cmdNuovoModuloG.Text = "Aggiungi modulo"
        Me.cmdNuovoModuloG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'udNModuliG
        '
        Me.udNModuliG.Location = New System.Drawing.Point(13, 19)
        Me.udNModuliG.Maximum = 1
        Me.udNModuliG.Minimum = 1
        Me.udNModuliG.Name = "udNModuliG"
        Me.udNModuliG.Size = New System.Drawing.Size(53, 20)
        Me.udNModuliG.TabIndex = 0
        Me.udNModuliG.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.udNModuliG.Value = 1
        Me.udNModuliG.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiTabPageG2
        '
        Me.UiTabPageG2.Controls.Add(Me.UiGroupBox52)
        Me.UiTabPageG2.Key = "UiTabPageG2"
        Me.UiTabPageG2.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG2.Name = "UiTabPageG2"
        Me.UiTabPageG2.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG2.TabStop = True
        Me.UiTabPageG2.Text = "DATI FISCALI pag.2"
        '
        'UiGroupBox52
        '
        Me.UiGroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox52.Controls.Add(Me.txtDB001055)
        Me.UiGroupBox52.Controls.Add(Me.Label702)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001054)
        Me.UiGroupBox52.Controls.Add(Me.Label701)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001053)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001111)
        Me.UiGroupBox52.Controls.Add(Me.Label356)
        Me.UiGroupBox52.Controls.Add(Me.Label357)
        Me.UiGroupBox52.Controls.Add(Me.Label358)
        Me.UiGroupBox52.Controls.Add(Me.Label359)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001153)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001152)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001151)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001143)
        Me.UiGroupBox52.Controls.Add(Me.Label355)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001142)
        Me.UiGroupBox52.Controls.Add(Me.Label352)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001141)
        Me.UiGroupBox52.Controls.Add(Me.Label353)
        Me.UiGroupBox52.Controls.Add(Me.Label354)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001133)
        Me.UiGroupBox52.Controls.Add(Me.Label351)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001132)
        Me.UiGroupBox52.Controls.Add(Me.Label350)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001131)
        Me.UiGroupBox52.Controls.Add(Me.Label349)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001128)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001127)
        Me.UiGroupBox52.Controls.Add(Me.Label348)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001126)
        Me.UiGroupBox52.Controls.Add(Me.Label347)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001125)
        Me.UiGroupBox52.Controls.Add(Me.Label346)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001124)
        Me.UiGroupBox52.Controls.Add(Me.Label345)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001123)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001122)
        Me.UiGroupBox52.Controls.Add(Me.Label344)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001121)
        Me.UiGroupBox52.Controls.Add(Me.Label343)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001112)
        Me.UiGroupBox52.Controls.Add(Me.Label341)
        Me.UiGroupBox52.Controls.Add(Me.Label342)
        Me.UiGroupBox52.Controls.Add(Me.Label340)
        Me.UiGroupBox52.Controls.Add(Me.Label681)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001102)
        Me.UiGroupBox52.Controls.Add(Me.Label337)
        Me.UiGroupBox52.Controls.Add(Me.Label680)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001107)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001101)
        Me.UiGroupBox52.Controls.Add(Me.Label338)
        Me.UiGroupBox52.Controls.Add(Me.Label679)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001106)
        Me.UiGroupBox52.Controls.Add(Me.Label339)
        Me.UiGroupBox52.Controls.Add(Me.Label329)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001094)
        Me.UiGroupBox52.Controls.Add(Me.Label330)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001093)
        Me.UiGroupBox52.Controls.Add(Me.Label331)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001092)
        Me.UiGroupBox52.Controls.Add(Me.Label332)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001091)
        Me.UiGroupBox52.Controls.Add(Me.Label333)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001085)
        Me.UiGroupBox52.Controls.Add(Me.Label323)
        Me.UiGroupBox52.Controls.Add(Me.Label324)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001084)
        Me.UiGroupBox52.Controls.Add(Me.Label325)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001083)
        Me.UiGroupBox52.Controls.Add(Me.Label326)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001082)
        Me.UiGroupBox52.Controls.Add(Me.Label327)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001081)
        Me.UiGroupBox52.Controls.Add(Me.Label328)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001075)
        Me.UiGroupBox52.Controls.Add(Me.Label322)
        Me.UiGroupBox52.Controls.Add(Me.Label51)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001074)
        Me.UiGroupBox52.Controls.Add(Me.Label52)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001073)
        Me.UiGroupBox52.Controls.Add(Me.Label53)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001072)
        Me.UiGroupBox52.Controls.Add(Me.Label320)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001071)
        Me.UiGroupBox52.Controls.Add(Me.Label321)
        Me.UiGroupBox52.Controls.Add(Me.Label50)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001064)
        Me.UiGroupBox52.Controls.Add(Me.Label59)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001063)
        Me.UiGroupBox52.Controls.Add(Me.Label60)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001062)
        Me.UiGroupBox52.Controls.Add(Me.Label61)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001061)
        Me.UiGroupBox52.Controls.Add(Me.Label62)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001052)
        Me.UiGroupBox52.Controls.Add(Me.Label49)
        Me.UiGroupBox52.Controls.Add(Me.cmbDB001051)
        Me.UiGroupBox52.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox52.Name = "UiGroupBox52"
        Me.UiGroupBox52.Size = New System.Drawing.Size(855, 575)
        Me.UiGroupBox52.TabIndex = 0
        Me.UiGroupBox52.Text = "ASSISTENZA FISCALE 730/2017 DICHIARANTE"
        Me.UiGroupBox52.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001055
        '
        Me.txtDB001055.DecimalDigits = 0
        Me.txtDB001055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001055.Location = New System.Drawing.Point(779, 22)
        Me.txtDB001055.Name = "txtDB001055"
        Me.txtDB001055.Size = New System.Drawing.Size(47, 20)
        Me.txtDB001055.TabIndex = 95
        Me.txtDB001055.Text = "0"
        Me.txtDB001055.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001055.Value = 0
        Me.txtDB001055.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001055.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label702
        '
        Me.Label702.BackColor = System.Drawing.Color.Transparent
        Me.Label702.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.Location = New System.Drawing.Point(679, 11)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(94, 34)
        Me.Label702.TabIndex = 94
        Me.Label702.Text = "55 - Presenza 730/4 rettificativo"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001054
        '
        Me.txtDB001054.DecimalDigits = 0
        Me.txtDB001054.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001054.Location = New System.Drawing.Point(626, 22)
        Me.txtDB001054.Name = "txtDB001054"
        Me.txtDB001054.Size = New System.Drawing.Size(47, 20)
        Me.txtDB001054.TabIndex = 93
        Me.txtDB001054.Text = "0"
        Me.txtDB001054.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
    End Sub
End Class
