Imports Tithe

''' <summary>
''' The Utility window, opened from the Tithes window's Utility button (or File,
''' Utility), imports a CSV file or a Tithe 4 export, deletes gifts or all data, and replaces a
''' gift date.
''' </summary>
Public Class UtilityTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own program, disposed when the test ends.
    ''' </summary>
    Private ReadOnly tithe As New TitheProgram

    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>
    ''' Starts the program with one donor (envelope 101, "Smith, John") who gave 10 on 2024-03-01
    ''' and 20 on 2024-03-15 to account 100 "General Fund", then opens Utility from the Tithes
    ''' window, or from the main window's File menu.
    ''' </summary>
    Private Function OpenUtility(Optional fromFileMenu As Boolean = False) As garvanexFormUtility
        Dim main = tithe.Start()
        Call New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().InsertQuery("100", "General Fund", "Deductible", "")
        ' Envelope 101 is what the CSV rows match on and what the Tithe 4 import hands to another
        ' donor.
        Dim id = CLng(New DataSetTitherSQLiteTableAdapters.TitherTableAdapter().InsertQuery(101, "Smith, John", "", "1 Elm St", "Salem", "OR", "97301", "", "", "", "Home Phone", "Work Phone", "", "", "Regular", False, False, False, True, False, False, False, "", Today))
        Dim gifts As New DataSetTithesSQLiteTableAdapters.TithesTableAdapter
        ' Two gifts in March 2024 for the date range and date replacement tests, outside any range
        ' that uses today's date.
        gifts.InsertQuery(id, 10D, 0D, 0D, "100", #3/1/2024#, "", "")
        gifts.InsertQuery(id, 20D, 0D, 0D, "100", #3/15/2024#, "", "")
        If fromFileMenu Then
            main.UtilityToolStripMenuItem.PerformClick()
        Else
            main.TithesToolStripMenuItem.PerformClick()
            tithe.Forms.garvanexFormTithes.ButtonUtility.PerformClick()
        End If
        Return tithe.Forms.garvanexFormUtility
    End Function

    Private Function Donors() As DataSetTitherSQLite.TitherDataTable
        ' Assigning to the function's name makes the table the return value, and Fill loads it in
        ' place.
        Donors = New DataSetTitherSQLite.TitherDataTable
        Call New DataSetTitherSQLiteTableAdapters.TitherTableAdapter().Fill(Donors)
    End Function

    Private Function Gifts() As DataSetTithesSQLite.TithesDataTable
        Return New DataSetTithesSQLiteTableAdapters.TithesTableAdapter().GetData()
    End Function

    Private Function Accounts() As DataSetAccountsSQLite.AccountsDataTable
        Return New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().GetData()
    End Function

    ''' <summary>Gifts as "LabelName|AccountNum|yyyy-MM-dd|TitheAmt|NonDeductAmt|TithesNote", sorted.</summary>
    Private Function GiftLines() As List(Of String)
        ' Maps each TitherID to its label name so every gift line shows its donor by name.
        Dim names = Donors().ToDictionary(Function(d) d.TitherID, Function(d) d.LabelName)
        ' Each gift becomes one text line and the lines are sorted, so assertions don't depend on
        ' row order. Amounts print as stored, so 25.00 shows as 25.
        Return Gifts().AsEnumerable().Select(Function(g) String.Join("|", names(g.TitherID), g("AccountNum"), CDate(g("TheDate")).ToString("yyyy-MM-dd"),
                                                      g("TitheAmt"), g("NonDeductAmt"), g("TithesNote"))).OrderBy(Function(s) s).ToList()
    End Function

    Private Function WriteFile(name As String, ParamArray lines() As String) As String
        ' Written under the program's Drive folder, where the import reads the file from.
        Dim file = Path.Combine(tithe.Drive, name)
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    <Fact>
    Public Sub ImportCsvFile()
        Dim util = OpenUtility(fromFileMenu:=True)
        ' Rows cover a known envelope, a new donor, an envelope that isn't a number, a missing
        ' account, and a quoted row with commas inside the amount and the note.
        Dim csv = WriteFile("gifts.csv",
            "ENVELOPE,ACCOUNTNAME,AMOUNT,THEDATE,FIRSTNAME,LASTNAME,EMAIL,NOTES",
            "101,General Fund,$25.00,2024-04-07,John,Smith,,april",
            "202,General Fund,40,2024-04-07,Mary,Jones,mary@example.org,first gift",
            "X7,General Fund,5,2024-04-07,Sam,Lee,,",
            "101,Missions,15,2024-04-07,John,Smith,,",
            """101"",General Fund,""1,000.00"",2024-04-08,John,Smith,,""for March, April""")
        Dim before = GiftLines()

        ' "Analyze Only" is ticked when the window opens: the report is made, nothing is written.
        Using dlg As New DialogAnswerer("OK", "file:" & csv)
            util.ButtonImportCSV.PerformClick()
        End Using
        Assert.Contains("Envelope: 101 was found & name matched: Smith found within Smith, John.  Account: 100 General Fund", util.TextBoxCSV.Text)
        Assert.Contains("Envelope:202 Not Found   Last: Jones Adding New Name", util.TextBoxCSV.Text)
        ' Analyze Only writes the report, but donors and gifts stay unchanged.
        Assert.Equal(1, Donors().Count)
        Assert.Equal(before, GiftLines())

        util.CheckBoxAnalyzeOnly.Checked = False
        Using dlg As New DialogAnswerer("OK", "file:" & csv)
            util.ButtonImportCSV.PerformClick()
        End Using
        ' The real import adds Jones under envelope 202, with the email and a Regular giver type.
        Dim jones = Donors().Single(Function(d) d("Envelope") = 202)
        Assert.Equal({"Jones, Mary", "mary@example.org", "Regular"}, {jones.LabelName, jones.Email, jones("GiverType")})
        ' Three gifts are added: Jones 40, Smith 25, and the quoted 1,000.00 as 1000. The note
        ' keeps a trailing space. The X7 and Missions rows add nothing.
        Assert.Equal(before.Concat({"Jones, Mary|100|2024-04-07|40|0|first gift", "Smith, John|100|2024-04-07|25|0|april", "Smith, John|100|2024-04-08|1000|0|for March, April "}).OrderBy(Function(s) s), GiftLines())
        Dim report = util.TextBoxCSV.Text
        Assert.Contains("Added  Jones, Mary", report)
        Assert.Contains("--> Envelope # X7 is NOT numeric.   Name:  Sam Lee", report)
        Assert.Contains("--> Account Missions does not exist in Tithe.", report)

        ' A file without LASTNAME is refused before anything is written.
        Dim bad = WriteFile("bad.csv", "ENVELOPE,ACCOUNTNAME,AMOUNT,THEDATE,FIRSTNAME", "303,General Fund,9,2024-04-08,Ann")
        before = GiftLines()
        ' The third recorded text is the missing-column message, and gifts and donors are
        ' unchanged.
        Using dlg As New DialogAnswerer("OK", "file:" & bad, "OK")
            util.ButtonImportCSV.PerformClick()
            Assert.Equal("The CSV file is missing required columns: LASTNAME ", dlg.Texts(2))
        End Using
        Assert.Equal(before, GiftLines())
        Assert.Equal(2, Donors().Count)
    End Sub

    ''' <summary>A Tithe 4 donor line: key, name, address, envelope in the fixed columns the import reads.</summary>
    Private Shared Function DonorLine(key As String, name As String, address As String, envelope As String) As String
        ' Fixed-width fields: key 10, name 40, a blank 40, address 40, city 17, state 3, zip 12, a
        ' blank 18, phone 13, blanks of 35, type 12, 36 and 40, and then the envelope in 11, so
        ' the envelope starts at column 316.
        Return key.PadRight(10) & name.PadRight(40) & "".PadRight(40) & address.PadRight(40) & "Salem".PadRight(17) &
            "OR".PadRight(3) & "97301".PadRight(12) & "".PadRight(18) & "555-0100".PadRight(13) & "".PadRight(35) &
            "Regular".PadRight(12) & "".PadRight(36) & "".PadRight(40) & envelope.PadRight(11) & "note"
    End Function

    ''' <summary>A Tithe 4 gift line: account number and name, date, amount, transaction id, in-kind, memo.</summary>
    Private Shared Function GiftLine(account As String, accountName As String, theDate As String, amount As String) As String
        ' Fixed-width fields: blank 10, account 6, account name 30, date 12, amount 12, and two
        ' blanks of 8 and 12, so the memo starts at column 90.
        Return "".PadRight(10) & account.PadRight(6) & accountName.PadRight(30) & theDate.PadRight(12) & amount.PadRight(12) &
            "".PadRight(8) & "".PadRight(12) & "memo"
    End Function

    <Fact>
    Public Sub ImportTithe4ExportFile()
        Dim util = OpenUtility()
        ' Adams keeps envelope 101, which the deleted Smith had; "*" makes Building Fund nondeductible.
        Dim exp = WriteFile("TitheExp.txt",
            DonorLine("A1", "Adams, Ann", "2 Oak St", "101"),
            GiftLine("100", "General Fund", "2023-01-08", "50.00"),
            GiftLine("250", "Building Fund*", "2023-01-08", "30.00"),
            DonorLine("CLARKCARL1", "Clark, Carl", "4 Ash St", "16"),
            GiftLine("10", "Youth", "2023-01-15", "12.00"),
            GiftLine("1", "Choir", "2023-01-15", "7.00"),
            DonorLine("B2", "Brown, Bob", "3 Pine St", "15"),
            GiftLine("100", "General Fund", "2023-02-05", "20.00"),
            "")

        util.TabControl1.SelectedTab = util.Import
        ' The third dialog asks to clear existing data, and Yes deletes Smith and his gifts first.
        Using dlg As New DialogAnswerer("OK", "file:" & exp, "Yes")
            util.ButtonImportFromATithe4ExpFile.PerformClick()
            Assert.Equal("Delete existing data and continue?", dlg.Texts(2))
        End Using

        ' A key that fills all ten columns, account 1 after 10 and 100, and a blank last line.
        Assert.Equal({"Adams, Ann|101|", "Brown, Bob|15|", "Clark, Carl|16|"}, Donors().AsEnumerable().Select(Function(d) d.LabelName & "|" & d("Envelope") & "|" & d.Phone2).OrderBy(Function(s) s))
        ' A trailing "*" marks the account Nondeductible but stays in its name. Accounts 1, 10 and
        ' 100 stay separate.
        Assert.Equal({"1|Choir|Deductible", "10|Youth|Deductible", "100|General Fund|Deductible", "250|Building Fund*|Nondeductible"},
                     Accounts().AsEnumerable().Select(Function(a) a("AccountNum") & "|" & a("AccountName") & "|" & a("AccountType")).OrderBy(Function(s) s))
        ' The 30 on the starred account goes to NonDeductAmt, and every gift keeps the memo from
        ' its line.
        Assert.Equal({"Adams, Ann|100|2023-01-08|50|0|memo", "Adams, Ann|250|2023-01-08|0|30|memo", "Brown, Bob|100|2023-02-05|20|0|memo",
                      "Clark, Carl|1|2023-01-15|7|0|memo", "Clark, Carl|10|2023-01-15|12|0|memo"}, GiftLines())
    End Sub

    <Fact>
    Public Sub DeleteDonationsInADateRange()
        Dim util = OpenUtility()
        util.TabControl1.SelectedTab = util.Delete
        ' From 3/2 to 3/15: the 3/1 gift is outside, and the 3/15 gift is inside because the range
        ' includes its end day.
        util.DateTimePickerStart.Value = #3/2/2024#
        util.DateTimePickerEnd.Value = #3/15/2024#
        ' No leaves both gifts. Yes asks a single question and then deletes only the 3/15 gift.
        Using dlg As New DialogAnswerer("No")
            util.ButtonDeleteDonationsByDateRange.PerformClick()
        End Using
        Assert.Equal(2, Gifts().Count)

        Using dlg As New DialogAnswerer("Yes")
            util.ButtonDeleteDonationsByDateRange.PerformClick()
            Assert.Equal("Are you sure and do you have a backup?", dlg.Texts.Single())
        End Using
        Assert.Equal({"Smith, John|100|2024-03-01|10|0|"}, GiftLines())
    End Sub

    <Fact>
    Public Sub DeleteAllData()
        Dim util = OpenUtility()
        util.TabControl1.SelectedTab = util.Delete
        Dim reports As New DataSetReportsSQLite.ReportsDataTable
        ' Fill returns the number of stored reports, which must be the same after the delete.
        Dim reportCount = New DataSetReportsSQLiteTableAdapters.ReportsTableAdapter().Fill(reports)
        Using dlg As New DialogAnswerer("Yes")
            util.ButtonDeleteAllData.PerformClick()
        End Using
        ' Donors, gifts and accounts are all emptied. The reports remain, and the defaults keep
        ' their one row.
        Assert.Equal(0, Donors().Count + Gifts().Count + Accounts().Count)
        Assert.Equal(reportCount, New DataSetReportsSQLiteTableAdapters.ReportsTableAdapter().Fill(reports))
        Assert.Equal(1, New DataSetDefaultsSQLiteTableAdapters.DefaultsTableAdapter().Fill(New DataSetDefaultsSQLite.DefaultsDataTable))
    End Sub

    <Fact>
    Public Sub ReplaceADate()
        Dim util = OpenUtility()
        util.TabControl1.SelectedTab = util.Replace
        util.DateTimePickerDateToReplace.Value = #3/1/2024#
        util.DateTimePickerDateReplacement.Value = #4/1/2024#
        ' Only the gift dated 3/1 moves to 4/1, and the 3/15 gift stays as it was.
        Using dlg As New DialogAnswerer("Yes")
            util.ButtonReplaceDate.PerformClick()
        End Using
        Assert.Equal({"Smith, John|100|2024-03-15|20|0|", "Smith, John|100|2024-04-01|10|0|"}, GiftLines())
    End Sub
End Class
