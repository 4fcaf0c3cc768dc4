' Part of the DevExpress XtraReports stand-in (not the real product): the window of
' XtraReport.ShowPreview. It shows the rendered pages one at a time and can print them or export
' them to PDF. (Mono's own PrintPreviewDialog draws its pages through an installed printer, so with
' no printer it shows none; this window draws the pages itself.)

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms

Namespace DevExpress.XtraReports.UI

    Friend Class ReportPreviewForm
        Inherits Form

        Private ReadOnly _report As XtraReport
        Private ReadOnly _pageBox As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize, .Location = New Point(10, 10)}
        Private ReadOnly _pageLabel As New ToolStripLabel()
        Private _index As Integer

        Public Sub New(report As XtraReport)
            _report = report
            Text = "Preview"
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(920, 760)

            Dim scroller As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
            scroller.Controls.Add(_pageBox)
            Dim tools As New ToolStrip With {.Dock = DockStyle.Top}
            ' Only printing and PDF export are offered, unlike the DevExpress preview, whose
            ' toolbar also zooms, searches and exports to other formats.
            tools.Items.Add(New ToolStripButton("Print...", Nothing, AddressOf PrintClick))
            tools.Items.Add(New ToolStripButton("Export to PDF...", Nothing, AddressOf ExportClick))
            tools.Items.Add(New ToolStripSeparator())
            tools.Items.Add(New ToolStripButton("<", Nothing, Sub() ShowPage(_index - 1)))
            tools.Items.Add(_pageLabel)
            tools.Items.Add(New ToolStripButton(">", Nothing, Sub() ShowPage(_index + 1)))
            tools.Items.Add(New ToolStripSeparator())
            tools.Items.Add(New ToolStripButton("Close", Nothing, Sub() Close()))
            Controls.Add(scroller)
            Controls.Add(tools)
            ShowPage(0)
        End Sub

        Private Sub ShowPage(index As Integer)
            If _report.Pages.Count = 0 Then Return
            _index = Math.Max(0, Math.Min(index, _report.Pages.Count - 1))
            Dim old As Image = _pageBox.Image
            _pageBox.Image = PageDrawing.ToBitmap(_report.Pages(_index))
            If old IsNot Nothing Then old.Dispose()
            _pageLabel.Text = "Page " & (_index + 1) & " of " & _report.Pages.Count
        End Sub

        Private Sub PrintClick(sender As Object, e As EventArgs)
            Dim next_ As Integer = 0
            Using doc As New PrintDocument()
                AddHandler doc.PrintPage, Sub(s, pe)
                                              pe.Graphics.PageUnit = GraphicsUnit.Display
                                              PageDrawing.Draw(pe.Graphics, _report.Pages(next_))
                                              next_ += 1
                                              pe.HasMorePages = next_ < _report.Pages.Count
                                          End Sub
                Using dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                    Try
                        If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
                    Catch ex As Exception
                        MessageBox.Show(Me, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End Using
            End Using
        End Sub

        Private Sub ExportClick(sender As Object, e As EventArgs)
            Using dlg As New SaveFileDialog With {.Filter = "PDF files (*.pdf)|*.pdf", .DefaultExt = "pdf"}
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                Try
                    Using fs As FileStream = File.Create(dlg.FileName)
                        PdfExport.Write(_report.Pages, fs)
                    End Using
                Catch ex As Exception
                    MessageBox.Show(Me, ex.Message, "Export to PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _pageBox.Image IsNot Nothing Then _pageBox.Image.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
