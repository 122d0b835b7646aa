Imports CU2018

' The filing window (frmModello) and the certificate editor (frmCU), opened the way
' frmGestioneModello opens a filing: the default instance, CreaColonne + RichiamaModelloEsistente.
Public Class ModelloTest

    ' Opens the filing ID (0 = new) of company "1" as frmGestioneModello.cmdModello_Click does.
    Private Shared Function ApriModello(ByVal ID As Long) As frmModello
        basModulo.CodAnaAzienda = "1"
        CU2018.My.MyProject.Forms.frmModello.CreaColonne("0", 0)
        CU2018.My.MyProject.Forms.frmModello.RichiamaModelloEsistente(ID)
        CU2018.My.MyProject.Forms.frmModello.Show()
        CU2018.My.MyProject.Forms.frmModello.tabModello.SelectedTab = CU2018.My.MyProject.Forms.frmModello.UiTabPageD
        Return CU2018.My.MyProject.Forms.frmModello
    End Function

    ' Runs a command of the filing window the way its menu does: a click on the menu item.
    Private Shared Sub Comando(ByVal F As frmModello, ByVal Key As String)
        Dim Voce As ToolStripItem = Cerca(F.UiCommandBarMenu.Items, Key)
        Assert.NotNull(Voce)
        Voce.PerformClick()
    End Sub

    Private Shared Function Cerca(ByVal Voci As ToolStripItemCollection, ByVal Key As String) As ToolStripItem
        For Each V As ToolStripItem In Voci
            Dim C = TryCast(V.Tag, Janus.Windows.UI.CommandBars.UICommand)
            If C IsNot Nothing AndAlso C.Key = Key Then Return V
            Dim M = TryCast(V, ToolStripDropDownItem)
            If M IsNot Nothing Then
                Dim Trovata As ToolStripItem = Cerca(M.DropDownItems, Key)
                If Trovata IsNot Nothing Then Return Trovata
            End If
        Next
        Return Nothing
    End Function

    ' Acts once on the certificate editor when it opens, then presses its OK later, outside the
    ' timer tick, so that the message boxes OK opens are answered too.
    Private Shared Function Editore(ByVal Compila As Action(Of frmCU)) As Func(Of Form, Boolean)
        Dim Fatto As frmCU = Nothing
        Return Function(Finestra)
                   Dim CU = TryCast(Finestra, frmCU)
                   If CU Is Nothing OrElse CU Is Fatto Then Return False
                   Fatto = CU
                   Compila(CU)
                   CU.BeginInvoke(New MethodInvoker(AddressOf CU.cmdOK.PerformClick))
                   Return True
               End Function
    End Function

    Private Shared Function NuovaAzienda(ByVal A As Archivio) As Object
        A.Aggiungi("AB_AZIENDE", "CodiceAz", "1", "CF", "01234567897", "Persona", False, "RS", "ALFA SRL")
        A.Aggiungi("_COMUNI", "COMUNE", "ROMA", "PR", "RM", "CODICECOMUNE", "H501")
        A.Aggiungi("_COMUNI", "COMUNE", "MILANO", "PR", "MI", "CODICECOMUNE", "F205")
        Return Nothing
    End Function

    ' J20: Nuovo Rigo opens frmCU; OK validates, saves and adds the recipient with its G pages to the grid.
    <Fact>
    Public Sub InserisciAggiungeIlPercipiente()
        Using A As New Archivio
            NuovaAzienda(A)
            Dim F As frmModello = ApriModello(0)
            Try
                Using R As New Risposte(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
                    R.Finestra = Editore(Sub(CU)
                                             CU.txtCF.Text = "RSSMRA80A01H501U"
                                             CU.txtCOGNOME.Text = "ROSSI"
                                             CU.txtNOME.Text = "MARIO"
                                             CU.chkQuadroG.Checked = True
                                         End Sub)
                    Comando(F, "cmdInserisci")
                    Assert.True(F.rptcD.RowCount = 1, String.Join(" / ", R.Messaggi))
                End Using
                Assert.Equal(1, F.dsG1.Tables("G1").Rows.Count)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

End Class
