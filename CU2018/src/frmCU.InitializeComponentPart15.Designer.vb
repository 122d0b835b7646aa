Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim UIComboBoxItem649 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem650 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem651 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem652 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem653 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem654 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem655 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem656 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem657 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem658 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem659 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem660 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem661 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem662 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem663 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem664 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem665 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem666 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem667 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.chkDC001038_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_11.Location = New System.Drawing.Point(723, 235)
        Me.chkDC001036_11.Name = "chkDC001036_11"
        Me.chkDC001036_11.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_11.TabIndex = 63
        Me.chkDC001036_11.Text = "N"
        Me.chkDC001036_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_10.Location = New System.Drawing.Point(478, 277)
        Me.chkDC001038_10.Name = "chkDC001038_10"
        Me.chkDC001038_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_10.TabIndex = 77
        Me.chkDC001038_10.Text = "O"
        Me.chkDC001038_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_10.Location = New System.Drawing.Point(688, 235)
        Me.chkDC001036_10.Name = "chkDC001036_10"
        Me.chkDC001036_10.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_10.TabIndex = 62
        Me.chkDC001036_10.Text = "O"
        Me.chkDC001036_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_9.Location = New System.Drawing.Point(447, 277)
        Me.chkDC001038_9.Name = "chkDC001038_9"
        Me.chkDC001038_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_9.TabIndex = 76
        Me.chkDC001038_9.Text = "S"
        Me.chkDC001038_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_9.Location = New System.Drawing.Point(657, 235)
        Me.chkDC001036_9.Name = "chkDC001036_9"
        Me.chkDC001036_9.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_9.TabIndex = 61
        Me.chkDC001036_9.Text = "S"
        Me.chkDC001036_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_8.Location = New System.Drawing.Point(412, 277)
        Me.chkDC001038_8.Name = "chkDC001038_8"
        Me.chkDC001038_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_8.TabIndex = 75
        Me.chkDC001038_8.Text = "A"
        Me.chkDC001038_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_8.Location = New System.Drawing.Point(622, 235)
        Me.chkDC001036_8.Name = "chkDC001036_8"
        Me.chkDC001036_8.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_8.TabIndex = 60
        Me.chkDC001036_8.Text = "A"
        Me.chkDC001036_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_7.Location = New System.Drawing.Point(377, 277)
        Me.chkDC001038_7.Name = "chkDC001038_7"
        Me.chkDC001038_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_7.TabIndex = 74
        Me.chkDC001038_7.Text = "L"
        Me.chkDC001038_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_7.Location = New System.Drawing.Point(587, 235)
        Me.chkDC001036_7.Name = "chkDC001036_7"
        Me.chkDC001036_7.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_7.TabIndex = 59
        Me.chkDC001036_7.Text = "L"
        Me.chkDC001036_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_6.Location = New System.Drawing.Point(342, 277)
        Me.chkDC001038_6.Name = "chkDC001038_6"
        Me.chkDC001038_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_6.TabIndex = 73
        Me.chkDC001038_6.Text = "G"
        Me.chkDC001038_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_6.Location = New System.Drawing.Point(552, 235)
        Me.chkDC001036_6.Name = "chkDC001036_6"
        Me.chkDC001036_6.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_6.TabIndex = 58
        Me.chkDC001036_6.Text = "G"
        Me.chkDC001036_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_5.Location = New System.Drawing.Point(307, 277)
        Me.chkDC001038_5.Name = "chkDC001038_5"
        Me.chkDC001038_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_5.TabIndex = 72
        Me.chkDC001038_5.Text = "M"
        Me.chkDC001038_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_5.Location = New System.Drawing.Point(517, 235)
        Me.chkDC001036_5.Name = "chkDC001036_5"
        Me.chkDC001036_5.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_5.TabIndex = 57
        Me.chkDC001036_5.Text = "M"
        Me.chkDC001036_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_4.Location = New System.Drawing.Point(272, 277)
        Me.chkDC001038_4.Name = "chkDC001038_4"
        Me.chkDC001038_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_4.TabIndex = 71
        Me.chkDC001038_4.Text = "A"
        Me.chkDC001038_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_4.Location = New System.Drawing.Point(482, 235)
        Me.chkDC001036_4.Name = "chkDC001036_4"
        Me.chkDC001036_4.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_4.TabIndex = 56
        Me.chkDC001036_4.Text = "A"
        Me.chkDC001036_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_3.Location = New System.Drawing.Point(238, 277)
        Me.chkDC001038_3.Name = "chkDC001038_3"
        Me.chkDC001038_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_3.TabIndex = 70
        Me.chkDC001038_3.Text = "M"
        Me.chkDC001038_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_3.Location = New System.Drawing.Point(448, 235)
        Me.chkDC001036_3.Name = "chkDC001036_3"
        Me.chkDC001036_3.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_3.TabIndex = 55
        Me.chkDC001036_3.Text = "M"
        Me.chkDC001036_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_2.Location = New System.Drawing.Point(205, 277)
        Me.chkDC001038_2.Name = "chkDC001038_2"
        Me.chkDC001038_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_2.TabIndex = 69
        Me.chkDC001038_2.Text = "F"
        Me.chkDC001038_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_2.Location = New System.Drawing.Point(415, 235)
        Me.chkDC001036_2.Name = "chkDC001036_2"
        Me.chkDC001036_2.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_2.TabIndex = 54
        Me.chkDC001036_2.Text = "F"
        Me.chkDC001036_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001038_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001038_1.Location = New System.Drawing.Point(172, 276)
        Me.chkDC001038_1.Name = "chkDC001038_1"
        Me.chkDC001038_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001038_1.TabIndex = 68
        Me.chkDC001038_1.Text = "G"
        Me.chkDC001038_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001036_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001036_1.Location = New System.Drawing.Point(382, 234)
        Me.chkDC001036_1.Name = "chkDC001036_1"
        Me.chkDC001036_1.Size = New System.Drawing.Size(28, 20)
        Me.chkDC001036_1.TabIndex = 53
        Me.chkDC001036_1.Text = "G"
        Me.chkDC001036_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(328, 216)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(51, 16)
        Me.Label244.TabIndex = 50
        Me.Label244.Text = "35 - Tutti"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label672.BackColor = System.Drawing.Color.Transparent
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.Location = New System.Drawing.Point(172, 258)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(404, 16)
        Me.Label672.TabIndex = 67
        Me.Label672.Text = "38 - Periodi retributivi soggetto denuncia"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(517, 216)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 16)
        Me.Label245.TabIndex = 52
        Me.Label245.Text = "36 - Tutti con l’esclusione di"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkDC001035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001035.Location = New System.Drawing.Point(345, 235)
        Me.chkDC001035.Name = "chkDC001035"
        Me.chkDC001035.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001035.TabIndex = 51
        Me.chkDC001035.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(320, 203)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(505, 13)
        Me.Label246.TabIndex = 49
        Me.Label246.Text = "                         MESI PER I QUALI È STATA PRESENTATA LA DENUNCIA Uniemens"& _
            "                         "
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox36.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox36.Controls.Add(Me.Label662)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001050)
        Me.UiGroupBox36.Controls.Add(Me.Label661)
        Me.UiGroupBox36.Controls.Add(Me.cmbDC001049)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001046)
        Me.UiGroupBox36.Controls.Add(Me.Label239)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001045)
        Me.UiGroupBox36.Controls.Add(Me.Label230)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001044)
        Me.UiGroupBox36.Controls.Add(Me.Label234)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001043)
        Me.UiGroupBox36.Controls.Add(Me.Label238)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_12)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_11)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_10)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_9)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_8)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_7)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_6)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_5)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_4)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_3)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_2)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001048_1)
        Me.UiGroupBox36.Controls.Add(Me.Label227)
        Me.UiGroupBox36.Controls.Add(Me.Label228)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001047)
        Me.UiGroupBox36.Controls.Add(Me.Label229)
        Me.UiGroupBox36.Location = New System.Drawing.Point(9, 441)
        Me.UiGroupBox36.Name = "UiGroupBox36"
        Me.UiGroupBox36.Size = New System.Drawing.Size(831, 127)
        Me.UiGroupBox36.TabIndex = 2
        Me.UiGroupBox36.Text = "SEZIONE 3 INPS GESTIONE SEPARATA PARASUBORDINATI"
        Me.UiGroupBox36.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label662.AutoSize = True
        Me.Label662.Location = New System.Drawing.Point(652, 85)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(168, 13)
        Me.Label662.TabIndex = 26
        Me.Label662.Text = "50 - Codice fiscale PPAA/Azienda"
        Me.txtDC001050.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001050.Location = New System.Drawing.Point(655, 101)
        Me.txtDC001050.MaxLength = 16
        Me.txtDC001050.Name = "txtDC001050"
        Me.txtDC001050.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001050.TabIndex = 27
        Me.txtDC001050.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label661.BackColor = System.Drawing.Color.Transparent
        Me.Label661.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label661.Location = New System.Drawing.Point(582, 71)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(62, 27)
        Me.Label661.TabIndex = 24
        Me.Label661.Text = "49 - Tipo rapporto"
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmbDC001049.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem649.FormatStyle.Alpha = 0
        UIComboBoxItem649.IsSeparator = False
        UIComboBoxItem649.Text = ""
        UIComboBoxItem649.Value = ""
        UIComboBoxItem650.FormatStyle.Alpha = 0
        UIComboBoxItem650.IsSeparator = False
        UIComboBoxItem650.Text = "1A"
        UIComboBoxItem650.Value = "1A"
        UIComboBoxItem651.FormatStyle.Alpha = 0
        UIComboBoxItem651.IsSeparator = False
        UIComboBoxItem651.Text = "1E"
        UIComboBoxItem651.Value = "1E"
        UIComboBoxItem652.FormatStyle.Alpha = 0
        UIComboBoxItem652.IsSeparator = False
        UIComboBoxItem652.Text = "1B"
        UIComboBoxItem652.Value = "1B"
        UIComboBoxItem653.FormatStyle.Alpha = 0
        UIComboBoxItem653.IsSeparator = False
        UIComboBoxItem653.Text = "1C"
        UIComboBoxItem653.Value = "1C"
        UIComboBoxItem654.FormatStyle.Alpha = 0
        UIComboBoxItem654.IsSeparator = False
        UIComboBoxItem654.Text = "1D"
        UIComboBoxItem654.Value = "1D"
        UIComboBoxItem655.FormatStyle.Alpha = 0
        UIComboBoxItem655.IsSeparator = False
        UIComboBoxItem655.Text = "02"
        UIComboBoxItem655.Value = "02"
        UIComboBoxItem656.FormatStyle.Alpha = 0
        UIComboBoxItem656.IsSeparator = False
        UIComboBoxItem656.Text = "03"
        UIComboBoxItem656.Value = "03"
        UIComboBoxItem657.FormatStyle.Alpha = 0
        UIComboBoxItem657.IsSeparator = False
        UIComboBoxItem657.Text = "04"
        UIComboBoxItem657.Value = "04"
        UIComboBoxItem658.FormatStyle.Alpha = 0
        UIComboBoxItem658.IsSeparator = False
        UIComboBoxItem658.Text = "05"
        UIComboBoxItem658.Value = "05"
        UIComboBoxItem659.FormatStyle.Alpha = 0
        UIComboBoxItem659.IsSeparator = False
        UIComboBoxItem659.Text = "06"
        UIComboBoxItem659.Value = "06"
        UIComboBoxItem660.FormatStyle.Alpha = 0
        UIComboBoxItem660.IsSeparator = False
        UIComboBoxItem660.Text = "07"
        UIComboBoxItem660.Value = "07"
        UIComboBoxItem661.FormatStyle.Alpha = 0
        UIComboBoxItem661.IsSeparator = False
        UIComboBoxItem661.Text = "09"
        UIComboBoxItem661.Value = "09"
        UIComboBoxItem662.FormatStyle.Alpha = 0
        UIComboBoxItem662.IsSeparator = False
        UIComboBoxItem662.Text = "11"
        UIComboBoxItem662.Value = "11"
        UIComboBoxItem663.FormatStyle.Alpha = 0
        UIComboBoxItem663.IsSeparator = False
        UIComboBoxItem663.Text = "14"
        UIComboBoxItem663.Value = "14"
        UIComboBoxItem664.FormatStyle.Alpha = 0
        UIComboBoxItem664.IsSeparator = False
        UIComboBoxItem664.Text = "17"
        UIComboBoxItem664.Value = "17"
        UIComboBoxItem665.FormatStyle.Alpha = 0
        UIComboBoxItem665.IsSeparator = False
        UIComboBoxItem665.Text = "18"
        UIComboBoxItem665.Value = "18"
        UIComboBoxItem666.FormatStyle.Alpha = 0
        UIComboBoxItem666.IsSeparator = False
        UIComboBoxItem666.Text = "98"
        UIComboBoxItem666.Value = "98"
        UIComboBoxItem667.FormatStyle.Alpha = 0
        UIComboBoxItem667.IsSeparator = False
        UIComboBoxItem667.Text = "99"
        UIComboBoxItem667.Value = "99"
        Me.cmbDC001049.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem649, UIComboBoxItem650, UIComboBoxItem651, UIComboBoxItem652, UIComboBoxItem653, UIComboBoxItem654, UIComboBoxItem655, UIComboBoxItem656, UIComboBoxItem657, UIComboBoxItem658, UIComboBoxItem659, UIComboBoxItem660, UIComboBoxItem661, UIComboBoxItem662, UIComboBoxItem663, UIComboBoxItem664, UIComboBoxItem665, UIComboBoxItem666, UIComboBoxItem667})
        Me.cmbDC001049.Location = New System.Drawing.Point(583, 101)
        Me.cmbDC001049.Name = "cmbDC001049"
        Me.cmbDC001049.Size = New System.Drawing.Size(49, 20)
        Me.cmbDC001049.TabIndex = 25
        Me.cmbDC001049.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.txtDC001046.DecimalDigits = 2
        Me.txtDC001046.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001046.Location = New System.Drawing.Point(474, 46)
        Me.txtDC001046.Name = "txtDC001046"
        Me.txtDC001046.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001046.TabIndex = 7
        Me.txtDC001046.Text = "0,00"
        Me.txtDC001046.Value = 0.0R
        Me.txtDC001046.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001046.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(471, 16)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(152, 27)
        Me.Label239.TabIndex = 6
        Me.Label239.Text = "46 - Contributi versati"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDC001045.DecimalDigits = 2
        Me.txtDC001045.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001045.Location = New System.Drawing.Point(319, 46)
        Me.txtDC001045.Name = "txtDC001045"
        Me.txtDC001045.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001045.TabIndex = 5
        Me.txtDC001045.Text = "0,00"
        Me.txtDC001045.Value = 0.0R
        Me.txtDC001045.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001045.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(316, 16)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(152, 27)
        Me.Label230.TabIndex = 4
        Me.Label230.Text = "45 - Contributi a carico del lavoratore"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDC001044.DecimalDigits = 2
        Me.txtDC001044.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001044.Location = New System.Drawing.Point(164, 46)
        Me.txtDC001044.Name = "txtDC001044"
        Me.txtDC001044.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001044.TabIndex = 3
        Me.txtDC001044.Text = "0,00"
        Me.txtDC001044.Value = 0.0R
        Me.txtDC001044.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001044.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(161, 16)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(152, 27)
        Me.Label234.TabIndex = 2
        Me.Label234.Text = "44 - Contributi dovuti"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDC001043.DecimalDigits = 2
        Me.txtDC001043.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001043.Location = New System.Drawing.Point(9, 46)
        Me.txtDC001043.Name = "txtDC001043"
        Me.txtDC001043.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001043.TabIndex = 1
        Me.txtDC001043.Text = "0,00"
        Me.txtDC001043.Value = 0.0R
        Me.txtDC001043.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDC001043.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(6, 16)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(152, 27)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "43 - Compensi corrisposti al parasubordinato"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkDC001048_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_12.Location = New System.Drawing.Point(518, 101)
        Me.chkDC001048_12.Name = "chkDC001048_12"
        Me.chkDC001048_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_12.TabIndex = 22
        Me.chkDC001048_12.Text = "D"
        Me.chkDC001048_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_11.Location = New System.Drawing.Point(478, 101)
        Me.chkDC001048_11.Name = "chkDC001048_11"
        Me.chkDC001048_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_11.TabIndex = 21
        Me.chkDC001048_11.Text = "N"
        Me.chkDC001048_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_10.Location = New System.Drawing.Point(438, 101)
        Me.chkDC001048_10.Name = "chkDC001048_10"
        Me.chkDC001048_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_10.TabIndex = 20
        Me.chkDC001048_10.Text = "O"
        Me.chkDC001048_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_9.Location = New System.Drawing.Point(402, 101)
        Me.chkDC001048_9.Name = "chkDC001048_9"
        Me.chkDC001048_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_9.TabIndex = 19
        Me.chkDC001048_9.Text = "S"
        Me.chkDC001048_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_8.Location = New System.Drawing.Point(362, 101)
        Me.chkDC001048_8.Name = "chkDC001048_8"
        Me.chkDC001048_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_8.TabIndex = 18
        Me.chkDC001048_8.Text = "A"
        Me.chkDC001048_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_7.Location = New System.Drawing.Point(322, 101)
        Me.chkDC001048_7.Name = "chkDC001048_7"
        Me.chkDC001048_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_7.TabIndex = 17
        Me.chkDC001048_7.Text = "L"
        Me.chkDC001048_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_6.Location = New System.Drawing.Point(282, 101)
        Me.chkDC001048_6.Name = "chkDC001048_6"
        Me.chkDC001048_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_6.TabIndex = 16
        Me.chkDC001048_6.Text = "G"
        Me.chkDC001048_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_5.Location = New System.Drawing.Point(242, 101)
        Me.chkDC001048_5.Name = "chkDC001048_5"
        Me.chkDC001048_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_5.TabIndex = 15
        Me.chkDC001048_5.Text = "M"
        Me.chkDC001048_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_4.Location = New System.Drawing.Point(202, 101)
        Me.chkDC001048_4.Name = "chkDC001048_4"
        Me.chkDC001048_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_4.TabIndex = 14
        Me.chkDC001048_4.Text = "A"
        Me.chkDC001048_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_3.Location = New System.Drawing.Point(162, 101)
        Me.chkDC001048_3.Name = "chkDC001048_3"
        Me.chkDC001048_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_3.TabIndex = 13
        Me.chkDC001048_3.Text = "M"
        Me.chkDC001048_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_2.Location = New System.Drawing.Point(122, 101)
        Me.chkDC001048_2.Name = "chkDC001048_2"
        Me.chkDC001048_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_2.TabIndex = 12
        Me.chkDC001048_2.Text = "F"
        Me.chkDC001048_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001048_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001048_1.Location = New System.Drawing.Point(82, 101)
        Me.chkDC001048_1.Name = "chkDC001048_1"
        Me.chkDC001048_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001048_1.TabIndex = 11
        Me.chkDC001048_1.Text = "G"
        Me.chkDC001048_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(7, 82)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(51, 16)
        Me.Label227.TabIndex = 9
        Me.Label227.Text = "47 - Tutti"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(244, 82)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(152, 16)
        Me.Label228.TabIndex = 23
        Me.Label228.Text = "48 - Tutti con l’esclusione di"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkDC001047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001047.Location = New System.Drawing.Point(24, 101)
        Me.chkDC001047.Name = "chkDC001047"
        Me.chkDC001047.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001047.TabIndex = 10
        Me.chkDC001047.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(7, 69)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(545, 13)
        Me.Label229.TabIndex = 8
        Me.Label229.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DEN" & _
            "UNCIA Uniemens                                        "
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_12)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_11)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_10)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_9)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_8)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_7)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_6)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_5)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_4)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_3)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_2)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_1)
        Me.UiGroupBox35.Controls.Add(Me.Label226)
        Me.UiGroupBox35.Controls.Add(Me.Label225)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001007)
        Me.UiGroupBox35.Controls.Add(Me.Label224)
        Me.UiGroupBox35.Location = New System.Drawing.Point(9, 19)
        Me.UiGroupBox35.Name = "UiGroupBox35"
        Me.UiGroupBox35.Size = New System.Drawing.Size(831, 76)
        Me.UiGroupBox35.TabIndex = 0
        Me.UiGroupBox35.Text = "SEZIONE 1 LAVORATORI SUBORDINATI"
        Me.UiGroupBox35.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.chkDC001008_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_12.Location = New System.Drawing.Point(791, 48)
        Me.chkDC001008_12.Name = "chkDC001008_12"
        Me.chkDC001008_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_12.TabIndex = 15
        Me.chkDC001008_12.Text = "D"
        Me.chkDC001008_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_11.Location = New System.Drawing.Point(751, 48)
        Me.chkDC001008_11.Name = "chkDC001008_11"
        Me.chkDC001008_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_11.TabIndex = 14
        Me.chkDC001008_11.Text = "N"
        Me.chkDC001008_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_10.Location = New System.Drawing.Point(711, 48)
        Me.chkDC001008_10.Name = "chkDC001008_10"
        Me.chkDC001008_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_10.TabIndex = 13
        Me.chkDC001008_10.Text = "O"
        Me.chkDC001008_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_9.Location = New System.Drawing.Point(675, 48)
        Me.chkDC001008_9.Name = "chkDC001008_9"
        Me.chkDC001008_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_9.TabIndex = 12
        Me.chkDC001008_9.Text = "S"
        Me.chkDC001008_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_8.Location = New System.Drawing.Point(635, 48)
        Me.chkDC001008_8.Name = "chkDC001008_8"
        Me.chkDC001008_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_8.TabIndex = 11
        Me.chkDC001008_8.Text = "A"
        Me.chkDC001008_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_7.Location = New System.Drawing.Point(595, 48)
        Me.chkDC001008_7.Name = "chkDC001008_7"
        Me.chkDC001008_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_7.TabIndex = 10
        Me.chkDC001008_7.Text = "L"
        Me.chkDC001008_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_6.Location = New System.Drawing.Point(555, 48)
        Me.chkDC001008_6.Name = "chkDC001008_6"
        Me.chkDC001008_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_6.TabIndex = 9
        Me.chkDC001008_6.Text = "G"
        Me.chkDC001008_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_5.Location = New System.Drawing.Point(515, 48)
        Me.chkDC001008_5.Name = "chkDC001008_5"
        Me.chkDC001008_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_5.TabIndex = 8
        Me.chkDC001008_5.Text = "M"
        Me.chkDC001008_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_4.Location = New System.Drawing.Point(475, 48)
        Me.chkDC001008_4.Name = "chkDC001008_4"
        Me.chkDC001008_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_4.TabIndex = 7
        Me.chkDC001008_4.Text = "A"
        Me.chkDC001008_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_3.Location = New System.Drawing.Point(435, 48)
        Me.chkDC001008_3.Name = "chkDC001008_3"
        Me.chkDC001008_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_3.TabIndex = 6
        Me.chkDC001008_3.Text = "M"
        Me.chkDC001008_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_2.Location = New System.Drawing.Point(395, 48)
        Me.chkDC001008_2.Name = "chkDC001008_2"
        Me.chkDC001008_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_2.TabIndex = 5
        Me.chkDC001008_2.Text = "F"
        Me.chkDC001008_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.chkDC001008_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_1.Location = New System.Drawing.Point(355, 48)
        Me.chkDC001008_1.Name = "chkDC001008_1"
        Me.chkDC001008_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_1.TabIndex = 4
        Me.chkDC001008_1.Text = "G"
        Me.chkDC001008_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(280, 29)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(51, 16)
        Me.Label226.TabIndex = 1
        Me.Label226.Text = "7 - Tutti"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(517, 29)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(152, 16)
        Me.Label225.TabIndex = 3
        Me.Label225.Text = "8 - Tutti con l’esclusione di"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkDC001007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001007.Location = New System.Drawing.Point(297, 48)
        Me.chkDC001007.Name = "chkDC001007"
        Me.chkDC001007.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001007.TabIndex = 2
        Me.chkDC001007.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(280, 16)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(545, 13)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "                                        MESI PER I QUALI È STATA PRESENTATA LA DEN" & _
            "UNCIA Uniemens                                        "
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UiGroupBox26.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox26.Controls.Add(Me.txtDC001006)
        Me.UiGroupBox26.Controls.Add(Me.Label223)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001005)
        Me.UiGroupBox26.Controls.Add(Me.Label222)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001004)
        Me.UiGroupBox26.Controls.Add(Me.Label221)
        Me.UiGroupBox26.Controls.Add(Me.chkDC001003)
        Me.UiGroupBox26.Controls.Add(Me.chkDC001002)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001001)
        Me.UiGroupBox26.Controls.Add(Me.Label220)
        Me.UiGroupBox26.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox26.Name = "UiGroupBox26"
        Me.UiGroupBox26.Size = New System.Drawing.Size(846, 51)
        Me.UiGroupBox26.TabIndex = 0
    End Sub

End Class
