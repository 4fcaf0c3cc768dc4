' Drives the donor window's buttons and grid events: finding and filtering donors, adding,
' editing, deleting and merging names, editing and deleting donations, filling the giving
' statistics under the gifts grid, and previewing reports. Most report handlers follow one path:
' they set the end date to 23:59, fill a new typed dataset through its table adapter for the
' chosen date range, pick a template from the Defaults flags ActTypes, Pledge and Canadian, then
' pass the table, the template selector and a row filter to PreviewReport. After a change in the
' database, RefreshTither and RefreshTithes reload the two binding sources. The current donor is
' read through TitherR, and child forms get their inputs through shared or default-instance
' members set before they are shown. DevExpress.Data supplies the CustomSummaryProcess values used
' by the summary handler.
Imports DevExpress.Data

Partial Public Class garvanexFormTithes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes one search column visible for each find-by choice and hides the other six: index 0
    ''' shows Envelope, 1 Zip, 2 Phone1, 3 Phone2, 4 GiverType, 5 Email and 6 City. Index 7 and -1
    ''' (no selection) hide all seven. Every branch sets all seven columns, so the result never
    ''' depends on the previous choice. Each name must exist as a column of GridView1.
    ''' </summary>
    Private Sub RadioGroupFindBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroupFindBy.SelectedIndexChanged
        If Me.RadioGroupFindBy.SelectedIndex = 0 Then
            Me.GridView1.Columns("Envelope").Visible = True
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 1 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = True
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 2 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = True
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 3 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = True
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 4 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = True
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 5 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = True
            Me.GridView1.Columns("City").Visible = False
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 6 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = True
        ElseIf Me.RadioGroupFindBy.SelectedIndex = 7 Then
            Me.GridView1.Columns("Envelope").Visible = False
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        ElseIf RadioGroupFindBy.SelectedIndex = -1 Then
            GridView1.Columns("Envelope").Visible = False
            GridView1.Columns("Phone1").Visible = False
            GridView1.Columns("Phone2").Visible = False
            GridView1.Columns("Zip").Visible = False
            GridView1.Columns("GiverType").Visible = False
            GridView1.Columns("Email").Visible = False
            GridView1.Columns("City").Visible = False
        Else
            ' Any other index is reset to 0. The lines after it set the same columns as index 0,
            ' so the grid ends the same whether or not the reset runs this handler again.
            Me.RadioGroupFindBy.SelectedIndex = 0
            Me.GridView1.Columns("Envelope").Visible = True
            Me.GridView1.Columns("Phone1").Visible = False
            Me.GridView1.Columns("Phone2").Visible = False
            Me.GridView1.Columns("Zip").Visible = False
            Me.GridView1.Columns("GiverType").Visible = False
            Me.GridView1.Columns("Email").Visible = False
            Me.GridView1.Columns("City").Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Opens the new-donation form in pre-paid pledge mode for the donor selected in the names
    ''' grid.
    ''' </summary>
    Private Sub ButtonNewPrePaidPledge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewPrePaidPledge.Click
        ' NewDonation and garvanexFormNewDonation name the same default form instance, so settings made
        ' through either name reach the form that is shown.
        Dim NewDonation As Form = garvanexFormNewDonation
        ' GetCurrentRow needs a current row, so an empty donor list stops here with a message
        ' before the form is touched.
        If Me.TitherBindingSource.Count > 0 Then
            garvanexFormNewDonation.LabelName = GetCurrentRow(Me.DataSetTitherSQLite.Tither, Me.TitherBindingSource)("LabelName")
        Else
            MsgBox("First add some names")
            Exit Sub
        End If
        ' The mode string PPP is handed to the form. This handler also makes the date editor for
        ' when the pledge becomes a donation visible, together with its label.
        garvanexFormNewDonation.PledgeDonationPPP = "PPP"
        garvanexFormNewDonation.LabelPledgeBecomesDonation.Visible = True
        garvanexFormNewDonation.DateEditBecomesDonation.Visible = True
        NewDonation.StartPosition = FormStartPosition.Manual
        ' An X of 0 means no position has been stored yet. In that case the form's right edge is
        ' lined up with the right edge of Panel2, and its top sits one address-label height below
        ' this form's top. For example, this form at (100, 50), Panel2 800 wide, the donation form
        ' 300 wide and the label 120 high give (600, 170). Once X is nonzero, the stored point is
        ' reused as it is.
        If garvanexFormNewDonationLocation.X = 0 Then
            garvanexFormNewDonationLocation.X = Location.X + Panel2.Width - NewDonation.Width
            garvanexFormNewDonationLocation.Y = Location.Y + RichTextBoxAddressLabel.Height
            NewDonation.Location = garvanexFormNewDonationLocation
        Else
            NewDonation.Location = garvanexFormNewDonationLocation
        End If
        ' Show is not modal, so this handler returns at once. BringToFront raises the form if it
        ' was already open behind this one.
        NewDonation.Show()
        NewDonation.BringToFront()

    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler. It drops column
    ''' filters and any incremental search when focus leaves the grid.
    ''' </summary>
    Private Sub GridControlTither_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        GridView1.ClearColumnsFilter()
        Me.GridView1.StopIncrementalSearch()
    End Sub
    ''' <summary>
    ''' Asks for a word and filters the names grid to rows where any of twelve text columns contains
    ''' that word.
    ''' </summary>
    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        Dim sWrd As String = ""
        ' Column filters are cleared first, so the new criteria are not combined with a filter
        ' left by an earlier search or by the user.
        GridView1.ClearColumnsFilter()
        sWrd = InputBox("Enter a word to find." & vbCrLf & vbCrLf & "A filter will be set on the Label information, Notes, EMail, Salutation and Phone Numbers.", "Find")
        ' A single quote would end the quoted literal in the criteria string, so each one is
        ' doubled. For example, O'Neil becomes O''Neil and still matches O'Neil.
        sWrd = sWrd.Replace("'", "''")
        ' The % on each side makes every Like test a contains match. The tests are joined by Or,
        ' so a row stays visible when any one of the twelve fields holds the word.
        GridView1.ActiveFilterString = _
          "[LabelName] Like '%" & sWrd & "%' Or " & _
          "[MiscInfo] Like '%" & sWrd & "%' Or " & _
          "[Address] Like '%" & sWrd & "%' Or " & _
          "[City] Like '%" & sWrd & "%' Or " & _
          "[State] Like '%" & sWrd & "%' Or " & _
          "[Zip] Like '%" & sWrd & "%' Or " & _
          "[Country] Like '%" & sWrd & "%' Or " & _
          "[Phone1] Like '%" & sWrd & "%' Or " & _
          "[Phone2] Like '%" & sWrd & "%' Or " & _
          "[TitherNote] Like '%" & sWrd & "%' Or " & _
          "[Email] Like '%" & sWrd & "%' Or " & _
          "[Salutation] Like '%" & sWrd & "%'"

    End Sub

    Private Sub GridControlTither_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Stores the window's position and size in the user settings so they can be restored. A
    ''' minimized window is skipped, because its Location and Size would not describe the normal
    ''' window. Any error is only shown, so closing goes on.
    ''' </summary>
    Private Sub garvanexFormTithes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.WindowState <> FormWindowState.Minimized Then
                My.Settings.garvanexFormTithesLocation = Me.Location
                My.Settings.garvanexFormTithesSize = Me.Size
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens a fresh New Name dialog. When a donor is selected, the dialog's city, state, zip and
    ''' country are filled from that donor.
    ''' </summary>
    Private Sub ButtonNewName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewName.Click
        Dim NewName As New garvanexFormNewName
        ' TitherR is Nothing when no donor is current. The address editors then stay empty.
        Dim NewRow As DataRow = TitherR
        ' Incremental search and column filters are dropped before the dialog opens, so the names
        ' grid is not left filtered when the dialog closes.
        Me.GridView1.StopIncrementalSearch()
        GridView1.ClearColumnsFilter()
        NewName.Text = "New Name"
        If NewRow IsNot Nothing Then
            NewName.CityTextEdit.Text = NewRow.Item("City")
            NewName.StateTextEdit.Text = NewRow.Item("State")
            NewName.ZipTextEdit.Text = NewRow.Item("Zip")
            NewName.CountryTextEdit.Text = NewRow.Item("Country")
        End If
        ' The dialog is modal, so this handler waits until it closes. Saving the new name is left
        ' to the dialog's own code.
        NewName.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edit mode takes the key from the shared garvanexFormNewName.TitherID and the phone captions
    ''' from Phone1Name and Phone2Name; the editors are filled from the current donor.
    ''' </summary>
    Private Sub ButtonEditName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditName.Click
        Dim EditName As New garvanexFormNewName
        Dim EditRow As DataRow = TitherR
        ' With no current donor there is nothing to edit, so no dialog is shown.
        If EditRow Is Nothing Then Exit Sub
        EditName.Text = "Edit Name"
        ' TitherID is set on the garvanexFormNewName class, not on the EditName instance. The
        ' dialog therefore finds the key through that shared member.
        garvanexFormNewName.TitherID = EditRow.Item("TitherID")
        Phone1Name = EditRow.Item("Phone1Name")
        Phone2Name = EditRow.Item("Phone2Name")
        ' Each editor gets the donor column of the same name. Values of type Object are converted
        ' implicitly to the editor's type: a number for the spin edit, text for text edits and
        ' Boolean for check edits.
        EditName.EnvelopeSpinEdit.Value = EditRow.Item("Envelope")
        EditName.LabelNameTextEdit.Text = EditRow.Item("LabelName")
        EditName.MiscInfoTextEdit.Text = EditRow.Item("MiscInfo")
        EditName.AddressTextEdit.Text = EditRow.Item("Address")
        EditName.CityTextEdit.Text = EditRow.Item("City")
        EditName.StateTextEdit.Text = EditRow.Item("State")
        EditName.ZipTextEdit.Text = EditRow.Item("Zip")
        EditName.CountryTextEdit.Text = EditRow.Item("Country")
        EditName.Phone1TextEdit.Text = EditRow.Item("Phone1")
        EditName.Phone2TextEdit.Text = EditRow.Item("Phone2")
        EditName.SalutationTextEdit.Text = EditRow.Item("Salutation")
        EditName.EmailTextEdit.Text = EditRow.Item("Email")
        EditName.ComboBoxGiverType.Text = EditRow.Item("GiverType")
        EditName.SendReportsViaEMailCheckEdit.Checked = EditRow.Item("SendReportsViaEMail")
        EditName.DontPrintLabelCheckEdit.Checked = EditRow.Item("DontPrintLabel")
        EditName.DontPrintDonationRptCheckEdit.Checked = EditRow.Item("DontPrintDonationRpt")
        EditName.MailList1CheckEdit.Checked = EditRow.Item("MailList1")
        EditName.MailList2CheckEdit.Checked = EditRow.Item("MailList2")
        EditName.MailList3CheckEdit.Checked = EditRow.Item("MailList3")
        EditName.MailList4CheckEdit.Checked = EditRow.Item("MailList4")
        EditName.MemoEditNotes.Text = EditRow.Item("TitherNote")
        ' AppendDt is copied into the date editor as well, so the dialog shows the date already
        ' stored for the donor.
        EditName.DateEditAppendDt.DateTime = EditRow.Item("AppendDt")
        EditName.ShowDialog()
    End Sub

    Private Sub ButtonDelName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelName.Click
        ' Deleting needs a donor. An empty list only shows a message.
        If TitherBindingSource.Count > 0 Then
            ' The prompt shows the donor's LabelName and warns that the donor's donations go too.
            ' Only a Yes answer deletes anything.
            If MsgBox("Delete " + TitherR.LabelName + " and all donations given by this name?", MsgBoxStyle.YesNo,
                      "Delete Name?") = vbYes Then
                ' Removes the donor by TitherID through the tithes adapter's query. Both grids are
                ' then reloaded so they no longer show the donor or the donor's gifts.
                TithesTableAdapterSQLite.DeleteTitherByID(TitherR.TitherID)
                RefreshTither(TitherBindingSource)
                RefreshTithes(TithesBindingSource)
            End If
        Else
            MsgBox("No name to delete")
        End If
    End Sub

    ''' <summary>
    ''' Opens the merge dialog for the current donor. When there is no current donor, nothing
    ''' happens.
    ''' </summary>
    Private Sub ButtonMergeNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMergeNames.Click
        Dim MergeNames As New garvanexFormMergeNames
        If TitherR Is Nothing Then Exit Sub
        ' The current donor is the target; the gifts of the name picked on the form move to it.
        MergeNames.MergedTitherID = TitherR.TitherID
        MergeNames.LabelMergedName.Text = TitherR.LabelName
        ' The dialog is modal. Both grids are reloaded after it closes, whatever the user did in
        ' it.
        MergeNames.ShowDialog()
        RefreshTither(TitherBindingSource)
        RefreshTithes(TithesBindingSource)
    End Sub

    ''' <summary>
    ''' Stores the combo's text in NamesFilter, then reloads both grids, so the new filter takes
    ''' effect through the refresh.
    ''' </summary>
    Private Sub ComboBoxEditFilterNames_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEditFilterNames.EditValueChanged
        NamesFilter = ComboBoxEditFilterNames.Text
        RefreshTither(TitherBindingSource)
        RefreshTithes(TithesBindingSource)
    End Sub

    Private Sub ButtonEditDonation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditDonation.Click
        ' The edit form reads and saves the focused row of GridView2, so it is shown modal.
        If GridView2.RowCount > 0 Then
            Dim frmEditDonation As System.Windows.Forms.Form
            ' My.Forms returns the project's default instance, so the same edit form object is
            ' reused each time it is opened.
            frmEditDonation = My.Forms.garvanexFormEditDonation
            frmEditDonation.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused donation after a Yes answer. An empty donations grid does nothing.
    ''' </summary>
    Private Sub ButtonDeleteTithesRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteTithesRow.Click
        If GridView2.RowCount > 0 Then
            If MsgBox("Delete this row?", MsgBoxStyle.YesNo, "Delete Row?") = vbYes Then
                ' The row key is taken from the focused row's TithesID cell. Only the donations
                ' grid is reloaded, because the donor list does not change.
                TithesTableAdapterSQLite.DeleteDonationByID(GridView2.GetFocusedRowCellValue("TithesID"))
                RefreshTithes(TithesBindingSource)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Custom grid summary that also fills the statistics labels. Each summary item's Tag selects
    ''' the kind: 1 is tithes, 2 is pledges and 3 is non-deductible. In the Calculate stage, each
    ''' row's amount is added to a running total held in form fields, and also to a year-to-date
    ''' field when the row's date falls in the current year. In the Finalize stage, the total
    ''' becomes the summary value and both labels get their text. The Start stage is not handled.
    ''' </summary>
    Private Sub GridView2_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView2.CustomSummaryCalculate
        ' When TitheStats is off, every stage returns here, so no TotalValue is set and the labels
        ' keep their old text.
        If garvanexFormDefaults.DefaultsR.TitheStats = False Then Exit Sub
        ' Convert.ToInt32 turns a missing Tag into 0, which matches no case, so such an item adds
        ' nothing and sets nothing.
        Dim StatsType As Integer = Convert.ToInt32(CType(e.Item, DevExpress.XtraGrid.GridSummaryItem).Tag)
        If e.SummaryProcess = CustomSummaryProcess.Calculate Then
            ' A null amount is skipped, so it counts as neither year-to-date nor total.
            If e.FieldValue Is DBNull.Value Then Exit Sub
            ' Holds the row's full TheDate value. Only its Year part is compared with the current
            ' year.
            Dim Year As Date = CType(Me.GridView2.GetRowCellValue(e.RowHandle, "TheDate"), Date)
            Select Case StatsType
                Case Is = 1
                    ' For example, a 50.00 gift dated this year adds 50 to both the year-to-date
                    ' and the total. The same gift dated last year adds 0 to the year-to-date and
                    ' 50 to the total.
                    StatsTitheYTD = StatsTitheYTD + IIf(Year.Year = Today.Year, e.FieldValue, 0.0)
                    StatsTitheTot = StatsTitheTot + e.FieldValue
                Case Is = 2
                    StatsPledgeYTD = StatsPledgeYTD + IIf(Year.Year = Today.Year, e.FieldValue, 0.0)
                    StatsPledgeTot = StatsPledgeTot + e.FieldValue
                Case Is = 3
                    StatsNondeductYTD = StatsNondeductYTD + IIf(Year.Year = Today.Year, e.FieldValue, 0.0)
                    StatsNondeductTot = StatsNondeductTot + e.FieldValue
            End Select
        End If
        If e.SummaryProcess = CustomSummaryProcess.Finalize Then
            Select Case StatsType
                Case Is = 1
                    e.TotalValue = StatsTitheTot
                    ' Format c2 writes the value as currency with two decimals in the current
                    ' culture. For example, 1234.5 shows as $1,234.50 under en-US.
                    Me.LabelYTDGiven.Text = CDbl(StatsTitheYTD.ToString).ToString("c2")
                    Me.LabelTotalGiven.Text = CDbl(StatsTitheTot.ToString).ToString("c2")
                Case Is = 2
                    e.TotalValue = StatsPledgeTot
                    Me.LabelYTDPledged.Text = CDbl(StatsPledgeYTD.ToString).ToString("c2")
                    Me.LabelTotalPledged.Text = CDbl(StatsPledgeTot.ToString).ToString("c2")
                Case Is = 3
                    e.TotalValue = StatsNondeductTot
                    Me.LabelYTDNonDeduct.Text = CDbl(StatsNondeductYTD.ToString).ToString("c2")
                    Me.LabelTotalNondeduct.Text = CDbl(StatsNondeductTot.ToString).ToString("c2")
            End Select
            ' All six running fields are zeroed after a finalize, so the next recalculation of the
            ' grid starts from zero.
            StatsTitheYTD = 0.0
            StatsPledgeYTD = 0.0
            StatsNondeductYTD = 0.0
            StatsTitheTot = 0.0
            StatsPledgeTot = 0.0
            StatsNondeductTot = 0.0
        End If
    End Sub
    ''' <summary>
    ''' Previews a donation summary for the chosen date range, for one donor or for all donors who
    ''' have not opted out of reports.
    ''' </summary>
    Private Sub ButtonDonationSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDonationSummary.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter
        Dim ReportTable As New DataSetQueryDonationsSQLite.TitherDataTable

        ' The wait cursor stays until the report has been handed to PreviewReport.
        Cursor.Current = Cursors.WaitCursor

        ' Constraint checks are switched off, so rows from the query load into the typed table
        ' even if they would break its key or null rules.
        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        ' The end date is moved to 23:59 and written back to the editor, so gifts made during the
        ' last day fall inside the range. For example, 12/31 00:00 becomes 12/31 23:59.
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.Fill(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Tither
        ' If() evaluates only the chosen branch, so TitherR.TitherID is read only when
        ' only-this-name is checked. Then the report keeps only that donor; otherwise donors
        ' flagged DontPrintDonationRpt are left out.
        Dim filter As String = If(Me.RadioButtonOnlyThisName.Checked, "[TitherID]='" & TitherR.TitherID.ToString & "'", "[DontPrintDonationRpt] <> 'True'")
        ' ActTypes chooses the -AT or the -Basic template. With Pledge off, the No Pledges
        ' template is used, and the filter is prefixed so that only rows with a positive
        ' non-deductible or tithe amount remain. For example, for all donors the filter becomes
        ' ([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and [DontPrintDonationRpt] <> 'True'.
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Summary-AT'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Summary No Pledges-AT'", filter)
            End If
        Else
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Summary-Basic'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Summary No Pledges-Basic'", filter)
            End If
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Uses the same fill, filter and flag logic as the summary report, but with the Donation
    ''' Details templates.
    ''' </summary>
    Private Sub ButtonDonationDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDonationDetails.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter
        Dim ReportTable As New DataSetQueryDonationsSQLite.TitherDataTable

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.Fill(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Tither
        ' Checking only-this-name with no current donor makes TitherR.TitherID unreadable, so that
        ' choice needs a selected donor.
        Dim filter As String = If(Me.RadioButtonOnlyThisName.Checked, "[TitherID]='" & TitherR.TitherID.ToString & "'", "[DontPrintDonationRpt] <> 'True'")
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Details-AT'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Details No Pledges-AT'", filter)
            End If
        Else
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Details-Basic'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Details No Pledges-Basic'", filter)
            End If
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Uses the same steps as the summary and details reports, but with the Donation Combo
    ''' templates.
    ''' </summary>
    Private Sub ButtonDonationCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDonationCombo.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter
        Dim ReportTable As New DataSetQueryDonationsSQLite.TitherDataTable

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.Fill(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Tither
        Dim filter As String = If(Me.RadioButtonOnlyThisName.Checked, "[TitherID]='" & TitherR.TitherID.ToString & "'", "[DontPrintDonationRpt] <> 'True'")
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Combo-AT'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Combo No Pledges-AT'", filter)
            End If
        Else
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "Name = 'Donation Combo-Basic'", filter)
            Else
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "Name = 'Donation Combo No Pledges-Basic'", filter)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Previews receipts. The Canadian flag is tested first; with it set, the choice then follows
    ''' ActTypes and Pledge as in the other donation reports.
    ''' </summary>
    Private Sub ButtonReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceipt.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter
        Dim ReportTable As New DataSetQueryDonationsSQLite.TitherDataTable

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.Fill(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Tither
        Dim filter As String = If(Me.RadioButtonOnlyThisName.Checked, "[TitherID]='" & TitherR.TitherID.ToString & "'", "[DontPrintDonationRpt] <> 'True'")
        If garvanexFormDefaults.DefaultsR.Canadian = True Then
            If garvanexFormDefaults.DefaultsR.ActTypes = True Then
                If garvanexFormDefaults.DefaultsR.Pledge = True Then
                    PreviewReport(ReportTable, "Name = 'Donation Summary Canadian Receipt-AT'", filter)
                Else
                    filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                    PreviewReport(ReportTable, "Name = 'Donation Summary Canadian Receipt No Pledges-AT'", filter)
                End If
            Else
                If garvanexFormDefaults.DefaultsR.Pledge = True Then
                    PreviewReport(ReportTable, "Name = 'Donation Summary Canadian Receipt-Basic'", filter)
                Else
                    ' The Basic Canadian receipt without pledges tests only TitheAmt. Rows whose
                    ' only amount is non-deductible are left out.
                    filter = "[TitheAmt] > '0.0' and " & filter
                    PreviewReport(ReportTable, "Name = 'Donation Summary Canadian Receipt No Pledges-Basic'", filter)
                End If
            End If
        Else
            ' Without the Canadian flag, the Pledge setting is not used. Both receipt templates
            ' always get an amount condition: tithe or non-deductible with account types, tithe
            ' only without them.
            If garvanexFormDefaults.DefaultsR.ActTypes = True Then
                filter = "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0') and " & filter
                PreviewReport(ReportTable, "name = 'Receipt for Donations over $249.99-AT'", filter)
            Else
                filter = "[TitheAmt] > '0.0' and " & filter
                PreviewReport(ReportTable, "name = 'Receipt for Donations over $249.99-Basic'", filter)
            End If
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Previews one line per account. FillByTotalEachAct returns totals, so the amount condition
    ''' tests the Tot columns. With pledges on, no amount condition is passed.
    ''' </summary>
    Private Sub ButtonAccountsSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccountsSummary.Click
        Dim ReportDataSet As New DataSetQueryActSumSQLite
        Dim ReportTableAdapter As New DataSetQueryActSumSQLiteTableAdapters.AccountsTableAdapter
        Dim ReportTable As New DataSetQueryActSumSQLite.AccountsDataTable

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.FillByTotalEachAct(ReportDataSet.Accounts, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Accounts
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "name = 'Accounts Summary-AT'", "")
            Else
                PreviewReport(ReportTable, "name = 'Accounts Summary No Pledges-AT'", "([NonDeductAmtTot] > '0.0' or [TitheAmtTot] > '0.0')")
            End If
        Else
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "name = 'Accounts Summary-Basic'", "")
            Else
                PreviewReport(ReportTable, "name = 'Accounts Summary No Pledges-Basic'", "([NonDeductAmtTot] > '0.0' or [TitheAmtTot] > '0.0')")
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Previews account details over the date range. No per-donor filter is applied, only the
    ''' amount condition when pledges are off.
    ''' </summary>
    Private Sub ButtonAccountsDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccountsDetails.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter
        Dim ReportTable As New DataSetQueryDonationsSQLite.TitherDataTable

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ReportTableAdapter.FillByActDetail(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        ReportTable = ReportDataSet.Tither
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "name = 'Accounts Details-AT'", "")
            Else
                PreviewReport(ReportTable, "name = 'Accounts Details No Pledges-AT'", "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0')")
            End If
        Else
            If garvanexFormDefaults.DefaultsR.Pledge = True Then
                PreviewReport(ReportTable, "name = 'Accounts Details-Basic'", "")
            Else
                PreviewReport(ReportTable, "name = 'Accounts Details No Pledges-Basic'", "([NonDeductAmt] > '0.0' or [TitheAmt] > '0.0')")
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Serves both the phone directory and the Avery labels buttons. The sender tells which
    ''' template to use.
    ''' </summary>
    Private Sub ButtonPhoneDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPhoneDirectory.Click, ButtonAveryLabels.Click
        Dim ReportDataSet As New DataSetQueryTitherOnlySQLite
        Dim ReportTableAdapter As New DataSetQueryTitherOnlySQLiteTableAdapters.TitherTableAdapter

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        ' The donors query takes no dates: every donor is listed, whatever the date range.
        ReportTableAdapter.Fill(ReportDataSet.Tither)
        If sender Is ButtonAveryLabels Then
            ' The labels template does not filter, so donors marked DontPrintLabel are dropped here.
            PreviewReport(ReportDataSet.Tither, "Name = 'Avery 5160 Labels'", "[DontPrintLabel] <> 'True'")
        Else
            PreviewReport(ReportDataSet.Tither, "Name = 'Phone Directory'", "")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Serves the deposit slip and the donor totals buttons. The sender picks both the fill query
    ''' and the template.
    ''' </summary>
    Private Sub ButtonDepositSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDepositSlip.Click, ButtonDonorTotalsJanDec.Click
        Dim ReportDataSet As New DataSetQueryDonationsSQLite
        Dim ReportTableAdapter As New DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ' Jan-Dec totals use their own query for the same date range. No amount condition is
        ' passed for them.
        If sender Is ButtonDonorTotalsJanDec Then
            ReportTableAdapter.FillByTotalJanThroughDec(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
            ' The Donations / Pledges choice beside the button picks the months' gifts or pledges.
            PreviewReport(ReportDataSet.Tither, IIf(RadioButtonPledges.Checked, "Name = 'Donor Totals Jan-Dec Pledges'", "Name = 'Donor Totals Jan-Dec'"), "")
        Else
            ReportTableAdapter.FillByDeposit(ReportDataSet.Tither, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
            ' Only money received goes on the slip: pledge-only rows are left out, as the template does.
            PreviewReport(ReportDataSet.Tither, "Name = 'Deposit Slip'", "([NonDeductAmtTot] > '0.0' or [TitheAmtTot] > '0.0')")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Previews the list of account names over the chosen date range.
    ''' </summary>
    Private Sub ButtonAccountNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccountNames.Click
        Dim ReportDataSet As New DataSetQueryActOnlySQLite
        Dim ReportTableAdapter As New DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter

        Cursor.Current = Cursors.WaitCursor

        ReportDataSet.EnforceConstraints = False
        ReportTableAdapter.ClearBeforeFill = True
        Me.DateEditEndDate.DateTime = SetTimeTo2359(Me.DateEditEndDate.DateTime)
        ' Only the accounts that hold gifts in the date range are listed.
        ReportTableAdapter.FillByAccountsOnly(ReportDataSet.Accounts, SetTimeToPrevDay(Me.DateEditStartDate.DateTime), Me.DateEditEndDate.DateTime)
        PreviewReport(ReportDataSet.Accounts, "Name = 'Account Names'", "")
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Asks for the first receipt serial number and stores the value one lower in
    ''' garvanexFormMain.LastSerialNum, the field shared with the main form.
    ''' </summary>
    Private Sub ButtonSetFirstSerNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetFirstSerNum.Click
        Dim SerialNumber As Long = 0
        ' The input box opens with 1 already filled in.
        Dim SerialNumberS As String = InputBox("Enter the first serial number:", "First Serial Number", 1)

        If IsNumeric(SerialNumberS) Then
            ' For example, entering 1001 stores 1000.
            SerialNumber = CInt(SerialNumberS)
        End If
        ' As in Custom Reports: the entered number is the next one a receipt uses, so one less is
        ' stored. Input that is not numeric stores -1.
        garvanexFormMain.LastSerialNum = SerialNumber - 1
    End Sub

End Class
