' Stand-in for DevExpress (not the real product): DevExpress.XtraGrid.GridControl, a control that
' shows its main view in a DataGridView (in virtual mode), with a group panel, a filter row, a
' filter panel and an embedded navigator. Its child controls have no names.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>The views of a GridControl.</summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Private ReadOnly _owner As GridControl

        Friend Sub New(ByVal owner As GridControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal views() As BaseView)
            For Each v In views
                If v Is Nothing Then Continue For
                If Not Contains(v) Then Add(v)
                v.GridControl = _owner
            Next
        End Sub
    End Class

    ''' <summary>The DataGridView inside GridControl: a key on it while it shows no rows does nothing.</summary>
    Friend Class RowsGrid
        Inherits DataGridView

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If RowCount = 0 Then Return False
            Return MyBase.ProcessDataGridViewKey(e)
        End Function
    End Class

    ''' <summary>A grid showing the rows of DataSource through its MainView.</summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize, INavigatorTarget

        Private ReadOnly _grid As New RowsGrid
        Private ReadOnly _filterRow As New System.Windows.Forms.Panel
        Private ReadOnly _groupPanel As New System.Windows.Forms.Label
        Private ReadOnly _filterPanel As New System.Windows.Forms.Panel
        Private ReadOnly _filterLabel As New System.Windows.Forms.Label
        Private ReadOnly _clearFilter As New LinkLabel
        Private ReadOnly _navigator As New ControlNavigator
        Private ReadOnly _views As ViewRepositoryCollection
        Private ReadOnly _levelTree As New GridLevelTree
        Private ReadOnly _filterBoxes As New List(Of TextBox)
        Private _shownColumns As New List(Of GridColumn)
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _cm As CurrencyManager
        Private _boundList As IBindingList
        Private _ownContext As BindingContext
        Private _initCount As Integer
        Private _syncing As Integer
        Private _printRow As Integer
        Private _inGridEvent As Integer

        Public Event PositionOrCountChanged As EventHandler Implements INavigatorTarget.PositionOrCountChanged

        Public Sub New()
            _views = New ViewRepositoryCollection(Me)
            With _grid
                .Dock = DockStyle.Fill
                .VirtualMode = True
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AllowUserToOrderColumns = True
                .AutoGenerateColumns = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersWidth = 24
                .BackgroundColor = SystemColors.Window
                .StandardTab = True
            End With
            _filterRow.Dock = DockStyle.Top
            _filterRow.Height = 22
            _filterRow.Visible = False
            _groupPanel.Dock = DockStyle.Top
            _groupPanel.Height = 20
            _groupPanel.BackColor = SystemColors.ControlDark
            _groupPanel.ForeColor = SystemColors.ControlLightLight
            _groupPanel.TextAlign = ContentAlignment.MiddleLeft
            _filterPanel.Dock = DockStyle.Bottom
            _filterPanel.Height = 20
            _filterPanel.Visible = False
            _clearFilter.Text = "Clear Filter"
            _clearFilter.Dock = DockStyle.Right
            _clearFilter.AutoSize = True
            _filterLabel.Dock = DockStyle.Fill
            _filterLabel.TextAlign = ContentAlignment.MiddleLeft
            _filterLabel.AutoEllipsis = True
            _filterPanel.Controls.Add(_filterLabel)
            _filterPanel.Controls.Add(_clearFilter)
            _navigator.Visible = False
            _navigator.Target = Me
            Controls.Add(_grid)
            Controls.Add(_filterRow)
            Controls.Add(_groupPanel)
            Controls.Add(_filterPanel)
            Controls.Add(_navigator)

            AddHandler _grid.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler _grid.CellValuePushed, AddressOf OnCellValuePushed
            AddHandler _grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler _grid.RowPostPaint, AddressOf OnRowPostPaint
            AddHandler _grid.CellPainting, AddressOf OnCellPainting
            AddHandler _grid.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler _grid.ColumnHeaderMouseClick, AddressOf OnColumnHeaderMouseClick
            AddHandler _grid.CellDoubleClick, AddressOf OnCellDoubleClick
            AddHandler _grid.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            AddHandler _grid.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
            AddHandler _grid.Scroll, Sub(s, e) PlaceFilterBoxes()
            AddHandler _grid.SizeChanged, Sub(s, e) PlaceFilterBoxes()
            AddHandler _grid.KeyPress, AddressOf OnGridKeyPress
            AddHandler _grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _grid.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _grid.Click, Sub(s, e) OnClick(e)
            AddHandler _grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _clearFilter.LinkClicked, Sub(s, e) If MainGridView IsNot Nothing Then MainGridView.ClearColumnsFilter()
        End Sub

#Region "Properties"

        ''' <summary>The rows: a BindingSource, a DataTable, or a list of plain objects.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        ''' <summary>The view shown.</summary>
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                If value IsNot Nothing Then
                    If Not _views.Contains(value) Then _views.Add(value)
                    value.GridControl = Me
                End If
                RefreshColumns()
                Dim gv = MainGridView
                If gv IsNot Nothing Then gv.DataSourceChanged() Else RefreshRows()
            End Set
        End Property

        ''' <summary>The view shown; it follows MainView.</summary>
        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Friend ReadOnly Property MainGridView As GridView
            Get
                Return TryCast(_mainView, GridView)
            End Get
        End Property

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
            Get
                Return _views
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this stub reads the level tree, so nodes added to it set up no detail views.
        ''' In DevExpress, the nodes of the level tree pair relation names with the views that show
        ''' detail rows.
        ''' </summary>
        Public ReadOnly Property LevelTree As GridLevelTree
            Get
                Return _levelTree
            End Get
        End Property

        Public ReadOnly Property EmbeddedNavigator As ControlNavigator
            Get
                Return _navigator
            End Get
        End Property

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return _navigator.Visible
            End Get
            Set(value As Boolean)
                _navigator.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' In this stub the ToolTipController is only stored, and no code here reads it. Assigning
        ''' one therefore changes no hints over cells or headers, unlike DevExpress, where the grid
        ''' shows its hints through the assigned controller.
        ''' </summary>
        Public Property ToolTipController As ToolTipController

        ''' <summary>A view whose GridControl is set to this grid joins its views.</summary>
        Friend Sub AdoptView(ByVal view As BaseView)
            If Not _views.Contains(view) Then _views.Add(view)
            If _mainView Is Nothing Then MainView = view
        End Sub

#End Region

#Region "Data source"

        Friend ReadOnly Property CurrentManager As CurrencyManager
            Get
                Return _cm
            End Get
        End Property

        Friend ReadOnly Property DataList As IList
            Get
                If _cm Is Nothing Then Return Nothing
                Return _cm.List
            End Get
        End Property

        Friend ReadOnly Property ItemProperties As PropertyDescriptorCollection
            Get
                If _cm Is Nothing Then Return Nothing
                Return _cm.GetItemProperties()
            End Get
        End Property

        Private Sub Rebind()
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnPositionChanged
            If _boundList IsNot Nothing Then RemoveHandler _boundList.ListChanged, AddressOf OnListChanged
            _cm = Nothing
            _boundList = Nothing
            If _dataSource IsNot Nothing Then
                Dim provider = TryCast(_dataSource, ICurrencyManagerProvider)
                If provider IsNot Nothing Then
                    _cm = provider.CurrencyManager
                Else
                    Dim ctx As BindingContext = BindingContext
                    If ctx Is Nothing Then
                        If _ownContext Is Nothing Then _ownContext = New BindingContext
                        ctx = _ownContext
                    End If
                    _cm = TryCast(ctx(_dataSource), CurrencyManager)
                End If
            End If
            If _cm IsNot Nothing Then
                AddHandler _cm.PositionChanged, AddressOf OnPositionChanged
                _boundList = TryCast(_cm.List, IBindingList)
                If _boundList IsNot Nothing Then AddHandler _boundList.ListChanged, AddressOf OnListChanged
            End If
            For Each v In _views.OfType(Of GridView)()
                If v IsNot _mainView Then v.DataSourceChanged()
            Next
            RefreshColumns()
            If MainGridView IsNot Nothing Then MainGridView.DataSourceChanged() Else RefreshRows()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If _dataSource IsNot Nothing AndAlso Not (TypeOf _dataSource Is ICurrencyManagerProvider) AndAlso BindingContext IsNot Nothing Then Rebind()
        End Sub

        Private _rebuildPosted As Boolean

        ''' <summary>
        ''' A refill (Reset) is shown at once. Single rows added, changed or removed are gathered
        ''' and shown together once the message queue is reached; the view's members read them
        ''' at once all the same.
        ''' </summary>
        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Dim later As Boolean = e.ListChangedType <> ListChangedType.Reset AndAlso IsHandleCreated
            For Each v In _views.OfType(Of GridView)()
                If later Then v.MarkDirty() Else v.OnListChanged()
            Next
            If later AndAlso Not _rebuildPosted Then
                _rebuildPosted = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  _rebuildPosted = False
                                                  If MainGridView IsNot Nothing Then MainGridView.EnsureData()
                                              End Sub))
            End If
        End Sub

        Private Sub OnPositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If MainGridView IsNot Nothing Then MainGridView.OnPositionChanged()
        End Sub

#End Region

#Region "Showing the view"

        ''' <summary>The main view changed: columns, rows, focus, filter or styles.</summary>
        Friend Sub OnViewChanged(ByVal view As GridView, ByVal change As GridView.GridChange)
            If view IsNot _mainView OrElse _initCount > 0 Then Return
            If _inGridEvent > 0 AndAlso IsHandleCreated Then
                ' The rows changed while the grid was asking for a cell: show them once it is done.
                BeginInvoke(New MethodInvoker(Sub() OnViewChanged(view, change)))
                Return
            End If
            Select Case change
                Case GridView.GridChange.Columns
                    RefreshColumns()
                Case GridView.GridChange.Data
                    RefreshRows()
                Case GridView.GridChange.Focus
                    SyncCurrentCell()
                    RaiseEvent PositionOrCountChanged(Me, EventArgs.Empty)
                Case GridView.GridChange.Filter
                    RefreshFilterTexts()
                Case GridView.GridChange.Appearance
                    _grid.Invalidate()
            End Select
        End Sub

        Private Sub RefreshColumns()
            If _initCount > 0 Then Return
            Dim view = MainGridView
            _syncing += 1
            Try
                _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                _grid.Columns.Clear()
                _shownColumns = If(view Is Nothing, New List(Of GridColumn), view.VisibleColumns())
                Dim editable As Boolean = False
                For Each c In _shownColumns
                    Dim t As Type = view.FieldType(c.FieldName)
                    Dim dc As DataGridViewColumn
                    If t Is GetType(Boolean) Then
                        dc = New DataGridViewCheckBoxColumn With {.ThreeState = False}
                    Else
                        dc = New DataGridViewTextBoxColumn
                    End If
                    dc.HeaderText = c.HeaderText
                    dc.ToolTipText = c.ToolTip
                    dc.Width = c.Width
                    dc.FillWeight = Math.Max(1, Math.Min(1000, c.Width))
                    dc.SortMode = DataGridViewColumnSortMode.Programmatic
                    dc.Tag = c
                    Dim canEdit As Boolean = view.OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
                    dc.ReadOnly = Not canEdit
                    editable = editable OrElse canEdit
                    If c.AppearanceHeader.Options.UseTextOptions AndAlso c.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far Then
                        dc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    If t IsNot Nothing AndAlso (t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single)) Then
                        dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
                    _grid.Columns.Add(dc)
                    dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, System.Windows.Forms.SortOrder.Ascending,
                        If(c.SortOrder = ColumnSortOrder.Descending, System.Windows.Forms.SortOrder.Descending, System.Windows.Forms.SortOrder.None))
                Next
                For i As Integer = 0 To _shownColumns.Count - 1
                    If _shownColumns(i).Fixed = FixedStyle.Left Then
                        _grid.Columns(i).Frozen = True
                        ' A frozen column keeps its width; the grid refuses Fill while one follows its mode.
                        _grid.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                    End If
                Next
                If view IsNot Nothing Then
                    _grid.AutoSizeColumnsMode = If(view.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                    _grid.ReadOnly = Not editable
                    _grid.AllowUserToResizeRows = view.OptionsCustomization.AllowRowSizing
                    _groupPanel.Visible = view.OptionsView.ShowGroupPanel
                    _filterRow.Visible = view.OptionsView.ShowAutoFilterRow
                End If
                BuildFilterBoxes()
            Finally
                _syncing -= 1
            End Try
            RefreshGroupPanel()
            RefreshRows()
        End Sub

        Private Sub RefreshRows()
            If _initCount > 0 Then Return
            Dim view = MainGridView
            _syncing += 1
            Try
                Dim count As Integer = If(view Is Nothing OrElse _grid.ColumnCount = 0, 0, view.RowCount)
                ' Rows are taken away by clearing: removing them one by one is slow.
                If count < _grid.RowCount Then _grid.Rows.Clear()
                If count > _grid.RowCount Then _grid.RowCount = count
                _grid.Invalidate()
            Finally
                _syncing -= 1
            End Try
            SyncCurrentCell()
            RefreshGroupPanel()
            RefreshFilterTexts()
            RaiseEvent PositionOrCountChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Moves the grid's current cell to the view's focused row.</summary>
        Private Sub SyncCurrentCell()
            Dim view = MainGridView
            If view Is Nothing OrElse _grid.ColumnCount = 0 Then Return
            Dim vi As Integer = view.GetVisibleIndex(view.FocusedRowHandle)
            If vi < 0 OrElse vi >= _grid.RowCount Then Return
            Dim col As Integer = If(_grid.CurrentCell IsNot Nothing, _grid.CurrentCell.ColumnIndex, 0)
            If col >= _grid.ColumnCount Then col = 0
            If _grid.CurrentCell IsNot Nothing AndAlso _grid.CurrentCell.RowIndex = vi Then Return
            _syncing += 1
            Try
                _grid.CurrentCell = _grid(col, vi)
            Catch ex As InvalidOperationException
            Finally
                _syncing -= 1
            End Try
        End Sub

        Private Sub RefreshGroupPanel()
            Dim view = MainGridView
            If view Is Nothing Then Return
            Dim grouped = view.Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).Select(Function(c) c.HeaderText).ToList
            ' In DevExpress, the group panel accepts column headers dragged onto it. Here the
            ' panel only reports the current grouping, and grouping is done from the header menu,
            ' which is why the hint tells the user to right-click.
            _groupPanel.Text = If(grouped.Count = 0, "Right-click a column header to group by that column",
                "Grouped by: " & String.Join(" > ", grouped))
        End Sub

        Private Sub RefreshFilterTexts()
            Dim view = MainGridView
            If view Is Nothing Then Return
            Dim filter As String = view.ActiveFilterString
            _filterPanel.Visible = filter <> ""
            _filterLabel.Text = "Filter: " & filter
            _syncing += 1
            Try
                For Each box In _filterBoxes
                    Dim text As String = view.AutoFilterText(CStr(box.Tag))
                    If box.Text <> text Then box.Text = text
                Next
            Finally
                _syncing -= 1
            End Try
        End Sub

        Private Sub BuildFilterBoxes()
            For Each box In _filterBoxes
                _filterRow.Controls.Remove(box)
                box.Dispose()
            Next
            _filterBoxes.Clear()
            If Not _filterRow.Visible Then Return
            For Each c In _shownColumns
                Dim box As New TextBox With {.Tag = c.FieldName, .BackColor = Color.LightYellow}
                AddHandler box.TextChanged, AddressOf OnFilterBoxChanged
                _filterBoxes.Add(box)
                _filterRow.Controls.Add(box)
            Next
            PlaceFilterBoxes()
        End Sub

        Private Sub PlaceFilterBoxes()
            If _filterBoxes.Count = 0 Then Return
            For i As Integer = 0 To Math.Min(_filterBoxes.Count, _grid.ColumnCount) - 1
                Dim r As Rectangle = _grid.GetColumnDisplayRectangle(i, False)
                _filterBoxes(i).Visible = r.Width > 0
                If r.Width > 0 Then _filterBoxes(i).SetBounds(r.X, 0, r.Width, _filterRow.Height)
            Next
        End Sub

        Private Sub OnFilterBoxChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _syncing > 0 OrElse MainGridView Is Nothing Then Return
            Dim box = DirectCast(sender, TextBox)
            MainGridView.SetAutoFilter(CStr(box.Tag), box.Text)
        End Sub

        Private Function ColumnAt(ByVal index As Integer) As GridColumn
            If index < 0 OrElse index >= _grid.ColumnCount Then Return Nothing
            Return TryCast(_grid.Columns(index).Tag, GridColumn)
        End Function

        Private Sub OnCellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            _inGridEvent += 1
            Try
                OnCellValueNeededCore(sender, e)
            Finally
                _inGridEvent -= 1
            End Try
        End Sub

        Private Sub OnCellValueNeededCore(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim view = MainGridView
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing Then Return
            Dim h As Integer = view.GetVisibleRowHandle(e.RowIndex)
            If h < 0 Then
                e.Value = Nothing
            ElseIf TypeOf _grid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim v = view.GetRowCellValue(h, col)
                e.Value = TypeOf v Is Boolean AndAlso CBool(v)
            Else
                e.Value = view.GetDisplayText(h, col)
            End If
        End Sub

        Private Sub OnCellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim view = MainGridView
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing Then Return
            Dim h As Integer = view.GetVisibleRowHandle(e.RowIndex)
            If h < 0 Then Return
            Dim value As Object = e.Value
            If TypeOf value Is String AndAlso CStr(value) = "" Then value = DBNull.Value
            view.SetRowCellValue(h, col.FieldName, value)
        End Sub

        Private Sub OnCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            _inGridEvent += 1
            Try
                OnCellFormattingCore(sender, e)
            Finally
                _inGridEvent -= 1
            End Try
        End Sub

        Private Sub OnCellFormattingCore(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim view = MainGridView
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim h As Integer = view.GetVisibleRowHandle(e.RowIndex)
            If view.IsGroupRow(h) Then
                e.CellStyle.BackColor = SystemColors.ControlLight
                e.CellStyle.SelectionBackColor = SystemColors.ControlDark
                Return
            End If
            Dim back As Color
            Dim f As Font = Nothing
            view.GetCellStyle(h, col, back, f)
            If Not back.IsEmpty Then e.CellStyle.BackColor = back
            If f IsNot Nothing Then e.CellStyle.Font = f
            If h = view.FocusedRowHandle AndAlso _grid.CurrentCell IsNot Nothing AndAlso _grid.CurrentCell.ColumnIndex = e.ColumnIndex Then
                Dim ff As Font = view.Appearance.FocusedCell.EffectiveFont
                If ff IsNot Nothing Then e.CellStyle.Font = ff
            End If
        End Sub

        ''' <summary>Group rows show no cells, only their text (see OnRowPostPaint).</summary>
        Private Sub OnCellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            _inGridEvent += 1
            Try
                OnCellPaintingCore(sender, e)
            Finally
                _inGridEvent -= 1
            End Try
        End Sub

        Private Sub OnCellPaintingCore(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            Dim view = MainGridView
            If view Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If Not view.IsGroupRow(view.GetVisibleRowHandle(e.RowIndex)) Then Return
            Dim selected As Boolean = (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected
            Using b As New SolidBrush(If(selected, SystemColors.ControlDark, SystemColors.ControlLight))
                e.Graphics.FillRectangle(b, e.CellBounds)
            End Using
            e.Handled = True
        End Sub

        ''' <summary>Writes a group row's text across the whole row.</summary>
        Private Sub OnRowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs)
            _inGridEvent += 1
            Try
                OnRowPostPaintCore(sender, e)
            Finally
                _inGridEvent -= 1
            End Try
        End Sub

        Private Sub OnRowPostPaintCore(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs)
            Dim view = MainGridView
            If view Is Nothing Then Return
            Dim h As Integer = view.GetVisibleRowHandle(e.RowIndex)
            If Not view.IsGroupRow(h) Then Return
            Dim r As New Rectangle(e.RowBounds.Left + _grid.RowHeadersWidth, e.RowBounds.Top, e.RowBounds.Width - _grid.RowHeadersWidth, e.RowBounds.Height - 1)
            Using bold As New Font(_grid.Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, view.GetGroupRowText(h), bold, r, _grid.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub

        Private Sub OnCurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim view = MainGridView
            If _syncing > 0 OrElse view Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return
            Dim h As Integer = view.GetVisibleRowHandle(_grid.CurrentCell.RowIndex)
            If h = view.FocusedRowHandle Then Return
            _syncing += 1
            Try
                view.FocusedRowHandle = h
            Finally
                _syncing -= 1
            End Try
            RaiseEvent PositionOrCountChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim view = MainGridView
            If view Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim h As Integer = view.GetVisibleRowHandle(e.RowIndex)
            If view.IsGroupRow(h) Then view.ToggleGroup(h)
        End Sub

        Private Sub OnGridKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            OnKeyPress(e)
            Dim view = MainGridView
            If e.Handled OrElse view Is Nothing OrElse _grid.CurrentCell Is Nothing OrElse _grid.IsCurrentCellInEditMode Then Return
            If view.IncrementalSearch(e.KeyChar, ColumnAt(_grid.CurrentCell.ColumnIndex)) Then e.Handled = True
        End Sub

        Private Sub OnColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs)
            PlaceFilterBoxes()
            If _syncing > 0 OrElse _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill Then Return
            Dim col = TryCast(e.Column.Tag, GridColumn)
            If col Is Nothing Then Return
            _syncing += 1
            Try
                col.Width = e.Column.Width
            Finally
                _syncing -= 1
            End Try
        End Sub

        Private Sub OnColumnDisplayIndexChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs)
            If _syncing > 0 Then Return
            Dim col = TryCast(e.Column.Tag, GridColumn)
            If col Is Nothing Then Return
            ' The user dragged a column header: the view takes the new order once the grid has settled.
            BeginInvoke(New MethodInvoker(Sub()
                                              Dim order = _grid.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) TryCast(c.Tag, GridColumn)).ToList
                                              For i As Integer = 0 To order.Count - 1
                                                  If order(i) IsNot Nothing AndAlso order(i).VisibleIndex <> i Then order(i).VisibleIndex = i
                                              Next
                                          End Sub))
        End Sub

        Private Sub OnColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            Dim view = MainGridView
            Dim col = ColumnAt(e.ColumnIndex)
            If view Is Nothing OrElse col Is Nothing Then Return
            If e.Button = MouseButtons.Left Then
                view.SortByClick(col, (ModifierKeys And (Keys.Shift Or Keys.Control)) <> Keys.None)
            ElseIf e.Button = MouseButtons.Right Then
                ShowHeaderMenu(view, col)
            End If
        End Sub

        ''' <summary>The column header menu: sort, group, hide, choose columns, best fit, clear the filter.</summary>
        Private Sub ShowHeaderMenu(ByVal view As GridView, ByVal col As GridColumn)
            Dim menu As New ContextMenuStrip
            Dim canSort As Boolean = col.OptionsColumn.AllowSort <> DefaultBoolean.False
            menu.Items.Add("Sort Ascending", Nothing, Sub(s, e) view.SortByClickOrder(col, ColumnSortOrder.Ascending)).Enabled = canSort
            menu.Items.Add("Sort Descending", Nothing, Sub(s, e) view.SortByClickOrder(col, ColumnSortOrder.Descending)).Enabled = canSort
            menu.Items.Add("Clear Sorting", Nothing, Sub(s, e) view.SetSortIndex(col, -1)).Enabled = col.SortIndex >= 0
            menu.Items.Add(New ToolStripSeparator)
            Dim canGroup As Boolean = view.OptionsCustomization.AllowGroup AndAlso col.OptionsColumn.AllowGroup <> DefaultBoolean.False
            If col.GroupIndex >= 0 Then
                menu.Items.Add("UnGroup", Nothing, Sub(s, e) view.SetGroupIndex(col, -1))
            Else
                menu.Items.Add("Group By This Column", Nothing, Sub(s, e) view.SetGroupIndex(col, view.GroupCount)).Enabled = canGroup
            End If
            menu.Items.Add("Clear Grouping", Nothing, Sub(s, e) view.ClearGrouping()).Enabled = view.GroupCount > 0
            menu.Items.Add(New ToolStripSeparator)
            menu.Items.Add("Hide This Column", Nothing, Sub(s, e) col.Visible = False)
            menu.Items.Add("Column Chooser", Nothing, Sub(s, e) view.ColumnsCustomization())
            menu.Items.Add("Best Fit (all columns)", Nothing, Sub(s, e) view.BestFitColumns())
            menu.Items.Add("Clear Filter", Nothing, Sub(s, e) view.ClearColumnsFilter()).Enabled = view.ActiveFilterString <> ""
            menu.Show(Cursor.Position)
        End Sub

        Friend Sub BeginCellEdit()
            If Not _grid.ReadOnly AndAlso _grid.CurrentCell IsNot Nothing Then _grid.BeginEdit(True)
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            _grid.Focus()
        End Sub

#End Region

#Region "Printing"

        ''' <summary>
        ''' Shows the main view's rows, as shown, in a preview window of its own, which draws the
        ''' pages itself (Mono's print preview needs an installed printer) and can print them.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim view = MainGridView
            If view Is Nothing Then Return
            ' Pages here are fixed 850 by 1100 bitmaps with 50-pixel margins, capped at 1000
            ' pages, and carry only plain captions and display texts. DevExpress builds its print
            ' preview through its printing library, which this stub does not use.
            Dim pageSize As New Size(850, 1100)
            Dim area As New Rectangle(50, 50, pageSize.Width - 100, pageSize.Height - 100)
            Dim pages As New List(Of Bitmap)
            Dim row As Integer = 0
            Do
                Dim page As New Bitmap(pageSize.Width, pageSize.Height)
                Using g = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    DrawPage(view, g, area, row)
                End Using
                pages.Add(page)
            Loop While row < view.RowCount AndAlso pages.Count < 1000

            Using doc As New PrintDocument
                AddHandler doc.BeginPrint, Sub(s, e) _printRow = 0
                AddHandler doc.PrintPage, Sub(s, e)
                                              DrawPage(view, e.Graphics, e.MarginBounds, _printRow)
                                              e.HasMorePages = _printRow < view.RowCount
                                          End Sub
                Using dlg As New GridPreviewDialog(pages, doc)
                    dlg.ShowDialog(FindForm())
                End Using
            End Using
            For Each p In pages
                p.Dispose()
            Next
        End Sub

        ''' <summary>Draws the column captions and as many rows from row on as fit in area; row moves on.</summary>
        Private Sub DrawPage(ByVal view As GridView, ByVal g As Graphics, ByVal area As Rectangle, ByRef row As Integer)
            Dim cols = view.VisibleColumns()
            Dim total As Integer = Math.Max(1, cols.Sum(Function(c) c.Width))
            Dim widths = cols.Select(Function(c) CInt(area.Width * c.Width / total)).ToArray
            Using f As New Font(Font.FontFamily, 8), bold As New Font(Font.FontFamily, 8, FontStyle.Bold)
                Dim lineHeight As Integer = CInt(f.GetHeight(g)) + 4
                Dim y As Integer = area.Top
                Dim x As Integer = area.Left
                For i As Integer = 0 To cols.Count - 1
                    g.DrawString(cols(i).HeaderText, bold, Brushes.Black, New RectangleF(x, y, widths(i), lineHeight))
                    x += widths(i)
                Next
                y += lineHeight
                g.DrawLine(Pens.Black, area.Left, y - 2, area.Right, y - 2)
                While row < view.RowCount AndAlso y + lineHeight <= area.Bottom
                    Dim h As Integer = view.GetVisibleRowHandle(row)
                    If view.IsGroupRow(h) Then
                        g.DrawString(view.GetGroupRowText(h).Trim, bold, Brushes.Black, New RectangleF(area.Left, y, area.Width, lineHeight))
                    Else
                        x = area.Left
                        For i As Integer = 0 To cols.Count - 1
                            g.DrawString(view.GetDisplayText(h, cols(i)), f, Brushes.Black, New RectangleF(x, y, widths(i), lineHeight))
                            x += widths(i)
                        Next
                    End If
                    y += lineHeight
                    row += 1
                End While
            End Using
        End Sub

#End Region

#Region "ISupportInitialize and navigator"

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then
                RefreshColumns()
                If MainGridView IsNot Nothing Then MainGridView.DataSourceChanged()
            End If
        End Sub

        Private ReadOnly Property NavigatorPosition As Integer Implements INavigatorTarget.Position
            Get
                If MainGridView Is Nothing Then Return -1
                Return MainGridView.GetVisibleIndex(MainGridView.FocusedRowHandle)
            End Get
        End Property

        Private ReadOnly Property NavigatorCount As Integer Implements INavigatorTarget.Count
            Get
                If MainGridView Is Nothing Then Return 0
                Return MainGridView.RowCount
            End Get
        End Property

        Private Sub NavigatorMoveTo(ByVal position As Integer) Implements INavigatorTarget.MoveTo
            If MainGridView IsNot Nothing Then MainGridView.FocusedRowHandle = MainGridView.GetVisibleRowHandle(position)
        End Sub

        Private Sub NavigatorAppend() Implements INavigatorTarget.AppendRecord
            If MainGridView IsNot Nothing Then MainGridView.AddNewRow()
        End Sub

        Private Sub NavigatorRemove() Implements INavigatorTarget.RemoveRecord
            If MainGridView Is Nothing OrElse _cm Is Nothing Then Return
            Dim i As Integer = MainGridView.GetDataSourceIndex(MainGridView.FocusedRowHandle)
            If i >= 0 Then _cm.RemoveAt(i)
        End Sub

        Private Sub NavigatorEdit() Implements INavigatorTarget.EditRecord
            BeginCellEdit()
        End Sub

        Private Sub NavigatorEndEdit() Implements INavigatorTarget.EndEditRecord
            _grid.EndEdit()
            If _cm IsNot Nothing Then _cm.EndCurrentEdit()
        End Sub

        Private Sub NavigatorCancelEdit() Implements INavigatorTarget.CancelEditRecord
            _grid.CancelEdit()
            If _cm IsNot Nothing Then _cm.CancelCurrentEdit()
        End Sub

#End Region

    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' The grid's print preview: a PrintPreviewDialog holding the grid's PrintDocument, which
    ''' shows pages drawn beforehand instead of its own preview (Mono's needs an installed printer).
    ''' </summary>
    Friend Class GridPreviewDialog
        Inherits PrintPreviewDialog

        Private ReadOnly _pages As List(Of Bitmap)
        Private ReadOnly _box As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize, .Location = New Point(10, 10)}
        Private ReadOnly _pageLabel As New ToolStripLabel
        Private _index As Integer

        Friend Sub New(ByVal pages As List(Of Bitmap), ByVal doc As PrintDocument)
            _pages = pages
            Text = "Print Preview"
            Size = New Size(920, 760)
            For Each c As Control In Controls.Cast(Of Control).ToList
                c.Visible = False
            Next
            Dim scroller As New System.Windows.Forms.Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
            scroller.Controls.Add(_box)
            Dim tools As New ToolStrip With {.Dock = DockStyle.Top}
            tools.Items.Add(New ToolStripButton("Print...", Nothing, AddressOf PrintClick))
            tools.Items.Add(New ToolStripSeparator)
            tools.Items.Add(New ToolStripButton("<", Nothing, Sub(s, e) ShowPage(_index - 1)))
            tools.Items.Add(_pageLabel)
            tools.Items.Add(New ToolStripButton(">", Nothing, Sub(s, e) ShowPage(_index + 1)))
            tools.Items.Add(New ToolStripSeparator)
            tools.Items.Add(New ToolStripButton("Close", Nothing, Sub(s, e) Close()))
            Controls.Add(scroller)
            Controls.Add(tools)
            scroller.BringToFront()
            ShowPage(0)
            Document = doc
        End Sub

        Private Sub ShowPage(ByVal i As Integer)
            _index = Math.Max(0, Math.Min(i, _pages.Count - 1))
            _box.Image = _pages(_index)
            _pageLabel.Text = "Page " & (_index + 1) & " of " & _pages.Count
        End Sub

        ''' <summary>Prints the pages on the default printer.</summary>
        Private Sub PrintClick(ByVal sender As Object, ByVal e As EventArgs)
            Try
                Document.Print()
            Catch ex As InvalidPrinterException
                MessageBox.Show(ex.Message, "Print")
            End Try
        End Sub
    End Class

End Namespace
