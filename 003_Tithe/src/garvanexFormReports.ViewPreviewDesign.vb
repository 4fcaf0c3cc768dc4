' Runs the report screen of this form, which can show a query in the grid, preview a printed
' report or open a report designer. One dispatcher reads the GridView name stored on the selected
' reports row (ReportsR) and, for the step asked for, binds a grid view, fills a typed table for
' the date range, or creates the matching report class. Each button handler calls that dispatcher
' in the order SetView, GetData, SetReport. A template held in ReportsR.ReportStream then replaces
' the class-built report in the shared field xr. The DataIsThere flag is shared between the
' handlers and lets preview and design skip a fetch when Get Data has already run.
Imports System.ComponentModel
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner

Partial Public Class garvanexFormReports
    Inherits Form

    ''' <summary>
    ''' Routes one step for whichever report row ReportsR holds. "SetView" binds the grid, "GetData"
    ''' fills the table behind it, and "SetReport" puts a fresh report instance into xr. Any other
    ''' string matches no inner branch, but the view is still made read-only. Nothing happens unless
    ''' ExecuteSetViewCode is true, and a Nothing ReportsR exits quietly. Exceptions are caught here
    ''' and shown in a message box, so callers carry on after a failed fill.
    ''' </summary>
    Private Sub SetViewReportGetData(ByVal TheAction As String)
        ' Set Grid for Gridview, Datasource, get data, or set report for a report selected 
        Try
            ' The end date editor is rewritten through SetTimeTo2359 on every call, even when
            ' ExecuteSetViewCode is false, so the value the queries read is the adjusted one.
            DateEditEndDate.DateTime = SetTimeTo2359(DateEditEndDate.DateTime)
            If ExecuteSetViewCode Then

                If ReportsR Is Nothing Then Exit Sub
                ' Each branch below follows one pattern: a grid view and binding source with the
                ' saved layout from ReportsR.Layout, a table adapter query over the editor dates,
                ' and a report class. To add a report kind, add a branch here and store its name
                ' in the reports table's GridView column.
                If ReportsR.GridView = "GridViewDonations" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewDonations
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        ' The start date goes through SetTimeToPrevDay while the end date is
                        ' passed as already adjusted, so both bounds reach the query shaped by
                        ' those helpers.
                        TitherTableAdapterSQLite.Fill(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportDonations
                    End If
                ElseIf ReportsR.GridView = "GridViewActSum" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewActSum
                        GridControl1.DataSource = DataSetQueryActSumBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        ActSumTableAdapterSQLite.FillByTotalEachAct(Me.DataSetQueryActSumSQLite.Accounts, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportActSum
                    End If
                ElseIf ReportsR.GridView = "GridViewActDetail" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewActDetail
                        ' This view shares the donations binding source and Tither table with
                        ' GridViewDonations. Only the fill query differs, so the table holds
                        ' whichever query ran last.
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByActDetail(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportDonations
                    End If
                ElseIf ReportsR.GridView = "GridViewActOnly" Then    ' Account only report
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewActOnly
                        GridControl1.DataSource = ActOnlyBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        ActOnlyTableAdapterSQLite.FillByAccountsOnly(Me.DataSetQueryActOnlySQLite.Accounts, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportActOnly
                    End If
                ElseIf ReportsR.GridView = "GridViewTitherOnly" Then    ' Address only report
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewTitherOnly
                        GridControl1.DataSource = DataSetQueryTitherOnlyBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        ' This fill takes no date arguments, so the start and end editors have no
                        ' effect on the tither-only list.
                        TitherOnlyTableAdapterSQLite.Fill(Me.DataSetQueryTitherOnlySQLite.Tither)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportTitherOnly
                    End If
                ElseIf ReportsR.GridView = "GridViewLabels" Then    ' Mailing Labels report
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewLabels
                        ' Mailing labels reuse the tither-only binding source and fill. They
                        ' differ from the previous branch only in grid view and report class.
                        GridControl1.DataSource = DataSetQueryTitherOnlyBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherOnlyTableAdapterSQLite.Fill(Me.DataSetQueryTitherOnlySQLite.Tither)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportLabels
                    End If
                ElseIf ReportsR.GridView = "GridViewTopGivers" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewTopGivers
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByTopGivers(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        ' Both top-giver branches build XtraReportTopGiver. The rows differ only
                        ' through FillByTopGivers versus FillByTopGiversOfAccounts.
                        xr = New XtraReportTopGiver
                    End If
                ElseIf ReportsR.GridView = "GridViewTopGiversAct" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewTopGiversAct
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByTopGiversOfAccounts(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportTopGiver
                    End If
                ElseIf ReportsR.GridView = "GridViewTotalsByMonth" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewTotalsByMonth
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource  ' Same dataset as other in using a different query
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByTotalsByMonth(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportTotalByMonth
                    End If
                ElseIf ReportsR.GridView = "GridViewTotalsByMonthAct" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewTotalsByMonthAct
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource  ' Same dataset as other in using a different query
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByTotalsByMonthAct(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        ' Like the monthly totals branch above, this one uses
                        ' XtraReportTotalByMonth and changes only the query, here
                        ' FillByTotalsByMonthAct.
                        xr = New XtraReportTotalByMonth
                    End If
                ElseIf ReportsR.GridView = "GridViewDeposit" Then
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewDeposit
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource  ' Same dataset as other except in using a different query
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByDeposit(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportDeposit
                    End If
                ElseIf ReportsR.GridView = "GridViewDeposit1" Then
                    If TheAction = "SetView" Then
                        ' GridViewDeposit1 reuses the GridViewDeposit grid view and report class.
                        ' Only its fill query, FillByDeposit1, sets it apart.
                        GridControl1.MainView = GridViewDeposit
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource  ' Same dataset as other except in using a different query
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.FillByDeposit1(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportDeposit
                    End If
                Else
                    ' An unrecognised GridView name shows this message on every call, so Get Data
                    ' shows it three times. After the message the donations view, query and report
                    ' are used in its place.
                    MsgBox("Incorrect View Set in Reports Table.")
                    If TheAction = "SetView" Then
                        GridControl1.MainView = GridViewDonations
                        GridControl1.DataSource = DataSetQueryDonationsBindingSource
                        SetLayoutData(GridControl1.DefaultView, ReportsR.Layout)
                    End If
                    If TheAction = "GetData" Then
                        TitherTableAdapterSQLite.Fill(Me.DataSetQueryDonationsSQLite.Tither, SetTimeToPrevDay(DateEditStartDate.DateTime), DateEditEndDate.DateTime)
                    End If
                    If TheAction = "SetReport" Then
                        xr = New XtraReportDonations
                    End If
                End If
                ' Runs after whichever step was taken, so the grid stays read-only after each
                ' rebinding.
                Dim theGridView As GridView = GridControl1.DefaultView
                theGridView.OptionsBehavior.Editable = False
            End If   ' ExecuteSetView
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Marks data as loaded before fetching, so a later preview or design click does not query
    ''' again for the same report and dates.
    ''' </summary>
    Private Sub SimpleButtonGetTheData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonGetTheData.Click
        GridControl1.Visible = True
        Cursor.Current = Cursors.WaitCursor
        DataIsThere = True

        SetViewReportGetData("SetView")  ' Set View
        SetViewReportGetData("GetData")  'Get the Data
        ' SetView runs a second time after the fill, so the saved layout from ReportsR.Layout is
        ' applied again to the grid now that it holds rows.
        SetViewReportGetData("SetView")  ' Set View

        ' Sets the Get Data button's skin style back to "DevExpress Style".
        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("DevExpress Style")
        Cursor.Current = Cursors.Default
        GridControl1.Focus()
    End Sub

    Private Sub SimpleButtonFilterData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridControl1.MainView.ShowEditor()
    End Sub

    Private Sub SimpleButtonPreviewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonPreviewReport.Click
        Cursor.Current = Cursors.WaitCursor
        GridControl1.Visible = True
        ' Fetches only when no earlier click has loaded data. The flag is set first, so the
        ' dispatcher calls below run with DataIsThere already true.
        If DataIsThere = False Then
            DataIsThere = True
            SetViewReportGetData("SetView")  ' Set View
            SetViewReportGetData("GetData")  'Get the Data
        End If
        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("DevExpress Style")

        GridControl1.Focus()
        LastTitherID = 0

        Try
            ' Reloads the defaults table on garvanexFormDefaults so the report sees current defaults. A
            ' failure is reported, and the preview still goes ahead.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.Fill(garvanexFormDefaults.DataSetDefaultsSQLite.Defaults)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If DataIsThere = False Then
            SetViewReportGetData("GetData")  'Get the Data
        End If
        ' Creates the class-based report for the current row. The template block below replaces it
        ' when the row carries a stored layout.
        SetViewReportGetData("SetReport")

        ' The stored template text is written into an in-memory stream and flushed so the bytes
        ' are on the stream before XtraReport.FromStream reads it. A blank or whitespace-only
        ' ReportStream keeps the class-built report.
        If Trim(ReportsR.ReportStream) <> "" Then     ' Use template from db
            Using st As New IO.StreamWriter(New IO.MemoryStream)
                st.Write(ReportsR.ReportStream)
                st.Flush()
                xr = XtraReport.FromStream(st.BaseStream, True)
            End Using
        End If

        ' The report is fed from the grid's current main view through Grid2ReportDS rather than
        ' from the typed table. The data member name "MyData" must exist in what Grid2ReportDS
        ' returns.
        xr.DataSource = Grid2ReportDS(GridControl1.MainView)
        xr.DataMember = "MyData"

        ' This line displays the preview form with your report 
        xr.ShowPreview()

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads the data, then opens the designer on the selected report, but only for editable rows
    ''' or when AdminEdit is set.
    ''' </summary>
    Private Sub SimpleButtonOpenInDesignMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonOpenInDesignMode.Click
        ' This module is for design mode
        LastTitherID = 0
        GridControl1.Visible = True
        DataIsThere = True
        SetViewReportGetData("SetView")  ' Set View
        SetViewReportGetData("GetData")  'Get the Data
        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("DevExpress Style")
        GridControl1.Focus()

        Try
            ' ReportsR and ReportID are refreshed from the reports list's current position, so the
            ' permission check below sees the row the user has selected.
            If Not IsNothing(GetCurrentRow(DataSetReportsSQLite.Reports, ReportsBindingSource)) Then
                ReportsR = DataSetReportsSQLite.Reports.Rows(ReportsBindingSource.Position)
                ReportID = ReportsR.ReportID
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Or evaluates both operands. Either the row's AllowEdit flag or the AdminEdit setting
        ' opens the designer, and an admin gets an extra warning.
        If ReportsR.AllowEdit = True Or AdminEdit = True Then    ' if not Original - Allow Edit or Admin User
            If AdminEdit = True Then MsgBox("You are editing an original report, be careful.")
            If DataIsThere = False Then
                SetViewReportGetData("GetData")  'Get the Data
            End If
            SetViewReportGetData("SetReport")

            ' Uses the same template loading as preview: the stored text goes through a memory
            ' stream into XtraReport.FromStream.
            If Trim(ReportsR.ReportStream) <> "" Then     ' Use template from db
                Using st As New IO.StreamWriter(New IO.MemoryStream)
                    st.Write(ReportsR.ReportStream)
                    st.Flush()
                    xr = XtraReport.FromStream(st.BaseStream, True)
                End Using
            End If

            Cursor.Current = Cursors.WaitCursor
            ' Unlike preview, no DataMember is set here, so the designer receives only the data
            ' source from Grid2ReportDS.
            xr.DataSource = Grid2ReportDS(GridControl1.MainView)

            Dim designform As New XRDesignFormEx()
            Dim designPanel As XRDesignPanel = designform.DesignPanel
            ' Registers SaveCommandHandler on this panel, so save commands in the designer go
            ' through that handler.
            designPanel.AddCommandHandler(New SaveCommandHandler(designPanel))

            ' OnDesignerLoaded runs once the designer host is ready and adds the custom controls
            ' to its toolbox.
            AddHandler designPanel.DesignerHostLoaded, AddressOf OnDesignerLoaded
            xr.ScriptLanguage = ScriptLanguage.VisualBasic
            designPanel.Cursor = Cursors.Default
            designPanel.OpenReport(xr)
            ' ShowDialog blocks until the designer closes, and the form is disposed straight
            ' afterwards.
            designform.ShowDialog()
            designform.Dispose()

            Cursor.Current = Cursors.Default
        Else
            Cursor.Current = Cursors.Default
            MsgBox("You cannot edit original reports.  Design a new template based on this one.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected report row into a new database row with AllowEdit forced on, selects the
    ''' copy, then opens the designer on a report built from the source row's class or template.
    ''' </summary>
    Private Sub SimpleButtonDesignNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonDesignNew.Click
        LastTitherID = 0
        GridControl1.Visible = True
        DataIsThere = True
        SetViewReportGetData("SetView")
        SetViewReportGetData("GetData")

        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("DevExpress Style")

        GridControl1.Focus()

        ' *************** Design a new report ***********************
        Try
            ' Reloads the defaults table before the report is built. A failure is only shown and
            ' the copy still goes ahead.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.Fill(garvanexFormDefaults.DataSetDefaultsSQLite.Defaults)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        SetViewReportGetData("SetReport")
        If Trim(ReportsR.ReportStream) <> "" Then     ' Use template from db
            Using st As New IO.StreamWriter(New IO.MemoryStream)
                st.Write(ReportsR.ReportStream)
                st.Flush()
                xr = XtraReport.FromStream(st.BaseStream, True)
            End Using
        End If

        Dim TheType As String = "Tithes"
        Dim TheCategory As String = ""
        Dim TheLayout As String = ""
        Dim TheStream As String = ""
        Dim TheGrid As String = ""

        ' TheName, TheAllowEdit and the TheOpt flags are not declared in this method. They are
        ' form-level fields, so the values set here are visible to other code after the method
        ' ends.
        TheName = "My New Report Template"
        TheAllowEdit = True

        TheOptPledge = False
        TheOptCanadian = False
        TheOptActTypes = False
        TheOptInclude = False

        Dim NewRowID As Long = -1
        ' ************ Get Name ******************************************
        TheName = InputBox("New Report Template Name: ", "Enter a name for your report template", "My " & ReportsR.Name)
        ' InputBox returns an empty string on Cancel, so cancelling or clearing the name stops
        ' before anything is written to the database.
        If TheName = "" Then Exit Sub

        ' Anything but Yes abandons the copy.
        If MsgBox("Create a new report called " & TheName & "?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' All template settings except the name and AllowEdit come from the source row. This
        ' replaces the placeholder values assigned above.
        TheType = ReportsR.Type
        TheCategory = ReportsR.Category
        TheLayout = ReportsR.Layout
        TheStream = ReportsR.ReportStream
        TheGrid = ReportsR.GridView
        TheOptCanadian = ReportsR.OptCanadian
        TheOptPledge = ReportsR.OptPledge
        TheOptActTypes = ReportsR.OptActTypes
        TheOptInclude = ReportsR.OptInclude

        ' Name, type, category and grid name are cut to 50 characters with TrimMax before the
        ' insert, while the layout and template text are stored whole. The value returned is kept
        ' as the new row's ID for the lookup below.
        NewRowID = ReportsTableAdapterSQLite.InsertQuery(TrimMax(TheName, 50), TrimMax(TheType, 50), TrimMax(TheCategory, 50), TheAllowEdit, TheLayout, TheStream, TrimMax(TheGrid, 50), TheOptPledge, TheOptCanadian, TheOptActTypes, TheOptInclude)
        UpdateReportsDatabase()
        ' DataIsThere is false only while RefreshReports reloads the reports list, then set back
        ' to true.
        DataIsThere = False
        RefreshReports(ReportsBindingSource)
        DataIsThere = True

        Try
            If NewRowID >= 0 Then
                ' Find searches the reloaded list for the new ReportID, and setting Position moves
                ' the selection onto the copied row. A negative NewRowID skips the move.
                ReportsBindingSource.Position = ReportsBindingSource.Find("ReportID", NewRowID)   ' Put new row on top
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        SetViewReportGetData("SetView")
        If DataIsThere = False Then
            SetViewReportGetData("GetData")  'Get the Data
        End If

        ' ****** Put new report template on top of list *****************
        TabControlReports.SelectTab("TabPageCreateReport")
        GridControlReports.Focus()

        Try
            ' xr still holds the report built from the source row before the copy. Its data source
            ' is refreshed from the grid, and a failure here is shown but does not stop the
            ' designer from opening.
            xr.DataSource = Grid2ReportDS(GridControl1.MainView)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' TheReportsRowIsNew is a form-level flag, set to true just before the designer opens on
        ' the copied report.
        TheReportsRowIsNew = True
        Dim designform As New XRDesignFormEx()
        Dim designPanel As XRDesignPanel = designform.DesignPanel
        Cursor.Current = Cursors.WaitCursor
        designPanel.AddCommandHandler(New SaveCommandHandler(designPanel))

        AddHandler designPanel.DesignerHostLoaded, AddressOf OnDesignerLoaded
        xr.ScriptLanguage = ScriptLanguage.VisualBasic
        designPanel.OpenReport(xr)
        designform.ShowDialog()
        designform.Dispose()

        Cursor.Current = Cursors.Default

    End Sub  ' Design a New Report

    ''' <summary>
    ''' Gets the toolbox service from the designer host and adds twelve custom control types,
    ''' Header1 to Header4 and eight others, so they can be dropped onto the report. The cursor is
    ''' reset here because the design handlers set a wait cursor before opening the report.
    ''' </summary>
    Public Sub OnDesignerLoaded(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UserDesigner.DesignerLoadedEventArgs)
        Dim toolboxService As System.Drawing.Design.IToolboxService = CType(e.DesignerHost.GetService(GetType(System.Drawing.Design.IToolboxService)), System.Drawing.Design.IToolboxService)
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(Header1)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(Header2)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(Header3)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(Header4)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(DateRange)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(SerialNum)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(DollarsCents)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(RevName)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(CityStateZip)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(MailLabel)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(DonationMsg)))
        toolboxService.AddToolboxItem(New System.Drawing.Design.ToolboxItem(GetType(ReceiptMsg)))
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub LabelOr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class ' garvanexFormReports
