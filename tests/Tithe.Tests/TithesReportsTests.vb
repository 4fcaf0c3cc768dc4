Imports System.Net
Imports System.Text.RegularExpressions
Imports DevExpress.XtraReports.UI
Imports Tithe

''' <summary>
''' The reports of the Tithes window's Reports tab, from the program's start, on three
''' donors with gifts this year on a Deductible (100), a Nondeductible (200) and a Quid Pro Quo
''' (300) account, a pledge, and one gift of last year.
''' </summary>
Public Class TithesReportsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own program
    ''' and Dispose tears it down afterwards.
    ''' </summary>
    Private ReadOnly tithe As New TitheProgram
    ''' <summary>
    ''' Set by OpenWithGifts or, in tests that need no gifts, straight from OpenTithes.
    ''' </summary>
    Private t As garvanexFormTithes
    ''' <summary>
    ''' The TitherIDs that AddName returns, used later to pick each donor and to insert their gifts.
    ''' </summary>
    Private able, baker, cole As Long

    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the Tithes window on the donors and gifts, with Able the current donor. Cole is marked
    ''' Don't Print Donation Rpt and Don't Print Label through Edit Name.
    ''' </summary>
    Private Sub OpenWithGifts()
        ' The accounts are added only after the window is open, so OpenTithes has already started
        ' the program behind these inserts.
        t = OpenTithes(tithe)
        ' One account of each type; the reports show the type and the account name that AddAccount
        ' builds, such as "Account 100".
        AddAccount("100", "Deductible")
        AddAccount("200", "Nondeductible")
        AddAccount("300", "Quid Pro Quo")
        able = AddName(t, "Able, Ann")
        baker = AddName(t, "Baker, Bob")
        cole = AddName(t, "Cole, Cy")
        With t.TithesTableAdapterSQLite    ' TitherID, TitheAmt, PledgeAmt, NonDeductAmt, AccountNum, TheDate, CheckNum, TithesNote
            ' Able's this-year gifts are 300 deductible by check 101 on account 100 and 20
            ' nondeductible in cash on account 200, so his year total is 320.
            .InsertQuery(able, 300D, 0D, 0D, "100", Today, "101", "")
            .InsertQuery(able, 0D, 0D, 20D, "200", Today, "Cash", "")
            ' Dated a year back, so the this-year date range must leave this 999 out of every
            ' report.
            .InsertQuery(able, 999D, 0D, 0D, "100", Today.AddYears(-1), "90", "")
            ' Baker gives 60 deductible plus 40 nondeductible in cash on the Quid Pro Quo account,
            ' and his only pledge is 500 on account 100.
            .InsertQuery(baker, 60D, 0D, 40D, "300", Today, "Cash", "")
            .InsertQuery(baker, 0D, 500D, 0D, "100", Today, "", "")
            ' Cole's 75 by check 102 counts toward the account and deposit figures but is left out
            ' of the per-donor reports once his flags are set.
            .InsertQuery(cole, 75D, 0D, 0D, "100", Today, "102", "")
        End With
        ' Edit Name works on the current donor, so Cole must be picked before the click.
        Pick(t, cole)
        ' Ticks both flags in the Edit Name window and saves them.
        Dim dontPrint As Action(Of Form) = Sub(f)
                                               Dim n = CType(f, garvanexFormNewName)
                                               n.DontPrintDonationRptCheckEdit.Checked = True
                                               n.DontPrintLabelCheckEdit.Checked = True
                                               n.ButtonSave.PerformClick()
                                           End Sub
        ' The dialog answerer hands the Edit Name window that the click opens to dontPrint.
        Using New DialogAnswerer(dontPrint)
            t.ButtonEditName.PerformClick()
        End Using
        ' Able is made current again, so "only this name" reports are about Able.
        Pick(t, able)
        t.TabControlTithes.SelectedTab = t.TabPageReports
        ' Activated takes the date range, this year, from the main window.
        RaiseActivated(t)
    End Sub

    ''' <summary>Sets the Tithes options of the Options window opened from the Tithes window, and closes it.</summary>
    Private Sub SetOptions(pledge As Boolean, actTypes As Boolean, canadian As Boolean)
        ' Options is opened from the Tithes window, and the program's Forms collection then holds
        ' the open instance.
        t.ButtonOptions.PerformClick()
        Dim opts = tithe.Forms.garvanexFormDefaults
        opts.TabControlDefaults.SelectedTab = opts.TabPageTithes
        opts.PledgeCheckEdit.Checked = pledge
        opts.ActTypesCheckEdit.Checked = actTypes
        opts.CanadianCheckEdit.Checked = canadian
        ' Saves the options and closes the window.
        StartAndOptionsTests.ExitAndSave(opts, opts.PledgeCheckEdit, opts.ActTypesCheckEdit, opts.CanadianCheckEdit)
    End Sub

    ''' <summary>Clicks the report button and closes its preview; returns the text of its pages.</summary>
    Private Function Preview(button As Button) As String
        ' Cleared first, so a button that shows no preview fails at the Join below instead of
        ' passing on the text of an earlier report.
        XtraReport.LastPreviewed = Nothing
        ' The preview window is closed as soon as it shows, which lets PerformClick return.
        Using New DialogAnswerer(New Action(Of Form)(Sub(f) f.Close()))
            button.PerformClick()
        End Using
        ' Pages are joined with line feeds, the same separator Lines uses, so Assert.Contains can
        ' check that printed items appear in sequence.
        Return String.Join(vbLf, XtraReport.LastPreviewed.PageTexts)
    End Function

    ''' <summary>Printed items that follow one another.</summary>
    Private Shared Function Lines(ParamArray items() As String) As String
        Return String.Join(vbLf, items)
    End Function

    <Fact>
    Public Sub DonationSummaryTotalsTheRangeForThisNameOrAllButThoseLeftOut()
        OpenWithGifts()
        ' Only Able: 300 deductible, 20 nondeductible and no pledge. Baker's figures and last
        ' year's 999 must be absent.
        Dim one = Preview(t.ButtonDonationSummary)
        Assert.Contains(Lines("Total for Able, Ann", "$300.00", "$20.00", "$0.00"), one)
        Assert.DoesNotContain("Baker", one)
        Assert.DoesNotContain("999", one)

        t.RadioButtonAllNames.Checked = True
        ' All names: Baker's line is 60, 40 and the 500 pledge, and the grand total is 300+60=360
        ' deductible and 20+40=60 nondeductible. Cole is missing and his 75 is not in the 360,
        ' because he is flagged Don't Print Donation Rpt.
        Dim all = Preview(t.ButtonDonationSummary)
        Assert.Contains(Lines("Total for Baker, Bob", "$60.00", "$40.00", "$500.00"), all)
        Assert.Contains(Lines("Total", "$360.00", "$60.00", "$500.00"), all)
        Assert.DoesNotContain("Cole", all)
    End Sub

    <Fact>
    Public Sub AReportForAllNamesRunsWithNoNameInTheList()
        ' An empty database: the All Names summary must still produce a preview, with no donor
        ' sections in it.
        t = OpenTithes(tithe)
        t.TabControlTithes.SelectedTab = t.TabPageReports
        RaiseActivated(t)
        t.RadioButtonAllNames.Checked = True
        Assert.DoesNotContain("Total for", Preview(t.ButtonDonationSummary))
    End Sub

    <Fact>
    Public Sub DonationDetailsAndComboListEachGiftWithTotals()
        OpenWithGifts()
        ' Each gift is one line, in the order account, account name, check, deductible,
        ' nondeductible, pledge. Able's donor total closes the section.
        Dim details = Preview(t.ButtonDonationDetails)
        Assert.Contains(Lines("100", "Account 100", "101", "$300.00", "$0.00", "$0.00"), details)
        Assert.Contains(Lines("200", "Account 200", "Cash", "$0.00", "$20.00", "$0.00", "Total for Able, Ann", "$300.00", "$20.00", "$0.00"), details)

        t.RadioButtonAllNames.Checked = True
        ' The combo report groups by account with a subtotal. Baker's gift on 300 shows today's
        ' date in M/d/yyyy form.
        Dim combo = Preview(t.ButtonDonationCombo)
        Assert.Contains(Lines("300 Account 300", Today.ToString("M/d/yyyy"), "Cash", "$60.00", "$40.00", "$0.00", "Subtotal Account 300"), combo)
        Assert.Contains(Lines("Total", "$360.00", "$60.00", "$500.00"), combo)
    End Sub

    <Fact>
    Public Sub ReceiptsAreNumberedFromTheFirstSerialNumOnePerDonorAndSpellTheAmount()
        OpenWithGifts()
        t.RadioButtonAllNames.Checked = True
        ' The first serial number is typed into the input box this click opens.
        Using New DialogAnswerer("input:100")
            t.ButtonSetFirstSerNum.PerformClick()
        End Using
        ' With all names, Able gets receipt 100 and Baker gets 101, each with the name printed
        ' first name first. Able's amount in words is his 300 deductible only, not 320.
        Dim us = Preview(t.ButtonReceipt)
        Assert.Contains(Lines("Receipt No.", "100", "Ann Able"), us)
        Assert.Contains(Lines("Receipt No.", "101", "Bob Baker"), us)
        Assert.Matches("\nThree Hundred +Dollars and No Cents\n", us)
        Assert.Contains("No goods or services were provided in exchange for these contributions.", us)

        ' A second receipt for the last donor alone starts again at the number set.
        SetOptions(pledge:=True, actTypes:=True, canadian:=True)
        ' Only Baker, with the first number set to 200 again. The Canadian option switches to the
        ' official income tax receipt heading. His amount in words is the 60 deductible, not the
        ' 100 given.
        t.RadioButtonOnlyThisName.Checked = True
        Pick(t, baker)
        Using New DialogAnswerer("input:200")
            t.ButtonSetFirstSerNum.PerformClick()
        End Using
        Dim canadian = Preview(t.ButtonReceipt)
        Assert.Contains("Official Receipt for Income Tax Purposes", canadian)
        Assert.Contains(Lines("Receipt No.", "200", "Bob Baker"), canadian)
        Assert.DoesNotContain("Ann Able", canadian)
        Assert.Matches("\nSixty +Dollars and No Cents\n", canadian)
    End Sub

    <Fact>
    Public Sub AccountsSummaryAndDetailsTotalEachAccountWithItsGifts()
        OpenWithGifts()
        ' Account 100 adds Able's 300 and Cole's 75, which gives 375. Cole's gift counts here
        ' because the flag applies only to donor reports. The grand total is 375+60=435 deductible
        ' with Baker's 500 pledge.
        Dim summary = Preview(t.ButtonAccountsSummary)
        Assert.Contains(Lines("100", "Account 100", "Deductible", "$375.00", "$0.00", "$500.00"), summary)
        Assert.Contains(Lines("300", "Account 300", "Quid Pro Quo", "$60.00", "$40.00", "$0.00"), summary)
        Assert.Contains(Lines("Total", "$435.00", "$60.00", "$500.00"), summary)

        ' In the details, the fourth amount column of Baker's line is 60+40=100, and it shows
        ' $0.00 in the total of account 100, which has no nondeductible gifts.
        Dim details = Preview(t.ButtonAccountsDetails)
        Assert.Contains(Lines("300 Account 300", Today.ToString("M/d/yyyy"), "Baker, Bob", "$60.00", "$40.00", "$0.00", "$100.00", "Total for Account 300"), details)
        Assert.Contains(Lines("Total for Account 100", "$375.00", "$0.00", "$500.00", "$0.00"), details)
    End Sub

    <Fact>
    Public Sub TreasurerButtonsPreviewTheirReports()
        OpenWithGifts()
        ' Cole is still in the phone directory: his flags cover only donation reports and labels.
        ' The numbers are the ones AddName gives every donor.
        Assert.Contains(Lines("Cole, Cy", "555-0101", "555-0102"), Preview(t.ButtonPhoneDirectory))
        ' Baker's pledge of today is no money received: four items, on the slip of Custom Reports too.
        Dim slip = Lines("Total", "$120.00", "$375.00", "Number of items:", "4")
        ' Cash is Able's 20 plus Baker's 60+40, which makes 120. Checks are 300+75=375.
        Assert.Contains(slip, Preview(t.ButtonDepositSlip))
        Assert.Contains(Lines("300", "Account 300", "Quid Pro Quo"), Preview(t.ButtonAccountNames))
        ' Twelve month figures, the given amount in the current month and 0.00 in the others.
        Dim months = Function(amount As String) Enumerable.Range(1, 12).Select(Function(m) If(m = Today.Month, amount, "0.00"))
        ' Able's month figure is 300+20=320.
        Assert.Contains(Lines({"Able, Ann"}.Concat(months("320.00")).ToArray()), Preview(t.ButtonDonorTotalsJanDec))
        ' The Pledges choice switches the Jan–Dec totals to pledged amounts, so Baker shows 500.
        t.RadioButtonPledges.Checked = True
        Assert.Contains(Lines({"Baker, Bob"}.Concat(months("500.00")).ToArray()), Preview(t.ButtonDonorTotalsJanDec))
        ' The labels use the full address AddName stores. Cole is left out by his Don't Print
        ' Label flag.
        Dim labels = Preview(t.ButtonAveryLabels)
        Assert.Contains(Lines("Ann Able", "10 Elm St", "Springfield ST 12345", "USA", "Bob Baker"), labels)
        Assert.DoesNotContain("Cole", labels)

        t.ButtonReports.PerformClick()
        Dim reports = tithe.Forms.garvanexFormReports
        ' Custom Reports picks a stored report by name, and its Deposit Slip must match the slip
        ' the treasurer button prints.
        reports.ReportsBindingSource.Position = reports.ReportsBindingSource.Find("Name", "Deposit Slip")
        Assert.Contains(slip, Preview(reports.SimpleButtonPreviewReport))
    End Sub

    ''' <summary>The printed words of the last preview's first page, with their left and right edges in 1/100 inch (pdftotext -bbox).</summary>
    Private Function PrintedWords() As List(Of (Text As String, Left As Double, Right As Double, Top As Double))
        ' The last preview is exported to PDF and read back as word boxes from pdftotext with
        ' -bbox, for page 1 only.
        Dim pdf As New MemoryStream()
        XtraReport.LastPreviewed.ExportToPdf(pdf)
        ' pdftotext gives coordinates in points (1/72 inch). Dividing by 0.72 turns left and right
        ' into 1/100 inch, the report's default unit, while Top stays in points and is only
        ' compared with other tops. HtmlDecode undoes entities such as &amp; in the word text.
        Return Regex.Matches(tithe.PdfText(pdf.ToArray(), "-bbox -l 1"), "xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)"" yMax=""[\d.]+"">([^<]*)<").Cast(Of Match)() _
            .Select(Function(m) (WebUtility.HtmlDecode(m.Groups(4).Value), CDbl(m.Groups(1).Value) / 0.72, CDbl(m.Groups(3).Value) / 0.72, CDbl(m.Groups(2).Value))).ToList()
    End Function

    <Fact>
    Public Sub DonorTotalsJanDecPrintsEachMonthInsideItsColumn()
        ' Widths, not totals, are checked: ten donors each give and pledge 99,999.99 every month,
        ' which makes a month's total 10 × 99,999.99 = 999,999.90, the widest figure a column must
        ' hold.
        t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        ' Ten donors of 99,999.99 a month: each month's total is 999,999.90.
        For Each name In {"Adams, Alice"}.Concat(Enumerable.Range(1, 9).Select(Function(i) "Donor " & i))
            Dim id As Long = AddName(t, name)
            For m = 1 To 12
                ' The first of each month this year, so every month column is filled for both
                ' views.
                t.TithesTableAdapterSQLite.InsertQuery(id, 99999.99D, 99999.99D, 0D, "100", New Date(Today.Year, m, 1), "", "")
            Next
        Next
        t.TabControlTithes.SelectedTab = t.TabPageReports
        RaiseActivated(t)
        t.RadioButtonAllNames.Checked = True
        ' Once for donations and once for pledges, with the same figures in both.
        For Each pledges In {False, True}
            t.RadioButtonPledges.Checked = pledges
            Preview(t.ButtonDonorTotalsJanDec)
            Dim report = XtraReport.LastPreviewed
            ' Each control of the single detail band gives one column. Its left and right edges
            ' are shifted by the left margin, so they share the page coordinates of the PDF words.
            Dim columns = report.Bands.OfType(Of DetailBand)().Single().Controls.Cast(Of XRControl)() _
                .Select(Function(c) (Left:=report.Margins.Left + c.LocationFloat.X, Right:=report.Margins.Left + c.LocationFloat.X + c.SizeF.Width)).ToList()
            Dim words = PrintedWords()
            ' Amounts are the words that start with a digit and hold a dot, which leaves out names
            ' and the "Donor n" numbers.
            Dim figures = words.Where(Function(w) Char.IsDigit(w.Text(0)) AndAlso w.Text.Contains(".")).ToList()
            ' Ten donor rows plus the totals row, 12 figures each: 12 × 11 = 132 on the first
            ' page.
            Assert.Equal(12 * 11, figures.Where(Function(w) w.Text = "99,999.99" OrElse w.Text = "999,999.90").Count())
            For Each w In figures
                Assert.True(columns.Any(Function(c) c.Left <= w.Left AndAlso w.Right <= c.Right), w.Text & " runs out of its column")
            Next
            ' pdftotext splits "Adams, Alice" into two words. Alice must sit on the same line as
            ' Adams and end inside the first column, so the name neither wraps nor runs into
            ' January.
            Dim adams = words.First(Function(w) w.Text = "Adams,")
            Assert.Contains(words, Function(w) w.Text = "Alice" AndAlso w.Top = adams.Top AndAlso w.Right <= columns(0).Right)
        Next
    End Sub

    <Fact>
    Public Sub OptionsPickTheNoPledgesAndTheBasicTemplates()
        OpenWithGifts()
        t.RadioButtonAllNames.Checked = True
        ' With the pledge option off, the summary has no Pledged column and no 500.
        SetOptions(pledge:=False, actTypes:=True, canadian:=False)
        Dim noPledges = Preview(t.ButtonDonationSummary)
        Assert.Contains(Lines("Total for Baker, Bob", "$60.00", "$40.00", "Total"), noPledges)
        Assert.DoesNotContain("Pledged", noPledges)
        Assert.DoesNotContain("$500.00", noPledges)

        ' Act Types can be turned off once every account is deductible.
        t.ButtonAccounts.PerformClick()
        Dim a = tithe.Forms.garvanexFormAccounts
        For Each num In {"200", "300"}
            a.AccountsBindingSource.Position = a.AccountsBindingSource.Find("AccountNum", num)
            ' Yes answers the delete question.
            Using New DialogAnswerer("Yes")
                a.ButtonDeleteAct.PerformClick()
            End Using
        Next
        SetOptions(pledge:=True, actTypes:=False, canadian:=False)
        ' The basic template has only Donations and Pledged. The total is Able's 300 (Baker's 60
        ' went with account 300, and Cole is flagged) and Baker's 500 pledge.
        Dim basic = Preview(t.ButtonDonationSummary)
        Assert.Contains(Lines("Account Name", "Donations", "Pledged"), basic)
        Assert.Contains(Lines("Total", "$300.00", "$500.00"), basic)
        Assert.DoesNotContain("Nondeduct.", basic)
    End Sub
End Class
