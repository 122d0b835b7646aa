' Deletes one row of dsG3's G3 table that matches a PROGRESSIVO and MODULO pair.
Imports System.Windows.Forms
Imports System.Data
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region "G3"

    Public Sub EliminaRecordG3(ByVal erg3Progressivo As Long, ByVal erg3Modulo As Long)

        On Error GoTo errHandler
        Dim bs As New BindingSource
        bs.DataSource = dsG3
        bs.DataMember = "G3"
        ' The values are concatenated, so 5 and 2 give "PROGRESSIVO =5 AND MODULO=2".
        bs.Filter = "PROGRESSIVO =" & erg3Progressivo & " AND MODULO=" & erg3Modulo & ""
        For i As Integer = 0 To bs.Count - 1
            Dim dataRowIn As DataRowView
            dataRowIn = CType(bs(i), DataRowView)
            ' Only the first match not already deleted is removed, and then the loop exits.
            If dataRowIn.Row.RowState <> DataRowState.Deleted Then
                dataRowIn.Delete()
                Exit For
            End If
        Next
        Exit Sub
errHandler:
        ' Execution resumes unless GestioneERRORE returns "N", in which case End stops the
        ' program.
        If GestioneERRORE(Err().Number, Err().Description, Me.Text & " - EliminaRecordG3", False) <> "N" Then Resume Next
        End
    End Sub
#End Region

End Class
