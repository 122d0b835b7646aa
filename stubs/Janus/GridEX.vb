' Stand-in for the Janus GridEX grid (namespace Janus.Windows.GridEX), which can't be had here.
' A DataGridView that shows the rows of a DataTable (SetDataBinding) or rows added one by one
' (ClearItems/AddItem) in the columns of the layout. The layout is plain text, one column a line:
' Key|Caption|Width|Kind, Kind being Text or Check; lines starting with # are ignored. A format
' condition line Key|Value|Color|Condition draws a row whose Key cell shows Value in that color.
Namespace Janus.Windows.GridEX

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
    End Enum

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum NumericEditValueType
        [Double]
        Currency
        CurrencyDouble
        CurrencyPositive
        CurrencyText
        Int32
        [Integer]
        LongInteger
        SingleText
    End Enum

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum BoundMode
        Bound
    End Enum

    Public Enum EnterKeyBehavior
        MoveToNewRecord
    End Enum

    Public Enum FilterRowButtonStyle
        ConditionOperatorDropDown
        ConditionalCell
    End Enum

    Public Enum FilterRowUpdateMode
        WhenValueChanges
        CellValueChange
    End Enum

    Public Enum HideSelection
        Highlight
    End Enum

    Public Enum ConditionOperator
        Contains
    End Enum

    Public Enum LogicalOperator
        [And]
        [Or]
    End Enum

    ''' <summary>Holds the layout text that the grid reads when it is assigned to DesignTimeLayout.</summary>
    Public Class GridEXLayout
        Public Property LayoutString As String = ""
    End Class

    Public Class RowActionEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow
    End Class

    Public Class GridEXColumn
        Public Property Key As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 100
        Friend IsCheck As Boolean
        ' Position of the DataTable column the cell is bound to, -1 for an unbound cell.
        Friend DataIndex As Integer = -1
    End Class

    Public Class GridEXColumnCollection
        Implements IEnumerable(Of GridEXColumn)

        Friend ReadOnly Lista As New List(Of GridEXColumn)

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXColumn
            Get
                Return Lista(index)
            End Get
        End Property

        ''' <summary>The column with this key (case-insensitive), or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As GridEXColumn
            Get
                Return Lista.Find(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of GridEXColumn) Implements IEnumerable(Of GridEXColumn).GetEnumerator
            Return Lista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Lista.GetEnumerator()
        End Function
    End Class

    Public Class GridEXTable
        Private ReadOnly mGrid As GridEX
        Private mFilter As GridEXFilterCondition

        Friend Sub New(ByVal grid As GridEX)
            mGrid = grid
        End Sub

        Public ReadOnly Property Columns As New GridEXColumnCollection

        ''' <summary>Only the rows where the condition holds are shown; Nothing shows every row.</summary>
        Public Property FilterCondition As GridEXFilterCondition
            Get
                Return mFilter
            End Get
            Set(ByVal value As GridEXFilterCondition)
                mFilter = value
                mGrid.Mostra()
            End Set
        End Property
    End Class

    ''' <summary>A condition on one column, joined to further conditions with And/Or from left to right.</summary>
    Public Class GridEXFilterCondition
        Private ReadOnly mColumn As GridEXColumn
        Private ReadOnly mOperator As ConditionOperator
        Private ReadOnly mValue As Object
        Private ReadOnly mParti As New List(Of KeyValuePair(Of LogicalOperator, GridEXFilterCondition))

        Public Sub New()
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            mColumn = column
            mOperator = conditionOperator
            mValue = value1
        End Sub

        Public Sub AddCondition(ByVal condition As GridEXFilterCondition)
            AddCondition(LogicalOperator.And, condition)
        End Sub

        Public Sub AddCondition(ByVal logicalOperator As LogicalOperator, ByVal condition As GridEXFilterCondition)
            mParti.Add(New KeyValuePair(Of LogicalOperator, GridEXFilterCondition)(logicalOperator, condition))
        End Sub

        Friend Function Vale(ByVal row As GridEXRow) As Boolean
            Dim esito As Boolean = True
            Dim primo As Boolean = True
            If mColumn IsNot Nothing Then
                ' ConditionOperator.Contains: the cell's text holds the value, case-insensitively.
                esito = row.Testo(mColumn).IndexOf(Convert.ToString(mValue), StringComparison.OrdinalIgnoreCase) >= 0
                primo = False
            End If
            For Each parte In mParti
                Dim v As Boolean = parte.Value.Vale(row)
                If primo Then
                    esito = v
                    primo = False
                ElseIf parte.Key = LogicalOperator.Or Then
                    esito = esito OrElse v
                Else
                    esito = esito AndAlso v
                End If
            Next
            Return esito
        End Function
    End Class

    ''' <summary>One record of the grid: a DataRow when bound, else values kept by the row itself.</summary>
    Public Class GridEXRow
        Private ReadOnly mGrid As GridEX
        Friend ReadOnly DataRow As DataRow
        Private ReadOnly mValori As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal grid As GridEX, ByVal dataRow As DataRow)
            mGrid = grid
            Me.DataRow = dataRow
            Cells = New GridEXCellCollection(Me, grid.RootTable.Columns)
        End Sub

        Public ReadOnly Property Cells As GridEXCellCollection

        Private ReadOnly Property Viva As Boolean
            Get
                Return DataRow IsNot Nothing AndAlso DataRow.RowState <> DataRowState.Deleted AndAlso DataRow.RowState <> DataRowState.Detached
            End Get
        End Property

        Public Sub BeginEdit()
            If Viva Then DataRow.BeginEdit()
        End Sub

        Public Sub EndEdit()
            If Viva Then DataRow.EndEdit()
            mGrid.AggiornaRiga(Me)
        End Sub

        ''' <summary>Removes the row from the grid and deletes its DataRow.</summary>
        Public Sub Delete()
            If Viva Then DataRow.Delete()
            mGrid.Togli(Me)
        End Sub

        Friend Function Valore(ByVal col As GridEXColumn) As Object
            If col.DataIndex >= 0 AndAlso DataRow IsNot Nothing Then
                If Not Viva Then Return DBNull.Value
                Return DataRow(col.DataIndex)
            End If
            Dim v As Object = Nothing
            If mValori.TryGetValue(col.Key, v) Then Return v
            If col.IsCheck Then Return False
            Return Nothing
        End Function

        Friend Sub Imposta(ByVal col As GridEXColumn, ByVal value As Object, ByVal mostra As Boolean)
            If col.IsCheck Then value = SiNo(value)
            If col.DataIndex >= 0 AndAlso DataRow IsNot Nothing Then
                If Not Viva Then Exit Sub
                DataRow(col.DataIndex) = Adatta(DataRow.Table.Columns(col.DataIndex), value)
            Else
                mValori(col.Key) = value
            End If
            If mostra Then mGrid.AggiornaRiga(Me)
        End Sub

        Friend Function Testo(ByVal col As GridEXColumn) As String
            Dim v As Object = Valore(col)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return Convert.ToString(v)
        End Function

        Friend Shared Function SiNo(ByVal v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            Try
                Return CBool(v)
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function

        ' An empty or missing value is stored as DBNull in a column that doesn't hold text.
        Private Shared Function Adatta(ByVal colonna As DataColumn, ByVal v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is String AndAlso colonna.DataType IsNot GetType(String) AndAlso CStr(v).Trim() = "" Then Return DBNull.Value
            Return v
        End Function
    End Class

    Public Class GridEXCell
        Private ReadOnly mRow As GridEXRow

        Friend Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn)
            mRow = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridEXColumn

        ''' <summary>The cell's value; setting it writes through to the bound DataRow.</summary>
        Public Property Value As Object
            Get
                Return mRow.Valore(Column)
            End Get
            Set(ByVal value As Object)
                mRow.Imposta(Column, value, True)
            End Set
        End Property

        Public ReadOnly Property Text As String
            Get
                Return mRow.Testo(Column)
            End Get
        End Property
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly mRow As GridEXRow
        Private ReadOnly mColumns As GridEXColumnCollection

        Friend Sub New(ByVal row As GridEXRow, ByVal columns As GridEXColumnCollection)
            mRow = row
            mColumns = columns
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mColumns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXCell
            Get
                Return New GridEXCell(mRow, mColumns(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXCell
            Get
                Dim c As GridEXColumn = mColumns(key)
                If c Is Nothing Then Throw New ArgumentException("Colonna inesistente: " & key)
                Return New GridEXCell(mRow, c)
            End Get
        End Property
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly mRow As GridEXRow

        Friend Sub New(ByVal row As GridEXRow)
            mRow = row
        End Sub

        Public Function GetRow() As GridEXRow
            Return mRow
        End Function
    End Class

    Public Class GridEXSelectedItemCollection
        Private ReadOnly mItems As New List(Of GridEXSelectedItem)

        Friend Sub New(ByVal row As GridEXRow)
            If row IsNot Nothing Then mItems.Add(New GridEXSelectedItem(row))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXSelectedItem
            Get
                Return mItems(index)
            End Get
        End Property
    End Class

    Public Class GridEX
        Inherits DataGridView

        Public Event RowDoubleClick(ByVal sender As Object, ByVal e As RowActionEventArgs)

        Private mLayout As GridEXLayout
        Private mTable As DataTable
        Private ReadOnly mRecords As New List(Of GridEXRow)
        ' The records that pass the filter, in the order of the grid's rows.
        Friend ReadOnly Mostrate As New List(Of GridEXRow)
        Private mRiempie As Boolean
        Private mAllowEdit As InheritableBoolean
        Private mAlternatingColors As Boolean
        Private ReadOnly mCondizioni As New List(Of String())

        Public Sub New()
            RootTable = New GridEXTable(Me)
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AutoGenerateColumns = False
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
        End Sub

        Public ReadOnly Property RootTable As GridEXTable

        ''' <summary>
        ''' From here to VisualStyle the settings are only stored and nothing reads them. This stub
        ''' shows no group-by box, record navigator or filter row. It lets no column be dragged or
        ''' auto-resized and uses no built-in texts, all of which the real grid does when these are
        ''' set.
        ''' </summary>
        Public Property AcceptsEscape As Boolean = True
        Public Property AllowColumnDrag As Boolean
        ''' <summary>
        ''' Users can't delete rows whatever this holds, since the constructor turns
        ''' AllowUserToDeleteRows off; the real grid lets the Del key delete the current record when
        ''' it is True.
        ''' </summary>
        Public Property AllowDelete As InheritableBoolean
        Public Property BoundMode As BoundMode
        Public Property BuiltInTextsData As String = ""
        Public Property CenterSingleCard As Boolean
        Public Property ColumnAutoResize As Boolean
        Public Property ColumnSetHeaders As InheritableBoolean
        Public Property DynamicFiltering As Boolean
        Public Property EnterKeyBehavior As EnterKeyBehavior
        Public Property FilterRowButtonStyle As FilterRowButtonStyle
        Public Property FilterRowUpdateMode As FilterRowUpdateMode
        Public Property GroupByBoxVisible As Boolean
        Public Property HideSelection As HideSelection
        Public Property RecordNavigator As Boolean
        Public Property SettingsKey As String = ""
        Public Property UseCompatibleTextRendering As Boolean
        Public Property VisualStyle As VisualStyle

        ''' <summary>False makes the text cells read-only; the check cells stay tickable (see Spunta).</summary>
        Public Property AllowEdit As InheritableBoolean
            Get
                Return mAllowEdit
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowEdit = value
                For i As Integer = 0 To Math.Min(Columns.Count, RootTable.Columns.Count) - 1
                    Columns(i).ReadOnly = RootTable.Columns(i).IsCheck OrElse value = InheritableBoolean.False
                Next
            End Set
        End Property

        Public Property AlternatingColors As Boolean
            Get
                Return mAlternatingColors
            End Get
            Set(ByVal value As Boolean)
                mAlternatingColors = value
                AlternatingRowsDefaultCellStyle.BackColor = If(value, Color.FromArgb(240, 245, 250), Color.Empty)
            End Set
        End Property

        ''' <summary>The layout whose lines give the grid's columns, in their order.</summary>
        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return mLayout
            End Get
            Set(ByVal value As GridEXLayout)
                mLayout = value
                mCondizioni.Clear()
                Dim colonne As New List(Of GridEXColumn)
                If value IsNot Nothing AndAlso value.LayoutString IsNot Nothing Then
                    ' Lines are read as pipe-separated text here, whereas the real grid's
                    ' LayoutString holds an XML layout.
                    For Each riga As String In value.LayoutString.Split(New Char() {ControlChars.Cr, ControlChars.Lf})
                        Dim t As String = riga.Trim()
                        If t = "" OrElse t.StartsWith("#") Then Continue For
                        Dim p() As String = t.Split("|"c)
                        If p.Length > 3 AndAlso p(3).Trim().Equals("Condition", StringComparison.OrdinalIgnoreCase) Then
                            mCondizioni.Add(p.Select(Function(x) x.Trim()).ToArray())
                            Continue For
                        End If
                        Dim c As New GridEXColumn With {.Key = p(0).Trim()}
                        c.Caption = If(p.Length > 1, p(1).Trim(), c.Key)
                        Dim w As Integer
                        If p.Length > 2 AndAlso Integer.TryParse(p(2).Trim(), w) Then c.Width = w
                        c.IsCheck = p.Length > 3 AndAlso p(3).Trim().Equals("Check", StringComparison.OrdinalIgnoreCase)
                        colonne.Add(c)
                    Next
                End If
                If colonne.Count = 0 Then mLayout = Nothing
                ImpostaColonne(colonne)
            End Set
        End Property

        ''' <summary>Shows the rows of dataSource's table dataMember (or of the DataTable/DataView itself).</summary>
        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            If TypeOf dataSource Is DataSet Then
                mTable = CType(dataSource, DataSet).Tables(dataMember)
            ElseIf TypeOf dataSource Is DataView Then
                mTable = CType(dataSource, DataView).Table
            Else
                mTable = TryCast(dataSource, DataTable)
            End If
            If mLayout Is Nothing Then
                ' No layout: every column of the table, in table order.
                Dim colonne As New List(Of GridEXColumn)
                If mTable IsNot Nothing Then
                    For Each dc As DataColumn In mTable.Columns
                        colonne.Add(New GridEXColumn With {.Key = dc.ColumnName, .Caption = dc.ColumnName})
                    Next
                End If
                ImpostaColonne(colonne)
            Else
                ImpostaColonne(New List(Of GridEXColumn)(RootTable.Columns.Lista))
            End If
        End Sub

        ''' <summary>Re-reads the rows of the bound DataTable, keeping ticks and the current position.</summary>
        Public Sub Refetch()
            Carica(True)
            Mostra()
        End Sub

        Public Sub ClearItems()
            mTable = Nothing
            mRecords.Clear()
            Mostra()
        End Sub

        ''' <summary>Adds an unbound row at the end and returns it.</summary>
        Public Function AddItem() As GridEXRow
            Dim r As New GridEXRow(Me, Nothing)
            mRecords.Add(r)
            Mostrate.Add(r)
            mRiempie = True
            Try
                Rows.Add(NuovaRiga(r))
            Finally
                mRiempie = False
            End Try
            Return r
        End Function

        ''' <summary>Data rows shown (those passing the filter).</summary>
        Public Shadows ReadOnly Property RowCount As Integer
            Get
                Return Mostrate.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Return Mostrate.Count
            End Get
        End Property

        ''' <summary>Index of the current row, -1 when there is none.</summary>
        Public Property Row As Integer
            Get
                If CurrentCell Is Nothing Then Return -1
                Return CurrentCell.RowIndex
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= Rows.Count OrElse Columns.Count = 0 Then
                    CurrentCell = Nothing
                    ClearSelection()
                    Exit Property
                End If
                Dim c As Integer = If(CurrentCell IsNot Nothing, CurrentCell.ColumnIndex, 0)
                CurrentCell = Rows(value).Cells(c)
                ClearSelection()
                Rows(value).Selected = True
            End Set
        End Property

        ''' <summary>The current row (one item), or no item when there is no current row.</summary>
        Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
            Get
                ' At most the current row is held, even when several rows are selected, while the
                ' real collection gives every selected row.
                Dim i As Integer = Row
                Return New GridEXSelectedItemCollection(If(i >= 0 AndAlso i < Mostrate.Count, Mostrate(i), Nothing))
            End Get
        End Property

        ''' <summary>The shown rows ticked in the first check column.</summary>
        Public Function GetCheckedRows() As GridEXRow()
            Dim c As GridEXColumn = RootTable.Columns.Lista.Find(Function(x) x.IsCheck)
            If c Is Nothing Then Return New GridEXRow() {}
            Return Mostrate.Where(Function(r) GridEXRow.SiNo(r.Valore(c))).ToArray()
        End Function

        ' Sets the columns, binds them to the table's columns of the same name and reloads the rows.
        Private Sub ImpostaColonne(ByVal colonne As List(Of GridEXColumn))
            Dim lista As List(Of GridEXColumn) = RootTable.Columns.Lista
            lista.Clear()
            lista.AddRange(colonne)
            mRiempie = True
            Try
                Rows.Clear()
                Columns.Clear()
                For Each c As GridEXColumn In lista
                    c.DataIndex = If(mTable Is Nothing, -1, mTable.Columns.IndexOf(c.Key))
                    Dim dc As DataGridViewColumn
                    If c.IsCheck Then dc = New DataGridViewCheckBoxColumn() Else dc = New DataGridViewTextBoxColumn()
                    dc.Name = c.Key
                    dc.HeaderText = c.Caption
                    dc.Width = Math.Max(c.Width, 5)
                    ' Columns never sort on a header click in this stub, unlike the real grid,
                    ' where clicking a header sorts the rows by that column.
                    dc.SortMode = DataGridViewColumnSortMode.NotSortable
                    dc.ReadOnly = c.IsCheck OrElse mAllowEdit = InheritableBoolean.False
                    Columns.Add(dc)
                Next
            Finally
                mRiempie = False
            End Try
            Carica(False)
            Mostra()
        End Sub

        Private Sub Carica(ByVal tieni As Boolean)
            If mTable Is Nothing Then Exit Sub
            Dim vecchie As New Dictionary(Of DataRow, GridEXRow)
            If tieni Then
                For Each r As GridEXRow In mRecords
                    If r.DataRow IsNot Nothing Then vecchie(r.DataRow) = r
                Next
            End If
            mRecords.Clear()
            For Each dr As DataRow In mTable.Rows
                If dr.RowState = DataRowState.Deleted OrElse dr.RowState = DataRowState.Detached Then Continue For
                Dim r As GridEXRow = Nothing
                If Not vecchie.TryGetValue(dr, r) Then r = New GridEXRow(Me, dr)
                mRecords.Add(r)
            Next
        End Sub

        ' Fills the grid with the records that pass the filter, keeping the current position.
        Friend Sub Mostra()
            Dim corrente As Integer = Math.Max(Row, 0)
            Dim filtro As GridEXFilterCondition = RootTable.FilterCondition
            Mostrate.Clear()
            For Each r As GridEXRow In mRecords
                If filtro Is Nothing OrElse filtro.Vale(r) Then Mostrate.Add(r)
            Next
            mRiempie = True
            Try
                Rows.Clear()
                If Columns.Count > 0 AndAlso Mostrate.Count > 0 Then
                    Rows.AddRange(Mostrate.Select(Function(r) NuovaRiga(r)).ToArray())
                End If
            Finally
                mRiempie = False
            End Try
            Row = Math.Min(corrente, Mostrate.Count - 1)
        End Sub

        Private Function NuovaRiga(ByVal r As GridEXRow) As DataGridViewRow
            Dim riga As New DataGridViewRow()
            riga.CreateCells(Me)
            Scrivi(riga, r)
            Return riga
        End Function

        Private Sub Scrivi(ByVal riga As DataGridViewRow, ByVal r As GridEXRow)
            For i As Integer = 0 To Math.Min(riga.Cells.Count, RootTable.Columns.Count) - 1
                Dim c As GridEXColumn = RootTable.Columns(i)
                If c.IsCheck Then
                    riga.Cells(i).Value = GridEXRow.SiNo(r.Valore(c))
                Else
                    riga.Cells(i).Value = r.Testo(c)
                End If
            Next
            riga.DefaultCellStyle.ForeColor = Color.Empty
            For Each f As String() In mCondizioni
                Dim c As GridEXColumn = RootTable.Columns(f(0))
                If c IsNot Nothing AndAlso String.Equals(r.Testo(c), f(1), StringComparison.OrdinalIgnoreCase) Then riga.DefaultCellStyle.ForeColor = Color.FromName(f(2))
            Next
        End Sub

        Friend Sub AggiornaRiga(ByVal r As GridEXRow)
            Dim i As Integer = Mostrate.IndexOf(r)
            If i < 0 OrElse i >= Rows.Count Then Exit Sub
            mRiempie = True
            Try
                Scrivi(Rows(i), r)
            Finally
                mRiempie = False
            End Try
        End Sub

        Friend Sub Togli(ByVal r As GridEXRow)
            mRecords.Remove(r)
            Dim i As Integer = Mostrate.IndexOf(r)
            If i < 0 Then Exit Sub
            Mostrate.RemoveAt(i)
            mRiempie = True
            Try
                If i < Rows.Count Then Rows.RemoveAt(i)
            Finally
                mRiempie = False
            End Try
        End Sub

        Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 AndAlso e.RowIndex < Mostrate.Count Then
                RaiseEvent RowDoubleClick(Me, New RowActionEventArgs(Mostrate(e.RowIndex)))
            End If
        End Sub

        ' A right click makes the row under the mouse current before the context menu opens.
        Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
            If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.RowIndex < Rows.Count Then Row = e.RowIndex
            MyBase.OnCellMouseDown(e)
        End Sub

        ' The check cells are read-only to the grid itself: a click or the space bar ticks them here.
        Protected Overrides Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If e.Button = MouseButtons.Left Then Spunta(e.RowIndex, e.ColumnIndex)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Space AndAlso CurrentCell IsNot Nothing Then
                If Spunta(CurrentCell.RowIndex, CurrentCell.ColumnIndex) Then e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Function Spunta(ByVal riga As Integer, ByVal colonna As Integer) As Boolean
            If riga < 0 OrElse riga >= Mostrate.Count OrElse colonna < 0 OrElse colonna >= RootTable.Columns.Count Then Return False
            Dim c As GridEXColumn = RootTable.Columns(colonna)
            If Not c.IsCheck Then Return False
            Mostrate(riga).Imposta(c, Not GridEXRow.SiNo(Mostrate(riga).Valore(c)), True)
            Return True
        End Function

        ' An edit made by the user goes to the record (and so to its DataRow).
        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If mRiempie OrElse e.RowIndex < 0 OrElse e.RowIndex >= Mostrate.Count Then Exit Sub
            If e.ColumnIndex < 0 OrElse e.ColumnIndex >= RootTable.Columns.Count Then Exit Sub
            Mostrate(e.RowIndex).Imposta(RootTable.Columns(e.ColumnIndex), Rows(e.RowIndex).Cells(e.ColumnIndex).Value, False)
        End Sub

    End Class

End Namespace
