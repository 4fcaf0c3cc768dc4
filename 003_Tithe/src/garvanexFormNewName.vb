''' <summary>
''' Collects a giver's name, address, phone, mailing-list and report flags, and either inserts them
''' as a new row or updates an existing one, chosen by whether the window title is "New Name" or
''' "Edit Name". Load snapshots every named control's bounds and font, and Resize scales them from
''' that snapshot. Save only sets flags and closes the form, so FormClosing calls AddNewData or
''' UpdateTheName. Both write through the table adapters on garvanexFormTithes, which is then
''' refreshed. The zip lookup goes through the shared City, State, Zip and ZipLookup fields, which
''' are filled while FormZip2City is open.
''' </summary>
Public Class garvanexFormNewName
    ''' <summary>
    ''' Shared so the zip lookup dialog can fill them; ButtonFind_Click clears them before each
    ''' lookup and copies them into the text boxes only when ZipLookup is True afterwards.
    ''' </summary>
    Public Shared City As String = ""
    Public Shared State As String = ""
    Public Shared Zip As String = ""
    ''' <summary>
    ''' Key of the row UpdateTheName overwrites; this form never sets it, so the caller must set it
    ''' before opening the form in edit mode.
    ''' </summary>
    Public Shared TitherID As Long = 0
    Public Shared ZipLookup As Boolean
    ''' <summary>
    ''' True once Save has accepted the entry, so FormClosing does not ask again whether to save the
    ''' new name.
    ''' </summary>
    Dim SaveName As Boolean = False
    ''' <summary>
    ''' Checked first in FormClosing; when it is True the record is written with no prompt.
    ''' </summary>
    Dim SaveBtnPressed As Object = False

    ''' <summary>
    ''' Returns every named control on the form in depth-first order, parents before their children.
    ''' Resize relies on this order matching the order the snapshot arrays were filled in.
    ''' </summary>
    Public Function AllControls(ByVal frm As Form) As ArrayList
        AllControls = New ArrayList
        AddContainerControls(frm, AllControls)

    End Function
    ''' <summary>
    ''' Sizes the snapshot arrays: the form's direct child count plus the named descendants below
    ''' each child. The list it fills is thrown away, and only the count is used.
    ''' </summary>
    Public Function CountAllControls(ByVal frm As Form) As Integer
        CountAllControls = frm.Controls.Count
        Dim ctlContainer As Control
        Dim colContainerControls As New ArrayList
        For Each ctlContainer In frm.Controls
            'The idea here is that once you add a container control to
            'the current control we need to loop thru them as well.
            CountAllControls = CountAllControls + AddContainerControls(ctlContainer, colContainerControls)
        Next ctlContainer
    End Function
    ''' <summary>
    ''' Adds each named child to colControls and then walks into it, returning how many controls
    ''' were added. An unnamed control is skipped together with everything inside it.
    ''' </summary>
    Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        'also known as a Recursive function. It calls itself after each 
        'new pass.

        Dim count As Integer = 0
        Dim ctlChild As Control
        For Each ctlChild In ctlContainer.Controls
            If ctlChild.Name <> "" Then
                colControls.Add(ctlChild)
                count = count + AddContainerControls(ctlChild, colControls)
                count = count + 1
            End If
        Next ctlChild
        AddContainerControls = count
    End Function
    ''' <summary>
    ''' Scales Number by Numerator/Denominator, returning -1 when Denominator is zero. For example,
    ''' a left of 100 with a width of 600 against a starting width of 400 gives 100*600/400 = 150.
    ''' </summary>
    Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer,
                    ByVal Denominator As Integer) As Integer
        If Denominator = 0 Then
            MulDiv = -1
        Else
            ' The quotient is a Double and is rounded to the nearest integer when it is stored in
            ' the Integer result.
            MulDiv = (Number * Numerator) / Denominator
        End If
    End Function

    ''' <summary>
    ''' AControlRect and AControlFont hold each control's starting bounds and font, at the same
    ''' index as the control in AControls.
    ''' </summary>
    Private AControlRect(0) As Rectangle
    Private AControlFont(0) As Font
    Private AControls As New ArrayList
    ''' <summary>
    ''' Client size captured in Load; every later resize scales against it, not against the previous
    ''' size.
    ''' </summary>
    Private BeginHeight As Single
    Private BeginWidth As Single
    ''' <summary>
    ''' Extra multiplier on every scaled font size; it stays at 1 unless changed here.
    ''' </summary>
    Private FontSizePercent As Single = 1
    Private Sub garvanexFormNewName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The count can exceed the number of named controls, so the arrays may have unused slots
        ' at the end; they only need to be large enough.
        Array.Resize(AControlRect, CountAllControls(Me))
        Array.Resize(AControlFont, CountAllControls(Me))

        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width

        Dim i As Integer = 0

        Dim ctl As Control
        ' Records each control's original position, size and font, in the same traversal order as
        ' AControls on the next line.
        For Each ctl In AllControls(Me)
            AControlRect(i).X = ctl.Location.X
            AControlRect(i).Y = ctl.Location.Y
            AControlRect(i).Width = ctl.Width
            AControlRect(i).Height = ctl.Height
            AControlFont(i) = ctl.Font
            i = i + 1
        Next
        AControls = AllControls(Me)
        
        LabelPhone1Name.Text = garvanexFormTithes.Phone1Name
        LabelPhone2Name.Text = garvanexFormTithes.Phone2Name
        ComboBoxPhone1.Text = garvanexFormTithes.Phone1Name
        ComboBoxPhone2.Text = garvanexFormTithes.Phone2Name
        'While they are stored as a 0 or 1 (integer) in the record, I set them as
        'boolean values because they are either True or False
        If garvanexFormDefaults.DefaultsR.MailLists Then
            MailList1CheckEdit.Visible = True
            MailList2CheckEdit.Visible = True
            MailList3CheckEdit.Visible = True
            MailList4CheckEdit.Visible = True
            MailList1Label.Visible = True
        Else
            MailList1CheckEdit.Visible = False
            MailList2CheckEdit.Visible = False
            MailList3CheckEdit.Visible = False
            MailList4CheckEdit.Visible = False
            MailList1Label.Visible = False
        End If
        ' Last envelope number stored under key 1, plus one; AddNewData saves under the same key,
        ' so the next new name follows on.
        Dim NxtNm As Long = garvanexFormDefaults.DefaultsTableAdapterSQLite.GetLastEnvNum(1).Value + 1
        If Me.Text = "New Name" Then
            ' A result of 1 means the stored last number was 0, so numbering starts at 1001
            ' instead.
            If NxtNm = 1 Then NxtNm = 1001
            DateEditAppendDt.DateTime = Date.Today
            EnvelopeSpinEdit.Value = NxtNm
        End If
        EnvelopeSpinEdit.Focus()
        SaveName = False
        If (garvanexFormMain.EnableEMail) Then
            SendReportsViaEMailCheckEdit.Visible = True
        Else
            SendReportsViaEMailCheckEdit.Visible = False
        End If
    End Sub
    Private Sub garvanexFormNewName_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Skips the zero client size reported while minimized, so nothing is scaled to zero.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Return
        Dim FHeight As Integer = Me.ClientSize.Height
        Dim FWidth As Integer = Me.ClientSize.Width
        Dim i As Integer = 0
        Dim ctl As Control

        Dim newSize As Single = 0

        ' Font size grows with the height ratio: a 10-point font with BeginHeight 400 and a new
        ' height of 500 becomes 10 + (100/400)*10 = 12.5.
        For Each ctl In AControls
            'set the value for use with string controls

            newSize = FontSizePercent * (AControlFont(i).Size +
                                         ((FHeight - BeginHeight) / BeginHeight) * AControlFont(i).Size)
            ' Tag "1" keeps a control at its design position and size; Tag "2" moves it but keeps
            ' its size. Neither tag gets a scaled font.
            If ctl.Tag <> "1" Then
                ctl.Left = MulDiv(AControlRect(i).Left, FWidth, BeginWidth)
                ctl.Top = MulDiv(AControlRect(i).Top, FHeight, BeginHeight)
                If ctl.Tag <> "2" Then
                    ctl.Width = MulDiv(AControlRect(i).Width, FWidth, BeginWidth)
                    ctl.Height = MulDiv(AControlRect(i).Height, FHeight, BeginHeight)
                End If
            End If

            Try
                ' A font failure on one control shows a message and moves on, so i still advances
                ' and stays aligned with the arrays.
                If (ctl.Tag <> "1" And ctl.Tag <> "2") Then _
                    MyFunc.ResizeFont(ctl, newSize, AControlFont(i))
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

            i = i + 1
        Next
    End Sub
    Private Sub ListItemsBindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs on each activation, so tooltips reflect the defaults record even if it changed while
    ''' the form was open.
    ''' </summary>
    Private Sub garvanexFormNewName_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MailList1CheckEdit.ToolTip = garvanexFormDefaults.DefaultsR.MailList1ToolTip
        MailList2CheckEdit.ToolTip = garvanexFormDefaults.DefaultsR.MailList2ToolTip
        MailList3CheckEdit.ToolTip = garvanexFormDefaults.DefaultsR.MailList3ToolTip
        MailList4CheckEdit.ToolTip = garvanexFormDefaults.DefaultsR.MailList4ToolTip
    End Sub

    ''' <summary>
    ''' Save only decides whether to save and then closes. The write itself happens in FormClosing,
    ''' which also runs when the form is closed any other way.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        If Me.Text = "New Name" Then
            If Trim(LabelNameTextEdit.Text) <> "" Then
                ' If the envelope number is already in the bound list, step upward to the first
                ' unused one; for example, with 1005 and 1006 taken, 1005 becomes 1007.
                If garvanexFormTithes.TitherBindingSource.Find("Envelope", EnvelopeSpinEdit.Value) >= 0 Then
                    MsgBox("The Envelope Number was already used so the next unused number will be used.")
                    Dim intFound As Integer = 0
                    While intFound >= 0
                        EnvelopeSpinEdit.Value = EnvelopeSpinEdit.Value + 1
                        intFound = garvanexFormTithes.TitherBindingSource.Find("Envelope", EnvelopeSpinEdit.Value)
                    End While
                End If
                SaveName = True
                SaveBtnPressed = True
            Else
                ' A blank name clears both flags. FormClosing then neither asks nor inserts,
                ' because its prompt also needs a non-blank name.
                SaveName = False
                SaveBtnPressed = False
            End If
        Else
            SaveName = True
            SaveBtnPressed = True
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the row whose key is TitherID with the current field values; the caller refreshes
    ''' the grid afterward.
    ''' </summary>
    Sub UpdateTheName()
        ' State and zip are cut to 2 and 10 characters in the text boxes themselves, matching the
        ' lengths passed to TrimMax below.
        If (StateTextEdit.Text.Length > 2) Then
            StateTextEdit.Text = StateTextEdit.Text.Substring(0, 2)
        End If
        If (ZipTextEdit.Text.Length > 10) Then
            ZipTextEdit.Text = ZipTextEdit.Text.Substring(0, 10)
        End If
        ' The argument order must match the adapter's UpdateTither parameters; the envelope number
        ' comes first and the row key TitherID last.
        garvanexFormTithes.TitherTableAdapterSQLite.UpdateTither(
            CLng(EnvelopeSpinEdit.Value),
            MyFunc.TrimMax(LabelNameTextEdit.Text, 50),
            MyFunc.TrimMax(MiscInfoTextEdit.Text, 50),
            MyFunc.TrimMax(AddressTextEdit.Text, 50),
            MyFunc.TrimMax(CityTextEdit.Text, 50),
            MyFunc.TrimMax(StateTextEdit.Text, 2),
            MyFunc.TrimMax(ZipTextEdit.Text, 10),
            MyFunc.TrimMax(CountryTextEdit.Text, 50),
            MyFunc.TrimMax(Phone1TextEdit.Text, 50),
            MyFunc.TrimMax(Phone2TextEdit.Text, 50),
            MyFunc.TrimMax(LabelPhone1Name.Text, 50),
            MyFunc.TrimMax(LabelPhone2Name.Text, 50),
            MyFunc.TrimMax(SalutationTextEdit.Text, 50),
            MyFunc.TrimMax(EmailTextEdit.Text, 50),
            MyFunc.TrimMax(ComboBoxGiverType.Text, 50),
            CBool(IIf(SendReportsViaEMailCheckEdit.Checked, 1, 0)),
            CBool(IIf(DontPrintLabelCheckEdit.Checked, 1, 0)),
            CBool(IIf(DontPrintDonationRptCheckEdit.Checked, 1, 0)),
            CBool(IIf(MailList1CheckEdit.Checked, 1, 0)),
            CBool(IIf(MailList2CheckEdit.Checked, 1, 0)),
            CBool(IIf(MailList3CheckEdit.Checked, 1, 0)),
            CBool(IIf(MailList4CheckEdit.Checked, 1, 0)),
            Trim(MemoEditNotes.Text),
            DateEditAppendDt.DateTime.Date, TitherID)
    End Sub
    ''' <summary>
    ''' Inserts a new row, then refreshes the grid, focuses the new row and records the envelope
    ''' number as the last one used.
    ''' </summary>
    Sub AddNewData()
        Dim LastTitherID As Long = 0
        If (StateTextEdit.Text.Length > 2) Then
            StateTextEdit.Text = StateTextEdit.Text.Substring(0, 2)
        End If
        If (ZipTextEdit.Text.Length > 10) Then
            ZipTextEdit.Text = ZipTextEdit.Text.Substring(0, 10)
        End If

        ' InsertQuery's return value is treated as the new TitherID and is used below to find the
        ' inserted row.
        LastTitherID = garvanexFormTithes.TitherTableAdapterSQLite.InsertQuery(CLng(EnvelopeSpinEdit.Value),
                                        MyFunc.TrimMax(LabelNameTextEdit.Text, 50),
                                        MyFunc.TrimMax(MiscInfoTextEdit.Text, 50),
                                        MyFunc.TrimMax(AddressTextEdit.Text, 50),
                                        MyFunc.TrimMax(CityTextEdit.Text, 50),
                                        MyFunc.TrimMax(StateTextEdit.Text, 2),
                                        MyFunc.TrimMax(ZipTextEdit.Text, 10),
                                        MyFunc.TrimMax(CountryTextEdit.Text, 50),
                                        MyFunc.TrimMax(Phone1TextEdit.Text, 50),
                                        MyFunc.TrimMax(Phone2TextEdit.Text, 50),
                                        MyFunc.TrimMax(LabelPhone1Name.Text, 50),
                                        MyFunc.TrimMax(LabelPhone2Name.Text, 50),
                                        MyFunc.TrimMax(SalutationTextEdit.Text, 50),
                                        MyFunc.TrimMax(EmailTextEdit.Text, 50),
                                        MyFunc.TrimMax(ComboBoxGiverType.Text, 50),
                                        CBool(IIf(SendReportsViaEMailCheckEdit.Checked, 1, 0)),
                                        CBool(IIf(DontPrintLabelCheckEdit.Checked, 1, 0)),
                                        CBool(IIf(DontPrintDonationRptCheckEdit.Checked, 1, 0)),
                                        CBool(IIf(MailList1CheckEdit.Checked, 1, 0)),
                                        CBool(IIf(MailList2CheckEdit.Checked, 1, 0)),
                                        CBool(IIf(MailList3CheckEdit.Checked, 1, 0)),
                                        CBool(IIf(MailList4CheckEdit.Checked, 1, 0)),
                                        Trim(MemoEditNotes.Text),
                                        DateEditAppendDt.DateTime.Date)
        ' The follow-up steps run only for a non-negative result, so the last envelope number is
        ' saved only when the insert reported an ID.
        If LastTitherID >= 0 Then
            garvanexFormTithes.TitherTableAdapterSQLite.Update(garvanexFormTithes.DataSetTitherSQLite.Tither)
            garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
            Dim intFoundAddNew As Integer = 0
            ' Finds the new row's position in the binding source by TitherID, converts it to a
            ' grid row handle and focuses it.
            intFoundAddNew = garvanexFormTithes.GridView1.GetRowHandle(
                garvanexFormTithes.TitherBindingSource.Find("TitherID", LastTitherID))
            garvanexFormTithes.GridView1.FocusedRowHandle = intFoundAddNew

            'need to save last # used when a new name is added, otherwise user 
            'would not see the new number next time a name is added.
            garvanexFormDefaults.DefaultsTableAdapterSQLite.SaveLastEnvNum(
                CLng(EnvelopeSpinEdit.Value), 1)
        End If
    End Sub

    Private Sub ComboBoxPhone1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPhone1.Enter
    End Sub

    Private Sub ComboBoxPhone1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPhone1.Leave
    End Sub

    Private Sub ComboBoxPhone2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPhone2.Enter
    End Sub

    Private Sub ComboBoxPhone2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPhone2.Leave
    End Sub

    ''' <summary>
    ''' Performs the actual save: a new name is inserted, and an edited name is updated even when
    ''' Save was not pressed.
    ''' </summary>
    Private Sub garvanexFormNewName_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If SaveBtnPressed Then
            If Me.Text = "New Name" Then
                'add new name
                AddNewData()
            Else
                'edit name
                UpdateTheName()
                garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
            End If

        Else
            ' Closing a new entry without Save still offers to keep it, but only if a name was
            ' typed and Save did not already handle it.
            If Me.Text = "New Name" And SaveName = False And Trim(LabelNameTextEdit.Text) <> "" Then
                'new name
                If MsgBox("Save the new name?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then AddNewData()
            End If
            ' In edit mode, closing without Save still writes the current values and refreshes the
            ' grid.
            If Me.Text = "Edit Name" Then
                UpdateTheName()
                garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter moves focus on instead of being passed to the combo box, because SuppressKeyPress
    ''' swallows the key.
    ''' </summary>
    Private Sub ComboBoxGiverType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxGiverType.KeyDown
        If e.KeyCode = Keys.Enter Then
            If garvanexFormDefaults.DefaultsR.MailLists Then
                MailList1CheckEdit.Focus()
            Else
                LabelNameTextEdit.Focus()
            End If
            MailList1CheckEdit.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    ''' <summary>
    ''' Enter moves through the four mailing-list boxes in order, and the last one returns focus to
    ''' the name field.
    ''' </summary>
    Private Sub MailList1CheckEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MailList1CheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then MailList2CheckEdit.Focus()
    End Sub

    Private Sub MailList2CheckEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MailList2CheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then MailList3CheckEdit.Focus()
    End Sub
    Private Sub MailList3CheckEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MailList3CheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then MailList4CheckEdit.Focus()
    End Sub

    Private Sub MailList4CheckEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MailList4CheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then LabelNameTextEdit.Focus()
    End Sub

    ''' <summary>
    ''' When leaving the name field, offers the reversed form from NameRev for names longer than
    ''' four characters that contain no comma.
    ''' </summary>
    Private Sub LabelNameTextEdit_Leave(sender As Object, e As EventArgs) Handles LabelNameTextEdit.Leave
        Dim strReversed As String = MyFunc.NameRev(LabelNameTextEdit.Text)
        If LabelNameTextEdit.Text.Length > 4 And InStr(LabelNameTextEdit.Text, ",") = 0 Then
            'missing a comma - probably should be first, last but may have been entered as last, first
            If MsgBox("Reverse the name to: " & strReversed & "?", MsgBoxStyle.YesNo, "Reverse Name") = MsgBoxResult.Yes Then LabelNameTextEdit.Text = strReversed
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen phone label to the visible label and to garvanexFormTithes.Phone1Name,
    ''' where Load reads it.
    ''' </summary>
    Private Sub ComboBoxPhone1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxPhone1.SelectedIndexChanged
        If ComboBoxPhone1.SelectedIndex.ToString >= 0 Then
            LabelPhone1Name.Text = ComboBoxPhone1.Text
            ' Stored on garvanexFormTithes so Load shows the same phone label the next time this form
            ' opens.
            garvanexFormTithes.Phone1Name = ComboBoxPhone1.Text
        End If
    End Sub

    ''' <summary>
    ''' Same as for the first phone: the chosen label is shown here and stored for the next Load.
    ''' </summary>
    Private Sub ComboBoxPhone2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxPhone2.SelectedIndexChanged
        If ComboBoxPhone2.SelectedIndex.ToString >= 0 Then
            LabelPhone2Name.Text = ComboBoxPhone2.Text
            garvanexFormTithes.Phone2Name = ComboBoxPhone2.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens the zip lookup modally with the current zip and this form's name. It fills the city,
    ''' state and zip only if ZipLookup was set to True while the dialog was open.
    ''' </summary>
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        Dim frmZip As Form = FormZip2City
        FormZip2City.setzip = ZipTextEdit.EditValue
        FormZip2City.pf = Me.Name
        ' Reset first so values left over from an earlier lookup are never copied in.
        ZipLookup = False
        City = ""
        State = ""
        Zip = ""
        frmZip.ShowDialog()
        frmZip.BringToFront()


        If ZipLookup = True Then
            Me.CityTextEdit.Text = City
            Me.StateTextEdit.Text = State
            Me.ZipTextEdit.Text = Zip
        End If
    End Sub

    ''' <summary>
    ''' Replaces an empty or near-minimum date with today when focus leaves the date field; a year
    ''' of 2 or less counts as unset.
    ''' </summary>
    Private Sub DateEditAppendDt_Leave(sender As Object, e As EventArgs) Handles DateEditAppendDt.Leave
        Dim myDate As New Date
        myDate = DateEditAppendDt.DateTime
        If Not IsDate(myDate.Date) Or DateEditAppendDt.DateTime.Date.Year <= 2 Then
            DateEditAppendDt.DateTime = Date.Today
            Exit Sub
        End If
    End Sub
    
    ''' <summary>
    ''' Enter chains through the report and label flags and then on to the salutation field.
    ''' </summary>
    Private Sub SendReportsViaEMailCheckEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles SendReportsViaEMailCheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then DontPrintLabelCheckEdit.Focus()
    End Sub
    Private Sub DontPrintLabelCheckEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles DontPrintLabelCheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then DontPrintDonationRptCheckEdit.Focus()
    End Sub
    Private Sub DontPrintDonationRptCheckEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles DontPrintDonationRptCheckEdit.KeyDown
        If e.KeyCode = Keys.Enter Then SalutationTextEdit.Focus()
    End Sub
End Class
