' Part of the DevExpress XtraReports stand-in (not the real product): the page renderer.
' It reads the report's rows (ReportData), prints its bands in order over them (ReportRenderer),
' runs the report's BeforePrint script (ReportScript), and draws the resulting pages (PageDrawing).
' Units are 1/100 inch on a Letter page (850 x 1100).

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>One printed text on a page.</summary>
    Friend Class RenderedItem
        Public Text As String = ""
        Public Bounds As RectangleF
        Public Font As Font
        Public Alignment As TextAlignment
        Public Padding As PaddingInfo
        ''' <summary>Number or NumberOfTotal: the text is filled in once the page count is known.</summary>
        Public PageInfo As PageInfo = PageInfo.None
        Public PageInfoFormat As String

        ''' <summary>Bounds less padding, in 1/100 inch.</summary>
        Public ReadOnly Property TextBounds As RectangleF
            Get
                Dim k As Single = If(Padding.Dpi > 0, 100.0! / Padding.Dpi, 1.0!)
                Return New RectangleF(Bounds.X + Padding.Left * k, Bounds.Y + Padding.Top * k,
                                      Math.Max(0.0!, Bounds.Width - (Padding.Left + Padding.Right) * k),
                                      Math.Max(0.0!, Bounds.Height - (Padding.Top + Padding.Bottom) * k))
            End Get
        End Property
    End Class

    Friend Class RenderedPage
        ''' <summary>
        ''' Every page is Letter portrait here; the report's paper kind, landscape setting and page
        ''' size are not read, unlike XtraReports, which lays pages out at the report's own size.
        ''' </summary>
        Public Const Width As Single = 850.0!
        Public Const Height As Single = 1100.0!
        Public ReadOnly Items As New List(Of RenderedItem)

        ''' <summary>The page's texts in reading order, one per line.</summary>
        Public ReadOnly Property Text As String
            Get
                Dim sb As New StringBuilder()
                For Each it As RenderedItem In Items.OrderBy(Function(i) i.Bounds.Top).ThenBy(Function(i) i.Bounds.Left)
                    If it.Text = "" Then Continue For
                    If sb.Length > 0 Then sb.Append(vbLf)
                    sb.Append(it.Text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).TrimEnd(ControlChars.Lf))
                Next
                Return sb.ToString()
            End Get
        End Property
    End Class

    ''' <summary>The report's data: its table and its rows after FilterString, sorted by the group fields.</summary>
    Friend Module ReportData

        ''' <summary>The table the report prints, or Nothing when it has no data source.</summary>
        Function GetTable(report As XtraReport) As DataTable
            Dim src As Object = report.DataSource
            If src Is Nothing Then Return Nothing
            If TypeOf src Is DataTable Then Return DirectCast(src, DataTable)
            If TypeOf src Is DataSet Then
                Dim ds As DataSet = DirectCast(src, DataSet)
                If Not String.IsNullOrEmpty(report.DataMember) AndAlso ds.Tables.Contains(report.DataMember) Then Return ds.Tables(report.DataMember)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
                Return Nothing
            End If
            ' XtraReports also binds to lists and other object sources, while this stub accepts
            ' only a DataTable or a DataSet.
            Throw New NotSupportedException("The report stand-in prints from a DataSet or a DataTable, not from a " & src.GetType().Name & ".")
        End Function

        ''' <summary>The rows to print, or Nothing when there is no data source (the detail then prints once).</summary>
        Function GetRows(report As XtraReport) As List(Of DataRow)
            Dim table As DataTable = GetTable(report)
            If table Is Nothing Then Return Nothing
            Dim view As New DataView(table)
            If Not String.IsNullOrWhiteSpace(report.FilterString) Then
                view.RowFilter = DevExpress.Data.CriteriaFilter.ToRowFilter(report.FilterString, table)
            End If
            Dim rows As List(Of DataRow) = view.Cast(Of DataRowView)().Select(Function(v) v.Row).ToList()

            ' Group bands print runs of equal values, so the rows are sorted by the group fields (stable,
            ' outer group first); rows keep their data source order inside a group.
            Dim ordered As IOrderedEnumerable(Of DataRow) = Nothing
            For Each gh As GroupHeaderBand In report.Bands.OfType(Of GroupHeaderBand)()
                For Each gf As GroupField In gh.GroupFields
                    Dim name As String = gf.FieldName
                    If Not table.Columns.Contains(name) Then Continue For
                    If ordered Is Nothing Then
                        ' Groups always sort ascending here and each GroupField's sort order is
                        ' ignored, whereas XtraReports honours it, including descending order and
                        ' no sorting.
                        ordered = rows.OrderBy(Function(r) r(name), ValueComparer.Instance)
                    Else
                        ordered = ordered.ThenBy(Function(r) r(name), ValueComparer.Instance)
                    End If
                Next
            Next
            If ordered IsNot Nothing Then rows = ordered.ToList()
            Return rows
        End Function
    End Module

    ''' <summary>Orders field values: nulls first, then by value.</summary>
    Friend Class ValueComparer
        Implements IComparer(Of Object)

        Public Shared ReadOnly Instance As New ValueComparer()

        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
            Dim xNull As Boolean = x Is Nothing OrElse TypeOf x Is DBNull
            Dim yNull As Boolean = y Is Nothing OrElse TypeOf y Is DBNull
            If xNull OrElse yNull Then Return If(xNull, 0, 1) - If(yNull, 0, 1)
            If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return DirectCast(x, IComparable).CompareTo(y)
            Return String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture)
        End Function
    End Class

    ''' <summary>
    ''' The report's ScriptsSource, read for what it prints: in each "Sub Name(...)" procedure, the
    ''' statements "Control.Text = term + term ...", where a term is a string literal or
    ''' My.Application.Info.Version.ToString. Other statements are not run.
    ''' </summary>
    Friend Class ReportScript
        Private ReadOnly _procs As New Dictionary(Of String, List(Of KeyValuePair(Of String, String)))(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _version As String

        Public Sub New(source As String, version As String)
            _version = version
            Dim current As List(Of KeyValuePair(Of String, String)) = Nothing
            For Each raw As String In If(source, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim line As String = raw.Trim()
                Dim m As Match = Regex.Match(line, "^(?:(?:Private|Public|Friend|Protected)\s+)?Sub\s+(\w+)\s*\(", RegexOptions.IgnoreCase)
                If m.Success Then
                    current = New List(Of KeyValuePair(Of String, String))
                    _procs(m.Groups(1).Value) = current
                ElseIf Regex.IsMatch(line, "^End\s+Sub\b", RegexOptions.IgnoreCase) Then
                    current = Nothing
                ElseIf current IsNot Nothing Then
                    m = Regex.Match(line, "^(?:Me\.)?(\w+)\.Text\s*=\s*(.+)$", RegexOptions.IgnoreCase)
                    If m.Success Then current.Add(New KeyValuePair(Of String, String)(m.Groups(1).Value, m.Groups(2).Value))
                End If
            Next
        End Sub

        Public Sub Run(procName As String, report As XtraReport)
            Dim statements As List(Of KeyValuePair(Of String, String)) = Nothing
            If String.IsNullOrEmpty(procName) OrElse Not _procs.TryGetValue(procName, statements) Then Return
            For Each s As KeyValuePair(Of String, String) In statements
                Dim target As XRControl = report.AllControls().FirstOrDefault(Function(c) String.Equals(c.Name, s.Key, StringComparison.OrdinalIgnoreCase))
                Dim value As String = Evaluate(s.Value)
                If target IsNot Nothing AndAlso value IsNot Nothing Then target.Text = value
            Next
        End Sub

        ''' <summary>The value of "term + term ...", or Nothing when a term is not understood.</summary>
        Private Function Evaluate(expr As String) As String
            Dim terms As New List(Of String)
            Dim sb As New StringBuilder()
            Dim inQuote As Boolean = False
            For Each ch As Char In expr
                If ch = """"c Then inQuote = Not inQuote
                If Not inQuote AndAlso (ch = "+"c OrElse ch = "&"c) Then
                    terms.Add(sb.ToString().Trim())
                    sb.Clear()
                Else
                    sb.Append(ch)
                End If
            Next
            terms.Add(sb.ToString().Trim())

            Dim result As New StringBuilder()
            For Each t As String In terms
                If t.Length >= 2 AndAlso t.StartsWith("""") AndAlso t.EndsWith("""") Then
                    result.Append(t.Substring(1, t.Length - 2).Replace("""""", """"))
                ElseIf Regex.IsMatch(t, "^My\.Application\.Info\.Version(\.ToString(\(\))?)?$", RegexOptions.IgnoreCase) Then
                    result.Append(_version)
                Else
                    Return Nothing
                End If
            Next
            Return result.ToString()
        End Function
    End Class

    ''' <summary>Prints a report's bands over its rows into pages.</summary>
    Friend Class ReportRenderer
        Private ReadOnly _report As XtraReport
        Private ReadOnly _rows As List(Of DataRow)
        Private ReadOnly _table As DataTable
        Private ReadOnly _script As ReportScript
        Private ReadOnly _pages As New List(Of RenderedPage)
        Private ReadOnly _detail As DetailBand
        Private ReadOnly _pageHeader As PageHeaderBand
        Private ReadOnly _pageFooter As PageFooterBand
        Private ReadOnly _topMargin As TopMarginBand
        Private ReadOnly _bottomMargin As BottomMarginBand
        Private ReadOnly _reportFooter As ReportFooterBand
        Private ReadOnly _groupHeaders As List(Of GroupHeaderBand)
        Private ReadOnly _groupFooters As List(Of GroupFooterBand)
        Private _page As RenderedPage
        Private _y As Single
        Private _column As Integer
        Private _lastRow As DataRow

        Public Sub New(report As XtraReport, rows As List(Of DataRow))
            _report = report
            _rows = rows
            _table = ReportData.GetTable(report)
            _script = New ReportScript(report.ScriptsSource, ProgramVersion(report))
            ' No report header band is looked up, so none prints, unlike XtraReports, which prints
            ' it once before the first row.
            _detail = report.Bands.OfType(Of DetailBand)().FirstOrDefault()
            _pageHeader = report.Bands.OfType(Of PageHeaderBand)().FirstOrDefault()
            _pageFooter = report.Bands.OfType(Of PageFooterBand)().FirstOrDefault()
            _topMargin = report.Bands.OfType(Of TopMarginBand)().FirstOrDefault()
            _bottomMargin = report.Bands.OfType(Of BottomMarginBand)().FirstOrDefault()
            _reportFooter = report.Bands.OfType(Of ReportFooterBand)().FirstOrDefault()
            ' Group levels follow the order of the Bands collection, and footers pair with headers
            ' by position, not by the Level property that XtraReports uses to nest groups.
            _groupHeaders = report.Bands.OfType(Of GroupHeaderBand)().ToList()
            _groupFooters = report.Bands.OfType(Of GroupFooterBand)().ToList()
        End Sub

        ''' <summary>The version the script's My.Application.Info.Version stands for: the program's.</summary>
        Private Shared Function ProgramVersion(report As XtraReport) As String
            Dim asm As Reflection.Assembly = report.GetType().Assembly
            If asm Is GetType(XtraReport).Assembly Then asm = If(Reflection.Assembly.GetEntryAssembly(), asm)
            Return asm.GetName().Version.ToString()
        End Function

        Public Function Render() As List(Of RenderedPage)
            Dim first As DataRow = If(_rows IsNot Nothing AndAlso _rows.Count > 0, _rows(0), Nothing)
            NewPage(first)
            If _rows Is Nothing Then
                PrintDetail(Nothing, Nothing)
            Else
                For i As Integer = 0 To _rows.Count - 1
                    Dim row As DataRow = _rows(i)
                    Dim startLevel As Integer = If(i = 0, 0, FirstChangedLevel(_rows(i - 1), row))
                    For level As Integer = startLevel To _groupHeaders.Count - 1
                        PrintBand(_groupHeaders(level), row, GroupRows(i, level))
                    Next
                    PrintDetail(row, If(_groupHeaders.Count > 0, GroupRows(i, _groupHeaders.Count - 1), _rows))
                    Dim endLevel As Integer = If(i = _rows.Count - 1, 0, FirstChangedLevel(row, _rows(i + 1)))
                    For level As Integer = _groupHeaders.Count - 1 To endLevel Step -1
                        If level < _groupFooters.Count Then PrintBand(_groupFooters(level), row, GroupRows(i, level))
                    Next
                Next
            End If
            PrintBand(_reportFooter, _lastRow, _rows)
            FinishPage(_lastRow)

            Dim total As Integer = _pages.Count
            For n As Integer = 1 To total
                For Each it As RenderedItem In _pages(n - 1).Items
                    If it.PageInfo = PageInfo.Number Then
                        it.Text = FormatValue(If(it.PageInfoFormat, ""), n)
                    ElseIf it.PageInfo = PageInfo.NumberOfTotal Then
                        it.Text = String.Format(If(String.IsNullOrEmpty(it.PageInfoFormat), "Page {0} of {1}", it.PageInfoFormat), n, total)
                    End If
                Next
            Next
            _report.CurrentRow = Nothing
            Return _pages
        End Function

        Private ReadOnly Property ContentTop As Single
            Get
                Return _report.Margins.Top + If(_pageHeader Is Nothing, 0!, _pageHeader.HeightF)
            End Get
        End Property

        Private ReadOnly Property ContentBottom As Single
            Get
                Return RenderedPage.Height - _report.Margins.Bottom - If(_pageFooter Is Nothing, 0!, _pageFooter.HeightF)
            End Get
        End Property

        Private Function GroupKeyEqual(a As DataRow, b As DataRow, level As Integer) As Boolean
            For Each gf As GroupField In _groupHeaders(level).GroupFields
                If Not a.Table.Columns.Contains(gf.FieldName) Then Continue For
                If ValueComparer.Instance.Compare(a(gf.FieldName), b(gf.FieldName)) <> 0 Then Return False
            Next
            Return True
        End Function

        ''' <summary>The outermost group level whose key differs between the two rows (the group count when none does).</summary>
        Private Function FirstChangedLevel(a As DataRow, b As DataRow) As Integer
            For level As Integer = 0 To _groupHeaders.Count - 1
                If Not GroupKeyEqual(a, b, level) Then Return level
            Next
            Return _groupHeaders.Count
        End Function

        ''' <summary>The rows of row i's group at the level (its key and all outer keys equal).</summary>
        Private Function GroupRows(i As Integer, level As Integer) As List(Of DataRow)
            Dim first As Integer = i
            While first > 0 AndAlso FirstChangedLevel(_rows(first - 1), _rows(i)) > level
                first -= 1
            End While
            Dim last As Integer = i
            While last < _rows.Count - 1 AndAlso FirstChangedLevel(_rows(i), _rows(last + 1)) > level
                last += 1
            End While
            Return _rows.GetRange(first, last - first + 1)
        End Function

        Private Sub NewPage(row As DataRow)
            _page = New RenderedPage()
            _pages.Add(_page)
            If _topMargin IsNot Nothing Then PlaceControls(_topMargin, row, _rows, _report.Margins.Left, 0!)
            _y = _report.Margins.Top
            If _pageHeader IsNot Nothing Then
                PlaceControls(_pageHeader, row, _rows, _report.Margins.Left, _y)
                _y += _pageHeader.HeightF
            End If
        End Sub

        Private Sub FinishPage(row As DataRow)
            If _pageFooter IsNot Nothing Then PlaceControls(_pageFooter, row, _rows, _report.Margins.Left, ContentBottom)
            If _bottomMargin IsNot Nothing Then PlaceControls(_bottomMargin, row, _rows, _report.Margins.Left, RenderedPage.Height - _report.Margins.Bottom)
        End Sub

        ''' <summary>Starts a new page when the height does not fit below the current position.</summary>
        Private Sub FitOnPage(height As Single, row As DataRow)
            If _y + height > ContentBottom AndAlso _y > ContentTop Then
                FinishPage(_lastRow)
                NewPage(row)
            End If
        End Sub

        Private Sub EndColumns()
            If _column > 0 Then
                _y += _detail.HeightF
                _column = 0
            End If
        End Sub

        Private Sub PrintBand(band As Band, row As DataRow, scope As List(Of DataRow))
            If band Is Nothing Then Return
            EndColumns()
            ' Only BeforeBand starts a page; AfterBand, BeforeBandExceptFirstEntry and
            ' AfterBandExceptLastEntry, which XtraReports supports, cause no break here.
            If band.PageBreak = PageBreak.BeforeBand AndAlso _y > ContentTop Then
                FinishPage(_lastRow)
                NewPage(row)
            End If
            FitOnPage(band.HeightF, row)
            PlaceControls(band, row, scope, _report.Margins.Left, _y)
            _y += band.HeightF
        End Sub

        Private Sub PrintDetail(row As DataRow, scope As List(Of DataRow))
            If row IsNot Nothing Then _lastRow = row
            If _detail Is Nothing Then Return
            Dim columns As Integer = 1
            ' Only UseColumnCount gives several columns, and column spacing is not applied;
            ' UseColumnWidth mode prints a single column here, unlike XtraReports.
            If _detail.MultiColumn.Mode = MultiColumnMode.UseColumnCount AndAlso _detail.MultiColumn.ColumnCount > 1 Then columns = _detail.MultiColumn.ColumnCount
            If _column = 0 Then FitOnPage(_detail.HeightF, row)
            Dim columnWidth As Single = (RenderedPage.Width - _report.Margins.Left - _report.Margins.Right) / columns
            PlaceControls(_detail, row, scope, _report.Margins.Left + _column * columnWidth, _y)
            _column += 1
            If _column >= columns Then EndColumns()
        End Sub

        ''' <summary>Prints the band's controls at (x, y) for the row; summaries run over the scope rows.</summary>
        Private Sub PlaceControls(band As Band, row As DataRow, scope As List(Of DataRow), x As Single, y As Single)
            _report.CurrentRow = row
            For Each c As XRControl In band.Controls
                Dim e As New PrintEventArgs()
                c.RaiseBeforePrint(e)
                _script.Run(c.Scripts.OnBeforePrint, _report)
                If e.Cancel Then Continue For
                Dim item As New RenderedItem With {
                    .Bounds = New RectangleF(x + c.LocationFloat.X, y + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height),
                    .Font = c.Font, .Alignment = c.TextAlignment, .Padding = c.Padding}
                item.Text = TextOf(c, row, scope, item)
                _page.Items.Add(item)
            Next
        End Sub

        Private Function TextOf(c As XRControl, row As DataRow, scope As List(Of DataRow), item As RenderedItem) As String
            Dim info As XRPageInfo = TryCast(c, XRPageInfo)
            If info IsNot Nothing Then
                If info.PageInfo = PageInfo.DateTime Then Return FormatValue(info.Format, DateTime.Now)
                item.PageInfo = info.PageInfo
                item.PageInfoFormat = info.Format
                Return ""
            End If
            If TypeOf c Is XRRichText Then Return PlainText(MergeFields(c.Text, row))

            Dim binding As XRBinding = c.DataBindings("Text")
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso binding IsNot Nothing AndAlso label.Summary IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                ' Any running mode but Report sums over the band's scope rows, so a Page running
                ' summary covers the group or all rows rather than the rows on the current page as
                ' in XtraReports.
                Dim rows As List(Of DataRow) = If(label.Summary.Running = SummaryRunning.Report, _rows, scope)
                Dim value As Object = Aggregate(label.Summary.Func, binding.DataMember, rows)
                Dim args As New TextFormatEventArgs(FormatValue(label.Summary.FormatString, value), value)
                label.RaiseSummaryCalculated(args)
                Return args.Text
            End If
            If binding IsNot Nothing Then Return FormatValue(binding.FormatString, FieldValue(row, binding.DataMember))
            Return MergeFields(c.Text, row)
        End Function

        ''' <summary>The row's value of the field; a "Table.Field" member is read as Field.</summary>
        Private Shared Function FieldValue(row As DataRow, member As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(member) Then Return Nothing
            Dim name As String = member
            If Not row.Table.Columns.Contains(name) AndAlso name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
            If Not row.Table.Columns.Contains(name) Then Return Nothing
            Return row(name)
        End Function

        Private Shared Function Aggregate(func As SummaryFunc, member As String, rows As List(Of DataRow)) As Object
            Dim sum As Double = 0
            Dim count As Integer = 0
            If rows IsNot Nothing Then
                For Each r As DataRow In rows
                    Dim v As Object = FieldValue(r, member)
                    If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                    count += 1
                    If func = SummaryFunc.Sum Then sum += Convert.ToDouble(v)
                Next
            End If
            If func = SummaryFunc.Count Then Return count
            ' Summary functions other than Count and Sum, such as Avg, Min and Max, return the sum
            ' here, unlike XtraReports, which computes each of them.
            Return sum
        End Function

        Friend Shared Function FormatValue(format As String, value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If String.IsNullOrEmpty(format) Then Return Convert.ToString(value)
            Try
                Return String.Format(format, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        ''' <summary>Replaces each [Field] with the row's value; a name the data has no column for prints blank.</summary>
        Private Function MergeFields(text As String, row As DataRow) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Return Regex.Replace(text, "\[([^\[\]]+)\]",
                Function(m As Match) As String
                    Dim name As String = m.Groups(1).Value
                    If row IsNot Nothing AndAlso row.Table.Columns.Contains(name) Then Return FormatValue("", row(name))
                    If _table IsNot Nothing Then Return ""
                    Return m.Value
                End Function)
        End Function

        ''' <summary>The plain text of RTF; other text as it is.</summary>
        Private Shared Function PlainText(text As String) As String
            If Not text.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then Return text
            Using box As New System.Windows.Forms.RichTextBox()
                box.Rtf = text
                Return box.Text
            End Using
        End Function
    End Class

    ''' <summary>Draws a rendered page on a Graphics whose unit is 1/100 inch.</summary>
    Friend Module PageDrawing
        Sub Draw(g As Graphics, page As RenderedPage)
            ' Every control is drawn only as black text, with no backgrounds, borders, lines or
            ' pictures, unlike XtraReports, which draws each control's colours, borders and
            ' content.
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each it As RenderedItem In page.Items
                If it.Text = "" Then Continue For
                Using sf As New StringFormat()
                    Dim name As String = it.Alignment.ToString()
                    sf.Alignment = If(name.EndsWith("Center"), StringAlignment.Center, If(name.EndsWith("Right"), StringAlignment.Far, StringAlignment.Near))
                    sf.LineAlignment = If(name.StartsWith("Middle"), StringAlignment.Center, If(name.StartsWith("Bottom"), StringAlignment.Far, StringAlignment.Near))
                    g.DrawString(it.Text, it.Font, Brushes.Black, it.TextBounds, sf)
                End Using
            Next
        End Sub

        ''' <summary>The page as a 100 dpi bitmap, one pixel per 1/100 inch.</summary>
        Function ToBitmap(page As RenderedPage) As Bitmap
            Dim bmp As New Bitmap(CInt(RenderedPage.Width), CInt(RenderedPage.Height))
            bmp.SetResolution(100, 100)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                Draw(g, page)
            End Using
            Return bmp
        End Function
    End Module

End Namespace
