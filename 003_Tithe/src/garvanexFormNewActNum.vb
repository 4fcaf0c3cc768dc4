''' <summary>
''' A dialog that either edits an existing account (when ChangeAct is set) or adds a new one, then
''' reloads the account and tithe tables on the accounts and tithes forms so their grids show the
''' result. Callers fill ChangeAct, OldNum, ActID, ActName, ActNote and ActType before the form
''' loads, and Load copies them into the controls. The process button picks one of four paths: merge
''' into an existing account of the same type, reject a clash with an account of a different type,
''' save an edit, or insert. SaveIt records whether a save went through. If the form closes without
''' one, the pending grid row on the accounts form is cancelled and the tithes form's new-row flag
''' is cleared.
''' </summary>
Public Class garvanexFormNewActNum
    Public ChangeAct As Boolean = False
    Public OldNum As String = ""
    Public ActID As Long = 0
    Public ActName As String = ""
    Public ActNote As String = ""
    Public ActType As String = ""
    ''' <summary>
    ''' Declared without a type, so it is an Object holding a Boolean. It is set True only on the
    ''' merge, edit and insert paths, and FormClosing reads it.
    ''' </summary>
    Dim SaveIt = False


    Private Sub ButtonExit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonProcessNewActNum_Click(sender As System.Object, e As System.EventArgs) Handles ButtonProcessNewActNum.Click

        Dim Super As String = ""
        Dim Supeq As String = ""
        ' A blank number closes the dialog without saving, so FormClosing cancels the pending row.
        If Trim(TextBoxNewActNum.Text) = "" Then
            Me.Close()
            Exit Sub
        End If
        ' A clash exists only when the number changed and the new number is already in the
        ' accounts binding source. Because this is And, not AndAlso, Find still runs when the
        ' number is unchanged. For example, OldNum "100" with text "100" takes the Else branch and
        ' is saved as a plain edit.
        If OldNum <> Trim(TextBoxNewActNum.Text) And _
        garvanexFormAccounts.AccountsBindingSource.Find("AccountNum", Trim(TextBoxNewActNum.Text)) >= 0 Then
            Try
                Super = garvanexFormAccounts.AccountsTableAdapterSQLite.GetAccountType(OldNum)
                Supeq = garvanexFormAccounts.AccountsTableAdapterSQLite.GetAccountType(Trim(TextBoxNewActNum.Text))
                ' Accounts can be merged only when GetAccountType returns the same type for both
                ' numbers.
                If Super = Supeq Then
                    If MsgBox("This account already exists.  Do you want to Merge account " & OldNum &
                    " into account " & Trim(TextBoxNewActNum.Text), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If MsgBox("Are you sure?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            ' The surviving (new) number is passed first and the number being
                            ' merged away second.
                            garvanexFormTithes.TithesTableAdapterSQLite.MergeAccounts(Trim(TextBoxNewActNum.Text), OldNum)
                            garvanexFormAccounts.DataSetAccountsSQLite.Accounts.Clear()
                            garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
                            garvanexFormTithes.DataSetTithesSQLite.Tithes.Clear()
                            garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
                            garvanexFormAccounts.AccountsBindingSource.Position = garvanexFormAccounts.AccountsBindingSource.Find("AccountNum", Trim(TextBoxNewActNum.Text))
                            garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
                            Cursor.Current = Cursors.Default
                            Call RefreshData()
                            SaveIt = True
                            Me.Close()
                        End If
                        ' This is reached after a merge or after the second prompt is declined.
                        ' Declining the first prompt skips it, but nothing else runs and the
                        ' dialog stays open.
                        Exit Sub
                    End If
                Else
                    ' The types differ, so the dialog stays open with focus on the number for
                    ' another try.
                    MsgBox("This account already exists.")
                    TextBoxNewActNum.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Else
            Try
                If ChangeAct = True Then
                    Cursor.Current = Cursors.WaitCursor
                    ' The name and note are saved by ActID, with the name cut to 50 characters.
                    ' The number itself is changed only through ChangeAccountNum below, and only
                    ' when it differs from OldNum.
                    garvanexFormAccounts.AccountsTableAdapterSQLite.SaveChanges(ActID,
                                                    MyFunc.TrimMax(AccountNameTextEdit.Text, 50),
                                                    AccountNoteMemoEdit.Text)
                    If OldNum <> Trim(TextBoxNewActNum.Text) Then
                        garvanexFormTithes.TithesTableAdapterSQLite.ChangeAccountNum(MyFunc.TrimMax(TextBoxNewActNum.Text, 10), OldNum)
                    End If


                    ' The tables are cleared before Fill so reloaded rows replace the old ones
                    ' rather than adding to them. The accounts position is then moved to the
                    ' edited number.
                    garvanexFormAccounts.DataSetAccountsSQLite.Accounts.Clear()
                    garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
                    garvanexFormTithes.DataSetTithesSQLite.Tithes.Clear()
                    garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
                    garvanexFormAccounts.AccountsBindingSource.Position = garvanexFormAccounts.AccountsBindingSource.Find("AccountNum", Trim(TextBoxNewActNum.Text))
                    garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
                    Cursor.Current = Cursors.Default
                Else
                    Dim newid As Long = 0
                    ' "Deductible" is used when account types are switched off in the defaults or
                    ' when no type is selected.
                    Dim newtype As String = "Deductible"
                    If garvanexFormDefaults.DefaultsR.ActTypes Then
                        If ComboBoxAccountType.SelectedItem Is Nothing OrElse String.IsNullOrEmpty(ComboBoxAccountType.SelectedItem.ToString) Then
                            newtype = "Deductible"
                        Else
                            newtype = ComboBoxAccountType.SelectedItem.ToString
                        End If
                    End If
                    ' The number is cut to 10 characters and the name to 50, while the note is
                    ' only trimmed. Only a result of zero or more is treated as a usable ID.
                    newid = garvanexFormAccounts.AccountsTableAdapterSQLite.InsertQuery(MyFunc.TrimMax(TextBoxNewActNum.Text, 10),
                                                                MyFunc.TrimMax(AccountNameTextEdit.Text, 50),
                                                                newtype,
                                                                Trim(AccountNoteMemoEdit.Text))

                    If newid >= 0 Then
                        Dim rowh As Integer = 0
                        garvanexFormAccounts.DataSetAccountsSQLite.Accounts.Clear()
                        garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
                        ' Find returns the data-source index, and GetRowHandle turns it into a
                        ' grid handle so the grid focuses the inserted row.
                        rowh = garvanexFormAccounts.GridView3.GetRowHandle(garvanexFormAccounts.AccountsBindingSource.Find("AccountID", newid))
                        garvanexFormAccounts.GridView3.FocusedRowHandle = rowh
                    End If
                End If

                ' Both the edit and insert paths reach this line, including an insert whose ID was
                ' negative.
                SaveIt = True
                Me.Close()
            Catch ex As Exception
                ' On failure SaveIt is left as it was and the dialog stays open, so the user can
                ' correct the input.
                Cursor.Current = Cursors.Default
                MsgBox("Error changing/adding new account number: " & ex.Message)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub garvanexFormNewActNum_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' No save happened, so the uncommitted grid row is dropped and the tithes form's new-row
        ' flag is cleared.
        If SaveIt = False Then
            garvanexFormAccounts.GridView3.CancelUpdateCurrentRow()
            garvanexFormTithes.TheAccountsRowIsNew = False
        End If
    End Sub

    Private Sub ButtonProcessNewActNum_Enter(sender As System.Object, e As System.EventArgs) Handles ButtonProcessNewActNum.Enter
        ' Reset each time the button gets focus, so a True value left from earlier does not count
        ' as a save.
        SaveIt = False
    End Sub

    Private Sub garvanexFormNewActNum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In edit mode the type appears only in the label, because the edit path never changes the
        ' type.
        If ChangeAct = True Then
            TextBoxNewActNum.Text = OldNum
            AccountNameTextEdit.Text = ActName
            ComboBoxAccountType.Visible = False
            LabelAccountType.Text = "Account Type:           " & ActType
            AccountNoteMemoEdit.Text = ActNote
            LabelNote.Visible = True
        Else
            LabelNote.Visible = False
            TextBoxNewActNum.Text = ""
            AccountNameTextEdit.Text = ""
            AccountNoteMemoEdit.Text = ""
            ' This matches the fallback type used by the insert path.
            ComboBoxAccountType.Text = "Deductible"
            If garvanexFormDefaults.DefaultsR.ActTypes Then
                ComboBoxAccountType.Visible = True
                LabelAccountType.Visible = True
            Else
                ComboBoxAccountType.Visible = False
                LabelAccountType.Visible = False
            End If
        End If
    End Sub

    Private Sub garvanexFormNewActNum_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focus returns to the number box on every activation, not only on first show.
        TextBoxNewActNum.Focus()
    End Sub

    Private Sub ComboBoxAccountType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAccountType.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Called only after a merge. It reloads the tither, accounts and tithes tables and refreshes
    ''' the bindings on the tithes form.
    ''' </summary>
    Private Sub RefreshData()
        garvanexFormTithes.TitherTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTitherSQLite.Tither)
        garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
        garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
        garvanexFormTithes.RefreshTithes(garvanexFormTithes.AccountsBindingSource)
        garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
        garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)

    End Sub

End Class
