''' <summary>
''' Edits the donation or pledge row that is focused in garvanexFormTithes.GridView2. Load fills the
''' Accounts table, records each named control's bounds and font against the starting client size so
''' Resize can scale them, and copies the row's values into the editors. Which amount editors are
''' enabled depends on which amounts are positive, and this later sets the form's mode. Activated
''' then sets the account once, and changing the account re-applies the editor rules by AccountType.
''' Save validates the amounts for that mode, writes through TithesTableAdapterSQLite.SaveChanges
''' with the row's TithesID, refreshes the grid and closes.
''' </summary>
Public Class garvanexFormEditDonation

#Region "Resizable controls"

    Dim AControlRect() As Rectangle = New Rectangle(0) {}
    Dim AControlFont() As System.Drawing.Font = New System.Drawing.Font(0) {}
    Dim AControls As New ArrayList
    Dim BeginHeight As Single
    Dim BeginWidth As Single
    Dim FontSizePercent As Single = 1.0

    Public Function AllControls(ByVal frm As Form) As ArrayList
        AllControls = New ArrayList
        AddContainerControls(frm, AllControls)
    End Function

    ''' <summary>
    ''' The total counts every direct child, named or not, plus the named descendants under each
    ''' one, so it is never less than the number of entries AllControls returns and the arrays sized
    ''' from it cannot overflow.
    ''' </summary>
    Public Function CountAllControls(ByVal frm As Form) As Integer
        Dim nTotal As Integer
        nTotal = frm.Controls.Count
        Dim AllContainers As New ArrayList
        For Each ctl As Control In frm.Controls
            nTotal = nTotal + AddContainerControls(ctl, AllContainers)
        Next
        Return nTotal
    End Function

    ''' <summary>
    ''' Walks depth-first and appends each named control before its own children, which fixes the
    ''' index order shared by the arrays. An unnamed control is skipped along with everything inside
    ''' it.
    ''' </summary>
    Public Function AddContainerControls(ctlContainer As Control, _
        colControls As ArrayList) As Integer
        Dim nTotal As Integer
        For Each ctl As Control In ctlContainer.Controls
            If ctl.Name <> "" Then
                colControls.Add(ctl)
                nTotal = nTotal + AddContainerControls(ctl, colControls)
                nTotal = nTotal + 1
            End If
        Next
        Return nTotal
    End Function

    ''' <summary>
    ''' The "/" divides in floating point and CType rounds to the nearest integer, so MulDiv(100,
    ''' 900, 600) gives 150. A zero denominator returns -1 instead of raising an error.
    ''' </summary>
    Public Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        If Denominator = 0 Then Return -1
        Return CType(Number * Numerator / Denominator, Integer)
    End Function

    Private Sub garvanexFormEditDonation_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' A minimized form reports a zero client size, and scaling against it would shrink every
        ' control to nothing.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Return
        Dim i As Integer = 0
        Dim NewSize As Single = 0
        Dim NewHeight As Integer = Me.ClientSize.Height
        Dim NewWidth As Integer = Me.ClientSize.Width
        For Each c As Control In AControls
            ' Works out to FontSizePercent times the original size times NewHeight/BeginHeight.
            ' For example, a 9 pt font with BeginHeight 400 and a new height of 600 becomes 9 +
            ' 0.5 × 9 = 13.5.
            NewSize = Me.FontSizePercent * (AControlFont(i).Size + _
            ((NewHeight - BeginHeight) / BeginHeight) * AControlFont(i).Size)
            ' A Tag of "1" leaves the control's geometry and font untouched. A Tag of "2" moves
            ' the control but keeps its size and font.
            If (c.Tag <> "1") Then
                ' Always scales from the bounds recorded at Load, not the current ones, so
                ' repeated resizes do not build up rounding drift.
                c.Left = MulDiv(AControlRect(i).Left, NewWidth, BeginWidth)
                c.Top = MulDiv(AControlRect(i).Top, NewHeight, BeginHeight)
                If (c.Tag <> "2") Then
                    c.Width = MulDiv(AControlRect(i).Width, NewWidth, BeginWidth)
                    c.Height = MulDiv(AControlRect(i).Height, NewHeight, BeginHeight)
                End If
            End If
            Try
                If (c.Tag <> "1") And _
                   (c.Tag <> "2") Then
                    MyFunc.ResizeFont(c, NewSize, AControlFont(i))
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            i = i + 1
        Next
    End Sub

#End Region

    Private Sub garvanexFormEditDonation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataSetQueryActOnlySQLite.Accounts.Clear()
        Me.AccountsTableAdapter.Fill(Me.DataSetQueryActOnlySQLite.Accounts)

        ' The arrays start with one slot and must be grown before the loop below writes into them.
        Array.Resize(AControlRect, CountAllControls(Me))
        Array.Resize(AControlFont, CountAllControls(Me))
        Dim i As Integer = 0
        Me.BeginHeight = Me.ClientSize.Height
        Me.BeginWidth = Me.ClientSize.Width
        ' Slot i must match the order of AllControls, because garvanexFormEditDonation_Resize walks
        ' AControls with the same index.
        For Each c As Control In AllControls(Me)
            With AControlRect(i)
                .X = c.Location.X
                .Y = c.Location.Y
            End With
            AControlRect(i).Width = c.Width
            AControlRect(i).Height = c.Height

            AControlFont(i) = c.Font
            i = i + 1
        Next
        ' This second AllControls call walks the same tree in the same order, so AControls(i)
        ' lines up with AControlRect(i) and AControlFont(i).
        AControls = AllControls(Me)

        'Fill in data
        AccountInitialized = False
        Me.Text = "Edit Donation"
        Me.TitheDeductibleCalcEdit.Value = 0D
        Me.NonDeductCalcEdit.Value = 0D
        Me.PledgeAmtCalcEdit.Value = 0D
        Me.TitheDeductibleCalcEdit.Enabled = False
        Me.NonDeductCalcEdit.Enabled = False
        Me.PledgeAmtCalcEdit.Enabled = False
        ' Checks the amounts in priority order: pledge first, then tithe, then non-deductible. For
        ' example, a row with PledgeAmt 0, TitheAmt 50 and NonDeductAmt 10 enables the tithe
        ' editor with 50 and the non-deductible editor with 10.
        If garvanexFormTithes.GridView2.GetFocusedRowCellValue("PledgeAmt") > 0.0# Then
            Me.PledgeAmtCalcEdit.Value = garvanexFormTithes.GridView2.GetFocusedRowCellValue("PledgeAmt")
            Me.PledgeAmtCalcEdit.Enabled = True
            Me.Text = "Edit Pledge"
        ElseIf garvanexFormTithes.GridView2.GetFocusedRowCellValue("TitheAmt") > 0.0# Then
            Me.TitheDeductibleCalcEdit.Value = garvanexFormTithes.GridView2.GetFocusedRowCellValue("TitheAmt")
            Me.TitheDeductibleCalcEdit.Enabled = True
            Me.Text = "Edit Donation"
            If garvanexFormTithes.GridView2.GetFocusedRowCellValue("NonDeductAmt") > 0.0# Then
                Me.NonDeductCalcEdit.Enabled = True
                Me.NonDeductCalcEdit.Value = garvanexFormTithes.GridView2.GetFocusedRowCellValue("NonDeductAmt")
            End If
        ElseIf garvanexFormTithes.GridView2.GetFocusedRowCellValue("NonDeductAmt") > 0.0# Then
            Me.NonDeductCalcEdit.Enabled = True
            Me.NonDeductCalcEdit.Value = garvanexFormTithes.GridView2.GetFocusedRowCellValue("NonDeductAmt")
        End If
        Me.TheDateDateEdit.EditValue = garvanexFormTithes.GridView2.GetFocusedRowCellValue("TheDate")
        Me.CheckNumTextEdit.EditValue = garvanexFormTithes.GridView2.GetFocusedRowCellValue("CheckNum")

        Me.NoteMemoEdit.Text = garvanexFormTithes.GridView2.GetFocusedRowCellValue("TithesNote")
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Dim FocusedTithesID As Long
        ' The row id is read before any validation, and SaveChanges uses it to identify which
        ' record to overwrite.
        FocusedTithesID = garvanexFormTithes.GridView2.GetFocusedRowCellValue("TithesID")

        Try
            ' With no date, the grid row's date is put back and the form stays open so the user
            ' can retry.
            If Me.TheDateDateEdit.DateTime = Date.MinValue Then
                'Missing date
                MsgBox("Enter a valid date.")
                Me.TheDateDateEdit.DateTime = garvanexFormTithes.GridView2.GetFocusedRowCellValue("TheDate")
                Exit Sub
            End If
            ' Pledge mode is decided by the editor's Enabled state, which is set at Load and
            ' preserved by LookUpEditAccount_EditValueChanged.
            If PledgeAmtCalcEdit.Enabled = True Then
               If Me.PledgeAmtCalcEdit.EditValue Is Nothing _
                OrElse Me.PledgeAmtCalcEdit.EditValue Is DBNull.Value _
                OrElse Me.PledgeAmtCalcEdit.EditValue <= 0D Then
                    'Is missing pledge amt, can't save
                    MsgBox("You must enter a pledge amount.")
                    Exit Sub
                Else
                    'Has pledge amt
                    garvanexFormTithes.TithesTableAdapterSQLite.SaveChanges(0.0D, Me.PledgeAmtCalcEdit.EditValue, 0.0D, Me.LookUpEditAccount.Text, Me.TheDateDateEdit.EditValue, Me.CheckNumTextEdit.EditValue, Me.NoteMemoEdit.Text, FocusedTithesID)
                End If
            Else
                    ' UCase makes the AccountType match case-insensitive. A quid-pro-quo account
                    ' must have both a deductible and a non-deductible amount greater than zero.
                    If UCase(Me.LookUpEditAccount.GetColumnValue("AccountType")) = "QUID PRO QUO" Then
                        If Me.NonDeductCalcEdit.EditValue Is Nothing _
                               OrElse Me.NonDeductCalcEdit.EditValue Is DBNull.Value _
                               OrElse Me.NonDeductCalcEdit.EditValue <= 0D Then
                            'No non deduct amt, can't save
                            MsgBox("You must enter a Non deductible amount for a Quid Pro Quo type.")
                            Exit Sub
                        End If
                        If Me.TitheDeductibleCalcEdit.EditValue Is Nothing _
                               OrElse Me.TitheDeductibleCalcEdit.EditValue Is DBNull.Value _
                               OrElse Me.TitheDeductibleCalcEdit.EditValue <= 0D Then
                            'No deduct amt, can't save
                            MsgBox("You must enter a Deductible amount for a Quid Pro Quo type.")
                            Exit Sub
                        End If
                        'Has both amts
                        garvanexFormTithes.TithesTableAdapterSQLite.SaveChanges(Me.TitheDeductibleCalcEdit.EditValue, 0.0D, Me.NonDeductCalcEdit.EditValue, Me.LookUpEditAccount.Text, Me.TheDateDateEdit.EditValue, Me.CheckNumTextEdit.EditValue, Me.NoteMemoEdit.Text, FocusedTithesID)
                    Else
                        If UCase(Me.LookUpEditAccount.GetColumnValue("AccountType")) = "NONDEDUCTIBLE" Then
                            If Me.NonDeductCalcEdit.EditValue Is Nothing _
                               OrElse Me.NonDeductCalcEdit.EditValue Is DBNull.Value _
                               OrElse Me.NonDeductCalcEdit.EditValue <= 0D Then
                                'No non deduct amt, can't save
                                MsgBox("You must enter a Non deductible amount.")
                                Exit Sub
                            End If
                            garvanexFormTithes.TithesTableAdapterSQLite.SaveChanges(0.0D, 0.0D, Me.NonDeductCalcEdit.EditValue, Me.LookUpEditAccount.Text, Me.TheDateDateEdit.EditValue, Me.CheckNumTextEdit.EditValue, Me.NoteMemoEdit.Text, FocusedTithesID)
                        Else
                            If Me.TitheDeductibleCalcEdit.EditValue Is Nothing _
                                OrElse Me.TitheDeductibleCalcEdit.EditValue Is DBNull.Value _
                                OrElse Me.TitheDeductibleCalcEdit.EditValue <= 0D Then
                                'No deduct amount, can't save
                                MsgBox("You must enter a Deductible amount.")
                                Exit Sub
                            End If
                            'Has deduct amt
                            garvanexFormTithes.TithesTableAdapterSQLite.SaveChanges(Me.TitheDeductibleCalcEdit.EditValue, 0.0D, 0.0D, Me.LookUpEditAccount.Text, Me.TheDateDateEdit.EditValue, Me.CheckNumTextEdit.EditValue, Me.NoteMemoEdit.Text, FocusedTithesID)
                        End If
                    End If
                End If
            ' The tithes grid is reloaded so it shows the saved values.
            garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
        Catch ex As Exception
            ' After a save error the message is shown and the form still closes. Validation
            ' failures, by contrast, use Exit Sub and leave the form open.
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub LookUpEditAccount_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEditAccount.EditValueChanged
        Try
            ' Once the form is in pledge mode, changing the account never switches it back to
            ' donation editing.
            If PledgeAmtCalcEdit.Enabled = True Then
                Me.NonDeductCalcEdit.Enabled = False
                Me.TitheDeductibleCalcEdit.Enabled = False
                Me.PledgeAmtCalcEdit.Enabled = True
            Else
                ' The account type alone decides the editors. Quid pro quo enables both amounts,
                ' nondeductible enables only the non-deductible amount, and any other type enables
                ' only the deductible amount.
                If UCase(Me.LookUpEditAccount.GetColumnValue("AccountType")) = "QUID PRO QUO" Then
                    Me.PledgeAmtCalcEdit.Enabled = False
                    Me.NonDeductCalcEdit.Enabled = True
                    Me.TitheDeductibleCalcEdit.Enabled = True
                Else
                    If UCase(Me.LookUpEditAccount.GetColumnValue("AccountType")) = "NONDEDUCTIBLE" Then
                        Me.PledgeAmtCalcEdit.Enabled = False
                        Me.NonDeductCalcEdit.Enabled = True
                        Me.TitheDeductibleCalcEdit.Enabled = False
                    Else
                        'Normal Deduct
                        Me.PledgeAmtCalcEdit.Enabled = False
                        Me.NonDeductCalcEdit.Enabled = False
                        Me.TitheDeductibleCalcEdit.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Set to False in Load and to True after the first activation, so the grid's account number is
    ''' applied only once per load.
    ''' </summary>
    Private AccountInitialized As Boolean = False

    Private Sub garvanexFormEditDonation_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires again each time the form regains focus, so the account is set to
        ' the grid row's AccountNum only on the first activation after Load.
        If Not AccountInitialized Then
            ' Assigning Text fires LookUpEditAccount_EditValueChanged, which re-applies the editor
            ' rules for the row's account.
            Me.LookUpEditAccount.Text = garvanexFormTithes.GridView2.GetFocusedRowCellValue("AccountNum")
            AccountInitialized = True
        End If
        ' Runs on every activation, so the lookup's dropdown is closed each time the form regains
        ' focus.
        Me.LookUpEditAccount.ClosePopup()
    End Sub

End Class
