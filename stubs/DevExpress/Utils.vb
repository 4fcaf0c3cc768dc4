' Stand-in for DevExpress (not the real product): the DevExpress root, DevExpress.Utils and
' DevExpress.LookAndFeel types that Tithe's code and designers use, plus empty markers for the
' namespaces that Tithe only imports.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress
    ''' <summary>Marks the DevExpress root namespace, which Tithe imports.</summary>
    Public NotInheritable Class DevExpressStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class XtraTabStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPivotGrid
    ''' <summary>Marks a namespace that Tithe imports but does not use.</summary>
    Public NotInheritable Class XtraPivotGridStandIn
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Far
    End Enum

    ''' <summary>A location in report units; the reports part positions its controls with it.</summary>
    Public Structure PointFloat
        Private _x As Single
        Private _y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            _x = x
            _y = y
        End Sub

        Public Property X As Single
            Get
                Return _x
            End Get
            Set(value As Single)
                _x = value
            End Set
        End Property

        Public Property Y As Single
            Get
                Return _y
            End Get
            Set(value As Single)
                _y = value
            End Set
        End Property
    End Structure

    ''' <summary>A keyboard shortcut of an editor button.</summary>
    Public Class KeyShortcut
        Private ReadOnly _key As Keys

        Public Sub New(ByVal key As Keys)
            _key = key
        End Sub

        Public ReadOnly Property Key As Keys
            Get
                Return _key
            End Get
        End Property
    End Class

    ''' <summary>How a value is turned into text: a format type and a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        ''' <summary>The value as text under this format, or plain text when no format is set.</summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(FormatString) Then
                Dim f As IFormattable = TryCast(value, IFormattable)
                If f IsNot Nothing Then
                    Try
                        If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                        Return f.ToString(FormatString, Nothing)
                    Catch ex As FormatException
                    End Try
                End If
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
    End Class

    ''' <summary>Colours and font of a part of an editor or grid; each is used when its Use flag is on.</summary>
    Public Class AppearanceObject
        Private ReadOnly _options As New AppearanceOptions
        Private ReadOnly _textOptions As New TextOptions
        Private _backColor As Color = Color.Empty
        Private _font As Font
        Private _borderColor As Color = Color.Empty

        ''' <summary>Raised when a colour or the font changes, so the owner can repaint.</summary>
        Friend Event Changed As EventHandler

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        ''' <summary>The back colour when it is in use and set, else Color.Empty.</summary>
        Friend ReadOnly Property EffectiveBackColor As Color
            Get
                If _options.UseBackColor AndAlso Not _backColor.IsEmpty Then Return _backColor
                Return Color.Empty
            End Get
        End Property

        ''' <summary>The font when it is in use and set, else Nothing.</summary>
        Friend ReadOnly Property EffectiveFont As Font
            Get
                If _options.UseFont Then Return _font
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>An appearance that designers pass to editor buttons.</summary>
    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>The tool tip settings a grid is given; the grid shows its column tool tips itself.</summary>
    Public Class ToolTipController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    ''' <summary>One shared WinForms ToolTip that shows the ToolTip texts of the editors.</summary>
    Friend Module SharedToolTip
        Private _tip As ToolTip

        Friend Sub SetText(ByVal ctl As Control, ByVal text As String, ByVal title As String)
            If _tip Is Nothing Then _tip = New ToolTip
            _tip.SetToolTip(ctl, If(String.IsNullOrEmpty(title), text, title & vbCrLf & text))
        End Sub
    End Module

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>The look of a control. A skin name picks the control's back colour.</summary>
    Public Class UserLookAndFeel
        Private ReadOnly _owner As Control

        Friend Sub New(ByVal owner As Control)
            _owner = owner
        End Sub

        ''' <summary>"Blue" tints the control blue; any other skin gives its plain colour back.</summary>
        Public Sub SetSkinStyle(ByVal skinName As String)
            If _owner Is Nothing Then Return
            If String.Equals(skinName, "Blue", StringComparison.OrdinalIgnoreCase) Then
                _owner.BackColor = Color.LightSteelBlue
            Else
                _owner.BackColor = SystemColors.Control
            End If
        End Sub
    End Class

End Namespace
