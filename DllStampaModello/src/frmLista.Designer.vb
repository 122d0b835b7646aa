<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLista
    Inherits System.Windows.Forms.Form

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
        Me.lstvLista = New System.Windows.Forms.ListView()
        Me.colFile = New System.Windows.Forms.ColumnHeader()
        Me.colOrdine = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'lstvLista
        '
        Me.lstvLista.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFile, Me.colOrdine})
        Me.lstvLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstvLista.Location = New System.Drawing.Point(0, 0)
        Me.lstvLista.Name = "lstvLista"
        Me.lstvLista.Size = New System.Drawing.Size(384, 261)
        Me.lstvLista.TabIndex = 0
        Me.lstvLista.View = System.Windows.Forms.View.Details
        '
        'colFile
        '
        Me.colFile.Text = "File"
        Me.colFile.Width = 300
        '
        'colOrdine
        '
        Me.colOrdine.Text = "Ordine"
        '
        'frmLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.lstvLista)
        Me.Name = "frmLista"
        Me.ShowInTaskbar = False
        Me.Text = "Pagine"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstvLista As System.Windows.Forms.ListView
    Friend WithEvents colFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents colOrdine As System.Windows.Forms.ColumnHeader
End Class
