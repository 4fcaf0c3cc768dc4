Imports DevExpress.XtraReports.UI

''' <summary>
''' Options dialog. Every editor is bound to one DefaultsRow, and closing the form by any route
''' writes that row back.
''' </summary>
Public Class garvanexFormDefaults
    Private AControlRect(0) As System.Drawing.Rectangle
    Private AControlFont(0) As System.Drawing.Font
    Private AControls As New System.Collections.ArrayList
    Private BeginHeight As Single
    Private BeginWidth As Single
    Private SaveBtnColor As System.Drawing.Color
    Private UndoBtnColor As System.Drawing.Color
    ''' <summary>
    ''' Shared, so the row loaded by the most recent instance is what the class exposes, not one row
    ''' per form.
    ''' </summary>
    Public Shared DefaultsR As DataSetDefaultsSQLite.DefaultsRow
    Public Zip2CityR As DataSetZip2CitySQLite.Zip2CityRow
    Private TheDefaultsRowIsNew As Boolean = False
    Private TheZip2CityRowIsNew As Boolean = False
    Private TheListItemsRowIsNew As Boolean = False
    Public PreviousEnv As Long = 0
    ''' <summary>
    ''' Scratch table reused by GetCurrentRowInDefaultsDB. The adapter has ClearBeforeFill set, so
    ''' each fill replaces what the last one left.
    ''' </summary>
    Private TempDefaultsTable As New DataSetDefaultsSQLite.DefaultsDataTable

    ''' <summary>
    ''' Repoints DefaultsR only when the position names an existing row. Any error keeps the
    ''' previous row.
    ''' </summary>
    Private Sub DefaultsBindingSource_PositionChanged(sender As Object, e As EventArgs)
        Try
            ' Position + 1 <= Count is Position < Count. With one row, only position 0 passes.
            If DefaultsBindingSource.Position >= 0 And DefaultsBindingSource.Position + 1 <= DataSetDefaultsSQLite.Defaults.Count() Then
                DefaultsR = DirectCast(DataSetDefaultsSQLite.Defaults.Rows(DefaultsBindingSource.Position), DataSetDefaultsSQLite.DefaultsRow)
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Re-reads the stored copy of the row with the same DefaultsID. Returns Nothing when no row
    ''' has that ID.
    ''' </summary>
    Private Function GetCurrentRowInDefaultsDB(RowWithError As DataSetDefaultsSQLite.DefaultsRow) As DataSetDefaultsSQLite.DefaultsRow
        DefaultsTableAdapterSQLite.FillGetRowByID(TempDefaultsTable, RowWithError.DefaultsID)
        Dim DefaultR As DataSetDefaultsSQLite.DefaultsRow = TempDefaultsTable.FindByDefaultsID(RowWithError.DefaultsID)
        GetCurrentRowInDefaultsDB = DefaultR
    End Function
    ' ****************************************************************************************************************
    Private Function GetRowData(ByVal custRow As System.Data.DataRow, ByVal RowVersion As System.Data.DataRowVersion) As String
        Dim Index As Integer
        Dim ResultString As String = ""

        Try
            For Index = 0 To custRow.ItemArray.Length() - 1
                ResultString += custRow(Index, RowVersion).ToString() + " "
            Next
            GetRowData = ResultString
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return ResultString
        End Try
        Exit Function
    End Function
    ' ****************************************************************************************************************
    Friend Sub UpdateDefaultsDatabase()

        ' SaveDefaults carries every field except PW1, so the password is only written by
        ' Button2_Click.
        Try
            ' Arguments are positional and must stay in the adapter's parameter order, with the ID
            ' last to pick the row. Each text limit matches the editor's MaxLength: 50, state 2,
            ' zip 10.
            DefaultsTableAdapterSQLite.SaveDefaults( _
                MyFunc.TrimMax(DefaultsR.Header1, 50), _
                MyFunc.TrimMax(DefaultsR.Header2, 50), _
                MyFunc.TrimMax(DefaultsR.Header3, 50), _
                MyFunc.TrimMax(DefaultsR.Header4, 50), _
                DefaultsR.Canadian, _
                DefaultsR.Pledge, _
                DefaultsR.CheckNumbers, _
                DefaultsR.TithesNotes, _
                DefaultsR.TitheStats, _
                DefaultsR.ActTypes, _
                DefaultsR.MailLists, _
                DefaultsR.EMail, _
                CDec(DefaultsR.MinAmtForReceipt), _
                DefaultsR.LastEnvNum, _
                DefaultsR.DonationMsg, _
                DefaultsR.ReceiptMsg, _
                DefaultsR.DonationBackColor, _
                DefaultsR.NondeductBackColor, _
                DefaultsR.PledgeBackColor, _
                MyFunc.TrimMax(DefaultsR.FindByZipEnvPh, 50), _
                MyFunc.TrimMax(DefaultsR.MailList1ToolTip, 50), _
                MyFunc.TrimMax(DefaultsR.MailList2ToolTip, 50), _
                MyFunc.TrimMax(DefaultsR.MailList3ToolTip, 50), _
                MyFunc.TrimMax(DefaultsR.MailList4ToolTip, 50), _
                MyFunc.TrimMax(DefaultsR.EMailName, 50), _
                MyFunc.TrimMax(DefaultsR.EMailAddress, 50), _
                MyFunc.TrimMax(DefaultsR.SmtpServer, 50), _
                MyFunc.TrimMax(DefaultsR.SmtpUser, 50), _
                MyFunc.TrimMax(DefaultsR.SmtpPassword, 50), _
                DefaultsR.SmtpPort, _
                DefaultsR.SmtpUseSPA, _
                DefaultsR.SmtpUseSSL, _
                MyFunc.TrimMax(DefaultsR.RegisterName, 50), _
                MyFunc.TrimMax(DefaultsR.RegisterAddress, 50), _
                MyFunc.TrimMax(DefaultsR.RegisterCity, 50), _
                MyFunc.TrimMax(DefaultsR.RegisterState, 2), _
                MyFunc.TrimMax(DefaultsR.RegisterZip, 10), _
                MyFunc.TrimMax(DefaultsR.RegisterCountry, 50), _
                MyFunc.TrimMax(DefaultsR.RegisterPhone, 50), _
                MyFunc.TrimMax(DefaultsR.ContactName, 50), _
                MyFunc.TrimMax(DefaultsR.ContactAddress, 50), _
                MyFunc.TrimMax(DefaultsR.ContactCity, 50), _
                MyFunc.TrimMax(DefaultsR.ContactState, 2), _
                MyFunc.TrimMax(DefaultsR.ContactZip, 10), _
                MyFunc.TrimMax(DefaultsR.ContactCountry, 50), _
                MyFunc.TrimMax(DefaultsR.ContactPhone, 50), _
                MyFunc.TrimMax(DefaultsR.ContactEmail, 50), _
                MyFunc.TrimMax(DefaultsR.RegisteredCode, 50), _
                DefaultsR.DefaultsID)

        Catch ex As Exception
            ' A failed save is only reported. The form still closes.
            MsgBox(ex.Message)
        End Try
    End Sub
    ' ****************************************************************************************************************
    Sub RefreshDefaults(ByVal TheBindingSource As BindingSource)
        Try
            DefaultsTableAdapterSQLite.ClearBeforeFill = True

            ' DefaultsR comes from a separate table returned by GetRowByID, not from
            ' DataSetDefaultsSQLite.Defaults, so edits through DefaultsR are not seen by
            ' DefaultsBindingSource.
            DefaultsTableAdapterSQLite.Fill(DataSetDefaultsSQLite.Defaults)
            DefaultsBindingSource.Position = 0 'This is always the first and only position
            DefaultsR = DirectCast(DefaultsTableAdapterSQLite.GetRowByID(DefaultsTableAdapterSQLite.GetLastDefaultsID).Rows(0),  _
            DataSetDefaultsSQLite.DefaultsRow)
            ' These five columns are copied from their "1"-suffixed twins, as in
            ' garvanexFormDefaults_Load.
            ' Keep both places in step.
            DefaultsR.NondeductBackColor = DefaultsR.NondeductBackColor1
            DefaultsR.DonationBackColor = DefaultsR.DonationBackColor1
            DefaultsR.PledgeBackColor = DefaultsR.PledgeBackColor1
            DefaultsR.LastEnvNum = DefaultsR.LastEnvNum1
            DefaultsR.SmtpPort = DefaultsR.SmtpPort1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ' ****************************************************************************************************************
    Private Sub garvanexFormDefaults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ----------------------------------------------------------------------------

        DefaultsTableAdapterSQLite.Fill(DataSetDefaultsSQLite.Defaults)
        DefaultsBindingSource.MoveFirst()
        ' ----------------------------------------------------------------------------
        ' Size arrays based on the controls on this form
        Array.Resize(AControlRect, MyFunc.CountAllControls(Me))
        ' Both arrays get one slot per control. Resize pairs them with AControls by index.
        Array.Resize(AControlFont, MyFunc.CountAllControls(Me))

        ' Get the starting height And width Of the form
        BeginHeight = Me.ClientSize.Height
        ' Designed client size. Every Resize scales from this base, not from the previous size.
        BeginWidth = Me.ClientSize.Width

        ' Get the location And size information of each control.
        Dim index As Integer = 0
        ' Records each control's designed bounds and font. The slot index must equal the control's
        ' place in AControls.
        For Each ctl As Control In MyFunc.AllControls(Me)
            With AControlRect(index)
                .X = ctl.Location.X
                .Y = ctl.Location.Y
            End With

            AControlRect(index).Width = ctl.Width
            AControlRect(index).Height = ctl.Height

            AControlFont(index) = ctl.Font

            index += 1
        Next ctl

        ' A second call to AllControls. The pairing by index holds only if it returns the same
        ' controls in the same order as the loop above.
        AControls = MyFunc.AllControls(Me)

        ' ----------------------------------------------------------------------------
        DefaultsBindingSource.Position = 0
        ' Editors below bind to this row object directly, so they edit the same row that
        ' UpdateDefaultsDatabase saves.
        DefaultsR = DirectCast(DefaultsTableAdapterSQLite.GetRowByID(DefaultsTableAdapterSQLite.GetLastDefaultsID).Rows(0),  _
        DataSetDefaultsSQLite.DefaultsRow)

        ' ----------------------------------------------------------------------------
        Header1TextEdit.DataBindings.Clear()
        ' Clear first, since Add throws when a property is already bound. On the colour editors
        ' this also drops the designer's BackColor binding to DefaultsBindingSource.
        Header1TextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Header1"))

        Header2TextEdit.DataBindings.Clear()
        Header2TextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Header2"))

        Header3TextEdit.DataBindings.Clear()
        Header3TextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Header3"))

        Header4TextEdit.DataBindings.Clear()
        Header4TextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Header4"))

        DonationMsgMemoEdit.DataBindings.Clear()
        DonationMsgMemoEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "DonationMsg"))

        ReceiptMsgMemoEdit.DataBindings.Clear()
        ReceiptMsgMemoEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ReceiptMsg"))

        PledgeCheckEdit.DataBindings.Clear()
        PledgeCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Pledge"))

        CheckNumbersCheckEdit.DataBindings.Clear()
        CheckNumbersCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "CheckNumbers"))

        TithesNotesCheckEdit.DataBindings.Clear()
        TithesNotesCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "TithesNotes"))

        TitheStatsCheckEdit.DataBindings.Clear()
        TitheStatsCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "TitheStats"))

        ActTypesCheckEdit.DataBindings.Clear()
        ActTypesCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ActTypes"))

        MailListsCheckEdit.DataBindings.Clear()
        MailListsCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "MailLists"))

        CanadianCheckEdit.DataBindings.Clear()
        CanadianCheckEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "Canadian"))

        DonationBackColorColorEdit.DataBindings.Clear()
        DonationBackColorColorEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "DonationBackColor"))

        NondeductBackColorColorEdit.DataBindings.Clear()
        NondeductBackColorColorEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "NonDeductBackColor"))

        PledgeBackColorColorEdit.DataBindings.Clear()
        PledgeBackColorColorEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "PledgeBackColor"))

        ' The colour editors store colours as integers, so EditValue holds an ARGB number.
        NondeductBackColorColorEdit.EditValue = DefaultsR.NondeductBackColor1
        DefaultsR.NondeductBackColor = DefaultsR.NondeductBackColor1
        DefaultsR.DonationBackColor = DefaultsR.DonationBackColor1
        DefaultsR.PledgeBackColor = DefaultsR.PledgeBackColor1

        FindByZipEnvPhComboBox.DataBindings.Clear()
        FindByZipEnvPhComboBox.DataBindings.Add(New Binding("SelectedItem", DefaultsR, "FindByZipEnvPh"))

        NumericUpDownLastEnvNum.DataBindings.Clear()
        NumericUpDownLastEnvNum.DataBindings.Add(New Binding("Value", DefaultsR, "LastEnvNum"))
        DefaultsR.LastEnvNum = DefaultsR.LastEnvNum1

        MailList1ToolTipTextBox.DataBindings.Clear()
        MailList1ToolTipTextBox.DataBindings.Add(New Binding("Text", DefaultsR, "MailList1ToolTip"))

        MailList2ToolTipTextBox.DataBindings.Clear()
        MailList2ToolTipTextBox.DataBindings.Add(New Binding("Text", DefaultsR, "MailList2ToolTip"))

        MailList3ToolTipTextBox.DataBindings.Clear()
        MailList3ToolTipTextBox.DataBindings.Add(New Binding("Text", DefaultsR, "MailList3ToolTip"))

        MailList4ToolTipTextBox.DataBindings.Clear()
        MailList4ToolTipTextBox.DataBindings.Add(New Binding("Text", DefaultsR, "MailList4ToolTip"))

        TextEditEmailName.DataBindings.Clear()
        TextEditEmailName.DataBindings.Add(New Binding("EditValue", DefaultsR, "EMailName"))

        TextEditEMailAddress.DataBindings.Clear()
        TextEditEMailAddress.DataBindings.Add(New Binding("EditValue", DefaultsR, "EMailAddress"))

        TextEditSmtpServer.DataBindings.Clear()
        TextEditSmtpServer.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpServer"))

        TextEditSmtpUser.DataBindings.Clear()
        TextEditSmtpUser.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpUser"))

        TextEditSmtpPassword.DataBindings.Clear()
        TextEditSmtpPassword.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpPassword"))

        TextEditSmtpPort.DataBindings.Clear()
        TextEditSmtpPort.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpPort"))
        DefaultsR.SmtpPort = DefaultsR.SmtpPort1

        CheckEditUseSSL.DataBindings.Clear()
        CheckEditUseSSL.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpUseSSL"))

        CheckEditUseSPA.DataBindings.Clear()
        CheckEditUseSPA.DataBindings.Add(New Binding("EditValue", DefaultsR, "SmtpUseSPA"))

        RegisterNameTextEdit.DataBindings.Clear()
        RegisterNameTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterName"))

        AddressTextEdit.DataBindings.Clear()
        AddressTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterAddress"))

        CityTextEdit.DataBindings.Clear()
        CityTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterCity"))

        StateTextEdit.DataBindings.Clear()
        StateTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterState"))

        ZipTextEdit.DataBindings.Clear()
        ZipTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterZip"))

        CountryTextEdit.DataBindings.Clear()
        CountryTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterCountry"))

        PhoneTextEdit.DataBindings.Clear()
        PhoneTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisterPhone"))

        ContactNameTextEdit.DataBindings.Clear()
        ContactNameTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactName"))

        ContactAddressTextEdit.DataBindings.Clear()
        ContactAddressTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactAddress"))

        ContactCityTextEdit.DataBindings.Clear()
        ContactCityTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactCity"))

        ContactStateTextEdit.DataBindings.Clear()
        ContactStateTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactState"))

        ContactZipTextEdit.DataBindings.Clear()
        ContactZipTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactZip"))

        ContactCountryTextEdit.DataBindings.Clear()
        ContactCountryTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactCountry"))

        ContactPhoneTextEdit.DataBindings.Clear()
        ContactPhoneTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactPhone"))

        ContactEmailTextEdit.DataBindings.Clear()
        ContactEmailTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "ContactEMail"))

        RegisteredCodeTextEdit.DataBindings.Clear()
        RegisteredCodeTextEdit.DataBindings.Add(New Binding("EditValue", DefaultsR, "RegisteredCode"))

        ' Restores the default cursor at the end of loading.
        Cursor.Current = Cursors.Default

        MyFunc.EnableDisableEmail()
    End Sub
    ' ****************************************************************************************************************
    Private Sub garvanexFormDefaults_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' This routine rearranges the form to accomodate different screen resolutions.

        Dim NewHeight As Integer
        Dim NewWidth As Integer
        Dim index As Integer = 0
        Dim font_height As Single = 0.0
        Dim cont As Control

        ' A minimized form reports a zero client size. Scaling to it would give zero bounds and a
        ' zero font size, which Font rejects.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Exit Sub

        ' ----------------------------------------------------------------------------
        ' Resize the control group
        NewHeight = Me.ClientSize.Height
        NewWidth = Me.ClientSize.Width

        For Each cont In AControls
            ' Fonts scale with height only. 8.25 pt designed at height 346 and shown at 519 gives
            ' 8.25 + 173 / 346 * 8.25 = 12.375 pt.
            font_height = AControlFont(index).Size() + (NewHeight - BeginHeight) / BeginHeight * AControlFont(index).Size

            ' Tag "1" keeps position, size and font. Tag "2" moves but keeps size and font.
            ' Untagged controls scale fully.
            If cont.Tag <> "1" Then
                cont.Left = MyFunc.MulDiv(AControlRect(index).Left, NewWidth, BeginWidth)
                cont.Top = MyFunc.MulDiv(AControlRect(index).Top, NewHeight, BeginHeight)

                If cont.Tag <> "2" Then
                    cont.Width = MyFunc.MulDiv(AControlRect(index).Width, NewWidth, BeginWidth)
                    cont.Height = MyFunc.MulDiv(AControlRect(index).Height, NewHeight, BeginHeight)
                End If
            End If

            ' Adjust font sizes except for font of certain controls.
            Try
                ' Check the tag property.
                If (cont.Tag <> "1") And (cont.Tag <> "2") Then
                    ' Size comes from the font recorded at load, so repeated resizes do not
                    ' compound.
                    MyFunc.ResizeFont(cont, font_height, AControlFont(index))
                End If

            Catch ex As Exception
                ' Caught per control so one failure does not stop the rest. A message box shows
                ' for each failure.
                MsgBox(ex.Message(), MsgBoxStyle.Critical)
            End Try

            ' Advances for tagged controls too, or the arrays fall out of line with AControls.
            index = index + 1
        Next cont
        ' ----------------------------------------------------------------------------
    End Sub
    ' ****************************************************************************************************************
    Private Sub DataRowChanging(sender As Object, e As DataRowChangeEventArgs)

    End Sub
    ' ****************************************************************************************************************
    Private Sub DataColChanging(sender As Object, e As DataColumnChangeEventArgs)
    End Sub
    ' ****************************************************************************************************************
    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        ' Saving happens in FormClosing, so closing by the title bar also saves.
        Me.Close()
    End Sub
    ' ****************************************************************************************************************
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim TheAttachment As System.Net.Mail.Attachment
        ' The send reads DefaultsR, not the editors. Typed values reach DefaultsR when the editor
        ' is validated on losing focus.
        MsgBox("Attempting to send a test message to " & TextEditEMailAddress.Text & ".  If no error messages follow, check your email.")
        ' A small text file stands in for the report attachment.
        TheAttachment = System.Net.Mail.Attachment.CreateAttachmentFromString("This is a test attachment.  Normally, Tithe sends a PDF file.", "Test.txt")

        ' Sender and recipient are both the configured address, so the test arrives in the user's
        ' own mailbox.
        MyFunc.SendReportViaEmail( _
            DefaultsR.EMailAddress, _
            DefaultsR.EMailName, _
            DefaultsR.EMailAddress, _
            "SMTP Configuration Test", _
            "This is a test message sent from Tithe", _
            TheAttachment, _
            DefaultsR.SmtpServer, _
            DefaultsR.SmtpPort, _
            DefaultsR.SmtpUser, _
            DefaultsR.SmtpPassword, _
            DefaultsR.SmtpUseSPA, _
            DefaultsR.SmtpUseSSL)

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Word As String = ""
        ' InputBox returns "" both for an empty entry and for Cancel, so the password is cleared
        ' only when the user confirms it.
        Word = InputBox("Password: ", "Password")
        If Word = "" Then
            If MsgBox("Clear the password?", MsgBoxStyle.YesNo, "Password") <> MsgBoxResult.Yes Then Exit Sub
            DefaultsR.PW1 = ""
        Else
            DefaultsR.PW1 = GARVANEXEncrypt.EncryptIt(Word)
        End If

        Try
            ' Written at once and apart from SaveDefaults.
            DefaultsTableAdapterSQLite.SavePW1(DefaultsR.PW1, DefaultsR.DefaultsID)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Saving cannot be cancelled or skipped here. The flags tell the main form to reload after any
    ''' change.
    ''' </summary>
    Private Sub garvanexFormDefaults_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        UpdateDefaultsDatabase()
        garvanexFormMain.RefreshTheTithesData = True
        garvanexFormMain.RefreshTheTithesScreen = True
    End Sub
    ''' <summary>
    ''' Unchecking is refused while any account type is not deductible.
    ''' </summary>
    Private Sub ActTypesCheckEdit_EditValueChanged(sender As Object, e As EventArgs) Handles ActTypesCheckEdit.EditValueChanged
        If Not ActTypesCheckEdit.Checked Then
            Dim NumberOfActivities As Integer
            Dim TempAccountsTableAdapter As New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter

            ' If all activities are not deductible, then undo the click
            NumberOfActivities = TempAccountsTableAdapter.CountActTypesOtherThanDeductible
            If (NumberOfActivities > 0) Then
                MsgBox("All account types must be deductible before changing this feature.")
                ' Setting Checked raises this handler again. It is now checked, so the branch is
                ' skipped and there is no loop.
                ActTypesCheckEdit.Checked = True
            End If
        End If
    End Sub
    Private Sub ButtonEmailRegistration_Click(sender As Object, e As EventArgs) Handles ButtonEmailRegistration.Click
        ' *****************************************************************************************************
        ' EMail the registration info
        ' *****************************************************************************************************
        Dim EMailString As String
        Dim PartToEMail As String

        ' The subject carries the running assembly version.
        EMailString = "mailto:<registrar@vendor.example>" + "?subject=Tithe Registration Version " + My.Application.Info.Version.ToString() + "    " + "&Body="
        PartToEMail = "Sam, here is our information.  We will send a donation soon.%20%0A%20%0A" + _
            MyFunc.Proper(RegisterNameTextEdit.EditValue) + "%20%0A" + MyFunc.Proper(AddressTextEdit.EditValue) + "%20%0A" + _
            MyFunc.Proper(CityTextEdit.EditValue) + "%20" + StateTextEdit.EditValue + "%20" + MyFunc.Proper(ZipTextEdit.EditValue) + "%20%0A" + _
            CountryTextEdit.EditValue + "%20%0A" + MyFunc.Proper(PhoneTextEdit.EditValue) + "%20%0A" + "%20%0A" + _
            MyFunc.Proper(ContactNameTextEdit.EditValue) + "%20%0A" + MyFunc.Proper(ContactAddressTextEdit.EditValue) + "%20%0A" + _
            MyFunc.Proper(ContactCityTextEdit.EditValue) + " " + ContactStateTextEdit.EditValue + "%20" + MyFunc.Proper(ContactZipTextEdit.EditValue) + "%20%0A" + _
            ContactCountryTextEdit.EditValue + "%20%0A" + MyFunc.Proper(ContactPhoneTextEdit.EditValue) + "%20%0A" + _
            ContactEmailTextEdit.EditValue + "%20%0A" + "%20%0A"

        ' Only spaces are encoded. Line breaks are already written as %0A.
        EMailString = Replace(EMailString, " ", "%20") + Replace(PartToEMail, " ", "%20")
        ' Starting a mailto: link opens the default mail client with the message filled in.
        ' Nothing is sent by the program.
        System.Diagnostics.Process.Start(EMailString)
    End Sub
    Private Sub ButtonPrintRegInfo_Click(sender As Object, e As EventArgs) Handles ButtonPrintRegInfo.Click

        '*****************************************************************************************************
        Dim report As XtraReportRegister
        report = New XtraReportRegister()


        ' Prints the Defaults table filled at load, not DefaultsR. Edits from this session appear
        ' only after they are saved and the table is reloaded.
        report.DataSource = DataSetDefaultsSQLite.Defaults

        report.ShowPreview()
    End Sub

    Private Sub ButtonCopyToClipboard_Click(sender As Object, e As EventArgs) Handles ButtonCopyToClipboard.Click
        Dim TheData As String

        ' Built from the editors' current values, so unsaved edits are included.
        TheData = "Sam, here is our information.  We will send a donation soon." + vbCrLf + vbCrLf + _
                    MyFunc.Proper(RegisterNameTextEdit.EditValue) + vbCrLf + MyFunc.Proper(AddressTextEdit.EditValue) + vbCrLf + _
            MyFunc.Proper(CityTextEdit.EditValue) + " " + StateTextEdit.EditValue + " " + MyFunc.Proper(ZipTextEdit.EditValue) + " " + CountryTextEdit.EditValue + " " + MyFunc.Proper(PhoneTextEdit.EditValue) + vbCrLf + vbCrLf + _
            MyFunc.Proper(ContactNameTextEdit.EditValue) + vbCrLf + MyFunc.Proper(ContactAddressTextEdit.EditValue) + vbCrLf + _
            MyFunc.Proper(ContactCityTextEdit.EditValue) + " " + ContactStateTextEdit.EditValue + " " + MyFunc.Proper(ContactZipTextEdit.EditValue) + vbCrLf + _
            ContactCountryTextEdit.EditValue + vbCrLf + MyFunc.Proper(ContactPhoneTextEdit.EditValue) + vbCrLf + _
            ContactEmailTextEdit.EditValue + vbCrLf + vbCrLf

        ' With no copy flag, the text can be lost from the clipboard once the program exits.
        Clipboard.SetDataObject(TheData)
    End Sub
End Class
