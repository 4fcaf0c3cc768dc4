Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.Security

Partial Public Class garvanexFormReports
    Inherits System.Windows.Forms.Form

#Region "Errors, Concurrency Issues, GetRowData, Display Error"

    Private Function CreateMessage(ByVal cr As DataRow) As String
        ' create a message to display when a concurrency exception is 
        ' raised. display the original and modified rows in the database
        ' so the end-user can use the information to decide whether to 
        ' update the database
        Dim DatabaseRow As Data.DataRow
        ' The database copy is reread into TempReportsTable. That table is later merged back by
        ' ProcessDialogResultReports, so it must hold the fresh row when the user answers.
        DatabaseRow = GetCurrentRowInReportsDB(CType(cr, DataSetReportsSQLite.ReportsRow))

        ' Current shows the database copy and Proposed shows this user's unsaved values.
        Return "The row was changed and saved since you last refreshed the " & cr.Table.TableName & " table." & _
                    ControlChars.NewLine & ControlChars.NewLine & _
                    " Current: " & GetRowData(DatabaseRow, DataRowVersion.Default) & _
                    ControlChars.NewLine & "Proposed: " & GetRowData(cr, DataRowVersion.Current) & _
                    ControlChars.NewLine & ControlChars.NewLine & _
                    "Do you still want to update the database with the proposed value?"
    End Function

    Private Sub DataColChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    End Sub

#End Region

#Region "New Reports Form Routine Housekeeping"

    Private Sub ReportsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ReportsBindingSource.PositionChanged
        '**************************************************************************************************************
        'The position has changed on the selected grid in Step 1 detail records (next step)
        '**************************************************************************************************************
        Try
            AdminEdit = False
            'If a new record is being added this will return an error which will be caught
            If ReportsBindingSource.Position >= 0 And ReportsBindingSource.Position + 1 <= Me.DataSetReportsSQLite.Reports.Count Then
                ReportsR = CType(Me.DataSetReportsSQLite.Reports.Rows(ReportsBindingSource.Position), DataSetReportsSQLite.ReportsRow)
            End If
            ' Clearing LastSelGridView makes the next valid row rerun its view setup even if it
            ' uses the same grid view.
            If ReportsR Is Nothing OrElse ReportsR.RowState = DataRowState.Detached Then
                LastSelGridView = ""
                Exit Sub
            ElseIf ReportsR.RowState = DataRowState.Detached Then
                Exit Sub
            End If

            'Set the background color on the label so that it is evident whether the record is original
            'supplied from the factory or not.
            If Not String.IsNullOrEmpty(ReportsR.AllowEdit) Then
                If ReportsR.AllowEdit Then
                    LabelOriginal.BackColor = Color.FromArgb(192, 255, 192)
                    LabelOriginal.Text = "Changeable"
                Else
                    LabelOriginal.BackColor = Color.FromArgb(255, 255, 192)
                    LabelOriginal.Text = "Original"
                End If
            End If

            If Not String.IsNullOrEmpty(ReportsR.GridView) Then
                'If the current grid view is not the same as the last one then run the SetViewCode
                If LastSelGridView <> ReportsR.GridView Then
                    SetViewReportGetData("SetView")
                    ' After a new view is set, its data has not been fetched yet. The button below
                    ' is then skinned "Blue" to show that data still needs loading.
                    DataIsThere = False
                End If

                If DataIsThere Then
                    SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("DevExpress Style")
                Else
                    SimpleButtonGetTheData.LookAndFeel.SetSkinStyle("Blue")
                End If

                'Set the last selected grid view to the current grid view
                LastSelGridView = ReportsR.GridView
            Else
                LastSelGridView = ""
            End If
        Catch ex As Exception
            'Do nothing because the current row does not have a row yet
        End Try
    End Sub

    Private Function GetCurrentRowInReportsDB(ByVal RowWithError As DataSetReportsSQLite.ReportsRow) As DataSetReportsSQLite.ReportsRow
        'Get the existing row in the database along with the row that is being passed
        'The current record might have been modified or even deleted.
        ReportsTableAdapterSQLite.FillByReportID(TempReportsTable, RowWithError.ReportID)
        ' If the row was deleted in the database, no row is found and Nothing is returned.
        GetCurrentRowInReportsDB = TempReportsTable.FindByReportID(RowWithError.ReportID)
    End Function

    Private Function GetRowData(ByVal custRow As Data.DataRow, ByVal RowVersion As Data.DataRowVersion) As String
        ' return the contents of a DataRow as a space-separated 
        ' list of values
        Dim rowString As String
        rowString = ""
        Try
            Dim i As Integer
            For i = 0 To custRow.ItemArray.Length - 1
                rowString &= custRow(i, RowVersion).ToString & " "
            Next
            Return rowString
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return rowString
    End Function

    Private Sub ProcessDialogResultReports(ByVal response As DialogResult)
        Select Case response
            Case Windows.Forms.DialogResult.Yes
                'The current values should overwrite the database 
                Me.DataSetReportsSQLite.Reports.Merge(TempReportsTable, True)
                UpdateReportsDatabase()
            Case Windows.Forms.DialogResult.No
                'The current values should remain in the database 
                Me.DataSetReportsSQLite.Reports.Merge(TempReportsTable)
                UpdateReportsDatabase()
            Case Windows.Forms.DialogResult.Cancel
                'Don't change anything
                MsgBox("Update cancelled")
        End Select
    End Sub

#End Region

#Region "Reports Update Files"
    Private Sub UpdateReportsDatabase()
        'Update the database when one of the navigators are clicked on
        ExecuteSetViewCode = False          'Temporarily disable the next record code

        Try
            If ReportsBindingSource Is Nothing Then Exit Sub
            ' This stays 0 when no current row can be read. The position is then left wherever the
            ' refresh put it.
            Dim CurrentReportID As Long = 0
            MyFunc.ForceRowUpdate(ReportsBindingSource)
            Try
                CurrentReportID = CType(MyFunc.GetCurrentRow(DataSetReportsSQLite.Reports, ReportsBindingSource)("ReportID"), Long)
            Catch ex As Exception
                CurrentReportID = 0
            End Try
            Try
                Me.ReportsTableAdapterSQLite.Update(Me.DataSetReportsSQLite.Reports)   'This does the actual update to the database
                RefreshReports(ReportsBindingSource)
            Catch ex As Exception When Not TypeOf ex Is DBConcurrencyException
                MsgBox(ex.Message)
            End Try
            If CurrentReportID > 0 Then
                ' Refreshing refills the table, so the same report is found again by ReportID
                ' rather than by its old position.
                ReportsBindingSource.Position = ReportsBindingSource.Find("ReportID", CurrentReportID)
            End If
            TheReportsRowIsNew = False
        Catch DBex As DBConcurrencyException
            Dim dialogResult As DialogResult = MessageBox.Show(CreateMessage(CType(DBex.Row, DataSetReportsSQLite.ReportsRow)), "Concurrency Exception", MessageBoxButtons.YesNoCancel)
            ProcessDialogResultReports(dialogResult)
        Catch ex As Exception
            MsgBox("An error occurred while attempting to update the Reports Table.")
            ExecuteSetViewCode = True           'Turn it back on just in case an error occurred
        End Try
        ExecuteSetViewCode = True       'Turn it back on
    End Sub
#End Region

#Region "Reports Form Activated, Closing, Load, Font Resize and random Click Events"


    Private Sub garvanexFormReports_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires after Load and on every return to this window, so the dates always
        ' follow the main form's current range.
        DateEditStartDate.DateTime = garvanexFormMain.StartDate
        DateEditEndDate.DateTime = garvanexFormMain.EndDate
        If garvanexFormMain.UpdateReportsFlg = True Then
            Try
                ' The flag is cleared first, so a failure in the file cleanup below does not
                ' repeat on every activation.
                garvanexFormMain.UpdateReportsFlg = False
                ' The flag file matching the open database folder, DATA1 or DATA2, is removed once
                ' the reports have been updated.
                If garvanexFormMain.DBDir.ToUpper.Contains("DATA1") AndAlso FileIO.FileSystem.FileExists(garvanexFormMain.TempDir & "\Update1.flg") Then
                    File.Delete(garvanexFormMain.TempDir & "\Update1.flg")
                End If
                If garvanexFormMain.DBDir.ToUpper.Contains("DATA2") AndAlso FileIO.FileSystem.FileExists(garvanexFormMain.TempDir & "\Update2.flg") Then
                    File.Delete(garvanexFormMain.TempDir & "\Update2.flg")
                End If
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                MsgBox(ex.Message)
            End Try
            ' Pending window messages are processed before the report update, which can take a
            ' while.
            Application.DoEvents()
            UpdateTheReports()
        End If
        MyFunc.EnableDisableEmail()
    End Sub

    Private Sub garvanexFormReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save user settings including the size and position of the window
        Try
            ' A minimized window reports a location and size that would restore badly, so the last
            ' normal values are kept.
            If Me.WindowState <> FormWindowState.Minimized Then
                My.Settings.garvanexFormReportsLocation = Me.Location
                My.Settings.garvanexFormReportsSize = Me.Size
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub garvanexFormReports_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The dates are taken from the main form before any focus change below: on Mono, Focus
        ' works during Load, and the date editors' Leave handlers copy their values back to it.
        DateEditStartDate.DateTime = garvanexFormMain.StartDate
        DateEditEndDate.DateTime = MyFunc.SetTimeTo2359(garvanexFormMain.EndDate)
        ' These query datasets are filled from SQLite queries. With constraints off, a fill whose
        ' rows break the dataset's keys or null rules does not raise a ConstraintException.
        Me.DataSetQueryDonationsSQLite.EnforceConstraints = False
        Me.DataSetQueryTitherOnlySQLite.EnforceConstraints = False
        Me.DataSetQueryActOnlySQLite.EnforceConstraints = False
        Me.DataSetQueryActSumSQLite.EnforceConstraints = False
        ' With ClearBeforeFill set, each fill replaces the table contents instead of appending to
        ' earlier results.
        TitherOnlyTableAdapterSQLite.ClearBeforeFill = True
        TitherOnlyTableAdapterSQLite.ClearBeforeFill = True
        TitherOnlyTableAdapterSQLite.ClearBeforeFill = True
        ActOnlyTableAdapterSQLite.ClearBeforeFill = True
        ActSumTableAdapterSQLite.ClearBeforeFill = True

        GridControlReports.Focus()
        If CheckBoxListAllReports.Checked = True Then
            ReportsTableAdapterSQLite.FillByType_Tithes(Me.DataSetReportsSQLite.Reports)
        Else
            If garvanexFormDefaults.DefaultsR.ActTypes = True Then
                ReportsTableAdapterSQLite.FillByBasicOrActTypes(Me.DataSetReportsSQLite.Reports, True)
            Else
                ReportsTableAdapterSQLite.FillByBasicOrActTypes(Me.DataSetReportsSQLite.Reports, False)
            End If
        End If

        ' Both arrays are indexed in step with the AllControls list, so their length must equal
        ' the count it returns.
        Array.Resize(AControlRect, MyFunc.CountAllControls(Me))
        Array.Resize(AControlFont, MyFunc.CountAllControls(Me))

        'Get the form's actual height and width
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width

        ' This snapshot is the baseline for every later resize. It holds the layout as designed,
        ' before the saved size below is applied.
        Dim ControlIndex As Integer = 0
        For Each C As Control In MyFunc.AllControls(Me)
            'For each control on the form, store where it is located on the form. Specifically the x and y coordinates (tlx, tly)
            'the width and height.
            AControlRect(ControlIndex).X = C.Location.X
            AControlRect(ControlIndex).Y = C.Location.Y
            AControlRect(ControlIndex).Width = C.Width
            AControlRect(ControlIndex).Height = C.Height
            AControlFont(ControlIndex) = C.Font
            ControlIndex += 1
        Next

        AControls = MyFunc.AllControls(Me)

        AddHandler Me.DataSetReportsSQLite.Reports.ColumnChanging, AddressOf Me.DataColChanging
        'The following is used to restore the form's last screen position
        ' A saved location of (0,0) is treated as never saved, so a window really closed at the
        ' top-left corner reopens centred.
        If My.Settings.garvanexFormReportsLocation = Point.Empty Then
            StartPosition = FormStartPosition.CenterScreen
        Else
            Location = My.Settings.garvanexFormReportsLocation
        End If
        'Restore the size as well
        If My.Settings.garvanexFormReportsSize <> System.Drawing.Size.Empty Then
            Size = My.Settings.garvanexFormReportsSize
        End If

        DataIsThere = False
        TabControlReports.SelectTab(TabPageCreateReport)
        ActiveControl = DateEditStartDate

    End Sub

    ''' <summary>
    ''' Rescales every control from the layout captured in Load, so AControls, AControlRect and
    ''' AControlFont must stay in the same order. Tag "1" controls keep their place, size and font.
    ''' Tag "2" controls move but keep their size and font.
    ''' </summary>
    Private Sub garvanexFormReports_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        'This subroutine resizes the form, fonts, sizes, and locations as the window is resized
        Dim FontSizePercentAdjust As Single = 0.0F
        ' A minimized window reports a zero client size, and the ratios and font sizes below would
        ' then be built from zero.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Exit Sub
        Dim ControlCount As Integer = 0
        Dim thecontrol As Control
        Dim NewFontSizePercent As Single = 0.0F
        Dim TheScaleH As Integer
        Dim TheScaleW As Integer
        TheScaleH = Me.ClientSize.Height
        TheScaleW = Me.ClientSize.Width
        ' Integer "/" gives a Double here. Taller windows, and every maximized window, get a
        ' larger reduction so text does not outgrow the narrower controls.
        If TheScaleH / TheScaleW > 1.1 Or WindowState = FormWindowState.Maximized Then
            FontSizePercentAdjust = 0.38F
        ElseIf TheScaleH / TheScaleW > 0.97 Then
            FontSizePercentAdjust = 0.25F
        ElseIf TheScaleH / TheScaleW > 0.83 Then
            FontSizePercentAdjust = 0.15F
        Else
            FontSizePercentAdjust = 0.0F
        End If
        For Each thecontrol In AControls
            ' This works out to the original size × (new height / starting height) ×
            ' (FontSizePercent − adjust). For example, an 8 pt font, a starting height of 400 now
            ' 600, FontSizePercent 1.0 and adjust 0.15 give 8 × 1.5 × 0.85 = 10.2 pt.
            NewFontSizePercent = (garvanexFormMain.FontSizePercent - FontSizePercentAdjust) * (AControlFont(ControlCount).Size + (TheScaleH - Me.BeginHeight) / Me.BeginHeight * AControlFont(ControlCount).Size)
            'On the Grid Control and Grid View set the location but not the Width or Height
            If thecontrol.Tag <> "1" Then
                thecontrol.Left = MyFunc.MulDiv(AControlRect(ControlCount).Left, TheScaleW, CInt(Me.BeginWidth))
                thecontrol.Top = MyFunc.MulDiv(AControlRect(ControlCount).Top, TheScaleH, CInt(Me.BeginHeight))
                If thecontrol.Tag <> "2" Then
                    'For all other controls except 1 and 2
                    thecontrol.Width = MyFunc.MulDiv(AControlRect(ControlCount).Width, TheScaleW, CInt(Me.BeginWidth))
                    thecontrol.Height = MyFunc.MulDiv(AControlRect(ControlCount).Height, TheScaleH, CInt(Me.BeginHeight))
                End If
            End If
            Try
                ' A zero or negative size makes New Font throw. It is caught per control so the
                ' remaining controls are still resized.
                If thecontrol.Tag <> "1" And thecontrol.Tag <> "2" Then MyFunc.ResizeFont(thecontrol, NewFontSizePercent, AControlFont(ControlCount))
            Catch exc As Exception
                MsgBox(exc.Message, MsgBoxStyle.Critical)
            End Try
            ControlCount += 1
        Next
    End Sub

#End Region

#Region "Not Used Routines"

    Private Sub BindingNavigatorReportsAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        TheReportsRowIsNew = True
    End Sub

    Private Sub GridViewReports_InitNewRow(ByVal sender As Object, ByVal e As InitNewRowEventArgs)
        Try
            If ReportsBindingSource.Position >= 0 And ReportsBindingSource.Position + 1 <= Me.DataSetReportsSQLite.Reports.Count Then
                ReportsR = CType(Me.DataSetReportsSQLite.Reports.Rows(ReportsBindingSource.Position), DataSetReportsSQLite.ReportsRow)
                GridViewReports.SetRowCellValue(GridViewReports.FocusedRowHandle, "ReportID", ReportsR.ReportID)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BindingNavigatorReports_RefreshItems(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridControlReports_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

#End Region

End Class
