' Stand-in for DevExpress.XtraReports.UI report controls (DevExpress v11.1), not the real product.
' XRControl, XRFieldEmbeddableControl, XRLabel, XRRichText and XRPageInfo keep their bounds, text,
' font, alignment, data binding and summary; ReportRenderer prints them.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>A printable element of a report: a band, a label, a rich text or a page info.</summary>
    Public Class XRControl
        Inherits Component

        Friend Shared ReadOnly DefaultFont As New Font("Times New Roman", 9.75!)

        Private _font As Font
        Friend Parent As XRControl

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property LocationFloat As PointFloat = New PointFloat(0!, 0!)
        Public Property SizeF As SizeF = New SizeF(100.0!, 23.0!)
        Public Property Padding As PaddingInfo = New PaddingInfo(0, 0, 0, 0, 100.0!)
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property Scripts As New XRControlScripts()
        Public ReadOnly Property DataBindings As New XRBindingCollection()

        ''' <summary>Raised each time the control is about to print: once per detail row in a detail band.</summary>
        Public Event BeforePrint As PrintEventHandler

        ''' <summary>The control's own font, else its band's or report's, else Times New Roman 9.75.</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Return DefaultFont
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Friend ReadOnly Property HasOwnFont As Boolean
            Get
                Return _font IsNot Nothing
            End Get
        End Property

        ''' <summary>The report this control belongs to.</summary>
        Public Function GetReport() As XtraReport
            Dim c As XRControl = Me
            While c IsNot Nothing
                If TypeOf c Is XtraReport Then Return DirectCast(c, XtraReport)
                c = c.Parent
            End While
            Return Nothing
        End Function

        Friend Sub RaiseBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub
    End Class

    ''' <summary>Base of the controls whose text may embed [Field] names.</summary>
    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl

        Public Property Multiline As Boolean
        ''' <summary>Summary of the label's bound field over its running range; Nothing prints the row value.</summary>
        Public Property Summary As XRSummary

        ''' <summary>Raised after a summary is computed; the handler may replace e.Text.</summary>
        Public Event SummaryCalculated(sender As Object, e As TextFormatEventArgs)

        Friend Sub RaiseSummaryCalculated(e As TextFormatEventArgs)
            RaiseEvent SummaryCalculated(Me, e)
        End Sub
    End Class

    ''' <summary>Rich text; RTF text is printed as its plain text.</summary>
    Public Class XRRichText
        Inherits XRFieldEmbeddableControl
    End Class

    ''' <summary>Prints the date, the page number or "page of total" through Format.</summary>
    Public Class XRPageInfo
        Inherits XRControl

        Public Property Format As String = ""
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
    End Class

    Public Class StylePriority
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlScripts
        ''' <summary>Name of the procedure in XtraReport.ScriptsSource run before the control prints.</summary>
        Public Property OnBeforePrint As String = ""
    End Class

    ''' <summary>Binds a control property (Text) to a data field, printed through FormatString.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)

        ''' <summary>The binding of the named property, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                For Each b As XRBinding In Me
                    If String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Enum SummaryRunning
        None
        Group
        Report
    End Enum

    Public Enum SummaryFunc
        Sum
        Count
    End Enum

    ''' <summary>A summary of the label's Text binding over its group or the whole report.</summary>
    Public Class XRSummary
        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc
        Public Property FormatString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running
            Me.Func = func
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class TextFormatEventArgs
        Inherits EventArgs

        Public Property Text As String
        Public ReadOnly Property Value As Object

        Public Sub New(text As String, value As Object)
            Me.Text = text
            Me.Value = value
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)

        Private ReadOnly _owner As XRControl

        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(controls As XRControl())
            For Each c As XRControl In controls
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace
