<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportAziendaAbaco
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblIstruzioni = New System.Windows.Forms.Label()
        Me.grdAziende = New System.Windows.Forms.DataGridView()
        Me.colImporta = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colCodice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDenominazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colComune = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdImporta = New System.Windows.Forms.Button()
        Me.cmdAnnulla = New System.Windows.Forms.Button()
        CType(Me.grdAziende, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblIstruzioni
        '
        Me.lblIstruzioni.Location = New System.Drawing.Point(12, 9)
        Me.lblIstruzioni.Name = "lblIstruzioni"
        Me.lblIstruzioni.Size = New System.Drawing.Size(660, 18)
        Me.lblIstruzioni.TabIndex = 0
        Me.lblIstruzioni.Text = "Selezionare le aziende da importare. Le aziende in grigio sono già presenti."
        '
        'grdAziende
        '
        Me.grdAziende.AllowUserToAddRows = False
        Me.grdAziende.AllowUserToDeleteRows = False
        Me.grdAziende.AllowUserToResizeRows = False
        Me.grdAziende.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAziende.BackgroundColor = System.Drawing.Color.White
        Me.grdAziende.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAziende.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colImporta, Me.colCodice, Me.colCF, Me.colDenominazione, Me.colComune})
        Me.grdAziende.Location = New System.Drawing.Point(12, 30)
        Me.grdAziende.MultiSelect = False
        Me.grdAziende.Name = "grdAziende"
        Me.grdAziende.RowHeadersVisible = False
        Me.grdAziende.Size = New System.Drawing.Size(660, 291)
        Me.grdAziende.TabIndex = 1
        '
        'colImporta
        '
        Me.colImporta.HeaderText = "Importa"
        Me.colImporta.Name = "colImporta"
        Me.colImporta.Width = 55
        '
        'colCodice
        '
        Me.colCodice.HeaderText = "Codice"
        Me.colCodice.Name = "colCodice"
        Me.colCodice.ReadOnly = True
        Me.colCodice.Width = 80
        '
        'colCF
        '
        Me.colCF.HeaderText = "Codice fiscale"
        Me.colCF.Name = "colCF"
        Me.colCF.ReadOnly = True
        Me.colCF.Width = 130
        '
        'colDenominazione
        '
        Me.colDenominazione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colDenominazione.HeaderText = "Denominazione"
        Me.colDenominazione.Name = "colDenominazione"
        Me.colDenominazione.ReadOnly = True
        '
        'colComune
        '
        Me.colComune.HeaderText = "Comune"
        Me.colComune.Name = "colComune"
        Me.colComune.ReadOnly = True
        Me.colComune.Width = 130
        '
        'cmdImporta
        '
        Me.cmdImporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImporta.Location = New System.Drawing.Point(12, 329)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(91, 23)
        Me.cmdImporta.TabIndex = 2
        Me.cmdImporta.Text = "&Importa"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.Location = New System.Drawing.Point(581, 329)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(91, 23)
        Me.cmdAnnulla.TabIndex = 3
        Me.cmdAnnulla.Text = "&Annulla"
        '
        'frmImportAziendaAbaco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdAnnulla
        Me.ClientSize = New System.Drawing.Size(684, 361)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdImporta)
        Me.Controls.Add(Me.grdAziende)
        Me.Controls.Add(Me.lblIstruzioni)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportAziendaAbaco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importazione aziende da Abaco Enterprise"
        CType(Me.grdAziende, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblIstruzioni As System.Windows.Forms.Label
    Friend WithEvents grdAziende As System.Windows.Forms.DataGridView
    Friend WithEvents colImporta As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colCodice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDenominazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colComune As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdImporta As System.Windows.Forms.Button
    Friend WithEvents cmdAnnulla As System.Windows.Forms.Button
End Class
