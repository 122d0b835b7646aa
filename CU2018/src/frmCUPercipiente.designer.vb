Partial Class frmCU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim CmbItem221 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem222 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem223 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem224 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem225 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem226 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem227 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem228 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem229 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem230 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem231 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem232 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem233 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem234 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem235 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem236 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem237 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem238 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem239 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem240 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem241 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem242 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem243 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem244 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem245 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem246 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem247 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem248 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem249 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem250 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim CmbItem251 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        
        Me.UiGroupBox33.Controls.Add(Me.txtDB602A07)
        Me.UiGroupBox33.Controls.Add(Me.udDB609006)
        Me.UiGroupBox33.Controls.Add(Me.udDB608006)
        Me.UiGroupBox33.Controls.Add(Me.udDB607006)
        Me.UiGroupBox33.Controls.Add(Me.udDB606006)
        Me.UiGroupBox33.Controls.Add(Me.udDB605006)
        Me.UiGroupBox33.Controls.Add(Me.udDB604006)
        Me.UiGroupBox33.Controls.Add(Me.udDB602005)
        Me.UiGroupBox33.Controls.Add(Me.udDB602006)
        Me.UiGroupBox33.Controls.Add(Me.udDB603006)
        Me.UiGroupBox33.Controls.Add(Me.udDB609005)
        Me.UiGroupBox33.Controls.Add(Me.udDB608005)
        Me.UiGroupBox33.Controls.Add(Me.udDB607005)
        Me.UiGroupBox33.Controls.Add(Me.udDB606005)
        Me.UiGroupBox33.Controls.Add(Me.udDB605005)
        Me.UiGroupBox33.Controls.Add(Me.udDB604005)
        Me.UiGroupBox33.Controls.Add(Me.udDB603005)
        Me.UiGroupBox33.Controls.Add(Me.udDB601005)
        Me.UiGroupBox33.Controls.Add(Me.Label235)
        Me.UiGroupBox33.Controls.Add(Me.Label233)
        Me.UiGroupBox33.Controls.Add(Me.txtDB609004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB608004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB607004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB606004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB605004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB604004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB603004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB602004)
        Me.UiGroupBox33.Controls.Add(Me.Label232)
        Me.UiGroupBox33.Controls.Add(Me.txtDB601004)
        Me.UiGroupBox33.Controls.Add(Me.Label231)
        Me.UiGroupBox33.Controls.Add(Me.chkDB601001)
        Me.UiGroupBox33.Controls.Add(Me.Label219)
        Me.UiGroupBox33.Controls.Add(Me.Label218)
        Me.UiGroupBox33.Controls.Add(Me.Label217)
        Me.UiGroupBox33.Controls.Add(Me.Label216)
        Me.UiGroupBox33.Controls.Add(Me.Label215)
        Me.UiGroupBox33.Controls.Add(Me.Label214)
        Me.UiGroupBox33.Controls.Add(Me.Label213)
        Me.UiGroupBox33.Controls.Add(Me.Label212)
        Me.UiGroupBox33.Controls.Add(Me.Label211)
        Me.UiGroupBox33.Controls.Add(Me.Label210)
        Me.UiGroupBox33.Controls.Add(Me.Label209)
        Me.UiGroupBox33.Location = New System.Drawing.Point(3, 74)
        Me.UiGroupBox33.Name = "UiGroupBox33"
        Me.UiGroupBox33.Size = New System.Drawing.Size(848, 314)
        Me.UiGroupBox33.TabIndex = 1
        Me.UiGroupBox33.Text = "DATI RELATIVI AL CONIUGE E AI FAMILIARI A CARICO"
        Me.UiGroupBox33.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB610001
        '
        Me.txtDB610001.DecimalDigits = 3
        Me.txtDB610001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB610001.Location = New System.Drawing.Point(463, 282)
        Me.txtDB610001.Name = "txtDB610001"
        Me.txtDB610001.Size = New System.Drawing.Size(48, 20)
        Me.txtDB610001.TabIndex = 76
        Me.txtDB610001.Text = "0,000"
        Me.txtDB610001.Value = 0.0R
        Me.txtDB610001.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB610001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDB609B07
        '
        Me.chkDB609B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB609B07.Location = New System.Drawing.Point(517, 252)
        Me.chkDB609B07.Name = "chkDB609B07"
        Me.chkDB609B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB609B07.TabIndex = 73
        Me.chkDB609B07.Text = "Coniuge mancante"
        Me.chkDB609B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB608B07
        '
        Me.chkDB608B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB608B07.Location = New System.Drawing.Point(517, 226)
        Me.chkDB608B07.Name = "chkDB608B07"
        Me.chkDB608B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB608B07.TabIndex = 65
        Me.chkDB608B07.Text = "Coniuge mancante"
        Me.chkDB608B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB607B07
        '
        Me.chkDB607B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB607B07.Location = New System.Drawing.Point(517, 200)
        Me.chkDB607B07.Name = "chkDB607B07"
        Me.chkDB607B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB607B07.TabIndex = 57
        Me.chkDB607B07.Text = "Coniuge mancante"
        Me.chkDB607B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB606B07
        '
        Me.chkDB606B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB606B07.Location = New System.Drawing.Point(517, 174)
        Me.chkDB606B07.Name = "chkDB606B07"
        Me.chkDB606B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB606B07.TabIndex = 49
        Me.chkDB606B07.Text = "Coniuge mancante"
        Me.chkDB606B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB605B07
        '
        Me.chkDB605B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB605B07.Location = New System.Drawing.Point(517, 150)
        Me.chkDB605B07.Name = "chkDB605B07"
        Me.chkDB605B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB605B07.TabIndex = 41
        Me.chkDB605B07.Text = "Coniuge mancante"
        Me.chkDB605B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB604B07
        '
        Me.chkDB604B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB604B07.Location = New System.Drawing.Point(517, 124)
        Me.chkDB604B07.Name = "chkDB604B07"
        Me.chkDB604B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB604B07.TabIndex = 33
        Me.chkDB604B07.Text = "Coniuge mancante"
        Me.chkDB604B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB603B07
        '
        Me.chkDB603B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB603B07.Location = New System.Drawing.Point(517, 96)
        Me.chkDB603B07.Name = "chkDB603B07"
        Me.chkDB603B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB603B07.TabIndex = 25
        Me.chkDB603B07.Text = "Coniuge mancante"
        Me.chkDB603B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB602B07
        '
        Me.chkDB602B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB602B07.Location = New System.Drawing.Point(517, 70)
        Me.chkDB602B07.Name = "chkDB602B07"
        Me.chkDB602B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB602B07.TabIndex = 17
        Me.chkDB602B07.Text = "Coniuge mancante"
        Me.chkDB602B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB609001
        '
        Me.cmbDB609001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem221.FormatStyle.Alpha = 0
        CmbItem221.IsSeparator = False
        CmbItem221.Text = ""
        CmbItem222.FormatStyle.Alpha = 0
        CmbItem222.IsSeparator = False
        CmbItem222.Text = "F"
        CmbItem222.Value = "F"
        CmbItem223.FormatStyle.Alpha = 0
        CmbItem223.IsSeparator = False
        CmbItem223.Text = "D"
        CmbItem223.Value = "D"
        CmbItem224.FormatStyle.Alpha = 0
        CmbItem224.IsSeparator = False
        CmbItem224.Text = "A"
        CmbItem224.Value = "A"
        Me.cmbDB609001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem221, CmbItem222, CmbItem223, CmbItem224})
        Me.cmbDB609001.Location = New System.Drawing.Point(48, 252)
        Me.cmbDB609001.Name = "cmbDB609001"
        Me.cmbDB609001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB609001.TabIndex = 67
        Me.cmbDB609001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB608001
        '
        Me.cmbDB608001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem225.FormatStyle.Alpha = 0
        CmbItem225.IsSeparator = False
        CmbItem225.Text = ""
        CmbItem226.FormatStyle.Alpha = 0
        CmbItem226.IsSeparator = False
        CmbItem226.Text = "F"
        CmbItem226.Value = "F"
        CmbItem227.FormatStyle.Alpha = 0
        CmbItem227.IsSeparator = False
        CmbItem227.Text = "D"
        CmbItem227.Value = "D"
        CmbItem228.FormatStyle.Alpha = 0
        CmbItem228.IsSeparator = False
        CmbItem228.Text = "A"
        CmbItem228.Value = "A"
        Me.cmbDB608001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem225, CmbItem226, CmbItem227, CmbItem228})
        Me.cmbDB608001.Location = New System.Drawing.Point(47, 226)
        Me.cmbDB608001.Name = "cmbDB608001"
        Me.cmbDB608001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB608001.TabIndex = 59
        Me.cmbDB608001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB607001
        '
        Me.cmbDB607001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem229.FormatStyle.Alpha = 0
        CmbItem229.IsSeparator = False
        CmbItem229.Text = ""
        CmbItem230.FormatStyle.Alpha = 0
        CmbItem230.IsSeparator = False
        CmbItem230.Text = "F"
        CmbItem230.Value = "F"
        CmbItem231.FormatStyle.Alpha = 0
        CmbItem231.IsSeparator = False
        CmbItem231.Text = "D"
        CmbItem231.Value = "D"
        CmbItem232.FormatStyle.Alpha = 0
        CmbItem232.IsSeparator = False
        CmbItem232.Text = "A"
        CmbItem232.Value = "A"
        Me.cmbDB607001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem229, CmbItem230, CmbItem231, CmbItem232})
        Me.cmbDB607001.Location = New System.Drawing.Point(48, 200)
        Me.cmbDB607001.Name = "cmbDB607001"
        Me.cmbDB607001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB607001.TabIndex = 51
        Me.cmbDB607001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB606001
        '
        Me.cmbDB606001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem233.FormatStyle.Alpha = 0
        CmbItem233.IsSeparator = False
        CmbItem233.Text = ""
        CmbItem234.FormatStyle.Alpha = 0
        CmbItem234.IsSeparator = False
        CmbItem234.Text = "F"
        CmbItem234.Value = "F"
        CmbItem235.FormatStyle.Alpha = 0
        CmbItem235.IsSeparator = False
        CmbItem235.Text = "D"
        CmbItem235.Value = "D"
        CmbItem236.FormatStyle.Alpha = 0
        CmbItem236.IsSeparator = False
        CmbItem236.Text = "A"
        CmbItem236.Value = "A"
        Me.cmbDB606001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem233, CmbItem234, CmbItem235, CmbItem236})
        Me.cmbDB606001.Location = New System.Drawing.Point(48, 174)
        Me.cmbDB606001.Name = "cmbDB606001"
        Me.cmbDB606001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB606001.TabIndex = 43
        Me.cmbDB606001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB605001
        '
        Me.cmbDB605001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem237.FormatStyle.Alpha = 0
        CmbItem237.IsSeparator = False
        CmbItem237.Text = ""
        CmbItem238.FormatStyle.Alpha = 0
        CmbItem238.IsSeparator = False
        CmbItem238.Text = "F"
        CmbItem238.Value = "F"
        CmbItem239.FormatStyle.Alpha = 0
        CmbItem239.IsSeparator = False
        CmbItem239.Text = "D"
        CmbItem239.Value = "D"
        CmbItem240.FormatStyle.Alpha = 0
        CmbItem240.IsSeparator = False
        CmbItem240.Text = "A"
        CmbItem240.Value = "A"
        Me.cmbDB605001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem237, CmbItem238, CmbItem239, CmbItem240})
        Me.cmbDB605001.Location = New System.Drawing.Point(48, 148)
        Me.cmbDB605001.Name = "cmbDB605001"
        Me.cmbDB605001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB605001.TabIndex = 35
        Me.cmbDB605001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB604001
        '
        Me.cmbDB604001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem241.FormatStyle.Alpha = 0
        CmbItem241.IsSeparator = False
        CmbItem241.Text = ""
        CmbItem242.FormatStyle.Alpha = 0
        CmbItem242.IsSeparator = False
        CmbItem242.Text = "F"
        CmbItem242.Value = "F"
        CmbItem243.FormatStyle.Alpha = 0
        CmbItem243.IsSeparator = False
        CmbItem243.Text = "D"
        CmbItem243.Value = "D"
        CmbItem244.FormatStyle.Alpha = 0
        CmbItem244.IsSeparator = False
        CmbItem244.Text = "A"
        CmbItem244.Value = "A"
        Me.cmbDB604001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem241, CmbItem242, CmbItem243, CmbItem244})
        Me.cmbDB604001.Location = New System.Drawing.Point(48, 122)
        Me.cmbDB604001.Name = "cmbDB604001"
        Me.cmbDB604001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB604001.TabIndex = 27
        Me.cmbDB604001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB603001
        '
        Me.cmbDB603001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem245.FormatStyle.Alpha = 0
        CmbItem245.IsSeparator = False
        CmbItem245.Text = ""
        CmbItem246.FormatStyle.Alpha = 0
        CmbItem246.IsSeparator = False
        CmbItem246.Text = "F"
        CmbItem246.Value = "F"
        CmbItem247.FormatStyle.Alpha = 0
        CmbItem247.IsSeparator = False
        CmbItem247.Text = "D"
        CmbItem247.Value = "D"
        CmbItem248.FormatStyle.Alpha = 0
        CmbItem248.IsSeparator = False
        CmbItem248.Text = "A"
        CmbItem248.Value = "A"
        Me.cmbDB603001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem245, CmbItem246, CmbItem247, CmbItem248})
        Me.cmbDB603001.Location = New System.Drawing.Point(48, 96)
        Me.cmbDB603001.Name = "cmbDB603001"
        Me.cmbDB603001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB603001.TabIndex = 19
        Me.cmbDB603001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB602001
        '
        Me.cmbDB602001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        CmbItem249.FormatStyle.Alpha = 0
        CmbItem249.IsSeparator = False
        CmbItem249.Text = ""
        CmbItem250.FormatStyle.Alpha = 0
        CmbItem250.IsSeparator = False
        CmbItem250.Text = "F"
        CmbItem250.Value = "F"
        CmbItem251.FormatStyle.Alpha = 0
        CmbItem251.IsSeparator = False
        CmbItem251.Text = "D"
        CmbItem251.Value = "D"
        Me.cmbDB602001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {CmbItem249, CmbItem250, CmbItem251})
        Me.cmbDB602001.Location = New System.Drawing.Point(48, 70)
        Me.cmbDB602001.Name = "cmbDB602001"
        Me.cmbDB602001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB602001.TabIndex = 10
        Me.cmbDB602001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB609008
        '
        Me.chkDB609008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB609008.Location = New System.Drawing.Point(676, 252)
        Me.chkDB609008.Name = "chkDB609008"
        Me.chkDB609008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB609008.TabIndex = 74
        Me.chkDB609008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB608008
        '
        Me.chkDB608008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB608008.Location = New System.Drawing.Point(676, 226)
        Me.chkDB608008.Name = "chkDB608008"
        Me.chkDB608008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB608008.TabIndex = 66
        Me.chkDB608008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB607008
        '
        Me.chkDB607008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB607008.Location = New System.Drawing.Point(676, 200)
        Me.chkDB607008.Name = "chkDB607008"
        Me.chkDB607008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB607008.TabIndex = 58
        Me.chkDB607008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB606008
        '
        Me.chkDB606008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB606008.Location = New System.Drawing.Point(676, 174)
        Me.chkDB606008.Name = "chkDB606008"
        Me.chkDB606008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB606008.TabIndex = 50
        Me.chkDB606008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB605008
        '
        Me.chkDB605008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB605008.Location = New System.Drawing.Point(676, 148)
        Me.chkDB605008.Name = "chkDB605008"
        Me.chkDB605008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB605008.TabIndex = 42
        Me.chkDB605008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB604008
        '
        Me.chkDB604008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB604008.Location = New System.Drawing.Point(676, 122)
        Me.chkDB604008.Name = "chkDB604008"
        Me.chkDB604008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB604008.TabIndex = 34
        Me.chkDB604008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB603008
        '
        Me.chkDB603008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB603008.Location = New System.Drawing.Point(676, 96)
        Me.chkDB603008.Name = "chkDB603008"
        Me.chkDB603008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB603008.TabIndex = 26
        Me.chkDB603008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(633, 15)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(92, 27)
        Me.Label237.TabIndex = 4
        Me.Label237.Text = "Detrazione 100% affidamento figli"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(434, 14)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(107, 27)
        Me.Label236.TabIndex = 3
        Me.Label236.Text = "Percentuale di detrazione spettante"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB602008
        '
        Me.chkDB602008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB602008.Location = New System.Drawing.Point(676, 70)
        Me.chkDB602008.Name = "chkDB602008"
        Me.chkDB602008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB602008.TabIndex = 18
        Me.chkDB602008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB609A07
        '
        Me.txtDB609A07.DecimalDigits = 3
        Me.txtDB609A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB609A07.Location = New System.Drawing.Point(463, 252)
        Me.txtDB609A07.Name = "txtDB609A07"
        Me.txtDB609A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB609A07.TabIndex = 72
        Me.txtDB609A07.Text = "0,000"
        Me.txtDB609A07.Value = 0.0R
        Me.txtDB609A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB609A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB608A07
        '
        Me.txtDB608A07.DecimalDigits = 3
        Me.txtDB608A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB608A07.Location = New System.Drawing.Point(463, 226)
        Me.txtDB608A07.Name = "txtDB608A07"
        Me.txtDB608A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB608A07.TabIndex = 64
        Me.txtDB608A07.Text = "0,000"
        Me.txtDB608A07.Value = 0.0R
        Me.txtDB608A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB608A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB607A07
        '
        Me.txtDB607A07.DecimalDigits = 3
        Me.txtDB607A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB607A07.Location = New System.Drawing.Point(463, 200)
        Me.txtDB607A07.Name = "txtDB607A07"
        Me.txtDB607A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB607A07.TabIndex = 56
        Me.txtDB607A07.Text = "0,000"
        Me.txtDB607A07.Value = 0.0R
        Me.txtDB607A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB607A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB606A07
        '
        Me.txtDB606A07.DecimalDigits = 3
        Me.txtDB606A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB606A07.Location = New System.Drawing.Point(463, 174)
        Me.txtDB606A07.Name = "txtDB606A07"
        Me.txtDB606A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB606A07.TabIndex = 48
        Me.txtDB606A07.Text = "0,000"
        Me.txtDB606A07.Value = 0.0R
        Me.txtDB606A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB606A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB605A07
        '
        Me.txtDB605A07.DecimalDigits = 3
        Me.txtDB605A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB605A07.Location = New System.Drawing.Point(463, 148)
        Me.txtDB605A07.Name = "txtDB605A07"
        Me.txtDB605A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB605A07.TabIndex = 40
        Me.txtDB605A07.Text = "0,000"
        Me.txtDB605A07.Value = 0.0R
        Me.txtDB605A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB605A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB604A07
        '
        Me.txtDB604A07.DecimalDigits = 3
        Me.txtDB604A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB604A07.Location = New System.Drawing.Point(463, 122)
        Me.txtDB604A07.Name = "txtDB604A07"
        Me.txtDB604A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB604A07.TabIndex = 32
        Me.txtDB604A07.Text = "0,000"
        Me.txtDB604A07.Value = 0.0R
        Me.txtDB604A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB604A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB603A07
        '
        Me.txtDB603A07.DecimalDigits = 3
        Me.txtDB603A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB603A07.Location = New System.Drawing.Point(463, 96)
        Me.txtDB603A07.Name = "txtDB603A07"
        Me.txtDB603A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB603A07.TabIndex = 24
        Me.txtDB603A07.Text = "0,000"
        Me.txtDB603A07.Value = 0.0R
        Me.txtDB603A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB603A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB602A07
        '
        Me.txtDB602A07.DecimalDigits = 3
        Me.txtDB602A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB602A07.Location = New System.Drawing.Point(463, 70)
        Me.txtDB602A07.Name = "txtDB602A07"
        Me.txtDB602A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB602A07.TabIndex = 16
        Me.txtDB602A07.Text = "0,000"
        Me.txtDB602A07.Value = 0.0R
        Me.txtDB602A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB602A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB609006
        '
        Me.udDB609006.Location = New System.Drawing.Point(384, 252)
        Me.udDB609006.Maximum = 12
        Me.udDB609006.Name = "udDB609006"
        Me.udDB609006.Size = New System.Drawing.Size(36, 20)
        Me.udDB609006.TabIndex = 71
        Me.udDB609006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB608006
        '
        Me.udDB608006.Location = New System.Drawing.Point(384, 226)
        Me.udDB608006.Maximum = 12
        Me.udDB608006.Name = "udDB608006"
        Me.udDB608006.Size = New System.Drawing.Size(36, 20)
        Me.udDB608006.TabIndex = 63
        Me.udDB608006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB607006
        '
        Me.udDB607006.Location = New System.Drawing.Point(384, 200)
        Me.udDB607006.Maximum = 12
        Me.udDB607006.Name = "udDB607006"
        Me.udDB607006.Size = New System.Drawing.Size(36, 20)
        Me.udDB607006.TabIndex = 55
        Me.udDB607006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB606006
        '
        Me.udDB606006.Location = New System.Drawing.Point(384, 174)
        Me.udDB606006.Maximum = 12
        Me.udDB606006.Name = "udDB606006"
        Me.udDB606006.Size = New System.Drawing.Size(36, 20)
        Me.udDB606006.TabIndex = 47
        Me.udDB606006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB605006
        '
        Me.udDB605006.Location = New System.Drawing.Point(384, 148)
        Me.udDB605006.Maximum = 12
        Me.udDB605006.Name = "udDB605006"
        Me.udDB605006.Size = New System.Drawing.Size(36, 20)
        Me.udDB605006.TabIndex = 39
        Me.udDB605006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB604006
        '
        Me.udDB604006.Location = New System.Drawing.Point(384, 122)
        Me.udDB604006.Maximum = 12
        Me.udDB604006.Name = "udDB604006"
        Me.udDB604006.Size = New System.Drawing.Size(36, 20)
        Me.udDB604006.TabIndex = 31
        Me.udDB604006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB602005
        '
        Me.udDB602005.Location = New System.Drawing.Point(328, 70)
        Me.udDB602005.Maximum = 12
        Me.udDB602005.Name = "udDB602005"
        Me.udDB602005.Size = New System.Drawing.Size(36, 20)
        Me.udDB602005.TabIndex = 14
        Me.udDB602005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB602006
        '
        Me.udDB602006.Location = New System.Drawing.Point(384, 70)
        Me.udDB602006.Maximum = 12
        Me.udDB602006.Name = "udDB602006"
        Me.udDB602006.Size = New System.Drawing.Size(36, 20)
        Me.udDB602006.TabIndex = 15
        Me.udDB602006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB603006
        '
        Me.udDB603006.Location = New System.Drawing.Point(384, 96)
        Me.udDB603006.Maximum = 12
        Me.udDB603006.Name = "udDB603006"
        Me.udDB603006.Size = New System.Drawing.Size(36, 20)
        Me.udDB603006.TabIndex = 23
        Me.udDB603006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB609005
        '
        Me.udDB609005.Location = New System.Drawing.Point(328, 252)
        Me.udDB609005.Maximum = 12
        Me.udDB609005.Name = "udDB609005"
        Me.udDB609005.Size = New System.Drawing.Size(36, 20)
        Me.udDB609005.TabIndex = 70
        Me.udDB609005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB608005
        '
        Me.udDB608005.Location = New System.Drawing.Point(328, 226)
        Me.udDB608005.Maximum = 12
        Me.udDB608005.Name = "udDB608005"
        Me.udDB608005.Size = New System.Drawing.Size(36, 20)
        Me.udDB608005.TabIndex = 62
        Me.udDB608005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB607005
        '
        Me.udDB607005.Location = New System.Drawing.Point(328, 200)
        Me.udDB607005.Maximum = 12
        Me.udDB607005.Name = "udDB607005"
        Me.udDB607005.Size = New System.Drawing.Size(36, 20)
        Me.udDB607005.TabIndex = 54
        Me.udDB607005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB606005
        '
        Me.udDB606005.Location = New System.Drawing.Point(328, 174)
        Me.udDB606005.Maximum = 12
        Me.udDB606005.Name = "udDB606005"
        Me.udDB606005.Size = New System.Drawing.Size(36, 20)
        Me.udDB606005.TabIndex = 46
        Me.udDB606005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB605005
        '
        Me.udDB605005.Location = New System.Drawing.Point(328, 148)
        Me.udDB605005.Maximum = 12
        Me.udDB605005.Name = "udDB605005"
        Me.udDB605005.Size = New System.Drawing.Size(36, 20)
        Me.udDB605005.TabIndex = 38
        Me.udDB605005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB604005
        '
        Me.udDB604005.Location = New System.Drawing.Point(328, 122)
        Me.udDB604005.Maximum = 12
        Me.udDB604005.Name = "udDB604005"
        Me.udDB604005.Size = New System.Drawing.Size(36, 20)
        Me.udDB604005.TabIndex = 30
        Me.udDB604005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB603005
        '
        Me.udDB603005.Location = New System.Drawing.Point(328, 96)
        Me.udDB603005.Maximum = 12
        Me.udDB603005.Name = "udDB603005"
        Me.udDB603005.Size = New System.Drawing.Size(36, 20)
        Me.udDB603005.TabIndex = 22
        Me.udDB603005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB601005
        '
        Me.udDB601005.Location = New System.Drawing.Point(328, 44)
        Me.udDB601005.Maximum = 12
        Me.udDB601005.Name = "udDB601005"
        Me.udDB601005.Size = New System.Drawing.Size(36, 20)
        Me.udDB601005.TabIndex = 9
        Me.udDB601005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(381, 16)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(47, 27)
        Me.Label235.TabIndex = 2
        Me.Label235.Text = "Minore di 3 anni"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(99, 74)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(57, 13)
        Me.Label233.TabIndex = 12
        Me.Label233.Text = "Primo figlio"
        '
        'txtDB609004
        '
        Me.txtDB609004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB609004.Location = New System.Drawing.Point(162, 252)
        Me.txtDB609004.MaxLength = 16
        Me.txtDB609004.Name = "txtDB609004"
        Me.txtDB609004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB609004.TabIndex = 69
        Me.txtDB609004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB608004
        '
        Me.txtDB608004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB608004.Location = New System.Drawing.Point(162, 226)
        Me.txtDB608004.MaxLength = 16
        Me.txtDB608004.Name = "txtDB608004"
        Me.txtDB608004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB608004.TabIndex = 61
        Me.txtDB608004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB607004
        '
        Me.txtDB607004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB607004.Location = New System.Drawing.Point(162, 200)
        Me.txtDB607004.MaxLength = 16
        Me.txtDB607004.Name = "txtDB607004"
        Me.txtDB607004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB607004.TabIndex = 53
        Me.txtDB607004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB606004
        '
        Me.txtDB606004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB606004.Location = New System.Drawing.Point(162, 174)
        Me.txtDB606004.MaxLength = 16
        Me.txtDB606004.Name = "txtDB606004"
        Me.txtDB606004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB606004.TabIndex = 45
        Me.txtDB606004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB605004
        '
        Me.txtDB605004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB605004.Location = New System.Drawing.Point(162, 148)
        Me.txtDB605004.MaxLength = 16
        Me.txtDB605004.Name = "txtDB605004"
        Me.txtDB605004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB605004.TabIndex = 37
        Me.txtDB605004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB604004
        '
        Me.txtDB604004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB604004.Location = New System.Drawing.Point(162, 122)
        Me.txtDB604004.MaxLength = 16
        Me.txtDB604004.Name = "txtDB604004"
        Me.txtDB604004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB604004.TabIndex = 29
        Me.txtDB604004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB603004
        '
        Me.txtDB603004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB603004.Location = New System.Drawing.Point(162, 96)
        Me.txtDB603004.MaxLength = 16
        Me.txtDB603004.Name = "txtDB603004"
        Me.txtDB603004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB603004.TabIndex = 21
        Me.txtDB603004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB602004
        '
        Me.txtDB602004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB602004.Location = New System.Drawing.Point(162, 70)
        Me.txtDB602004.MaxLength = 16
        Me.txtDB602004.Name = "txtDB602004"
        Me.txtDB602004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB602004.TabIndex = 13
        Me.txtDB602004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(328, 16)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(47, 27)
        Me.Label232.TabIndex = 1
        Me.Label232.Text = "N. Mesi carico"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB601004
        '
        Me.txtDB601004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB601004.Location = New System.Drawing.Point(162, 44)
        Me.txtDB601004.MaxLength = 16
        Me.txtDB601004.Name = "txtDB601004"
        Me.txtDB601004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB601004.TabIndex = 8
        Me.txtDB601004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(159, 28)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(73, 13)
        Me.Label231.TabIndex = 7
        Me.Label231.Text = "Codice fiscale"
        '
        'chkDB601001
        '
        Me.chkDB601001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB601001.Location = New System.Drawing.Point(48, 44)
        Me.chkDB601001.Name = "chkDB601001"
        Me.chkDB601001.Size = New System.Drawing.Size(90, 20)
        Me.chkDB601001.TabIndex = 5
        Me.chkDB601001.Text = "Coniuge"
        Me.chkDB601001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(27, 286)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(303, 13)
        Me.Label219.TabIndex = 75
        Me.Label219.Text = "10    Percentuale di detrazione spettante per famiglie numerose"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(26, 256)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(13, 13)
        Me.Label218.TabIndex = 68
        Me.Label218.Text = "9"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(28, 230)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(13, 13)
        Me.Label217.TabIndex = 60
        Me.Label217.Text = "8"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(28, 204)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(13, 13)
        Me.Label216.TabIndex = 52
        Me.Label216.Text = "7"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(28, 178)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(13, 13)
        Me.Label215.TabIndex = 44
        Me.Label215.Text = "6"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(26, 152)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(13, 13)
        Me.Label214.TabIndex = 36
        Me.Label214.Text = "5"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(26, 126)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(13, 13)
        Me.Label213.TabIndex = 28
        Me.Label213.Text = "4"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(28, 100)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(13, 13)
        Me.Label212.TabIndex = 20
        Me.Label212.Text = "3"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(26, 74)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(13, 13)
        Me.Label211.TabIndex = 11
        Me.Label211.Text = "2"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(27, 48)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(13, 13)
        Me.Label210.TabIndex = 6
        Me.Label210.Text = "1"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(26, 28)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(112, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "Relazione di parentela"
        '
        'UiTabPageG10
        '
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox34)
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox26)
        Me.UiTabPageG10.Key = "UiTabPageG10"
        Me.UiTabPageG10.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG10.Name = "UiTabPageG10"
        Me.UiTabPageG10.Size = New System.Drawing.Size(868, 637)
        Me.UiTabPageG10.TabStop = True
        Me.UiTabPageG10.Text = "DATI PREVIDENZIALI ED ASSISTENZIALI pag.10"
        '
        'UiGroupBox34
        '
        Me.UiGroupBox34.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox37)
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox36)
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox35)
        Me.UiGroupBox34.Location = New System.Drawing.Point(7, 54)
        Me.UiGroupBox34.Name = "UiGroupBox34"
        Me.UiGroupBox34.Size = New System.Drawing.Size(846, 581)
        Me.UiGroupBox34.TabIndex = 1
        Me.UiGroupBox34.Text = "INPS"
        Me.UiGroupBox34.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'UiGroupBox37
        '
        Me.UiGroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox37.Controls.Add(Me.Label698)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001041)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001042_2)
    End Sub
End Class
