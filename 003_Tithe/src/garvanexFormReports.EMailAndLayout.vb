' Turns the rows a grid shows into a PDF report and emails it, and saves or restores grid layouts.
' CreateEMailReport may load a report definition from ReportsR.ReportStream, binds it to a
' "MyData" table that Grid2ReportDS builds from GridControl1's main view, exports the PDF to
' memory and passes it as an attachment to MyFunc.SendReportViaEmail. Grid2ReportDS,
' SaveGroupLayout and RestoreGroupLayout clear grouping while they work and restore it afterwards
' from a saved layout. SaveGroupLayout and RestoreGroupLayout share the MemStream field and the
' RestoreGroup flag, so they must be called as a pair, save first.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SQLite
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.Native.Lines
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Partial Public Class garvanexFormReports
    Inherits System.Windows.Forms.Form

    Public Shared ReportID As Long = 0

#Region "Send Report PDF via Email"
    ''' <summary>
    ''' Searches from the front and returns the index of the first EMailRecord whose TitherID
    ''' matches, or -1. For example, with TitherIDs 5, 7, 7 and a target of 7 it returns 1, because
    ''' the loop stops once IndexOf is no longer negative. An empty list returns -1.
    ''' </summary>
    Public Function IndexOf(ByVal EMailArrayList, ByVal TheTitherID) As Integer
        Dim MyCount As Integer = 0
        IndexOf = -1
        While MyCount < EMailArrayList.Count And IndexOf < 0
            Dim aEMailRecord As EMailRecord = EMailArrayList(MyCount)
            If aEMailRecord.TitherID = TheTitherID Then
                IndexOf = MyCount
            End If
            MyCount = MyCount + 1
        End While
    End Function

    Public Sub CreateEMailReport(ByVal FromEmailAddr As String, ByVal FromEmailName As String, ByVal ToEmailAddr As String, ByVal TheSubject As String, ByVal TheBody As String, ByVal PDFAtchName As String, ByVal MySmtpServer As String, ByVal MySmtpPort As Integer, ByVal MySmtpUser As String, ByVal MySmtpPassword As String, ByVal MySmtpUseSPA As Boolean, ByVal MySmtpUseSSL As Boolean)
        SetViewReportGetData("SetReport")

        ' The report is only rebuilt from text when a stored definition is present and not blank;
        ' otherwise the xr already held is used.
        If Not String.IsNullOrEmpty(ReportsR.ReportStream) AndAlso Trim(ReportsR.ReportStream) <> "" Then
            Using stream As New StreamWriter(New MemoryStream())
                stream.Write(ReportsR.ReportStream)
                stream.Flush()
                xr = XtraReport.FromStream(stream.BaseStream, True)
            End Using
        End If

        ' DataMember must match the table name that Grid2ReportDS creates.
        xr.DataSource = Grid2ReportDS(GridControl1.MainView)
        xr.DataMember = "MyData"

        Dim stream_1 As New MemoryStream()
        xr.ExportToPdf(stream_1)
        ' Rewinds the stream so the attachment reads the PDF from its first byte rather than from
        ' the end that export left.
        stream_1.Seek(0, SeekOrigin.Begin)
        Dim attachment_1 As New Attachment(stream_1, PDFAtchName, "application/pdf")

        MyFunc.SendReportViaEmail(FromEmailAddr, FromEmailName, ToEmailAddr, TheSubject, TheBody, attachment_1, MySmtpServer, MySmtpPort, MySmtpUser, MySmtpPassword, MySmtpUseSPA, MySmtpUseSSL)

        stream_1.Close()
        stream_1.Flush()

    End Sub

    ''' <summary>
    ''' Serializes the view's layout to a string. SetLayoutData reverses this.
    ''' </summary>
    Private Function GetLayoutData(View As DevExpress.XtraGrid.Views.Grid.GridView) As String

        Dim mStream As New MemoryStream()
        View.SaveLayoutToStream(mStream)
        mStream.Position = 0
        Dim sReader As New StreamReader(mStream)
        GetLayoutData = sReader.ReadToEnd()
        mStream.Position = 0
        mStream.Close()

    End Function
    Private Sub SetLayoutData(View As DevExpress.XtraGrid.Views.Grid.GridView, Data As String)

        ' A null or empty string leaves the view as it is.
        If Data Is Nothing OrElse Data.Length = 0 Then Return
        Dim mStream As New MemoryStream()
        Dim sWriter As New StreamWriter(mStream)
        ' AutoFlush pushes the written text into mStream before the stream is rewound; without it
        ' the restore would read an empty stream.
        sWriter.AutoFlush = True
        sWriter.Write(Data)
        mStream.Position = 0
        Try
            View.OptionsLayout.StoreAllOptions = True
            View.RestoreLayoutFromStream(mStream)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mStream.Position = 0
            mStream.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the grid's visible data rows into table "MyData", with one column for each grid
    ''' column (same FieldName and type), in the grid's current filter and sort order.
    ''' </summary>
    Private Function Grid2ReportDS(ByVal GV As GridView) As DataSet

        Dim ds As New DataSet
        Dim ctr As Integer = 0
        Dim IsFilled As Boolean
        Dim dr As DataRow
        Dim IsGroupRow As Boolean = False
        Dim RowHandle, RowCount As Long
        Dim Index2 As Integer

        Dim MemStream As New MemoryStream()
        IsFilled = False
        ds.Tables.Add("MyData")

        For Each col As GridColumn In GV.Columns
            ds.Tables("MyData").Columns.Add(col.FieldName, col.ColumnType)
        Next

        ' Grouping is cleared first so that each visible index maps to a data row and not to a
        ' collapsed group header. The layout is saved beforehand so that grouping can be put back.
        If GV.GroupCount > 0 Then
            Try

                GV.SaveLayoutToStream(MemStream)

                MemStream.Position = 0

                Dim sr2 As New StreamReader(MemStream)
                sr2.ReadToEnd()

                IsGroupRow = True

            Catch ex As Exception
                MsgBox("Error Saving Layout")
            Finally
                MemStream.Position = 0
            End Try
            GV.ClearGrouping()
        End If

        RowCount = GV.RowCount
        'when rows have been added/deleted
        'gridview will report different result (it doesn't follow grid changes)
        For Index2 = 0 To RowCount - 1
            ' Converts the visible position to a row handle, so rows hidden by the filter are
            ' never copied.
            RowHandle = GV.GetVisibleRowHandle(Index2)
            If Not GV.IsGroupRow(RowHandle) Then
                dr = ds.Tables(0).NewRow
                IsFilled = False
                For Each col As GridColumn In GV.Columns
                    ' The row is cast to DataRowView, so the grid must be bound to a
                    ' DataView-backed source.
                    Dim dr2 As DataRowView = GV.GetRow(RowHandle)
                    Try
                        If Not (dr2.Item(col.FieldName) Is Nothing) And Not (dr2.Item(col.FieldName) Is DBNull.Value) Then
                            dr.Item(col.FieldName) = dr2.Item(col.FieldName)
                            IsFilled = True
                        End If
                    Catch ex As Exception
                        ' A value that cannot be copied is reported, and the remaining columns are
                        ' still tried.
                        MsgBox(ex.Message)
                        'avoid numeric errors
                    End Try
                Next
                ' A row is added only if at least one column held a non-null value. A row that is
                ' entirely DBNull is dropped.
                If IsFilled Then ds.Tables(0).Rows.Add(dr)
            End If
        Next

        If IsGroupRow Then
            Try

                MemStream.Position = 0
                ' Puts back the grouping and the rest of the layout that was saved before grouping
                ' was cleared.
                GV.RestoreLayoutFromStream(MemStream)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                MemStream.Position = 0

                MemStream.Close()
            End Try
        End If


        Grid2ReportDS = ds
    End Function
#End Region

#Region "Subroutines and Functions"
    ''' <summary>
    ''' Refills the Reports table and then moves ReportsBindingSource back to the report that was
    ''' current before the refill. The query depends on the checkbox and on the ActTypes default.
    ''' </summary>
    Private Sub RefreshReports(ByVal TheBindingSource As BindingSource)
        'This function is used to refresh the Reports data table
        Dim TheReportID As Long = 0
        'Lets get the current ReportID
        Try
            TheReportID = MyFunc.GetCurrentRow(DataSetReportsSQLite.Reports, ReportsBindingSource)!ReportID
        Catch ex As Exception
            ' With no current row the ID stays 0, and the reposition below is skipped.
            TheReportID = 0
        End Try


        Try
            If CheckBoxListAllReports.Checked Then
                Me.ReportsTableAdapterSQLite.FillByType_Tithes(Me.DataSetReportsSQLite.Reports)
            Else
                If garvanexFormDefaults.DefaultsR.ActTypes Then
                    Me.ReportsTableAdapterSQLite.FillByBasicOrActTypes(Me.DataSetReportsSQLite.Reports, True)
                Else
                    Me.ReportsTableAdapterSQLite.FillByBasicOrActTypes(Me.DataSetReportsSQLite.Reports, False)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If TheReportID > 0 Then ReportsBindingSource.Position = ReportsBindingSource.Find("ReportID", TheReportID)

    End Sub
    ''' <summary>
    ''' Stores the grid layout in MemStream and sets RestoreGroup, then clears grouping.
    ''' RestoreGroupLayout must follow to bring the grouping back.
    ''' </summary>
    Public Sub SaveGroupLayout()
        'If programatically changes in Grouping don't save current Group Layout and Grouping, do Group Layout, Do programatic changes then restore Group Layout
        If (GridV.GroupCount > 0) Then
            Try
                GridV.SaveLayoutToStream(MemStream)
                MemStream.Position = 0

                Dim sr2 As New StreamReader(MemStream)
                sr2.ReadToEnd()

                RestoreGroup = True

            Catch ex As Exception
                MsgBox("Error Saving Layout")
            Finally
                MemStream.Position = 0
            End Try

            GridV.ClearGrouping()
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless SaveGroupLayout stored a grouped layout. It then resets the state so
    ''' that a second call is harmless.
    ''' </summary>
    Public Sub RestoreGroupLayout()
        If RestoreGroup Then
            Try
                MemStream.Position = 0
                GridV.RestoreLayoutFromStream(MemStream) 'Restore Group Layout
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                MemStream.Position = 0
                ' Truncating the stream means the next SaveGroupLayout writes a fresh layout, not
                ' one appended after the old one.
                MemStream.SetLength(0)
                RestoreGroup = False
            End Try
        End If

    End Sub

#End Region

End Class
