' Stand-in for DevExpress.XtraReports.UI.XtraReport and DevExpress.XtraReports.ScriptLanguage
' (DevExpress v11.1), not the real product.
'
' The report computes its pages from its bands and its data source (ReportRenderer), shows them in a
' preview window (ShowPreview), writes them as PDF (ExportToPdf), and saves and loads its layout in
' the stand-in's own XML (SaveLayout, FromStream; see ReportLayoutXml).
'
' Test surface of this stand-in (not part of DevExpress):
'   XtraReport.LastPreviewed  the report whose ShowPreview ran last (its preview window may already be closed).
'   report.PageTexts          the text printed on each page of the last ShowPreview or ExportToPdf, one string
'                             per page, the items in reading order (top to bottom, then left to right), one per line.

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

Namespace DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Bands As BandCollection
        Public Property Margins As Margins = New Margins(100, 100, 100, 100)
        Public Property ScriptLanguage As ScriptLanguage = ScriptLanguage.CSharp
        ''' <summary>Script procedures run by the controls' Scripts.OnBeforePrint (see ReportScript).</summary>
        Public Property ScriptsSource As String = ""
        Public Property Version As String = ""
        ''' <summary>A DataSet (with DataMember naming its table), or a DataTable.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        ''' <summary>Rows to print, in the grid's criteria syntax, e.g. [TitherID] = '5'.</summary>
        Public Property FilterString As String = ""

        ''' <summary>The report whose ShowPreview ran last (test surface of the stand-in).</summary>
        Public Shared Property LastPreviewed As XtraReport

        Friend Pages As List(Of RenderedPage)
        Friend CurrentRow As DataRow

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        ''' <summary>The text of each page of the last rendering (test surface of the stand-in).</summary>
        Public ReadOnly Property PageTexts As List(Of String)
            Get
                Dim texts As New List(Of String)
                If Pages IsNot Nothing Then
                    For Each p As RenderedPage In Pages
                        texts.Add(p.Text)
                    Next
                End If
                Return texts
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Reads a layout written by SaveLayout; the stream is read from its start.</summary>
        Public Shared Function FromStream(stream As Stream, loadState As Boolean) As XtraReport
            Return ReportLayoutXml.Read(stream)
        End Function

        ''' <summary>Writes the layout (bands, controls, bindings, summaries, script) as the stand-in's XML.</summary>
        Public Sub SaveLayout(stream As Stream)
            ReportLayoutXml.Write(Me, stream)
        End Sub

        ''' <summary>Checks FilterString against the data source now (an invalid filter throws here); every rendering prints only the rows it keeps.</summary>
        Public Sub ApplyFiltering()
            ReportData.GetRows(Me)
        End Sub

        ''' <summary>The value of the column in the row being printed; DBNull for a null, Nothing outside printing.</summary>
        Public Function GetCurrentColumnValue(columnName As String) As Object
            If CurrentRow Is Nothing OrElse Not CurrentRow.Table.Columns.Contains(columnName) Then Return Nothing
            Return CurrentRow(columnName)
        End Function

        ''' <summary>Computes the pages and shows them in the preview window, which can print or export them.</summary>
        Public Sub ShowPreview()
            CreatePages()
            LastPreviewed = Me
            Using form As New ReportPreviewForm(Me)
                form.ShowDialog()
            End Using
        End Sub

        ''' <summary>Computes the pages and writes them to the stream as a PDF document.</summary>
        Public Sub ExportToPdf(stream As Stream)
            CreatePages()
            PdfExport.Write(Pages, stream)
        End Sub

        Friend Sub CreatePages()
            Pages = New ReportRenderer(Me, ReportData.GetRows(Me)).Render()
        End Sub

        Friend Function AllControls() As List(Of XRControl)
            Dim list As New List(Of XRControl)
            For Each b As Band In Bands
                For Each c As XRControl In b.Controls
                    list.Add(c)
                Next
            Next
            Return list
        End Function
    End Class

End Namespace
