<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are inclusive: BDato holds 31 elements (0 to 30) and DDato 26 (0 to 25).
    ''' </summary>
    Dim BDato(30) As String
    Dim DDato(25) As String
    Dim IDcom As Long = 0        'ID della comunicazione letta da file
    Dim RATipoFornitore As String = ""
    Dim RACFFornitore As String = ""
    Dim TipoInvio As String = "0"
    Dim IDcomAziendaPresente As Long = 0    'è l'ID della comunicazione sul programma, il valore è >0 se la comunicazione è una correttiva della U precedente o integrativa INV1

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents controls stay Nothing until it
    ''' assigns them, and the Handles clauses only connect once they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The null check matters because InitializeComponent here never creates the components
            ' container, so components may still be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportaFile))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblAttesa = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdAnnulla = New Janus.Windows.EditControls.UIButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cmdImporta = New Janus.Windows.EditControls.UIButton()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.lblAttesa)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.cmdAnnulla)
        Me.UiGroupBox1.Controls.Add(Me.LinkLabel1)
        Me.UiGroupBox1.Controls.Add(Me.cmdImporta)
        Me.UiGroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(328, 199)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Tipo file di origine supportati"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblAttesa
        '
        Me.lblAttesa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttesa.Location = New System.Drawing.Point(14, 119)
        Me.lblAttesa.Name = "lblAttesa"
        Me.lblAttesa.Size = New System.Drawing.Size(298, 23)
        Me.lblAttesa.TabIndex = 11
        Me.lblAttesa.Text = "Importazione in corso. Attentere..."
        Me.lblAttesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAttesa.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 67)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "N.B." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La procedura per importare un file CSV (Excel) si trova all'interno del modello. C" & _
    "reare prima l'azienda, entrare nel modello e accedere al menù ""Percipienti - Import" & _
    "a percipienti da file CSV"""
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.Image = CType(resources.GetObject("cmdAnnulla.Image"), System.Drawing.Image)
        Me.cmdAnnulla.Location = New System.Drawing.Point(166, 145)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(146, 36)
        Me.cmdAnnulla.TabIndex = 9
        Me.cmdAnnulla.Text = "&Esci"
        Me.cmdAnnulla.ToolTipText = "Esci"
        Me.cmdAnnulla.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 91)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(260, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Clicca qui per maggiori informazioni su import da Excel"
        '
        'cmdImporta
        '
        Me.cmdImporta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImporta.Image = CType(resources.GetObject("cmdImporta.Image"), System.Drawing.Image)
        Me.cmdImporta.Location = New System.Drawing.Point(14, 145)
        Me.cmdImporta.Name = "cmdImporta"
        Me.cmdImporta.Size = New System.Drawing.Size(146, 36)
        Me.cmdImporta.TabIndex = 8
        Me.cmdImporta.Text = "Importa modello da file telematico "
        Me.cmdImporta.ToolTipText = "Importa File"
        Me.cmdImporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmImportaFile
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(355, 233)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportaFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa modello da file telematico "
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cmdImporta As Janus.Windows.EditControls.UIButton
    ''' <summary>
    ''' No Click handler is shown for this button; it ends the dialog through the DialogResult of
    ''' Cancel that InitializeComponent gives it.
    ''' </summary>
    Friend WithEvents cmdAnnulla As Janus.Windows.EditControls.UIButton
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the wait message and starts hidden, since InitializeComponent sets Visible to False.
    ''' </summary>
    Friend WithEvents lblAttesa As System.Windows.Forms.Label

    ''' <summary>
    ''' Asks for confirmation and then starts the import; the handler name starts with txt although
    ''' it handles the cmdImporta button.
    ''' </summary>
    Private Sub txtImporta_Click(sender As Object, e As EventArgs) Handles cmdImporta.Click
        ' The default button is No (DefaultButton2), so pressing Enter cancels; only an explicit
        ' Yes lets the import append certifications to an already present company.
        If MsgBox("Attenzione! Se la comunicazione contiene un'azienda già presente, le certificazioni presenti verranno accodate a quelle esistenti. Continuo l'importazione?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            ' A YesNo box returns only Yes or No, so No leaves the form open with nothing
            ' imported.
            Exit Sub
        End If
        ' Reached only after an explicit Yes.
        Importa()
    End Sub
End Class
