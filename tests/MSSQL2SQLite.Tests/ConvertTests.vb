Imports MSSQL2SQLite

''' <summary>
''' MSSQL2SQLite converts a Tithe 5 database into Tithe.db3. The Tithe.mdf is made from
''' 002_MSSQL2SQLite/Tithe5.sql and served by the running SQL Server Express stand-in; the test process
''' needs its Kerberos settings (eval "$(stubs/SqlExpress/sqlexpress.sh start DIR)").
''' </summary>
Public Class ConvertTests
    Implements IDisposable

    ''' <summary>
    ''' FindTop walks up from the test assembly's folder until it finds the one holding Tithe6.sln.
    ''' Being Shared, it runs once for the class, and every script and schema path in the setup is
    ''' built from it.
    ''' </summary>
    Private Shared ReadOnly top As String = FindTop()
    ''' <summary>
    ''' Each test instance gets its own temp folder, named with a fresh GUID in "N" form (32 hex
    ''' digits, no dashes), so tests never see each other's databases; Dispose deletes the whole
    ''' tree.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "MSSQL2SQLiteConvert" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The constructor builds the source database at this path with sqlite3, from the Tithe5.sql
    ''' schema followed by Tithe5Rows.
    ''' </summary>
    Private ReadOnly mdf As String = Path.Combine(root, "Tithe5", "Tithe.mdf")
    ' Form1 finds <SYSTEMDRIVE>\Users\Public\Tithe6\Data1\Tithe.db3 at start.
    Private ReadOnly db3 As String = Path.Combine(root, "Users", "Public", "Tithe6", "Data1", "Tithe.db3")

    ''' <summary>
    ''' The rows exercise each conversion case the tests check: a State and a Zip longer than Tithe
    ''' 6 holds ("Illinois" comes out as "Il", the 13-character Zip as its first 10 characters), a
    ''' donor whose columns are mostly NULL, one account of each type including Non-Cash, a
    ''' pledge-only gift, and two Nondeduct notes, one with "$" and one without.
    ''' </summary>
    Private Const Tithe5Rows As String = "
INSERT INTO Tither (TitherID, Envelope, LabelName, Address, City, State, Zip, Email, SendReportsViaEMail, MailList2, TitherNote) VALUES
 (1, 101, 'Adams, Ann', '1 Main St', 'Springfield', 'Illinois', '62701-1234-99', 'ann@example.com', 1, 1, 'Prefers e-mail'),
 (2, 102, 'Baker, Bob', '2 Oak Ave', 'Dayton', 'OH', '45402', NULL, 0, 0, NULL),
 (3, NULL, 'Cole, Cy', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
INSERT INTO Accounts VALUES (1, '100', 'General Fund', 'Deductible', 'Weekly offering'),
 (2, '200', 'Coffee', 'Nondeductible', NULL), (3, '300', 'Dinner', 'Quid Pro Quo', NULL), (4, '400', 'Goods', 'Non-Cash', NULL);
INSERT INTO Tithes VALUES (1, 1, 100, 0, '100', '2024-01-07 00:00:00', '1001', NULL),
 (2, 2, 50, 0, '200', '2024-01-14 00:00:00', NULL, NULL),
 (3, 1, 75, 0, '300', '2024-02-03 00:00:00', '1002', 'Nondeduct ($25.00) dinner'),
 (4, 3, 0, 520, '100', '2024-01-01 00:00:00', NULL, 'Pledge 2024'),
 (5, 2, 40, 0, '400', '2024-03-01 00:00:00', NULL, 'Books'),
 (6, 2, 30, 0, '300', '2024-03-02 00:00:00', NULL, 'Nondeduct (25.00) raffle');
INSERT INTO Defaults (DefaultsID, Header1, Header2, Header3, Header4, Canadian, DonationMsg, ReceiptMsg) VALUES
 (1, 'First Church', '10 Church St', 'Springfield, IL 62701', '(217) 555-0100', 0, 'Thank you for your gifts.', 'No goods or services were provided.');"

    ''' <summary>
    ''' The order matters: the folder and SYSTEMDRIVE must exist before create-db.sh fills the
    ''' Tithe6 folder under root, the folder Form1 searches at start.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Path.GetDirectoryName(mdf))
        Directory.SetCurrentDirectory(root)
        ' SYSTEMDRIVE is process-wide, so pointing it at root sends Form1's start-up lookup into
        ' this test's folder. That is one reason the assembly turns off parallel test runs.
        Environment.SetEnvironmentVariable("SYSTEMDRIVE", root)
        ' An empty input string just closes the script's standard input at once.
        Run("sh", Path.Combine(top, "003_Tithe", "create-db.sh") & " """ & Path.Combine(root, "Users", "Public", "Tithe6") & """", "")
        ' -bail makes sqlite3 stop at the first failing statement and exit nonzero, so Run's
        ' exit-code assertion fails the setup if the schema or rows don't load. The rows come
        ' after the schema so their tables already exist.
        Run("sqlite3", "-bail """ & mdf & """", File.ReadAllText(Path.Combine(top, "002_MSSQL2SQLite", "Tithe5.sql")) & Tithe5Rows)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Moving the working directory out of root first means the folder being deleted is not the
        ' process's current directory.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(root, True)
    End Sub

    Private Shared Function FindTop() As String
        Dim d As String = Path.GetDirectoryName(GetType(ConvertTests).Assembly.Location)
        ' If no ancestor holds Tithe6.sln, d eventually becomes Nothing and the next call throws,
        ' which fails the class setup instead of looping forever.
        While Not File.Exists(Path.Combine(d, "Tithe6.sln"))
            ' The trailing "/" is trimmed because GetDirectoryName("/a/b/") returns "/a/b", the
            ' same folder; trimmed, it returns "/a".
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Return d
    End Function

    ''' <summary>Runs a program with the given standard input and returns its output.</summary>
    Private Shared Function Run(program As String, arguments As String, input As String) As String
        ' Redirecting the standard streams requires UseShellExecute = False.
        Dim info As New Diagnostics.ProcessStartInfo(program, arguments) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
            p.StandardInput.Write(input)
            ' Closing standard input sends end-of-input, which programs like sqlite3 need before
            ' they finish and exit.
            p.StandardInput.Close()
            ' All output is read before WaitForExit, so the child never blocks on a full output
            ' pipe while the test waits for it.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0, program & " " & arguments & " failed")
            Return output
        End Using
    End Function

    Private Function Rows(sql As String) As String()
        ' sqlite3's default list mode separates columns with "|", prints NULL as nothing and ends
        ' each row with a line feed. Splitting on LF with RemoveEmptyEntries therefore yields one
        ' string per row and no trailing empty element.
        Return Run("sqlite3", """" & db3 & """", sql).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' The target Tithe.db3 is already found at start through SYSTEMDRIVE, so picking the source
    ''' file alone must enable Convert.
    ''' </summary>
    Private Function StartWithTithe5File() As Form1
        Dim f As New Form1()
        f.Show()
        ' The answerer must exist before the click, because PerformClick blocks inside the modal
        ' file dialog and only the answerer's timer can answer it.
        Using New DialogAnswerer("file:" & mdf)
            f.ButtonSelectMDF.PerformClick()
        End Using
        Assert.True(f.ButtonConvert.Enabled)
        Return f
    End Function

    <Fact>
    Public Sub ConvertCopiesDonorsAccountsGiftsAndDefaults()
        Dim f = StartWithTithe5File()
        ' "Yes" answers the export confirmation and "OK" answers the Non-Cash notice; Texts
        ' records both prompts in the order they appeared.
        Using dlg As New DialogAnswerer("Yes", "OK")
            f.ButtonConvert.PerformClick()
            Assert.Equal({"Export Tithe.MDF file to Tithe.DB3 file?" & vbCrLf & vbCrLf &
                          "Any Tithes contribution data in the Tithe6 file" & vbCrLf &
                          "will be deleted before the export begins.",
                          "Non-Cash Account 400 Not supported and not added."}, dlg.Texts)
        End Using
        Assert.Equal("Status: Done", f.LabelStatus.Text)

        ' State and Zip are cut to their Tithe 6 sizes; missing values become 0 or "".
        Assert.Equal({"1|101|Adams, Ann|1 Main St|Springfield|Il|62701-1234|ann@example.com|1|1|Prefers e-mail",
                      "2|102|Baker, Bob|2 Oak Ave|Dayton|OH|45402||0|0|",
                      "3|0|Cole, Cy||||||0|0|"},
                     Rows("SELECT TitherID, Envelope, LabelName, Address, City, State, Zip, Email, SendReportsViaEMail, MailList2, TitherNote FROM Tither ORDER BY TitherID"))
        ' Only three accounts arrive, because the Non-Cash account 400 is skipped. Its gift,
        ' TithesID 5, is missing from Tithes as well, and a NULL description becomes an empty
        ' column.
        Assert.Equal({"1|100|General Fund|Deductible|Weekly offering", "2|200|Coffee|Nondeductible|", "3|300|Dinner|Quid Pro Quo|"},
                     Rows("SELECT * FROM Accounts ORDER BY AccountID"))
        ' The nondeductible gift moves to NonDeductAmt, the quid pro quo note gives 25 of it (a note
        ' with no "$" gives none), the pledge becomes a pledge row, and the Non-Cash gift is left out.
        Assert.Equal({"1|1|100.0|0.0|0.0|100|2024-01-07|1001|",
                      "2|2|0.0|0.0|50.0|200|2024-01-14||",
                      "3|1|75.0|0.0|25.0|300|2024-02-03|1002|Nondeduct ($25.00) dinner",
                      "4|3|0.0|520.0|0.0|100|2024-01-01||Pledge 2024",
                      "6|2|30.0|0.0|0.0|300|2024-03-02||Nondeduct (25.00) raffle"},
                     Rows("SELECT TithesID, TitherID, TitheAmt, PledgeAmt, NonDeductAmt, AccountNum, date(TheDate), CheckNum, TithesNote FROM Tithes ORDER BY TithesID"))
        ' The Tithe 5 Defaults row has no Pledge or ActTypes column, yet both come out as 1 in the
        ' converted row.
        Assert.Equal({"First Church|10 Church St|Springfield, IL 62701|(217) 555-0100|0|1|1|Thank you for your gifts.|No goods or services were provided."},
                     Rows("SELECT Header1, Header2, Header3, Header4, Canadian, Pledge, ActTypes, DonationMsg, ReceiptMsg FROM Defaults"))
        ' Closing the form lets the next test start with no form of this one still open.
        f.Close()
    End Sub

    <Fact>
    Public Sub NoAtTheConfirmationChangesNothing()
        ' A donor written straight into the target gives a "No" answer something that a conversion
        ' would have deleted.
        Run("sqlite3", """" & db3 & """", "INSERT INTO Tither (TitherID, LabelName) VALUES (9, 'Kept, Kay');")
        ' The snapshot takes both tables in one sqlite3 run; their rows are concatenated in query
        ' order.
        Dim before = Rows("SELECT * FROM Tither; SELECT * FROM Defaults;")
        Dim f = StartWithTithe5File()
        ' Only the confirmation is answered; had the conversion gone on, any further dialog would
        ' find no answer left and be cancelled.
        Using New DialogAnswerer("No")
            f.ButtonConvert.PerformClick()
        End Using
        Assert.NotEqual("Status: Done", f.LabelStatus.Text)
        Assert.Equal(before, Rows("SELECT * FROM Tither; SELECT * FROM Defaults;"))
        f.Close()
    End Sub
End Class
