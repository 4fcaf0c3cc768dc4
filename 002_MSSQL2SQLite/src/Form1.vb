Imports System.IO
Imports MSSQL2SQLite.Tithe5DataSetTableAdapters
Public Class Form1
    ''' <summary>
    ''' Folder of the running executable; used as the fallback folder for both database paths when
    ''' the standard locations hold no file.
    ''' </summary>
    Private PathToExe As String = ""
    ''' <summary>
    ''' Always set on load, even when no file was found, so the select dialog always has a folder to
    ''' open in.
    ''' </summary>
    Private T5DBPath As String = ""
    Private T6DBPath As String = ""
    ''' <summary>
    ''' Set only when Tithe.db3 exists in the shared data folder or a file named like it is picked;
    ''' together with MDFOK it decides whether ButtonConvert is enabled.
    ''' </summary>
    Private DB3OK As Boolean = False
    Private MDFOK As Boolean = False
    Private DBDir As String = ""
    ''' <summary>
    ''' Chooses both paths, stores them in settings and labels, then sets the convert button from
    ''' the two found flags.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PathToExe = My.Application.Info.DirectoryPath
        Me.Text = "MSSQL2SQLite (Tithe 5 to Tithe 6) ver: " & Application.ProductVersion
        Dim Sysdrive As String = Environment.GetEnvironmentVariable("SYSTEMDRIVE").ToString()
        'Tithe6 DB3 location
        'Production Paths
        If My.Computer.Info.OSFullName.ToUpper.Contains("XP") Then
            DBDir = Sysdrive & "\Documents and Settings\All Users\Tithe6\Data1"
        Else
            DBDir = Sysdrive & "\Users\Public\Tithe6\Data1"
        End If
        'One last check if on development box
        If FileIO.FileSystem.FileExists(DBDir & "\Tithe.db3") Then 'IDE testing
            T6DBPath = DBDir & "\Tithe.db3"
            DB3OK = True
        Else
            'Production paths
            T6DBPath = PathToExe & "\Tithe.db3" 'testing EXE here, so path resets
        End If
        ' The .mdf only counts as found when its Tithe_log.ldf log file is beside it. The Program
        ' Files folder is checked before the x86 one.
        If FileIO.FileSystem.FileExists("C:\Program Files\Evvilia\Tithe5\Tithe.mdf") And FileIO.FileSystem.FileExists("C:\Program Files\Evvilia\Tithe5\Tithe_log.ldf") Then
            T5DBPath = "C:\Program Files\Evvilia\Tithe5\Tithe.mdf"
            MDFOK = True
        ElseIf FileIO.FileSystem.FileExists("C:\Program Files (x86)\Evvilia\Tithe5\Tithe.mdf") And FileIO.FileSystem.FileExists("C:\Program Files (x86)\Evvilia\Tithe5\Tithe_log.ldf") Then
            T5DBPath = "C:\Program Files (x86)\Evvilia\Tithe5\Tithe.mdf"
            MDFOK = True
        Else
            ' MDFOK stays false on this path, so the user must pick the .mdf before converting.
            T5DBPath = PathToExe & "\Tithe.mdf" 'this clears bad paths set in settings
        End If
        ' Overwriting both settings here makes the connection strings follow the paths chosen
        ' above. The .mdf is attached by file name to the local SQLEXPRESS instance with Windows
        ' authentication.
        My.Settings("Tithe5ConnectionString") = "Data Source=.\SQLEXPRESS;AttachDbFilename=""" & T5DBPath & """;Integrated Security=True;MultipleActiveResultSets=True;User Instance=False"
        My.Settings("Tithe6ConnectionString") = "data source=""" & T6DBPath & """"
        LabelT5.Text = T5DBPath
        LabelT6.Text = T6DBPath
        ' Same gate as in both select handlers: conversion needs both files confirmed.
        If MDFOK = True And DB3OK = True Then
            ButtonConvert.Enabled = True
        Else
            ButtonConvert.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick the source .mdf, starting in the folder of the current path. The filter
    ''' lists only files named Tithe.mdf.
    ''' </summary>
    Private Sub ButtonSelectMDF_Click(sender As Object, e As EventArgs) Handles ButtonSelectMDF.Click
        Dim myDialog As New OpenFileDialog()
        myDialog.InitialDirectory = FileIO.FileSystem.GetFileInfo(T5DBPath).Directory.FullName
        myDialog.Filter = "mdf files (Tithe.mdf)|Tithe.mdf"
        myDialog.Title = "Select the Tithe.mdf you want to use"
        myDialog.FilterIndex = 1
        myDialog.RestoreDirectory = False
        If myDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The check is a case-insensitive substring test on the whole path, and unlike the
                ' load step it does not look for the log file.
                If UCase(myDialog.FileName).Contains("TITHE.MDF") = True Then
                    T5DBPath = myDialog.FileName
                    My.Settings("Tithe5ConnectionString") = "Data Source=.\SQLEXPRESS;AttachDbFilename=""" & T5DBPath & """;Integrated Security=True;MultipleActiveResultSets=True;User Instance=False"
                    MDFOK = True
                    LabelT5.Text = T5DBPath

                Else
                    ' A wrong pick clears MDFOK, which disables conversion until a valid file is
                    ' chosen.
                    MDFOK = False
                    LabelT5.Text = "Select a valid Tithe.mdf file"
                End If
            Catch ex As Exception
                MessageBox.Show("Error accessing the Tithe.MDF file. Original error: " + ex.Message)
            End Try
        End If
        myDialog.FileName = ""
        ' Runs on every return from the dialog, including Cancel, which leaves the path and flag
        ' unchanged.
        If MDFOK = True And DB3OK = True Then
            ButtonConvert.Enabled = True
        Else
            ButtonConvert.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the .mdf picker, applied to the target .db3 path, DB3OK and the Tithe6
    ''' connection string.
    ''' </summary>
    Private Sub ButtonSelectDB3_Click(sender As Object, e As EventArgs) Handles ButtonSelectDB3.Click
        Dim myDialog As New OpenFileDialog()
        myDialog.InitialDirectory = FileIO.FileSystem.GetFileInfo(T6DBPath).Directory.FullName
        myDialog.Filter = "db3 files (Tithe.db3)|Tithe.db3"
        myDialog.Title = "Select the Tithe.db3 you want to use"
        myDialog.FilterIndex = 1
        myDialog.RestoreDirectory = False
        If myDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                If UCase(myDialog.FileName).Contains("TITHE.DB3") Then
                    T6DBPath = myDialog.FileName
                    My.Settings("Tithe6ConnectionString") = "data source=""" & T6DBPath & """"
                    LabelT6.Text = T6DBPath
                    DB3OK = True
                Else
                    DB3OK = False
                    LabelT6.Text = "Select a valid Tithe.db3 file"
                End If
            Catch ex As Exception
                MessageBox.Show("Error accessing the Tithe.MDF file. Original error: " + ex.Message)
            End Try
        End If
        myDialog.FileName = ""
        If MDFOK = True And DB3OK = True Then
            ButtonConvert.Enabled = True
        Else
            ButtonConvert.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole conversion on the UI thread, calling DoEvents so the labels and progress bar
    ''' repaint between rows.
    ''' </summary>
    Private Sub ButtonConvert_Click(sender As Object, e As EventArgs) Handles ButtonConvert.Click
        Dim NonDeductAmount As Double = 0
        Dim ParenPos As Integer = 0
        Dim DollarPos As Integer = 0
        Dim AcctNote As String = ""
        Dim Acctnumber As String = ""
        Dim AcctName As String = ""
        Dim AcctType As String = "Deductible"
        Dim TitherID As Long = 0
        Dim TitheAmount As Double = 0
        Dim PledgeAmount As Double = 0
        Dim TitheDate As Date = Date.Today
        Dim CheckNum As String = ""
        Dim TithesNotes As String = ""
        Dim Envelope As Long = 0L
        Dim LabelName As String = ""
        Dim MiscInfo As String = ""
        Dim Address As String = ""
        Dim City As String = ""
        Dim State As String = ""
        Dim Zip As String = ""
        Dim Country As String = ""
        Dim Phone1 As String = ""
        Dim Phone2 As String = ""
        Dim Phone1Name As String = ""
        Dim Phone2Name As String = ""
        Dim Salutation As String = ""
        Dim EMail As String = ""
        Dim GiverType As String = ""
        Dim SendReportsViaEmail As Boolean = False
        Dim DontPrintLabel As Boolean = False
        Dim DontPrintDonationRpt As Boolean = False
        Dim MailList1 As Boolean = False
        Dim MailList2 As Boolean = False
        Dim MailList3 As Boolean = False
        Dim MailList4 As Boolean = False
        Dim TitherNote As String = ""
        Dim Header1 As String = ""
        Dim Header2 As String = ""
        Dim Header3 As String = ""
        Dim Header4 As String = ""
        Dim DonationMsg As String = ""
        Dim ReceiptMsg As String = ""
        Dim Canadian As Boolean = False
        Dim PrevPledge As Boolean = False
        Dim PledgeDeductible As Boolean = False
        ' Each array starts with one empty slot. Resize to the running count overwrites it: the
        ' first deductible account makes DeductCount 1, Resize keeps length 1, and the account
        ' goes into slot 0.
        Dim NonCash(0) As String
        Dim NonCashCount As Integer = 0
        Dim NonDeductibles(0) As String
        Dim NonDeductCount As Integer = 0
        Dim Deductibles(0) As String
        Dim DeductCount As Integer = 0
        Dim QuidProQuo(0) As String
        Dim QPQCount As Integer = 0
        Dim i As Integer = 0
        Dim RecCount As Integer = 0
        Dim ReadCount As Integer = 0
        Dim CurrentRow As DataRow
        Dim NewTither As DataRow

        'be sure tables are cleared before each fill
        Tither6TableAdapter.ClearBeforeFill = True
        Tithes6TableAdapter.ClearBeforeFill = True
        Accounts6TableAdapter.ClearBeforeFill = True
        Defaults6TableAdapter.ClearBeforeFill = True

        ' Answering No returns without touching any table.
        If MsgBox("Export Tithe.MDF file to Tithe.DB3 file?" & vbCrLf & vbCrLf & _
               "Any Tithes contribution data in the Tithe6 file" & vbCrLf & _
               "will be deleted before the export begins.", _
                          MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            'clear the tables
            LabelStatus.Text = "Converting Tithers"
            ' The buttons are disabled because DoEvents lets clicks through during the run, which
            ' could otherwise start a second run or change paths midway.
            ButtonConvert.Enabled = False
            ButtonSelectMDF.Enabled = False
            ButtonSelectDB3.Enabled = False
            ProgressBar1.Value = 0
            Application.DoEvents()
            'Clear the target tables
            Tither6TableAdapter.DeleteAllQuery()
            Tithes6TableAdapter.DeleteAllQuery()
            Accounts6TableAdapter.DeleteAllQuery()

            Tither5TableAdapter.Fill(Tithe5DataSet.Tither)
            Tither6TableAdapter.Fill(Tithe6DataSet.Tither)

            CurrentRow = Tithe5DataSet.Tither.Rows(Tither5BindingSource.Position)
            Tither5BindingSource.MoveFirst()

            RecCount = Tither5BindingSource.Count
            NewTither = Tithe6DataSet.Tither.NewTitherRow()
            ' Walks the binding source positions 0 to Count-1 and reads the row at the same index
            ' in the table.
            For i = 0 To RecCount - 1
                ReadCount += 1
                Tither5BindingSource.Position = i
                CurrentRow = Tithe5DataSet.Tither.Rows(Tither5BindingSource.Position)
                'Replace values with defaults when NOT NULL CONSTRAINT is set
                Envelope = CLng(IIf(CurrentRow("Envelope") Is DBNull.Value Or CurrentRow("Envelope") Is Nothing, 0, CurrentRow("Envelope")))
                LabelName = CStr(IIf(CurrentRow("LabelName") Is DBNull.Value Or CurrentRow("LabelName") Is Nothing, "", CurrentRow("LabelName")))
                MiscInfo = CStr(IIf(CurrentRow("MiscInfo") Is DBNull.Value Or CurrentRow("MiscInfo") Is Nothing, "", CurrentRow("MiscInfo")))
                Address = CStr(IIf(CurrentRow("Address") Is DBNull.Value Or CurrentRow("Address") Is Nothing, "", CurrentRow("Address")))
                City = CStr(IIf(CurrentRow("City") Is DBNull.Value Or CurrentRow("City") Is Nothing, "", CurrentRow("City")))
                State = CStr(IIf(CurrentRow("State") Is DBNull.Value Or CurrentRow("State") Is Nothing, "", CurrentRow("State")))
                Zip = CStr(IIf(CurrentRow("Zip") Is DBNull.Value Or CurrentRow("State") Is Nothing, "", CurrentRow("Zip")))
                Country = CStr(IIf(CurrentRow("Country") Is DBNull.Value Or CurrentRow("Country") Is Nothing, "", CurrentRow("Country")))
                Phone1 = CStr(IIf(CurrentRow("Phone1") Is DBNull.Value Or CurrentRow("Phone1") Is Nothing, "", CurrentRow("Phone1")))
                Phone2 = CStr(IIf(CurrentRow("Phone2") Is DBNull.Value Or CurrentRow("Phone2") Is Nothing, "", CurrentRow("Phone2")))
                Phone1Name = CStr(IIf(CurrentRow("Phone1Name") Is DBNull.Value Or CurrentRow("Phone1Name") Is Nothing, "", CurrentRow("Phone1Name")))
                Phone2Name = CStr(IIf(CurrentRow("Phone2Name") Is DBNull.Value Or CurrentRow("Phone2Name") Is Nothing, "", CurrentRow("Phone2Name")))
                Salutation = CStr(IIf(CurrentRow("Salutation") Is DBNull.Value Or CurrentRow("Salutation") Is Nothing, "", CurrentRow("Salutation")))
                EMail = CStr(IIf(CurrentRow("EMail") Is DBNull.Value Or CurrentRow("EMail") Is Nothing, "", CurrentRow("EMail")))
                GiverType = CStr(IIf(CurrentRow("GiverType") Is DBNull.Value Or CurrentRow("GiverType") Is Nothing, "", CurrentRow("GiverType")))
                SendReportsViaEmail = CBool(IIf(CurrentRow("SendReportsViaEMail") Is DBNull.Value Or CurrentRow("SendReportsViaEMail") Is Nothing, 0, CurrentRow("SendReportsViaEMail")))
                DontPrintLabel = CBool(IIf(CurrentRow("DontPrintLabel") Is DBNull.Value Or CurrentRow("DontPrintLabel") Is Nothing, 0, CurrentRow("DontPrintLabel")))
                DontPrintDonationRpt = CBool(IIf(CurrentRow("DontPrintDonationRpt") Is DBNull.Value Or CurrentRow("DontPrintDonationRpt") Is Nothing, 0, CurrentRow("DontPrintDonationRpt")))
                MailList1 = CBool(IIf(CurrentRow("MailList1") Is DBNull.Value Or CurrentRow("MailList1") Is Nothing, 0, CurrentRow("MailList1")))
                MailList2 = CBool(IIf(CurrentRow("MailList2") Is DBNull.Value Or CurrentRow("MailList2") Is Nothing, 0, CurrentRow("MailList2")))
                MailList3 = CBool(IIf(CurrentRow("MailList3") Is DBNull.Value Or CurrentRow("MailList3") Is Nothing, 0, CurrentRow("MailList3")))
                MailList4 = CBool(IIf(CurrentRow("MailList4") Is DBNull.Value Or CurrentRow("MailList4") Is Nothing, 0, CurrentRow("MailList4")))
                TitherNote = CStr(IIf(CurrentRow("TitherNote") Is DBNull.Value Or CurrentRow("TitherNote") Is Nothing, "", CurrentRow("TitherNote")))
                'trim zip to 10 characters
                If Zip.Length > 10 Then
                    Zip = Zip.Substring(0, 10)
                End If
                ' The Tithe 5 key is reused as the Tithe 6 key, so the tithes copied later still
                ' point at the same tither.
                TitherID = CLng(CurrentRow("TitherID"))
                Try
                    ' TrimMax cuts text to the widths passed here; for example State "Texas"
                    ' becomes "Te". TitherNote is passed uncut, and the final argument stamps
                    ' today's date.
                    Tither6TableAdapter.Insert(TitherID, Envelope,
                                               TrimMax(LabelName, 50),
                                               TrimMax(MiscInfo, 50),
                                               TrimMax(Address, 50),
                                               TrimMax(City, 50),
                                               TrimMax(State, 2),
                                           TrimMax(Zip, 10),
                                           TrimMax(Country, 50),
                                           TrimMax(Phone1, 50),
                                           TrimMax(Phone2, 50),
                                           TrimMax(Phone1Name, 50),
                                           TrimMax(Phone2Name, 50),
                                           TrimMax(Salutation, 50),
                                           TrimMax(EMail, 50),
                                           TrimMax(GiverType, 50),
                                           CBool(SendReportsViaEmail),
                                           CBool(DontPrintLabel),
                                           CBool(DontPrintDonationRpt),
                                           CBool(MailList1),
                                           CBool(MailList2),
                                           CBool(MailList3),
                                           CBool(MailList4),
                                           TitherNote,
                                           Date.Today)
                Catch ex As Exception
                    ' A failed insert only shows a message, and the loop goes on, so that tither
                    ' is absent from the target.
                    MsgBox(If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                End Try
                ' Percent is taken before the row counts as done, and CInt rounds half to even:
                ' row i=49 of 200 gives 24.5, shown as 24. The last row shows at most 99.
                ProgressBar1.Value = CInt((i / RecCount) * 100)
                ' ReadCount is never reset and keeps growing through all three loops. DoEvents is
                ' skipped for the first 50 rows of the run and then called after every row.
                If ReadCount > 50 Then
                    Application.DoEvents()
                End If
            Next
            Try
                Tither6TableAdapter.Fill(Tithe6DataSet.Tither)
            Catch ex As Exception
                ' A failed refresh is reported per row and column through PrintAllErrs, not as one
                ' message.
                PrintAllErrs(Tithe6DataSet)
            End Try
            ProgressBar1.Value = 0
            LabelStatus.Text = "Converting Accounts"
            Application.DoEvents()


            Accounts5TableAdapter.Fill(Tithe5DataSet.Accounts)
            Accounts6TableAdapter.Fill(Tithe6DataSet.Accounts)
            CurrentRow = Tithe5DataSet.Accounts.Rows(Accounts5BindingSource.Position)
            Accounts5BindingSource.MoveFirst()
            'Clear the target Account table
            Accounts6TableAdapter.DeleteAllQuery()
            Accounts6TableAdapter.Fill(Tithe6DataSet.Accounts)
            RecCount = Accounts5BindingSource.Count
            For i = 0 To RecCount - 1
                ReadCount += 1
                Accounts5BindingSource.Position = i
                CurrentRow = Tithe5DataSet.Accounts.Rows(Accounts5BindingSource.Position)
                ' Only DBNull is tested for account columns; Nothing is not.
                Acctnumber = CStr(IIf(CurrentRow("AccountNum") Is DBNull.Value, "", CurrentRow("AccountNum")))
                AcctName = CStr(IIf(CurrentRow("AccountName") Is DBNull.Value, "", CurrentRow("AccountName")))
                ' Any account type other than "Deductible", including an empty one, sets
                ' PledgeDeductible for the whole run.
                AcctType = CStr(IIf(CurrentRow("AccountType") Is DBNull.Value, "", CurrentRow("AccountType")))
                AcctNote = CStr(IIf(CurrentRow("AccountNote") Is DBNull.Value, "", CurrentRow("AccountNote")))
                'Create the account arrays
                If AcctType <> "Deductible" Then
                    'flag the deductible stuff eligarble when deductible is False for Pledges
                    PledgeDeductible = True 'this is diff from pledge version
                End If
                ' Type names must match exactly, including case. A type matching none of the three
                ' lists is still inserted but goes into no array, so its tithes keep their amounts
                ' as read.
                If AcctType = "Deductible" Then
                    DeductCount += 1
                    Array.Resize(Deductibles, DeductCount)
                    Deductibles(DeductCount - 1) = Acctnumber
                End If
                If AcctType = "Nondeductible" Then
                    NonDeductCount += 1
                    Array.Resize(NonDeductibles, NonDeductCount)
                    NonDeductibles(NonDeductCount - 1) = Acctnumber
                End If
                If AcctType = "Quid Pro Quo" Then
                    QPQCount += 1
                    Array.Resize(QuidProQuo, QPQCount)
                    QuidProQuo(QPQCount - 1) = Acctnumber
                End If
                ' Non-Cash accounts are reported and remembered but not inserted; their tithes are
                ' skipped later through the NonCash array.
                If AcctType = "Non-Cash" Then 'need to bypass added to the account list
                    MsgBox("Non-Cash Account " & Acctnumber & " Not supported and not added.")
                    NonCashCount += 1
                    Array.Resize(NonCash, NonCashCount)
                    NonCash(NonCashCount - 1) = Acctnumber
                Else
                    ' The Tithe 5 AccountID is reused as the key, and account text is inserted
                    ' without TrimMax.
                    Accounts6TableAdapter.Insert(CLng(CurrentRow("AccountID")), Acctnumber,
                                                 AcctName, AcctType, AcctNote)
                End If
                ProgressBar1.Value = CInt((i / RecCount) * 100)
                If ReadCount > 50 Then
                    Application.DoEvents()
                End If
            Next
            Try
                Accounts6TableAdapter.Fill(Tithe6DataSet.Accounts)
            Catch ex As Exception

                MsgBox("Data Error:  Contact support@tithe.example for help.")
            End Try
            'ok build out Tithes Data
            'clear the tables
            LabelStatus.Text = "Converting Tithes and Pledges"
            ProgressBar1.Value = 0
            Tithes5TableAdapter.Fill(Tithe5DataSet.Tithes)
            Tithes6TableAdapter.Fill(Tithe6DataSet.Tithes)
            ' Indexing Rows at the binding position fails on an empty table, so that read is
            ' guarded here.
            If Tithe5DataSet.Tithes.Count > 0 Then
                CurrentRow = Tithe5DataSet.Tithes.Rows(Tithes5BindingSource.Position)
            End If
            Tithes5BindingSource.MoveFirst()
            ' The Tithes table was already cleared at the start; clearing it again and refilling
            ' leaves the target empty before the loop.
            Tithes6TableAdapter.DeleteAllQuery() 'clear out the tables
            Tithes6TableAdapter.Fill(Tithe6DataSet.Tithes)
            RecCount = Tithes5BindingSource.Count
            If RecCount > 0 Then
                For i = 0 To RecCount - 1
                    ReadCount += 1
                    Tithes5BindingSource.Position = i
                    CurrentRow = Tithe5DataSet.Tithes.Rows(Tithes5BindingSource.Position)
                    ' A missing tither becomes ID 0 and a missing date becomes today, so such rows
                    ' are still written.
                    TitherID = CLng(IIf(CurrentRow("TitherID") Is DBNull.Value, 0, CurrentRow("TitherID")))
                    TitheAmount = CDbl(IIf(CurrentRow("TitheAmt") Is DBNull.Value, 0.0, CurrentRow("TitheAmt")))
                    NonDeductAmount = 0
                    PledgeAmount = CDbl(IIf(CurrentRow("PledgeAmt") Is DBNull.Value, 0.0, CurrentRow("PledgeAmt")))
                    Acctnumber = CStr(IIf(CurrentRow("AccountNum") Is DBNull.Value, "", CurrentRow("AccountNum")))
                    TitheDate = CDate(IIf(CurrentRow("TheDate") Is DBNull.Value, Date.Today, CurrentRow("TheDate")))
                    CheckNum = CStr(IIf(CurrentRow("CheckNum") Is DBNull.Value, "", CurrentRow("CheckNum")))
                    TithesNotes = CStr(IIf(CurrentRow("TithesNote") Is DBNull.Value, "", CurrentRow("TithesNote")))
                    'create the Ded / Non Ded array (only invoke for deds / nonded / quid 
                    'DONT MOVE THIS
                    'these cases are done by the time this is called
                    'So consider them getting:
                    'Ded: Contributions
                    'NonDed: Nonded
                    'Quid pro Quo: Pledge with amt, and if note starts with "NonDeduct(" look deeper
                    If Array.IndexOf(Deductibles, Acctnumber) >= 0 Then
                        NonDeductAmount = 0 'tossit
                    ElseIf Array.IndexOf(NonDeductibles, Acctnumber) >= 0 Then
                        ' A nondeductible gift is moved out of the contribution column. A 50.00
                        ' gift becomes TitheAmount 0 and NonDeductAmount 50, so it is still written by
                        ' the first Insert branch below.
                        NonDeductAmount = TitheAmount
                        TitheAmount = 0.0 'donation
                        'just in case of old pledge code using the contribution fild as pledge
                    ElseIf Array.IndexOf(QuidProQuo, Acctnumber) >= 0 Then
                        ' Only the exact prefix "Nondeduct (" matches, ignoring case. Quid pro quo
                        ' rows without it keep NonDeductAmount at 0 and are written as a plain
                        ' contribution.
                        If TithesNotes.StartsWith("Nondeduct (", StringComparison.OrdinalIgnoreCase) Then
                            ParenPos = TithesNotes.IndexOf(")")
                            DollarPos = TithesNotes.IndexOf("$")
                            ' Pulls the amount between "$" and the first ")". For the note
                            ' "Nondeduct ($25.00) dinner", "$" is at 11 and ")" at 17, so
                            ' Substring(12, 5) gives "25.00". A note with no "$" before ")", or
                            ' with no number there, leaves NonDeductAmount at 0.
                            If DollarPos >= 0 AndAlso DollarPos < ParenPos Then
                                Double.TryParse(TithesNotes.Substring(DollarPos + 1, ParenPos - DollarPos - 1), NonDeductAmount)
                            End If
                        End If
                    End If
                    ' Set before the Non-Cash check, so a pledge in a skipped Non-Cash account
                    ' still marks the whole run as having pledges.
                    If PledgeAmount > 0.0 Then
                        PrevPledge = True
                    End If

                    'Now write from the converted tithes array, 
                    'and also remember to skip non-cash accounts (from non-cash array)
                    If Array.IndexOf(NonCash, Acctnumber) >= 0 Then

                    ElseIf TitheAmount > 0 Or NonDeductAmount > 0.0 Then
                        ' Argument order: key, tither, contribution, pledge, nondeductible amount,
                        ' account, date, check number, note.
                        Tithes6TableAdapter.Insert(CLng(CurrentRow("TithesID")), TitherID,
                        TitheAmount, 0, NonDeductAmount, Acctnumber, TitheDate, CheckNum, TithesNotes)
                    ElseIf PledgeAmount > 0.0 Then
                        Tithes6TableAdapter.Insert(CLng(CurrentRow("TithesID")), TitherID,
                     0, PledgeAmount, 0.0, Acctnumber, TitheDate, CheckNum, TithesNotes)
                    End If
                    ProgressBar1.Value = CInt((i / RecCount) * 100)
                    If ReadCount > 50 Then
                        Application.DoEvents()
                    End If
                Next
            End If


            ' Resetting i makes the progress figure computed after the defaults update come out as
            ' 0.
            i = 0
            ProgressBar1.Value = 0
            Try
                Tithes6TableAdapter.Fill(Tithe6DataSet.Tithes)
            Catch ex As Exception
                MsgBox("Data Error:  Contact support@tithe.example for help.")
            End Try
            'done converting pledges

            LabelStatus.Text = "Converting Select Default values"
            ' Only the row at the binding position after MoveFirst is read, so a single defaults
            ' row is carried forward.
            Defaults5TableAdapter.Fill(Tithe5DataSet.Defaults)
            Defaults6TableAdapter.Fill(Tithe6DataSet.Defaults)
            CurrentRow = Tithe5DataSet.Defaults.Rows(Defaults5BindingSource.Position)
            Defaults5BindingSource.MoveFirst()

            Defaults6TableAdapter.Fill(Tithe6DataSet.Defaults)
            CurrentRow = Tithe5DataSet.Defaults.Rows(Defaults5BindingSource.Position)
            'write data forward
            Header1 = CStr(IIf(CurrentRow("Header1") Is DBNull.Value, "", CurrentRow("Header1")))
            Header2 = CStr(IIf(CurrentRow("Header2") Is DBNull.Value, "", CurrentRow("Header2")))
            Header3 = CStr(IIf(CurrentRow("Header3") Is DBNull.Value, "", CurrentRow("Header3")))
            Header4 = CStr(IIf(CurrentRow("Header4") Is DBNull.Value, "", CurrentRow("Header4")))
            'Color theme stuff is not supported
            DonationMsg = CStr(IIf(CurrentRow("DonationMsg") Is DBNull.Value, "", CurrentRow("DonationMsg")))
            ReceiptMsg = CStr(IIf(CurrentRow("ReceiptMsg") Is DBNull.Value, "", CurrentRow("ReceiptMsg")))
            ' The Canadian flag is copied from the source; PrevPledge and PledgeDeductible come
            ' from the earlier tithe and account loops.
            Canadian = CBool(IIf(CurrentRow("Canadian") Is DBNull.Value, 0, CurrentRow("Canadian")))
            Defaults6TableAdapter.UpdateQuery(Header1, Header2, Header3, Header4,
                                              Canadian, PrevPledge, PledgeDeductible, DonationMsg, ReceiptMsg)
            ' Math.Max keeps the division defined when the tithes table was empty and RecCount is
            ' 0.
            ProgressBar1.Value = CInt((i / Math.Max(RecCount, 1)) * 100)
            Defaults6TableAdapter.Fill(Tithe6DataSet.Defaults)
            ProgressBar1.Value = 0
            'that is it:  we are done now
            LabelStatus.Text = "Status: Done"
            ButtonSelectMDF.Enabled = True
            ButtonSelectDB3.Enabled = True
            ' Restores the button from the same two flags used by the load step and the select
            ' handlers.
            ButtonConvert.Enabled = MDFOK And DB3OK
        End If
    End Sub
    ''' <summary>
    ''' Shows one message for each column error of each errored row in every table of the dataset.
    ''' Each message starts with the row's LabelName value, and the errors are cleared afterwards so
    ''' a later call does not show them again.
    ''' </summary>
    Private Sub PrintAllErrs(dataSet As DataSet)
        Dim dataTable As DataTable
        Dim column As DataColumn
        Dim i As Integer
        Dim errs() As DataRow
        Dim errMsg As String = ""

        For Each dataTable In dataSet.Tables

            If (dataTable.HasErrors) Then

                errs = dataTable.GetErrors()

                For i = 0 To errs.GetUpperBound(0)

                    For Each column In errs(i).GetColumnsInError()

                        MsgBox(errs(i)("LabelName").ToString + "    " + errs(i).GetColumnError(column))

                    Next column
                    errs(i).ClearErrors()
                Next i
            End If
        Next dataTable
    End Sub
    ''' <summary>
    ''' Returns an empty string for Nothing or empty input; otherwise it returns the first MaxLen
    ''' characters, or the whole string when it is shorter. For example, TrimMax("Texas", 2) gives
    ''' "Te" and TrimMax("OH", 50) gives "OH".
    ''' </summary>
    Public Function TrimMax(s As String, ByVal MaxLen As Integer) As String
        'test for string
        If String.IsNullOrEmpty(s) Then
            Return ""
        End If
        ' Clamping MaxLen to the string length keeps Substring from going past the end of a short
        ' string.
        MaxLen = CInt(IIf(((MaxLen > s.Length)), s.Length, MaxLen))

        If s.Length > 0 Then
            Return s.Substring(0, MaxLen)
        Else
            Return ""

        End If
    End Function
End Class
