' Stand-in for DevExpress.XtraReports.UI report bands (DevExpress v11.1), not the real product.
' A band is a horizontal strip of the page holding controls; ReportRenderer prints each band type
' where its name says: margins, page header and footer, group header and footer, detail, report footer.

Namespace DevExpress.XtraReports.UI

    Public Class Band
        Inherits XRControl

        Public Property HeightF As Single = 100.0!
        ''' <summary>BeforeBand starts a new page for each print of the band (one receipt per page).</summary>
        Public Property PageBreak As PageBreak
        Public ReadOnly Property Controls As XRControlCollection

        Public Sub New()
            Controls = New XRControlCollection(Me)
        End Sub
    End Class

    ''' <summary>Printed once per data row (once when the report has no data source).</summary>
    Public Class DetailBand
        Inherits Band

        Public ReadOnly Property MultiColumn As New MultiColumn()
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    ''' <summary>The top page margin; its height is Margins.Top.</summary>
    Public Class TopMarginBand
        Inherits Band
    End Class

    ''' <summary>The bottom page margin; its height is Margins.Bottom.</summary>
    Public Class BottomMarginBand
        Inherits Band
    End Class

    ''' <summary>Printed before each run of rows with equal GroupFields values; rows are sorted by them.</summary>
    Public Class GroupHeaderBand
        Inherits Band

        Public ReadOnly Property GroupFields As New GroupFieldCollection()
    End Class

    ''' <summary>Printed after each group; pairs with the GroupHeaderBand of the same position.</summary>
    Public Class GroupFooterBand
        Inherits Band
    End Class

    ''' <summary>Printed once after the last row.</summary>
    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupField
        Public Property FieldName As String

        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
    End Class

    Public Class GroupFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of GroupField)

        Public Sub AddRange(fields As GroupField())
            For Each f As GroupField In fields
                Add(f)
            Next
        End Sub
    End Class

    Public Enum PageBreak
        None
        BeforeBand
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnCount
    End Enum

    ''' <summary>Prints detail rows across ColumnCount columns, then down (mailing labels).</summary>
    Public Class MultiColumn
        Public Property Mode As MultiColumnMode
        Public Property ColumnCount As Integer = 1
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)

        Private ReadOnly _owner As XtraReport

        Friend Sub New(owner As XtraReport)
            _owner = owner
        End Sub

        Public Sub AddRange(bands As Band())
            For Each b As Band In bands
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Band)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace
