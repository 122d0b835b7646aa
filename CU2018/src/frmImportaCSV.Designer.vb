<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportaCSV
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiStatusBarPanel1 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel2 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportaCSV))
        Me.chkIntestazioneSuPrimaRigaCSV = New Janus.Windows.EditControls.UICheckBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdGeneraFileEsempio = New Janus.Windows.EditControls.UIButton()
        Me.cmdImporta = New Janus.Windows.EditControls.UIButton()
        Me.SaveFileDialogCSV = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogCSV = New System.Windows.Forms.OpenFileDialog()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.optQuadroL = New Janus.Windows.EditControls.UIRadioButton()
        Me.optQuadroGNote = New Janus.Windows.EditControls.UIRadioButton()
        Me.optQuadroH = New Janus.Windows.EditControls.UIRadioButton()
        Me.optQuadroG = New Janus.Windows.EditControls.UIRadioButton()
        Me.UiStatusBar1 = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdSpecifiche = New Janus.Windows.EditControls.UIButton()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIntestazioneSuPrimaRigaCSV
        '
        Me.chkIntestazioneSuPrimaRigaCSV.Checked = True
        Me.chkIntestazioneSuPrimaRigaCSV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIntestazioneSuPrimaRigaCSV.Location = New System.Drawing.Point(448, 243)
        Me.chkIntestazioneSuPrimaRigaCSV.Name = "chkIntestazioneSuPrimaRigaCSV"
        Me.chkIntestazioneSuPrimaRigaCSV.Size = New System.Drawing.Size(196, 23)
        Me.chkIntestazioneSuPrimaRigaCSV.TabIndex = 6
        Me.chkIntestazioneSuPrimaRigaCSV.Text = "Escludi prima riga (Titoli dei campi)"
        Me.chkIntestazioneSuPrimaRigaCSV.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.Label3)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.Location = New System.Drawing.Point(12, 165)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(405, 73)
        Me.UiGroupBox2.TabIndex = 2
        Me.UiGroupBox2.Text = "N.B."
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(380, 43)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "I file da importare devono essere con estensione .CSV e i campi devono essere del" &
    "imitati dal punto e virgola (;), devono poi rispettare il numero di campi previ" &
    "sto da ogni quadro. "
        '
        'cmdGeneraFileEsempio
        '
        Me.cmdGeneraFileEsempio.Location = New System.Drawing.Point(12, 244)
        Me.cmdGeneraFileEsempio.Name = "cmdGeneraFileEsempio"
        Me.cmdGeneraFileEsempio.Size = New System.Drawing.Size(129, 23)
        Me.cmdGeneraFileEsempio.TabIndex = 3
        Me.cmdGeneraFileEsempio.Text = "&Genera file di esempio"
        Me.cmdGeneraFileEsempio.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdImporta
        '
        Me.cmdImporta.Location = New System.Drawing.Point(326, 244)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(116, 23)
        Me.cmdImporta.TabIndex = 5
        Me.cmdImporta.Text = "&Importa"
        Me.cmdImporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'SaveFileDialogCSV
        '
        Me.SaveFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'OpenFileDialogCSV
        '
        Me.OpenFileDialogCSV.Filter = "Testo delimitato (*.csv)|*.csv"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.optQuadroL)
        Me.UiGroupBox1.Controls.Add(Me.optQuadroGNote)
        Me.UiGroupBox1.Controls.Add(Me.optQuadroH)
        Me.UiGroupBox1.Controls.Add(Me.optQuadroG)
        Me.UiGroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(405, 148)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Quadri da importare"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'optQuadroL
        '
        Me.optQuadroL.AutoSize = True
        Me.optQuadroL.Location = New System.Drawing.Point(6, 115)
        Me.optQuadroL.Name = "optQuadroL"
        Me.optQuadroL.Size = New System.Drawing.Size(280, 17)
        Me.optQuadroL.TabIndex = 3
        Me.optQuadroL.Text = "Certificazione redditi - Locazioni brevi  (N. Campi = 104)"
        Me.optQuadroL.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optQuadroGNote
        '
        Me.optQuadroGNote.Location = New System.Drawing.Point(6, 42)
        Me.optQuadroGNote.Name = "optQuadroGNote"
        Me.optQuadroGNote.Size = New System.Drawing.Size(393, 31)
        Me.optQuadroGNote.TabIndex = 1
        Me.optQuadroGNote.Text = "Solo campo Annotazioni per Certificazione lavoro dipendente, assimilati e assiste" &
    "nza fiscale (N. Campi = 2)"
        Me.optQuadroGNote.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optQuadroH
        '
        Me.optQuadroH.AutoSize = True
        Me.optQuadroH.Location = New System.Drawing.Point(6, 87)
        Me.optQuadroH.Name = "optQuadroH"
        Me.optQuadroH.Size = New System.Drawing.Size(372, 17)
        Me.optQuadroH.TabIndex = 2
        Me.optQuadroH.Text = "Certificazione lavoro autonomo, provvigioni e redditi diversi (N. Campi = 88)"
        Me.optQuadroH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optQuadroG
        '
        Me.optQuadroG.AutoSize = True
        Me.optQuadroG.Checked = True
        Me.optQuadroG.Location = New System.Drawing.Point(6, 19)
        Me.optQuadroG.Name = "optQuadroG"
        Me.optQuadroG.Size = New System.Drawing.Size(395, 17)
        Me.optQuadroG.TabIndex = 0
        Me.optQuadroG.TabStop = True
        Me.optQuadroG.Text = "Certificazione lavoro dipendente, assimilati e assistenza fiscale (N. Campi = 643" &
    ")"
        Me.optQuadroG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiStatusBar1
        '
        Me.UiStatusBar1.Location = New System.Drawing.Point(0, 278)
        Me.UiStatusBar1.Name = "UiStatusBar1"
        UiStatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel1.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel1.Key = ""
        UiStatusBarPanel1.ProgressBarValue = 0
        UiStatusBarPanel1.Width = 641
        UiStatusBarPanel2.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel2.Key = ""
        UiStatusBarPanel2.PanelType = Janus.Windows.UI.StatusBar.StatusBarPanelType.ProgressBar
        UiStatusBarPanel2.ProgressBarValue = 0
        UiStatusBarPanel2.Visible = False
        Me.UiStatusBar1.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel1, UiStatusBarPanel2})
        Me.UiStatusBar1.Size = New System.Drawing.Size(647, 23)
        Me.UiStatusBar1.TabIndex = 7
        Me.UiStatusBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.Label1)
        Me.UiGroupBox6.Controls.Add(Me.Label10)
        Me.UiGroupBox6.Controls.Add(Me.Label9)
        Me.UiGroupBox6.Controls.Add(Me.Label5)
        Me.UiGroupBox6.Controls.Add(Me.Label8)
        Me.UiGroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox6.Location = New System.Drawing.Point(423, 12)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(221, 225)
        Me.UiGroupBox6.TabIndex = 1
        Me.UiGroupBox6.Text = "Legenda"
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Campi Si/No: Si=X "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 53)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Stati Esteri = XXX (indicare i codici presenti ""nell'Elenco dei Paesi e Territori " &
    "esteri""  del modello UNICO)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Importi = 999999,99"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(209, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Date = GG/MM/AAAAA, MM/AA e GG/MM"
        '
        'cmdSpecifiche
        '
        Me.cmdSpecifiche.Location = New System.Drawing.Point(147, 244)
        Me.cmdSpecifiche.Name = "cmdSpecifiche"
        Me.cmdSpecifiche.Size = New System.Drawing.Size(116, 23)
        Me.cmdSpecifiche.TabIndex = 4
        Me.cmdSpecifiche.Text = "&Specifiche tecniche"
        Me.cmdSpecifiche.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 43)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Il campo Annotazioni va compilato tra doppi apici (ex. ""Aaaa Aaaa"")"
        '
        'frmImportaCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(647, 301)
        Me.Controls.Add(Me.cmdSpecifiche)
        Me.Controls.Add(Me.UiGroupBox6)
        Me.Controls.Add(Me.UiStatusBar1)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.chkIntestazioneSuPrimaRigaCSV)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.cmdGeneraFileEsempio)
        Me.Controls.Add(Me.cmdImporta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import percipienti da file .CSV"
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents chkIntestazioneSuPrimaRigaCSV As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdGeneraFileEsempio As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdImporta As Janus.Windows.EditControls.UIButton
    Friend WithEvents SaveFileDialogCSV As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogCSV As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents optQuadroH As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optQuadroG As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents UiGroupBox6 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdSpecifiche As Janus.Windows.EditControls.UIButton
    Friend WithEvents optQuadroGNote As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optQuadroL As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
