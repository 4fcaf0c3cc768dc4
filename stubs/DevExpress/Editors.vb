' Stand-in for DevExpress (not the real product): the DevExpress.XtraEditors editors that Tithe's
' forms use, built on WinForms controls. Each editor keeps its data in EditValue and raises
' EditValueChanged when it changes, also when it is set from code; its Properties carry the
' designer settings.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates a set of DevExpress XtraEditors editors on plain WinForms controls instead of on
    ''' the library's own editor base classes. Each editor inherits TextBox, NumericUpDown,
    ''' DateTimePicker, CheckBox, Button, ComboBox or Control, so the members of that WinForms base
    ''' are exposed as well. Most editors write their value into that base under an _updating
    ''' counter, so that the control's own change events do not feed the value back. They raise
    ''' EditValueChanged only when the value differs and Properties is not loading. A
    ''' PropertiesChanged handler reapplies the settings whenever Properties changes. ImageLocation
    ''' here has the single member MiddleCenter, where the library's enum has several.
    ''' </summary>
    Public Enum ImageLocation
        MiddleCenter
    End Enum

    ''' <summary>What the editors share: tool tips, Enter to the next control, focus colours.</summary>
    Friend Module EditorSupport

        Friend Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            Return a.Equals(b)
        End Function

        ''' <summary>Enter moves the focus on to the next control in tab order.</summary>
        Friend Sub MoveNextOnEnter(ByVal ctl As Control, ByVal e As KeyEventArgs, ByVal enabled As Boolean)
            If Not enabled OrElse e.Handled OrElse e.KeyCode <> Keys.Enter OrElse e.Modifiers <> Keys.None Then Return
            Dim container As Control = ctl.Parent
            Dim form As Form = ctl.FindForm()
            If form IsNot Nothing Then container = form
            If container Is Nothing Then Return
            container.SelectNextControl(ctl, True, True, True, True)
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        Friend Function ToDecimal(ByVal value As Object) As Decimal
            If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
            If TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(value), NumberStyles.Currency, CultureInfo.CurrentCulture, d) Then Return d
                Return 0D
            End If
            Try
                Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return 0D
            End Try
        End Function

        ''' <summary>Applies Properties.Appearance (and AppearanceFocused while focused) to a control.</summary>
        Friend Sub ApplyAppearance(ByVal ctl As Control, ByVal props As RepositoryItem, ByVal normalBack As Color)
            Dim back As Color = Color.Empty
            If ctl.Focused OrElse ctl.ContainsFocus Then back = props.AppearanceFocused.EffectiveBackColor
            If back.IsEmpty Then back = props.Appearance.EffectiveBackColor
            If back.IsEmpty Then back = normalBack
            Try
                ctl.BackColor = back
            Catch ex As ArgumentException
                ' A transparent colour on a control that cannot show one.
            End Try
            Dim f As Font = props.Appearance.EffectiveFont
            If f IsNot Nothing Then ctl.Font = f
        End Sub
    End Module

#Region "Text editors"

    ''' <summary>A one-line text editor on a TextBox. EditValue is the value; Text shows it.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly _properties As RepositoryItemTextEdit
        Private _editValue As Object
        Private _updating As Integer
        Private _toolTip As String = ""
        Private _normalBack As Color = Color.Empty

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemTextEdit)
            _properties = properties
            _normalBack = SystemColors.Window
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, "")
            End Set
        End Property

        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        ''' <summary>Stores a new value, shows it when asked, and tells of a change.</summary>
        Protected Sub SetEditValue(ByVal value As Object, ByVal showIt As Boolean)
            Dim changed As Boolean = Not SameValue(_editValue, value)
            _editValue = value
            If showIt Then ShowValue()
            If changed AndAlso (_properties Is Nothing OrElse Not _properties.IsLoading) Then OnEditValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>Writes the value into the box without taking the text back as a new value.</summary>
        Protected Sub ShowValue()
            _updating += 1
            Try
                MyBase.Text = FormatValue(_editValue)
            Finally
                _updating -= 1
            End Try
        End Sub

        ''' <summary>The text that shows a value.</summary>
        Protected Overridable Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If Not Focused AndAlso _properties IsNot Nothing Then Return _properties.DisplayFormat.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function

        ''' <summary>The value that typed text stands for.</summary>
        Protected Overridable Function ParseText(ByVal text As String) As Object
            Return text
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If _updating = 0 AndAlso _properties IsNot Nothing Then SetEditValue(ParseText(MyBase.Text), False)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            MoveNextOnEnter(Me, e, EnterMoveNextControl)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ApplyAppearance(Me, _properties, _normalBack)
            If _editValue IsNot Nothing Then ShowValue()
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ApplyAppearance(Me, _properties, _normalBack)
            If _editValue IsNot Nothing Then ShowValue()
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            ApplyProperties()
        End Sub

        Protected Overridable Sub ApplyProperties()
            Dim maxLen As Integer = _properties.MaxLength
            Dim casing As CharacterCasing = _properties.CharacterCasing
            Dim mask As String = _properties.Mask.EditMask
            ' Of a simple mask, only a leading > and the count of placeholder characters are used,
            ' giving upper casing and a maximum length. Typed characters are not checked against
            ' their placeholders, and a later < or > does not switch the casing. In DevExpress, a
            ' simple mask limits each position to its placeholder's kind of character and switches
            ' case where the sign appears.
            If _properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple AndAlso mask <> "" Then
                ' A simple mask such as ">LL<": > makes capitals; each placeholder takes one character.
                If mask.StartsWith(">") Then casing = CharacterCasing.Upper
                If maxLen = 0 Then maxLen = mask.Count(Function(c) "LlAa09#?C&".IndexOf(c) >= 0)
            End If
            MyBase.MaxLength = If(maxLen > 0, maxLen, 32767)
            MyBase.CharacterCasing = casing
            If _properties.PasswordChar <> ControlChars.NullChar Then MyBase.PasswordChar = _properties.PasswordChar
            ApplyAppearance(Me, _properties, _normalBack)
            ShowValue()
        End Sub
    End Class

    ''' <summary>A text editor of several lines.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A money amount editor. Value is the amount; EditValue holds it as a Decimal.</summary>
    Public Class CalcEdit
        Inherits TextEdit

        ''' <summary>
        ''' This is a right-aligned text box with no drop-down calculator, unlike the DevExpress
        ''' CalcEdit, which opens a calculator popup.
        ''' </summary>
        Public Sub New()
            MyBase.New(New RepositoryItemCalcEdit)
            TextAlign = HorizontalAlignment.Right
            SetEditValue(0D, True)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Dim d As Decimal = ToDecimal(value)
            If Focused Then Return d.ToString("0.00##", CultureInfo.CurrentCulture)
            Dim fmt As String = MyBase.Properties.DisplayFormat.FormatString
            If String.IsNullOrEmpty(fmt) Then fmt = MyBase.Properties.Mask.EditMask
            If String.IsNullOrEmpty(fmt) Then Return d.ToString(CultureInfo.CurrentCulture)
            Try
                Return d.ToString(fmt, CultureInfo.CurrentCulture)
            Catch ex As FormatException
                Return d.ToString(CultureInfo.CurrentCulture)
            End Try
        End Function

        Protected Overrides Function ParseText(ByVal text As String) As Object
            If text.Trim = "" Then Return Nothing
            Dim d As Decimal
            If Decimal.TryParse(text, NumberStyles.Currency, CultureInfo.CurrentCulture, d) Then Return d
            Return EditValue
        End Function
    End Class

    ''' <summary>A text box that drops down a PopupContainerControl under itself.</summary>
    Public Class PopupContainerEdit
        Inherits TextEdit

        Private _dropDown As ToolStripDropDown

        Public Sub New()
            MyBase.New(New RepositoryItemPopupContainerEdit)
            [ReadOnly] = True
            Cursor = Cursors.Hand
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            BackColor = SystemColors.Window
        End Sub

        ''' <summary>Shows the popup control below the editor.</summary>
        Public Sub ShowPopup()
            Dim popup As PopupContainerControl = Properties.PopupControl
            If popup Is Nothing Then Return
            If _dropDown Is Nothing Then
                _dropDown = New ToolStripDropDown With {.AutoSize = True}
            End If
            If popup.Parent IsNot Nothing AndAlso Not (TypeOf popup.Parent Is ToolStrip) Then popup.Parent.Controls.Remove(popup)
            popup.Visible = True
            If _dropDown.Items.Count = 0 Then
                _dropDown.Items.Add(New ToolStripControlHost(popup) With {.AutoSize = False, .Size = popup.Size, .Margin = Padding.Empty, .Padding = Padding.Empty})
            End If
            _dropDown.Show(Me, New Point(0, Height))
        End Sub

        Public Sub ClosePopup()
            If _dropDown IsNot Nothing Then _dropDown.Close()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then ShowPopup()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then
                ShowPopup()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>The panel that a PopupContainerEdit drops down; hidden until then.</summary>
    Public Class PopupContainerControl
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

#End Region

#Region "Number, date and check editors"

    ''' <summary>A number editor with up and down buttons. Value and EditValue hold the number.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Private ReadOnly _properties As New RepositoryItemSpinEdit
        Private _editValue As Object = 0D
        Private _updating As Integer

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            ' The bounds are fixed here, and ApplyProperties never changes them. In DevExpress,
            ' Properties.MinValue and MaxValue set the bounds, and both at zero means no bounds.
            Minimum = -999999999999D
            Maximum = 999999999999D
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                _updating += 1
                Try
                    Me.Value = Math.Max(Minimum, Math.Min(Maximum, ToDecimal(value)))
                Finally
                    _updating -= 1
                End Try
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            If _updating = 0 Then
                Dim changed As Boolean = Not SameValue(_editValue, Value)
                _editValue = Value
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            MoveNextOnEnter(Me, e, EnterMoveNextControl)
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            Dim fmt As String = _properties.DisplayFormat.FormatString
            If String.IsNullOrEmpty(fmt) Then fmt = _properties.Mask.EditMask
            DecimalPlaces = If(_properties.IsFloatValue, 2, 0)
            If Not String.IsNullOrEmpty(fmt) AndAlso fmt.Length >= 2 AndAlso Char.IsDigit(fmt(1)) Then
                DecimalPlaces = If(_properties.IsFloatValue, CInt(Val(fmt.Substring(1))), 0)
            End If
            ThousandsSeparator = fmt IsNot Nothing AndAlso fmt.StartsWith("n", StringComparison.OrdinalIgnoreCase)
        End Sub
    End Class

    ''' <summary>
    ''' A date editor on a DateTimePicker that may be empty. DateTime is the date, or
    ''' DateTime.MinValue when the editor is empty; EditValue is the date or Nothing.
    ''' </summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Private ReadOnly _properties As New RepositoryItemDateEdit
        Private _editValue As Object
        Private _updating As Integer
        Private _toolTip As String = ""

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Format = DateTimePickerFormat.Short
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
            ShowValue()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, "")
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d Else value = Nothing
                End If
                If value Is DBNull.Value Then value = Nothing
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                ShowValue()
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The date shown, or DateTime.MinValue when the editor is empty.</summary>
        Public Property DateTime As Date
            Get
                If TypeOf _editValue Is Date Then Return CDate(_editValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Private Sub ShowValue()
            _updating += 1
            Try
                If TypeOf _editValue Is Date AndAlso CDate(_editValue) >= MinDate AndAlso CDate(_editValue) <= MaxDate Then
                    Format = DateTimePickerFormat.Short
                    MyBase.Value = CDate(_editValue)
                Else
                    Format = DateTimePickerFormat.Custom
                    CustomFormat = " "
                End If
            Finally
                _updating -= 1
            End Try
        End Sub

        ''' <summary>A date picked by the user; the time of day of the old value is kept.</summary>
        Private Sub TakePickedDate()
            Dim picked As Date = MyBase.Value.Date
            If TypeOf _editValue Is Date Then picked = picked.Add(CDate(_editValue).TimeOfDay)
            EditValue = picked
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            If _updating = 0 Then TakePickedDate()
        End Sub

        Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
            MyBase.OnCloseUp(eventargs)
            If Not (TypeOf _editValue Is Date) Then TakePickedDate()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Delete AndAlso e.Modifiers = Keys.Control Then
                EditValue = Nothing
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
            MoveNextOnEnter(Me, e, EnterMoveNextControl)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub
    End Class

    ''' <summary>A check box whose EditValue is its Boolean state.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _properties As New RepositoryItemCheckEdit
        Private _editValue As Object = False
        Private _updating As Integer
        Private _toolTip As String = ""

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, "")
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                _updating += 1
                Try
                    Checked = TypeOf value Is Boolean AndAlso CBool(value)
                Finally
                    _updating -= 1
                End Try
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If _updating = 0 AndAlso Not SameValue(_editValue, Checked) Then EditValue = Checked
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            MoveNextOnEnter(Me, e, EnterMoveNextControl)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ApplyAppearance(Me, _properties, Color.Transparent)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ApplyAppearance(Me, _properties, Color.Transparent)
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            Text = _properties.Caption
            ApplyAppearance(Me, _properties, Color.Transparent)
        End Sub
    End Class

    ''' <summary>
    ''' A colour editor: a button showing the colour that opens a colour dialog. EditValue is the
    ''' colour, as an ARGB Integer when Properties.StoreColorAsInteger is set.
    ''' </summary>
    Public Class ColorEdit
        Inherits Button

        Private ReadOnly _properties As New RepositoryItemColorEdit
        Private _editValue As Object

        Public Event EditValueChanged As EventHandler

        Private ReadOnly _colorBindings As New List(Of Binding)

        ''' <summary>
        ''' This is a button that opens the Windows colour dialog when clicked, unlike the
        ''' DevExpress ColorEdit, which is a drop-down editor showing a colour palette in its popup.
        ''' </summary>
        Public Sub New()
            TextAlign = ContentAlignment.MiddleRight
            AddHandler DataBindings.CollectionChanged, AddressOf OnBindingsChanged
        End Sub

        ''' <summary>
        ''' A colour column stored as an ARGB Integer can be bound to BackColor: the binding's
        ''' values are turned into opaque colours and back.
        ''' </summary>
        Private Sub OnBindingsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            For Each b As Binding In DataBindings
                If b.PropertyName = "BackColor" AndAlso Not _colorBindings.Contains(b) Then
                    _colorBindings.Add(b)
                    AddHandler b.Format, AddressOf FormatColor
                    AddHandler b.Parse, AddressOf ParseColor
                End If
            Next
        End Sub

        Private Sub FormatColor(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If TypeOf e.Value Is Color Then Return
            If e.Value Is Nothing OrElse e.Value Is DBNull.Value Then
                e.Value = SystemColors.Control
            Else
                Try
                    e.Value = Color.FromArgb(255, Color.FromArgb(Convert.ToInt32(e.Value, CultureInfo.InvariantCulture)))
                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                    e.Value = SystemColors.Control
                End Try
            End If
        End Sub

        Private Sub ParseColor(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If TypeOf e.Value Is Color AndAlso e.DesiredType IsNot GetType(Color) Then
                e.Value = Convert.ChangeType(CType(e.Value, Color).ToArgb(), e.DesiredType, CultureInfo.InvariantCulture)
            End If
        End Sub

        Public ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return _properties
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If _properties.StoreColorAsInteger AndAlso TypeOf value Is Color Then value = CType(value, Color).ToArgb()
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                Invalidate()
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The colour that EditValue holds.</summary>
        Friend ReadOnly Property SelectedColor As Color
            Get
                If TypeOf _editValue Is Color Then Return CType(_editValue, Color)
                If _editValue Is Nothing OrElse _editValue Is DBNull.Value Then Return Color.Empty
                Try
                    Return Color.FromArgb(Convert.ToInt32(_editValue, CultureInfo.InvariantCulture))
                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                    Return Color.Empty
                End Try
            End Get
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Using dlg As New ColorDialog With {.Color = SelectedColor, .FullOpen = True}
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then
                    If _properties.StoreColorAsInteger Then EditValue = dlg.Color.ToArgb() Else EditValue = dlg.Color
                End If
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            Dim c As Color = SelectedColor
            Dim box As New Rectangle(4, 4, Math.Max(8, Height - 8) * 2, Math.Max(4, Height - 8))
            If Not c.IsEmpty Then
                Using b As New SolidBrush(Color.FromArgb(255, c))
                    pevent.Graphics.FillRectangle(b, box)
                End Using
            End If
            pevent.Graphics.DrawRectangle(Pens.Black, box)
        End Sub
    End Class

#End Region

#Region "List editors"

    ''' <summary>A row of a look-up list with the text it shows.</summary>
    Friend Class LookUpRow
        Friend ReadOnly Row As Object
        Friend ReadOnly Text As String

        Friend Sub New(ByVal row As Object, ByVal text As String)
            Me.Row = row
            Me.Text = text
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' A look-up editor on a ComboBox listing the rows of Properties.DataSource, showing
    ''' DisplayMember. EditValue is the ValueMember of the chosen row (the row itself when no
    ''' ValueMember is set); GetColumnValue reads a field of that row. Typing completes the text
    ''' from the list, and setting Text to a shown value chooses that row.
    ''' </summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemLookUpEdit
        Private _list As IList
        Private _itemProps As PropertyDescriptorCollection
        Private _boundList As IBindingList
        Private _editValue As Object
        Private _updating As Integer
        Private _lastKey As Keys
        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""

        Public Event EditValueChanged As EventHandler

        ''' <summary>
        ''' The rows go into an owner-drawn WinForms ComboBox, and the drop-down draws
        ''' Properties.Columns without column headers. The DevExpress LookUpEdit opens its own popup
        ''' list, which shows column headers by default.
        ''' </summary>
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDown
            DrawMode = DrawMode.OwnerDrawFixed
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(value As String)
                _toolTipTitle = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, _toolTipTitle)
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                SelectByValue()
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                ' The row whose shown value is this text becomes the chosen row.
                Dim i As Integer = FindShown(value, False)
                If i >= 0 AndAlso SelectedIndex <> i Then SelectedIndex = i
            End Set
        End Property

        ''' <summary>A field of the chosen row, or Nothing when no row is chosen.</summary>
        Public Function GetColumnValue(ByVal fieldName As String) As Object
            Dim item = TryCast(SelectedItem, LookUpRow)
            If item Is Nothing OrElse _itemProps Is Nothing Then Return Nothing
            Dim pd As PropertyDescriptor = _itemProps.Find(fieldName, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(item.Row)
        End Function

        Public Sub ClosePopup()
            DroppedDown = False
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            Bind()
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub

        Private Sub Bind()
            Dim ds As Object = _properties.DataSource
            If _boundList IsNot Nothing Then RemoveHandler _boundList.ListChanged, AddressOf OnListChanged
            _boundList = Nothing
            _list = Nothing
            _itemProps = Nothing
            If ds IsNot Nothing Then
                _list = TryCast(ListBindingHelper.GetList(ds, ""), IList)
                _itemProps = ListBindingHelper.GetListItemProperties(ds)
                _boundList = TryCast(_list, IBindingList)
                If _boundList IsNot Nothing Then AddHandler _boundList.ListChanged, AddressOf OnListChanged
            End If
            If _properties.PopupWidth > 0 Then DropDownWidth = Math.Max(Width, _properties.PopupWidth)
            Fill()
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then Return
            Fill()
        End Sub

        Private Function FieldText(ByVal row As Object, ByVal field As String) As String
            If _itemProps Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Convert.ToString(row)
            Dim pd = _itemProps.Find(field, True)
            If pd Is Nothing Then Return ""
            Dim v = pd.GetValue(row)
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            Return Convert.ToString(v)
        End Function

        Private Function RowValue(ByVal row As Object) As Object
            If String.IsNullOrEmpty(_properties.ValueMember) OrElse _itemProps Is Nothing Then Return row
            Dim pd = _itemProps.Find(_properties.ValueMember, True)
            If pd Is Nothing Then Return row
            Return pd.GetValue(row)
        End Function

        Private Sub Fill()
            ' The source may have got its table only now (a BindingSource ending its
            ' initialization after the editor), so its fields are read again.
            If _properties.DataSource IsNot Nothing Then _itemProps = ListBindingHelper.GetListItemProperties(_properties.DataSource)
            _updating += 1
            Try
                BeginUpdate()
                Items.Clear()
                If _list IsNot Nothing Then
                    Dim rows As New List(Of Object)
                    For Each row As Object In _list
                        rows.Add(New LookUpRow(row, FieldText(row, _properties.DisplayMember)))
                    Next
                    Items.AddRange(rows.ToArray)
                End If
                EndUpdate()
            Finally
                _updating -= 1
            End Try
            SelectByValue()
        End Sub

        Private Sub SelectByValue()
            _updating += 1
            Try
                Dim index As Integer = -1
                If _editValue IsNot Nothing AndAlso _editValue IsNot DBNull.Value Then
                    For i As Integer = 0 To Items.Count - 1
                        Dim v = RowValue(DirectCast(Items(i), LookUpRow).Row)
                        If SameValue(v, _editValue) OrElse (v IsNot Nothing AndAlso String.Equals(Convert.ToString(v), Convert.ToString(_editValue))) Then
                            index = i
                            Exit For
                        End If
                    Next
                End If
                SelectedIndex = index
                If index < 0 Then MyBase.Text = ""
            Finally
                _updating -= 1
            End Try
        End Sub

        Private Function FindShown(ByVal text As String, ByVal prefix As Boolean) As Integer
            If String.IsNullOrEmpty(text) Then Return -1
            For i As Integer = 0 To Items.Count - 1
                Dim shown As String = DirectCast(Items(i), LookUpRow).Text
                If prefix Then
                    If shown.StartsWith(text, StringComparison.CurrentCultureIgnoreCase) Then Return i
                ElseIf String.Equals(shown, text, StringComparison.CurrentCultureIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _updating > 0 Then Return
            Dim item = TryCast(SelectedItem, LookUpRow)
            Dim v As Object = If(item Is Nothing, Nothing, RowValue(item.Row))
            If Not SameValue(_editValue, v) Then
                _editValue = v
                If Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If _updating > 0 OrElse Not Focused Then Return
            ' Typing completes the text with the first row that starts with it.
            Dim typed As String = MyBase.Text
            Dim completes As Boolean = _lastKey <> Keys.Back AndAlso _lastKey <> Keys.Delete
            Dim i As Integer = FindShown(typed, completes)
            If i < 0 Then Return
            If SelectedIndex <> i Then
                _updating += 1
                Try
                    SelectedIndex = i
                Finally
                    _updating -= 1
                End Try
                OnSelectedIndexChanged(EventArgs.Empty)
            End If
            If completes AndAlso typed.Length <= MyBase.Text.Length Then
                SelectionStart = typed.Length
                SelectionLength = MyBase.Text.Length - typed.Length
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            _lastKey = e.KeyCode
            MyBase.OnKeyDown(e)
            MoveNextOnEnter(Me, e, EnterMoveNextControl)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub

        ''' <summary>Draws the drop-down rows in the columns of Properties.Columns.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim item = DirectCast(Items(e.Index), LookUpRow)
                Dim cols = _properties.Columns.Where(Function(c) c.Visible AndAlso c.FieldName <> "").ToList
                Dim fore As Color = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, ForeColor)
                If cols.Count = 0 Then
                    TextRenderer.DrawText(e.Graphics, item.Text, e.Font, e.Bounds, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                Else
                    Dim total As Integer = cols.Sum(Function(c) Math.Max(1, c.Width))
                    Dim x As Integer = e.Bounds.Left
                    For Each c In cols
                        Dim w As Integer = CInt(e.Bounds.Width * Math.Max(1, c.Width) / total)
                        Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or
                            If(c.Alignment = HorzAlignment.Far, TextFormatFlags.Right, TextFormatFlags.Left)
                        TextRenderer.DrawText(e.Graphics, FieldText(item.Row, c.FieldName), e.Font, New Rectangle(x, e.Bounds.Top, w, e.Bounds.Height), fore, flags)
                        x += w
                    Next
                End If
            End If
            e.DrawFocusRectangle()
        End Sub
    End Class

    ''' <summary>A combo box of the texts in Properties.Items; EditValue is the text.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemComboBox
        Private _editValue As Object
        Private _updating As Integer
        Private _toolTip As String = ""

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDown
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, "")
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed As Boolean = Not SameValue(_editValue, value)
                _editValue = value
                ShowValue()
                If changed AndAlso Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            _updating += 1
            Try
                Dim text As String = If(_editValue Is Nothing OrElse _editValue Is DBNull.Value, "", Convert.ToString(_editValue))
                Dim i As Integer = Items.IndexOf(_editValue)
                If i >= 0 Then SelectedIndex = i Else MyBase.Text = text
            Finally
                _updating -= 1
            End Try
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If _updating = 0 AndAlso Not SameValue(_editValue, MyBase.Text) Then
                _editValue = MyBase.Text
                If Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            _updating += 1
            Try
                Items.Clear()
                Items.AddRange(_properties.Items.ToArray)
            Finally
                _updating -= 1
            End Try
            ShowValue()
            ApplyAppearance(Me, _properties, SystemColors.Window)
        End Sub
    End Class

    ''' <summary>A group of radio buttons, one per item of Properties.Items.</summary>
    Public Class RadioGroup
        Inherits Control

        Private ReadOnly _properties As New RepositoryItemRadioGroup
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _selectedIndex As Integer = -1
        Private _editValue As Object
        Private _updating As Integer
        Private _toolTip As String = ""

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AddHandler _properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetText(Me, _toolTip, "")
                For Each b In _buttons
                    SharedToolTip.SetText(b, _toolTip, "")
                Next
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _properties.Items.Count Then value = -1
                If value = _selectedIndex Then Return
                _selectedIndex = value
                _editValue = If(value >= 0, _properties.Items(value).Value, Nothing)
                ShowSelection()
                If Not _properties.IsLoading Then
                    RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                    RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim index As Integer = IndexOfValue(value)
                If index < 0 Then
                    ' Kept until items with this value are added.
                    _editValue = value
                    If _selectedIndex >= 0 Then SelectedIndex = -1
                    _editValue = value
                Else
                    SelectedIndex = index
                End If
            End Set
        End Property

        Private Function IndexOfValue(ByVal value As Object) As Integer
            For i As Integer = 0 To _properties.Items.Count - 1
                If SameValue(_properties.Items(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        Private Sub ShowSelection()
            _updating += 1
            Try
                For i As Integer = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = _selectedIndex)
                Next
            Finally
                _updating -= 1
            End Try
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _properties.Appearance.EffectiveFont IsNot Nothing Then Font = _properties.Appearance.EffectiveFont
            If _buttons.Count <> _properties.Items.Count OrElse
               Enumerable.Range(0, _buttons.Count).Any(Function(i) _buttons(i).Text <> _properties.Items(i).Description) Then
                BuildButtons()
            End If
            If _selectedIndex < 0 AndAlso _editValue IsNot Nothing Then
                Dim index As Integer = IndexOfValue(_editValue)
                If index >= 0 Then SelectedIndex = index
            End If
        End Sub

        Private Sub BuildButtons()
            SuspendLayout()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For i As Integer = 0 To _properties.Items.Count - 1
                Dim b As New RadioButton With {.Text = _properties.Items(i).Description, .AutoSize = False, .Tag = i, .AutoCheck = True}
                AddHandler b.CheckedChanged, AddressOf OnButtonCheckedChanged
                _buttons.Add(b)
                Controls.Add(b)
                If _toolTip <> "" Then SharedToolTip.SetText(b, _toolTip, "")
            Next
            ShowSelection()
            ResumeLayout(False)
            ArrangeButtons()
        End Sub

        ''' <summary>Lays the buttons out in as many rows as the height allows, filling the columns.</summary>
        Private Sub ArrangeButtons()
            If _buttons.Count = 0 Then Return
            Dim rowHeight As Integer = Math.Max(14, Font.Height + 4)
            Dim rows As Integer = Math.Max(1, Math.Min(_buttons.Count, ClientSize.Height \ rowHeight))
            Dim cols As Integer = CInt(Math.Ceiling(_buttons.Count / rows))
            Dim w As Integer = Math.Max(10, ClientSize.Width \ cols)
            Dim h As Integer = Math.Max(10, ClientSize.Height \ rows)
            For i As Integer = 0 To _buttons.Count - 1
                Dim col As Integer = i Mod cols
                Dim row As Integer = i \ cols
                _buttons(i).SetBounds(col * w, row * h, w, h)
            Next
        End Sub

        Private Sub OnButtonCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _updating > 0 Then Return
            Dim b = DirectCast(sender, RadioButton)
            If b.Checked Then SelectedIndex = CInt(b.Tag)
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ArrangeButtons()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            ArrangeButtons()
        End Sub
    End Class

#End Region

#Region "Buttons and labels"

    ''' <summary>A push button with a look that SetSkinStyle can change.</summary>
    Public Class SimpleButton
        Inherits Button

        Private ReadOnly _lookAndFeel As LookAndFeel.UserLookAndFeel

        Public Sub New()
            _lookAndFeel = New LookAndFeel.UserLookAndFeel(Me)
            UseVisualStyleBackColor = False
        End Sub

        Public ReadOnly Property LookAndFeel As LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property
    End Class

    ''' <summary>A text label.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

#End Region

End Namespace
