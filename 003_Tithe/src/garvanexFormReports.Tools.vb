' Runs the reports window: picking the date range, managing stored report definitions, adjusting
' the results grid and emailing a report to its givers. Date edits copy their values into
' garvanexFormMain.StartDate and EndDate and mark the loaded data stale through DataIsThere, which
' the email path checks before it calls SetViewReportGetData. The current report definition is
' read through ReportsR and saved with UpdateReportsDatabase or ReportsTableAdapterSQLite. Deletes
' and layout saves are gated by AllowEdit or by the AdminEdit flag, which holding Shift on certain
' buttons turns on. Emailing checks the form fields, sorts the results grid by TitherID and
' collects one EMailRecord per tither into EMailArrayList before it opens the send form.
Imports System.IO
Imports System.Math
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Partial Public Class garvanexFormReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One email recipient gathered from the results grid: the tither's ID, address and label name,
    ''' as queued for the send form.
    ''' </summary>
    Public Class EMailRecord
        ''' <summary>
        ''' The ID is held in a String field, so it is turned into text in the constructor and back
        ''' into a Long when TitherID is read.
        ''' </summary>
        Private _TitherID As String
        Private _LabelName As String
        Private _Email As String
        ''' <summary>
        ''' The argument order is ID, email, then label name, which differs from the field order
        ''' above.
        ''' </summary>
        Public Sub New(TitherID As Long, Email As String, LabelName As String)
            _TitherID = TitherID
            _Email = Email
            _LabelName = LabelName
        End Sub
        ''' <summary>
        ''' Read-only, so a record's identity is fixed once made, while Email and LabelName can
        ''' still be changed.
        ''' </summary>
        ReadOnly Property TitherID As Long
            Get
                Return _TitherID
            End Get
        End Property
        Property Email As String
            Get
                Return _Email
            End Get
            Set(value As String)
                _Email = value
            End Set
        End Property
        Property LabelName As String
            Get
                Return _LabelName
            End Get
            Set(value As String)
                _LabelName = value
            End Set
        End Property
    End Class

    Partial Public Class SaveCommandHandler
        Implements ICommandHandler

        ''' <summary>
        ''' The design panel passed to the constructor; the handler keeps its own reference to it.
        ''' </summary>
        Dim panel As XRDesignPanel

        ''' <summary>
        ''' Stores the given design panel in the panel field.
        ''' </summary>
        Public Sub New(ByVal panel As XRDesignPanel)
            Me.panel = panel
        End Sub

    End Class

    ''' <summary>
    ''' Deletes the selected report definition only when its AllowEdit is set, and asks for a Yes
    ''' first.
    ''' </summary>
    Private Sub SimpleButtonDeleteReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButtonDeleteReport.Click
        If ReportsR.AllowEdit Then
            If MsgBox("Are you sure?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' ExecuteSetViewCode is cleared for the delete and set back afterwards. The catch
                ' swallows any delete error, so the flag is restored whether or not the delete
                ' worked.
                ExecuteSetViewCode = False
                Try
                    ReportsR.Delete()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ExecuteSetViewCode = True
                ' Moves to the first row so the selection never rests on the row that was just
                ' removed; then the change is written out.
                Me.ReportsBindingSource.MoveFirst()
                UpdateReportsDatabase()
            End If
        Else
            MsgBox("You cannot delete or edit original reports.")
        End If
    End Sub

    ''' <summary>
    ''' Holding Shift while a key reaches this button turns on administrator editing and shows the
    ''' option controls that are normally hidden.
    ''' </summary>
    Private Sub SimpleButtonOpenInDesignMode_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles SimpleButtonOpenInDesignMode.PreviewKeyDown
        If e.Shift Then
            ' Nothing here sets AdminEdit back to False, so it stays on for the rest of the form's
            ' use once set.
            AdminEdit = True
            ButtonSetOptions.Visible = True
            CheckBoxListAllReports.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The aqua tint on LabelStep1 marks the date step as the active one; the Leave handlers
    ''' restore LabelThrough's colour.
    ''' </summary>
    Private Sub DateEditStartDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditStartDate.Enter
        LabelStep1.BackColor = Color.Aqua
    End Sub

    Private Sub DateEditEndDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditEndDate.Enter
        LabelStep1.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Changing either date makes any loaded results out of date. The Blue skin on the Get Data
    ''' button prompts a reload, and DataIsThere = False makes the email path fetch again.
    ''' </summary>
    Private Sub DateEditStartDate_EditValueChanged(sender As Object, e As EventArgs) Handles DateEditStartDate.EditValueChanged
        DataIsThere = False
        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("Blue")
    End Sub

    Private Sub DateEditEndDate_EditValueChanged(sender As Object, e As EventArgs) Handles DateEditEndDate.EditValueChanged
        DataIsThere = False
        SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("Blue")
    End Sub


    ''' <summary>
    ''' Only the date part is passed to the main form here; the full 00:00 and 23:59 bounds are
    ''' applied when the form deactivates.
    ''' </summary>
    Private Sub DateEditStartDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditStartDate.Leave
        garvanexFormMain.StartDate = DateEditStartDate.DateTime.Date

        LabelStep1.BackColor = LabelThrough.BackColor
    End Sub

    Private Sub DateEditEndDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditEndDate.Leave
        ' The end date goes to the main form with its time stripped before the control itself is
        ' pushed to 23:59.
        garvanexFormMain.EndDate = DateEditEndDate.DateTime.Date

        LabelStep1.BackColor = LabelThrough.BackColor
        ' Setting the end to 23:59 makes the range include everything on the last day, not just
        ' its midnight instant.
        DateEditEndDate.DateTime = SetTimeTo2359(DateEditEndDate.DateTime)
        ' Moves focus on to the report list, the next step in the sequence.
        GridControlReports.Focus()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the window position and size to user settings, then hides the form instead of closing
    ''' it, so the form and its state can be shown again.
    ''' </summary>
    Private Sub ButtonExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Try
            My.Settings.garvanexFormReportsLocation = Location
            My.Settings.garvanexFormReportsSize = Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Hide()
    End Sub

    Private Sub CheckBoxAutoSizeCol_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAutoSizeCol.CheckedChanged
        Dim GridVx As GridControl = GridControl1
        Dim GridV As DevExpress.XtraGrid.Views.Grid.GridView = GridVx.DefaultView

        ' Auto width stretches the columns to fill the grid, so best fit is disabled while it is
        ' on because the two would conflict.
        If CheckBoxAutoSizeCol.Checked Then
            GridV.OptionsView.ColumnAutoWidth = True
            SimpleButtonBestFitCol.Enabled = False
        Else
            GridV.OptionsView.ColumnAutoWidth = False
            SimpleButtonBestFitCol.Enabled = True
        End If
    End Sub

    Private Sub SimpleButtonBestFitCol_Click(sender As Object, e As EventArgs) Handles SimpleButtonBestFitCol.Click
        Dim GridVx As GridControl = GridControl1
        Dim GridV As DevExpress.XtraGrid.Views.Grid.GridView = GridVx.DefaultView

        GridV.BestFitColumns()
    End Sub


    Private Sub SimpleButtonPreviewReport_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonPreviewReport.Enter
        LabelReviewOrDesign.BackColor = Color.Aqua
    End Sub

    Private Sub SimpleButtonPreviewReport_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonPreviewReport.Leave
        LabelReviewOrDesign.BackColor = LabelThrough.BackColor
    End Sub

    Private Sub SimpleButtonOpenInDesignMode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonOpenInDesignMode.Enter
        LabelReviewOrDesign.BackColor = Color.Aqua
    End Sub

    Private Sub SimpleButtonOpenInDesignMode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonOpenInDesignMode.Leave
        LabelReviewOrDesign.BackColor = LabelThrough.BackColor
    End Sub

    Private Sub SimpleButtonDesignNew_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonDesignNew.Enter
        LabelReviewOrDesign.BackColor = Color.Aqua
    End Sub

    Private Sub SimpleButtonDesignNew_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButtonDesignNew.Leave
        LabelReviewOrDesign.BackColor = LabelThrough.BackColor
    End Sub


    ''' <summary>
    ''' Opens the column chooser for whichever known view is the grid's MainView, matched by name. A
    ''' view whose name is not in this list gets no chooser.
    ''' </summary>
    Private Sub SimpleButtonDragDropColumns_Click(sender As Object, e As EventArgs) Handles SimpleButtonDragDropColumns.Click
        If GridControl1.MainView.Name = "GridViewDonations" Then GridViewDonations.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewActSum" Then GridViewActSum.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewTitherOnly" Then GridViewTitherOnly.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewActOnly" Then GridViewActOnly.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewActDetail" Then GridViewActDetail.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewLabels" Then GridViewLabels.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewTopGivers" Then GridViewTopGivers.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewTopGiversAct" Then GridViewTopGiversAct.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewTotalsByMonth" Then GridViewTotalsByMonth.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewTotalsByMonthAct" Then GridViewTotalsByMonthAct.ColumnsCustomization()
        If GridControl1.MainView.Name = "GridViewDeposit" Then GridViewDeposit.ColumnsCustomization()
    End Sub


    ''' <summary>
    ''' The button's caption doubles as its state: the text it shows decides whether this click
    ''' freezes or unfreezes.
    ''' </summary>
    Private Sub SimpleButtonFreeze_Click(sender As Object, e As EventArgs) Handles SimpleButtonFreeze.Click
        Dim GridVx As GridControl = GridControl1
        Dim GridV As DevExpress.XtraGrid.Views.Grid.GridView = GridVx.DefaultView
        Dim gridColumn As DevExpress.XtraGrid.Columns.GridColumn


        If SimpleButtonFreeze.Text = "Freeze First Column" Then
            ' Only the column currently displayed first (VisibleIndex 0) is pinned to the left
            ' edge; hidden columns have VisibleIndex -1 and are skipped.
            For Each gridColumn In GridV.Columns
                If gridColumn.VisibleIndex = 0 Then
                    gridColumn.Fixed = FixedStyle.Left
                End If
            Next
            SimpleButtonFreeze.Text = "UnFreeze First Column"
        Else
            ' Unfreezing clears Fixed on every column, not only the one pinned above.
            For Each gridColumn In GridV.Columns
                gridColumn.Fixed = FixedStyle.None
            Next
            SimpleButtonFreeze.Text = "Freeze First Column"
        End If
    End Sub

    Private Sub SimpleButtonPrintGrid_Click(sender As Object, e As EventArgs) Handles SimpleButtonPrintGrid.Click
        GridControl1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Saves the grid's current filter and column layout into the selected report definition.
    ''' </summary>
    Private Sub SimpleButtonSaveFilter_Click(sender As Object, e As EventArgs) Handles SimpleButtonSaveFilter.Click
        Dim GridVx As GridControl = GridControl1
        Dim GridV As DevExpress.XtraGrid.Views.Grid.GridView = GridVx.DefaultView

        ' Allowed for editable reports, or for any report once AdminEdit has been turned on with
        ' Shift.
        If ReportsR.AllowEdit Or AdminEdit Then
            Try
                ' GetLayoutData turns the view's settings into the value stored in the report's
                ' Layout field, which UpdateReportsDatabase then writes out.
                ReportsR.Layout = GetLayoutData(GridV)
                UpdateReportsDatabase()
                MsgBox("Saved the filter and grid setting to this report")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("You cannot change the grid settings for the original reports." + vbCrLf + "Original report names are highlighted in yellow.")
        End If
    End Sub

    ''' <summary>
    ''' A Shift keystroke on this button turns on AdminEdit, which lets the layout of original
    ''' reports be saved.
    ''' </summary>
    Private Sub SimpleButtonSaveFilter_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles SimpleButtonSaveFilter.PreviewKeyDown
        If e.Shift Then
            AdminEdit = True
        End If
    End Sub

    Private Sub TextEditAttachment_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEditAttachment.Enter

    End Sub

    ''' <summary>
    ''' When the report name changes, the attachment name follows it unless the box already points
    ''' to a real file. For example, "Giving Summary" gives "Giving Summary.PDF".
    ''' </summary>
    Private Sub LabelControlReportName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelControlReportName.TextChanged
        Dim PDFExt As String = ".PDF"
        If Not File.Exists(TextEditAttachment.Text) Then
            TextEditAttachment.Text = LabelControlReportName.Text + PDFExt
        End If
    End Sub

    ''' <summary>
    ''' Builds the recipient list for the current report and opens the email form. It needs a report
    ''' name, sender details, subject, attachment name and an SMTP server before anything is sent.
    ''' </summary>
    Private Sub ButtonSendEMail_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSendEMail.Click
        Dim GridVx As GridControl = GridControl1
        GridV = GridVx.DefaultView
        Dim RowI As Long

        Dim TitherID As Long = -1
        Dim LabelName As String = ""
        Dim Email As String = ""
        Dim Err1 As String = ""
        Dim gridColumn As DevExpress.XtraGrid.Columns.GridColumn

        ' Confidential is reset for each send and set again below if the grid has any amount
        ' column.
        Confidential = False

        Try
            ' Refills the defaults table so that the SMTP server check below reads the current
            ' saved settings. A failure is only reported, and the checks still run.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.Fill(garvanexFormDefaults.DataSetDefaultsSQLite.Defaults)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Each missing field adds its own line to Err1, so one message box lists every problem at
        ' once.
        If Trim$(LabelControlReportName.Text) = "" Then
            Err1 = Err1 + "Missing Report Name" + vbCrLf
        End If

        If Trim$(TextEditFromEmailAddr.Text) = "" Then
            Err1 = Err1 + "Missing an Email Address" + vbCrLf
        End If

        If Trim$(TextEditFromEmailName.Text) = "" Then
            Err1 = Err1 + "Missing an Email Name" + vbCrLf
        End If

        If Trim$(TextEditSubject.Text) = "" Then
            Err1 = Err1 + "Missing the Subject" + vbCrLf
        End If

        If Trim$(TextEditAttachment.Text) = "" Then
            Err1 = Err1 + "Missing the Filename" + vbCrLf
        End If

        If GetDefaultsR("SmtpServer", "", False) = "" Then
            Err1 = Err1 + "Missing the SMTP Server.  Enter this on the Church Information Screen." + vbCrLf
        End If

        If Err1 <> "" Then
            MsgBox(Err1)
            Exit Sub
        End If


        ' Fetches the report data only when a date change or other step has marked it stale.
        If Not DataIsThere Then
            SetViewReportGetData("GetData")
        End If

        ' The group layout is saved before columns are made visible and the sort is changed below.
        SaveGroupLayout()

        Dim HasEmail As Boolean = False


        ' Makes TitherID and Email columns visible so their values can be read, and notes whether
        ' any email column exists.
        For Each gridColumn In GridV.Columns
            If gridColumn.FieldName.Contains("TitherID") Then
                gridColumn.Visible = True
            End If
            If gridColumn.FieldName.Contains("Email") Then
                HasEmail = True
                gridColumn.Visible = True
            End If
            ' The first column whose name contains "Amt" marks the report as confidential and
            ' shows one reminder; the Not Confidential test stops it repeating for later amount
            ' columns.
            If gridColumn.FieldName.Contains("Amt") And Not Confidential Then
                If File.Exists(TextEditAttachment.Text) Then
                    MsgBox("Reminder:  Be sure your attached report does not contain Confidential information.")
                Else
                    MsgBox("Confidential Report: The email recepients will only see their contribution information, not others.")
                End If
                Confidential = True
            End If
        Next


        ' With no email field there is nothing to send to, so the routine stops here.
        If Not HasEmail Then
            MsgBox("This report doesn't contain an email field so you can't email this report.")
            Exit Sub
        End If


        ' Sorting by TitherID puts each tither's rows next to each other, which the loop below
        ' relies on to handle each tither once.
        GridV.Columns("TitherID").SortIndex = 0
        GridV.Columns("TitherID").SortOrder = ColumnSortOrder.Ascending

        Dim RCount As Long = GridV.RowCount
        Dim RHandle As Long


        ' TitherID starts at -1 and holds the previous row's ID, so only the first row of each run
        ' of equal IDs is examined. For example, with rows 5, 5 and 7, rows 0 and 2 are checked
        ' and row 1 is skipped.
        For RowI = 0 To RCount - 1
            RHandle = GridV.GetVisibleRowHandle(RowI)
            If GridV.GetRowCellValue(RHandle, "TitherID") <> TitherID Then
                ' A row qualifies only if Email and LabelName are non-empty and
                ' SendReportsViaEMail is present and True.
                If Not String.IsNullOrEmpty(GridV.GetRowCellValue(RHandle, "Email").ToString()) AndAlso
                        Not String.IsNullOrEmpty(GridV.GetRowCellValue(RHandle, "SendReportsViaEMail").ToString()) AndAlso
                            GridV.GetRowCellValue(RHandle, "SendReportsViaEMail") = True AndAlso
                           Not String.IsNullOrEmpty(GridV.GetRowCellValue(RHandle, "LabelName").ToString()) Then

                    Email = GridV.GetRowCellValue(RHandle, "Email").ToString()
                    LabelName = GridV.GetRowCellValue(RHandle, "LabelName").ToString()
                    Dim TitherIDX As Long = GridV.GetRowCellValue(RHandle, "TitherID")

                    ' IndexOf keeps one entry per tither even if the same ID appears in runs that
                    ' are not next to each other.
                    If IndexOf(EMailArrayList, TitherIDX) = -1 Then
                        EMailArrayList.Add(New garvanexFormReports.EMailRecord(TitherIDX, Email, LabelName))
                    End If

                End If
            End If
            ' Updated on every row, whether or not it qualified, so later rows of the same tither
            ' are skipped.
            TitherID = GridV.GetRowCellValue(RHandle, "TitherID")
        Next

        ' The email form is shown without blocking, so this window stays usable while it is open.
        Dim SendForm As New garvanexFormEMail()
        SendForm.Show()
        SendForm.BringToFront()
    End Sub

    ''' <summary>
    ''' Prefills the email tab when it is opened, keeping anything the user has already typed.
    ''' </summary>
    Private Sub TabControlReports_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlReports.SelectedIndexChanged
        If TabControlReports.SelectedTab.Name = "TabPageEMail" Then
            TextEditFromEmailAddr.Focus()

            ' The sender fields are filled only while the body is still blank. The body is filled
            ' a few lines below, so later visits to the tab do not overwrite an edited sender.
            If Trim$(RichTextBoxBody.Text) = "" Then
                TextEditFromEmailAddr.Text = GetDefaultsR("EMailAddress", "", True)
                TextEditFromEmailName.Text = GetDefaultsR("EMailName", "", False)
            End If
            If Trim$(TextEditSubject.Text) = "" Then
                TextEditSubject.Text = "Contribution Report"
            End If
            If Trim$(RichTextBoxBody.Text) = "" Then
                RichTextBoxBody.Text = "Please open the attached report."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick an existing file, typically a zip, as the attachment instead of the
    ''' default PDF name.
    ''' </summary>
    Private Sub ButtonSelectAtch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectAtch.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd.Filter = "Zip files (*.zip)|*.zip|All files (*.*)|*.*"
        ' FilterIndex starts at 1, so 2 selects "All files".
        fd.FilterIndex = 2
        fd.RestoreDirectory = True

        If fd.ShowDialog() = DialogResult.OK Then
            ' CheckFileExists is the dialog's setting and defaults to True, so the dialog itself
            ' only accepts existing files and any OK result copies the path.
            If fd.CheckFileExists Then
                TextEditAttachment.Text = fd.FileName
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the results grid whenever the report list's binding context changes, so results from
    ''' an earlier report are not left on show.
    ''' </summary>
    Private Sub GridControlReports_BindingContextChanged(sender As Object, e As EventArgs) Handles GridControlReports.BindingContextChanged
        GridControl1.Visible = False
    End Sub

    Private Sub GridControlReports_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControlReports.Enter
        LabelSelectReport.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Leaving the report list restores its label colour and moves focus on to Preview, the next
    ''' step.
    ''' </summary>
    Private Sub GridControlReports_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControlReports.Leave
        LabelSelectReport.BackColor = LabelThrough.BackColor
        SimpleButtonPreviewReport.Focus()
    End Sub

    ''' <summary>
    ''' Replaces the original report definitions in the local database with fresh copies from the
    ''' template database, one row at a time.
    ''' </summary>
    Public Sub UpdateTheReports()
        Dim CurrentText As String = Text
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' An "UPDATE" tag is cleared here, in any letter case, so the same request is not
            ' carried out again.
            If UCase(Me.Tag) = "UPDATE" Then Me.Tag = ""

            ' Loads the template reports first. The originals are deleted only after that load
            ' succeeds, because an exception skips the rest of this block.
            Me.EmptyDBReportsTableAdapter1.Fill(Me.EmptyDBDataSet.Reports)
            ReportsTableAdapterSQLite.DeleteOriginalReports()

            ' Detaches and disables the report list while rows are deleted and reinserted, so the
            ' grid does not show a half-rebuilt table.
            GridControlReports.DataSource = Nothing
            GridControlReports.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Dim ReportName As String = ""
        Dim ReportType As String = ""
        Dim ReportCategory As String = ""
        Dim ReportLayout As String = ""
        Dim TheReportStream As String = ""
        Dim TheGridView As String = ""

        ' These shared The* fields carry each row's values into InsertQuery and are reset for
        ' every row below.
        TheAllowEdit = False
        TheOptPledge = False
        TheOptCanadian = False
        TheOptActTypes = False
        TheOptInclude = False


        Dim EmptyDBDR As DataRow = Me.EmptyDBDataSet.Reports(0)

        ' Copies each template row. Any null column falls back to an empty string or False.
        For Each EmptyDBDR In Me.EmptyDBDataSet.Reports.Rows

            ' The window title shows the report being copied; CurrentText puts the title back when
            ' the loop ends.
            Text = "Updating " + EmptyDBDR("Name")

            ' Every value is reset before it is read, so a null in one row never inherits the
            ' previous row's value.
            ReportName = ""
            ReportType = ""
            ReportCategory = ""
            TheAllowEdit = False
            ReportLayout = ""
            TheReportStream = ""
            TheGridView = ""
            TheOptPledge = False
            TheOptCanadian = False
            TheOptActTypes = False
            TheOptInclude = False

            If Not EmptyDBDR.IsNull("Name") Then
                ReportName = EmptyDBDR("Name")
            End If

            If Not EmptyDBDR.IsNull("Type") Then
                ReportType = EmptyDBDR("Type")
            End If

            If Not EmptyDBDR.IsNull("Category") Then
                ReportCategory = EmptyDBDR("Category")
            End If
            If Not EmptyDBDR.IsNull("AllowEdit") Then
                TheAllowEdit = EmptyDBDR("AllowEdit")
            End If

            If Not EmptyDBDR.IsNull("Layout") Then
                ReportLayout = EmptyDBDR("Layout")
            End If

            If Not EmptyDBDR.IsNull("ReportStream") Then
                TheReportStream = EmptyDBDR("ReportStream")
            End If

            If Not EmptyDBDR.IsNull("GridView") Then
                TheGridView = EmptyDBDR("GridView")
            End If

            If Not EmptyDBDR.IsNull("OptPledge") Then
                TheOptPledge = EmptyDBDR("OptPledge")
            End If


            If Not EmptyDBDR.IsNull("OptCanadian") Then
                TheOptCanadian = EmptyDBDR("OptCanadian")
            End If


            If Not EmptyDBDR.IsNull("OptActTypes") Then
                TheOptActTypes = EmptyDBDR("OptActTypes")
            End If


            If Not EmptyDBDR.IsNull("OptInclude") Then
                TheOptInclude = EmptyDBDR("OptInclude")
            End If

            ' TheReportsRowIsNew is True during the inserts and set back to False once the loop is
            ' done.
            TheReportsRowIsNew = True
            ' Name, type, category and grid view are cut to 50 characters by TrimMax; the layout
            ' and report stream are passed whole.
            ReportsTableAdapterSQLite.InsertQuery(TrimMax(ReportName, 50), TrimMax(ReportType, 50), TrimMax(ReportCategory, 50), TheAllowEdit,
                                                   ReportLayout, TheReportStream, TrimMax(TheGridView, 50),
                                                   TheOptPledge, TheOptCanadian, TheOptActTypes, TheOptInclude)
        Next

        ' Restores the normal cursor, the title and the grid binding, then selects the first
        ' report and puts focus on the start date.
        TheReportsRowIsNew = False

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Text = CurrentText
        GridControlReports.DataSource = ReportsBindingSource
        ReportsBindingSource.MoveFirst()
        GridControlReports.Enabled = True
        Me.ActiveControl = DateEditStartDate
    End Sub

    ''' <summary>
    ''' After the templates are rebuilt, DoEvents lets pending window messages run before the report
    ''' list is refreshed.
    ''' </summary>
    Private Sub ButtonUpdateReportTemplates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdateReportTemplates.Click
        If MsgBox("Update Original Report Templates", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            UpdateTheReports()
            Application.DoEvents()
            RefreshReports(ReportsBindingSource)
        End If
    End Sub

    Private Sub CheckBoxListAllReports_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxListAllReports.CheckedChanged
        RefreshReports(ReportsBindingSource)
    End Sub

    ''' <summary>
    ''' Edits the selected report's options through the options dialog, using the shared The* fields
    ''' to pass values in and out.
    ''' </summary>
    Private Sub ButtonSetOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetOptions.Click
        TheOptCanadian = ReportsR.OptCanadian
        TheOptPledge = ReportsR.OptPledge
        TheOptActTypes = ReportsR.OptActTypes
        TheOptInclude = ReportsR.OptInclude
        TheAllowEdit = ReportsR.AllowEdit
        TheName = ReportsR.Name

        ' The checkboxes are set on the default garvanexFormSetRepOpt instance, while the dialog
        ' shown below is a new instance.
        garvanexFormSetRepOpt.CheckBoxAllowEdit.Checked = IIf(TheAllowEdit, True, False)
        garvanexFormSetRepOpt.CheckBoxOptCanadian.Checked = IIf(TheOptCanadian, True, False)
        garvanexFormSetRepOpt.CheckBoxOptPledge.Checked = IIf(TheOptPledge, True, False)
        garvanexFormSetRepOpt.CheckBoxOptActTypes.Checked = IIf(TheOptActTypes, True, False)
        garvanexFormSetRepOpt.CheckBoxOptInclude.Checked = IIf(TheOptInclude, True, False)
        garvanexFormSetRepOpt.TextBoxReportName.Text = TheName

        Dim DialogForm As New garvanexFormSetRepOpt

        DialogForm.ShowDialog()

        ' After the modal dialog returns, whatever the shared fields now hold is copied into the
        ' report row, however the dialog was closed.
        ReportsR.OptCanadian = TheOptCanadian
        ReportsR.OptPledge = TheOptPledge
        ReportsR.OptActTypes = TheOptActTypes
        ReportsR.OptInclude = TheOptInclude
        ReportsR.AllowEdit = TheAllowEdit
        ReportsR.Name = TheName

        ' Saves the options keyed by ReportID, with the name cut to 50 characters, then refreshes
        ' the list so the changes show.
        ReportsTableAdapterSQLite.UpdateOptions(TrimMax(TheName, 50), TheAllowEdit, TheOptPledge, TheOptCanadian, TheOptActTypes, TheOptInclude, ReportsR.ReportID)
        RefreshReports(ReportsBindingSource)
    End Sub

    ''' <summary>
    ''' When the window loses focus, the main form gets the full range: the start at 00:00 and the
    ''' end at 23:59 of its day.
    ''' </summary>
    Private Sub garvanexFormReports_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        garvanexFormMain.StartDate = SetTimeTo0000(DateEditStartDate.DateTime)
        garvanexFormMain.EndDate = SetTimeTo2359(DateEditEndDate.DateTime.Date)
    End Sub

    ''' <summary>
    ''' Sets where serial numbering starts by storing one less than the number entered. Entering 100
    ''' stores 99.
    ''' </summary>
    Private Sub SimpleButtonSetSerNum_Click(sender As Object, e As EventArgs) Handles SimpleButtonSetSerNum.Click
        Dim SerialNumber As Long = 0
        Dim SerialNumberS As String = ""

        ' The prompt offers 1 by default. Cancel returns an empty string, which fails IsNumeric,
        ' leaves SerialNumber at 0 and stores -1.
        SerialNumberS = InputBox("Enter the first serial number:", "First Serial Number", 1)
        If IsNumeric(SerialNumberS) Then
            SerialNumber = CInt(SerialNumberS)
        End If

        ' CInt rounds decimals before this step, so 1.5 becomes 2 and 1 is stored.
        garvanexFormMain.LastSerialNum = SerialNumber - 1
    End Sub

End Class
