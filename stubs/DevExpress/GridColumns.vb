' Stand-in for DevExpress (not the real product): DevExpress.XtraGrid.Columns, the grid columns
' with their captions, order, width, sorting, filter and summaries, and the XtraGrid summary and
' format-condition types that the designers attach to columns and views.

Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Only Equal and Greater exist here, so a new StyleFormatCondition's Condition starts at
    ''' Equal, the first member; DevExpress's FormatConditionEnum also has None, NotEqual, Less,
    ''' Between and other members.
    ''' </summary>
    Public Enum FormatConditionEnum
        Equal
        Greater
    End Enum

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    ''' <summary>A summary over the rows, worked out through the view's CustomSummaryCalculate event.</summary>
    Public Class GridSummaryItem
        ''' <summary>
        ''' In this stub SummaryType, FieldName and DisplayFormat are Friend read-only fields fixed
        ''' by the constructor, while in DevExpress they are public properties that can be set after
        ''' construction.
        ''' </summary>
        Friend ReadOnly SummaryType As SummaryItemType
        Friend ReadOnly FieldName As String
        Friend ReadOnly DisplayFormat As String

        ''' <summary>The summary value that the last Finalize step gave.</summary>
        Friend SummaryValue As Object

        Friend Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String, ByVal tag As Object)
            Me.SummaryType = summaryType
            Me.FieldName = If(fieldName, "")
            Me.DisplayFormat = If(displayFormat, "")
            Me.Tag = tag
        End Sub

        Public Property Tag As Object

        ''' <summary>The value as text under DisplayFormat ("c2" or "YTD ${0:n}").</summary>
        Friend Function FormatValue(ByVal value As Object) As String
            If value Is Nothing Then Return ""
            Try
                If DisplayFormat.Contains("{") Then Return String.Format(DisplayFormat, value)
                Dim f = TryCast(value, IFormattable)
                If f IsNot Nothing AndAlso DisplayFormat <> "" Then Return f.ToString(DisplayFormat, Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class

    ''' <summary>A summary of a column (its footer).</summary>
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String, ByVal tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class

    ''' <summary>A summary of each group, shown in the group rows.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        ''' <summary>
        ''' The showInGroupColumnFooter argument is ignored in this stub, unlike DevExpress, which
        ''' keeps it in the item's ShowInGroupColumnFooter property.
        ''' </summary>
        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As Columns.GridColumn, ByVal displayFormat As String, ByVal tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class

    Public Class GridSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Public Sub AddRange(ByVal items() As GridSummaryItem)
            For Each summaryItem In items
                Add(summaryItem)
            Next
        End Sub
    End Class

    ''' <summary>A style for the cells of Column whose value meets Condition with Value1.</summary>
    Public Class StyleFormatCondition
        Private ReadOnly _appearance As New AppearanceObject

        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property Column As Columns.GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object

        ''' <summary>True when the cell value meets the condition. Values of types that do not compare never meet it.</summary>
        Friend Function Matches(ByVal value As Object) As Boolean
            If value Is Nothing OrElse value Is DBNull.Value OrElse Value1 Is Nothing Then Return False
            Dim c As Integer
            If Not GridValues.TryCompare(value, Value1, c) Then Return False
            Select Case Condition
                Case FormatConditionEnum.Equal : Return c = 0
                Case FormatConditionEnum.Greater : Return c > 0
            End Select
            Return False
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal conditions() As StyleFormatCondition)
            For Each c In conditions
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As StyleFormatCondition)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Value comparison shared by sorting, format conditions and summaries.</summary>
    Friend Module GridValues

        Private Function IsNumber(ByVal v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is SByte OrElse TypeOf v Is Short OrElse TypeOf v Is UShort OrElse
                   TypeOf v Is Integer OrElse TypeOf v Is UInteger OrElse TypeOf v Is Long OrElse TypeOf v Is ULong OrElse
                   TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal
        End Function

        ''' <summary>Compares two values of the same kind; False when they do not compare.</summary>
        Friend Function TryCompare(ByVal a As Object, ByVal b As Object, ByRef result As Integer) As Boolean
            If IsNumber(a) AndAlso IsNumber(b) Then
                result = Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
                Return True
            End If
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then
                If TypeOf a Is String Then
                    result = String.Compare(CStr(a), CStr(b), StringComparison.CurrentCultureIgnoreCase)
                Else
                    result = DirectCast(a, IComparable).CompareTo(b)
                End If
                Return True
            End If
            Return False
        End Function

        ''' <summary>Order for sorting: nulls first, then values; values that do not compare go by their text.</summary>
        Friend Function CompareForSort(ByVal a As Object, ByVal b As Object) As Integer
            Dim aNull As Boolean = a Is Nothing OrElse a Is DBNull.Value
            Dim bNull As Boolean = b Is Nothing OrElse b Is DBNull.Value
            If aNull OrElse bNull Then Return If(aNull, 0, 1) - If(bNull, 0, 1)
            Dim c As Integer
            If TryCompare(a, b, c) Then Return c
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Module

    ''' <summary>A level of a master-detail grid.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Public Sub AddRange(ByVal nodes() As GridLevelNode)
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class GridLevelTree
        Private ReadOnly _nodes As New GridLevelNodeCollection

        Public ReadOnly Property Nodes As GridLevelNodeCollection
            Get
                Return _nodes
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' This stub has no Right member, unlike DevExpress's FixedStyle, which can also pin a column
    ''' to the right edge.
    ''' </summary>
    Public Enum FixedStyle
        None
        Left
    End Enum

    ''' <summary>Assigned to GridColumn.FilterInfo, an empty ColumnFilterInfo removes that column's filter.</summary>
    Public Class ColumnFilterInfo
    End Class

    Public Class OptionsColumn
        Friend Event Changed As EventHandler
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property AllowIncrementalSearch As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A column of a grid view, showing the field FieldName of each row.</summary>
    Public Class GridColumn
        Inherits Component

        Private _view As GridView
        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _fixed As FixedStyle = FixedStyle.None
        Private _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private ReadOnly _displayFormat As New FormatInfo
        Private ReadOnly _groupFormat As New FormatInfo
        Private ReadOnly _options As New OptionsColumn
        Private ReadOnly _appearanceHeader As New AppearanceObject
        Private ReadOnly _summary As New GridSummaryItemCollection

        ''' <summary>Order of the last Visible or VisibleIndex setting; it breaks ties in the column order.</summary>
        Friend VisibleStamp As Long
        Friend PendingSortIndex As Integer = -1
        Friend GroupIndexValue As Integer = -1

        Public Sub New()
            AddHandler _options.Changed, Sub(s, e) Changed()
        End Sub

        Friend Property View As GridView
            Get
                Return _view
            End Get
            Set(value As GridView)
                _view = value
            End Set
        End Property

        Private Sub Changed()
            If _view IsNot Nothing Then _view.OnColumnsChanged()
        End Sub

        Public Property Name As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>The caption, or the field name when there is none.</summary>
        Friend ReadOnly Property HeaderText As String
            Get
                Return If(_caption <> "", _caption, _fieldName)
            End Get
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    ' Shown at the end of the visible columns.
                    SetVisibleIndex(Integer.MaxValue)
                Else
                    SetVisibleIndex(-1)
                End If
            End Set
        End Property

        ''' <summary>The place among the visible columns, -1 when hidden. Setting it moves the column there.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                SetVisibleIndex(value)
            End Set
        End Property

        Private Sub SetVisibleIndex(ByVal value As Integer)
            If value < -1 Then value = -1
            If _view IsNot Nothing Then
                _view.MoveColumn(Me, value)
            Else
                _visibleIndex = value
                VisibleStamp = GridView.NextStamp()
            End If
        End Sub

        ''' <summary>Sets the place the view gave this column.</summary>
        Friend Sub SetVisibleIndexValue(ByVal value As Integer)
            _visibleIndex = value
        End Sub

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(1, value)
                Changed()
            End Set
        End Property

        Public Property ToolTip As String = ""

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property GroupFormat As FormatInfo
            Get
                Return _groupFormat
            End Get
        End Property

        Public ReadOnly Property OptionsColumn As OptionsColumn
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property AppearanceHeader As AppearanceObject
            Get
                Return _appearanceHeader
            End Get
        End Property

        Public ReadOnly Property Summary As GridSummaryItemCollection
            Get
                Return _summary
            End Get
        End Property

        Public Property FilterMode As ColumnFilterMode = ColumnFilterMode.Value

        ''' <summary>The type of the field in the data source; Object when the source lacks the field.</summary>
        Public ReadOnly Property ColumnType As Type
            Get
                If _view IsNot Nothing Then
                    Dim t As Type = _view.FieldType(_fieldName)
                    If t IsNot Nothing Then Return t
                End If
                Return GetType(Object)
            End Get
        End Property

        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                Changed()
            End Set
        End Property

        ''' <summary>The place among the sorting columns, -1 when the view does not sort by this column.</summary>
        Public Property SortIndex As Integer
            Get
                If _view IsNot Nothing Then Return _view.SortIndexOf(Me)
                Return PendingSortIndex
            End Get
            Set(value As Integer)
                If _view IsNot Nothing Then
                    _view.SetSortIndex(Me, value)
                Else
                    PendingSortIndex = value
                    If value >= 0 AndAlso _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending
                End If
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                If _view IsNot Nothing Then
                    _view.OnSortOrderSet(Me)
                ElseIf value = ColumnSortOrder.None Then
                    PendingSortIndex = -1
                ElseIf PendingSortIndex < 0 Then
                    PendingSortIndex = Integer.MaxValue
                End If
            End Set
        End Property

        Friend Sub SetSortOrderValue(ByVal value As ColumnSortOrder)
            _sortOrder = value
        End Sub

        ''' <summary>Setting a new ColumnFilterInfo removes this column's part of the view's filter.</summary>
        Public Property FilterInfo As ColumnFilterInfo
            Get
                ' The getter always returns a new empty ColumnFilterInfo rather than the column's
                ' current filter, unlike DevExpress, whose FilterInfo describes the filter applied
                ' to the column.
                Return New ColumnFilterInfo
            End Get
            Set(value As ColumnFilterInfo)
                ' The assigned value is ignored in this stub: any assignment only clears the
                ' column's filter, whereas DevExpress applies the filter that the assigned
                ' ColumnFilterInfo describes.
                If _view IsNot Nothing Then _view.ClearColumnFilter(_fieldName)
            End Set
        End Property

        ''' <summary>The grouping level of this column, -1 when the view is not grouped by it.</summary>
        Friend Property GroupIndex As Integer
            Get
                ' GroupIndex is Friend in this stub, while in DevExpress it is a public GridColumn
                ' property, so here only code in the same assembly can read or set a column's
                ' grouping level.
                Return GroupIndexValue
            End Get
            Set(value As Integer)
                If _view IsNot Nothing Then
                    _view.SetGroupIndex(Me, value)
                Else
                    GroupIndexValue = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>The columns of a view; Item(fieldName) finds a column by its field name.</summary>
    Public Class GridColumnCollection
        Implements IEnumerable(Of GridColumn)

        Private ReadOnly _view As GridView
        Private ReadOnly _list As New List(Of GridColumn)

        Friend Sub New(ByVal view As GridView)
            _view = view
        End Sub

        ''' <summary>The column showing this field (or so named), or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                For Each c In _list
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c In _list
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c In columns
                If c Is Nothing OrElse _list.Contains(c) Then Continue For
                _list.Add(c)
                c.View = _view
            Next
            _view.OnColumnsAdded(columns)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    ''' <summary>A column and its sort order, as the designers give the view's initial sorting.</summary>
    Public Class GridColumnSortInfo
        Friend ReadOnly Column As GridColumn
        Friend ReadOnly SortOrder As ColumnSortOrder

        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    ''' <summary>
    ''' This stub is not a collection and stores no sort infos; AddRange only sets each column's
    ''' SortOrder and skips infos without a column, whereas DevExpress's
    ''' GridColumnSortInfoCollection holds the GridColumnSortInfo items it is given.
    ''' </summary>
    Public Class GridColumnSortInfoCollection
        Private ReadOnly _view As GridView

        Friend Sub New(ByVal view As GridView)
            _view = view
        End Sub

        Public Sub AddRange(ByVal infos() As GridColumnSortInfo)
            For Each info In infos
                If info.Column Is Nothing Then Continue For
                info.Column.SortOrder = info.SortOrder
            Next
        End Sub
    End Class

End Namespace
