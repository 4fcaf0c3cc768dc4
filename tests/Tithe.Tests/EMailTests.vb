Imports System.Text
Imports System.Text.RegularExpressions
Imports Tithe

''' <summary>
''' The e-mail jobs: the SMTP test from Options and e-mailing reports to donors from Custom Reports,
''' with the e-mail features turned on from the main menu. What the SMTP server received is read
''' from its Maildir (TITHE_MAILDIR, kept by 003_Tithe/smtp.sh, which ./test.sh starts).
''' </summary>
Public Class EMailTests
    Implements IDisposable

    Private ReadOnly tithe As New TitheProgram
    ''' <summary>
    ''' The folder where the test SMTP server drops what it receives; without it nothing can be
    ''' checked, so the constructor stops.
    ''' </summary>
    Private ReadOnly maildir As String = Environment.GetEnvironmentVariable("TITHE_MAILDIR")
    ''' <summary>
    ''' Full paths of the messages already in the Maildir's new folder when the test began. NewMail
    ''' skips them, so mail left by earlier tests on the same server is not counted.
    ''' </summary>
    Private ReadOnly before As New HashSet(Of String)

    Public Sub New()
        If String.IsNullOrEmpty(maildir) Then Throw New InvalidOperationException("TITHE_MAILDIR is not set; run the tests through ./test.sh, which starts the SMTP server.")
        ' Uses the same GetFiles call as NewMail, so the stored paths match its strings exactly.
        before.UnionWith(Directory.GetFiles(Path.Combine(maildir, "new")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>One message the server kept: its headers, its text and its attachments by file name.</summary>
    Private Class Received
        ''' <summary>
        ''' Header names match without regard to case. A header that appears twice keeps only its
        ''' last value, because ReadPart assigns rather than adds.
        ''' </summary>
        Public ReadOnly Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>
        ''' Stays empty when every MIME part carries a Content-Disposition.
        ''' </summary>
        Public Text As String = ""
        ''' <summary>
        ''' Keyed by file name, so two attachments with the same name keep only the later one.
        ''' </summary>
        Public ReadOnly Attachments As New Dictionary(Of String, Byte())
    End Class

    ''' <summary>The messages the server received since the test began, read from the raw MIME text.</summary>
    Private Function NewMail() As List(Of Received)
        Dim list As New List(Of Received)
        For Each f In Directory.GetFiles(Path.Combine(maildir, "new")).Where(Function(n) Not before.Contains(n))
            Dim m As New Received
            ' CRLF becomes LF first, so ReadPart can find the blank line as two LFs and split
            ' headers on LF; what it returns is the body after the top headers.
            Dim body As String = ReadPart(File.ReadAllText(f).Replace(vbCrLf, vbLf), m.Headers)
            ' Takes the boundary after boundary=, quoted or not, up to a quote or semicolon:
            ' boundary="b1"; x=y gives b1. A message with no Content-Type header throws here.
            Dim boundary As String = Regex.Match(m.Headers("Content-Type"), "boundary=""?([^"";]+)").Groups(1).Value
            ' Splitting on --boundary leaves the preamble first, which Skip(1) drops. The closing
            ' --boundary-- yields a piece starting with --, where TakeWhile stops. So
            ' "p\n--b\nA\n--b\nB\n--b--" gives the parts "\nA\n" and "\nB\n".
            For Each part In body.Split({"--" & boundary}, StringSplitOptions.None).Skip(1).TakeWhile(Function(p) Not p.StartsWith("--"))
                Dim h As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                ' Each piece starts with the line break after its delimiter; trimming it puts the
                ' part's header lines at the first character.
                Dim content As String = ReadPart(part.TrimStart(ControlChars.Lf), h)
                ' Any part with a Content-Disposition header counts as an attachment, and the rest
                ' are taken as the message text.
                If h.ContainsKey("Content-Disposition") Then
                    ' The file name is read the same way as the boundary; the next line reads
                    ' Content-Transfer-Encoding, which throws if the part has none.
                    Dim name As String = Regex.Match(h("Content-Disposition"), "filename=""?([^"";]+)").Groups(1).Value
                    ' Base64, or quoted-printable, which leaves plain ASCII text as it is.
                    m.Attachments(name) = If(h("Content-Transfer-Encoding") = "base64", Convert.FromBase64String(content), Encoding.ASCII.GetBytes(content.TrimEnd(ControlChars.Lf)))
                Else
                    ' When several parts have no disposition, the last one read wins.
                    m.Text = content.Trim()
                End If
            Next
            list.Add(m)
        Next
        Return list
    End Function

    ''' <summary>Reads the header lines of a message or part into headers and returns the rest.</summary>
    Private Shared Function ReadPart(text As String, headers As Dictionary(Of String, String)) As String
        ' The first blank line ends the headers; text without one gives -1 here, and the Substring
        ' below then throws.
        Dim split As Integer = text.IndexOf(vbLf & vbLf)
        ' The name of the last header read, so a folded line is added to that header.
        Dim key As String = ""
        For Each line In text.Substring(0, split).Split(ControlChars.Lf)
            ' A line that starts with a space or tab continues the previous header: "Subject: Your
            ' giving" followed by " this year" joins to "Your giving this year".
            If line.StartsWith(" ") OrElse line.StartsWith(vbTab) Then
                headers(key) &= " " & line.Trim()
            Else
                ' The name is everything before the first colon, and the value is the trimmed
                ' rest; a line without a colon throws, since IndexOf returns -1.
                key = line.Substring(0, line.IndexOf(":"c))
                headers(key) = line.Substring(key.Length + 1).Trim()
            End If
        Next
        ' Skips the two LFs of the blank line.
        Return text.Substring(split + 2)
    End Function

    ''' <summary>Starts the program with the e-mail features turned on from its menu (the menu item toggles them).</summary>
    Private Function StartWithEMail() As garvanexFormMain
        Dim main = tithe.Start()
        ' The menu item flips the setting, so it is clicked only when the features are off; a
        ' click while they are on would turn them off.
        If Not main.EnableEMail Then main.EnableEMailToolStripMenuItem.PerformClick()
        Assert.True(main.EnableEMail)
        Return main
    End Function

    ''' <summary>
    ''' Three donors with e-mail addresses and a gift each; Ann and Bob asked for their reports by
    ''' e-mail, Cy did not. Custom Reports opens on the donations template with its data fetched and
    ''' the EMail tab filled.
    ''' </summary>
    Private Function ReportsReadyToEMail() As garvanexFormReports
        Dim main = StartWithEMail()
        Dim names As New DataSetTitherSQLiteTableAdapters.TitherTableAdapter()
        Dim gifts As New DataSetTithesSQLiteTableAdapters.TithesTableAdapter()
        ' Call lets a method on a New expression stand as a statement; account 100 is the one the
        ' gifts below use.
        Call New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().InsertQuery("100", "General Fund", "Deductible", "")
        ' Each tuple holds a name, an address, a flag passed to the name row, and a gift. Only the
        ' two rows with True are expected to receive a report.
        For Each d In {("Ann Able", "ann@example.org", True, 111.11D), ("Bob Baker", "bob@example.org", True, 222.22D), ("Cy Cole", "cy@example.org", False, 333.33D)}
            ' InsertQuery's result is taken as the new name's id and keys the gift on the next
            ' line.
            Dim id As Long = CLng(names.InsertQuery(0, d.Item1, "", "", "", "", "", "", "", "", "", "", "", d.Item2, "Regular", d.Item3, False, False, False, False, False, False, "", Today))
            gifts.InsertQuery(id, d.Item4, 0, 0, "100", Today, "Cash", "")
        Next

        Dim reports = tithe.Forms.garvanexFormReports
        ' No answers are given, and Assert.Empty checks that opening Custom Reports, picking the
        ' template and fetching the data show no message.
        Using dlg As New DialogAnswerer()
            main.CustomReportsToolStripMenuItem.PerformClick()
            ' Find gives the index of the report whose Name is the template, and setting Position
            ' makes it current before the data is fetched.
            reports.ReportsBindingSource.Position = reports.ReportsBindingSource.Find("Name", DonationsTemplate)
            reports.SimpleButtonGetTheData.PerformClick()
            reports.TabControlReports.SelectedTab = reports.TabPageEMail
            Assert.Empty(dlg.Texts)
        End Using
        reports.TextEditFromEmailAddr.Text = "office@grace.example"
        reports.TextEditFromEmailName.Text = "Grace Chapel"
        reports.TextEditSubject.Text = "Your giving this year"
        reports.RichTextBoxBody.Text = "Thank you. Your report is attached."
        Return reports
    End Function

    ''' <summary>
    ''' Also the base of the attachment name: the report arrives as this name plus ".PDF".
    ''' </summary>
    Private Const DonationsTemplate As String = "Donation Summary-AT"

    ''' <summary>Presses "Send EMail" (answering its notice) and Send in the e-mail window it opens.</summary>
    Private Sub SendEMail(reports As garvanexFormReports, notice As String)
        Using dlg As New DialogAnswerer("OK")
            reports.ButtonSendEMail.PerformClick()
            Assert.Equal(notice, dlg.Texts.Single())
        End Using
        ' The e-mail window is found among the open forms, not through a default instance, and
        ' Single requires exactly one to be open.
        Dim window = Application.OpenForms.OfType(Of garvanexFormEMail)().Single()
        Using dlg As New DialogAnswerer()
            window.ButtonSend.PerformClick()
            Assert.Empty(dlg.Texts)
        End Using
        ' Closing the window leaves none open for later checks of OpenForms.
        window.ButtonExit.PerformClick()
    End Sub

    <Fact>
    Public Sub TheSmtpTestFromOptionsSendsTestTxtToTheAddressItself()
        Dim main = StartWithEMail()
        main.ChurchInformationToolStripMenuItem.PerformClick()
        Dim opts = tithe.Forms.garvanexFormDefaults
        opts.TabControlDefaults.SelectedTab = opts.TabPageEMail
        opts.TextEditEmailName.EditValue = "Grace Chapel"
        opts.TextEditEMailAddress.EditValue = "office@grace.example"
        opts.TextEditSmtpServer.EditValue = "127.0.0.1"
        opts.TextEditSmtpPort.EditValue = "2525"
        ' Runs validation on the edited boxes before Button1 sends, as leaving them by focus
        ' would.
        opts.ValidateChildren()
        Using dlg As New DialogAnswerer("OK")
            opts.Button1.PerformClick()
            Assert.StartsWith("Attempting to send a test message to office@grace.example.", dlg.Texts.Single())
        End Using

        ' Exactly one new message: the test mail sent to the configured address itself.
        Dim m = NewMail().Single()
        Assert.Equal("SMTP Configuration Test", m.Headers("Subject"))
        Assert.Equal("""Grace Chapel"" <office@grace.example>", m.Headers("From"))
        Assert.Equal("office@grace.example", m.Headers("To"))
        Assert.Equal("This is a test attachment.  Normally, Tithe sends a PDF file.", Encoding.UTF8.GetString(m.Attachments("Test.txt")))

        ' A server that does not answer: the code's message carries the error, and nothing arrives.
        opts.TextEditSmtpPort.EditValue = "1"
        ' Validation runs again, so the changed port is the one the second send uses.
        opts.ValidateChildren()
        ' Four OKs are offered; the error text is the second message shown and begins with the
        ' exception type.
        Using dlg As New DialogAnswerer("OK", "OK", "OK", "OK")
            opts.Button1.PerformClick()
            Assert.StartsWith("Error sending a report." & vbCrLf & "System.Net.Mail.SmtpException", dlg.Texts(1))
        End Using
        ' Still only the one message from the first send.
        Assert.Single(NewMail())
    End Sub

    <Fact>
    Public Sub AReportGoesToEachDonorWhoAskedWithOnlyTheirOwnRows()
        Dim reports = ReportsReadyToEMail()
        SendEMail(reports, "Confidential Report: The email recepients will only see their contribution information, not others.")

        Dim mail = NewMail()
        ' Sorting makes the check independent of the order the messages were written; the third
        ' donor's flag was False, so only two addresses appear.
        Assert.Equal({"ann@example.org", "bob@example.org"}, mail.Select(Function(m) m.Headers("To")).OrderBy(Function(t) t))
        For Each m In mail
            Assert.Equal("Your giving this year", m.Headers("Subject"))
            Assert.Equal("""Grace Chapel"" <office@grace.example>", m.Headers("From"))
            Assert.Equal("Thank you. Your report is attached.", m.Text)
            Dim pdf = m.Attachments(DonationsTemplate & ".PDF")
            ' A PDF file starts with the bytes %PDF.
            Assert.Equal("%PDF", Encoding.ASCII.GetString(pdf, 0, 4))
            Dim text = tithe.PdfText(pdf)
            Dim own = If(m.Headers("To") = "ann@example.org", {"Ann Able", "$111.11"}, {"Bob Baker", "$222.22"})
            ' Keeps, in list order, each name and amount found in the text. The result equals the
            ' recipient's own pair only when the other donors' names and amounts are absent, so
            ' the first donor's mail must give exactly its own name and $111.11.
            Assert.Equal(own, {"Ann Able", "$111.11", "Bob Baker", "$222.22", "Cy Cole", "$333.33"}.Where(Function(t) text.Contains(t)))
        Next
    End Sub

    <Fact>
    Public Sub AChosenFileGoesToEveryRecipient()
        Dim reports = ReportsReadyToEMail()
        ' Written into the test's temp folder, which Dispose deletes.
        Dim chosen As String = Path.Combine(tithe.Drive, "Budget 2024.txt")
        File.WriteAllText(chosen, "Budget: 12,000 for the roof.")
        Using New DialogAnswerer("file:" & chosen)
            reports.ButtonSelectAtch.PerformClick()
        End Using
        SendEMail(reports, "Reminder:  Be sure your attached report does not contain Confidential information.")

        Dim mail = NewMail()
        ' Still two messages, one for each donor whose flag was True.
        Assert.Equal(2, mail.Count)
        For Each m In mail
            Assert.Equal("Budget: 12,000 for the roof.", Encoding.UTF8.GetString(m.Attachments("Budget 2024.txt")))
        Next
    End Sub

    <Fact>
    Public Sub ABlankSubjectIsNamedAndNothingIsSent()
        Dim reports = ReportsReadyToEMail()
        reports.TextEditSubject.Text = ""
        Using dlg As New DialogAnswerer("OK")
            reports.ButtonSendEMail.PerformClick()
            ' The message names the missing field and ends with a line break.
            Assert.Equal("Missing the Subject" & vbCrLf, dlg.Texts.Single())
        End Using
        ' Nothing goes further: no e-mail window opens and no mail arrives.
        Assert.Empty(Application.OpenForms.OfType(Of garvanexFormEMail)())
        Assert.Empty(NewMail())
    End Sub
End Class
