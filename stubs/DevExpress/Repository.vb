' Stand-in for DevExpress (not the real product): the editor settings objects (the editors'
' Properties, DevExpress.XtraEditors.Repository), the editor buttons, look-up columns and item
' collections (DevExpress.XtraEditors.Controls) and the mask settings (DevExpress.XtraEditors.Mask)
' that Tithe's designers set.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Mask

    ''' <summary>
    ''' Only two mask kinds exist in this stub; DevExpress's MaskType also has others, such as
    ''' numeric, date-time and regular-expression masks.
    ''' </summary>
    Public Enum MaskType
        None
        Simple
    End Enum

    ''' <summary>The input mask of a text editor.</summary>
    Public Class MaskProperties
        Private _editMask As String = ""
        Private _maskType As MaskType = MaskType.None
        Private _useMaskAsDisplayFormat As Boolean

        Friend Event Changed As EventHandler

        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(value As String)
                _editMask = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MaskType As MaskType
            Get
                Return _maskType
            End Get
            Set(value As MaskType)
                _maskType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat As Boolean
            Get
                Return _useMaskAsDisplayFormat
            End Get
            Set(value As Boolean)
                _useMaskAsDisplayFormat = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>
    ''' This stub has only two predefined kinds, while DevExpress's ButtonPredefines also has
    ''' others, such as Ellipsis and Delete.
    ''' </summary>
    Public Enum ButtonPredefines
        [Default]
        Combo
    End Enum

    ''' <summary>A button of a button editor; the stand-in editors draw their own drop-down buttons.</summary>
    Public Class EditorButton
        Private ReadOnly _kind As ButtonPredefines

        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            _kind = kind
        End Sub

        ''' <summary>
        ''' Every argument except kind is discarded, so caption, width, enabled, visible, image,
        ''' shortcut, appearance and tool tip are lost. DevExpress's EditorButton keeps each of them
        ''' as a property.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As KeyShortcut, ByVal appearance As AppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As Object, ByVal enableImageTransparency As Boolean)
            _kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>A column shown in a look-up editor's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Friend FieldName As String = ""
        Friend Caption As String = ""
        Friend Width As Integer = 20
        Friend Visible As Boolean = True
        Friend Alignment As HorzAlignment

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The formatType and formatString arguments are dropped here, while DevExpress's
        ''' LookUpColumnInfo keeps them as the column's FormatType and FormatString.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
            Me.Visible = visible
            Me.Alignment = alignment
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>One choice of a radio group: the value it stands for and the text shown.</summary>
    Public Class RadioGroupItem
        Friend Value As Object
        Friend Description As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    ''' <summary>A collection that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Friend Event Changed As EventHandler

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub AddRange(ByVal items() As T)
            For Each x As T In items
                MyBase.InsertItem(Count, x)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)
    End Class

    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of an editor (its Properties). Changes reach the editor at once, or at EndInit
    ''' while the designer is between BeginInit and EndInit.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _appearance As New AppearanceObject
        Private ReadOnly _appearanceFocused As New AppearanceObject
        Private _initCount As Integer

        ''' <summary>Raised when a setting changes outside BeginInit/EndInit.</summary>
        Friend Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler _appearance.Changed, AddressOf OnSubChanged
            AddHandler _appearanceFocused.Changed, AddressOf OnSubChanged
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused As AppearanceObject
            Get
                Return _appearanceFocused
            End Get
        End Property

        ''' <summary>True between BeginInit and EndInit; the editor raises no events then.</summary>
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Protected Sub OnSubChanged(ByVal sender As Object, ByVal e As EventArgs)
            OnChanged()
        End Sub

        Protected Sub OnChanged()
            If _initCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _characterCasing As CharacterCasing = CharacterCasing.Normal
        Private _passwordChar As Char = ControlChars.NullChar
        Private ReadOnly _mask As New Mask.MaskProperties
        Private ReadOnly _displayFormat As New FormatInfo
        Private ReadOnly _editFormat As New FormatInfo

        Public Sub New()
            AddHandler _mask.Changed, AddressOf OnSubChanged
        End Sub

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _characterCasing
            End Get
            Set(value As CharacterCasing)
                _characterCasing = value
                OnChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Mask As Mask.MaskProperties
            Get
                Return _mask
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As FormatInfo
            Get
                Return _editFormat
            End Get
        End Property

        Public Property ValidateOnEnterKey As Boolean
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly _buttons As New Controls.EditorButtonCollection

        Public ReadOnly Property Buttons As Controls.EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Private ReadOnly _calendarTime As New RepositoryItemTimeEdit
        Private ReadOnly _vistaTime As New RepositoryItemTimeEdit

        Public ReadOnly Property CalendarTimeProperties As RepositoryItemTimeEdit
            Get
                Return _calendarTime
            End Get
        End Property

        Public ReadOnly Property VistaTimeProperties As RepositoryItemTimeEdit
            Get
                Return _vistaTime
            End Get
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Private _isFloatValue As Boolean = True

        Public Property IsFloatValue As Boolean
            Get
                Return _isFloatValue
            End Get
            Set(value As Boolean)
                _isFloatValue = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase

        Public Property StoreColorAsInteger As Boolean
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase

        Private ReadOnly _columns As New Controls.LookUpColumnInfoCollection
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""
        Private _nullText As String = ""
        Private _popupWidth As Integer

        Public ReadOnly Property Columns As Controls.LookUpColumnInfoCollection
            Get
                Return _columns
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property PopupWidth As Integer
            Get
                Return _popupWidth
            End Get
            Set(value As Integer)
                _popupWidth = value
                OnChanged()
            End Set
        End Property

        Public Property PopupFormMinSize As Size
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private ReadOnly _items As New Controls.ComboBoxItemCollection

        Public Sub New()
            AddHandler _items.Changed, AddressOf OnSubChanged
        End Sub

        Public ReadOnly Property Items As Controls.ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase

        Public Property PopupControl As PopupContainerControl
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property FullFocusRect As Boolean
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly _items As New Controls.RadioGroupItemCollection

        Public Sub New()
            AddHandler _items.Changed, AddressOf OnSubChanged
        End Sub

        Public ReadOnly Property Items As Controls.RadioGroupItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>A picture cell editor that the Custom Reports form declares.</summary>
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class

End Namespace
