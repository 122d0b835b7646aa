<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSceltaModello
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
        Me.fraScelta = New System.Windows.Forms.GroupBox()
        Me.lblDomanda = New System.Windows.Forms.Label()
        Me.optEsistente = New System.Windows.Forms.RadioButton()
        Me.optNuovo = New System.Windows.Forms.RadioButton()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.fraScelta.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraScelta
        '
        Me.fraScelta.Controls.Add(Me.lblDomanda)
        Me.fraScelta.Controls.Add(Me.optEsistente)
        Me.fraScelta.Controls.Add(Me.optNuovo)
        Me.fraScelta.Location = New System.Drawing.Point(12, 12)
        Me.fraScelta.Name = "fraScelta"
        Me.fraScelta.Size = New System.Drawing.Size(363, 118)
        Me.fraScelta.TabIndex = 0
        Me.fraScelta.TabStop = False
        Me.fraScelta.Text = "Scelta modello"
        '
        'lblDomanda
        '
        Me.lblDomanda.Location = New System.Drawing.Point(6, 18)
        Me.lblDomanda.Name = "lblDomanda"
        Me.lblDomanda.Size = New System.Drawing.Size(351, 32)
        Me.lblDomanda.TabIndex = 0
        Me.lblDomanda.Text = "Cosa si desidera fare?"
        '
        'optEsistente
        '
        Me.optEsistente.Checked = True
        Me.optEsistente.Location = New System.Drawing.Point(6, 58)
        Me.optEsistente.Name = "optEsistente"
        Me.optEsistente.Size = New System.Drawing.Size(250, 20)
        Me.optEsistente.TabIndex = 1
        Me.optEsistente.TabStop = True
        Me.optEsistente.Text = "Apri un modello esistente"
        '
        'optNuovo
        '
        Me.optNuovo.Location = New System.Drawing.Point(6, 84)
        Me.optNuovo.Name = "optNuovo"
        Me.optNuovo.Size = New System.Drawing.Size(250, 20)
        Me.optNuovo.TabIndex = 2
        Me.optNuovo.Text = "Crea un nuovo modello"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(12, 136)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(91, 23)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "&Ok"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(284, 136)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(91, 23)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "&Annulla"
        '
        'frmSceltaModello
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(387, 171)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraScelta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSceltaModello"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Certificazione unica 2018"
        Me.fraScelta.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraScelta As System.Windows.Forms.GroupBox
    Friend WithEvents lblDomanda As System.Windows.Forms.Label
    Friend WithEvents optEsistente As System.Windows.Forms.RadioButton
    Friend WithEvents optNuovo As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
