Imports System.Reflection
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports Tithe

''' <summary>
''' The jobs of Custom Reports, opened from the Tithes window on a fresh data folder that holds
''' two donors, three gifts and two accounts.
''' </summary>
Public Class CustomReportsTests
    Implements IDisposable

    Private ReadOnly tithe As New TitheProgram
    ''' <summary>
    ''' main and reports stay Nothing until OpenReports or ShowReports runs, so every test starts
    ''' with OpenReports.
    ''' </summary>
    Private main As garvanexFormMain
    Private reports As garvanexFormReports
    ''' <summary>
    ''' This adapter reads and writes the Reports table directly, without the window, both to set up
    ''' templates and to check what the window stored.
    ''' </summary>
    Private ReadOnly templates As New DataSetReportsSQLiteTableAdapters.ReportsTableAdapter()

    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>Adds the donors, gifts and accounts (and a user template copied from an original when named), then opens Custom Reports.</summary>
    Private Sub OpenReports(Optional userTemplate As String = Nothing, Optional stream As String = Nothing)
        ' The rows are added after Start and before the Reports window opens, so the window's list
        ' and queries already see them.
        main = tithe.Start()
        Dim accounts As New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter()
        accounts.InsertQuery("100", "General Fund", "Deductible", "")
        accounts.InsertQuery("200", "Building Fund", "Deductible", "")
        Dim names As New DataSetTitherSQLiteTableAdapters.TitherTableAdapter()
        Dim gifts As New DataSetTithesSQLiteTableAdapters.TithesTableAdapter()
        Dim ids As New Dictionary(Of String, Long)
        ' Three gifts from two donors, 300 and 50 on account 100 and 25 on account 200. Account
        ' 100 therefore totals 300 + 50 = 350, and filtering to the second donor leaves 2 of the 3
        ' gift rows.
        For Each d In {("Able, Ann", 300D, "100"), ("Baker, Bob", 50D, "100"), ("Baker, Bob", 25D, "200")}
            ' The dictionary inserts each donor once, so the second donor's two gifts share one
            ' key. The value InsertQuery returns is used as that key.
            If Not ids.ContainsKey(d.Item1) Then ids(d.Item1) = CLng(names.InsertQuery(0, d.Item1, "", "1 Elm St", "Springfield", "ST", "12345", "", "", "", "", "", "", "", "Regular", False, False, False, False, False, False, False, "", Today))
            gifts.InsertQuery(ids(d.Item1), d.Item2, 0, 0, d.Item3, Today, "Cash", "")
        Next
        If userTemplate IsNot Nothing Then
            Dim original = Template("Donation Details-AT")
            ' A user template copies the original's grid view and options. If(stream, ...)
            ' replaces only a Nothing stream, so passing "" stores a template with an empty
            ' layout.
            templates.InsertQuery(userTemplate, "Tithes", "", True, "", If(stream, original.ReportStream), original.GridView, original.OptPledge, original.OptCanadian, original.OptActTypes, original.OptInclude)
        End If
        ShowReports()
    End Sub

    ''' <summary>Tithes window, Reports tab, "Custom Reports".</summary>
    Private Sub ShowReports()
        ' The reports window is reached the way a user reaches it: menu, then the Reports tab,
        ' then the button.
        main.TithesToolStripMenuItem.PerformClick()
        Dim tithes = tithe.Forms.garvanexFormTithes
        tithes.TabControlTithes.SelectedTab = tithes.TabPageReports
        tithes.ButtonReports.PerformClick()
        reports = tithe.Forms.garvanexFormReports
        ' DoEvents lets queued messages run, so the window has finished its start-up work before a
        ' test touches its list.
        Application.DoEvents()
    End Sub

    ''' <summary>The stored Reports rows.</summary>
    Private Function Stored() As List(Of DataSetReportsSQLite.ReportsRow)
        ' A new table is filled on every call, so each check reads the database as it is now.
        Dim table As New DataSetReportsSQLite.ReportsDataTable
        templates.Fill(table)
        Return table.Rows.Cast(Of DataSetReportsSQLite.ReportsRow).ToList()
    End Function

    ''' <summary>The stored Reports row of that name, or Nothing.</summary>
    Private Function Template(name As String) As DataSetReportsSQLite.ReportsRow
        ' A missing name gives Nothing; with duplicate names, the first row read wins.
        Return Stored().FirstOrDefault(Function(r) r.Name = name)
    End Function

    ''' <summary>Selects the template of that name in the list, as a click on it does.</summary>
    Private Sub Pick(name As String)
        ' Find returns -1 for a name not in the list, which fails the assertion with the name in
        ' its message.
        Dim position = reports.ReportsBindingSource.Find("Name", name)
        Assert.True(position >= 0, name & " is not listed")
        reports.ReportsBindingSource.Position = position
    End Sub

    Private ReadOnly Property Grid As GridView
        Get
            ' The view is read anew on every use because Get the Data changes the main view to
            ' suit the template (GridViewDonations, GridViewActSum).
            Return reports.GridControl1.MainView
        End Get
    End Property

    ''' <summary>Previews the selected template; returns the text of its pages.</summary>
    Private Function Preview() As String
        ' Clearing LastPreviewed first means the text returned can only come from this click.
        XtraReport.LastPreviewed = Nothing
        ' The preview window is closed as soon as it opens; its pages are read from LastPreviewed
        ' afterwards.
        Using dlg As New DialogAnswerer(New Action(Of Form)(Sub(f) f.Close()))
            reports.SimpleButtonPreviewReport.PerformClick()
        End Using
        Return String.Join(vbLf, XtraReport.LastPreviewed.PageTexts)
    End Function

    ''' <summary>Answers the report designer: replaces a text in its layout, presses Save and closes it.</summary>
    Private Shared Function Designer(find As String, replace As String) As Action(Of Form)
        Return Sub(f)
                   Dim panel = DirectCast(f, XRDesignFormEx).DesignPanel
                   ' The first text box found in the design panel is taken to be the layout's
                   ' text; find is replaced in it before Save.
                   Dim editor = AllControls(panel).OfType(Of TextBoxBase).First()
                   editor.Text = editor.Text.Replace(find, replace)
                   ' Save is pressed before Close so the new layout reaches the database.
                   AllControls(panel).OfType(Of ToolStrip).First().Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "Save").PerformClick()
                   f.Close()
               End Sub
    End Function

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' The search is depth-first: each control is followed by all of its descendants before its
        ' next sibling.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    <Fact>
    Public Sub GetTheDataShowsTheRowsOfTheTemplatesQuery()
        OpenReports()
        Pick("Donation Details-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Assert.Equal("GridViewDonations", Grid.Name)
        ' One grid row per gift: 3.
        Assert.Equal(3, Grid.RowCount)

        Pick("Accounts Summary-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Assert.Equal("GridViewActSum", Grid.Name)
        Assert.Equal(2, Grid.RowCount)
        ' Account 100's gifts total 300 + 50 = 350 and appear first; account 200 makes the second
        ' row.
        Assert.Equal(350D, CDec(Grid.GetRowCellValue(Grid.GetVisibleRowHandle(0), "TitheAmtTot")))
    End Sub

    <Fact>
    Public Sub PreviewShowsTheGridRowsAsFiltered()
        ' An empty stream gives "No Layout" no stored layout.
        OpenReports("No Layout", "")
        Pick("Donation Details-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        ' The filter leaves only the second donor's two gifts, and the preview must follow the
        ' grid as filtered.
        Grid.ActiveFilterString = "[LabelName] = 'Baker, Bob'"
        Dim text = Preview()
        Assert.Contains("Baker, Bob", text)
        Assert.DoesNotContain("Able, Ann", text)

        ' A template without a stored layout is printed by its built-in report class.
        Pick("No Layout")
        Preview()
        Assert.IsType(Of XtraReportDonations)(XtraReport.LastPreviewed)
    End Sub

    ''' <summary>The number of text lines drawn on a page below the rule under the column captions.</summary>
    Private Shared Function RowsDrawn(page As Bitmap) As Integer
        ' dark(y) counts the pixels in row y whose red value is under 128.
        Dim dark = Function(y As Integer) Enumerable.Range(0, page.Width).Count(Function(x) page.GetPixel(x, y).R < 128)
        ' The rule is the first pixel row that is more than half dark, the line drawn under the
        ' column captions.
        Dim rule = Enumerable.Range(0, page.Height).First(Function(y) dark(y) > page.Width \ 2)
        Dim inked = Enumerable.Range(rule + 1, page.Height - rule - 1).Select(Function(y) dark(y) > 0).ToList()
        ' Each run of consecutive inked rows is counted once, at its first row, so one run is one
        ' text line. For example, inked rows F,T,T,F,T give 2.
        Return inked.Where(Function(ink, i) ink AndAlso (i = 0 OrElse Not inked(i - 1))).Count()
    End Function

    <Fact>
    Public Sub PrintGridOpensThePrintPreviewOfTheGrid()
        OpenReports()
        Pick("Donation Details-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Dim document As Printing.PrintDocument = Nothing
        Dim page As Bitmap = Nothing
        Using dlg As New DialogAnswerer(New Action(Of Form)(Sub(f)
                                                                 document = DirectCast(f, PrintPreviewDialog).Document
                                                                 ' The page image is copied into a new Bitmap so its
                                                                 ' pixels can still be read after the dialog closes.
                                                                 page = New Bitmap(AllControls(f).OfType(Of PictureBox).Single().Image)
                                                                 f.Close()
                                                             End Sub))
            reports.SimpleButtonPrintGrid.PerformClick()
            ' Print Grid must open exactly one dialog, the print preview.
            Assert.Single(dlg.Texts)
        End Using
        Assert.NotNull(document)
        ' One drawn line per gift: 3.
        Assert.Equal(3, RowsDrawn(page))
    End Sub

    <Fact>
    Public Sub ArrangeTheGridFreezesSizesAndFitsColumns()
        OpenReports("My Details")
        Pick("My Details")
        reports.SimpleButtonGetTheData.PerformClick()
        ' The column is captured before Freeze so the same object can be checked after the view is
        ' reloaded.
        Dim first As GridColumn = Grid.Columns.Cast(Of GridColumn).First(Function(c) c.Visible AndAlso c.VisibleIndex = 0)
        reports.SimpleButtonFreeze.PerformClick()
        Assert.Equal(FixedStyle.Left, first.Fixed)
        Assert.Equal("UnFreeze First Column", reports.SimpleButtonFreeze.Text)
        ' A frozen first column and columns that fill the width hold together, and come back
        ' with the template's saved layout.
        reports.CheckBoxAutoSizeCol.Checked = True
        ' "OK" answers the message shown after saving.
        Using New DialogAnswerer("OK")
            reports.SimpleButtonSaveFilter.PerformClick()
        End Using
        ' Loading another template and then this one again makes the grid come back from the saved
        ' layout.
        Pick("Accounts Summary-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Pick("My Details")
        Using dlg As New DialogAnswerer()
            reports.SimpleButtonGetTheData.PerformClick()
            ' Reloading the saved layout must not open any dialog.
            Assert.Empty(dlg.Texts)
        End Using
        Assert.Equal(FixedStyle.Left, first.Fixed)
        Assert.True(Grid.OptionsView.ColumnAutoWidth)
        reports.CheckBoxAutoSizeCol.Checked = False
        reports.SimpleButtonFreeze.PerformClick()
        Assert.Equal(FixedStyle.None, first.Fixed)

        reports.SimpleButtonDragDropColumns.PerformClick()
        Dim chooser = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Customization")
        ' Unchecking an entry in the customization list hides the matching grid column; the entry
        ' "Check Num" is matched to the column CheckNum.
        Dim list = chooser.Controls.OfType(Of CheckedListBox).Single()
        list.SetItemChecked(list.Items.IndexOf("Check Num"), False)
        Assert.False(Grid.Columns("CheckNum").Visible)
        chooser.Close()

        reports.CheckBoxAutoSizeCol.Checked = True
        Assert.True(Grid.OptionsView.ColumnAutoWidth)
        ' Best Fit is disabled while columns fill the width, and enabled again once auto width is
        ' off.
        Assert.False(reports.SimpleButtonBestFitCol.Enabled)
        reports.CheckBoxAutoSizeCol.Checked = False
        ' Narrowing the column to 5 first shows that Best Fit widened it.
        first.Width = 5
        reports.SimpleButtonBestFitCol.PerformClick()
        Assert.True(first.Width > 5)
    End Sub

    <Fact>
    Public Sub SaveFilterKeepsTheGridFilterOfAUserTemplateOnly()
        OpenReports("My Details")
        Pick("My Details")
        reports.SimpleButtonGetTheData.PerformClick()
        ' The filter is set on the grid itself, so Save Filter must store it with the template's
        ' layout.
        Grid.ActiveFilterString = "[LabelName] = 'Baker, Bob'"
        Using dlg As New DialogAnswerer("OK")
            reports.SimpleButtonSaveFilter.PerformClick()
            Assert.Equal("Saved the filter and grid setting to this report", dlg.Texts.Single())
        End Using
        Pick("Accounts Summary-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Pick("My Details")
        reports.SimpleButtonGetTheData.PerformClick()
        ' After a reload, the saved filter still leaves only the second donor's 2 gift rows.
        Assert.Equal(2, Grid.RowCount)

        ' The original of the same view restores its plain layout: every row again.
        Pick("Donation Details-AT")
        reports.SimpleButtonGetTheData.PerformClick()
        Assert.Equal(3, Grid.RowCount)
        ' The original's layout is read before the refused save so the check can show the save
        ' left it unchanged.
        Dim plain = Template("Donation Details-AT").Layout
        Using dlg As New DialogAnswerer("OK")
            reports.SimpleButtonSaveFilter.PerformClick()
            Assert.StartsWith("You cannot change the grid settings for the original reports.", dlg.Texts.Single())
        End Using
        Assert.Equal(plain, Template("Donation Details-AT").Layout)
    End Sub

    <Fact>
    Public Sub DesignNewCopiesTheTemplateAndSavesTheDesignersLayout()
        OpenReports()
        Pick("Donation Details-AT")
        Dim count = Stored().Count
        ' The first click gets an empty name and stores nothing. The second names the copy and
        ' then answers "No" to the question that follows.
        Using dlg As New DialogAnswerer("input:", "input:My Details", "No")
            reports.SimpleButtonDesignNew.PerformClick()
            reports.SimpleButtonDesignNew.PerformClick()
        End Using
        ' Neither cancelled attempt may add a row.
        Assert.Equal(count, Stored().Count)

        ' Name, "Yes" to the question, then the designer, which replaces the text and saves; the
        ' designer's caption is the last text shown.
        Using dlg As New DialogAnswerer("input:My Details", "Yes", Designer("Donation Details", "Our Details"))
            reports.SimpleButtonDesignNew.PerformClick()
            Assert.Equal("Report Designer", dlg.Texts.Last())
        End Using
        Dim copy = Template("My Details")
        ' AllowEdit true marks the copy as a user template, one that can be edited and deleted.
        Assert.True(copy.AllowEdit)
        Assert.Contains("Our Details", copy.ReportStream)
        Pick("My Details")
        Assert.Contains("Our Details", Preview())
    End Sub

    <Fact>
    Public Sub OpenInDesignModeSavesAUserTemplateAndRefusesAnOriginal()
        OpenReports("My Details")
        Pick("My Details")
        ' On a user template, design mode opens the designer directly, and its Save writes the
        ' layout into the stored row.
        Using dlg As New DialogAnswerer(Designer("Donation Details", "Our Details"))
            reports.SimpleButtonOpenInDesignMode.PerformClick()
        End Using
        Assert.Contains("Our Details", Template("My Details").ReportStream)

        Pick("Donation Details-AT")
        ' An original gets a refusal message instead of the designer.
        Using dlg As New DialogAnswerer("OK")
            reports.SimpleButtonOpenInDesignMode.PerformClick()
            Assert.Equal("You cannot edit original reports.  Design a new template based on this one.", dlg.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub DeleteReportRemovesAUserTemplateOnly()
        OpenReports("My Details")
        Pick("My Details")
        ' "Yes" answers the confirmation, and the row is then gone from the database.
        Using dlg As New DialogAnswerer("Yes")
            reports.SimpleButtonDeleteReport.PerformClick()
            Assert.Equal("Are you sure?", dlg.Texts.Single())
        End Using
        Assert.Null(Template("My Details"))

        Pick("Donation Details-AT")
        ' For an original the window shows a refusal instead of asking, and the row stays.
        Using dlg As New DialogAnswerer("OK")
            reports.SimpleButtonDeleteReport.PerformClick()
            Assert.Equal("You cannot delete or edit original reports.", dlg.Texts.Single())
        End Using
        Assert.NotNull(Template("Donation Details-AT"))
    End Sub

    <Fact>
    Public Sub UpdateOriginalTemplatesRestoresThemFromTheEmptyDatabase()
        OpenReports("My Details")
        ' Originals are the rows with AllowEdit false; their sorted names are compared before and
        ' after the update.
        Dim originals = Stored().Where(Function(r) Not r.AllowEdit).Select(Function(r) r.Name).OrderBy(Function(n) n).ToList()
        ' Overwriting one original's stream with "broken" shows whether the update really rewrites
        ' it.
        templates.UpdateReportStream("broken", Template("Donation Details-AT").ReportID)
        Using dlg As New DialogAnswerer("Yes")
            reports.ButtonUpdateReportTemplates.PerformClick()
        End Using
        ' The same set of originals must come back, with the broken stream replaced, while the
        ' user template survives.
        Assert.Equal(originals, Stored().Where(Function(r) Not r.AllowEdit).Select(Function(r) r.Name).OrderBy(Function(n) n).ToList())
        Assert.NotEqual("broken", Template("Donation Details-AT").ReportStream)
        Assert.NotNull(Template("My Details"))

        ' The same on the next activation after a start that found the Update1.flg file.
        templates.UpdateReportStream("broken", Template("Donation Details-AT").ReportID)
        ' The flag file sits in the Tithe data folder; a restart after writing it must do the
        ' update again without any button.
        Dim flag = Path.Combine(tithe.TitheDir, "Update1.flg")
        File.WriteAllText(flag, "")
        tithe.Quit()
        main = tithe.Start()
        ShowReports()
        RaiseActivated(reports)
        ' The flag is gone after the window's activation, and the stream is restored.
        Assert.False(File.Exists(flag))
        Assert.NotEqual("broken", Template("Donation Details-AT").ReportStream)
    End Sub

    <Fact>
    Public Sub ShiftKeyShowsTheAdminListAndOptions()
        OpenReports()
        ' The Donor Totals Jan-Dec templates print months only the Tithes window's button fills.
        Dim monthTemplatesListed = Function() {"Donor Totals Jan-Dec", "Donor Totals Jan-Dec Pledges"}.Any(Function(n) reports.ReportsBindingSource.Find("Name", n) >= 0)
        Assert.False(monthTemplatesListed())
        Assert.False(reports.ButtonSetOptions.Visible)
        ' OnPreviewKeyDown is protected, so it is called through reflection to deliver Shift, as
        ' if pressed while design mode's button has focus.
        GetType(Control).GetMethod("OnPreviewKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(reports.SimpleButtonOpenInDesignMode, {New PreviewKeyDownEventArgs(Keys.Shift Or Keys.A)})
        Assert.True(reports.ButtonSetOptions.Visible)
        Assert.True(reports.CheckBoxListAllReports.Visible)
        reports.CheckBoxListAllReports.Checked = True
        ' Even with every report listed, the Donor Totals Jan-Dec templates stay hidden.
        Assert.False(monthTemplatesListed())
        Pick("Donation Details-Basic")

        Using dlg As New DialogAnswerer(New Action(Of Form)(Sub(f)
                                                                 Dim opts = DirectCast(f, garvanexFormSetRepOpt)
                                                                 opts.CheckBoxOptInclude.Checked = True
                                                                 opts.TextBoxReportName.Text = "Details for All"
                                                                 ' Save on the options form stores a new row under
                                                                 ' the typed name, with OptInclude set.
                                                                 opts.ButtonSave.PerformClick()
                                                             End Sub))
            reports.ButtonSetOptions.PerformClick()
        End Using
        Dim row = Template("Details for All")
        Assert.True(row.OptInclude)
        ' A template made through the admin options is stored as an original, with AllowEdit
        ' false.
        Assert.False(row.AllowEdit)
    End Sub

    <Fact>
    Public Sub SetSerialNumberStartsTheNextReceiptThere()
        OpenReports()
        ' "input:100" answers the prompt for the serial number.
        Using dlg As New DialogAnswerer("input:100")
            reports.SimpleButtonSetSerNum.PerformClick()
        End Using
        ' 99 is stored, one below the number entered, so the next receipt gets 100.
        Assert.Equal(99, main.LastSerialNum)
        Pick("Receipt for Donations over $249.99-AT")
        Dim text = Preview()
        ' Splitting on line feeds and spaces matches 100 as a whole word, not as part of a larger
        ' number.
        Assert.Contains("100", text.Split({vbLf, " "}, StringSplitOptions.RemoveEmptyEntries))
    End Sub
End Class
