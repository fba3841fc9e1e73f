' Stands in for the Janus WinForms grid (Janus.Windows.GridEX: GridEX, its rows, filters and layouts),
' written from this program's calls. The grid is a DataGridView in virtual mode over its own row list:
' bound grids read a DataView of the bound table, unbound grids hold the rows AddItem creates.
Namespace Janus.Windows.GridEX

    Public Class GridEX
        Inherits DataGridView

        Private _items As New List(Of GridEXRow)    ' every row: AddItem's, or the bound view's
        Private _shown As New List(Of GridEXRow)    ' the rows passing the filter, as displayed
        Private _byRow As New Dictionary(Of DataRow, GridEXRow)
        Private _view As DataView
        Private _row As Integer = -1
        Private _sync, _pending, _stale As Boolean
        Private _layout As GridEXLayout
        Private _filterMode As FilterMode
        Private ReadOnly _filterRow As New List(Of TextBox)   ' the filter row's entries, one a visible column

        Public ReadOnly Property RootTable As Table
        Public ReadOnly Property SelectedItems As SelectedItemCollection
        Public Event RowDoubleClick As EventHandler(Of RowActionEventArgs)
        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)

        ' Settings the designers make that change nothing here.
        Public Property AcceptsEscape As Boolean
        Public Property AllowColumnDrag As Boolean
        Public Property AllowDelete As InheritableBoolean
        Public Property AllowEdit As InheritableBoolean
        Public Property AlternatingColors As Boolean
        Public Property BoundMode As BoundMode
        Public Property BuiltInTextsData As String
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
        Public Property SettingsKey As String
        Public Property UseCompatibleTextRendering As Boolean
        Public Property VisualStyle As VisualStyle

        Public Sub New()
            RootTable = New Table(Me)
            SelectedItems = New SelectedItemCollection(Me)
            VirtualMode = True
            Me.ReadOnly = True   ' tick columns toggle on click (OnCellMouseClick)
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
        End Sub

        ' Columns come from the layout string (format in LAYOUT.md): Key|Caption|DataMember|Width|Visible|Type.
        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return _layout
            End Get
            Set(value As GridEXLayout)
                _layout = value
                RootTable.Columns.List.Clear()
                If value IsNot Nothing AndAlso value.LayoutString IsNot Nothing Then
                    For Each line In value.LayoutString.Split(New String() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                        Dim f = line.Split("|"c)
                        If f.Length >= 6 Then RootTable.Columns.List.Add(New Column(Me, f(0).Trim(), f(1).Trim(), f(2).Trim(), CInt(f(3)), CBool(f(4)), f(5).Trim() = "CheckBox"))
                    Next
                End If
                ShowColumns()
            End Set
        End Property

        ' Automatic shows a filter row under the column headers: an entry per visible column, keeping
        ' the rows whose cell contains its text (as a Contains FilterCondition does); None removes it.
        Public Property FilterMode As FilterMode
            Get
                Return _filterMode
            End Get
            Set(value As FilterMode)
                _filterMode = value
                If _filterRow.Count > 0 Then ColumnHeadersHeight -= _filterRow(0).Height
                For Each b In _filterRow
                    b.Dispose()
                Next
                _filterRow.Clear()
                If value = FilterMode.Automatic Then
                    For Each c In RootTable.Columns.List.FindAll(Function(x) x.Visible)
                        Dim b As New TextBox With {.Tag = c}
                        AddHandler b.TextChanged, Sub() Refetch()
                        _filterRow.Add(b)
                    Next
                    Controls.AddRange(_filterRow.ToArray())
                End If
                If _filterRow.Count > 0 Then ColumnHeadersHeight += _filterRow(0).Height   ' the headers grow by the entries
                PlaceFilterRow()
                Refetch()
            End Set
        End Property

        ' Each entry sits in the bottom of its column's header.
        Private Sub PlaceFilterRow()
            For Each b In _filterRow
                Dim r = GetColumnDisplayRectangle(RootTable.Columns.List.IndexOf(CType(b.Tag, Column)), False)
                b.Visible = r.Width > 0
                b.SetBounds(r.X, ColumnHeadersHeight - b.Height, r.Width, b.Height)
            Next
        End Sub

        ' With the filter row a header's caption goes above its entry (Mono centres it in the whole header).
        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 OrElse _filterRow.Count = 0 Then Return
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim r = e.CellBounds
            r.Height -= _filterRow(0).Height
            TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), e.CellStyle.Font, r, e.CellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            e.Handled = True
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            PlaceFilterRow()
        End Sub

        Protected Overrides Sub OnScroll(e As ScrollEventArgs)
            MyBase.OnScroll(e)
            PlaceFilterRow()
        End Sub

        Public Sub SetDataBinding(dataSource As Object, dataMember As String)
            Dim t = TryCast(dataSource, DataTable)
            If TypeOf dataSource Is DataSet Then t = CType(dataSource, DataSet).Tables(dataMember)
            If TypeOf dataSource Is DataView Then t = CType(dataSource, DataView).Table
            If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf ViewChanged
            _view = If(t Is Nothing, Nothing, New DataView(t))   ' its default row state filter leaves deleted rows out
            If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf ViewChanged
            _byRow.Clear()
            _items.Clear()
            _row = -1
            Refetch()
        End Sub

        ' Rows the program adds to or changes in the bound table show without a Refetch, as a bound grid's do.
        Private Sub ViewChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            _stale = True
            ShowLater()
        End Sub

        Private Sub Fresh()
            If _stale Then Refetch()
        End Sub

        ' Re-reads the bound rows and applies the filter.
        Public Sub Refetch()
            _stale = False
            If _view IsNot Nothing Then
                Dim known = _byRow
                _byRow = New Dictionary(Of DataRow, GridEXRow)
                _items.Clear()
                For Each v As DataRowView In _view
                    Dim r As GridEXRow = Nothing
                    If Not known.TryGetValue(v.Row, r) Then r = New GridEXRow(Me)   ' kept rows keep their unbound cells
                    r.View = v
                    _byRow(v.Row) = r
                    _items.Add(r)
                Next
            End If
            Dim f As New GridEXFilterCondition()   ' the FilterCondition and the filter row's entries, all to match
            If RootTable.FilterCondition IsNot Nothing Then f.AddCondition(RootTable.FilterCondition)
            For Each b In _filterRow
                f.AddCondition(New GridEXFilterCondition(CType(b.Tag, Column), ConditionOperator.Contains, b.Text))
            Next
            _shown = _items.FindAll(AddressOf f.Matches)
            ShowRows()
        End Sub

        Public Function AddItem() As GridEXRow
            Dim r As New GridEXRow(Me)
            _items.Add(r)
            _shown.Add(r)   ' shown until the next filter or Refetch
            ShowRows()
            Return r
        End Function

        Public Sub ClearItems()
            _items.Clear()
            _row = -1
            Refetch()
        End Sub

        Public Shadows ReadOnly Property RowCount As Integer
            Get
                Fresh()
                Return _shown.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Fresh()
                Return _shown.Count
            End Get
        End Property

        ' The current row among the displayed ones; -1 when there is none.
        Public Property Row As Integer
            Get
                Fresh()
                Return _row
            End Get
            Set(value As Integer)
                Fresh()
                If value >= -1 AndAlso value < _shown.Count Then _row = value
                ShowLater()
            End Set
        End Property

        Friend ReadOnly Property Items As List(Of GridEXRow)
            Get
                Return _items
            End Get
        End Property

        Friend ReadOnly Property ShownRows As List(Of GridEXRow)
            Get
                Fresh()
                Return _shown
            End Get
        End Property

        Friend ReadOnly Property CurrentItem As GridEXRow
            Get
                Fresh()
                Return If(_row >= 0 AndAlso _row < _shown.Count, _shown(_row), Nothing)
            End Get
        End Property

        Friend Sub ShowColumns()
            _sync = True
            MyBase.Columns.Clear()
            For Each c In RootTable.Columns.List
                Dim dc = If(c.IsCheck, New DataGridViewCheckBoxColumn(), CType(New DataGridViewTextBoxColumn(), DataGridViewColumn))
                dc.HeaderText = c.Caption
                dc.Width = Math.Max(c.Width, 5)
                dc.Visible = c.Visible
                dc.SortMode = DataGridViewColumnSortMode.NotSortable
                MyBase.Columns.Add(dc)
            Next
            _sync = False
            ShowRows()
        End Sub

        Private Sub ShowRows()
            _row = Math.Min(_row, _shown.Count - 1)
            If _row < 0 AndAlso _shown.Count > 0 Then _row = 0
            ShowLater()
        End Sub

        ' The DataGridView catches up with the rows and the current row once the caller's loop is done.
        Private Sub ShowLater()
            If _pending OrElse Not IsHandleCreated Then Return
            _pending = True
            BeginInvoke(New MethodInvoker(AddressOf Sync))
        End Sub

        Private Sub Sync()
            Fresh()
            _pending = False
            _sync = True
            MyBase.RowCount = If(MyBase.ColumnCount = 0, 0, _shown.Count)
            For c = 0 To MyBase.ColumnCount - 1
                If _row >= 0 AndAlso MyBase.Columns(c).Visible Then
                    CurrentCell = Me(c, _row)
                    Exit For
                End If
            Next
            _sync = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Sync()
        End Sub

        Friend Shared Function TextOf(v As Object) As String
            If TypeOf v Is Date AndAlso CDate(v).TimeOfDay = TimeSpan.Zero Then Return CDate(v).ToShortDateString()
            Return If(IsDBNull(v), "", Convert.ToString(v))
        End Function

        Friend Shared Function AsBool(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) OrElse TypeOf v Is String AndAlso CStr(v) = "" Then Return False
            Return CBool(v)
        End Function

        Protected Overrides Sub OnCellValueNeeded(e As DataGridViewCellValueEventArgs)
            Fresh()
            If e.RowIndex < _shown.Count AndAlso e.ColumnIndex < RootTable.Columns.Count Then
                Dim v = _shown(e.RowIndex).Cells(e.ColumnIndex).Value
                e.Value = If(RootTable.Columns(e.ColumnIndex).IsCheck, CObj(AsBool(v)), TextOf(v))
            End If
            MyBase.OnCellValueNeeded(e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            If Not _sync AndAlso CurrentCell IsNot Nothing Then _row = CurrentCell.RowIndex
        End Sub

        Protected Overrides Sub OnCellMouseDown(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseDown(e)
            If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 Then Row = e.RowIndex   ' the context menu acts on this row
        End Sub

        ' Tick columns stay user-toggleable although the grid is read-only.
        Protected Overrides Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If e.Button <> MouseButtons.Left OrElse e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count OrElse e.ColumnIndex < 0 Then Return
            If Not RootTable.Columns(e.ColumnIndex).IsCheck Then Return
            Dim cell = _shown(e.RowIndex).Cells(e.ColumnIndex)
            cell.Value = Not AsBool(cell.Value)
            InvalidateCell(e.ColumnIndex, e.RowIndex)
        End Sub

        Protected Overrides Sub OnCellMouseDoubleClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left OrElse e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count Then Return
            If e.ColumnIndex >= 0 AndAlso RootTable.Columns(e.ColumnIndex).IsCheck Then Return
            _row = e.RowIndex
            RaiseEvent RowDoubleClick(Me, New RowActionEventArgs(_shown(e.RowIndex)))
        End Sub

        Protected Overrides Sub OnRowPrePaint(e As DataGridViewRowPrePaintEventArgs)
            MyBase.OnRowPrePaint(e)
            If e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count Then Return
            _shown(e.RowIndex).RowStyle = Nothing   ' the handler sets it anew for each painting
            RaiseEvent FormattingRow(Me, New RowLoadEventArgs(_shown(e.RowIndex)))
        End Sub

        ' The row's RowStyle colours its cells' text.
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex >= 0 AndAlso e.RowIndex < _shown.Count AndAlso _shown(e.RowIndex).RowStyle IsNot Nothing Then e.CellStyle.ForeColor = _shown(e.RowIndex).RowStyle.ForeColor
        End Sub

        Public Class Table
            Private ReadOnly _grid As GridEX
            Private _filter As GridEXFilterCondition
            Public ReadOnly Property Columns As ColumnCollection
            ''' <summary>
            ''' HeaderLines is stored, but nothing in this stub reads it, so the header height never
            ''' follows it. In Janus, it sets how many lines of text the column headers hold.
            ''' </summary>
            Public Property HeaderLines As Integer = 1

            Friend Sub New(grid As GridEX)
                _grid = grid
                Columns = New ColumnCollection(grid)
            End Sub

            ' Applies at once and again on every Refetch.
            Public Property FilterCondition As GridEXFilterCondition
                Get
                    Return _filter
                End Get
                Set(value As GridEXFilterCondition)
                    _filter = value
                    _grid.Refetch()
                End Set
            End Property
        End Class

        Public Class Column
            Private ReadOnly _grid As GridEX
            Private _width As Integer, _visible As Boolean
            Friend ReadOnly Key, Caption, DataMember As String
            Friend ReadOnly IsCheck As Boolean

            Friend Sub New(grid As GridEX, key As String, caption As String, dataMember As String, width As Integer, visible As Boolean, isCheck As Boolean)
                _grid = grid
                Me.Key = key
                Me.Caption = caption
                Me.DataMember = dataMember
                _width = width
                _visible = visible
                Me.IsCheck = isCheck
            End Sub

            Public Property Width As Integer
                Get
                    Return _width
                End Get
                Set(value As Integer)
                    _width = value
                    _grid.ShowColumns()
                End Set
            End Property

            Public Property Visible As Boolean
                Get
                    Return _visible
                End Get
                Set(value As Boolean)
                    _visible = value
                    _grid.ShowColumns()
                End Set
            End Property
        End Class

        Public Class ColumnCollection
            Private ReadOnly _grid As GridEX
            Friend ReadOnly List As New List(Of Column)

            Friend Sub New(grid As GridEX)
                _grid = grid
            End Sub

            Default Public ReadOnly Property Item(index As Integer) As Column
                Get
                    Return List(index)
                End Get
            End Property

            Default Public ReadOnly Property Item(key As String) As Column
                Get
                    Return List.Find(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
                End Get
            End Property

            Public ReadOnly Property Count As Integer
                Get
                    Return List.Count
                End Get
            End Property

            ' An unbound text column keyed and captioned by key.
            Public Function Add(key As String) As Column
                Dim c As New Column(_grid, key, key, "", 100, True, False)
                List.Add(c)
                _grid.ShowColumns()
                Return c
            End Function

            Public Sub Clear()
                List.Clear()
                _grid.ShowColumns()
            End Sub
        End Class

        Public Class SelectedItemCollection
            Private ReadOnly _grid As GridEX

            Friend Sub New(grid As GridEX)
                _grid = grid
            End Sub

            ' Only the current row is ever selected.
            Default Public ReadOnly Property Item(index As Integer) As SelectedItem
                Get
                    ' The index is ignored here. Any index yields the current row, and an item is
                    ' wrapped even when there is none, so GetRow then gives Nothing. Janus instead
                    ' indexes into its list of selected rows.
                    Return New SelectedItem(_grid.CurrentItem)
                End Get
            End Property
        End Class

        Public Class SelectedItem
            Private ReadOnly _row As GridEXRow

            Friend Sub New(row As GridEXRow)
                _row = row
            End Sub

            Public Function GetRow() As GridEXRow
                Return _row
            End Function
        End Class
    End Class

    Public Class GridEXRow
        Friend ReadOnly Grid As GridEX
        Friend View As DataRowView                                           ' Nothing in unbound grids
        Friend ReadOnly Extra As New Dictionary(Of GridEX.Column, Object)   ' cells of unbound columns
        Public ReadOnly Property Cells As CellCollection
        Public Property RowStyle As GridEXFormatStyle   ' set by the FormattingRow handler

        Friend Sub New(grid As GridEX)
            Me.Grid = grid
            Cells = New CellCollection(Me)
        End Sub

        Public Sub BeginEdit()
            If View IsNot Nothing Then View.BeginEdit()
        End Sub

        Public Sub EndEdit()
            If View IsNot Nothing Then View.EndEdit()
        End Sub

        ' A bound row is marked deleted in its table (and so leaves the view); an unbound one is dropped.
        Public Sub Delete()
            If View IsNot Nothing Then View.Delete() Else Grid.Items.Remove(Me)
            Grid.Refetch()
        End Sub

        ' The tick of the first CheckBox column.
        Public Property CheckState As RowCheckState
            Get
                Dim c = Grid.RootTable.Columns.List.Find(Function(x) x.IsCheck)
                Return If(c IsNot Nothing AndAlso GridEX.AsBool(New Cell(Me, c).Value), RowCheckState.Checked, RowCheckState.Unchecked)
            End Get
            Set(value As RowCheckState)
                Dim c = Grid.RootTable.Columns.List.Find(Function(x) x.IsCheck)
                If c IsNot Nothing Then Cells(Grid.RootTable.Columns.List.IndexOf(c)).Value = (value = RowCheckState.Checked)
            End Set
        End Property

        Public Class Cell
            Private ReadOnly _row As GridEXRow
            Private ReadOnly _col As GridEX.Column

            Friend Sub New(row As GridEXRow, col As GridEX.Column)
                _row = row
                _col = col
            End Sub

            Private ReadOnly Property Bound As Boolean
                Get
                    Return _row.View IsNot Nothing AndAlso _col.DataMember <> ""
                End Get
            End Property

            Public Property Value As Object
                Get
                    If Bound Then Return _row.View(_col.DataMember)
                    Dim v As Object = Nothing
                    If _row.Extra.TryGetValue(_col, v) OrElse Not _col.IsCheck Then Return v
                    Return False
                End Get
                Set(value As Object)
                    If Bound Then
                        Dim t = _row.View.Row.Table.Columns(_col.DataMember).DataType
                        If value Is Nothing OrElse t IsNot GetType(String) AndAlso TypeOf value Is String AndAlso CStr(value) = "" Then value = DBNull.Value
                        _row.View(_col.DataMember) = value
                    Else
                        _row.Extra(_col) = If(_col.IsCheck, CObj(GridEX.AsBool(value)), value)
                    End If
                End Set
            End Property

            Public ReadOnly Property Text As String
                Get
                    Return GridEX.TextOf(Value)
                End Get
            End Property
        End Class

        Public Class CellCollection
            Private ReadOnly _row As GridEXRow

            Friend Sub New(row As GridEXRow)
                _row = row
            End Sub

            Default Public ReadOnly Property Item(index As Integer) As Cell
                Get
                    Return New Cell(_row, _row.Grid.RootTable.Columns(index))
                End Get
            End Property

            Default Public ReadOnly Property Item(key As String) As Cell
                Get
                    Return New Cell(_row, _row.Grid.RootTable.Columns(key))
                End Get
            End Property
        End Class
    End Class

    ' One test (column Contains value), a group of conditions joined by And/Or, or both.
    Public Class GridEXFilterCondition
        Private ReadOnly _column As GridEX.Column
        Private ReadOnly _value As String
        Private ReadOnly _parts As New List(Of KeyValuePair(Of LogicalOperator, GridEXFilterCondition))

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The conditionOperator argument is ignored here. Every test is a case-insensitive
        ''' Contains on the cell's text, where a Janus condition applies the operator it is given.
        ''' </summary>
        Public Sub New(column As GridEX.Column, conditionOperator As ConditionOperator, value1 As Object)
            _column = column
            _value = If(value1 Is Nothing, "", value1.ToString())
        End Sub

        Public Sub AddCondition(condition As GridEXFilterCondition)
            AddCondition(LogicalOperator.And, condition)
        End Sub

        Public Sub AddCondition(logicalOperator As LogicalOperator, condition As GridEXFilterCondition)
            _parts.Add(New KeyValuePair(Of LogicalOperator, GridEXFilterCondition)(logicalOperator, condition))
        End Sub

        Friend Function Matches(row As GridEXRow) As Boolean
            Dim m As Boolean? = Nothing
            If _column IsNot Nothing Then m = GridEX.TextOf(New GridEXRow.Cell(row, _column).Value).IndexOf(_value, StringComparison.CurrentCultureIgnoreCase) >= 0
            For Each p In _parts
                If m Is Nothing Then
                    m = p.Value.Matches(row)
                ElseIf p.Key = LogicalOperator.Or Then
                    m = m.Value OrElse p.Value.Matches(row)
                Else
                    m = m.Value AndAlso p.Value.Matches(row)
                End If
            Next
            Return If(m, True)
        End Function
    End Class

    Public Class GridEXFormatStyle
        Public Property ForeColor As Color
    End Class

    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    Public Class RowActionEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow

        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As GridEXRow

        Public Sub New(row As GridEXRow)
            Me.Row = row
        End Sub
    End Class

    Public Enum BoundMode
        Bound
        Unbound
    End Enum

    Public Enum ConditionOperator
        Contains
    End Enum

    Public Enum LogicalOperator
        [And]
        [Or]
    End Enum

    Public Enum RowCheckState
        Unchecked
        Checked
    End Enum

    Public Enum FilterMode
        None
        Automatic
    End Enum

    Public Enum FilterRowButtonStyle
        None
        ConditionOperatorDropDown
        ConditionalOperator
        ConditionOperatorDropDownAndDropDownList
    End Enum

    Public Enum FilterRowUpdateMode
        WhenValueChanges
    End Enum

    Public Enum HideSelection
        HighlightInactive
    End Enum

    Public Enum EnterKeyBehavior
        None
        NextCell
        ControlEnter
    End Enum

    Public Enum FitColumnsMode
        SizingColumns
    End Enum

End Namespace
