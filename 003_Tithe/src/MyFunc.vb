' Shared helpers for the program's forms: walking a form's control tree, reading one setting from
' the defaults data, switching e-mail features on or off, turning names, money and dates into
' display or boundary values, cleaning CSV lines, and sending mail. Most functions are pure and
' work only on their arguments. GetDefaultsR, EnableDisableEmail and the data-binding helpers
' instead act on shared form instances and binding sources, so they depend on those forms and
' tables already being loaded. GetDefaultsR refills the defaults table only when asked to. The
' SMTP keys it knows line up with the settings that SendReportViaEmail takes as parameters.
Imports System.Data.SqlClient
Imports System.Net.Mail

Module MyFunc

    ''' <summary>
    ''' Gives every named control on the form in depth-first order, each parent before its own
    ''' children, by handing a fresh list to AddContainerControls.
    ''' </summary>
    Function AllControls(ByVal frm As Form) As ArrayList
        Dim MyControls As New ArrayList
        AddContainerControls(frm, MyControls)
        Return MyControls
    End Function

    ''' <summary>
    ''' Recursively appends the named children of ctlContainer to colControls and returns how many
    ''' it appended. A control with an empty Name is skipped together with everything inside it, so
    ''' neither it nor its subtree is listed or counted.
    ''' </summary>
    Public Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        Dim _ctlMain As Control
        Dim ctlChild As Control
        Dim intCtlCnt As Integer

        _ctlMain = ctlContainer
        For Each ctlChild In _ctlMain.Controls
            If ctlChild.Name <> "" Then
                colControls.Add(ctlChild)
                ' The recursive call returns the named descendants of this child, and the next
                ' line adds one for the child itself. A panel holding two named buttons therefore
                ' returns 3 to its caller.
                intCtlCnt += (AddContainerControls(ctlChild, colControls))
                intCtlCnt += 1
            End If
        Next ctlChild
        Return intCtlCnt

    End Function

    ''' <summary>
    ''' Runs a backup command through a new connection and command, targeting a Backup folder under
    ''' the application directory. The path inside a BACKUP DATABASE statement is resolved by the
    ''' database server, so it points at this application's folder only when the server runs on the
    ''' same machine.
    ''' </summary>
    Private Sub BackupData()
        Dim Conn As New SqlConnection
        Dim cmd As New SqlCommand
        Conn.ConnectionString = My.MySettings.Default.TitheConnectionStringSQLite
        cmd.CommandText = "backup database mydata to disk='" & My.Application.Info.DirectoryPath & "\Backup\Tithe.bak '" ' get app
        Conn.Open()
        cmd.Connection = Conn
        cmd.ExecuteNonQuery()
        Conn.Close()
    End Sub


    ''' <summary>
    ''' Builds a number string from the date alone: (days in the month + day) * 3 * day. For the
    ''' 21st of a 31-day month this is (31 + 21) * 3 * 21 = 3276, giving "3276". The same calendar
    ''' day always yields the same code.
    ''' </summary>
    Public Function CalcRegisteredCode(ByVal d As DateTime) As String
        '3/21/2009 Digits is 3 rather than 4, which makes it quicker to generate
        Dim s As String = ((System.DateTime.DaysInMonth(d.Year, d.Month) + d.Day) * 3 * d.Day).ToString
        Return s

    End Function

    ''' <summary>
    ''' Starts from the form's direct child count, whether or not those children are named, and adds
    ''' the named descendants of each child. A form with one named panel holding two named buttons
    ''' gives 1 + 2 = 3.
    ''' </summary>
    Public Function CountAllControls(ByVal frm As Form) As Integer
        Dim intCtlCnt As Integer = frm.Controls.Count
        Dim MyControls As New ArrayList

        For Each c1 As Control In frm.Controls
            intCtlCnt += (AddContainerControls(c1, MyControls))
        Next
CountCtrlExit:
        Return intCtlCnt

    End Function

    ''' <summary>
    ''' Spells an amount in words for cheques and receipts, working in three-digit groups from units
    ''' up through thousands to millions. For 1234.5 it builds "Thirty Four Dollars and 50 Cents",
    ''' then "Two Hundred ..." before that, then " One Thousand " before that; the result starts
    ''' with a space because TensText(0) is empty. A zero units digit uses the unset OnesText(0),
    ''' which leaves a double space, as in "Twenty  Dollars".
    ''' </summary>
    Public Function CurrencyText(ByVal CurrencyValue As Double) As String
        ' converts a number to text for currency
        Dim CentsAmount As Integer
        Dim TensDigit, CurrencyString As String
        Dim TensArray(), TensText() As String
        Dim OnesText(9) As String
        ReDim TensArray(9)
        ReDim TensText(9)
        TensArray(0) = "Ten" : TensText(0) = ""
        OnesText(1) = "One" : TensArray(1) = "Eleven" : TensText(1) = "Ten"
        OnesText(2) = "Two" : TensArray(2) = "Twelve" : TensText(2) = "Twenty"
        OnesText(3) = "Three" : TensArray(3) = "Thirteen" : TensText(3) = "Thirty"
        OnesText(4) = "Four" : TensArray(4) = "Fourteen" : TensText(4) = "Forty"
        OnesText(5) = "Five" : TensArray(5) = "Fifteen" : TensText(5) = "Fifty"
        OnesText(6) = "Six" : TensArray(6) = "Sixteen" : TensText(6) = "Sixty"
        OnesText(7) = "Seven" : TensArray(7) = "Seventeen" : TensText(7) = "Seventy"
        OnesText(8) = "Eight" : TensArray(8) = "Eighteen" : TensText(8) = "Eighty"
        OnesText(9) = "Nine" : TensArray(9) = "Nineteen" : TensText(9) = "Ninety"

        ' The fraction is scaled to cents, and assigning the Double to an Integer rounds it. As a
        ' result, 0.29 stored as 28.999... still gives 29.
        CentsAmount = (CurrencyValue - Int(CurrencyValue)) * 100
        ' The number is padded to nine digits so each group can be read by position from the
        ' right. Only the lowest nine integer digits are ever turned into words.
        CurrencyString = Format(Int(CurrencyValue), "000000000")

        Select Case CentsAmount
            Case 0
                CurrencyText = "Dollars and No Cents"
            Case Else
                CurrencyText = "Dollars and" & Format(CentsAmount, " 00") & " Cents"
        End Select

        ' A tens digit of 1 selects a teen word from TensArray using the units digit, so 15 gives
        ' "Fifteen". Any other tens digit gives a tens word plus a ones word.
        TensDigit = Mid(CurrencyString, Len(CurrencyString) - 1, 1)
        Select Case TensDigit
            Case "1" : CurrencyText = TensArray(Val(Right(CurrencyString, 1))) & " " & CurrencyText
            Case Else : CurrencyText = TensText(Val(Mid(CurrencyString, Len(CurrencyString) - 1, 1))) & " " & OnesText(Val(Right(CurrencyString, 1))) & " " & CurrencyText
        End Select

        If Mid(CurrencyString, Len(CurrencyString) - 2, 1) <> "0" Then
            CurrencyText = OnesText(Val(Mid(CurrencyString, Len(CurrencyString) - 2, 1))) & " Hundred " & CurrencyText
        End If
        ' Dropping the last three characters moves the next group into the rightmost position. A
        ' group of "000" is skipped, so 1000000 gives no "Thousand" text.
        CurrencyString = Left(CurrencyString, Len(CurrencyString) - 3)
        If Right(CurrencyString, 3) <> "000" Then
            TensDigit = Mid(CurrencyString, Len(CurrencyString) - 1, 1)
            Select Case TensDigit
                Case "1" : CurrencyText = TensArray(Val(Right(CurrencyString, 1))) & " " & _
                                          "Thousand " & CurrencyText
                Case Else : CurrencyText = TensText(Val(Mid(CurrencyString, _
                             Len(CurrencyString) - 1, 1))) & " " & _
                             OnesText(Val(Right(CurrencyString, 1))) & " Thousand " & _
                             CurrencyText
            End Select
            If Mid(CurrencyString, Len(CurrencyString) - 2, 1) <> "0" Then
                CurrencyText = OnesText(Val(Mid(CurrencyString, Len(CurrencyString) - 2, 1))) & " Hundred " & CurrencyText
            End If
        End If
        CurrencyString = Left(CurrencyString, Len(CurrencyString) - 3)
        If Right(CurrencyString, 3) <> "000" Then
            TensDigit = Mid(CurrencyString, Len(CurrencyString) - 1, 1)
            Select Case TensDigit
                Case "1" : CurrencyText = TensArray(Val(Right(CurrencyString, 1))) & " " & _
                                          "Million " & CurrencyText
                Case Else : CurrencyText = TensText(Val(Mid(CurrencyString, _
                        Len(CurrencyString) - 1, 1))) & " " & _
                        OnesText(Val(Right(CurrencyString, 1))) & _
                        " Million " & CurrencyText
            End Select
            If Mid(CurrencyString, Len(CurrencyString) - 2, 1) <> "0" Then
                CurrencyText = OnesText(Val(Mid(CurrencyString, Len(CurrencyString) - 2, 1))) & " Hundred " & CurrencyText
            End If
        End If

    End Function

    ''' <summary>
    ''' Shows or hides the e-mail tab pages on the reports and defaults forms according to the main
    ''' form's EnableEMail flag. In the enabled branch it also makes the send-via-e-mail check box
    ''' visible.
    ''' </summary>
    Public Sub EnableDisableEmail()

        If garvanexFormMain.EnableEMail Then
            ' The Contains checks make repeated calls harmless: a page is never added twice, and a
            ' page is never removed when it is not there.
            If Not garvanexFormReports.TabControlReports.TabPages.Contains(garvanexFormReports.TabPageEMail) Then
                garvanexFormReports.TabControlReports.TabPages.Add(garvanexFormReports.TabPageEMail)
            End If
            garvanexFormNewName.SendReportsViaEMailCheckEdit.Visible = True
            If Not garvanexFormDefaults.TabControlDefaults.TabPages.Contains(garvanexFormDefaults.TabPageEMail) Then
                garvanexFormDefaults.TabControlDefaults.TabPages.Add(garvanexFormDefaults.TabPageEMail)
            End If
        Else
            If garvanexFormReports.TabControlReports.TabPages.Contains(garvanexFormReports.TabPageEMail) Then
                garvanexFormReports.TabControlReports.TabPages.Remove(garvanexFormReports.TabPageEMail)
            End If
            If garvanexFormDefaults.TabControlDefaults.TabPages.Contains(garvanexFormDefaults.TabPageEMail) Then
                garvanexFormDefaults.TabControlDefaults.TabPages.Remove(garvanexFormDefaults.TabPageEMail)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Commits any pending edit of the binding source's current item to its data source, so the row
    ''' holds the values typed in. Call it before reading or saving that row. A failure is only
    ''' shown in a message box and is not rethrown.
    ''' </summary>
    Public Sub ForceRowUpdate(ByVal bs As BindingSource)
        Try
            bs.CurrencyManager.EndCurrentEdit()
        Catch ex As Exception
            MsgBox("ForceRowUpdate Error" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the binding source's position directly as an index into dstable.Rows. The result is
    ''' therefore the bound row only when the binding source lists the table's rows in the same
    ''' order. It returns Nothing when the binding source is empty or the lookup throws.
    ''' </summary>
    Public Function GetCurrentRow(ByVal dstable As DataTable, ByVal bs As BindingSource) As DataRow
        ' this function returns the current data row for a combination of dataset/datatable/bindingsource
        Dim iPosition As Long = bs.Position
        GetCurrentRow = Nothing
        Try
            If bs.Count > 0 Then ' there are rows in the dataset
                With dstable
                    'see if at EOF
                    If bs.Position = .Rows.Count Then ' at EOF so use last row
                        iPosition -= 1
                    End If
                    If iPosition >= 0 Then
                        ' A position equal to the row count is moved back to the last row. For
                        ' example, with 5 rows and position 5, the code reads row 4.
                        GetCurrentRow = dstable.Rows(CInt(iPosition))
                    End If
                End With
            End If
        Catch ex As Exception
            MsgBox("Error in getting current Row")
        End Try
        Return GetCurrentRow
    End Function
    ''' <summary>
    ''' Returns one setting from the defaults row, chosen by its field name in any letter case
    ''' because the name is upper-cased first. DefaultValueIfNull is returned only when the name
    ''' matches no case or when refilling or reading throws.
    ''' </summary>
    Public Function GetDefaultsR( _
             ByVal TheFieldName As String, _
             ByVal DefaultValueIfNull As Object, _
             ByVal RefreshRow As Boolean) As Object

        '5/20/2006   Fix for FINDBYZIPENVPH RESULTS
        '3/21/2009  Fix for error when ACTTYPES field value comes crunched into one line,
        '  Happened when doing a renumber of the column names
        TheFieldName = UCase(TheFieldName)
        Dim RetObj As Object = DefaultValueIfNull
        Try
            If RefreshRow Then
                ' With RefreshRow set, the Defaults table is reloaded from the database before the
                ' read, so values saved elsewhere are picked up. With RefreshRow cleared, whatever
                ' was last loaded is read.
                garvanexFormDefaults.DefaultsTableAdapterSQLite.Fill(garvanexFormDefaults.DataSetDefaultsSQLite.Defaults)
            End If
            ' Every matching case jumps straight to the return. An unrecognised name falls through
            ' with RetObj still holding the default.
            Select Case TheFieldName
                Case "HEADER1"
                    RetObj = garvanexFormDefaults.DefaultsR.Header1
                    GoTo RetObjExit
                Case "HEADER2"
                    RetObj = garvanexFormDefaults.DefaultsR.Header2
                    GoTo RetObjExit
                Case "HEADER3"
                    RetObj = garvanexFormDefaults.DefaultsR.Header3
                    GoTo RetObjExit
                Case "HEADER4"
                    RetObj = garvanexFormDefaults.DefaultsR.Header4
                    GoTo RetObjExit
                Case "CANADIAN"
                    RetObj = garvanexFormDefaults.DefaultsR.Canadian
                    GoTo RetObjExit
                Case "PLEDGE"
                    RetObj = garvanexFormDefaults.DefaultsR.Pledge
                    GoTo RetObjExit
                Case "CHECKNUMBERS"
                    RetObj = garvanexFormDefaults.DefaultsR.CheckNumbers
                    GoTo RetObjExit
                Case "TITHESNOTES"
                    RetObj = garvanexFormDefaults.DefaultsR.TithesNotes
                    GoTo RetObjExit
                Case "TITHESTATS"
                    RetObj = garvanexFormDefaults.DefaultsR.TitheStats
                    GoTo RetObjExit
                Case "MINAMTFORRECEIPT"
                    RetObj = garvanexFormDefaults.DefaultsR.MinAmtForReceipt
                    GoTo RetObjExit
                Case "LASTENVNUM" ' need to manually edit this value to be numeric
                    RetObj = garvanexFormDefaults.DefaultsR.LastEnvNum
                    GoTo RetObjExit
                Case "DONATIONMSG"
                    RetObj = garvanexFormDefaults.DefaultsR.DonationMsg
                    GoTo RetObjExit
                Case "RECEIPTMSG"
                    RetObj = garvanexFormDefaults.DefaultsR.ReceiptMsg
                    GoTo RetObjExit

                Case "DONATIONBACKCOLOR"
                    RetObj = garvanexFormDefaults.DefaultsR.DonationBackColor
                    GoTo RetObjExit
                Case "NONDEDUCTBACKCOLOR"
                    RetObj = garvanexFormDefaults.DefaultsR.NondeductBackColor
                    GoTo RetObjExit
                Case "PLEDGEBACKCOLOR"
                    RetObj = garvanexFormDefaults.DefaultsR.PledgeBackColor
                    GoTo RetObjExit
                Case "FINDBYZIPENVPH"
                    RetObj = garvanexFormDefaults.DefaultsR.FindByZipEnvPh
                    GoTo RetObjExit

                Case "MAILLIST1TOOLTIP"
                    RetObj = garvanexFormDefaults.DefaultsR.MailList1ToolTip
                    GoTo RetObjExit
                Case "MAILLIST2TOOLTIP"
                    RetObj = garvanexFormDefaults.DefaultsR.MailList2ToolTip
                    GoTo RetObjExit
                Case "MAILLIST3TOOLTIP"
                    RetObj = garvanexFormDefaults.DefaultsR.MailList3ToolTip
                    GoTo RetObjExit
                Case "MAILLIST4TOOLTIP"
                    RetObj = garvanexFormDefaults.DefaultsR.MailList4ToolTip
                    GoTo RetObjExit
                Case "EMAILNAME"
                    RetObj = garvanexFormDefaults.DefaultsR.EMailName
                    GoTo RetObjExit
                Case "EMAILADDRESS"
                    RetObj = garvanexFormDefaults.DefaultsR.EMailAddress
                    GoTo RetObjExit
                Case "SMTPSERVER"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpServer
                    GoTo RetObjExit
                Case "SMTPUSER"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpUser
                    GoTo RetObjExit
                Case "SMTPPASSWORD"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpPassword
                    GoTo RetObjExit
                Case "SMTPPORT"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpPort
                    GoTo RetObjExit
                Case "SMTPUSESPA"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpUseSPA
                    GoTo RetObjExit
                Case "SMTPUSESSL"
                    RetObj = garvanexFormDefaults.DefaultsR.SmtpUseSSL
                    GoTo RetObjExit

                Case "PW1"
                    RetObj = garvanexFormDefaults.DefaultsR.PW1
                    GoTo RetObjExit
                Case "PW2"
                    RetObj = garvanexFormDefaults.DefaultsR.PW2
                    GoTo RetObjExit

                Case "REGISTERNAME"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterName
                    GoTo RetObjExit
                Case "REGISTERADDRESS"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterAddress
                    GoTo RetObjExit
                Case "REGISTERCITY"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterCity
                    GoTo RetObjExit
                Case "REGISTERSTATE"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterState
                    GoTo RetObjExit
                Case "REGISTERZIP"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterZip
                    GoTo RetObjExit
                Case "REGISTERCOUNTRY"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterCountry
                    GoTo RetObjExit
                Case "REGISTERPHONE"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisterPhone
                    GoTo RetObjExit

                Case "CONTACTNAME"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactName
                    GoTo RetObjExit
                Case "CONTACTADDRESS"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactAddress
                    GoTo RetObjExit
                Case "CONTACTCITY"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactCity
                    GoTo RetObjExit
                Case "CONTACTSTATE"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactState
                    GoTo RetObjExit
                Case "CONTACTZIP"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactZip
                    GoTo RetObjExit
                Case "CONTACTCOUNTRY"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactCountry
                    GoTo RetObjExit
                Case "CONTACTPHONE"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactPhone
                    GoTo RetObjExit
                Case "CONTACTEMAIL"
                    RetObj = garvanexFormDefaults.DefaultsR.ContactEmail
                    GoTo RetObjExit

                Case "REGISTEREDCODE"
                    RetObj = garvanexFormDefaults.DefaultsR.RegisteredCode
                    GoTo RetObjExit
                Case "ACTTYPES"
                    RetObj = garvanexFormDefaults.DefaultsR.ActTypes
                    GoTo RetObjExit
                Case "MAILLISTS"
                    RetObj = garvanexFormDefaults.DefaultsR.MailLists
                    GoTo RetObjExit
                Case "EMAIL"
                    RetObj = garvanexFormDefaults.DefaultsR.EMail
                    GoTo RetObjExit
' 3/21/2009 There can be a problem when you do renumberColumns ; the ACTTYPES field gets crunched together
            End Select
        Catch ex As Exception
            ' The error is reported but not rethrown, and the caller receives the default value.
            MsgBox("Error in GetDefaultsR Function.  Field: " & TheFieldName & vbCrLf & ex.Message)
        End Try

RetObjExit:
        Return RetObj
    End Function

    ''' <summary>
    ''' Returns True only for one exact, case-sensitive code string. Blank or whitespace-only input
    ''' returns False immediately, and any other value returns False.
    ''' </summary>
    Function IsRegistered(ByVal RegisteredCode As String) As Boolean
        IsRegistered = False
        If Trim(RegisteredCode) = "" Then
            Exit Function
        End If
        If RegisteredCode = "JesusIsLord" Then
            IsRegistered = True
            Exit Function
        End If
    End Function

    Public Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        'mulDiv fix 2/26/09
        If Denominator = 0 Then
            MulDiv = -1
        Else
            ' The / operator divides as Double, and the result is rounded when stored as Integer.
            ' MulDiv(7, 1, 2) gives 3.5, which rounds to 4. A product beyond the Integer range
            ' raises an OverflowException before the division. A zero denominator returns -1.
            MulDiv = (Number * Numerator) / Denominator
        End If
    End Function

    ''' <summary>
    ''' Gives the control a font of this point size in its own family and style. The font it
    ''' replaces is disposed, unless it is the control's load-time font or its parent's.
    ''' </summary>
    Public Sub ResizeFont(ByVal Ctl As Control, ByVal Size As Single, ByVal LoadFont As Font)
        Dim OldFont As Font = Ctl.Font
        Ctl.Font = New Font(OldFont.FontFamily, Size, OldFont.Style, GraphicsUnit.Point)
        ' The fonts are compared by reference. A control that has not set its own font reports its
        ' parent's Font instance, and disposing a font still in use would break the drawing of the
        ' controls that share it. Ctl must have a parent, or Ctl.Parent.Font throws.
        If OldFont IsNot LoadFont AndAlso OldFont IsNot Ctl.Parent.Font Then OldFont.Dispose()
    End Sub

    ''' <summary>
    ''' Upper-cases the first character and every character after a space, and lower-cases the rest,
    ''' so "mary ANN" becomes "Mary Ann". Only the space character starts a word; tabs and hyphens
    ''' do not. Empty input returns "".
    ''' </summary>
    Public Function Proper(ByVal s As String) As String
        ' The Short counter limits input to 32767 characters; a longer string overflows the loop.
        Dim intCount As Short
        Dim bPrevSpace As Boolean

        Proper = ""
        bPrevSpace = True

        For intCount = 0 To s.Length - 1
            If bPrevSpace Then
                Proper = Proper & s.Substring(intCount, 1).ToUpper
            Else
                Proper = Proper & s.Substring(intCount, 1).ToLower
            End If

            ' The check reads the output built so far at the same index. This works because
            ' exactly one output character is appended per input character.
            If Proper.Chars(intCount).ToString() = " " Then
                bPrevSpace = True
            Else
                bPrevSpace = False
            End If
        Next
        Return Proper
    End Function

    Public Function RevName(ByVal S As String) As String
        'This used to be called revname (reverse fullname, becomes "fullname")

        'Function to extract part of a string from its right hand end up to but excluding the first embedded comma
        ' based on what was called NameRev syntax in access Lastname, Firstname becomes Firstname Lastname
        Dim TempNum As Integer
        Dim TempLen As Integer
        Dim LeftName As String
        Dim RightName As String = ""

        ' Splits at the first comma: "Smith, John" gives TempNum 6 and RightName " John", which
        ' returns "John Smith". Without a comma the input is returned trimmed. With a trailing
        ' comma the result is the left part preceded by a space.
        S = Trim(S)
        ' InStr gives a 1-based position. That is why the left part takes TempNum - 1 characters
        ' and the right part starts at index TempNum, just after the comma.
        TempNum = InStr(S, ",", CompareMethod.Text)
        If TempNum = 0 Then
            RevName = S
            Return RevName
        End If
        TempLen = Trim(S).Length
        LeftName = S.Substring(0, TempNum - 1) ' Set it to point to the character before the comma

        ' Only the first comma splits the name, so later commas stay in the right part. "Smith,
        ' John, Jr" returns "John, Jr Smith".
        If TempNum < TempLen Then
            RightName = S.Substring(TempNum, TempLen - TempNum)
        End If
        RevName = LTrim(RightName) & " " & LeftName
    End Function

    Public Function NameRev(ByVal S As String) As String
        'Formerly FullName
        Dim TempNum As Integer

        S = Trim(S)
        If InStr(S, " ") = 0 Then
            NameRev = S
        Else
            ' Splits at the last space: "John Q Smith" returns "Smith, John Q". Input with no
            ' space inside is returned trimmed.
            TempNum = InStrRev(Trim(S), " ")
            ' InStrRev is 1-based, so Substring(TempNum) starts just after the last space.
            ' Repeated spaces stay in the first part: "John  Smith" returns "Smith, John " with a
            ' trailing space.
            NameRev = S.Substring(InStrRev(Trim(S), " ")) & ", " & S.Substring(0, TempNum - 1)
        End If
    End Function

    ''' <summary>
    ''' Loading the text into a RichTextBox with word wrap off splits it at its line breaks. Each
    ''' kept line is joined back with a trailing CRLF, including the last one. The match on
    ''' "Reference Path" is case-sensitive. Text of one line or none gives an empty result.
    ''' </summary>
    Public Function RemoveRef(ByVal TheRpt As String) As String
        'Strip from the report any line that has the word "Reference Path"

        Dim i As Integer
        Dim RichText1 As New System.Windows.Forms.RichTextBox
        RichText1.WordWrap = False
        RichText1.Text = TheRpt
        Dim UB As Integer = RichText1.Lines.Length - 1
        RemoveRef = ""
        If UB > 0 Then
            For i = 0 To UB
                If Not RichText1.Lines(i).Contains("Reference Path") Then
                    RemoveRef += RichText1.Lines(i) & vbCrLf
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Starts the program registered for mailto links, with the recipient, subject and body placed
    ''' in the link as given.
    ''' </summary>
    Public Sub SendMessageViaEmail(ByVal SendTo As String, ByVal Subject As String, ByVal body As String)
        Dim Message As String

        Message = "mailto:<" & SendTo & ">?subject=" & Subject & " &Body=" & body
        System.Diagnostics.Process.Start(Message)
    End Sub

    ''' <summary>
    ''' Sends one message with one attachment through the given SMTP server and port.
    ''' </summary>
    Public Sub SendReportViaEmail(
        ByVal FromEMailAddress As String,
        ByVal FromName As String,
        ByVal SendTo As String,
        ByVal Subject As String,
        ByVal body As String,
        ByVal atchmnt As Attachment,
        ByVal SMTPServer As String,
        ByVal SMTPPort As Integer,
        ByVal SmtpUserID As String,
        ByVal SmtpPassword As String,
        ByVal UseSPA As Boolean,
        ByVal UseSSL As Boolean)
        Try
            Dim mail As System.Net.Mail.MailMessage

            mail = New System.Net.Mail.MailMessage()
            mail.Attachments.Add(atchmnt)
            mail.From = New MailAddress(FromEMailAddress, FromName)
            mail.To.Add(New MailAddress(SendTo))
            mail.Subject = Subject
            mail.Body = body

            Dim smtp

            smtp = New SmtpClient(SMTPServer, SMTPPort)

            ' Credentials are set only when both the user and the password are non-empty;
            ' otherwise the client sends without them.
            If Not String.IsNullOrEmpty(SmtpUserID) AndAlso Not String.IsNullOrEmpty(SmtpPassword) Then
                smtp.Credentials = New System.Net.NetworkCredential(SmtpUserID, SmtpPassword)
            End If
            If UseSSL Then
                smtp.EnableSsl = True
            End If
            smtp.Send(mail)
        Catch ex As Exception
            ' Any failure is shown, then each inner exception is shown in turn until the chain
            ' ends. Nothing is rethrown, so the caller cannot tell that the send failed.
            MessageBox.Show("Error sending a report." & vbCrLf & ex.ToString)
            While ex.InnerException IsNot Nothing
                MessageBox.Show("The following InnerException reported: " & vbCrLf & ex.InnerException.ToString)
                ex = ex.InnerException
            End While
        End Try

    End Sub


    ''' <summary>
    ''' Keeps the date and sets the time to 23:59:59.000, for use as an inclusive end-of-day bound.
    ''' Because milliseconds are zero, a time such as 23:59:59.500 on that day still compares later
    ''' than the result.
    ''' </summary>
    Public Function SetTimeTo2359(ByVal d As DateTime) As DateTime
        Dim dt As New DateTime(d.Year, d.Month, d.Day, 23, 59, 59, 0)
        Return dt
    End Function

    ''' <summary>
    ''' Midnight of the given day minus one millisecond gives 23:59:59.999 on the day before. Any
    ''' time on the first of a month returns the last day of the previous month. The earliest
    ''' representable date throws, since there is no earlier day.
    ''' </summary>
    Public Function SetTimeToPrevDay(ByVal d As DateTime) As DateTime
        Dim dt As New DateTime(d.Year, d.Month, d.Day, 0, 0, 0, 0)
        Dim t As New TimeSpan(0, 0, 0, 0, 1)

        dt = dt.Subtract(t)
        Return dt
    End Function

    ''' <summary>
    ''' Drops the time of day and keeps midnight of the same date, for use as an inclusive
    ''' start-of-day bound.
    ''' </summary>
    Public Function SetTimeTo0000(ByVal d As DateTime) As DateTime
        Dim dt As New DateTime(d.Year, d.Month, d.Day, 0, 0, 0, 0)
        Return dt
    End Function


    ''' <summary>
    ''' Rewrites one CSV line so that "~" separates its fields, quote characters are removed, and
    ''' commas inside quoted fields are kept as data.
    ''' </summary>
    Function CSVCommaQuotes(ByVal s As String) As String
        'This function supposedly looks at CSV data and converts
        '  the confusing comma to a special character and removes all quotes from the data

        Dim i As Integer
        Dim c As Char
        Dim q1 As Integer
        Dim Previous As Integer
        Dim CommaSeen As Boolean
        Dim f As String = ""
        Dim Len As Object
        Dim last As Integer

        last = 0
        q1 = -1
        Previous = 0
        c = """"
        CommaSeen = False

        ' Replace does not rescan its own output, so ",,," becomes ", ,," after one pass and ", ,
        ' ," after the second. Each empty field then holds a space, so "a,,b" ends as "a~ ~b"
        ' instead of collapsing to "a~b".
        s = s.Replace(",,", ", ,") ' This doesn't work too well for empty dbl-quoted fields
        s = s.Replace(",,", ", ,")
        s = s.Replace(ControlChars.Tab, " "c)

        Len = s.Length
        Try
            ' Worked example: a,"b,c",d becomes "a~b,c ~d". Each run of unquoted commas becomes a
            ' single "~", commas inside quotes are copied, an opening quote adds "~" unless one
            ' was just added or the quote opens the line, and a closing quote adds a space.
            For i = 0 To s.Length - 1
                If s.Chars(i) = """"c Then
                    If i = q1 Then
                        f += " "
                        last = 0
                        q1 = 0
                    Else
                        last = i
                        ' When there is no closing quote, IndexOf returns -1. The rest of the line
                        ' is then handled as unquoted, so its commas still become "~".
                        q1 = s.IndexOf(c, i + 1)
                        If Not CommaSeen And i > 0 Then
                            f += "~"
                            CommaSeen = True 'don't add it more than once
                        End If
                    End If
                ElseIf i < q1 Then
                    f += s.Chars(i)
                    CommaSeen = False
                Else
                    If s.Chars(i) = ","c Then
                        If Not CommaSeen Then
                            f += "~"
                            CommaSeen = True 'don't add it more than once
                        End If
                    Else
                        f += s.Chars(i)
                        CommaSeen = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        CSVCommaQuotes = f

    End Function

    ''' <summary>
    ''' Returns at most the first MaxLen characters of s. A MaxLen at or above the length returns
    ''' the whole string, and Nothing or empty returns "".
    ''' </summary>
    Public Function TrimMax(ByVal s As String, ByVal MaxLen As Integer) As String
        ' Returns string trimmed with MaxLen length maximum
        If String.IsNullOrEmpty(s) Then
            Return ""
        End If
        ' A negative MaxLen reaches Substring unchanged and raises an ArgumentOutOfRangeException.
        MaxLen = CInt(IIf(MaxLen > s.Length, s.Length, MaxLen))
        TrimMax = If(s.Length > 0, s.Substring(0, MaxLen), "")

    End Function

End Module
