' Part of the DevExpress XtraReports stand-in (not the real product): the layout format of
' XtraReport.SaveLayout and XtraReport.FromStream. It is the stand-in's own plain XML, not REPX:
'
' <XtraReportLayout Format="XtraReports stand-in layout 1">
'   <Report Margins="100,100,52,100" ScriptLanguage="VisualBasic" Version="11.1" DataMember="MyData" FilterString="">
'     <ScriptsSource>...</ScriptsSource>
'     <Band Type="GroupHeaderBand" Name="GroupHeader1" HeightF="25">
'       <GroupField FieldName="TitherID" />
'       <Control Type="XRLabel" Name="XrLabel1" LocationFloat="0,0" SizeF="300,23" Text="[LabelName]"
'                Font="Times New Roman,11,Bold" TextAlignment="TopLeft" Padding="2,2,0,0,100" Multiline="False">
'         <Binding PropertyName="Text" DataMember="TitheAmt" FormatString="{0:$#,##0.00}" />
'         <Summary Running="Group" Func="Sum" FormatString="{0:$#,##0.00}" />
'       </Control>
'     </Band>
'   </Report>
' </XtraReportLayout>
'
' A control's Type is XRLabel, XRRichText or XRPageInfo, or the full name of the program's own
' control class (e.g. Tithe.garvanexFormReports+Header1), found among the loaded assemblies.
' Numbers are written in the invariant culture.

Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Friend Module ReportLayoutXml

        Private Const RootName As String = "XtraReportLayout"
        Private Const FormatName As String = "XtraReports stand-in layout 1"
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        Sub Write(report As XtraReport, stream As Stream)
            Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New UTF8Encoding(False),
                                                        .NewLineHandling = NewLineHandling.Entitize, .CloseOutput = False}
            Using w As XmlWriter = XmlWriter.Create(stream, settings)
                w.WriteStartElement(RootName)
                w.WriteAttributeString("Format", FormatName)
                w.WriteStartElement("Report")
                w.WriteAttributeString("Margins", String.Join(",", report.Margins.Left, report.Margins.Right, report.Margins.Top, report.Margins.Bottom))
                w.WriteAttributeString("ScriptLanguage", report.ScriptLanguage.ToString())
                w.WriteAttributeString("Version", report.Version)
                w.WriteAttributeString("DataMember", report.DataMember)
                w.WriteAttributeString("FilterString", report.FilterString)
                If Not String.IsNullOrEmpty(report.ScriptsSource) Then w.WriteElementString("ScriptsSource", report.ScriptsSource)
                For Each band As Band In report.Bands
                    w.WriteStartElement("Band")
                    w.WriteAttributeString("Type", band.GetType().Name)
                    w.WriteAttributeString("Name", band.Name)
                    w.WriteAttributeString("HeightF", band.HeightF.ToString("R", Inv))
                    If band.PageBreak <> PageBreak.None Then w.WriteAttributeString("PageBreak", band.PageBreak.ToString())
                    Dim detail As DetailBand = TryCast(band, DetailBand)
                    If detail IsNot Nothing AndAlso detail.MultiColumn.Mode <> MultiColumnMode.None Then
                        w.WriteAttributeString("MultiColumnMode", detail.MultiColumn.Mode.ToString())
                        w.WriteAttributeString("ColumnCount", detail.MultiColumn.ColumnCount.ToString(Inv))
                    End If
                    Dim header As GroupHeaderBand = TryCast(band, GroupHeaderBand)
                    If header IsNot Nothing Then
                        For Each gf As GroupField In header.GroupFields
                            w.WriteStartElement("GroupField")
                            w.WriteAttributeString("FieldName", gf.FieldName)
                            w.WriteEndElement()
                        Next
                    End If
                    For Each c As XRControl In band.Controls
                        WriteControl(w, c)
                    Next
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>
        ''' Only the properties written here survive a save and reload; colours, borders and other
        ''' control properties are dropped, whereas the DevExpress SaveLayout keeps every property
        ''' that differs from its default.
        ''' </summary>
        Private Sub WriteControl(w As XmlWriter, c As XRControl)
            w.WriteStartElement("Control")
            Dim t As Type = c.GetType()
            w.WriteAttributeString("Type", If(t.Assembly Is GetType(XRControl).Assembly, t.Name, t.FullName))
            w.WriteAttributeString("Name", c.Name)
            w.WriteAttributeString("LocationFloat", c.LocationFloat.X.ToString("R", Inv) & "," & c.LocationFloat.Y.ToString("R", Inv))
            w.WriteAttributeString("SizeF", c.SizeF.Width.ToString("R", Inv) & "," & c.SizeF.Height.ToString("R", Inv))
            If Not String.IsNullOrEmpty(c.Text) Then w.WriteAttributeString("Text", c.Text)
            If c.HasOwnFont Then w.WriteAttributeString("Font", c.Font.FontFamily.Name & "," & c.Font.SizeInPoints.ToString("R", Inv) & "," & c.Font.Style.ToString().Replace(", ", "|"))
            w.WriteAttributeString("TextAlignment", c.TextAlignment.ToString())
            w.WriteAttributeString("Padding", String.Join(",", c.Padding.Left, c.Padding.Right, c.Padding.Top, c.Padding.Bottom, c.Padding.Dpi.ToString("R", Inv)))
            If Not c.StylePriority.UseTextAlignment Then w.WriteAttributeString("UseTextAlignment", "False")
            If Not String.IsNullOrEmpty(c.Scripts.OnBeforePrint) Then w.WriteAttributeString("OnBeforePrint", c.Scripts.OnBeforePrint)
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso label.Multiline Then w.WriteAttributeString("Multiline", "True")
            Dim info As XRPageInfo = TryCast(c, XRPageInfo)
            If info IsNot Nothing Then
                w.WriteAttributeString("PageInfo", info.PageInfo.ToString())
                w.WriteAttributeString("Format", info.Format)
            End If
            For Each b As XRBinding In c.DataBindings
                w.WriteStartElement("Binding")
                w.WriteAttributeString("PropertyName", b.PropertyName)
                w.WriteAttributeString("DataMember", b.DataMember)
                w.WriteAttributeString("FormatString", If(b.FormatString, ""))
                w.WriteEndElement()
            Next
            If label IsNot Nothing AndAlso label.Summary IsNot Nothing Then
                w.WriteStartElement("Summary")
                w.WriteAttributeString("Running", label.Summary.Running.ToString())
                w.WriteAttributeString("Func", label.Summary.Func.ToString())
                w.WriteAttributeString("FormatString", If(label.Summary.FormatString, ""))
                w.WriteEndElement()
            End If
            w.WriteEndElement()
        End Sub

        Function Read(stream As Stream) As XtraReport
            If stream.CanSeek Then stream.Position = 0
            Dim doc As New XmlDocument()
            Try
                doc.Load(stream)
            Catch ex As XmlException
                Throw NotThisFormat("it is not XML (" & ex.Message & ")")
            End Try
            Dim root As XmlElement = doc.DocumentElement
            If root.Name <> RootName OrElse root.GetAttribute("Format") <> FormatName Then
                Throw NotThisFormat("its root element is <" & root.Name & ">")
            End If
            Dim r As XmlElement = TryCast(root.SelectSingleNode("Report"), XmlElement)
            If r Is Nothing Then Throw NotThisFormat("it has no <Report> element")

            Dim report As New XtraReport()
            Dim m As Integer() = Ints(r.GetAttribute("Margins"), 4, "Margins")
            report.Margins = New Drawing.Printing.Margins(m(0), m(1), m(2), m(3))
            If r.HasAttribute("ScriptLanguage") Then report.ScriptLanguage = ParseEnum(Of ScriptLanguage)(r.GetAttribute("ScriptLanguage"))
            report.Version = r.GetAttribute("Version")
            report.DataMember = r.GetAttribute("DataMember")
            report.FilterString = r.GetAttribute("FilterString")
            Dim script As XmlNode = r.SelectSingleNode("ScriptsSource")
            If script IsNot Nothing Then report.ScriptsSource = script.InnerText

            For Each be As XmlElement In r.SelectNodes("Band")
                Dim band As Band = NewBand(be.GetAttribute("Type"))
                band.Name = be.GetAttribute("Name")
                band.HeightF = Number(be.GetAttribute("HeightF"), "HeightF")
                If be.HasAttribute("PageBreak") Then band.PageBreak = ParseEnum(Of PageBreak)(be.GetAttribute("PageBreak"))
                Dim detail As DetailBand = TryCast(band, DetailBand)
                If detail IsNot Nothing AndAlso be.HasAttribute("MultiColumnMode") Then
                    detail.MultiColumn.Mode = ParseEnum(Of MultiColumnMode)(be.GetAttribute("MultiColumnMode"))
                    detail.MultiColumn.ColumnCount = Ints(be.GetAttribute("ColumnCount"), 1, "ColumnCount")(0)
                End If
                Dim header As GroupHeaderBand = TryCast(band, GroupHeaderBand)
                If header IsNot Nothing Then
                    For Each gf As XmlElement In be.SelectNodes("GroupField")
                        header.GroupFields.Add(New GroupField(gf.GetAttribute("FieldName")))
                    Next
                End If
                For Each ce As XmlElement In be.SelectNodes("Control")
                    band.Controls.Add(ReadControl(ce))
                Next
                report.Bands.Add(band)
            Next
            Return report
        End Function

        Private Function ReadControl(ce As XmlElement) As XRControl
            Dim c As XRControl = NewControl(ce.GetAttribute("Type"))
            c.Name = ce.GetAttribute("Name")
            Dim p As Single() = Numbers(ce.GetAttribute("LocationFloat"), 2, "LocationFloat")
            c.LocationFloat = New PointFloat(p(0), p(1))
            Dim s As Single() = Numbers(ce.GetAttribute("SizeF"), 2, "SizeF")
            c.SizeF = New SizeF(s(0), s(1))
            If ce.HasAttribute("Text") Then c.Text = ce.GetAttribute("Text")
            If ce.HasAttribute("Font") Then
                Dim f As String() = ce.GetAttribute("Font").Split(","c)
                If f.Length <> 3 Then Throw NotThisFormat("the Font """ & ce.GetAttribute("Font") & """ is not ""Family,Size,Style""")
                Dim style As FontStyle = FontStyle.Regular
                For Each part As String In f(2).Split("|"c)
                    style = style Or ParseEnum(Of FontStyle)(part)
                Next
                c.Font = New Font(f(0), Number(f(1), "Font size"), style)
            End If
            If ce.HasAttribute("TextAlignment") Then c.TextAlignment = ParseEnum(Of TextAlignment)(ce.GetAttribute("TextAlignment"))
            If ce.HasAttribute("Padding") Then
                Dim pad As String() = ce.GetAttribute("Padding").Split(","c)
                If pad.Length <> 5 Then Throw NotThisFormat("the Padding """ & ce.GetAttribute("Padding") & """ is not ""Left,Right,Top,Bottom,Dpi""")
                Dim n As Integer() = Ints(String.Join(",", pad, 0, 4), 4, "Padding")
                c.Padding = New PaddingInfo(n(0), n(1), n(2), n(3), Number(pad(4), "Padding"))
            End If
            ' Of the style-priority flags only UseTextAlignment is kept, and only when it is
            ' False; the DevExpress layout keeps each of these flags.
            If ce.GetAttribute("UseTextAlignment") = "False" Then c.StylePriority.UseTextAlignment = False
            If ce.HasAttribute("OnBeforePrint") Then c.Scripts.OnBeforePrint = ce.GetAttribute("OnBeforePrint")
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing Then label.Multiline = (ce.GetAttribute("Multiline") = "True")
            Dim info As XRPageInfo = TryCast(c, XRPageInfo)
            If info IsNot Nothing Then
                If ce.HasAttribute("PageInfo") Then info.PageInfo = ParseEnum(Of PageInfo)(ce.GetAttribute("PageInfo"))
                info.Format = ce.GetAttribute("Format")
            End If
            For Each b As XmlElement In ce.SelectNodes("Binding")
                c.DataBindings.Add(New XRBinding(b.GetAttribute("PropertyName"), Nothing, b.GetAttribute("DataMember"), b.GetAttribute("FormatString")))
            Next
            Dim se As XmlElement = TryCast(ce.SelectSingleNode("Summary"), XmlElement)
            If se IsNot Nothing Then
                If label Is Nothing Then Throw NotThisFormat("a <Summary> is on " & ce.GetAttribute("Type") & ", which is not a label")
                label.Summary = New XRSummary(ParseEnum(Of SummaryRunning)(se.GetAttribute("Running")), ParseEnum(Of SummaryFunc)(se.GetAttribute("Func")), se.GetAttribute("FormatString"))
            End If
            Return c
        End Function

        Private Function NewBand(typeName As String) As Band
            Select Case typeName
                Case "DetailBand" : Return New DetailBand()
                Case "PageHeaderBand" : Return New PageHeaderBand()
                Case "PageFooterBand" : Return New PageFooterBand()
                Case "TopMarginBand" : Return New TopMarginBand()
                Case "BottomMarginBand" : Return New BottomMarginBand()
                Case "GroupHeaderBand" : Return New GroupHeaderBand()
                Case "GroupFooterBand" : Return New GroupFooterBand()
                Case "ReportFooterBand" : Return New ReportFooterBand()
            End Select
            Throw NotThisFormat("it names the band type """ & typeName & """")
        End Function

        ''' <summary>A built-in control, or the program's own control class found by its full name.</summary>
        Private Function NewControl(typeName As String) As XRControl
            Select Case typeName
                Case "XRLabel" : Return New XRLabel()
                Case "XRRichText" : Return New XRRichText()
                Case "XRPageInfo" : Return New XRPageInfo()
            End Select
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim t As Type = asm.GetType(typeName, False)
                If t IsNot Nothing AndAlso GetType(XRControl).IsAssignableFrom(t) Then
                    Return DirectCast(Activator.CreateInstance(t), XRControl)
                End If
            Next
            Throw New InvalidDataException("The report layout names the control type """ & typeName & """, which is not a report control of the loaded program.")
        End Function

        Private Function NotThisFormat(why As String) As InvalidDataException
            Return New InvalidDataException("This report layout cannot be read: " & why & ". The DevExpress stand-in reads only the layouts it saved itself (XML with a <" & RootName & " Format=""" & FormatName & """> root); layouts of the real DevExpress XtraReports (REPX) must be recreated.")
        End Function

        Private Function ParseEnum(Of T As Structure)(text As String) As T
            Dim value As T = Nothing
            If Not [Enum].TryParse(text.Trim(), False, value) Then Throw NotThisFormat("""" & text & """ is not a " & GetType(T).Name)
            Return value
        End Function

        Private Function Number(text As String, what As String) As Single
            Dim value As Single
            If Not Single.TryParse(text, NumberStyles.Float, Inv, value) Then Throw NotThisFormat("the " & what & " """ & text & """ is not a number")
            Return value
        End Function

        Private Function Numbers(text As String, count As Integer, what As String) As Single()
            Dim parts As String() = text.Split(","c)
            If parts.Length <> count Then Throw NotThisFormat("the " & what & " """ & text & """ does not hold " & count & " numbers")
            Return parts.Select(Function(x) Number(x, what)).ToArray()
        End Function

        Private Function Ints(text As String, count As Integer, what As String) As Integer()
            Return Numbers(text, count, what).Select(Function(x) CInt(x)).ToArray()
        End Function

    End Module

End Namespace
