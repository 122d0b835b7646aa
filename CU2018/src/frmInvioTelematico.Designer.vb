<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvioTelematico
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
        Me.lblAzienda = New System.Windows.Forms.Label()
        Me.cmbAzienda = New System.Windows.Forms.ComboBox()
        Me.lblModelli = New System.Windows.Forms.Label()
        Me.lstModelli = New System.Windows.Forms.ListView()
        Me.colID = New System.Windows.Forms.ColumnHeader()
        Me.colTipoInvio = New System.Windows.Forms.ColumnHeader()
        Me.colDataCreazione = New System.Windows.Forms.ColumnHeader()
        Me.colInviato = New System.Windows.Forms.ColumnHeader()
        Me.lblPercorso = New System.Windows.Forms.Label()
        Me.txtPercorso = New System.Windows.Forms.TextBox()
        Me.cmdSfoglia = New System.Windows.Forms.Button()
        Me.cmdCreaFile = New System.Windows.Forms.Button()
        Me.cmdAnnulla = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'lblAzienda
        '
        Me.lblAzienda.AutoSize = True
        Me.lblAzienda.Location = New System.Drawing.Point(12, 15)
        Me.lblAzienda.Name = "lblAzienda"
        Me.lblAzienda.Size = New System.Drawing.Size(45, 13)
        Me.lblAzienda.TabIndex = 0
        Me.lblAzienda.Text = "Azienda"
        '
        'cmbAzienda
        '
        Me.cmbAzienda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAzienda.Location = New System.Drawing.Point(100, 12)
        Me.cmbAzienda.Name = "cmbAzienda"
        Me.cmbAzienda.Size = New System.Drawing.Size(400, 21)
        Me.cmbAzienda.TabIndex = 1
        '
        'lblModelli
        '
        Me.lblModelli.AutoSize = True
        Me.lblModelli.Location = New System.Drawing.Point(12, 45)
        Me.lblModelli.Name = "lblModelli"
        Me.lblModelli.Size = New System.Drawing.Size(41, 13)
        Me.lblModelli.TabIndex = 2
        Me.lblModelli.Text = "Modelli"
        '
        'lstModelli
        '
        Me.lstModelli.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colID, Me.colTipoInvio, Me.colDataCreazione, Me.colInviato})
        Me.lstModelli.FullRowSelect = True
        Me.lstModelli.HideSelection = False
        Me.lstModelli.Location = New System.Drawing.Point(100, 45)
        Me.lstModelli.MultiSelect = False
        Me.lstModelli.Name = "lstModelli"
        Me.lstModelli.Size = New System.Drawing.Size(400, 150)
        Me.lstModelli.TabIndex = 3
        Me.lstModelli.View = System.Windows.Forms.View.Details
        '
        'colID
        '
        Me.colID.Text = "ID"
        Me.colID.Width = 50
        '
        'colTipoInvio
        '
        Me.colTipoInvio.Text = "Tipo invio"
        Me.colTipoInvio.Width = 160
        '
        'colDataCreazione
        '
        Me.colDataCreazione.Text = "Data creazione"
        Me.colDataCreazione.Width = 100
        '
        'colInviato
        '
        Me.colInviato.Text = "Inviato"
        Me.colInviato.Width = 60
        '
        'lblPercorso
        '
        Me.lblPercorso.AutoSize = True
        Me.lblPercorso.Location = New System.Drawing.Point(12, 210)
        Me.lblPercorso.Name = "lblPercorso"
        Me.lblPercorso.Size = New System.Drawing.Size(79, 13)
        Me.lblPercorso.TabIndex = 4
        Me.lblPercorso.Text = "File telematico"
        '
        'txtPercorso
        '
        Me.txtPercorso.Location = New System.Drawing.Point(100, 207)
        Me.txtPercorso.Name = "txtPercorso"
        Me.txtPercorso.Size = New System.Drawing.Size(364, 20)
        Me.txtPercorso.TabIndex = 5
        '
        'cmdSfoglia
        '
        Me.cmdSfoglia.Location = New System.Drawing.Point(470, 205)
        Me.cmdSfoglia.Name = "cmdSfoglia"
        Me.cmdSfoglia.Size = New System.Drawing.Size(30, 23)
        Me.cmdSfoglia.TabIndex = 6
        Me.cmdSfoglia.Text = "..."
        '
        'cmdCreaFile
        '
        Me.cmdCreaFile.Location = New System.Drawing.Point(100, 245)
        Me.cmdCreaFile.Name = "cmdCreaFile"
        Me.cmdCreaFile.Size = New System.Drawing.Size(146, 30)
        Me.cmdCreaFile.TabIndex = 7
        Me.cmdCreaFile.Text = "&Crea file"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(354, 245)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(146, 30)
        Me.cmdAnnulla.TabIndex = 8
        Me.cmdAnnulla.Text = "&Esci"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.Filter = "File telematico (*.txt)|*.txt|Tutti i file (*.*)|*.*"
        Me.SaveFileDialog.Title = "Crea file telematico"
        '
        'frmInvioTelematico
        '
        Me.AcceptButton = Me.cmdCreaFile
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdAnnulla
        Me.ClientSize = New System.Drawing.Size(514, 290)
        Me.Controls.Add(Me.lblAzienda)
        Me.Controls.Add(Me.cmbAzienda)
        Me.Controls.Add(Me.lblModelli)
        Me.Controls.Add(Me.lstModelli)
        Me.Controls.Add(Me.lblPercorso)
        Me.Controls.Add(Me.txtPercorso)
        Me.Controls.Add(Me.cmdSfoglia)
        Me.Controls.Add(Me.cmdCreaFile)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvioTelematico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea file telematico"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAzienda As System.Windows.Forms.Label
    Friend WithEvents cmbAzienda As System.Windows.Forms.ComboBox
    Friend WithEvents lblModelli As System.Windows.Forms.Label
    Friend WithEvents lstModelli As System.Windows.Forms.ListView
    Friend WithEvents colID As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTipoInvio As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDataCreazione As System.Windows.Forms.ColumnHeader
    Friend WithEvents colInviato As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPercorso As System.Windows.Forms.Label
    Friend WithEvents txtPercorso As System.Windows.Forms.TextBox
    Friend WithEvents cmdSfoglia As System.Windows.Forms.Button
    Friend WithEvents cmdCreaFile As System.Windows.Forms.Button
    Friend WithEvents cmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
End Class
