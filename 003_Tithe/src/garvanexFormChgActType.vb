''' <summary>
''' Lets the user switch one account between Deductible and Nondeductible, and scales the form's
''' controls and fonts when the window is resized. Callers set AccountNum and AccountType before
''' showing the form. Load uses them to fill the labels and decide whether the save button appears,
''' and it records each named control's starting bounds and font. Resize scales each control by
''' position against the starting client size. Save changes the type through the tithes table
''' adapter, reloads the accounts, reselects the account, refreshes the tithes and closes.
''' </summary>
Public Class garvanexFormChgActType
  ''' <summary>
  ''' Starting bounds and fonts, indexed in the same order as AControls; they begin with one slot
  ''' and are resized in Load.
  ''' </summary>
  Dim AControlRect() As Rectangle = New Rectangle(0) {}
  Dim AControlFont() As Font = New Font(0) {}
  Dim AControls As New ArrayList
  Dim BeginHeight As Single
  Dim BeginWidth As Single
  Dim FontSizePercent As Single = 1.0
  ''' <summary>
  ''' Both fields are read by Load and by the save button.
  ''' </summary>
  Public AccountNum As String = ""
  Public AccountType As String = ""

  Public Function AllControls(ByVal frm As Form) As ArrayList
    'This method returns all the controls on a form, 
    'including those nested in containers.
    Dim cols As New ArrayList
    AddContainerControls(frm, cols)
    Return cols
  End Function

  Public Function CountAllControls(ByVal frm As Form) As Integer
    'This function returns the number of controls on a form,
    'including those nested in containers.
    Dim iCount As Integer
    iCount = frm.Controls.Count
    Dim cols As New ArrayList
    Dim ctl As Control
    For Each ctl In frm.Controls
      iCount += AddContainerControls(ctl, cols)
    Next
    CountAllControls = iCount
  End Function

  ''' <summary>
  ''' Walks the tree depth first and adds each named control before its children. Unnamed controls
  ''' and everything inside them are skipped, and the return value counts the controls added.
  ''' </summary>
  Public Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
    'This recursive function returns the number of controls 
    'in the specified container control's collection.
    Dim i As Integer
    Dim ctl As Control
    For Each ctl In ctlContainer.Controls
      If ctl.Name.ToString = "" Then Continue For
      colControls.Add(ctl)
      i += AddContainerControls(ctl, colControls)
      i += 1
    Next
    AddContainerControls = i
  End Function

  Public Function MulDiv(ByVal Number As Integer, _
    ByVal Numerator As Integer, _
    ByVal Denominator As Integer) As Integer
    ' A zero denominator gives -1 instead of a division error.
    If Denominator = 0 Then
      Return -1
    Else
      ' "/" divides as floating point and CType rounds, so a left of 50 scaled from a width of 200
      ' to 300 gives 75.
      Return CType(Number * Numerator / Denominator, Integer)
    End If
  End Function

  Private Sub garvanexFormChgActType_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    'increase array to hold control info and font size
    Array.Resize(AControlRect, CountAllControls(Me))
    Array.Resize(AControlFont, CountAllControls(Me))
    'get inital form dimensions
    BeginHeight = ClientSize.Height
    BeginWidth = ClientSize.Width
    'capture control info
    Dim ct1 As Control
    Dim i As Integer = 0
    ' Resize pairs AControls(i) with these entries by position, which holds because both lists
    ' come from the same traversal.
    For Each ct1 In AllControls(Me)
      AControlRect(i).X = ct1.Location.X
      AControlRect(i).Y = ct1.Location.Y
      AControlRect(i).Width = ct1.Width
      AControlRect(i).Height = ct1.Height
      AControlFont(i) = ct1.Font
      i += 1
    Next ct1
    AControls = AllControls(Me)
    LabelOriginalType.Text = "Original Type is " & AccountType
    LabelAccountNumber.Text = "Account Number: " & AccountNum
    ' Only these two exact types show the button; any other value hides it.
    If AccountType = "Deductible" Then
      ButtonSave.Visible = True
      ButtonSave.Text = AccountNum & ": Change to Nondeductible"
      LabelNewType.Text = "New Type:  Nondeductible"
    ElseIf AccountType = "Nondeductible" Then
      ButtonSave.Visible = True
      LabelNewType.Text = "New Type:  Deductible"
      ButtonSave.Text = AccountNum & ": Change to Deductible"
    Else
      ButtonSave.Visible = False
      LabelNewType.Text = "New Type:  Cannot change"
    End If
  End Sub

  Private Sub garvanexFormChgActType_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
    Dim ctl As Control
    Dim i As Integer = 0
    Dim sglFontSize As Single = 0
    'Ignore error if minimizing.
    If (ClientSize.Width <= 0) Or (ClientSize.Height <= 0) Then
      Exit Sub
    End If
    Dim iHeight As Integer = ClientSize.Height
    Dim iWidth As Integer = ClientSize.Width
    For Each ctl In AControls
      ' Font size follows height only: a 10-point font with starting height 200 and new height 300
      ' becomes 10 + (100/200)*10 = 15.
      sglFontSize = FontSizePercent * (AControlFont(i).Size + ((iHeight - BeginHeight) / BeginHeight) * AControlFont(i).Size)
      ' Tag "1" keeps a control fixed in place and size, and tag "2" lets it move but keeps its
      ' size; neither tag gets its font scaled.
      If ctl.Tag <> "1" Then
        ctl.Left = MulDiv(AControlRect(i).Left, iWidth, CType(BeginWidth, Integer))
        ctl.Top = MulDiv(AControlRect(i).Top, iHeight, CType(BeginHeight, Integer))
        If ctl.Tag <> "2" Then
          ctl.Width = MulDiv(AControlRect(i).Width, iWidth, CType(BeginWidth, Integer))
          ctl.Height = MulDiv(AControlRect(i).Height, iHeight, CType(BeginHeight, Integer))
        End If
      End If
      ' A font error is shown to the user, and the loop goes on to the next control.
      Try
        If ctl.Tag <> "1" And ctl.Tag <> "2" Then
          MyFunc.ResizeFont(ctl, sglFontSize, AControlFont(i))
        End If
      Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Critical)
      End Try
      i += 1
    Next ctl
  End Sub

  Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
    Me.Close()
  End Sub

  'Change the account type
  Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
    Cursor.Current = Cursors.WaitCursor
    If AccountType = "Deductible" Or LabelOriginalType.Text = "Nondeduct" Then
      garvanexFormTithes.TithesTableAdapterSQLite.ChangeDeductibleToNonDeduct(AccountNum)
      garvanexFormAccounts.DataSetAccountsSQLite.Accounts.Clear()
      ' Refilling the accounts table shows the changed type, and the binding source is then moved
      ' back to this account.
      garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
      garvanexFormAccounts.AccountsBindingSource.Position = garvanexFormAccounts.AccountsBindingSource.Find("AccountNum", AccountNum)
      garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
      Cursor.Current = Cursors.Default
      Me.Close() 'Close this form.
    ElseIf AccountType = "Nondeductible" Then
      garvanexFormTithes.TithesTableAdapterSQLite.ChangeNonDeductToDeductible(AccountNum)
      garvanexFormAccounts.DataSetAccountsSQLite.Accounts.Clear()
      garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
      garvanexFormAccounts.AccountsBindingSource.Position = garvanexFormAccounts.AccountsBindingSource.Find("AccountNum", AccountNum)
      garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
      'Start over on this account
      Cursor.Current = Cursors.Default
      Me.Close() 'Close this form.
    Else
      Cursor.Current = Cursors.Default
      MsgBox("You cannot change the Account Type for this account.")
    End If

  End Sub

End Class
