' Stand-in for DevExpress (not the real product): DevExpress.XtraGrid.Views.Base.BaseView and
' DevExpress.XtraGrid.Views.Grid.GridView. A GridView keeps its own order of the data source's
' rows (filter, grouping, sorting), its focused row (kept in step with the data source's
' CurrencyManager), its summaries and its layout; its GridControl shows it.

Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class ViewsStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class BandedGridStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class ViewInfoStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Printing
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class PrintingStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a GridControl's data.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Protected InitCount As Integer

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                If _gridControl Is value Then Return
                _gridControl = value
                If value IsNot Nothing Then value.AdoptView(Me)
                OnGridControlChanged()
            End Set
        End Property

        Friend Overridable Sub OnGridControlChanged()
        End Sub

        ''' <summary>Starts editing the focused cell.</summary>
        Public Overridable Sub ShowEditor()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If InitCount > 0 Then InitCount -= 1
            If InitCount = 0 Then OnEndInit()
        End Sub

        Friend Overridable Sub OnEndInit()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
    End Enum

    ''' <summary>Raised when a new row has been added through the grid.</summary>
    Public Class InitNewRowEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' This stub's InitNewRowEventArgs carries no data, unlike DevExpress, whose arguments give
        ''' the new row's RowHandle. Handlers that read the handle cannot be built against this
        ''' stub.
        ''' </summary>
        Friend Sub New()
        End Sub
    End Class

    Public Delegate Sub InitNewRowEventHandler(ByVal sender As Object, ByVal e As InitNewRowEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' This stub's RowCellStyleEventArgs is empty, and GridView never raises an event with it.
        ''' DevExpress passes the cell's RowHandle, Column and Appearance so that a handler can
        ''' restyle that one cell.
        ''' </summary>
        Friend Sub New()
        End Sub
    End Class

    Public Class GridOptionsView
        Friend Event Changed As EventHandler
        Private _showGroupPanel As Boolean = True
        Private _showAutoFilterRow As Boolean
        Private _columnAutoWidth As Boolean = True
        Private _rowAutoHeight As Boolean

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property ShowGroupPanel As Boolean
            Get
                Return _showGroupPanel
            End Get
            Set(value As Boolean)
                _showGroupPanel = value
                OnChanged()
            End Set
        End Property

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(value As Boolean)
                _showAutoFilterRow = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Columns share the grid's width instead of keeping their own widths.</summary>
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(value As Boolean)
                _columnAutoWidth = value
                OnChanged()
            End Set
        End Property

        Public Property RowAutoHeight As Boolean
            Get
                Return _rowAutoHeight
            End Get
            Set(value As Boolean)
                _rowAutoHeight = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class GridOptionsBehavior
        Friend Event Changed As EventHandler
        Private _editable As Boolean = True

        Public Property AllowIncrementalSearch As Boolean
        Public Property KeepGroupExpandedOnSorting As Boolean = True

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        Friend Event Changed As EventHandler
        Private _allowRowSizing As Boolean

        Public Property AllowGroup As Boolean = True

        Public Property AllowRowSizing As Boolean
            Get
                Return _allowRowSizing
            End Get
            Set(value As Boolean)
                _allowRowSizing = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class GridOptionsDetail
        Public Property EnableDetailToolTip As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property EnableFooterMenu As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelectMode As GridMultiSelectMode = GridMultiSelectMode.RowSelect
    End Class

    Public Class OptionsLayoutGrid
        Public Property StoreAllOptions As Boolean
    End Class

    Public Class GridViewAppearances
        Private ReadOnly _focusedCell As New AppearanceObject
        Private ReadOnly _focusedRow As New AppearanceObject

        Public ReadOnly Property FocusedCell As AppearanceObject
            Get
                Return _focusedCell
            End Get
        End Property

        Public ReadOnly Property FocusedRow As AppearanceObject
            Get
                Return _focusedRow
            End Get
        End Property
    End Class

    ''' <summary>A group row: rows with equal values in the grouping columns down to Level.</summary>
    Friend Class GroupRowInfo
        Friend Level As Integer
        Friend Column As GridColumn
        Friend Value As Object
        Friend FirstHandle As Integer
        Friend Count As Integer
        Friend Key As String
        Friend SummaryText As String = ""
    End Class

    ''' <summary>A table view of the rows of its GridControl's data source.</summary>
    Public Class GridView
        Inherits Base.BaseView

        Friend Const InvalidRowHandle As Integer = Integer.MinValue

        Private Shared _stamp As Long

        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _sortInfo As GridColumnSortInfoCollection
        Private ReadOnly _formatConditions As New StyleFormatConditionCollection
        Private ReadOnly _groupSummary As New GridSummaryItemCollection
        Private ReadOnly _appearance As New GridViewAppearances
        Private ReadOnly _optionsView As New GridOptionsView
        Private ReadOnly _optionsBehavior As New GridOptionsBehavior
        Private ReadOnly _optionsCustomization As New GridOptionsCustomization
        Private ReadOnly _optionsDetail As New GridOptionsDetail
        Private ReadOnly _optionsMenu As New GridOptionsMenu
        Private ReadOnly _optionsNavigation As New GridOptionsNavigation
        Private ReadOnly _optionsSelection As New GridOptionsSelection
        Private ReadOnly _optionsLayout As New OptionsLayoutGrid

        Private ReadOnly _sortColumns As New List(Of GridColumn)
        Private ReadOnly _groupColumns As New List(Of GridColumn)
        Private _filter As CriteriaNode
        Private ReadOnly _autoFilterTexts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ' The rows: list indices of the data rows in view order, the handle of each list index,
        ' and, when grouped, the visible rows and the groups.
        Private _list As IList
        Private _props As PropertyDescriptorCollection
        Private ReadOnly _dataIndices As New List(Of Integer)
        Private ReadOnly _handleOfIndex As New Dictionary(Of Integer, Integer)
        Private _displayRows As List(Of Integer)
        Private _visibleIndexOfHandle As Dictionary(Of Integer, Integer)
        Private ReadOnly _groups As New List(Of GroupRowInfo)
        Private ReadOnly _collapsed As New HashSet(Of String)
        Private _focusedHandle As Integer = InvalidRowHandle
        Private _dirty As Boolean = True
        Private _rebuilding As Boolean
        Private _syncing As Integer
        Private _searchText As String = ""
        Private _customizationForm As Form

        Public Event CustomSummaryCalculate As CustomSummaryEventHandler
        Public Event InitNewRow As InitNewRowEventHandler

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            _sortInfo = New GridColumnSortInfoCollection(Me)
            AddHandler _formatConditions.Changed, Sub(s, e) Notify(GridChange.Appearance)
            AddHandler _optionsView.Changed, Sub(s, e) Notify(GridChange.Columns)
            AddHandler _optionsBehavior.Changed, Sub(s, e) Notify(GridChange.Columns)
            AddHandler _optionsCustomization.Changed, Sub(s, e) Notify(GridChange.Columns)
        End Sub

        Friend Shared Function NextStamp() As Long
            _stamp += 1
            Return _stamp
        End Function

#Region "Settings"

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
            Get
                Return _sortInfo
            End Get
        End Property

        Public ReadOnly Property FormatConditions As StyleFormatConditionCollection
            Get
                Return _formatConditions
            End Get
        End Property

        Public ReadOnly Property GroupSummary As GridSummaryItemCollection
            Get
                Return _groupSummary
            End Get
        End Property

        Public ReadOnly Property Appearance As GridViewAppearances
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property OptionsView As GridOptionsView
            Get
                Return _optionsView
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior As GridOptionsBehavior
            Get
                Return _optionsBehavior
            End Get
        End Property

        Public ReadOnly Property OptionsCustomization As GridOptionsCustomization
            Get
                Return _optionsCustomization
            End Get
        End Property

        Public ReadOnly Property OptionsDetail As GridOptionsDetail
            Get
                Return _optionsDetail
            End Get
        End Property

        Public ReadOnly Property OptionsMenu As GridOptionsMenu
            Get
                Return _optionsMenu
            End Get
        End Property

        Public ReadOnly Property OptionsNavigation As GridOptionsNavigation
            Get
                Return _optionsNavigation
            End Get
        End Property

        Public ReadOnly Property OptionsSelection As GridOptionsSelection
            Get
                Return _optionsSelection
            End Get
        End Property

        Public ReadOnly Property OptionsLayout As OptionsLayoutGrid
            Get
                Return _optionsLayout
            End Get
        End Property

        ''' <summary>Where the column chooser window opens.</summary>
        Public Property CustomizationFormBounds As Rectangle

#End Region

#Region "Changes and the GridControl"

        Friend Enum GridChange
            Columns
            Data
            Focus
            Filter
            Appearance
        End Enum

        Private ReadOnly Property IsMain As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.MainView Is Me
            End Get
        End Property

        Private Sub Notify(ByVal change As GridChange)
            If InitCount = 0 AndAlso IsMain Then GridControl.OnViewChanged(Me, change)
        End Sub

        Friend Sub OnColumnsChanged()
            Notify(GridChange.Columns)
        End Sub

        Friend Overrides Sub OnGridControlChanged()
            DataSourceChanged()
        End Sub

        Friend Overrides Sub OnEndInit()
            NormalizeVisibleIndexes()
            Notify(GridChange.Columns)
            DataSourceChanged()
        End Sub

        ''' <summary>The data source, or this view's place as main view, changed.</summary>
        Friend Sub DataSourceChanged()
            _dirty = True
            If InitCount = 0 AndAlso IsMain Then Rebuild()
        End Sub

        ''' <summary>The rows of the data source changed.</summary>
        Friend Sub OnListChanged()
            _dirty = True
            If InitCount = 0 AndAlso IsMain Then Rebuild()
        End Sub

        ''' <summary>The data source's current row moved: focus its row.</summary>
        Friend Sub OnPositionChanged()
            If _syncing > 0 OrElse _dirty Then Return
            Dim cm = CurrentManager()
            If cm Is Nothing OrElse cm.Position < 0 Then Return
            Dim h As Integer = GetRowHandle(cm.Position)
            If h <> InvalidRowHandle AndAlso h <> _focusedHandle Then
                _focusedHandle = h
                Notify(GridChange.Focus)
            End If
        End Sub

        Private Function CurrentManager() As CurrencyManager
            If GridControl Is Nothing Then Return Nothing
            Return GridControl.CurrentManager
        End Function

        Friend Sub MarkDirty()
            _dirty = True
        End Sub

        Friend Sub EnsureData()
            If _dirty AndAlso Not _rebuilding Then Rebuild()
        End Sub

#End Region

#Region "Columns: order, sorting, grouping"

        ''' <summary>The shown columns in their order.</summary>
        Friend Function VisibleColumns() As List(Of GridColumn)
            Return _columns.Where(Function(c) c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ThenBy(Function(c) c.VisibleStamp).ToList
        End Function

        Private Sub NormalizeVisibleIndexes()
            Dim i As Integer = 0
            For Each c In VisibleColumns()
                c.SetVisibleIndexValue(i)
                i += 1
            Next
        End Sub

        ''' <summary>Shows a column at a place among the visible columns (-1 hides it).</summary>
        Friend Sub MoveColumn(ByVal column As GridColumn, ByVal index As Integer)
            column.VisibleStamp = NextStamp()
            If InitCount > 0 Then
                column.SetVisibleIndexValue(index)
                Return
            End If
            Dim shown = VisibleColumns()
            shown.Remove(column)
            column.SetVisibleIndexValue(-1)
            If index >= 0 Then shown.Insert(Math.Min(index, shown.Count), column)
            For i As Integer = 0 To shown.Count - 1
                shown(i).SetVisibleIndexValue(i)
            Next
            Notify(GridChange.Columns)
        End Sub

        Friend Sub OnColumnsAdded(ByVal added() As GridColumn)
            If InitCount = 0 Then NormalizeVisibleIndexes()
            For Each c In added
                If c Is Nothing Then Continue For
                If c.PendingSortIndex >= 0 Then
                    Dim p As Integer = c.PendingSortIndex
                    c.PendingSortIndex = -1
                    SetSortIndex(c, p)
                End If
                If c.GroupIndexValue >= 0 Then
                    Dim g As Integer = c.GroupIndexValue
                    c.GroupIndexValue = -1
                    SetGroupIndex(c, g)
                End If
            Next
            Notify(GridChange.Columns)
            DataSourceChanged()
        End Sub

        Friend Function SortIndexOf(ByVal column As GridColumn) As Integer
            Return _sortColumns.IndexOf(column)
        End Function

        Friend Sub SetSortIndex(ByVal column As GridColumn, ByVal index As Integer)
            _sortColumns.Remove(column)
            If index >= 0 Then
                _sortColumns.Insert(Math.Min(index, _sortColumns.Count), column)
                If column.SortOrder = ColumnSortOrder.None Then column.SetSortOrderValue(ColumnSortOrder.Ascending)
            Else
                column.SetSortOrderValue(ColumnSortOrder.None)
            End If
            SortChanged()
        End Sub

        Friend Sub OnSortOrderSet(ByVal column As GridColumn)
            If column.SortOrder = ColumnSortOrder.None Then
                _sortColumns.Remove(column)
            ElseIf Not _sortColumns.Contains(column) Then
                _sortColumns.Add(column)
            End If
            SortChanged()
        End Sub

        Friend Sub SetGroupIndex(ByVal column As GridColumn, ByVal index As Integer)
            _groupColumns.Remove(column)
            If index >= 0 Then _groupColumns.Insert(Math.Min(index, _groupColumns.Count), column)
            For Each c In _columns
                c.GroupIndexValue = _groupColumns.IndexOf(c)
            Next
            SortChanged()
        End Sub

        Private Sub SortChanged()
            _dirty = True
            Notify(GridChange.Columns)
            If InitCount = 0 AndAlso IsMain Then Rebuild()
        End Sub

        ''' <summary>Sorts by one column only (a click on its header), or adds it to the sort (with Shift).</summary>
        Friend Sub SortByClick(ByVal column As GridColumn, ByVal addToSort As Boolean)
            If column.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            Dim order As ColumnSortOrder = If(column.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            If Not addToSort Then
                For Each c In _sortColumns.ToList
                    If c IsNot column Then c.SetSortOrderValue(ColumnSortOrder.None)
                Next
                _sortColumns.RemoveAll(Function(c) c IsNot column)
            End If
            column.SetSortOrderValue(order)
            If Not _sortColumns.Contains(column) Then _sortColumns.Add(column)
            SortChanged()
        End Sub

        Friend Sub SortByClickOrder(ByVal column As GridColumn, ByVal order As ColumnSortOrder)
            For Each c In _sortColumns.ToList
                If c IsNot column Then c.SetSortOrderValue(ColumnSortOrder.None)
            Next
            _sortColumns.RemoveAll(Function(c) c IsNot column)
            column.SetSortOrderValue(order)
            If Not _sortColumns.Contains(column) Then _sortColumns.Add(column)
            SortChanged()
        End Sub

        Public ReadOnly Property GroupCount As Integer
            Get
                Return _groupColumns.Count
            End Get
        End Property

        Public Sub ClearGrouping()
            _groupColumns.Clear()
            For Each c In _columns
                c.GroupIndexValue = -1
            Next
            SortChanged()
        End Sub

        ''' <summary>The type of a field of the data source, or Nothing.</summary>
        Friend Function FieldType(ByVal fieldName As String) As Type
            Dim pd = FindProperty(fieldName)
            If pd Is Nothing Then Return Nothing
            Return If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
        End Function

        Private Function FindProperty(ByVal fieldName As String) As PropertyDescriptor
            If _props Is Nothing AndAlso GridControl IsNot Nothing Then _props = GridControl.ItemProperties
            If _props Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return _props.Find(fieldName, True)
        End Function

#End Region

#Region "Filter"

        ''' <summary>The filter in DevExpress criteria text, e.g. "[City] Like '%ton%' Or [Zip] Like '%ton%'".</summary>
        Public Property ActiveFilterString As String
            Get
                Return CriteriaFilter.ToCriteriaString(_filter)
            End Get
            Set(value As String)
                _filter = CriteriaFilter.Parse(value)
                _autoFilterTexts.Clear()
                FilterChanged()
            End Set
        End Property

        Public Sub ClearColumnsFilter()
            _filter = Nothing
            _autoFilterTexts.Clear()
            FilterChanged()
        End Sub

        ''' <summary>Removes the filter parts that test only this field.</summary>
        Friend Sub ClearColumnFilter(ByVal fieldName As String)
            _filter = CriteriaFilter.RemoveField(_filter, fieldName)
            _autoFilterTexts.Remove(fieldName)
            FilterChanged()
        End Sub

        Private Sub FilterChanged()
            _dirty = True
            Notify(GridChange.Filter)
            If InitCount = 0 AndAlso IsMain Then Rebuild()
        End Sub

        Friend Function AutoFilterText(ByVal fieldName As String) As String
            Dim text As String = Nothing
            If _autoFilterTexts.TryGetValue(fieldName, text) Then Return text
            Return ""
        End Function

        ''' <summary>
        ''' The filter row: text typed under a column keeps the rows whose value starts with it
        ''' (or equals it, for numbers, dates and check boxes).
        ''' </summary>
        Friend Sub SetAutoFilter(ByVal fieldName As String, ByVal text As String)
            _filter = CriteriaFilter.RemoveField(_filter, fieldName)
            _autoFilterTexts.Remove(fieldName)
            If Not String.IsNullOrEmpty(text) Then
                _autoFilterTexts(fieldName) = text
                Dim t As Type = FieldType(fieldName)
                Dim value As Object = Nothing
                Dim test As New CriteriaTest With {.Left = New CriteriaOperand With {.FieldName = fieldName}}
                If t IsNot Nothing AndAlso t IsNot GetType(String) AndAlso TryParseValue(text, t, value) Then
                    test.Op = "="
                    test.Right = New CriteriaOperand With {.Value = value}
                Else
                    test.Op = "LIKE"
                    test.Right = New CriteriaOperand With {.Value = CriteriaFilter.EscapeLike(text) & "%"}
                End If
                _filter = CriteriaFilter.AndAlsoNode(_filter, test)
            End If
            _dirty = True
            If InitCount = 0 AndAlso IsMain Then Rebuild()
        End Sub

        Private Shared Function TryParseValue(ByVal text As String, ByVal t As Type, ByRef value As Object) As Boolean
            Try
                If t Is GetType(Boolean) Then
                    value = Boolean.Parse(text.Trim)
                ElseIf t Is GetType(Date) Then
                    value = Date.Parse(text)
                Else
                    value = Convert.ChangeType(Decimal.Parse(text), t)
                End If
                Return True
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
        End Function

        ''' <summary>The list indices of the rows that pass the filter.</summary>
        Private Function PassingRows(ByVal count As Integer) As HashSet(Of Integer)
            Dim result As New HashSet(Of Integer)
            If _filter Is Nothing Then
                For i As Integer = 0 To count - 1
                    result.Add(i)
                Next
                Return result
            End If
            Dim firstView As DataRowView = If(count > 0, TryCast(_list(0), DataRowView), Nothing)
            If firstView IsNot Nothing Then
                ' Rows of a DataTable: the table's own RowFilter decides.
                Dim table As DataTable = firstView.Row.Table
                Dim dv As New DataView(table) With {.RowFilter = CriteriaFilter.ToRowFilter(CriteriaFilter.ToCriteriaString(_filter), table)}
                Dim pass As New HashSet(Of DataRow)
                For Each r As DataRowView In dv
                    pass.Add(r.Row)
                Next
                ' A DataView left open would go on following every change of the table.
                dv.Dispose()
                For i As Integer = 0 To count - 1
                    Dim drv = TryCast(_list(i), DataRowView)
                    If drv IsNot Nothing AndAlso (pass.Contains(drv.Row) OrElse drv.Row.RowState = DataRowState.Detached) Then result.Add(i)
                Next
                Return result
            End If
            ' Plain objects: their properties are copied into a table for the RowFilter.
            Dim snapshot As New DataTable
            If _props IsNot Nothing Then
                For Each pd As PropertyDescriptor In _props
                    Dim t As Type = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
                    If Not (t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(Date)) Then t = GetType(String)
                    If Not snapshot.Columns.Contains(pd.Name) Then snapshot.Columns.Add(pd.Name, t)
                Next
                snapshot.Columns.Add("__index", GetType(Integer))
                For i As Integer = 0 To count - 1
                    Dim row As DataRow = snapshot.NewRow
                    For Each pd As PropertyDescriptor In _props
                        Dim v As Object = pd.GetValue(_list(i))
                        If v IsNot Nothing AndAlso snapshot.Columns(pd.Name).DataType Is GetType(String) Then v = Convert.ToString(v)
                        row(pd.Name) = If(v, DBNull.Value)
                    Next
                    row("__index") = i
                    snapshot.Rows.Add(row)
                Next
            End If
            Dim sv As New DataView(snapshot) With {.RowFilter = CriteriaFilter.ToRowFilter(CriteriaFilter.ToCriteriaString(_filter), snapshot)}
            For Each r As DataRowView In sv
                result.Add(CInt(r("__index")))
            Next
            sv.Dispose()
            Return result
        End Function

#End Region

#Region "Building the rows"

        ''' <summary>Filters, groups and sorts the rows, works out the summaries and refocuses.</summary>
        Friend Sub Rebuild()
            If _rebuilding Then
                _dirty = True
                Return
            End If
            _rebuilding = True
            Try
                Dim passes As Integer = 0
                Do
                    _dirty = False
                    BuildRows()
                    passes += 1
                Loop While _dirty AndAlso passes < 3
                RunSummaries()
            Finally
                _rebuilding = False
            End Try
            RestoreFocus()
            Notify(GridChange.Data)
        End Sub

        Private Sub BuildRows()
            _list = Nothing
            _props = Nothing
            If GridControl IsNot Nothing Then
                _list = GridControl.DataList
                _props = GridControl.ItemProperties
            End If
            _dataIndices.Clear()
            _handleOfIndex.Clear()
            _groups.Clear()
            _displayRows = Nothing
            _visibleIndexOfHandle = Nothing
            Dim count As Integer = If(_list Is Nothing, 0, _list.Count)
            If count = 0 Then Return
            Dim pass = PassingRows(count)

            ' Sort keys: grouping columns first, then sorting columns.
            Dim keys As New List(Of GridColumn)(_groupColumns)
            For Each c In _sortColumns
                If Not keys.Contains(c) Then keys.Add(c)
            Next
            Dim indices As New List(Of Integer)
            For i As Integer = 0 To count - 1
                If pass.Contains(i) Then indices.Add(i)
            Next
            If keys.Count > 0 Then
                Dim values As New List(Of Object())
                Dim pds = keys.Select(Function(c) FindProperty(c.FieldName)).ToArray
                Dim byIndex As New Dictionary(Of Integer, Object())
                For Each i In indices
                    Dim item As Object = _list(i)
                    byIndex(i) = pds.Select(Function(pd) If(pd Is Nothing, Nothing, pd.GetValue(item))).ToArray
                Next
                Dim desc = keys.Select(Function(c) c.SortOrder = ColumnSortOrder.Descending).ToArray
                indices.Sort(Function(a, b)
                                 Dim va = byIndex(a)
                                 Dim vb = byIndex(b)
                                 For k As Integer = 0 To keys.Count - 1
                                     Dim c As Integer = CompareForSort(va(k), vb(k))
                                     If c <> 0 Then Return If(desc(k), -c, c)
                                 Next
                                 Return a.CompareTo(b)
                             End Function)
            End If
            _dataIndices.AddRange(indices)
            For h As Integer = 0 To _dataIndices.Count - 1
                _handleOfIndex(_dataIndices(h)) = h
            Next
            If _groupColumns.Count > 0 Then BuildGroups()
        End Sub

        Private Sub BuildGroups()
            _displayRows = New List(Of Integer)
            _visibleIndexOfHandle = New Dictionary(Of Integer, Integer)
            Dim levels As Integer = _groupColumns.Count
            Dim pds = _groupColumns.Select(Function(c) FindProperty(c.FieldName)).ToArray
            Dim open(levels - 1) As GroupRowInfo
            Dim prev() As Object = Nothing
            For h As Integer = 0 To _dataIndices.Count - 1
                Dim item As Object = _list(_dataIndices(h))
                Dim vals = pds.Select(Function(pd) If(pd Is Nothing, Nothing, pd.GetValue(item))).ToArray
                Dim startLevel As Integer = levels
                For l As Integer = 0 To levels - 1
                    If prev Is Nothing OrElse CompareForSort(prev(l), vals(l)) <> 0 Then
                        startLevel = l
                        Exit For
                    End If
                Next
                For l As Integer = startLevel To levels - 1
                    Dim key As String = If(l > 0, open(l - 1).Key & "|", "") & Convert.ToString(vals(l))
                    open(l) = New GroupRowInfo With {.Level = l, .Column = _groupColumns(l), .Value = vals(l), .FirstHandle = h, .Key = key}
                    _groups.Add(open(l))
                    If Not AnyCollapsed(open, l - 1) Then
                        Dim gh As Integer = -_groups.Count
                        _visibleIndexOfHandle(gh) = _displayRows.Count
                        _displayRows.Add(gh)
                    End If
                Next
                For l As Integer = 0 To levels - 1
                    open(l).Count += 1
                Next
                If Not AnyCollapsed(open, levels - 1) Then
                    _visibleIndexOfHandle(h) = _displayRows.Count
                    _displayRows.Add(h)
                End If
                prev = vals
            Next
        End Sub

        Private Function AnyCollapsed(ByVal open() As GroupRowInfo, ByVal upTo As Integer) As Boolean
            For l As Integer = 0 To upTo
                If _collapsed.Contains(open(l).Key) Then Return True
            Next
            Return False
        End Function

        ''' <summary>Opens or closes a group row.</summary>
        Friend Sub ToggleGroup(ByVal handle As Integer)
            Dim g = GroupOf(handle)
            If g Is Nothing Then Return
            If Not _collapsed.Remove(g.Key) Then _collapsed.Add(g.Key)
            _dirty = True
            Rebuild()
            _focusedHandle = handle
            Notify(GridChange.Focus)
        End Sub

        Private Function GroupOf(ByVal handle As Integer) As GroupRowInfo
            If handle >= 0 OrElse handle = InvalidRowHandle Then Return Nothing
            Dim i As Integer = -handle - 1
            If i < _groups.Count Then Return _groups(i)
            Return Nothing
        End Function

        ''' <summary>Runs each custom summary: Start, Calculate for each of its rows, then Finalize.</summary>
        Private Sub RunSummaries()
            For Each g In _groups
                Dim texts As New List(Of String)
                For Each item In _groupSummary
                    Dim value = RunSummary(item, item.FieldName, Enumerable.Range(g.FirstHandle, g.Count))
                    texts.Add(item.FormatValue(value))
                Next
                g.SummaryText = String.Join(", ", texts.Where(Function(t) t <> ""))
            Next
            For Each col In _columns.ToList
                For Each item In col.Summary
                    Dim field As String = If(item.FieldName <> "", item.FieldName, col.FieldName)
                    item.SummaryValue = RunSummary(item, field, Enumerable.Range(0, _dataIndices.Count))
                Next
            Next
        End Sub

        ''' <summary>
        ''' In this stub every summary item is run through CustomSummaryCalculate (Start, then
        ''' Calculate for each row, then Finalize), and the view works out no total of its own. With
        ''' no handler, the value stays whatever CustomSummaryEventArgs starts with. DevExpress
        ''' works out Sum, Count, Min, Max and Average itself and raises this event only for items
        ''' of the Custom type.
        ''' </summary>
        Private Function RunSummary(ByVal item As GridSummaryItem, ByVal field As String, ByVal rowHandles As IEnumerable(Of Integer)) As Object
            Dim e As New CustomSummaryEventArgs(item, CustomSummaryProcess.Start, Nothing, InvalidRowHandle, Nothing)
            RaiseEvent CustomSummaryCalculate(Me, e)
            Dim total As Object = e.TotalValue
            For Each h In rowHandles.ToList
                e = New CustomSummaryEventArgs(item, CustomSummaryProcess.Calculate, GetRowCellValue(h, field), h, total)
                RaiseEvent CustomSummaryCalculate(Me, e)
                total = e.TotalValue
            Next
            e = New CustomSummaryEventArgs(item, CustomSummaryProcess.Finalize, Nothing, InvalidRowHandle, total)
            RaiseEvent CustomSummaryCalculate(Me, e)
            Return e.TotalValue
        End Function

        ''' <summary>Focuses the data source's current row, or the first row when that one is not shown.</summary>
        Private Sub RestoreFocus()
            Dim cm = CurrentManager()
            Dim h As Integer = InvalidRowHandle
            If cm IsNot Nothing AndAlso cm.Count > 0 AndAlso cm.Position >= 0 Then h = GetRowHandle(cm.Position)
            If h = InvalidRowHandle AndAlso GroupOf(_focusedHandle) IsNot Nothing AndAlso _visibleIndexOfHandle IsNot Nothing AndAlso _visibleIndexOfHandle.ContainsKey(_focusedHandle) Then h = _focusedHandle
            If h = InvalidRowHandle AndAlso RowCount > 0 Then
                h = GetVisibleRowHandle(0)
                If h >= 0 AndAlso cm IsNot Nothing Then
                    _syncing += 1
                    Try
                        cm.Position = _dataIndices(h)
                    Finally
                        _syncing -= 1
                    End Try
                End If
            End If
            _focusedHandle = h
        End Sub

#End Region

#Region "Rows and cells"

        ''' <summary>The number of visible rows: data rows, and group rows when grouped.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureData()
                If _displayRows IsNot Nothing Then Return _displayRows.Count
                Return _dataIndices.Count
            End Get
        End Property

        Public Function GetVisibleRowHandle(ByVal visibleIndex As Integer) As Integer
            EnsureData()
            If visibleIndex < 0 Then Return InvalidRowHandle
            If _displayRows IsNot Nothing Then
                If visibleIndex < _displayRows.Count Then Return _displayRows(visibleIndex)
                Return InvalidRowHandle
            End If
            If visibleIndex < _dataIndices.Count Then Return visibleIndex
            Return InvalidRowHandle
        End Function

        Friend Function GetVisibleIndex(ByVal handle As Integer) As Integer
            EnsureData()
            If handle = InvalidRowHandle Then Return -1
            If _visibleIndexOfHandle IsNot Nothing Then
                Dim vi As Integer
                If _visibleIndexOfHandle.TryGetValue(handle, vi) Then Return vi
                Return -1
            End If
            If handle >= 0 AndAlso handle < _dataIndices.Count Then Return handle
            Return -1
        End Function

        ''' <summary>The handle of the row at this index of the data source, or an invalid handle when it is filtered out.</summary>
        Public Function GetRowHandle(ByVal dataSourceIndex As Integer) As Integer
            EnsureData()
            Dim h As Integer
            If _handleOfIndex.TryGetValue(dataSourceIndex, h) Then Return h
            Return InvalidRowHandle
        End Function

        Friend Function GetDataSourceIndex(ByVal handle As Integer) As Integer
            EnsureData()
            If handle >= 0 AndAlso handle < _dataIndices.Count Then Return _dataIndices(handle)
            Return -1
        End Function

        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle < 0 AndAlso rowHandle <> InvalidRowHandle
        End Function

        ''' <summary>The data source's row object (a DataRowView for tables).</summary>
        Public Function GetRow(ByVal rowHandle As Integer) As Object
            Dim i As Integer = GetDataSourceIndex(rowHandle)
            If i < 0 OrElse _list Is Nothing OrElse i >= _list.Count Then Return Nothing
            Return _list(i)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            EnsureData()
            Dim g = GroupOf(rowHandle)
            If g IsNot Nothing Then
                If String.Equals(g.Column.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return g.Value
                Return Nothing
            End If
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            Dim pd = FindProperty(fieldName)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(row)
        End Function

        ''' <summary>A cell of the data source's row at this index, whether or not the row is shown.</summary>
        Public Function GetListSourceRowCellValue(ByVal listSourceRowIndex As Integer, ByVal fieldName As String) As Object
            EnsureData()
            If listSourceRowIndex < 0 OrElse _list Is Nothing OrElse listSourceRowIndex >= _list.Count Then Return Nothing
            Dim pd = FindProperty(fieldName)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(_list(listSourceRowIndex))
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim row As Object = GetRow(rowHandle)
            Dim pd = FindProperty(fieldName)
            If row Is Nothing OrElse pd Is Nothing OrElse pd.IsReadOnly Then Return
            If value Is Nothing Then value = DBNull.Value
            Dim t As Type = If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType)
            If value IsNot DBNull.Value AndAlso Not t.IsInstanceOfType(value) AndAlso TypeOf value Is IConvertible Then value = Convert.ChangeType(value, t)
            pd.SetValue(row, value)
        End Sub

        ''' <summary>The focused row; setting it makes that row the data source's current row.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                EnsureData()
                Return _focusedHandle
            End Get
            Set(value As Integer)
                EnsureData()
                If GetVisibleIndex(value) < 0 AndAlso GroupOf(value) Is Nothing Then Return
                _focusedHandle = value
                _searchText = ""
                If value >= 0 Then
                    Dim cm = CurrentManager()
                    If cm IsNot Nothing Then
                        _syncing += 1
                        Try
                            cm.Position = _dataIndices(value)
                        Finally
                            _syncing -= 1
                        End Try
                    End If
                End If
                Notify(GridChange.Focus)
            End Set
        End Property

        Public Sub MoveFirst()
            If RowCount > 0 Then FocusedRowHandle = GetVisibleRowHandle(0)
        End Sub

        Public Sub MoveNext()
            Dim vi As Integer = GetVisibleIndex(FocusedRowHandle)
            If vi + 1 < RowCount Then FocusedRowHandle = GetVisibleRowHandle(vi + 1)
        End Sub

        Public Sub CancelUpdateCurrentRow()
            Dim cm = CurrentManager()
            If cm IsNot Nothing Then cm.CancelCurrentEdit()
        End Sub

        ''' <summary>Adds a row to the data source, focuses it and raises InitNewRow.</summary>
        Friend Sub AddNewRow()
            Dim cm = CurrentManager()
            If cm Is Nothing Then Return
            cm.AddNew()
            EnsureData()
            OnPositionChanged()
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs)
        End Sub

        Public Overrides Sub ShowEditor()
            If GridControl IsNot Nothing Then GridControl.BeginCellEdit()
        End Sub

#End Region

#Region "Text and styles of cells"

        Friend Function GetDisplayText(ByVal handle As Integer, ByVal column As GridColumn) As String
            Return FormatCell(GetRowCellValue(handle, column), column.DisplayFormat)
        End Function

        Friend Shared Function FormatCell(ByVal value As Object, ByVal format As FormatInfo) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If format.FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(format.FormatString) Then Return format.GetDisplayText(value)
            If TypeOf value Is Date Then
                Dim d As Date = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString, d.ToString("g"))
            End If
            Return Convert.ToString(value)
        End Function

        Friend Function GetGroupRowText(ByVal handle As Integer) As String
            Dim g = GroupOf(handle)
            If g Is Nothing Then Return ""
            Dim fmt As FormatInfo = If(g.Column.GroupFormat.FormatType <> FormatType.None, g.Column.GroupFormat, g.Column.DisplayFormat)
            Dim text As String = New String(" "c, g.Level * 4) & If(_collapsed.Contains(g.Key), "[+] ", "[-] ") &
                g.Column.HeaderText & ": " & FormatCell(g.Value, fmt)
            If g.SummaryText <> "" Then text &= " (" & g.SummaryText & ")" Else text &= " (" & g.Count & ")"
            Return text
        End Function

        ''' <summary>The back colour and font the format conditions give a cell (Color.Empty / Nothing for none).</summary>
        Friend Sub GetCellStyle(ByVal handle As Integer, ByVal column As GridColumn, ByRef back As Color, ByRef font As Font)
            back = Color.Empty
            font = Nothing
            If handle < 0 Then Return
            For Each cond In _formatConditions
                If cond.Column IsNot Nothing AndAlso cond.Column IsNot column Then Continue For
                If Not cond.Matches(GetRowCellValue(handle, If(cond.Column, column))) Then Continue For
                If back.IsEmpty Then back = cond.Appearance.EffectiveBackColor
                If font Is Nothing Then font = cond.Appearance.EffectiveFont
            Next
        End Sub

        ''' <summary>
        ''' Typing in the grid finds the first row whose text in this column starts with what was
        ''' typed. Returns False when no row matches the longer text.
        ''' </summary>
        Friend Function IncrementalSearch(ByVal ch As Char, ByVal column As GridColumn) As Boolean
            If Not _optionsBehavior.AllowIncrementalSearch OrElse column Is Nothing OrElse Not column.OptionsColumn.AllowIncrementalSearch Then Return False
            Dim text As String = _searchText
            If ch = ControlChars.Back Then
                If text.Length > 0 Then text = text.Substring(0, text.Length - 1)
            ElseIf Not Char.IsControl(ch) Then
                text &= ch
            Else
                Return False
            End If
            If text = "" Then
                _searchText = ""
                Return True
            End If
            For vi As Integer = 0 To RowCount - 1
                Dim h As Integer = GetVisibleRowHandle(vi)
                If h < 0 Then Continue For
                If GetDisplayText(h, column).StartsWith(text, StringComparison.CurrentCultureIgnoreCase) Then
                    FocusedRowHandle = h
                    _searchText = text
                    Return True
                End If
            Next
            Return False
        End Function

        Public Sub StopIncrementalSearch()
            _searchText = ""
        End Sub

#End Region

#Region "Column tools"

        ''' <summary>Sizes each shown column to its widest text.</summary>
        Public Sub BestFitColumns()
            Dim font As Font = If(GridControl IsNot Nothing, GridControl.Font, Control.DefaultFont)
            ' This stub measures at most the first 1000 visible rows, and it skips group rows, so
            ' a wider text further down is not seen. DevExpress best-fits over all rows unless
            ' OptionsView.BestFitMaxRowCount sets a limit.
            Dim rows As Integer = Math.Min(RowCount, 1000)
            For Each c In VisibleColumns()
                Dim w As Integer = TextRenderer.MeasureText(c.HeaderText, font).Width + 24
                For vi As Integer = 0 To rows - 1
                    Dim h As Integer = GetVisibleRowHandle(vi)
                    If h >= 0 Then w = Math.Max(w, TextRenderer.MeasureText(GetDisplayText(h, c), font).Width + 10)
                Next
                c.Width = w
            Next
            If _optionsView.ColumnAutoWidth Then Notify(GridChange.Columns)
        End Sub

        ''' <summary>Opens a small window listing every column, to tick the ones to show.</summary>
        Public Sub ColumnsCustomization()
            If _customizationForm IsNot Nothing AndAlso Not _customizationForm.IsDisposed Then
                _customizationForm.Activate()
                Return
            End If
            ' In this stub the column chooser is a plain checked list of every column, sorted by
            ' header text, and ticking an item sets that column's Visible. DevExpress's
            ' Customization Form lists only the hidden columns, which are dragged to and from the
            ' column headers.
            Dim frm As New Form With {.Text = "Customization", .FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False}
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True, .IntegralHeight = False}
            Dim cols = _columns.OrderBy(Function(c) c.HeaderText).ToList
            For Each c In cols
                list.Items.Add(c.HeaderText, c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) cols(e.Index).Visible = (e.NewValue = CheckState.Checked)
            frm.Controls.Add(list)
            If Not CustomizationFormBounds.IsEmpty Then
                frm.StartPosition = FormStartPosition.Manual
                frm.Bounds = CustomizationFormBounds
            Else
                frm.Size = New Size(220, 300)
                frm.StartPosition = FormStartPosition.CenterParent
            End If
            AddHandler frm.FormClosed, Sub(s, e) _customizationForm = Nothing
            _customizationForm = frm
            Dim owner As Form = If(GridControl IsNot Nothing, GridControl.FindForm(), Nothing)
            If owner IsNot Nothing Then frm.Show(owner) Else frm.Show()
        End Sub

#End Region

#Region "Layout"

        ''' <summary>
        ''' Writes the layout as XML: each column's visibility, place, width, sorting, grouping
        ''' and fixing, the filter and the column width option. The stream stays open.
        ''' </summary>
        Public Sub SaveLayoutToStream(ByVal stream As Stream)
            ' This stub writes its own small XML element, GridViewLayout, holding only the
            ' settings listed above. It does not write the layout format DevExpress produces, so a
            ' layout saved by either one cannot be restored by the other.
            Dim settings As New XmlWriterSettings With {.Indent = True, .CloseOutput = False, .Encoding = New UTF8Encoding(False)}
            Using w = XmlWriter.Create(stream, settings)
                w.WriteStartElement("GridViewLayout")
                w.WriteAttributeString("View", Name)
                For Each c In _columns
                    w.WriteStartElement("Column")
                    w.WriteAttributeString("Name", c.Name)
                    w.WriteAttributeString("FieldName", c.FieldName)
                    w.WriteAttributeString("VisibleIndex", c.VisibleIndex.ToString)
                    w.WriteAttributeString("Width", c.Width.ToString)
                    w.WriteAttributeString("SortIndex", c.SortIndex.ToString)
                    w.WriteAttributeString("SortOrder", c.SortOrder.ToString)
                    w.WriteAttributeString("GroupIndex", c.GroupIndex.ToString)
                    w.WriteAttributeString("Fixed", c.Fixed.ToString)
                    w.WriteEndElement()
                Next
                w.WriteElementString("Filter", ActiveFilterString)
                w.WriteStartElement("Options")
                w.WriteAttributeString("ColumnAutoWidth", _optionsView.ColumnAutoWidth.ToString)
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>Reads a layout that SaveLayoutToStream wrote; text in any other form is left alone.</summary>
        Public Sub RestoreLayoutFromStream(ByVal stream As Stream)
            Dim doc As New XmlDocument
            Try
                Using r = XmlReader.Create(stream, New XmlReaderSettings With {.CloseInput = False})
                    doc.Load(r)
                End Using
            Catch ex As XmlException
                Return
            End Try
            Dim root As XmlElement = doc.DocumentElement
            If root Is Nothing OrElse root.Name <> "GridViewLayout" Then Return
            Dim saved As New List(Of KeyValuePair(Of GridColumn, XmlElement))
            For Each e As XmlElement In root.SelectNodes("Column")
                Dim col As GridColumn = Nothing
                Dim name As String = e.GetAttribute("Name")
                If name <> "" Then col = _columns.FirstOrDefault(Function(c) c.Name = name)
                If col Is Nothing Then col = _columns(e.GetAttribute("FieldName"))
                If col IsNot Nothing Then saved.Add(New KeyValuePair(Of GridColumn, XmlElement)(col, e))
            Next
            InitCount += 1
            Try
                _sortColumns.Clear()
                _groupColumns.Clear()
                For Each p In saved
                    Dim col = p.Key
                    col.SetVisibleIndexValue(CInt(p.Value.GetAttribute("VisibleIndex")))
                    col.VisibleStamp = NextStamp()
                    col.Width = CInt(p.Value.GetAttribute("Width"))
                    col.Fixed = CType([Enum].Parse(GetType(FixedStyle), p.Value.GetAttribute("Fixed")), FixedStyle)
                    col.SetSortOrderValue(CType([Enum].Parse(GetType(ColumnSortOrder), p.Value.GetAttribute("SortOrder")), ColumnSortOrder))
                Next
                For Each p In saved.Where(Function(x) CInt(x.Value.GetAttribute("SortIndex")) >= 0).OrderBy(Function(x) CInt(x.Value.GetAttribute("SortIndex")))
                    _sortColumns.Add(p.Key)
                Next
                For Each c In _columns
                    c.GroupIndexValue = -1
                Next
                For Each p In saved.Where(Function(x) CInt(x.Value.GetAttribute("GroupIndex")) >= 0).OrderBy(Function(x) CInt(x.Value.GetAttribute("GroupIndex")))
                    _groupColumns.Add(p.Key)
                    p.Key.GroupIndexValue = _groupColumns.Count - 1
                Next
                Dim filter As XmlNode = root.SelectSingleNode("Filter")
                _filter = CriteriaFilter.Parse(If(filter Is Nothing, "", filter.InnerText))
                _autoFilterTexts.Clear()
                Dim options = TryCast(root.SelectSingleNode("Options"), XmlElement)
                If options IsNot Nothing AndAlso options.HasAttribute("ColumnAutoWidth") Then _optionsView.ColumnAutoWidth = Boolean.Parse(options.GetAttribute("ColumnAutoWidth"))
                NormalizeVisibleIndexes()
            Finally
                InitCount -= 1
            End Try
            Notify(GridChange.Columns)
            Notify(GridChange.Filter)
            _dirty = True
            If IsMain Then Rebuild()
        End Sub

#End Region

    End Class

End Namespace
