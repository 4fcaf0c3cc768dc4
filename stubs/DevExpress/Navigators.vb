' Stand-in for DevExpress (not the real product): the record navigators of
' DevExpress.XtraEditors: DataNavigator (over a BindingSource) and ControlNavigator (the grid's
' embedded navigator), with the buttons the designers show, hide and enable.

Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    ''' <summary>One navigator button; its settings reach the tool strip button it stands for.</summary>
    Public Class NavigatorButton
        Friend ReadOnly Item As ToolStripItem
        Private _enabled As Boolean = True
        Private _visible As Boolean = True

        Friend Sub New(ByVal item As ToolStripItem)
            Me.Item = item
        End Sub

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Item.Enabled = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Item.Visible = value
            End Set
        End Property

        Public Property Hint As String
            Get
                Return Item.ToolTipText
            End Get
            Set(value As String)
                Item.ToolTipText = value
            End Set
        End Property
    End Class

    ''' <summary>A button the designer adds to a DataNavigator.</summary>
    Public Class NavigatorCustomButton
        Friend ReadOnly Index As Integer
        Friend ReadOnly Enabled As Boolean = True
        Friend ReadOnly Hint As String = ""

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The imageIndex argument is dropped, so a custom button here carries no image;
        ''' DevExpress's NavigatorCustomButton keeps it as its ImageIndex.
        ''' </summary>
        Public Sub New(ByVal imageIndex As Integer, ByVal index As Integer, ByVal enabled As Boolean, ByVal hint As String)
            Me.Index = index
            Me.Enabled = enabled
            Me.Hint = hint
        End Sub
    End Class

    Public Class NavigatorCustomButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavigatorCustomButton)

        Public Sub AddRange(ByVal buttons() As NavigatorCustomButton)
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>The buttons of a navigator.</summary>
    Public Class NavigatorButtons
        Private ReadOnly _strip As ToolStrip
        Private ReadOnly _append As NavigatorButton
        Private ReadOnly _remove As NavigatorButton
        Private ReadOnly _edit As NavigatorButton
        Private ReadOnly _endEdit As NavigatorButton
        Private ReadOnly _cancelEdit As NavigatorButton
        Private ReadOnly _nextPage As NavigatorButton
        Private ReadOnly _prevPage As NavigatorButton

        Friend Sub New(ByVal strip As ToolStrip, ByVal append As ToolStripItem, ByVal remove As ToolStripItem, ByVal edit As ToolStripItem, ByVal endEdit As ToolStripItem, ByVal cancelEdit As ToolStripItem, ByVal nextPage As ToolStripItem, ByVal prevPage As ToolStripItem)
            _strip = strip
            _append = New NavigatorButton(append)
            _remove = New NavigatorButton(remove)
            _edit = New NavigatorButton(edit)
            _endEdit = New NavigatorButton(endEdit)
            _cancelEdit = New NavigatorButton(cancelEdit)
            _nextPage = New NavigatorButton(nextPage)
            _prevPage = New NavigatorButton(prevPage)
        End Sub

        Public ReadOnly Property Append As NavigatorButton
            Get
                Return _append
            End Get
        End Property

        Public ReadOnly Property Remove As NavigatorButton
            Get
                Return _remove
            End Get
        End Property

        Public ReadOnly Property Edit As NavigatorButton
            Get
                Return _edit
            End Get
        End Property

        Public ReadOnly Property EndEdit As NavigatorButton
            Get
                Return _endEdit
            End Get
        End Property

        Public ReadOnly Property CancelEdit As NavigatorButton
            Get
                Return _cancelEdit
            End Get
        End Property

        Public ReadOnly Property NextPage As NavigatorButton
            Get
                Return _nextPage
            End Get
        End Property

        Public ReadOnly Property PrevPage As NavigatorButton
            Get
                Return _prevPage
            End Get
        End Property

        Public Sub BeginUpdate()
            _strip.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            _strip.ResumeLayout(True)
        End Sub
    End Class

    ''' <summary>The commands a navigator sends to what it navigates.</summary>
    Friend Interface INavigatorTarget
        ReadOnly Property Position As Integer
        ReadOnly Property Count As Integer
        Sub MoveTo(ByVal position As Integer)
        Sub AppendRecord()
        Sub RemoveRecord()
        Sub EditRecord()
        Sub EndEditRecord()
        Sub CancelEditRecord()
        Event PositionOrCountChanged As EventHandler
    End Interface

    ''' <summary>A tool strip of record buttons: first, page back, back, position, on, page on, last, and the edit buttons.</summary>
    Public Class ControlNavigator
        Inherits ToolStrip

        Private ReadOnly _buttons As NavigatorButtons
        Private ReadOnly _position As New ToolStripLabel
        Private _target As INavigatorTarget
        Private _textStringFormat As String = "Record {0} of {1}"
        Private Const PageSize As Integer = 10

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            GripStyle = ToolStripGripStyle.Hidden
            Dock = DockStyle.Bottom
            Dim first = AddButton("|<", "First", Sub() MoveBy(Integer.MinValue))
            Dim prevPage = AddButton("<<", "Previous Page", Sub() MoveBy(-PageSize))
            Dim prev = AddButton("<", "Previous", Sub() MoveBy(-1))
            Items.Add(_position)
            Dim [next] = AddButton(">", "Next", Sub() MoveBy(1))
            Dim nextPage = AddButton(">>", "Next Page", Sub() MoveBy(PageSize))
            Dim last = AddButton(">|", "Last", Sub() MoveBy(Integer.MaxValue))
            Dim append = AddButton("+", "Append", Sub() If _target IsNot Nothing Then _target.AppendRecord())
            Dim remove = AddButton("-", "Delete", Sub() If _target IsNot Nothing Then _target.RemoveRecord())
            Dim edit = AddButton("Edit", "Edit", Sub() If _target IsNot Nothing Then _target.EditRecord())
            Dim endEdit = AddButton("OK", "End Edit", Sub() If _target IsNot Nothing Then _target.EndEditRecord())
            Dim cancelEdit = AddButton("Cancel", "Cancel Edit", Sub() If _target IsNot Nothing Then _target.CancelEditRecord())
            _buttons = New NavigatorButtons(Me, append, remove, edit, endEdit, cancelEdit, nextPage, prevPage)
            UpdatePosition()
        End Sub

        Private Function AddButton(ByVal text As String, ByVal hint As String, ByVal action As Action) As ToolStripButton
            Dim b As New ToolStripButton(text) With {.ToolTipText = hint, .DisplayStyle = ToolStripItemDisplayStyle.Text}
            AddHandler b.Click, Sub(s, e) action()
            Items.Add(b)
            Return b
        End Function

        Public ReadOnly Property Buttons As NavigatorButtons
            Get
                Return _buttons
            End Get
        End Property

        ''' <summary>The position text; {0} is the record number and {1} the record count.</summary>
        Public Property TextStringFormat As String
            Get
                Return _textStringFormat
            End Get
            Set(value As String)
                _textStringFormat = If(value, "")
                UpdatePosition()
            End Set
        End Property

        Friend Property Target As INavigatorTarget
            Get
                Return _target
            End Get
            Set(value As INavigatorTarget)
                If _target IsNot Nothing Then RemoveHandler _target.PositionOrCountChanged, AddressOf OnTargetChanged
                _target = value
                If _target IsNot Nothing Then AddHandler _target.PositionOrCountChanged, AddressOf OnTargetChanged
                UpdatePosition()
            End Set
        End Property

        Private Sub OnTargetChanged(ByVal sender As Object, ByVal e As EventArgs)
            UpdatePosition()
        End Sub

        Private Sub MoveBy(ByVal delta As Integer)
            If _target Is Nothing OrElse _target.Count = 0 Then Return
            Dim p As Long
            If delta = Integer.MinValue Then
                p = 0
            ElseIf delta = Integer.MaxValue Then
                p = _target.Count - 1
            Else
                p = CLng(_target.Position) + delta
            End If
            _target.MoveTo(CInt(Math.Max(0, Math.Min(_target.Count - 1, p))))
        End Sub

        Private Sub UpdatePosition()
            Dim pos As Integer = If(_target Is Nothing, -1, _target.Position)
            Dim count As Integer = If(_target Is Nothing, 0, _target.Count)
            Try
                _position.Text = String.Format(_textStringFormat, pos + 1, count)
            Catch ex As FormatException
                _position.Text = _textStringFormat
            End Try
        End Sub
    End Class

    ''' <summary>A navigator over a BindingSource (DataSource).</summary>
    Public Class DataNavigator
        Inherits ControlNavigator

        ''' <summary>
        ''' Custom buttons are only kept in this collection and never become items of the strip, so
        ''' none is shown or can be clicked, whereas DevExpress draws them on the navigator.
        ''' </summary>
        Private ReadOnly _customButtons As New NavigatorCustomButtonCollection
        Private _dataSource As Object

        Public ReadOnly Property CustomButtons As NavigatorCustomButtonCollection
            Get
                Return _customButtons
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                ' Only a BindingSource gets a target, so any other data source leaves every button
                ' inert and the text reading record 0 of 0 (position -1 plus 1, count 0). The
                ' DevExpress DataNavigator also navigates other data sources such as lists and
                ' data tables.
                Dim bs = TryCast(value, BindingSource)
                Target = If(bs Is Nothing, Nothing, New BindingSourceTarget(bs))
            End Set
        End Property

        ''' <summary>Navigator commands carried out on a BindingSource.</summary>
        Private Class BindingSourceTarget
            Implements INavigatorTarget

            Private ReadOnly _bs As BindingSource

            Public Event PositionOrCountChanged As EventHandler Implements INavigatorTarget.PositionOrCountChanged

            Friend Sub New(ByVal bs As BindingSource)
                _bs = bs
                AddHandler _bs.PositionChanged, Sub(s, e) RaiseEvent PositionOrCountChanged(Me, EventArgs.Empty)
                AddHandler _bs.ListChanged, Sub(s, e) RaiseEvent PositionOrCountChanged(Me, EventArgs.Empty)
            End Sub

            Public ReadOnly Property Position As Integer Implements INavigatorTarget.Position
                Get
                    Return _bs.Position
                End Get
            End Property

            Public ReadOnly Property Count As Integer Implements INavigatorTarget.Count
                Get
                    Return _bs.Count
                End Get
            End Property

            Public Sub MoveTo(ByVal position As Integer) Implements INavigatorTarget.MoveTo
                _bs.Position = position
            End Sub

            Public Sub AppendRecord() Implements INavigatorTarget.AppendRecord
                _bs.AddNew()
            End Sub

            Public Sub RemoveRecord() Implements INavigatorTarget.RemoveRecord
                If _bs.Count > 0 Then _bs.RemoveCurrent()
            End Sub

            Public Sub EditRecord() Implements INavigatorTarget.EditRecord
            End Sub

            Public Sub EndEditRecord() Implements INavigatorTarget.EndEditRecord
                _bs.EndEdit()
            End Sub

            Public Sub CancelEditRecord() Implements INavigatorTarget.CancelEditRecord
                _bs.CancelEdit()
            End Sub
        End Class
    End Class

End Namespace
