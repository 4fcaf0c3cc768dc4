Imports Tithe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of start, Options (church information), password, registration, About and Tips,
''' each run from the main window on a fresh data folder.
''' </summary>
Public Class StartAndOptionsTests
    Implements IDisposable

    ''' <summary>
    ''' The CollectionBehavior attribute in this file makes the assembly's tests run one at a time.
    ''' This matters because each TitheProgram sets the process-wide SYSTEMDRIVE and the program's
    ''' windows are shared default instances.
    ''' </summary>
    Private ReadOnly tithe As New TitheProgram

    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>Opens Options (Church Information) from the main menu.</summary>
    Private Function OpenOptions(main As garvanexFormMain) As garvanexFormDefaults
        main.ChurchInformationToolStripMenuItem.PerformClick()
        Return tithe.Forms.garvanexFormDefaults
    End Function

    ''' <summary>
    ''' Closes Options by E&amp;xit and Save. The edited boxes first write what they hold to the
    ''' Defaults row, as they do when the focus leaves them for the button.
    ''' </summary>
    Friend Shared Sub ExitAndSave(opts As garvanexFormDefaults, ParamArray edited() As Control)
        ' Binding.WriteValue pushes each control's current value to its data source. Only the
        ' boxes passed here are written this way before Exit.
        For Each box In edited
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        Next
        ' Exit is pressed only after every binding has written, so the save sees the new values.
        opts.ButtonExit.PerformClick()
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowAndTheTithesWindowFromIt()
        Dim main = tithe.Start()
        Assert.True(main.Visible)
        ' The data folder follows SYSTEMDRIVE, which TitheProgram set to its temp folder, so this
        ' is the Data1 database that create-db.sh made there.
        Assert.Equal(tithe.Drive & "\Users\Public\Tithe6\Data1", main.DBDir)
        ' The end date starts at the last day of the current year.
        Assert.Equal(New Date(Today.Year, 12, 31), main.EndDate)

        main.TithesToolStripMenuItem.PerformClick()
        Assert.True(tithe.Forms.garvanexFormTithes.Visible)
    End Sub

    <Fact>
    Public Sub OptionsAreStoredAndTheTithesWindowFollowsThem()
        Dim main = tithe.Start()
        Dim opts = OpenOptions(main)
        opts.Header1TextEdit.EditValue = "Grace Chapel"
        opts.TabControlDefaults.SelectedTab = opts.TabPageMessages
        opts.DonationMsgMemoEdit.EditValue = "Thank you for your gift."
        opts.TabControlDefaults.SelectedTab = opts.TabPageTithes
        opts.PledgeCheckEdit.Checked = False
        opts.FindByZipEnvPhComboBox.SelectedItem = "City"
        ExitAndSave(opts, opts.Header1TextEdit, opts.DonationMsgMemoEdit, opts.PledgeCheckEdit, opts.FindByZipEnvPhComboBox)
        Assert.True(main.RefreshTheTithesScreen)   ' an open Tithes window re-applies them when next activated

        ' Quit drops every default instance, so after this Start the options can only come from
        ' what was saved.
        tithe.Quit()
        main = tithe.Start()
        ' DefaultsR is read on the form type itself, without an instance.
        Assert.Equal("Grace Chapel", garvanexFormDefaults.DefaultsR.Header1)
        Assert.Equal("Thank you for your gift.", garvanexFormDefaults.DefaultsR.DonationMsg)
        Assert.Equal("City", garvanexFormDefaults.DefaultsR.FindByZipEnvPh)
        main.TithesToolStripMenuItem.PerformClick()
        ' With PledgeCheckEdit off, New Pledge is hidden in the Tithes window.
        Assert.False(tithe.Forms.garvanexFormTithes.ButtonNewPledge.Visible)
    End Sub

    <Fact>
    Public Sub ActTypesStayOnWhileAnAccountIsNotDeductible()
        Dim main = tithe.Start()
        ' A nondeductible account exists before Options opens, which is the case in which the
        ' feature may not be turned off.
        Call New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().InsertQuery("200", "Building Fund", "Nondeductible", "")
        Dim opts = OpenOptions(main)
        opts.TabControlDefaults.SelectedTab = opts.TabPageTithes
        ' Turned on first, outside any answerer; only turning it off is checked.
        opts.ActTypesCheckEdit.Checked = True
        Using dlg As New DialogAnswerer("OK")
            opts.ActTypesCheckEdit.Checked = False
            Assert.Equal("All account types must be deductible before changing this feature.", dlg.Texts.Single())
        End Using
        ' Refused: the box goes back to checked.
        Assert.True(opts.ActTypesCheckEdit.Checked)
    End Sub

    <Fact>
    Public Sub APasswordSetInOptionsIsAskedForAtTheNextStart()
        Dim main = tithe.Start()
        Using New DialogAnswerer("input:Amen")
            OpenOptions(main).Button2.PerformClick()
        End Using
        tithe.Quit()

        ' "amen" differs from "Amen" only in case and is refused, so the password check is
        ' case-sensitive.
        Using dlg As New DialogAnswerer("input:amen")
            main = tithe.Start()
            Assert.StartsWith("Password:", dlg.Texts.Single())
        End Using
        Assert.True(main.IsDisposed)   ' a wrong word ends the program
        ' Quit drops the disposed main window, so the next Start builds a new one.
        tithe.Quit()

        Using New DialogAnswerer("input:Amen")
            main = tithe.Start()
        End Using
        ' With the right word, the start goes on to a visible main window.
        Assert.True(main.Visible)

        ' Cancel keeps the password; an empty word, confirmed, clears it: the next start asks nothing.
        Using New DialogAnswerer("Cancel", "No")
            ' Cancel at the prompt and No at the confirmation keep the password, as the next start
            ' shows.
            OpenOptions(main).Button2.PerformClick()
        End Using
        tithe.Quit()
        Using dlg As New DialogAnswerer("input:Amen")
            main = tithe.Start()
            Assert.StartsWith("Password:", dlg.Texts.Single())
        End Using
        Using New DialogAnswerer("input:", "Yes")
            ' An empty word, confirmed with Yes, clears the password.
            OpenOptions(main).Button2.PerformClick()
        End Using
        tithe.Quit()
        Using dlg As New DialogAnswerer()
            main = tithe.Start()
            ' No prompt at all, and the main window shows.
            Assert.Empty(dlg.Texts)
        End Using
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub RegistrationIsStoredCopiedAndPrinted()
        Dim main = tithe.Start()
        Dim opts = OpenOptions(main)
        opts.TabControlDefaults.SelectedTab = opts.TabPageRegistration
        ' Typed in lower case, which shows that the clipboard text capitalises words while the
        ' stored values keep what was typed.
        opts.RegisterNameTextEdit.EditValue = "grace chapel"
        opts.AddressTextEdit.EditValue = "1 elm street"
        opts.CityTextEdit.EditValue = "springfield"
        opts.StateTextEdit.EditValue = "ST"
        opts.ZipTextEdit.EditValue = "12345"
        opts.CountryTextEdit.EditValue = "USA"
        opts.PhoneTextEdit.EditValue = "555-0100"
        opts.ContactNameTextEdit.EditValue = "ann lee"
        opts.ContactEmailTextEdit.EditValue = "ann@example.org"

        ' Copy capitalises the start of each word ("1 elm street" becomes "1 Elm Street") and
        ' joins city, state, zip, country and phone on one line; "ST" stays as typed.
        opts.ButtonCopyToClipboard.PerformClick()
        Assert.StartsWith("Sam, here is our information.  We will send a donation soon." & vbCrLf & vbCrLf &
                          "Grace Chapel" & vbCrLf & "1 Elm Street" & vbCrLf & "Springfield ST 12345 USA 555-0100" & vbCrLf & vbCrLf &
                          "Ann Lee" & vbCrLf, Clipboard.GetText())
        ' Only the name and the contact e-mail are written through their bindings, and those two
        ' are checked after the restart.
        ExitAndSave(opts, opts.RegisterNameTextEdit, opts.ContactEmailTextEdit)

        tithe.Quit()
        main = tithe.Start()
        ' Stored as typed, not capitalised.
        Assert.Equal("grace chapel", garvanexFormDefaults.DefaultsR.RegisterName)
        Assert.Equal("ann@example.org", garvanexFormDefaults.DefaultsR.ContactEmail)

        ' Print Registration previews the stored values.
        opts = OpenOptions(main)
        opts.TabControlDefaults.SelectedTab = opts.TabPageRegistration
        Using New DialogAnswerer()
            opts.ButtonPrintRegInfo.PerformClick()
        End Using
        ' The text of the first page of the report last shown in preview.
        Dim page = DevExpress.XtraReports.UI.XtraReport.LastPreviewed.PageTexts.First()
        Assert.Contains("grace chapel", page)
        ' The print uses the stored lower-case values, with city, state and zip on one line.
        Assert.Contains("springfield ST 12345", page)
        Assert.Contains("ann@example.org", page)
    End Sub

    <Fact>
    Public Sub AboutShowsItsLinksAndHowToRegister()
        Dim main = tithe.Start()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about = tithe.Forms.garvanexFormAbout
        Assert.Equal("http://www.donationsoft.example", about.LinkLabelWeb.Text)
        Assert.Equal("support@donationsoft.example", about.LinkLabelEmail.Text)
        Using dlg As New DialogAnswerer("OK")
            about.ButtonRegister.PerformClick()
            Assert.Equal("To register, please send a donation to:" & vbCrLf & "John Doe" & vbCrLf & "PO Box 12345" & vbCrLf & "Springfield XX 00000", dlg.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub TipsShowsItsTextAndCloses()
        Dim main = tithe.Start()
        main.TipsToolStripMenuItem.PerformClick()
        Dim tips = tithe.Forms.garvanexFormTips
        Assert.StartsWith("Keep your hands on the keyboard.", tips.TextBox1.Text)
        tips.ButtonExit.PerformClick()
        ' Exit closes and disposes the Tips window, so reading the default instance again would
        ' make a new one.
        Assert.True(tips.IsDisposed)
    End Sub
End Class
