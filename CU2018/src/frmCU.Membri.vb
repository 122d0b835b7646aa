Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' Sections of the recipient handed to Rigo.
    Dim QuadroG As Boolean = False
    Dim QuadroH As Boolean = False
    Dim QuadroL As Boolean = False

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

    ''' <summary>
    ''' Loads into the section values the rows of recipient Progressivo held by frmModello: for each
    ''' flagged section (pairs in H, G, L order) the row of the given module, H from dsH, G from
    ''' dsG1, dsG2 and dsG3, L from dsL. A flagged section is cleared first, so a module with no
    ''' row yet comes out empty; null columns give the empty value of their type.
    ''' </summary>
    Private Sub RiempiDatiHGL(ByVal Progressivo As Long, ByVal H As Boolean, ByVal NModuloH As Integer, ByVal G As Boolean, ByVal NModuloG As Integer, ByVal L As Boolean, ByVal NModuloL As Integer)
        On Error GoTo errori

        Call SvuotaDati(G, H, L, False)

        If H Then Call CaricaRigaQuadro(frmModello.dsH.Tables("H"), Progressivo, NModuloH)
        If G Then
            Call CaricaRigaQuadro(frmModello.dsG1.Tables("G1"), Progressivo, NModuloG)
            Call CaricaRigaQuadro(frmModello.dsG2.Tables("G2"), Progressivo, NModuloG)
            Call CaricaRigaQuadro(frmModello.dsG3.Tables("G3"), Progressivo, NModuloG)
        End If
        If L Then Call CaricaRigaQuadro(frmModello.dsL.Tables("L"), Progressivo, NModuloL)

        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - RiempiDatiHGL", False) <> "N" Then
            Resume Next
        End If
    End Sub

    ''' <summary>
    ''' Copies every section column of the first live row of Tabella with this PROGRESSIVO and
    ''' MODULO into the section value of the same name (deleted rows are skipped).
    ''' </summary>
    Private Sub CaricaRigaQuadro(ByVal Tabella As DataTable, ByVal Progressivo As Long, ByVal Modulo As Integer)
        Dim Righe() As DataRow
        Dim Campo As System.Reflection.FieldInfo

        If Tabella Is Nothing Then Exit Sub
        Righe = Tabella.Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo)
        If Righe.Length = 0 Then Exit Sub

        For Each Colonna As DataColumn In Tabella.Columns
            Campo = CampoQuadro(Colonna.ColumnName)
            If Campo IsNot Nothing Then ImpostaCampoQuadro(Campo, Righe(0)(Colonna))
        Next
    End Sub

End Class
