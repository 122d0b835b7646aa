<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPreview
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
        Me.pnlComandi = New System.Windows.Forms.Panel()
        Me.cmdStampa = New System.Windows.Forms.Button()
        Me.cmdChiudi = New System.Windows.Forms.Button()
        Me.lblPagina = New System.Windows.Forms.Label()
        Me.udPagina = New System.Windows.Forms.NumericUpDown()
        Me.ppcAnteprima = New System.Windows.Forms.PrintPreviewControl()
        Me.pnlComandi.SuspendLayout()
        CType(Me.udPagina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlComandi
        '
        Me.pnlComandi.Controls.Add(Me.cmdStampa)
        Me.pnlComandi.Controls.Add(Me.cmdChiudi)
        Me.pnlComandi.Controls.Add(Me.lblPagina)
        Me.pnlComandi.Controls.Add(Me.udPagina)
        Me.pnlComandi.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlComandi.Location = New System.Drawing.Point(0, 0)
        Me.pnlComandi.Name = "pnlComandi"
        Me.pnlComandi.Size = New System.Drawing.Size(784, 35)
        Me.pnlComandi.TabIndex = 0
        '
        'cmdStampa
        '
        Me.cmdStampa.Location = New System.Drawing.Point(6, 6)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.Size = New System.Drawing.Size(91, 23)
        Me.cmdStampa.TabIndex = 0
        Me.cmdStampa.Text = "&Stampa"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Location = New System.Drawing.Point(103, 6)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(91, 23)
        Me.cmdChiudi.TabIndex = 1
        Me.cmdChiudi.Text = "&Chiudi"
        '
        'lblPagina
        '
        Me.lblPagina.AutoSize = True
        Me.lblPagina.Location = New System.Drawing.Point(214, 11)
        Me.lblPagina.Name = "lblPagina"
        Me.lblPagina.Size = New System.Drawing.Size(40, 13)
        Me.lblPagina.TabIndex = 2
        Me.lblPagina.Text = "Pagina"
        '
        'udPagina
        '
        Me.udPagina.Location = New System.Drawing.Point(260, 8)
        Me.udPagina.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.udPagina.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udPagina.Name = "udPagina"
        Me.udPagina.Size = New System.Drawing.Size(60, 20)
        Me.udPagina.TabIndex = 3
        Me.udPagina.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ppcAnteprima
        '
        Me.ppcAnteprima.AutoZoom = True
        Me.ppcAnteprima.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppcAnteprima.Location = New System.Drawing.Point(0, 35)
        Me.ppcAnteprima.Name = "ppcAnteprima"
        Me.ppcAnteprima.Size = New System.Drawing.Size(784, 526)
        Me.ppcAnteprima.TabIndex = 1
        '
        'frmPrintPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdChiudi
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.ppcAnteprima)
        Me.Controls.Add(Me.pnlComandi)
        Me.Name = "frmPrintPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anteprima di stampa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlComandi.ResumeLayout(False)
        Me.pnlComandi.PerformLayout()
        CType(Me.udPagina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlComandi As System.Windows.Forms.Panel
    Friend WithEvents cmdStampa As System.Windows.Forms.Button
    Friend WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents lblPagina As System.Windows.Forms.Label
    Friend WithEvents udPagina As System.Windows.Forms.NumericUpDown
    Friend WithEvents ppcAnteprima As System.Windows.Forms.PrintPreviewControl
End Class
