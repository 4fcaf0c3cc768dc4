' Drives the main giving screen: it shows the selected giver's address and giving history, applies
' user option settings to colours and visible columns, and scales every control when the window
' resizes. Load captures each control's original bounds and font, and Resize later scales from
' those captured values by list index. Choosing a giver reloads that giver's tithe rows from
' SQLite. Activated rebuilds data or screen only when the main form has raised its refresh flags.
' The button handlers open other forms through their My.Forms default instances, so each button
' shows a single shared form.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Partial Public Class garvanexFormTithes
    Inherits System.Windows.Forms.Form

#Region "Class Variables"
#End Region

    ''' <summary>
    ''' Applies the current option settings to colours, column visibility, pledge controls and the
    ''' default search field, then clears the main form's screen-refresh flag so Activated does not
    ''' run it again until the flag is raised.
    ''' </summary>
    Private Sub RefreshScreen()
        'Datagrid Colors
        ButtonNewDonation.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.DonationBackColor)
        ButtonNewPledge.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.PledgeBackColor)
        LabelYTDGiven.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.DonationBackColor)
        LabelTotalGiven.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.DonationBackColor)
        LabelYTDNonDeduct.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.NondeductBackColor)
        LabelTotalNondeduct.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.NondeductBackColor)

        LabelYTDPledged.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.PledgeBackColor)
        LabelTotalPledged.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.PledgeBackColor)

        ' Grid format conditions 1 to 3 are recoloured by position, so their order in the grid
        ' designer must stay donation, pledge, non-deductible.
        GridView2.FormatConditions(1).Appearance.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.DonationBackColor)
        GridView2.FormatConditions(2).Appearance.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.PledgeBackColor)
        GridView2.FormatConditions(3).Appearance.BackColor = System.Drawing.Color.FromArgb(garvanexFormDefaults.DefaultsR.NondeductBackColor)

        ' Each option flag toggles a column both ways, so turning an option off after it was on
        ' hides the column again.
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            GridView2.Columns("NonDeductAmt").Visible = True
        Else
            GridView2.Columns("NonDeductAmt").Visible = False
        End If
        If garvanexFormDefaults.DefaultsR("TithesNotes") = True Then
            GridView2.Columns("TithesNote").Visible = True
        Else
            GridView2.Columns("TithesNote").Visible = False
        End If
        If garvanexFormDefaults.DefaultsR("CheckNumbers") = True Then
            GridView2.Columns("CheckNum").Visible = True
        Else
            GridView2.Columns("CheckNum").Visible = False
        End If
        If garvanexFormDefaults.DefaultsR.Pledge = True Then
            ButtonNewPledge.Visible = True
            ButtonNewPrePaidPledge.Visible = True
            GridView2.Columns("PledgeAmt").Visible = True
            RadioButtonDonations.Visible = True
            RadioButtonPledges.Visible = True
            LabelArrow.Visible = True

        Else
            ButtonNewPledge.Visible = False
            ButtonNewPrePaidPledge.Visible = False
            GridView2.Columns("PledgeAmt").Visible = False
            ' Donations is checked before the radio buttons are hidden, so the grid cannot be left
            ' filtered to pledges with no visible way back.
            RadioButtonDonations.Checked = True
            RadioButtonPledges.Visible = False
            RadioButtonDonations.Visible = False
            LabelArrow.Visible = False
        End If
        'Search by field
        If garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Envelope" Then
            RadioGroupFindBy.SelectedIndex = 0
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Zip" Then
            RadioGroupFindBy.SelectedIndex = 1
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Phone1" Then
            RadioGroupFindBy.SelectedIndex = 2
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Phone2" Then
            RadioGroupFindBy.SelectedIndex = 3
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Giver Type" Then
            RadioGroupFindBy.SelectedIndex = 4
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "Email" Then
            RadioGroupFindBy.SelectedIndex = 5
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "City" Then
            RadioGroupFindBy.SelectedIndex = 6
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "None" Then
            RadioGroupFindBy.SelectedIndex = 7
        ElseIf garvanexFormDefaults.DefaultsR.FindByZipEnvPh = "None. Hide Radio Buttons" Then
            RadioGroupFindBy.SelectedIndex = -1
        End If
        ' Resetting the flag here means callers only need to set it to true to request one more
        ' repaint of settings.
        My.Forms.garvanexFormMain.RefreshTheTithesScreen = False
    End Sub

    ''' <summary>
    ''' Removes every row from the Tithes table on its own connection; the Accounts table is left as
    ''' it is.
    ''' </summary>
    Public Sub SQLiteDeleteAllTithes()
        Using conn As New SQLiteConnection
            conn.ConnectionString = My.Settings.TitheConnectionStringSQLite
            conn.Open()
            Using cmd As SQLiteCommand = conn.CreateCommand
                cmd.CommandText = "DELETE FROM [Tithes];"
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Deletes an account's tithe rows and then the account row itself in a single command text.
    ''' </summary>
    Public Sub SQLiteDeleteAccount(ByVal Act As String)
        Using conn As New SQLiteConnection
            conn.ConnectionString = My.Settings.TitheConnectionStringSQLite
            conn.Open()
            Using cmd As SQLiteCommand = conn.CreateCommand

                ' One parameter is bound once and referenced by both DELETE statements.
                cmd.Parameters.AddWithValue("@AccountNum", Act)
                ' The BEGIN and END TRANSACTION pair makes the two deletes commit together, with
                ' the tithes removed before the account.
                cmd.CommandText = "BEGIN TRANSACTION; DELETE FROM Tithes WHERE " & _
                                  "(ACCOUNTNUM = @AccountNum); DELETE FROM Accounts " & _
                                  "WHERE (ACCOUNTNUM = @AccountNum);END TRANSACTION;"

                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Attached in Load to the Tither table's RowChanging and RowDeleting events; the body takes no
    ''' action.
    ''' </summary>
    Private Sub DataRowChanging(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

    End Sub
    ''' <summary>
    ''' Attached in Load to ColumnChanging on both the Tither and Tithes tables; the body takes no
    ''' action.
    ''' </summary>
    Private Sub DataColChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)

    End Sub
    Private Sub DataColChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)

    End Sub

    ''' <summary>
    ''' Runs whenever the selected giver changes: it caches the row in TitherR, rebuilds the address
    ''' label and reloads that giver's tithes, so the tithe grid always follows the giver list.
    ''' </summary>
    Private Sub TitherBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitherBindingSource.PositionChanged
        Try
            ' Treats the binding position directly as a row index of the Tither table, and accepts
            ' it only inside the row count; with 5 rows, position 4 passes (4 + 1 <= 5) and
            ' position 5 sets TitherR to Nothing.
            If TitherBindingSource.Position >= 0 And TitherBindingSource.Position + 1 <= DataSetTitherSQLite.Tither.Count Then
                TitherR = DataSetTitherSQLite.Tither.Rows(TitherBindingSource.Position)
            Else
                TitherR = Nothing
            End If
            ' The label is cleared first so an out-of-range position leaves it blank rather than
            ' showing the previous giver.
            RichTextBoxAddressLabel.Text = ""
            If TitherBindingSource.Position >= 0 Then
                If Not IsNothing(TitherR) Then
                    RichTextBoxAddressLabel.Text = RevName(TitherR.LabelName)
                    ' Rows in any state other than Modified or Unchanged, such as a newly added
                    ' row, show only the name and keep whatever tithe rows were already loaded.
                    If (TitherR.RowState = DataRowState.Modified) Or (TitherR.RowState = DataRowState.Unchanged) Then
                        RichTextBoxAddressLabel.Text = RevName(TitherR.LabelName) + vbCrLf + _
                                                       IIf(Trim(TitherR.MiscInfo) = "", "", TitherR.MiscInfo & vbCrLf) + _
                                                       TitherR.Address + vbCrLf + TitherR.City + " " + TitherR.State + " " + TitherR.Zip + vbCrLf + _
                                                       TitherR.Country + vbCrLf + _
                                                       TitherR.Phone1Name + ": " + TitherR.Phone1 + vbCrLf + _
                                                       TitherR.Phone2Name + ": " + TitherR.Phone2 + vbCrLf + _
                                                       TitherR.Email
                        ' With pledges turned off, the NoPledges fill variant is used so pledge
                        ' rows are not loaded into the grid.
                        If garvanexFormDefaults.DefaultsR.Pledge = True Then
                            Me.TithesTableAdapterSQLite.FillByTitherID(Me.DataSetTithesSQLite.Tithes, TitherR.TitherID)
                        Else
                            Me.TithesTableAdapterSQLite.FillByTitherIDNoPledges(Me.DataSetTithesSQLite.Tithes, TitherR.TitherID)
                        End If
                    End If
                End If
            End If

            ' Stats visibility is reapplied on every move, even when no giver is selected.
            DisplayStats(garvanexFormDefaults.DefaultsR.TitheStats)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Keeps TithesR pointing at the focused tithe row with the same range check as the giver list;
    ''' any error is swallowed and TithesR keeps its last value.
    ''' </summary>
    Private Sub TithesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TithesBindingSource.PositionChanged
        Try
            If TithesBindingSource.Position >= 0 And TithesBindingSource.Position + 1 <= DataSetTithesSQLite.Tithes.Count Then
                TithesR = DataSetTithesSQLite.Tithes.Rows(TithesBindingSource.Position)
            Else
                TithesR = Nothing
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Loads data, records every control's original layout for scaling, hooks the table events,
    ''' restores the saved window position and size, and finally applies option settings.
    ''' </summary>
    Private Sub garvanexFormTithes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshData()
        ' Both arrays are sized to the control count before the loop fills them by index; Resize
        ' relies on AControls listing the controls in this same order.
        ReDim Preserve AControlRect(CountAllControls(Me) - 1)
        ReDim Preserve AControlFont(CountAllControls(Me) - 1)

        ' The client size at load is the baseline every later scale is measured against.
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width
        Dim x As Integer = 0
        For Each Ctl As Control In AllControls(Me)
            AControlRect(x).X = Ctl.Location.X
            AControlRect(x).Y = Ctl.Location.Y
            AControlRect(x).Width = Ctl.Width
            AControlRect(x).Height = Ctl.Height
            AControlFont(x) = Ctl.Font
            x += 1
        Next Ctl
        ' The control list is captured once here, so controls added after Load are never scaled.
        AControls = AllControls(Me)

        AddHandler Me.DataSetTitherSQLite.Tither.RowChanging,
            AddressOf DataRowChanging

        AddHandler Me.DataSetTitherSQLite.Tither.ColumnChanging,
          AddressOf DataColChanging

        AddHandler Me.DataSetTithesSQLite.Tithes.ColumnChanging,
        AddressOf DataColChanging

        AddHandler Me.DataSetTitherSQLite.Tither.ColumnChanged,
        AddressOf DataColChanged

        AddHandler Me.DataSetTitherSQLite.Tither.RowDeleting,
        AddressOf DataRowChanging

        ' An empty saved point means no position has been saved yet, so the form is centred
        ' instead.
        If My.Settings.garvanexFormTithesLocation = System.Drawing.Point.Empty Then
            Me.StartPosition = FormStartPosition.CenterScreen
        Else
            Me.Location = My.Settings.garvanexFormTithesLocation
        End If

        If My.Settings.garvanexFormTithesSize <> System.Drawing.Size.Empty Then
            Me.Size = My.Settings.garvanexFormTithesSize
        End If
        RefreshScreen()

        ' A zeroed location tells the new-donation handlers to compute a fresh position on their
        ' next call.
        garvanexFormNewDonationLocation.X = 0
        garvanexFormNewDonationLocation.Y = 0
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Reloads data or settings only when the main form has flagged them as stale, then re-runs
    ''' scaling if the font size option changed, and always copies the shared date range.
    ''' </summary>
    Private Sub garvanexFormTithes_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If My.Forms.garvanexFormMain.RefreshTheTithesData Then
            RefreshData()
        End If
        If My.Forms.garvanexFormMain.RefreshTheTithesScreen Then
            RefreshScreen()
        End If

        If TithesFormFontSizeChanged Then
            ' Calling Resize directly applies the new font percentage without the user having to
            ' resize the window.
            garvanexFormTithes_Resize(Me, e)
            TithesFormFontSizeChanged = False
        End If

        DateEditStartDate.DateTime = My.Forms.garvanexFormMain.StartDate
        DateEditEndDate.DateTime = My.Forms.garvanexFormMain.EndDate

    End Sub
    ''' <summary>
    ''' Scales each recorded control from its load-time bounds and font to the current client size,
    ''' so repeated resizes never accumulate rounding drift.
    ''' </summary>
    Private Sub garvanexFormTithes_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim index As Integer = 0
        Dim ctl As Control
        Dim yScale As Integer
        Dim xScale As Integer
        Dim FontSetting As Single = 0.0
        Dim FontShrink As Single = 0.0

        ' A minimized window reports zero client size; returning here avoids dividing by zero
        ' below.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then
            Exit Sub
        End If

        yScale = Me.ClientSize.Height
        xScale = Me.ClientSize.Width

        ' Tall or maximized windows get a smaller font factor; at 800 wide, a height of 600 (ratio
        ' 0.75) shrinks nothing, 700 (0.875) shrinks 0.1 and 900 (1.125) shrinks 0.2.
        If ((yScale / xScale) > 0.9) Or Me.WindowState = FormWindowState.Maximized Then
            FontShrink = 0.2
        ElseIf ((yScale / xScale) > 0.8) Then
            FontShrink = 0.1
        Else
            FontShrink = 0.0
        End If
        For Each ctl In AControls
            ' The font grows with height only and is then multiplied by the adjusted percentage; a
            ' 10-point font with a baseline height of 500 and a current height of 600 gives 10 +
            ' 100/500*10 = 12, and with a percentage of 1.0 and a shrink of 0.1 that becomes 10.8.
            FontSetting = (My.Forms.garvanexFormMain.FontSizePercent - FontShrink) * (AControlFont(index).Size + (yScale - BeginHeight) / BeginHeight * AControlFont(index).Size)

            ' Tag "1" leaves a control completely untouched, while tag "2" moves it but keeps its
            ' size; neither gets a new font.
            If ctl.Tag <> "1" Then
                ' Each bound is passed with the current and load-time client size, in the same
                ' order for both axes.
                ctl.Left = MulDiv(AControlRect(index).Left, xScale, BeginWidth)
                ctl.Top = MulDiv(AControlRect(index).Top, yScale, BeginHeight)
                If ctl.Tag <> "2" Then
                    ctl.Width = MulDiv(AControlRect(index).Width, xScale, BeginWidth)
                    ctl.Height = MulDiv(AControlRect(index).Height, yScale, BeginHeight)
                End If
            End If
            ' A font failure on one control is reported, and the loop then goes on to the next
            ' control.
            Try
                If ctl.Tag <> "1" And ctl.Tag <> "2" Then
                    MyFunc.ResizeFont(ctl, FontSetting, AControlFont(index))
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            index += 1
        Next ctl
    End Sub

    ''' <summary>
    ''' Saves position and size for the next Load, then hides rather than closes, so the form
    ''' instance and its loaded data stay in place.
    ''' </summary>
    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Try
            My.Settings.garvanexFormTithesLocation = Me.Location
            My.Settings.garvanexFormTithesSize = Me.Size
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Opens the shared entry form in donation mode for the selected giver, first switching to the
    ''' tithes tab so the new row is visible.
    ''' </summary>
    Private Sub ButtonNewDonation_Click(sender As Object, e As EventArgs) Handles ButtonNewDonation.Click

        If TabControlTithes.SelectedTab.Name <> "TabPageTithes" Then
            TabControlTithes.SelectedTab = TabControlTithes.TabPages("TabPageTithes")
        End If

        Dim frmNewDonation As System.Windows.Forms.Form
        frmNewDonation = My.Forms.garvanexFormNewDonation
        ' With no givers in the list there is no current row to read, so the user is told and the
        ' form stays closed.
        If TitherBindingSource.Count > 0 Then
            My.Forms.garvanexFormNewDonation.LabelName = GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)("LabelName")
        Else
            MsgBox("First Add some Names")
            Exit Sub
        End If
        My.Forms.garvanexFormNewDonation.LabelName = GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)("LabelName")
        ' The mode text and the hidden pledge-conversion controls set up the entry form as a plain
        ' donation.
        My.Forms.garvanexFormNewDonation.PledgeDonationPPP = "Donation"
        My.Forms.garvanexFormNewDonation.LabelPledgeBecomesDonation.Visible = False
        My.Forms.garvanexFormNewDonation.DateEditBecomesDonation.Visible = False

        frmNewDonation.StartPosition = Windows.Forms.FormStartPosition.Manual
        ' A stored X of zero counts as unset, so the form is placed near this form's top-right and
        ' that spot is stored; later calls reuse the stored spot, including any set elsewhere.
        If garvanexFormNewDonationLocation.X = 0 Then
            garvanexFormNewDonationLocation.X = Location.X + Panel2.Width - frmNewDonation.Width
            garvanexFormNewDonationLocation.Y = Location.Y + RichTextBoxAddressLabel.Height
            frmNewDonation.Location = garvanexFormNewDonationLocation
        Else

            frmNewDonation.Location = garvanexFormNewDonationLocation
        End If
        frmNewDonation.Show()
        frmNewDonation.BringToFront()

    End Sub
    ''' <summary>
    ''' Same flow as the new-donation handler, but sets the entry form to pledge mode and does not
    ''' switch tabs.
    ''' </summary>
    Private Sub ButtonNewPledge_Click(sender As Object, e As EventArgs) Handles ButtonNewPledge.Click
        Dim frmNewDonation As System.Windows.Forms.Form
        frmNewDonation = My.Forms.garvanexFormNewDonation
        If TitherBindingSource.Count > 0 Then
            My.Forms.garvanexFormNewDonation.LabelName = GetCurrentRow(DataSetTitherSQLite.Tither, TitherBindingSource)("LabelName")
        Else
            MsgBox("First add some names")
            Exit Sub
        End If
        My.Forms.garvanexFormNewDonation.PledgeDonationPPP = "Pledge"
        My.Forms.garvanexFormNewDonation.LabelPledgeBecomesDonation.Visible = False
        My.Forms.garvanexFormNewDonation.DateEditBecomesDonation.Visible = False

        frmNewDonation.StartPosition = Windows.Forms.FormStartPosition.Manual
        If garvanexFormNewDonationLocation.X = 0 Then
            garvanexFormNewDonationLocation.X = Location.X + Panel2.Width - frmNewDonation.Width
            garvanexFormNewDonationLocation.Y = Location.Y + RichTextBoxAddressLabel.Height
            frmNewDonation.Location = garvanexFormNewDonationLocation
        Else
            frmNewDonation.Location = garvanexFormNewDonationLocation
        End If
        frmNewDonation.Show()
        frmNewDonation.BringToFront()
    End Sub


    ''' <summary>
    ''' Links a tithe row typed into the grid to the selected giver by writing that giver's TitherID
    ''' into it; any error is ignored and the row keeps whatever ID it had.
    ''' </summary>
    Private Sub GridView2_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GridView2.InitNewRow
        Try
            TitherR = DataSetTitherSQLite.Tither.Rows(TitherBindingSource.Position)
            GridView2.SetRowCellValue(GridView2.FocusedRowHandle, "TitherID", TitherR.TitherID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)

    End Sub
    Private Sub TitherBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TitherBindingSource.AddingNew
    End Sub

    ''' <summary>
    ''' Setting the column default, rather than one row, makes every row added through the binding
    ''' source take the current giver's TitherID until the next addition changes it.
    ''' </summary>
    Private Sub TithesBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TithesBindingSource.AddingNew
        Try
            TitherR = DataSetTitherSQLite.Tither.Rows(TitherBindingSource.Position)
            DataSetTithesSQLite.Tithes.Columns("TitherID").DefaultValue = TitherR.TitherID
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a mailing label without the phone and email lines, from the cached TitherR set when
    ''' the selection last changed.
    ''' </summary>
    Private Sub ButtonCopyToClipBoard_Click(sender As Object, e As EventArgs) Handles ButtonCopyToClipBoard.Click
        Try
            If TitherBindingSource.Count > 0 Then
                Dim ClipBoardString As String
                ClipBoardString = RevName(TitherR.LabelName) + vbCrLf +
                        IIf(TitherR.MiscInfo = "", "", TitherR.MiscInfo & vbCrLf) +
                        TitherR.Address + vbCrLf +
                        TitherR.City + " " + TitherR.State + " " + TitherR.Zip + vbCrLf +
                        TitherR.Country
                Clipboard.SetDataObject(ClipBoardString)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Pressing Enter in the giver grid acts as a shortcut for the new-donation button.
    ''' </summary>
    Private Sub GridControlTither_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GridControlTither.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Enter Or e.KeyCode = Keys.Return Then
            ButtonNewDonation_Click(Me, e)

        End If
    End Sub

    ''' <summary>
    ''' Show plus BringToFront on a default instance raises an already open form instead of creating
    ''' another one; the next three handlers work the same way.
    ''' </summary>
    Private Sub ButtonReports_Click(sender As Object, e As EventArgs) Handles ButtonReports.Click
        Dim frmReports As System.Windows.Forms.Form
        frmReports = My.Forms.garvanexFormReports
        frmReports.Show()
        frmReports.BringToFront()
    End Sub

    Private Sub ButtonAccounts_Click(sender As Object, e As EventArgs) Handles ButtonAccounts.Click
        Dim frmAccounts As System.Windows.Forms.Form
        frmAccounts = My.Forms.garvanexFormAccounts
        frmAccounts.Show()
        frmAccounts.BringToFront()
    End Sub

    Private Sub ButtonUtility_Click(sender As Object, e As EventArgs) Handles ButtonUtility.Click
        Dim frmUtility As System.Windows.Forms.Form
        frmUtility = My.Forms.garvanexFormUtility
        frmUtility.Show()
        frmUtility.BringToFront()
    End Sub

    Private Sub ButtonTips_Click(sender As Object, e As EventArgs) Handles ButtonTips.Click
        Dim frmTips As System.Windows.Forms.Form
        frmTips = My.Forms.garvanexFormTips
        frmTips.Show()
        frmTips.BringToFront()
    End Sub

    ''' <summary>
    ''' Sets every stats label to the requested visibility, then the option flags override: when the
    ''' non-deductible or pledge features are off, their labels stay hidden whatever Visible says.
    ''' </summary>
    Private Sub DisplayStats(ByVal Visible As Boolean)


        LabelTotalOfDonations.Visible = Visible
        LabelTotalOfNonDeduct.Visible = Visible
        LabelTotalDeduct.Visible = Visible
        LabelTotalNonDeductible.Visible = Visible
        LabelPledgedTotal.Visible = Visible
        LabelYTDGiven.Visible = Visible
        LabelTotalGiven.Visible = Visible
        LabelYTDNonDeduct.Visible = Visible
        LabelTotalNondeduct.Visible = Visible

        PanelStats.Visible = Visible

        ' This block must run after the general assignments above, because it overrides four of
        ' those labels.
        If garvanexFormDefaults.DefaultsR.ActTypes = True Then
            LabelTotalNonDeductible.Visible = Visible
            LabelTotalOfNonDeduct.Visible = Visible
            LabelYTDNonDeduct.Visible = Visible
            LabelTotalNondeduct.Visible = Visible
        Else
            LabelTotalNonDeductible.Visible = False
            LabelTotalOfNonDeduct.Visible = False
            LabelYTDNonDeduct.Visible = False
            LabelTotalNondeduct.Visible = False

        End If


        ' The pledge radio buttons are shown or hidden by the option alone, regardless of the
        ' stats setting, matching what RefreshScreen does.
        If garvanexFormDefaults.DefaultsR.Pledge = True Then
            LabelTotalOfPledges.Visible = Visible
            LabelYTDPledged.Visible = Visible
            LabelTotalPledged.Visible = Visible
            LabelPledgedTotal.Visible = Visible
            RadioButtonPledges.Visible = True
            RadioButtonDonations.Visible = True
            LabelArrow.Visible = True
        Else
            LabelTotalOfPledges.Visible = False
            LabelYTDPledged.Visible = False
            LabelTotalPledged.Visible = False
            LabelPledgedTotal.Visible = False
            RadioButtonDonations.Checked = True
            RadioButtonPledges.Visible = False
            RadioButtonDonations.Visible = False
            LabelArrow.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Opens the options form; changes made there reach this screen through the refresh flags
    ''' checked in Activated.
    ''' </summary>
    Private Sub ButtonOptions_Click(sender As Object, e As EventArgs) Handles ButtonOptions.Click
        Dim frmGARVANEXFormDefaults As System.Windows.Forms.Form
        frmGARVANEXFormDefaults = My.Forms.garvanexFormDefaults

        frmGARVANEXFormDefaults.Show()
        frmGARVANEXFormDefaults.BringToFront()

    End Sub

    Private Sub ComboBoxGiverType_Enter(sender As Object, e As EventArgs)


    End Sub

End Class
