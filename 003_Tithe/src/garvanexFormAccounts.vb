''' <summary>
''' Lists accounts from a SQLite-backed dataset in a grid and lets the user add, edit, retype,
''' delete and reload them. The new, edit and change-type actions open modal dialogs and reload the
''' account table once the dialog closes. Deleting goes through the tithes form's table adapter by
''' AccountNum, then reloads both this form's Accounts table and that form's Tithes table. A
''' proportional layout helper records each named control's starting rectangle and font against the
''' form's starting client size, then rescales them from those records; the records and the control
''' list are filled in the same order so that index n refers to the same control in each.
''' </summary>
Public Class garvanexFormAccounts

    'Resize Form
    Public Function AllControls(ByVal frm As Form) As ArrayList
        ' Collects the form's named descendants depth-first, each named control followed by its
        ' own named children, by handing the form to AddContainerControls as the root.
        Dim ctrlContainer As Control
        Dim allControlsR As New ArrayList
        ctrlContainer = frm
        'Loop con ricorsiva
        AddContainerControls(ctrlContainer, allControlsR)

        Return allControlsR

    End Function
    ''' <summary>
    ''' Adds the form's direct children, whether named or not, to the named descendants found under
    ''' each of them. For a form holding one panel with two named buttons, the result is 1 + 2 = 3.
    ''' The list filled here is discarded and just the count is returned.
    ''' </summary>
    Public Function CountAllControls(ByVal frm As Form) As Integer
        Dim count As Integer
        count = frm.Controls.Count
        Dim allControlsR As New ArrayList
        Dim ctrlContainer As Control
        For Each ctrlContainer In frm.Controls
            count += AddContainerControls(ctrlContainer, allControlsR)
        Next
        Return count
    End Function
    ''' <summary>
    ''' Appends each named child to colControls before descending into it, and returns how many
    ''' controls were appended at this level and below. A child with an empty Name is neither added
    ''' nor searched, so its whole subtree is left out.
    ''' </summary>
    Public Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer

        Dim childControl As Control
        Dim count As Integer = 0
        For Each childControl In ctlContainer.Controls

            If Not childControl.Name.ToString = "" Then
                colControls.Add(childControl)
                count += AddContainerControls(childControl, colControls)
                count += 1
            End If
        Next
        Return count
    End Function

    ''' <summary>
    ''' AControlRect and AControlFont are parallel to AControls: entry n holds the original bounds
    ''' and font of the nth control returned by AllControls. Each starts with one element and is
    ''' resized when the form loads.
    ''' </summary>
    Dim AControlRect(0) As Rectangle
    Dim AControlFont(0) As System.Drawing.Font
    Dim AControls As New ArrayList
    ''' <summary>
    ''' BeginHeight and BeginWidth keep the client size captured at load, and every scaling ratio in
    ''' Form1_Resize is taken against them.
    ''' </summary>
    Dim BeginHeight As Single
    Dim BeginWidth As Single
    ''' <summary>
    ''' Multiplies the height-scaled font size; at 1 it leaves that scaling unchanged.
    ''' </summary>
    Dim FontSizePercent As Single = 1
    ''' <summary>
    ''' Multiplies first, divides in floating point, then rounds with CInt, which rounds .5 to the
    ''' nearest even number. A zero Denominator returns -1. For example, MulDiv(100, 600, 400) gives
    ''' 150.
    ''' </summary>
    Public Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        If Denominator = 0 Then Return -1
        Return CInt((Number * Numerator / Denominator))
    End Function
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs)
        AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)
        ' The upper bound is the count minus one, so each array ends up with CountAllControls
        ' elements.
        ReDim Preserve AControlRect(CountAllControls(Me) - 1)
        ReDim Preserve AControlFont(CountAllControls(Me) - 1)

        ' The baseline has to be taken here, before any resize changes the client size.
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width

        Dim n As Integer = 0
        Dim CTL As Control

        ' This walks controls in the same order as the list stored in AControls below, which keeps
        ' index n aligned with the arrays.
        For Each CTL In AllControls(Me)
            AControlRect(n).X = CTL.Location.X
            AControlRect(n).Y = CTL.Location.Y
            AControlRect(n).Width = CTL.Width
            AControlRect(n).Height = CTL.Height
            AControlFont(n) = CTL.Font
            n += 1
        Next

        AControls = AllControls(Me)
    End Sub

    Private Sub Form1_Resize(sender As System.Object, e As System.EventArgs)

        ' A minimized form reports a zero client size, and scaling against it would shrink every
        ' control to nothing.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Exit Sub

        Dim Height As Integer = Me.ClientSize.Height
        Dim Width As Integer = Me.ClientSize.Width

        Dim i As Integer = 0
        Dim cTL As Control
        Dim newSize As Single = 0
        For Each cTL In AControls
            ' This works out to original size × H/H0. A 9-point font with a starting height of 400
            ' and a current height of 600 gives 9 + 0.5 × 9 = 13.5.
            newSize = FontSizePercent * (AControlFont(i).Size + (((Height - BeginHeight) / BeginHeight)) * AControlFont(i).Size)
            ' A Tag of "1" keeps a control's position and size. A Tag of "2" moves the control but
            ' keeps its size. Neither tag gets its font rescaled.
            If cTL.Tag <> "1" Then
                ' Left and Width scale with width, Top and Height with height. A left of 50 at a
                ' starting width of 400 becomes 100 at a width of 800.
                cTL.Left = MulDiv(AControlRect(i).Left, Width, BeginWidth)
                cTL.Top = MulDiv(AControlRect(i).Top, Height, BeginHeight)
                If cTL.Tag <> "2" Then
                    cTL.Width = MulDiv(AControlRect(i).Width, Width, BeginWidth)
                    cTL.Height = MulDiv(AControlRect(i).Height, Height, BeginHeight)
                End If
            End If
            ' A font error is reported in a message box and the loop moves on to the next control.
            Try
                If cTL.Tag <> "1" And cTL.Tag <> "2" Then MyFunc.ResizeFont(cTL, newSize, AControlFont(i))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            ' The index advances for every control, tagged or not, so it stays in step with the
            ' arrays.
            i += 1
        Next
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub ButtonDeleteAct_Click(sender As Object, e As EventArgs)
        If GridView3.RowCount > 0 Then

            ' The prompt shows the focused row's AccountNum, which is also the key passed to
            ' DeleteAccount.
            If MsgBox("Delete account " + GridView3.GetFocusedRowCellValue("AccountNum") + "?", MsgBoxStyle.YesNo,
                      "Delete Aaccount?") = vbYes Then

                'delete the account
                garvanexFormTithes.TithesTableAdapterSQLite.DeleteAccount(GridView3.GetFocusedRowCellValue("AccountNum"))

                'refresh data
                DataSetAccountsSQLite.Accounts.Clear()
                Me.AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)

                'refresh the tithes
                garvanexFormTithes.DataSetTithesSQLite.Tithes.Clear()
                ' The Tithes table is cleared and then refilled, so rows belonging to the deleted
                ' account are not kept.
                garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
                garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
            End If
        Else
            MsgBox("No account to delete")
        End If
    End Sub

    Private Sub ButtonRefreshAct_Click(sender As Object, e As EventArgs)
        Dim FocusedAccountID As Long = 0
        Dim actFound As Boolean = False

        ' save the current row information
        If GridView3.RowCount > 0 Then
            ' The ID is kept as a value because Clear removes the row it came from.
            FocusedAccountID = GridView3.GetFocusedRowCellValue(colAccountID)
            actFound = True
        End If

        Me.DataSetAccountsSQLite.Clear()
        Me.AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)

        'find matching row and move the the binding source to that position
        If actFound Then
            ' Find matches on the AccountID value rather than the row index, so focus follows the
            ' account even if the reload changes the row order.
            AccountsBindingSource.Position = AccountsBindingSource.Find("AccountID", FocusedAccountID)
        End If

    End Sub

    Private Sub GridControlAccounts_DoubleClick(sender As Object, e As EventArgs) Handles GridControlAccounts.DoubleClick
        ' A double-click goes through the edit button, so both paths run the same edit logic.
        ButtonEditAccount.PerformClick()
    End Sub

    Private Sub ButtonNewAct_Click(sender As Object, e As EventArgs) Handles ButtonNewAct.Click
        Dim NewActForm As New garvanexFormNewActNum

        ' False opens garvanexFormNewActNum in new-account mode. The edit path sets True.
        NewActForm.ChangeAct = False
        ' ShowDialog blocks, so the Fill below runs only after the dialog has closed.
        NewActForm.ShowDialog()

        ' update the binding source 
        Try
            ' refresh the data
            AccountsTableAdapterSQLite.Fill(DataSetAccountsSQLite.Accounts)
        Catch ex As Exception
            ' Reload errors are shown to the user instead of propagating out of the click handler.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonEditAccount_Click(sender As Object, e As EventArgs) Handles ButtonEditAccount.Click
        Dim UpdateActForm As New garvanexFormNewActNum

        UpdateActForm.ChangeAct = True

        ' get the act name
        Dim AccountName As String = GridView3.GetFocusedRowCellValue(colAccountName)

        'see if the account is in the DB
        Dim actTable As New DataSetAccountsSQLite.AccountsDataTable
        ' The row is re-read by ID into a separate table to confirm the account still exists in
        ' the database. If no row comes back, the handler does nothing.
        AccountsTableAdapterSQLite.FillGetRowByAccountID(actTable, GridView3.GetFocusedRowCellValue(colAccountID))

        If actTable.Rows.Count > 0 Then
            ' Fields are prefilled only for an Unchanged or Modified current row. With any other
            ' row state the dialog still opens in edit mode, but with its fields unset.
            If Not IsNothing(MyFunc.GetCurrentRow(DataSetAccountsSQLite.Accounts, AccountsBindingSource)) Then
                If MyFunc.GetCurrentRow(DataSetAccountsSQLite.Accounts, AccountsBindingSource).RowState = DataRowState.Modified Or
                   MyFunc.GetCurrentRow(DataSetAccountsSQLite.Accounts, AccountsBindingSource).RowState = DataRowState.Unchanged Then
                    ' When a column value is Nothing, fixed defaults fill in: a placeholder name,
                    ' an empty note, and "Deductible" for the type.
                    If Not IsNothing(GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountNum"))) Then
                        UpdateActForm.OldNum = GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountNum")).ToString
                        UpdateActForm.ActID = GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountID"))
                        If Not IsNothing(GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountName"))) Then
                            UpdateActForm.ActName = GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountName")).ToString
                        Else
                            UpdateActForm.ActName = "Enter an Account Name"
                        End If

                        If Not IsNothing(GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountNote"))) Then
                            UpdateActForm.ActNote = GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountNote")).ToString
                        Else
                            UpdateActForm.ActNote = ""
                        End If

                        If Not IsNothing(GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountType"))) Then
                            UpdateActForm.ActType = GridView3.GetFocusedRowCellValue(GridView3.Columns("AccountType")).ToString
                        Else
                            UpdateActForm.ActType = "Deductible"
                        End If

                    End If
                End If
                ' After the dialog closes, the refresh button reloads the table and refocuses the
                ' same AccountID.
                UpdateActForm.ShowDialog()

                ' update the binding source 
                ButtonRefreshAct.PerformClick()
            End If


        End If

    End Sub

    Private Sub ButtonDeleteAct_Click_1(sender As Object, e As EventArgs) Handles ButtonDeleteAct.Click

        If GridView3.RowCount > 0 Then

            ' The account is deleted by AccountNum, and the donations given to it go with it. The
            ' Tithes table on garvanexFormTithes is then reloaded so its grid does not show donations
            ' that are gone.
            If MsgBox("Delete account " + GridView3.GetFocusedRowCellValue("AccountNum") + " and all donations given to this account?", MsgBoxStyle.YesNo,
                      "Delete Aaccount?") = vbYes Then

                'delete the account
                garvanexFormTithes.TithesTableAdapterSQLite.DeleteAccount(GridView3.GetFocusedRowCellValue("AccountNum"))

                'refresh data
                DataSetAccountsSQLite.Accounts.Clear()
                ' The Accounts table is cleared before Fill, so removed rows do not linger beside
                ' the reloaded ones.
                Me.AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)

                'refresh the tithes
                garvanexFormTithes.DataSetTithesSQLite.Tithes.Clear()
                ' This Fill runs on garvanexFormTithes's default instance, whose grid is the one shown
                ' if that form is open.
                garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
                ' The binding source is passed in so the tithes form can rebind its view to the
                ' reloaded table.
                garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
            End If
        Else
            MsgBox("No account to delete")
        End If
    End Sub

    Private Sub ButtonChangeAccountType_Click(sender As Object, e As EventArgs) Handles ButtonChangeAccountType.Click

        Dim ChangeTypeForm As New garvanexFormChgActType

        ' The focused-row reads below need at least one account to be present.
        If AccountsBindingSource.Count > 0 Then
            If Not IsNothing(MyFunc.GetCurrentRow(DataSetAccountsSQLite.Accounts, AccountsBindingSource)) Then
                'assign parameters
                ChangeTypeForm.AccountNum = GridView3.GetFocusedRowCellValue("AccountNum")
                ' These values come from the focused grid row and are handed to the dialog before
                ' it is shown.
                ChangeTypeForm.AccountType = GridView3.GetFocusedRowCellValue("AccountType")
                ChangeTypeForm.ShowDialog()

                ' update the act binding source 
                ButtonRefreshAct.PerformClick()
            End If
        End If

    End Sub

    Private Sub ButtonRefreshAct_Click_1(sender As Object, e As EventArgs) Handles ButtonRefreshAct.Click

        Dim FocusedAccountID As Long = 0
        Dim actFound As Boolean = False

        ' save the current row information
        If GridView3.RowCount > 0 Then
            ' The value is stored as a Long, which is also the type passed to Find below.
            FocusedAccountID = GridView3.GetFocusedRowCellValue(colAccountID)
            actFound = True
        End If

        ' The focused AccountID has to be read before Clear empties the rows, or there is no row
        ' left to refocus.
        Me.DataSetAccountsSQLite.Clear()
        Me.AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)

        'find matching row and move the the binding source to that position
        If actFound Then
            ' Position is set on the binding source, and the grid bound to it follows that
            ' position.
            AccountsBindingSource.Position = AccountsBindingSource.Find("AccountID", FocusedAccountID)
        End If

    End Sub

    Private Sub garvanexFormAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Accounts are loaded before the column visibility is set.
        Me.AccountsTableAdapterSQLite.Fill(Me.DataSetAccountsSQLite.Accounts)

        'hide the deductible column if not being used
        If garvanexFormDefaults.DefaultsR.ActTypes Then
            ' The ActTypes setting switches the column and the button together, so an account's
            ' type can only be changed while the type is visible.
            GridView3.Columns("AccountType").Visible = True
            ButtonChangeAccountType.Visible = True
        Else
            'do not show the AccountType column
            GridView3.Columns("AccountType").Visible = False
            ButtonChangeAccountType.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Closing the form ends its grid and bindings; the tithes form is left untouched.
    ''' </summary>
    Private Sub ButtonExit_Click_1(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

End Class
