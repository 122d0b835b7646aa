' Stand-in for System.Data.OleDb.OleDbDataAdapter.Fill(DataSet, Object, String) with an ADODB
' recordset, which throws NotImplementedException under Mono. It is declared in the program's root
' namespace CU2018, so the program's unchanged "New OleDbDataAdapter" finds it before the one of
' System.Data.OleDb.

Namespace CU2018

    Public Class OleDbDataAdapter

        ''' <summary>
        ''' Appends the rows of the recordset to dataSet.Tables(srcTable), creating the table with the
        ''' recordset's columns (names and types, no keys) on first use, then closes the recordset.
        ''' Returns the number of rows added.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal ADODBRecordSet As Object, ByVal srcTable As String) As Integer
            Dim Rs As ADODB.RecordsetClass = DirectCast(ADODBRecordSet, ADODB.RecordsetClass)
            Dim Tabella As DataTable
            Dim Righe As Integer = 0

            If dataSet.Tables.Contains(srcTable) Then
                Tabella = dataSet.Tables(srcTable)
            Else
                Tabella = dataSet.Tables.Add(srcTable)
            End If
            For Each Campo As ADODB.Field In Rs.Fields
                If Not Tabella.Columns.Contains(Campo.Name) Then Tabella.Columns.Add(Campo.Name, Campo.TipoDati)
            Next

            If Not Rs.EOF Then Rs.MoveFirst()
            Do While Not Rs.EOF
                Dim Riga As DataRow = Tabella.NewRow()
                For Each Campo As ADODB.Field In Rs.Fields
                    Riga(Campo.Name) = Campo.Value
                Next
                Tabella.Rows.Add(Riga)
                Riga.AcceptChanges()
                Righe += 1
                Rs.MoveNext()
            Loop
            Rs.Close()
            Return Righe
        End Function

    End Class

End Namespace
