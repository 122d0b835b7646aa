''' <summary>
''' About box: name, version, copyright and description of the program, read from the assembly.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while reading the assembly information jumps to errHandler, so the About box
        ' still opens instead of stopping on the error.
        On Error GoTo errHandler

        With My.Application.Info
            Me.Text = "Informazioni su " & .Title
            lblProdotto.Text = .ProductName
            lblVersione.Text = "Versione " & .Version.ToString
            lblCopyright.Text = .Copyright
            lblDescrizione.Text = .Description
        End With

        Exit Sub

errHandler:
        ' Unless GestioneERRORE answers "N", Resume Next carries on after the failing statement,
        ' so the remaining labels are still filled; with "N" the Sub simply ends and the form
        ' shows whatever was already set.
        If GestioneERRORE(Err.Number, Err.Description, "frmAbout_Load", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

End Class
