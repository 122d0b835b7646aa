''' <summary>
''' Hidden list of the temporary page files: item text = file path, sub-item 1 = the page's order
''' index ("000", "001", ...). The form is never shown.
''' </summary>
Public Class frmLista

    ''' <summary>
    ''' Puts the pages in the order of their index before they are merged.
    ''' </summary>
    Public Sub OrdinaLista()
        Dim Righe As New List(Of ListViewItem)

        For Each Riga As ListViewItem In lstvLista.Items
            Righe.Add(Riga)
        Next
        Righe = Righe.OrderBy(Function(Riga) Val(Riga.SubItems(1).Text)).ToList()
        lstvLista.Items.Clear()
        lstvLista.Items.AddRange(Righe.ToArray())
    End Sub

End Class
