Imports MondoAbacoGestioneErrore.Errore
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim UiComboBoxItem215 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem216 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem217 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem218 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem219 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem220 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem221 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem222 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem223 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem224 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem225 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem226 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem227 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem228 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.UiGroupBox26.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        Me.txtDC001006.DecimalDigits = 2
        Me.txtDC001006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001006.Location = New System.Drawing.Point(653, 26)
        Me.txtDC001006.Name = "txtDC001006"
        Me.txtDC001006.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001006.TabIndex = 9
        Me.txtDC001006.Text = "0,00"
        Me.txtDC001006.Value = 0.0R
        Me.txtDC001006.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(611, 8)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(229, 15)
        Me.Label223.TabIndex = 8
        Me.Label223.Text = "6 - Contributi a carico del lavoratore trattenuti  "
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001005
        '
        Me.txtDC001005.DecimalDigits = 2
        Me.txtDC001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001005.Location = New System.Drawing.Point(456, 26)
        Me.txtDC001005.Name = "txtDC001005"
        Me.txtDC001005.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001005.TabIndex = 7
        Me.txtDC001005.Text = "0,00"
        Me.txtDC001005.Value = 0.0R
        Me.txtDC001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(453, 8)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(152, 15)
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "5 - Imponibile ai fini IVS"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001004
        '
        Me.txtDC001004.DecimalDigits = 2
        Me.txtDC001004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001004.Location = New System.Drawing.Point(301, 26)
        Me.txtDC001004.Name = "txtDC001004"
        Me.txtDC001004.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001004.TabIndex = 5
        Me.txtDC001004.Text = "0,00"
        Me.txtDC001004.Value = 0.0R
        Me.txtDC001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(298, 8)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(152, 15)
        Me.Label221.TabIndex = 4
        Me.Label221.Text = "4 - Imponibile previdenziale"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001003
        '
        Me.chkDC001003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001003.Location = New System.Drawing.Point(195, 26)
        Me.chkDC001003.Name = "chkDC001003"
        Me.chkDC001003.Size = New System.Drawing.Size(53, 20)
        Me.chkDC001003.TabIndex = 3
        Me.chkDC001003.Text = "3 - Altro"
        Me.chkDC001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001002
        '
        Me.chkDC001002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001002.Location = New System.Drawing.Point(119, 26)
        Me.chkDC001002.Name = "chkDC001002"
        Me.chkDC001002.Size = New System.Drawing.Size(70, 20)
        Me.chkDC001002.TabIndex = 2
        Me.chkDC001002.Text = "2 - INPS"
        Me.chkDC001002.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'txtDC001001
        '
        Me.txtDC001001.DecimalDigits = 0
        Me.txtDC001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001001.FormatString = "0000000000"
        Me.txtDC001001.Location = New System.Drawing.Point(18, 26)
        Me.txtDC001001.MaxLength = 10
        Me.txtDC001001.Name = "txtDC001001"
        Me.txtDC001001.Size = New System.Drawing.Size(95, 20)
        Me.txtDC001001.TabIndex = 1
        Me.txtDC001001.Text = "0000000000"
        Me.txtDC001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001001.Value = 0L
        Me.txtDC001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.LongInteger
        Me.txtDC001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(6, 8)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(124, 15)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "1 -Matricola azienda"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG11
        '
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox17)
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox39)
        Me.UiTabPageG11.Key = "UiTabPageG11"
        Me.UiTabPageG11.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG11.Name = "UiTabPageG11"
        Me.UiTabPageG11.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG11.TabStop = True
        Me.UiTabPageG11.Text = "DATI PREVIDENZIALI - DATI ASSICURATIVI INAIL pag.11"
        '
        'UiGroupBox17
        '
        Me.UiGroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox17.Controls.Add(Me.Label519)
        Me.UiGroupBox17.Controls.Add(Me.cmbDC001054)
        Me.UiGroupBox17.Controls.Add(Me.Label518)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001053)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001060)
        Me.UiGroupBox17.Controls.Add(Me.Label504)
        Me.UiGroupBox17.Controls.Add(Me.Label508)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001052)
        Me.UiGroupBox17.Controls.Add(Me.Label509)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001051)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001058)
        Me.UiGroupBox17.Controls.Add(Me.Label510)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001057)
        Me.UiGroupBox17.Controls.Add(Me.Label511)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001056)
        Me.UiGroupBox17.Controls.Add(Me.Label512)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001055)
        Me.UiGroupBox17.Controls.Add(Me.Label513)
        Me.UiGroupBox17.Controls.Add(Me.chkDC001059)
        Me.UiGroupBox17.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox17.Name = "UiGroupBox17"
        Me.UiGroupBox17.Size = New System.Drawing.Size(844, 157)
        Me.UiGroupBox17.TabIndex = 0
        Me.UiGroupBox17.Text = "SEZIONE 4 ALTRI ENTI"
        Me.UiGroupBox17.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(172, 60)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(73, 13)
        Me.Label519.TabIndex = 6
        Me.Label519.Text = "54 - Categoria"
        '
        'cmbDC001054
        '
        Me.cmbDC001054.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDC001054.Location = New System.Drawing.Point(172, 76)
        Me.cmbDC001054.Name = "cmbDC001054"
        Me.cmbDC001054.Size = New System.Drawing.Size(160, 20)
        Me.cmbDC001054.TabIndex = 7
        Me.cmbDC001054.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(6, 60)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(101, 13)
        Me.Label518.TabIndex = 4
        Me.Label518.Text = "53 - Codice azienda"
        '
        'txtDC001053
        '
        Me.txtDC001053.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001053.Location = New System.Drawing.Point(6, 76)
        Me.txtDC001053.MaxLength = 16
        Me.txtDC001053.Name = "txtDC001053"
        Me.txtDC001053.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001053.TabIndex = 5
        Me.txtDC001053.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001060
        '
        Me.txtDC001060.DecimalDigits = 2
        Me.txtDC001060.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001060.Location = New System.Drawing.Point(448, 131)
        Me.txtDC001060.Name = "txtDC001060"
        Me.txtDC001060.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001060.TabIndex = 18
        Me.txtDC001060.Text = "0,00"
        Me.txtDC001060.Value = 0.0R
        Me.txtDC001060.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001060.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.Color.Transparent
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.Location = New System.Drawing.Point(445, 101)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(152, 27)
        Me.Label504.TabIndex = 17
        Me.Label504.Text = "60 - Importo altri contributi"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(196, 21)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(191, 13)
        Me.Label508.TabIndex = 2
        Me.Label508.Text = "52 - Denominazione Ente previdenziale"
        '
        'txtDC001052
        '
        Me.txtDC001052.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001052.Location = New System.Drawing.Point(196, 37)
        Me.txtDC001052.MaxLength = 50
        Me.txtDC001052.Name = "txtDC001052"
        Me.txtDC001052.Size = New System.Drawing.Size(500, 20)
        Me.txtDC001052.TabIndex = 3
        Me.txtDC001052.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(6, 21)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(184, 13)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "51 - Codice fiscale Ente previdenziale"
        '
        'txtDC001051
        '
        Me.txtDC001051.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001051.Location = New System.Drawing.Point(6, 37)
        Me.txtDC001051.MaxLength = 16
        Me.txtDC001051.Name = "txtDC001051"
        Me.txtDC001051.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001051.TabIndex = 1
        Me.txtDC001051.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001058
        '
        Me.txtDC001058.DecimalDigits = 2
        Me.txtDC001058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001058.Location = New System.Drawing.Point(172, 131)
        Me.txtDC001058.Name = "txtDC001058"
        Me.txtDC001058.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001058.TabIndex = 15
        Me.txtDC001058.Text = "0,00"
        Me.txtDC001058.Value = 0.0R
        Me.txtDC001058.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001058.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.Transparent
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(169, 101)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(152, 27)
        Me.Label510.TabIndex = 14
        Me.Label510.Text = "58 - Contributi versati"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001057
        '
        Me.txtDC001057.DecimalDigits = 2
        Me.txtDC001057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001057.Location = New System.Drawing.Point(6, 131)
        Me.txtDC001057.Name = "txtDC001057"
        Me.txtDC001057.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001057.TabIndex = 13
        Me.txtDC001057.Text = "0,00"
        Me.txtDC001057.Value = 0.0R
        Me.txtDC001057.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001057.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.Transparent
        Me.Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.Location = New System.Drawing.Point(14, 101)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(152, 27)
        Me.Label511.TabIndex = 12
        Me.Label511.Text = "57 - Contributi a carico del lavoratore trattenuti"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001056
        '
        Me.txtDC001056.DecimalDigits = 2
        Me.txtDC001056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001056.Location = New System.Drawing.Point(495, 76)
        Me.txtDC001056.Name = "txtDC001056"
        Me.txtDC001056.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001056.TabIndex = 11
        Me.txtDC001056.Text = "0,00"
        Me.txtDC001056.Value = 0.0R
        Me.txtDC001056.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001056.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.Transparent
        Me.Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.Location = New System.Drawing.Point(493, 58)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(152, 15)
        Me.Label512.TabIndex = 10
        Me.Label512.Text = "56 - Contributi dovuti"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001055
        '
        Me.txtDC001055.DecimalDigits = 2
        Me.txtDC001055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001055.Location = New System.Drawing.Point(338, 76)
        Me.txtDC001055.Name = "txtDC001055"
        Me.txtDC001055.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001055.TabIndex = 9
        Me.txtDC001055.Text = "0,00"
        Me.txtDC001055.Value = 0.0R
        Me.txtDC001055.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001055.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.Color.Transparent
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(335, 58)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(152, 15)
        Me.Label513.TabIndex = 8
        Me.Label513.Text = "55 - Imponibile previdenziale"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001059
        '
        Me.chkDC001059.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001059.Location = New System.Drawing.Point(327, 131)
        Me.chkDC001059.Name = "chkDC001059"
        Me.chkDC001059.Size = New System.Drawing.Size(115, 20)
        Me.chkDC001059.TabIndex = 16
        Me.chkDC001059.Text = "59 - Altri contributi"
        Me.chkDC001059.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UiGroupBox39
        '
        Me.UiGroupBox39.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox39.Controls.Add(Me.txtDC001072)
        Me.UiGroupBox39.Controls.Add(Me.chkDC001076)
        Me.UiGroupBox39.Controls.Add(Me.Label263)
        Me.UiGroupBox39.Controls.Add(Me.txtDC001075)
        Me.UiGroupBox39.Controls.Add(Me.txtDC001073)
        Me.UiGroupBox39.Controls.Add(Me.Label262)
        Me.UiGroupBox39.Controls.Add(Me.txtDC001074)
        Me.UiGroupBox39.Controls.Add(Me.Label261)
        Me.UiGroupBox39.Controls.Add(Me.Label260)
        Me.UiGroupBox39.Controls.Add(Me.cmbDC001071)
        Me.UiGroupBox39.Controls.Add(Me.Label259)
        Me.UiGroupBox39.Location = New System.Drawing.Point(7, 166)
        Me.UiGroupBox39.Name = "UiGroupBox39"
        Me.UiGroupBox39.Size = New System.Drawing.Size(846, 84)
        Me.UiGroupBox39.TabIndex = 1
        Me.UiGroupBox39.Text = "DATI ASSICURATIVI INAIL"
        Me.UiGroupBox39.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001072
        '
        Me.txtDC001072.DecimalDigits = 0
        Me.txtDC001072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001072.FormatString = "00000000000"
        Me.txtDC001072.Location = New System.Drawing.Point(124, 47)
        Me.txtDC001072.MaxLength = 11
        Me.txtDC001072.Name = "txtDC001072"
        Me.txtDC001072.Size = New System.Drawing.Size(110, 20)
        Me.txtDC001072.TabIndex = 3
        Me.txtDC001072.Text = "00000000000"
        Me.txtDC001072.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001072.Value = 0L
        Me.txtDC001072.ValueType = Janus.Windows.GridEX.NumericEditValueType.LongInteger
        Me.txtDC001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDC001076
        '
        Me.chkDC001076.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001076.Location = New System.Drawing.Point(614, 47)
        Me.chkDC001076.Name = "chkDC001076"
        Me.chkDC001076.Size = New System.Drawing.Size(154, 20)
        Me.chkDC001076.TabIndex = 10
        Me.chkDC001076.Text = "76 - Personale viaggiante"
        Me.chkDC001076.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(503, 31)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(103, 13)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "75 - Codice Comune"
        '
        'txtDC001075
        '
        Me.txtDC001075.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001075.Location = New System.Drawing.Point(519, 47)
        Me.txtDC001075.MaxLength = 4
        Me.txtDC001075.Name = "txtDC001075"
        Me.txtDC001075.Size = New System.Drawing.Size(73, 20)
        Me.txtDC001075.TabIndex = 9
        Me.txtDC001075.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001075.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001073
        '
        Me.txtDC001073.Location = New System.Drawing.Point(300, 47)
        Me.txtDC001073.Mask = "00/00"
        Me.txtDC001073.MaxLength = 10
        Me.txtDC001073.Name = "txtDC001073"
        Me.txtDC001073.Numeric = True
        Me.txtDC001073.Size = New System.Drawing.Size(46, 20)
        Me.txtDC001073.TabIndex = 5
        Me.txtDC001073.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(388, 31)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(113, 13)
        Me.Label262.TabIndex = 6
        Me.Label262.Text = "74 - Data fine GG/MM"
        '
        'txtDC001074
        '
        Me.txtDC001074.Location = New System.Drawing.Point(416, 47)
        Me.txtDC001074.Mask = "00/00"
        Me.txtDC001074.MaxLength = 10
        Me.txtDC001074.Name = "txtDC001074"
        Me.txtDC001074.Numeric = True
        Me.txtDC001074.Size = New System.Drawing.Size(46, 20)
        Me.txtDC001074.TabIndex = 7
        Me.txtDC001074.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001074.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(267, 31)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(119, 13)
        Me.Label261.TabIndex = 4
        Me.Label261.Text = "73 - Data inizio GG/MM"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(81, 31)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(180, 13)
        Me.Label260.TabIndex = 2
        Me.Label260.Text = "72 - Posizione assicurativa territoriale"
        '
        'cmbDC001071
        '
        Me.cmbDC001071.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem215.FormatStyle.Alpha = 0
        UiComboBoxItem215.IsSeparator = False
        UiComboBoxItem215.Text = ""
        UiComboBoxItem215.Value = ""
        UiComboBoxItem216.FormatStyle.Alpha = 0
        UiComboBoxItem216.IsSeparator = False
        UiComboBoxItem216.Text = "B"
        UiComboBoxItem216.Value = "B"
        UiComboBoxItem217.FormatStyle.Alpha = 0
        UiComboBoxItem217.IsSeparator = False
        UiComboBoxItem217.Text = "C"
        UiComboBoxItem217.Value = "C"
        UiComboBoxItem218.FormatStyle.Alpha = 0
        UiComboBoxItem218.IsSeparator = False
        UiComboBoxItem218.Text = "D"
        UiComboBoxItem218.Value = "D"
        UiComboBoxItem219.FormatStyle.Alpha = 0
        UiComboBoxItem219.IsSeparator = False
        UiComboBoxItem219.Text = "E"
        UiComboBoxItem219.Value = "E"
        UiComboBoxItem220.FormatStyle.Alpha = 0
        UiComboBoxItem220.IsSeparator = False
        UiComboBoxItem220.Text = "F"
        UiComboBoxItem220.Value = "F"
        UiComboBoxItem221.FormatStyle.Alpha = 0
        UiComboBoxItem221.IsSeparator = False
        UiComboBoxItem221.Text = "G"
        UiComboBoxItem221.Value = "G"
        UiComboBoxItem222.FormatStyle.Alpha = 0
        UiComboBoxItem222.IsSeparator = False
        UiComboBoxItem222.Text = "H"
        UiComboBoxItem222.Value = "H"
        UiComboBoxItem223.FormatStyle.Alpha = 0
        UiComboBoxItem223.IsSeparator = False
        UiComboBoxItem223.Text = "L"
        UiComboBoxItem223.Value = "L"
        UiComboBoxItem224.FormatStyle.Alpha = 0
        UiComboBoxItem224.IsSeparator = False
        UiComboBoxItem224.Text = "M"
        UiComboBoxItem224.Value = "M"
        UiComboBoxItem225.FormatStyle.Alpha = 0
        UiComboBoxItem225.IsSeparator = False
        UiComboBoxItem225.Text = "N"
        UiComboBoxItem225.Value = "N"
        UiComboBoxItem226.FormatStyle.Alpha = 0
        UiComboBoxItem226.IsSeparator = False
        UiComboBoxItem226.Text = "P"
        UiComboBoxItem226.Value = "P"
        UiComboBoxItem227.FormatStyle.Alpha = 0
        UiComboBoxItem227.IsSeparator = False
        UiComboBoxItem227.Text = "Q"
        UiComboBoxItem227.Value = "Q"
        UiComboBoxItem228.FormatStyle.Alpha = 0
        UiComboBoxItem228.IsSeparator = False
        UiComboBoxItem228.Text = "Z"
        UiComboBoxItem228.Value = "Z"
        Me.cmbDC001071.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem215, UiComboBoxItem216, UiComboBoxItem217, UiComboBoxItem218, UiComboBoxItem219, UiComboBoxItem220, UiComboBoxItem221, UiComboBoxItem222, UiComboBoxItem223, UiComboBoxItem224, UiComboBoxItem225, UiComboBoxItem226, UiComboBoxItem227, UiComboBoxItem228})
        Me.cmbDC001071.Location = New System.Drawing.Point(9, 47)
        Me.cmbDC001071.Name = "cmbDC001071"
        Me.cmbDC001071.Size = New System.Drawing.Size(49, 20)
        Me.cmbDC001071.TabIndex = 1
        Me.cmbDC001071.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(6, 31)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(69, 13)
        Me.Label259.TabIndex = 0
        Me.Label259.Text = "71 - Qualifica"
        '
        'UiTabPageG12
        '
        Me.UiTabPageG12.Controls.Add(Me.UiGroupBox18)
        Me.UiTabPageG12.Controls.Add(Me.UiGroupBox11)
        Me.UiTabPageG12.Controls.Add(Me.UiGroupBox14)
        Me.UiTabPageG12.Key = "UiTabPageG12"
        Me.UiTabPageG12.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG12.Name = "UiTabPageG12"
        Me.UiTabPageG12.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG12.TabStop = True
        Me.UiTabPageG12.Text = "TRATTAMENTO DI FINE RAPPORTO pag.12"
        '
        'UiGroupBox18
        '
        Me.UiGroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox18.Controls.Add(Me.Label534)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001834)
        Me.UiGroupBox18.Controls.Add(Me.Label533)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001832)
        Me.UiGroupBox18.Controls.Add(Me.Label529)
        Me.UiGroupBox18.Controls.Add(Me.Label530)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001833)
        Me.UiGroupBox18.Controls.Add(Me.Label531)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001831)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001830)
        Me.UiGroupBox18.Controls.Add(Me.Label532)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001828)
        Me.UiGroupBox18.Controls.Add(Me.Label528)
        Me.UiGroupBox18.Controls.Add(Me.Label527)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001829)
        Me.UiGroupBox18.Controls.Add(Me.Label526)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001827)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001826)
        Me.UiGroupBox18.Controls.Add(Me.Label525)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001825)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001824)
        Me.UiGroupBox18.Controls.Add(Me.Label524)
        Me.UiGroupBox18.Controls.Add(Me.Label523)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001823)
        Me.UiGroupBox18.Controls.Add(Me.Label520)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B22)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A22)
        Me.UiGroupBox18.Controls.Add(Me.Label521)
        Me.UiGroupBox18.Controls.Add(Me.Label522)
        Me.UiGroupBox18.Controls.Add(Me.Label514)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B21)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A21)
        Me.UiGroupBox18.Controls.Add(Me.Label515)
        Me.UiGroupBox18.Controls.Add(Me.Label516)
        Me.UiGroupBox18.Controls.Add(Me.Label505)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001B20)
        Me.UiGroupBox18.Controls.Add(Me.txtDF001A20)
        Me.UiGroupBox18.Controls.Add(Me.Label506)
        Me.UiGroupBox18.Controls.Add(Me.Label507)
        Me.UiGroupBox18.Controls.Add(Me.Label503)
        Me.UiGroupBox18.Location = New System.Drawing.Point(7, 250)
        Me.UiGroupBox18.Name = "UiGroupBox18"
        Me.UiGroupBox18.Size = New System.Drawing.Size(844, 161)
        Me.UiGroupBox18.TabIndex = 2
        Me.UiGroupBox18.Text = "INDENNITÀ EQUIPOLLENTI ED ALTRE INDENNITÀ"
        Me.UiGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label534
        '
        Me.Label534.Location = New System.Drawing.Point(454, 106)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(253, 27)
        Me.Label534.TabIndex = 38
        Me.Label534.Text = "834 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001834
        '
        Me.txtDF001834.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001834.Location = New System.Drawing.Point(505, 136)
        Me.txtDF001834.MaxLength = 16
        Me.txtDF001834.Name = "txtDF001834"
        Me.txtDF001834.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001834.TabIndex = 39
        Me.txtDF001834.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label533
        '
        Me.Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(15, 89)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(368, 17)
        Me.Label533.TabIndex = 29
        Me.Label533.Text = "                                        Altre indennità                                             "
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001832
        '
        Me.txtDF001832.DecimalDigits = 2
        Me.txtDF001832.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001832.Location = New System.Drawing.Point(215, 136)
        Me.txtDF001832.Name = "txtDF001832"
        Me.txtDF001832.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001832.TabIndex = 35
        Me.txtDF001832.Text = "0,00"
        Me.txtDF001832.Value = 0.0R
        Me.txtDF001832.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDF001832.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.Color.Transparent
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(212, 106)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(101, 27)
        Me.Label529.TabIndex = 34
        Me.Label529.Text = "832 - Erogato in anni precedenti"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.Color.Transparent
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(310, 106)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(73, 29)
        Me.Label530.TabIndex = 36
        Me.Label530.Text = "833 - Anno di ultima erog."
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001833
        '
        Me.txtDF001833.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001833.Location = New System.Drawing.Point(328, 136)
        Me.txtDF001833.MaxLength = 4
        Me.txtDF001833.Name = "txtDF001833"
        Me.txtDF001833.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001833.TabIndex = 37
        Me.txtDF001833.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001833.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label531
        '
        Me.Label531.BackColor = System.Drawing.Color.Transparent
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(170, 106)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(37, 27)
        Me.Label531.TabIndex = 32
        Me.Label531.Text = "831 - Titolo"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001831
        '
        Me.txtDF001831.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001831.Location = New System.Drawing.Point(170, 136)
        Me.txtDF001831.MaxLength = 1
        Me.txtDF001831.Name = "txtDF001831"
        Me.txtDF001831.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001831.TabIndex = 33
        Me.txtDF001831.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001831.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001830
        '
        Me.txtDF001830.DecimalDigits = 2
        Me.txtDF001830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001830.Location = New System.Drawing.Point(15, 136)
        Me.txtDF001830.Name = "txtDF001830"
        Me.txtDF001830.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001830.TabIndex = 31
        Me.txtDF001830.Text = "0,00"
        Me.txtDF001830.Value = 0.0R
        Me.txtDF001830.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDF001830.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label532
        '
        Me.Label532.BackColor = System.Drawing.Color.Transparent
        Me.Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(12, 106)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(152, 27)
        Me.Label532.TabIndex = 30
        Me.Label532.Text = "830 - Ammontare erogato nel 2017"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001828
        '
        Me.txtDF001828.DecimalDigits = 2
        Me.txtDF001828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001828.Location = New System.Drawing.Point(662, 67)
        Me.txtDF001828.Name = "txtDF001828"
        Me.txtDF001828.Size = New System.Drawing.Size(98, 20)
        Me.txtDF001828.TabIndex = 26
        Me.txtDF001828.Text = "0,00"
        Me.txtDF001828.Value = 0.0R
        Me.txtDF001828.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDF001828.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.Color.Transparent
        Me.Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(659, 37)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(101, 27)
        Me.Label528.TabIndex = 25
        Me.Label528.Text = "828 - Erogato in anni precedenti"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.Color.Transparent
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(757, 27)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(81, 39)
        Me.Label527.TabIndex = 27
        Me.Label527.Text = "829 - Anno di ultima erog."
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001829
        '
        Me.txtDF001829.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001829.Location = New System.Drawing.Point(775, 67)
        Me.txtDF001829.MaxLength = 4
        Me.txtDF001829.Name = "txtDF001829"
        Me.txtDF001829.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001829.TabIndex = 28
        Me.txtDF001829.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001829.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.Color.Transparent
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(568, 39)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(88, 27)
        Me.Label526.TabIndex = 22
        Me.Label526.Text = "826 - Rate - 827"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001827
        '
        Me.txtDF001827.DecimalDigits = 0
        Me.txtDF001827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001827.FormatString = "0"
        Me.txtDF001827.Location = New System.Drawing.Point(615, 67)
        Me.txtDF001827.Name = "txtDF001827"
        Me.txtDF001827.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001827.TabIndex = 24
        Me.txtDF001827.Text = "0"
        Me.txtDF001827.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001827.Value = 0
        Me.txtDF001827.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtDF001827.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001826
        '
        Me.txtDF001826.DecimalDigits = 0
        Me.txtDF001826.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001826.FormatString = "0"
        Me.txtDF001826.Location = New System.Drawing.Point(568, 67)
        Me.txtDF001826.Name = "txtDF001826"
        Me.txtDF001826.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001826.TabIndex = 23
        Me.txtDF001826.Text = "0"
        Me.txtDF001826.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001826.Value = 0
        Me.txtDF001826.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtDF001826.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.Transparent
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(525, 37)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(37, 27)
        Me.Label525.TabIndex = 20
        Me.Label525.Text = "825 - Titolo"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001825
        '
        Me.txtDF001825.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001825.Location = New System.Drawing.Point(525, 67)
        Me.txtDF001825.MaxLength = 1
        Me.txtDF001825.Name = "txtDF001825"
        Me.txtDF001825.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001825.TabIndex = 21
        Me.txtDF001825.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001825.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001824
        '
        Me.txtDF001824.DecimalDigits = 2
        Me.txtDF001824.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001824.Location = New System.Drawing.Point(370, 67)
        Me.txtDF001824.Name = "txtDF001824"
        Me.txtDF001824.Size = New System.Drawing.Size(149, 20)
        Me.txtDF001824.TabIndex = 19
        Me.txtDF001824.Text = "0,00"
        Me.txtDF001824.Value = 0.0R
        Me.txtDF001824.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDF001824.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.Transparent
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(367, 37)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(152, 27)
        Me.Label524.TabIndex = 18
        Me.Label524.Text = "824 - Ammontare erogato nel 2017"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.Color.Transparent
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(326, 52)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(41, 14)
        Me.Label523.TabIndex = 16
        Me.Label523.Text = "%"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001823
        '
        Me.txtDF001823.DecimalDigits = 3
        Me.txtDF001823.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001823.Location = New System.Drawing.Point(316, 67)
        Me.txtDF001823.Name = "txtDF001823"
        Me.txtDF001823.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001823.TabIndex = 17
        Me.txtDF001823.Text = "0,000"
        Me.txtDF001823.Value = 0.0R
        Me.txtDF001823.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDF001823.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.Transparent
        Me.Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(269, 52)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(41, 14)
        Me.Label520.TabIndex = 14
        Me.Label520.Text = "mesi"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B22
        '
        Me.txtDF001B22.DecimalDigits = 0
        Me.txtDF001B22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B22.FormatString = "0"
        Me.txtDF001B22.Location = New System.Drawing.Point(269, 67)
        Me.txtDF001B22.Name = "txtDF001B22"
        Me.txtDF001B22.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B22.TabIndex = 15
        Me.txtDF001B22.Text = "0"
        Me.txtDF001B22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B22.Value = 0
        Me.txtDF001B22.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtDF001B22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A22
        '
        Me.txtDF001A22.DecimalDigits = 0
        Me.txtDF001A22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A22.FormatString = "0"
        Me.txtDF001A22.Location = New System.Drawing.Point(222, 67)
        Me.txtDF001A22.Name = "txtDF001A22"
        Me.txtDF001A22.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A22.TabIndex = 13
        Me.txtDF001A22.Text = "0"
        Me.txtDF001A22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A22.Value = 0
        Me.txtDF001A22.ValueType = Janus.Windows.GridEX.NumericEditValueType.Integer
        Me.txtDF001A22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.Transparent
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(222, 52)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(41, 14)
        Me.Label521.TabIndex = 12
        Me.Label521.Text = "anni"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.Transparent
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(219, 37)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(148, 15)
        Me.Label522.TabIndex = 11
        Me.Label522.Text = "822 - Tempo parziale - 823"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.Transparent
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(156, 52)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(41, 14)
        Me.Label514.TabIndex = 9
        Me.Label514.Text = "mesi"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B21
        '
        Me.txtDF001B21.DecimalDigits = 0
    End Sub

End Class
