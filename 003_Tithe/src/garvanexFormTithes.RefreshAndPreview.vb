' Keeps the form's tither and tithe lists and report previews in step with the SQLite data, and
' hands out envelope numbers. GetEnvelope grants envelopes against a last-used counter kept in the
' defaults row and saves that counter right away. RefreshTither and RefreshTithes refill their
' tables and then move back to the row that was current, matched by ID. RefreshTithes loads tithes
' for whichever tither is current, so it reflects the tither refresh before it. RefreshData
' reloads accounts and tithers and shows row errors through PrintAllErrs; PreviewReport binds a
' stored report layout to a given table.
Imports Tithe.MyFunc
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Partial Public Class garvanexFormTithes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A nonzero request is granted only if no tither holds it; otherwise the next number after
    ''' LastEnvNum is issued. With LastEnvNum 40: asking for 0 or a taken 12 gives 41, an unused 45
    ''' gives 45 and raises the counter to 45, and an unused 30 gives 30 with the counter left at
    ''' 40.
    ''' </summary>
    Function GetEnvelope(UseEnvIfUnused As Long) As Long
        Dim LastEnv As Long = garvanexFormDefaults.DefaultsR.LastEnvNum
        Dim Unused As Boolean = False
        Dim Trows() As DataRow = DataSetTitherSQLite.Tither.Select("Envelope = " & UseEnvIfUnused.ToString())

        If UseEnvIfUnused = 0 Then Unused = True
        If Unused Or (Not Trows.GetLength(0) = 0) Then
            LastEnv += 1
            garvanexFormDefaults.DefaultsR.LastEnvNum = LastEnv
            ' The counter is saved at once, so an issued number stays used even if the caller
            ' never saves the tither.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.SaveLastEnvNum(garvanexFormDefaults.DefaultsR.LastEnvNum, garvanexFormDefaults.DefaultsR.DefaultsID)
        Else
            LastEnv = UseEnvIfUnused
            If UseEnvIfUnused > garvanexFormDefaults.DefaultsR.LastEnvNum Then
                garvanexFormDefaults.DefaultsR.LastEnvNum = UseEnvIfUnused
                garvanexFormDefaults.DefaultsTableAdapterSQLite.SaveLastEnvNum(garvanexFormDefaults.DefaultsR.LastEnvNum, garvanexFormDefaults.DefaultsR.DefaultsID)
            End If
        End If

        GetEnvelope = LastEnv

    End Function

    ''' <summary>
    ''' TheReport is a row filter on the Reports table and the first match is used; if nothing
    ''' matches, indexing the Select result throws. Filter limits which rows of MyData are printed.
    ''' </summary>
    Private Sub PreviewReport(ByVal MyData As DataTable, ByVal TheReport As String, ByVal Filter As String)
        Dim XtraReport As DevExpress.XtraReports.UI.XtraReport = Nothing

        Try
            ' A failed reload of the defaults is only shown to the user, and the preview goes on.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.Fill(garvanexFormDefaults.DataSetDefaultsSQLite.Defaults)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The adjusted end date is written back here and copied, with the start date, to
        ' garvanexFormReports, so both forms use the same range.
        DateEditEndDate.DateTime = SetTimeTo2359(DateEditEndDate.DateTime)
        garvanexFormReports.DateEditStartDate.DateTime = DateEditStartDate.DateTime
        garvanexFormReports.DateEditEndDate.DateTime = DateEditEndDate.DateTime

        Dim DataSetReportsSQLite As DataSetReportsSQLite = New DataSetReportsSQLite
        Dim ReportsTableAdapterSQLite As DataSetReportsSQLiteTableAdapters.ReportsTableAdapter = New DataSetReportsSQLiteTableAdapters.ReportsTableAdapter

        ' Constraints are turned off so the Reports fill is not stopped by constraint violations
        ' in stored rows.
        DataSetReportsSQLite.EnforceConstraints = False
        ReportsTableAdapterSQLite.ClearBeforeFill = True
        ReportsTableAdapterSQLite.Fill(DataSetReportsSQLite.Reports)
        Dim RR As DataSetReportsSQLite.ReportsRow = DirectCast( _
                                 DataSetReportsSQLite.Reports.Select(TheReport)(0), DataSetReportsSQLite.ReportsRow)

        If Trim(RR.ReportStream) <> "" Then
            Dim reportContent As String = RR.ReportStream
            ' The layout text is written to a memory stream so the report can be built from a
            ' stream.
            Using writer = New IO.StreamWriter(New IO.MemoryStream())
                writer.Write(reportContent)
                writer.Flush()
                XtraReport = DevExpress.XtraReports.UI.XtraReport.FromStream(writer.BaseStream, True)
            End Using
        End If

        ' A blank or whitespace-only layout leaves no report to show.
        If XtraReport Is Nothing Then
            MsgBox("The selected report has no layout.")
            Exit Sub
        End If

        XtraReport.DataSource = MyData
        XtraReport.DataMember = "MyData"
        'Set a filter string (rows that match the filter will be printed)
        XtraReport.FilterString = Filter
        XtraReport.ApplyFiltering()
        'Now get your report to show itself on the screen.
        XtraReport.ShowPreview()
    End Sub

    Public Sub RefreshTither(TheBindingSource As BindingSource)
        Dim TitherId As Long = 0
        ' An ID is kept only for a modified or unchanged row; for any other row state, or if
        ' reading the row throws, no row is restored.
        If Not IsNothing(GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)) Then
            Try
                If GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource).RowState = DataRowState.Modified Or GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource).RowState = DataRowState.Unchanged Then
                    TitherId = GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)("TitherID")
                End If
            Catch ex As Exception
                TitherId = 0
            End Try
        End If

        TitherTableAdapterSQLite.FillByGiverType(DataSetTitherSQLite.Tither, NamesFilter)

        If TitherId > 0 Then
            ' Find gives -1 when the tither is no longer in the filtered list, and then the first
            ' row is selected.
            TitherBindingSource.Position = IIf(TitherBindingSource.Find("TitherID", TitherId) >= 0, TitherBindingSource.Find("TitherID", TitherId), 0)
        End If
    End Sub

    Public Sub RefreshTithes(TheBindingSource As BindingSource)
        ' On the names tab the tithe list is not refreshed at all.
        If Not TabControlTithes.SelectedTab.Name = "TabPageNames" Then
            Dim TithesId As Long = 0
            If Not IsNothing(GetCurrentRow(DataSetTithesSQLite.Tithes, TithesBindingSource)) Then
                Try
                    If GetCurrentRow(DataSetTithesSQLite.Tithes, TithesBindingSource).RowState = DataRowState.Modified Or GetCurrentRow(DataSetTithesSQLite.Tithes, TithesBindingSource).RowState = DataRowState.Unchanged Then
                        TithesId = GetCurrentRow(DataSetTithesSQLite.Tithes, TithesBindingSource)("TithesID")
                    End If
                Catch ex As Exception
                    TithesId = 0
                End Try
            End If

            Try
                If Not IsNothing(GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)) Then
                    ' The tither is read from the table at the binding source position, used as a
                    ' row index.
                    TitherR = DataSetTitherSQLite.Tither.Rows(TitherBindingSource.Position)
                    ' The Pledge default chooses between the query that includes pledges and the
                    ' one that leaves them out.
                    If (garvanexFormDefaults.DefaultsR.Pledge) Then
                        TithesTableAdapterSQLite.FillByTitherID(DataSetTithesSQLite.Tithes, TitherR.TitherID)
                    Else
                        TithesTableAdapterSQLite.FillByTitherIDNoPledges(DataSetTithesSQLite.Tithes, TitherR.TitherID)
                    End If
                Else
                    ' With no current tither, the tithes are filled for the fixed ID
                    ' 9999999999999999, which empties the list unless a tither has that ID.
                    TithesTableAdapterSQLite.FillByTitherID(DataSetTithesSQLite.Tithes, 9999999999999999)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            If TithesId > 0 Then
                TithesBindingSource.Position = TithesBindingSource.Find("TithesID", TithesId)
            End If
        End If

    End Sub

    Private Sub RefreshData()

        Try
            garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
        Catch ex As Exception
            PrintAllErrs(garvanexFormAccounts.DataSetAccountsSQLite)
        End Try

        Try
            TitherTableAdapterSQLite.FillByGiverType(DataSetTitherSQLite.Tither, NamesFilter)
        Catch ex As Exception
            PrintAllErrs(DataSetTitherSQLite)
        End Try

        ' The main form's refresh flag is cleared even when a fill failed.
        garvanexFormMain.RefreshTheTithesData = False
    End Sub

    ''' <summary>
    ''' Each column error in each table that has errors gets its own message box, shown with the
    ''' row's LabelName value. The row's errors are then cleared so they are not reported again.
    ''' </summary>
    Private Sub PrintAllErrs(ByVal dataSet As System.Data.DataSet)
        Dim rowError As String = ""
        Dim s As Integer
        Dim RowErrors As DataRow()
        Dim VA As DataColumn
        Dim table As DataTable

        For Each table In dataSet.Tables
            If table.HasErrors Then
                RowErrors = table.GetErrors()
                For s = 0 To RowErrors.GetUpperBound(0)
                    For Each VA In RowErrors(s).GetColumnsInError()
                        MsgBox(RowErrors(s)("LabelName").ToString & "    " & RowErrors(s).GetColumnError(VA))
                    Next
                    RowErrors(s).ClearErrors()
                Next
            End If
        Next

    End Sub

End Class
