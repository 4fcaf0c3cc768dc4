Imports System
Imports System.Data
Imports System.Math
Imports System.Data.SQLite
Imports System.IO
Public Class garvanexFormUtility

  'This code has allowed the form to be sized dynamically.   This allows the form screen to be maximized.

  Private AControlRect(0) As Rectangle
  ''' <summary>
  ''' Original font of each control, parallel to AControlRect. Resize always scales from this font
  ''' rather than the current one, so repeated resizes do not compound.
  ''' </summary>
  Private AControlFont(0) As Font
  ''' <summary>
  ''' Snapshot of the control list taken at the end of Load. Resize iterates this instead of the
  ''' live control tree so its position matches the two arrays; before Load it is empty and Resize
  ''' does nothing.
  ''' </summary>
  Private AControls As New ArrayList()
  ''' <summary>
  ''' Client height at load; every height ratio in Resize divides by it.
  ''' </summary>
  Private BeginHeight As Single
  ''' <summary>
  ''' Client width at load; every width ratio in Resize divides by it.
  ''' </summary>
  Private BeginWidth As Single
  ''' <summary>
  ''' Multiplier applied to every scaled font size; at 1.0 fonts grow exactly with the height ratio.
  ''' </summary>
  Private FontSizePercent As Single = 1.0F
  ''' <summary>
  ''' Text TextBoxCSV shows when the form first loads. FormClosing restores it so the next opening
  ''' shows this text rather than the last import log.
  ''' </summary>
  Private DefaultCSVmsg As String
    ''' <summary>
    ''' Returns every named control in the form, depth first, each parent before its own children.
    ''' An unnamed control is left out together with everything it contains.
    ''' </summary>
    Function AllControls(ByVal frm As Form) As ArrayList
        Dim ControlList As New ArrayList()
        AddContainerControls(frm, ControlList)   'recurses the dependent controls
        Return ControlList
    End Function

    'To show count of controls
    Function CountAllControls(ByVal frm As Form) As Integer
        'populate 'standard' controls not in containers
        Dim count As Integer = frm.Controls.Count

        'iterate through the top level controls
        Dim ControlList As New ArrayList
        ' Named descendants of each top-level control are added even when that control is unnamed,
        ' so the total is at least the length of AllControls and the arrays sized from it are
        ' always large enough. Example: a named panel holding two named buttons, plus an unnamed
        ' top-level label, gives 2 + 2 = 4, while AllControls lists 3.
        For Each ctl As Control In frm.Controls
            count += AddContainerControls(ctl, ControlList)
        Next
        Return count
    End Function

    ''' <summary>
    ''' Appends named controls under ctlContainer to colControls and returns how many it appended,
    ''' so the return value always equals the list's growth.
    ''' </summary>
    Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        Dim control_count As Integer = 0

        For Each ctl As Control In ctlContainer.Controls
            ' An unnamed control is neither listed nor descended into.
            If Not ctl.Name.ToString = "" Then
                colControls.Add(ctl)
                ' The recursive call runs after the parent is added, which yields pre-order:
                ' parent first, then its subtree.
                control_count += AddContainerControls(ctl, colControls)
                control_count += 1
            End If
        Next ctl

        ' Each named control contributes 1 plus the count of its own named subtree.
        Return control_count
    End Function

    ''' <summary>
    ''' Scales Number by Numerator/Denominator using floating division, then rounds with CInt, which
    ''' rounds halves to even. Example: MulDiv(100, 900, 600) = 150; MulDiv(5, 1, 2) = 2.5, which
    ''' gives 2. A zero Denominator returns -1.
    ''' </summary>
    Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        'Helper function to handle multiply and divide together
        If Denominator = 0 Then
            Return (-1)
        Else
            Return CInt(Number * Numerator / Denominator)
        End If
    End Function

    ''' <summary>
    ''' Captures the baseline every later resize is measured against, so it must finish before
    ''' scaling is meaningful.
    ''' </summary>
    Private Sub garvanexFormUtility_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ' Saved here so FormClosing can put the original text back.
    DefaultCSVmsg = TextBoxCSV.Text

    'Load the AControlRect array with the controls
    'coordinates from the Location property of the controls.
    Dim I As Integer
    Dim Ctrl As Control

    ' Both arrays get the same length. Each call walks the whole control tree again.
    Array.Resize(AControlRect, CountAllControls(Me))
    Array.Resize(AControlFont, CountAllControls(Me))

    'Get the start height and
    'width of the form.
    BeginHeight = ClientSize.Height
    ' A form never resized keeps ratio 1, so controls stay at these original values.
    BeginWidth = ClientSize.Width
    'Loop through the controls adding the original coordinates of the
    'controls to the AControlRect array.

    I = 0
    For Each Ctrl In AllControls(Me)
      AControlRect(I).X = Ctrl.Location.X
      AControlRect(I).Y = Ctrl.Location.Y
      AControlRect(I).Width = Ctrl.Width
      AControlRect(I).Height = Ctrl.Height
      ' A reference to the control's font is kept; Resize reads only its Size.
      AControlFont(I) = (Ctrl.Font)
      I = I + 1
    Next Ctrl
    ' Listed again with the same traversal. With no controls added or removed in between,
    ' AControls(I) is the control whose data sits at index I.
    AControls = AllControls(Me)
  End Sub 'garvanexFormUtility_Load

  ''' <summary>
  ''' Moves and sizes each captured control by the ratio of the current client size to the load-time
  ''' size, and scales fonts by the height ratio alone.
  ''' </summary>
  Private Sub garvanexFormUtility_Resize(ByVal sender As Object, _
  ByVal e As System.EventArgs) Handles Me.Resize
    Dim I As Integer = 0
    Dim ctlChild As Control
    Dim NewSize As Single = 0

    ' A minimized window reports a zero client area. Exiting here leaves controls at their last
    ' size instead of shrinking them to nothing.
    If ClientSize.Width <= 0 Or ClientSize.Height <= 0 Then Exit Sub
    'Move and resize the controls according to new form size.
    'The font is resized by the same ratio as height change.
    Dim NewHeight As Integer = ClientSize.Height
    Dim NewWidth As Integer = ClientSize.Width
    For Each ctlChild In AControls
      ' Algebraically this is original size × NewHeight / BeginHeight × FontSizePercent. Example:
      ' a 9 pt font with the form going from 400 to 600 pixels tall gives 9 + 200/400 × 9 = 13.5
      ' pt.
      NewSize = FontSizePercent * (AControlFont(I).Size + _
                (NewHeight - BeginHeight) / BeginHeight * AControlFont(I).Size)
      ' A control tagged "1" keeps its original position, size and font.
      If ctlChild.Tag <> "1" Then 'Don't resize top and bottom
        ' Position scales from the stored rectangle, not the current one. Example: Left 100 with a
        ' 600 wide start and a 900 wide client gives 150.
        ctlChild.Left = MulDiv(AControlRect(I).Left, NewWidth, CInt(BeginWidth))
        ctlChild.Top = MulDiv(AControlRect(I).Top, NewHeight, CInt(BeginHeight))

        ' A control tagged "2" moves with the form but keeps its own width and height.
        If ctlChild.Tag <> "2" Then 'Don't resize left and right
          ctlChild.Width = MulDiv(AControlRect(I).Width, NewWidth, CInt(BeginWidth))
          ctlChild.Height = MulDiv(AControlRect(I).Height, NewHeight, CInt(BeginHeight))
        End If
      End If
      Try
        ' Fonts are scaled only for controls tagged neither "1" nor "2".
        If ctlChild.Tag <> "1" And ctlChild.Tag <> "2" Then
          ' The original font is passed along with the new size so the change is always derived
          ' from the load-time font.
          MyFunc.ResizeFont(ctlChild, NewSize, AControlFont(I))
        End If
      Catch ex As Exception
              ' A failure on one control is reported and the loop goes on to the next.
              MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            I = I + 1
    Next ctlChild

  End Sub 'garvanexFormUtility_Resize

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Close()
    End Sub 'exit

  ''' <summary>
  ''' Empties the donor, donation and account tables after a Yes answer, then refills the datasets
  ''' the other forms display.
  ''' </summary>
  Private Sub ButtonDeleteAllData_Click(sender As Object, e As EventArgs) Handles ButtonDeleteAllData.Click
    Dim AccountsTableAdapter As New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter
    Dim TitherTableAdapter As New DataSetTitherSQLiteTableAdapters.TitherTableAdapter
        Dim TithesTableAdapter As New DataSetTithesSQLiteTableAdapters.TithesTableAdapter
        Dim AccountsBindingSource As New BindingSource
        Dim TitherBindingSource As New BindingSource
        Dim TithesBindingSource As New BindingSource
        ' These refer to binding sources owned by the other forms, so refreshes act on what those
        ' forms show.
        AccountsBindingSource = garvanexFormAccounts.AccountsBindingSource
        TitherBindingSource = garvanexFormTithes.TitherBindingSource
        TithesBindingSource = garvanexFormTithes.TithesBindingSource

        If MsgBox("This option deletes all names, donations and accounts.  Are you sure?", vbYesNo, "Warning.  You are deleting data with this option!") = vbYes Then
      ' Each table is emptied through its adapter and, where it is filled right after, its dataset
      ' is reloaded so bound grids drop the deleted rows.
      TitherTableAdapter.DeleteAllTither()
      TitherTableAdapter.Fill(garvanexFormTithes.DataSetTitherSQLite.Tither)
      TithesTableAdapter.DeleteAllTithes()

      AccountsTableAdapter.DeleteAllAccounts()
      AccountsTableAdapter.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)


      garvanexFormTithes.RefreshTither(TitherBindingSource)
      garvanexFormTithes.RefreshTither(TitherBindingSource)
      TithesTableAdapter.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
      ' Reloads all three tables and their bindings on the other forms.
      RefreshData()
    End If
  End Sub

  ''' <summary>
  ''' Deletes donations between the two picked dates after confirmation, then refreshes the views
  ''' and closes this form.
  ''' </summary>
  Private Sub ButtonDeleteDonationsByDateRange_Click(sender As Object, e As EventArgs) Handles ButtonDeleteDonationsByDateRange.Click
    If MsgBox("Are you sure and do you have a backup?", vbYesNo) = vbYes Then
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
      ' Only the date part of each picker is passed, so the time of day on the pickers has no
      ' effect.
      garvanexFormTithes.TithesTableAdapterSQLite.DeleteDonationsByDateRange(DateTimePickerStart.Value.Date, DateTimePickerEnd.Value.Date)
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
      RefreshData()
      Close()
    End If
  End Sub

  ''' <summary>
  ''' The button is disabled while the import runs. The import calls DoEvents, so a click could
  ''' otherwise be processed and start a second import on top of the first.
  ''' </summary>
  Private Sub ButtonImportFromATithe4ExpFile_Click(sender As Object, e As EventArgs) Handles ButtonImportFromATithe4ExpFile.Click
    ButtonImportFromATithe4ExpFile.Enabled = False
    ImportFromTithe4ExportFile()
    ButtonImportFromATithe4ExpFile.Enabled = True
    LabelImportMessage.Text = "Do not close this window while the import is in progress."
  End Sub

  ''' <summary>
  ''' Replaces all donors, donations and accounts with the contents of a fixed-width export file.
  ''' Nothing is deleted unless both confirmations are accepted and a file is chosen. Rows are
  ''' written in batches of SQL text collected in TextBoxSQL.
  ''' </summary>
  Public Sub ImportFromTithe4ExportFile()
    If MsgBox("Are you sure you want to import a TitheExp.Txt file?" & vbCrLf & "This option deletes current data before importing the data.", vbOKCancel, "Import Tithe 4 Data") <> vbOK Then
      Exit Sub
    End If
    Dim con As New SQLiteConnection
    Dim cmd As SQLiteCommand
    Dim sql As String = ""
    con.ConnectionString = My.Settings.TitheConnectionStringSQLite
    con.Open()
    cmd = con.CreateCommand
    cmd.Parameters.AddWithValue("@AccountNum", sql)
    ' All three tables are emptied inside one transaction. This text runs only after a file is
    ' chosen and the second confirmation is accepted.
    cmd.CommandText = "BEGIN TRANSACTION; DELETE FROM Tithes; DELETE FROM Accounts;DELETE FROM Tither;END TRANSACTION;"
    Dim AccountsTableAdapter As New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter
    Dim AccountsBindingSource As New BindingSource
    AccountsBindingSource = garvanexFormAccounts.AccountsBindingSource

    Dim TithesTableAdapter As New DataSetTithesSQLiteTableAdapters.TithesTableAdapter
    Dim TithesBindingSource As New BindingSource
    TithesBindingSource = garvanexFormTithes.TithesBindingSource

    Dim TitherTableAdapter As New DataSetTitherSQLiteTableAdapters.TitherTableAdapter
    Dim TitherBindingSource As New BindingSource
    TitherBindingSource = garvanexFormTithes.TitherBindingSource
    Dim NonDeductible As Boolean = False
    Dim OpenFileDialog1 As New OpenFileDialog

    Dim START_Tither As String = "999999999"
    ' Key of the donor record in progress. A later line carrying the same key belongs to that
    ' donor rather than starting a new one.
    Dim Start_LastName As String = "8888888888" 'The Field2 or Phone2 in the tithe 4 file
    Dim Tither_LabelName As String = ""
    Dim Tither_Name2 As String = ""
    Dim Tither_Address As String = ""
    Dim Tither_City As String = ""
    Dim Tither_State As String = ""
    Dim Tither_Zip As String = ""
    Dim Tither_Other As String = ""
    Dim Tither_Phone As String = ""
    Dim Tither_Phone2 As String = ""
    Dim Tither_Phone2Label As String = "Home Phone"
    Dim Tither_Phone3Label As String = "Work Phone"
    Dim Tither_notes2 As String = ""
    Dim Tither_Email As String = ""
    Dim Tither_HasEmail As Boolean = False
    Dim Tither_SendReminder As Boolean = False
    Dim Tither_PrintLabel As Boolean = False
    Dim Tither_NoPhoneList As Boolean = False
    Dim Tither_DoNotPhone As Boolean = False
    Dim Tither_DoNotMail As Boolean = False
    Dim Tither_DoNotEMail As Boolean = False
    Dim Tither_Notes As String = ""
    Dim Tither_Type As String = ""
    Dim NewEnvelope As Long = 0
    Dim Tither_Status As String = ""
    Dim Tither_TitherID As Long = 0
    Dim Donation_Amount As Double = 0.0
    Dim Donation_InKind As Double = 0.0
    Dim Donation_AccountNumber As String = ""
    Dim Donation_Account As String = ""
    ' The first pass never changes this, so every donor row gets today's date at midnight as its
    ' last value.
    Dim Donation_Date As Date = Today.Date
    Dim Donation_TransactionID As String = ""
    Dim Donation_Memo As String = ""
    Dim TitherPosition As Long = 0
    ' Counts lines between DoEvents calls. It is not reset between passes.
    Dim LoopCounter As Integer = 1
    ' Space-separated account numbers created during this import. Surrounding the search term with
    ' spaces matches whole numbers only. Example: for " 10 100", searching " 10 " finds 10, but "
    ' 1 " is not found.
    Dim AccountsAdded As String = ""

    OpenFileDialog1.InitialDirectory = "c:\Tithe4\"
    OpenFileDialog1.FileName = "TitheExp.txt"
    OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
    OpenFileDialog1.FilterIndex = 1
    OpenFileDialog1.RestoreDirectory = True
    Dim myStream As Stream
    ' Cancel releases the command and connection without deleting anything.
    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
      myStream = OpenFileDialog1.OpenFile()
      If MsgBox("Delete existing data and continue?", vbYesNo) = vbYes Then
        ' The existing data is gone from here on, even if the import later fails.
        cmd.ExecuteNonQuery()
        garvanexFormTithes.RefreshTither(TitherBindingSource) ' GetEnvelope then checks envelopes against the emptied donor list
      Else
        ' Answering No closes the opened file stream as well.
        cmd.Dispose()
        con.Close()
        myStream.Close()
        Exit Sub
      End If
    Else
      cmd.Dispose()
      con.Close()
      Exit Sub
    End If

    ' TextBoxSQL serves as the SQL buffer, one statement per line, always starting with BEGIN
    ' TRANSACTION.
    TextBoxSQL.Clear()
    TextBoxSQL.Text = "BEGIN TRANSACTION;"
    Dim zz As String
    Try
      ' The Using block disposes the reader even when an exception leaves it early.
      Using FileReader As New StreamReader(myStream)
        'First pass: add the names
        Do
          LoopCounter += 1
          ' Every 50 lines, queued window messages are processed so the window keeps repainting
          ' during a long import.
          If LoopCounter > 50 Then
            System.Windows.Forms.Application.DoEvents()
            LoopCounter = 0
          End If
          zz = FileReader.ReadLine()
          ' End of file ends the pass here, before the null line would be padded.
          If zz Is Nothing Then
            Exit Do
          End If
          zz = zz.PadRight(327) ' a blank or short line reads as spaces past its end
          ' A line with a non-blank key in its first 10 characters starts a donor record, unless
          ' its key is that of the record already started (Start_LastName, the trimmed key).
          If Not Trim(zz.Substring(0, 10)) = "" And Not Trim(zz.Substring(0, 10)) = Start_LastName Then
            Start_LastName = Trim(zz.Substring(0, 10))
            ' The record key is stored as Phone2 so the second pass can find this donor's new row
            ' by it.
            Tither_Phone2 = Start_LastName
            ' Donor line layout, in 0-based offsets. 0-9 key, 10-49 label name, 50-89 second name,
            ' 90-129 address, 130-146 city, 147-149 state, 150-161 zip, 162-179 other, 180-192
            ' phone, 193-227 email, 228-239 type, 240-275 six 6-character "True" flags, 276-315
            ' second notes, 316-326 envelope, then notes to the end. Every line was padded to 327
            ' characters, so a line without notes gives empty notes. Single quotes are doubled
            ' because every value is spliced into a SQL string literal.
            Tither_LabelName = Trim(zz.Substring(10, 40)).Replace("'", "''")
            Tither_Name2 = Trim(zz.Substring(50, 40)).Replace("'", "''")
            Tither_Address = Trim(zz.Substring(90, 40)).Replace("'", "''")
            Tither_City = Trim(zz.Substring(130, 17)).Replace("'", "''")
            ' State, zip, other, phone, email and type are not escaped here; their quotes are
            ' doubled when the INSERT is built.
            Tither_State = Trim(zz.Substring(147, 3))
            Tither_Zip = Trim(zz.Substring(150, 12))
            Tither_Other = Trim(zz.Substring(162, 18))
            Tither_Phone = Trim(zz.Substring(180, 13))
            Tither_Phone2Label = "Home Phone"
            Tither_Phone3Label = "Work Phone"
            Tither_notes2 = Trim(zz.Substring(276, 40)).Replace("'", "''")
            Tither_Email = Trim(zz.Substring(193, 35))
            ' A donor has email exactly when the email field is not blank.
            Tither_HasEmail = CBool(IIf(Not Tither_Email.ToString = "", True, False))
            ' A flag is true only when its 6-character slot trims to exactly "True"; any other
            ' text reads as false.
            Tither_SendReminder = CBool(IIf(Trim(zz.Substring(240, 6)) = "True", True, False))
            Tither_PrintLabel = CBool(IIf(Trim(zz.Substring(246, 6)) = "True", True, False))
            Tither_NoPhoneList = CBool(IIf(Trim(zz.Substring(252, 6)) = "True", True, False))
            Tither_DoNotPhone = CBool(IIf(Trim(zz.Substring(258, 6)) = "True", True, False))
            Tither_DoNotMail = CBool(IIf(Trim(zz.Substring(264, 6)) = "True", True, False))
            Tither_DoNotEMail = CBool(IIf(Trim(zz.Substring(270, 6)) = "True", True, False))
            Tither_Notes = Trim(zz.Substring(327)).Replace("'", "''")
            Tither_Type = Trim(zz.Substring(228, 12))
            ' A blank or non-numeric envelope field passes 0 to GetEnvelope; a numeric field
            ' passes its value.
            If Trim(zz.Substring(316, 11)) = "" Then
              NewEnvelope = garvanexFormTithes.GetEnvelope(0)
            ElseIf IsNumeric(Trim(zz.Substring(316, 11))) Then
              NewEnvelope = garvanexFormTithes.GetEnvelope(CLng(Trim(zz.Substring(316, 11))))
            Else
              NewEnvelope = garvanexFormTithes.GetEnvelope(0)
            End If
            ' Values are positional, so their order must match the Tither table's columns.
            ' Booleans are written as 1 or 0, and the date as yyyy-MM-dd followed by midnight.
            TextBoxSQL.Text += Environment.NewLine + "INSERT INTO " + """" + "Tither" + """" + " VALUES(null," + NewEnvelope.ToString + ",'" +
              Tither_LabelName + "','" + Tither_Name2 + "','" + Tither_Address + "','" + Tither_City + "','" +
              Tither_State.Replace("'", "''") + "','" + Tither_Zip.Replace("'", "''") + "','" + Tither_Other.Replace("'", "''") + "','" +
              Tither_Phone.Replace("'", "''") + "','" + Tither_Phone2.Replace("'", "''") + "','" + Tither_Phone2Label + "','" + Tither_Phone3Label + "','" +
              Tither_notes2 + "','" + Tither_Email.Replace("'", "''") + "','" + Tither_Type.Replace("'", "''") + "'," +
              IIf(Tither_HasEmail, "1", "0") + "," + IIf(Tither_SendReminder, "1", "0") + "," + IIf(Tither_PrintLabel, "1", "0") + "," +
              IIf(Tither_NoPhoneList, "1", "0") + "," + IIf(Tither_DoNotPhone, "1", "0") + "," + IIf(Tither_DoNotMail, "1", "0") + "," +
              IIf(Tither_DoNotEMail, "1", "0") + ",'" + Tither_Notes + "','" + Donation_Date.ToString("yyyy-MM-dd") + " 00:00:00');"
          End If
          If Trim(zz.Substring(0, 10)) <> "" Then
            START_Tither = zz.Substring(0, 10)
            ' The window title shows the current donor while the import runs; the periodic
            ' DoEvents lets it repaint.
            Text = "Adding " & Tither_LabelName
          End If
          ' Each read adds at most one line, so the batch is run once it holds 25 INSERTs (26
          ' lines counting BEGIN). The END is appended, everything runs as one command, and the
          ' buffer restarts.
          If TextBoxSQL.Lines.Length > 25 Then
            TextBoxSQL.Text &= Environment.NewLine & "END TRANSACTION;"
            cmd.CommandText = TextBoxSQL.Text
            ' Repainting shows the batch being executed.
            TextBoxSQL.Refresh()
            cmd.ExecuteNonQuery()
            TextBoxSQL.Clear()
            TextBoxSQL.Text = "BEGIN TRANSACTION;"
          End If
        Loop Until zz Is Nothing
        ' Runs the remaining statements if anything beyond the BEGIN line is buffered.
        If TextBoxSQL.Lines.Length > 1 Then
          TextBoxSQL.Text &= Environment.NewLine & "END TRANSACTION;"
          cmd.CommandText = TextBoxSQL.Text
          TextBoxSQL.Refresh()
          cmd.ExecuteNonQuery()
          TextBoxSQL.Clear()
          TextBoxSQL.Text = "BEGIN TRANSACTION;"
        End If

        'Second pass: add the accounts and donations
        START_Tither = "999999999"
        Start_LastName = "8888888888"
        ' The donor list must include the rows just inserted, because the second pass finds each
        ' donor through this binding source.
        garvanexFormTithes.RefreshTither(TitherBindingSource)
        myStream.Position = 0
        TextBoxSQL.Text = "BEGIN TRANSACTION;"
        ' Second pass: for each donor line, locate the new row; for each donation line under it,
        ' build an INSERT into Tithes.
        Do
          LoopCounter += 1
          ' DoEvents runs every 100 lines in this pass.
          If LoopCounter > 100 Then
            System.Windows.Forms.Application.DoEvents()
            LoopCounter = 0
          End If
          zz = FileReader.ReadLine()
          If zz Is Nothing Then
            Exit Do
          End If
          zz = zz.PadRight(327) ' a blank or short line reads as spaces past its end
          ' Uses the same new-record test as the first pass, so both passes agree on where each
          ' donor begins.
          If Not Trim(zz.Substring(0, 10)) = "" And Not Trim(zz.Substring(0, 10)) = Start_LastName Then
            Start_LastName = Trim(zz.Substring(0, 10))
            Tither_LabelName = Trim(zz.Substring(10, 40))
            ' Finds the donor by the key stored as Phone2 in the first pass. The position is moved
            ' before TitherR is read so the ID comes from that row.
            TitherPosition = TitherBindingSource.Find("Phone2", Start_LastName)
            TitherBindingSource.Position = CInt(TitherPosition)
            Tither_TitherID = garvanexFormTithes.TitherR.TitherID
            Me.Text = "Adding Donations for " & Tither_LabelName & " (" & Start_LastName & ") "
          ElseIf Not Trim(zz.Substring(10, 6)) = "" Then
            Donation_Amount = 0.0
            Donation_InKind = 0.0
            ' Amount is read from offsets 58–69 and in-kind from 78–89; a blank field stays 0.
            If Trim(zz.Substring(58, 12)) <> "" Then
              Donation_Amount = CDbl(Trim(zz.Substring(58, 12)))
            End If
            If Trim(zz.Substring(78, 12)) <> "" Then
              Donation_InKind = CDbl(Trim(zz.Substring(78, 12)))
            End If
            Donation_AccountNumber = Trim(zz.Substring(10, 6))
            Donation_Account = Trim(zz.Substring(16, 30))
            ' The date is read from offsets 46–57. CDate throws on text it cannot read, which ends
            ' the import in the outer Catch.
            Donation_Date = CDate(zz.Substring(46, 12))
            Donation_TransactionID = Trim(zz.Substring(70, 8))
            ' Everything from offset 90 onward is the memo, with quotes doubled for the SQL
            ' literal.
            Donation_Memo = Trim(zz.Substring(90)).Replace("'", "''")
            If Not (AccountsAdded & " ").Contains(" " & Donation_AccountNumber & " ") Then
              AccountsAdded = AccountsAdded & " " & Donation_AccountNumber
              ' An account name containing "*" is created as Nondeductible, otherwise as
              ' Deductible.
              If Donation_Account.Contains("*") Then
                ' The account is inserted at once through the adapter, not through the batch, so
                ' GetAccountType just below already sees it.
                AccountsTableAdapter.InsertQuery(Trim(Donation_AccountNumber), Donation_Account, "Nondeductible", "")
                NonDeductible = True
              Else
                AccountsTableAdapter.InsertQuery(Trim(Donation_AccountNumber), Donation_Account, "Deductible", "")
                NonDeductible = False
              End If
            End If
              ' The flag is then set for every gift from its account's stored type, so a later gift
              ' on an account added earlier gets that account's type, not the last added one's.
              If AccountsTableAdapter.GetAccountType(Donation_AccountNumber) = "Nondeductible" Then
                NonDeductible = True
              Else
                NonDeductible = False
              End If
            Try
              ' Both layouts put in-kind in the second amount column. A nondeductible gift goes in
              ' the third column and a deductible gift in the first. Example: a deductible 25 with
              ' no in-kind gives 25,0,0.0.
              If NonDeductible Then
                TextBoxSQL.Text &= Environment.NewLine & "INSERT INTO ""Tithes"" VALUES(null," & Tither_TitherID.ToString & ",0.0," & Donation_InKind.ToString & "," & Donation_Amount.ToString & ",'" &
                  Donation_AccountNumber.Replace("'", "''") & "','" & Donation_Date.ToString("yyyy-MM-dd") & " 00:00:00','" & Donation_TransactionID.Replace("'", "''") & "','" & Donation_Memo & "');"
              Else
                TextBoxSQL.Text &= Environment.NewLine & "INSERT INTO ""Tithes"" VALUES(null," & Tither_TitherID.ToString & "," & Donation_Amount.ToString & "," & Donation_InKind.ToString & ",0.0,'" &
                  Donation_AccountNumber.Replace("'", "''") & "','" & Donation_Date.ToString("yyyy-MM-dd") & " 00:00:00','" & Donation_TransactionID.Replace("'", "''") & "','" & Donation_Memo & "');"
              End If
            Catch ex As Exception
              ' A failure building one donation line is shown and the pass continues with the next
              ' line.
              MsgBox(ex.Message)
            End Try
          End If
          If Trim(zz.Substring(0, 10)) <> "" Then
            START_Tither = zz.Substring(0, 10)
            Text = "Adding Contributions for " & Tither_LabelName
          End If
          ' Batches here hold 50 INSERTs (51 lines counting BEGIN).
          If TextBoxSQL.Lines.Length > 50 Then
            TextBoxSQL.Text &= Environment.NewLine & "END TRANSACTION;"
            cmd.CommandText = TextBoxSQL.Text
            TextBoxSQL.Refresh()
            cmd.ExecuteNonQuery()
            TextBoxSQL.Clear()
            TextBoxSQL.Text = "BEGIN TRANSACTION;"
          End If
        Loop Until zz Is Nothing
        ' Flushes whatever the last partial batch holds.
        If TextBoxSQL.Lines.Length > 1 Then
          TextBoxSQL.Text &= Environment.NewLine & "END TRANSACTION;"
          cmd.CommandText = TextBoxSQL.Text
          TextBoxSQL.Refresh()
          cmd.ExecuteNonQuery()
          TextBoxSQL.Clear()
          TextBoxSQL.Text = "BEGIN TRANSACTION;"
        End If
        cmd.Dispose()
        con.Close()
        FileReader.Close()
        myStream.Close()
      End Using
      ' Reached only after both passes complete. On an exception it is skipped, and the keys
      ' written into Phone2 in the first pass remain.
      TitherTableAdapter.ReplaceAllPhone2WithBlank()
    Catch ex As Exception
      con.Close()
      MsgBox(ex.Message)
    End Try
    Text = "Tithes"
    ' Only the donation view is refreshed here.
    garvanexFormTithes.RefreshTithes(TithesBindingSource)
  End Sub

        Private Sub garvanexFormUtility_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
            ' Puts back the load-time text so the next opening does not show an old log.
            TextBoxCSV.Text = DefaultCSVmsg
        End Sub

        Private Sub ButtonCopyToClipBoard_Click(sender As Object, e As EventArgs) Handles ButtonCopyToClipBoard.Click
            Try
                'Put the text in the proper clipboard form
            Dim ControlText As String = TextBoxCSV.Text
            ' Copies the whole import log so it can be pasted elsewhere.
            System.Windows.Forms.Clipboard.SetDataObject(ControlText)
            MsgBox("Copied to clipboard.  Press Ctrl-V to paste the contents.")
            Catch ex As Exception
            'Display exception
            MsgBox(ex.Message())
            End Try
    End Sub

    ''' <summary>
    ''' Reloads the donor, account and donation tables from the database and refreshes the binding
    ''' sources on the other forms so they show current data.
    ''' </summary>
    Private Sub RefreshData()
    garvanexFormTithes.TitherTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTitherSQLite.Tither)
    garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
    
    garvanexFormAccounts.AccountsTableAdapterSQLite.Fill(garvanexFormAccounts.DataSetAccountsSQLite.Accounts)
      garvanexFormTithes.RefreshTithes(garvanexFormTithes.AccountsBindingSource)
      garvanexFormTithes.TithesTableAdapterSQLite.Fill(garvanexFormTithes.DataSetTithesSQLite.Tithes)
      garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
  End Sub

  Private Sub ButtonReplaceDate_Click(sender As Object, e As EventArgs) Handles ButtonReplaceDate.Click
    If MsgBox("Are you sure and do you have a backup?", vbYesNo) = vbYes Then
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
      ' Both dates are passed as yyyy-MM-dd text, the same form the imports write at the start of
      ' each stored date.
      garvanexFormTithes.TithesTableAdapterSQLite.MassReplaceDateWithNewDate(DateTimePickerDateToReplace.Value.Date.ToString("yyyy-MM-dd"), DateTimePickerDateReplacement.Value.Date.ToString("yyyy-MM-dd"))
      System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
      garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
      Close()
    End If
  End Sub

    ''' <summary>
    ''' Imports donations from a CSV file in two phases: parse and clean every row into a DataTable,
    ''' then match each row to a donor by envelope and add donors and donations. With Analyze Only
    ''' checked, only the log is written.
    ''' </summary>
    Private Sub ButtonImportCSV_Click(sender As Object, e As EventArgs) Handles ButtonImportCSV.Click
        If MsgBox("Are you sure you want to import a CSV file?", vbOKCancel, "Import CSV Donations") <> vbOK Then
            Exit Sub
        End If

        Dim NameFound As Boolean = False
        Dim ErrorNotes As String = ""
        Dim Phone As String = ""
        Dim Phone2Label As String = "Home Phone"
        Dim Phone3Label As String = "Work Phone"
        Dim City As String = ""
        Dim State As String = ""
        Dim Zip As String = ""
        Dim Notes As String = ""
        Dim TitherID As Long = 0
        Dim AddNew As Boolean = False
        Dim AddDonations As Boolean = False
        Dim NewEnvelope As Long = 0
        Dim NewEnvelopePosition As Long = 0
        Dim AccountPosition As Long = 0
        Dim AccountNumber As String = ""
        Dim NewName As String = ""
        Dim DonationAmount As Double = 0.0
        Dim DonationDate As Date = Today.Date
        Dim Address As String = ""
        Dim DonationTransactionID As String = ""
        Dim DonationMemo As String = ""
        Dim LoopCounter As Integer
        Dim Columns2Test As String() = New String(2) {"  ", "  ", "  "}
        ' The TextBox is used only as a text buffer; its contents are appended to the log at the
        ' end.
        Dim ErrorMessage As New TextBox
        ErrorMessage.Text = vbCrLf & "----------------------------Errors-------------------------------"
        LoopCounter = 1
        Dim AccountsAdded As String = ""
        ' Every column added below is a string column, so all cell values are text.
        Dim dt As New DataTable 'create temp table to store the CSV file while we process the commands
        Dim cr As DataRow 'create a row variable

        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.InitialDirectory = "c:\Users\Public\Tithe6"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "csv files (*.csv)|*.csv|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        Dim myStream As Stream
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            myStream = OpenFileDialog1.OpenFile
            TextBoxSQL.Clear()
            Try
                'Create and load a datatable.   First we check the values.   
                'Second we go through the rows and make the updates.
                Dim x As String 'used to store each line of the file
                Dim y As String 'the heading of the file
                Dim AmountValue As Double 'Used to test if the amount field is numeric
                Using csvreader As New StreamReader(myStream)
                x = csvreader.ReadLine
                ' The header and every row are split on "~" after this conversion.
                x = MyFunc.CSVCommaQuotes(x)
                y = x
                ' Header fields become the column names, so lookups such as "AMOUNT" depend on the
                ' header text. DataTable name lookup also falls back to case-insensitive matching,
                ' so "LastName" and "LASTNAME" find the same column.
                For Each ch In x.Split("~"c)
                    dt.Columns.Add(New DataColumn(CStr(ch)))
                Next
                While csvreader.EndOfStream = False
                    x = csvreader.ReadLine
                    x = MyFunc.CSVCommaQuotes(x) 'convert commans in quotes
                    cr = dt.NewRow 'add a row
                    ' A row with more fields than the header throws, which ends the import in the
                    ' outer Catch.
                    cr.ItemArray = x.Split("~"c)
                    dt.Rows.Add(cr)
                End While 'end while

                'Make sure the name fields exists
                Dim AllColumnsFound As Boolean = True
                Dim ErrorFields As String = ""
                ' Required columns are checked by case-sensitive substring search on the raw
                ' header line.
                If y.Contains("ENVELOPE") = False Then
                    ErrorFields = ErrorFields & "ENVELOPE "
                    AllColumnsFound = False
                End If
                If y.Contains("ACCOUNTNAME") = False Then
                    ErrorFields = ErrorFields & "ACCOUNTNAME "
                    AllColumnsFound = False
                End If
                If y.Contains("AMOUNT") = False Then
                    ErrorFields = ErrorFields & "AMOUNT "
                    AllColumnsFound = False
                End If
                If y.Contains("THEDATE") = False Then
                    ErrorFields = ErrorFields & "THEDATE "
                    AllColumnsFound = False
                End If
                If y.Contains("FIRSTNAME") = False Then
                    ErrorFields = ErrorFields & "FIRSTNAME "
                    AllColumnsFound = False
                End If
                If y.Contains("LASTNAME") = False Then
                    ErrorFields = ErrorFields & "LASTNAME "
                    AllColumnsFound = False
                End If
                If AllColumnsFound = False Then
                    MsgBox("The CSV file is missing required columns: " & ErrorFields)
                    csvreader.Close()
                    myStream.Close()

                    ' Exits before any row is examined or written.
                    Exit Sub

                End If
                ' First pass only cleans values. Example: "$25.00" becomes "25", a blank amount
                ' becomes "0", and an unreadable amount is logged and set to "0.00".
                For LoopCounter = 0 To dt.Rows.Count - 1

                    AmountValue = 0D
                    If dt.Rows(LoopCounter)("AMOUNT").ToString.Contains("$") = True Then
                        dt.Rows(LoopCounter)("AMOUNT") = dt.Rows(LoopCounter)("AMOUNT").ToString.Replace("$", "")
                    End If
                    If Trim(dt.Rows(LoopCounter)("AMOUNT").ToString) = "" Then
                        dt.Rows(LoopCounter)("AMOUNT") = "0.00"
                    End If
                    If Double.TryParse(Trim(dt.Rows(LoopCounter)("AMOUNT").ToString), AmountValue) = True Then
                        dt.Rows(LoopCounter)("AMOUNT") = AmountValue.ToString
                    Else
                        ErrorMessage.Text &= vbCrLf & "--> Amount " & Trim(dt.Rows(LoopCounter)("AMOUNT")) & " is invalid and is being changed to 0.00.  Last Name is: " & dt.Rows(LoopCounter)("LastName").ToString.Trim & " Envelope: " & dt.Rows(LoopCounter)("Envelope").ToString.Trim & "  AccountName: " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))
                        dt.Rows(LoopCounter)("AMOUNT") = "0.00"
                    End If
                    ' An unreadable date is replaced with today's date.
                    If Not IsDate(dt.Rows(LoopCounter)("THEDATE").ToString) Then
                        dt.Rows(LoopCounter)("THEDATE") = Today.Date.ToString
                    End If

                Next

                Dim MatchFound As Boolean = False
                Dim Percentdone As Integer = 0
                TextBoxCSV.Text = ""
                For LoopCounter = 0 To dt.Rows.Count - 1
                    ' Example: row 50 of 200 shows 25 percent.
                    Percentdone = CInt((LoopCounter / dt.Rows.Count) * 100)
                    ProgressBar1.Value = Percentdone
                    AddNew = False
                    AddDonations = False
                    TitherID = 0
                    MatchFound = False
                    Dim CustomFunctions As String = ""
                    ' A row whose envelope is not numeric is logged and neither adds a donor nor a
                    ' donation.
                    If IsNumeric(Trim(dt.Rows(LoopCounter)("Envelope").ToString)) Then
                        NewEnvelope = CLng(Trim(dt.Rows(LoopCounter)("Envelope").ToString))
                        ' Returns a negative position when no donor has this envelope.
                        NewEnvelopePosition = garvanexFormTithes.TitherBindingSource.Find("Envelope", NewEnvelope) 'find envelope number
                        If NewEnvelopePosition >= 0 Then ' if envelope number exists in the current tither file
                            garvanexFormTithes.TitherBindingSource.Position = CInt(NewEnvelopePosition)
                            TitherID = CLng(garvanexFormTithes.TitherR("TitherID")) 'Get TitherID
                            ' The existing donor is accepted only when its label name contains the
                            ' row's last name, ignoring case. A blank last name is contained in
                            ' any label.
                            If garvanexFormTithes.TitherR("LabelName").ToString.ToUpper.Contains(dt.Rows(LoopCounter)("LastName").ToString.ToUpper.Trim) = True Then 'if LabelName contains the Last Name then add the contribution
                                CustomFunctions = System.Environment.NewLine & "Envelope: " & dt.Rows(LoopCounter)("ENVELOPE").ToString & " was found & name matched: " & dt.Rows(LoopCounter)("LASTNAME").ToString & " found within " & garvanexFormTithes.TitherR("LabelName").ToString & "."
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""

                                ' A donation is added only when the account name already exists;
                                ' missing accounts are logged, never created.
                                AccountPosition = garvanexFormAccounts.AccountsBindingSource.Find("AccountName", Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))) 'Find account name
                                If AccountPosition >= 0 Then ' if account name exists and add contribution to the tither
                                    AccountNumber = CStr(garvanexFormAccounts.AccountsTableAdapterSQLite.GetAccountNumber(Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))))
                                    CustomFunctions &= "  Account: " & Trim(AccountNumber) & " " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))
                                    TextBoxCSV.Text &= CustomFunctions
                                    CustomFunctions = ""

                                    TextBoxCSV.Text &= CustomFunctions
                                    AddDonations = True
                                Else 'account name not found
                                    CustomFunctions &= " --> Act NOT found " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))
                                    TextBoxCSV.Text &= CustomFunctions
                                    ErrorMessage.Text &= vbCrLf & "--> Account " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME")) & " does not exist in Tithe."
                                    CustomFunctions = ""
                                End If
                            Else
                                CustomFunctions &= " -->" & dt.Rows(LoopCounter)("LASTNAME").ToString & " is NOT contained in the LabelName:" & garvanexFormTithes.TitherR("LabelName").ToString & " Error-Not adding"
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""
                                ErrorMessage.Text &= vbCrLf & "-->" & dt.Rows(LoopCounter)("LASTNAME").ToString & " NOT contained in LabelName:" & garvanexFormTithes.TitherR("LabelName").ToString & " NOT adding " & dt.Rows(LoopCounter)("AMOUNT").ToString
                            End If
                            CustomFunctions = ""

                        Else ' Envelope number does not exits and adding a new envelope
                            ' An unknown envelope schedules a new donor; its donation still
                            ' requires an existing account.
                            CustomFunctions = "Envelope:" & NewEnvelope.ToString & " Not Found   Last: " & dt.Rows(LoopCounter)("LASTNAME").ToString & " Adding New Name"
                            TextBoxCSV.Text &= System.Environment.NewLine & CustomFunctions
                            CustomFunctions = ""
                            AddNew = True
                            AccountPosition = garvanexFormAccounts.AccountsBindingSource.Find("AccountName", Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))) 'Find account name
                            If AccountPosition >= 0 Then ' if account name exists and add contribution to the tither
                                AccountNumber = CStr(garvanexFormAccounts.AccountsTableAdapterSQLite.GetAccountNumber(Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))))
                                CustomFunctions &= "  Account: " & Trim(AccountNumber) & " " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""

                                TextBoxCSV.Text &= CustomFunctions
                                AddDonations = True
                            Else 'account name not found
                                CustomFunctions &= " --> Act NOT found " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME"))
                                TextBoxCSV.Text &= CustomFunctions
                                ErrorMessage.Text &= vbCrLf & "--> Account " & Trim(dt.Rows(LoopCounter)("ACCOUNTNAME")) & " Does not exist in Tithe."
                                CustomFunctions = ""
                            End If
                        End If 'New envelope Position >= 0
                    Else
                        CustomFunctions = "--> Envelope number NOT numberic.   Last: " & dt.Rows(LoopCounter)("LASTNAME").ToString
                        TextBoxCSV.Text &= CustomFunctions
                        CustomFunctions = ""
                        AddNew = False
                        AddDonations = False
                        ErrorMessage.Text &= vbCrLf & "--> Envelope # " & dt.Rows(LoopCounter)("ENVELOPE").ToString & " is NOT numeric.   Name:  " & dt.Rows(LoopCounter)("FIRSTNAME").ToString.Trim & " " & dt.Rows(LoopCounter)("LASTNAME").ToString.Trim
                    End If 'End If IsNumeric(Trim(dt.Rows(LoopCounter)("Envelope").ToString))

                    ' In analyze-only mode the log above is all that is produced; nothing is
                    ' written.
                    If CheckBoxAnalyzeOnly.Checked = True Then
                        'do nothing
                    Else 'User has selected an update

                        If AddNew = True Then 'If True then ADD the Tither
                            NewEnvelope = CLng(dt.Rows(LoopCounter)("ENVELOPE").ToString)
                            ' The new donor's label name is "Last, First".
                            NewName = dt.Rows(LoopCounter)("LASTNAME").ToString & ", " & dt.Rows(LoopCounter)("FIRSTNAME").ToString
                            ' Optional columns fall back to a single space when the CSV lacks
                            ' them.
                            If (dt.Columns.IndexOf("ADDRESS") >= 0) Then
                                Address = dt.Rows(LoopCounter)("ADDRESS").ToString
                            Else
                                Address = " "
                            End If

                            If (dt.Columns.IndexOf("CITY") >= 0) Then
                                City = dt.Rows(LoopCounter)("CITY").ToString
                            Else
                                City = " "
                            End If

                            If (dt.Columns.IndexOf("STATE") >= 0) Then
                                State = dt.Rows(LoopCounter)("STATE").ToString
                            Else
                                State = " "
                            End If

                            If (dt.Columns.IndexOf("ZIP") >= 0) Then
                                Zip = dt.Rows(LoopCounter)("ZIP").ToString
                            Else
                                Zip = " "
                            End If

                            If (dt.Columns.IndexOf("PHONE") >= 0) Then
                                Phone = dt.Rows(LoopCounter)("PHONE").ToString
                            Else
                                Phone = " "
                            End If

                            If (dt.Columns.IndexOf("EMAIL") >= 0) Then
                                ' The EMAIL column is carried in Notes and passed in the
                                ' fourteenth argument below.
                                Notes = dt.Rows(LoopCounter)("EMAIL").ToString
                            Else
                                Notes = " "
                            End If

                            ' The donor list is refreshed right after the insert so later rows
                            ' with the same envelope find this donor instead of adding it again.
                            TitherID = CLng(garvanexFormTithes.TitherTableAdapterSQLite.InsertQuery(NewEnvelope, NewName, "", Address, City, State, Zip, "", Phone, "", Phone2Label, Phone3Label, "", Notes, "Regular", False, False, False, True, False, False, False, "", Today.Date))
                            garvanexFormTithes.RefreshTither(garvanexFormTithes.TitherBindingSource)
                            If TitherID >= 0 Then
                                CustomFunctions &= System.Environment.NewLine & "  Added  " & NewName & " " & Address
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""
                            Else
                                CustomFunctions &= System.Environment.NewLine & " --> NOT Added " & NewName & " " & Address
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""
                                ErrorMessage.Text &= vbCrLf & "--> Error.  Failed to add " & NewName & " " & Address
                                AddDonations = False
                            End If
                        End If 'if AddNew =True

                        'Check if we need to add a donation
                        If AddDonations = True Then
                            ' The donation reuses TitherID from either the matched donor or the
                            ' one just inserted.
                            NewName = dt.Rows(LoopCounter)("LASTNAME").ToString & ", " & dt.Rows(LoopCounter)("FIRSTNAME").ToString
                            DonationAmount = CDbl((dt.Rows(LoopCounter)("AMOUNT").ToString))
                            DonationDate = CDate(dt.Rows(LoopCounter)("THEDATE").ToString.Trim)
                            If (dt.Columns.IndexOf("TRANSACTIONID") >= 0) Then
                                DonationTransactionID = dt.Rows(LoopCounter)("TRANSACTIONID").ToString
                            Else
                                DonationTransactionID = " "
                            End If
                            If (dt.Columns.IndexOf("NOTES") >= 0) Then
                                DonationMemo = dt.Rows(LoopCounter)("NOTES").ToString
                            Else
                                DonationMemo = " "
                            End If
                            ' The account name is uppercased for this lookup.
                            AccountNumber = CStr(garvanexFormAccounts.AccountsTableAdapterSQLite.GetAccountNumber(Trim(dt.Rows(LoopCounter)("ACCOUNTNAME")).ToUpper))

                            ' Only amounts above zero are inserted; zero rows are skipped without
                            ' a log entry.
                            If AccountNumber IsNot Nothing AndAlso CDbl((dt.Rows(LoopCounter)("AMOUNT").ToString)) > 0 Then
                                'Add donation/contribution
                                garvanexFormTithes.TithesTableAdapterSQLite.InsertQuery(TitherID, CDec(DonationAmount), 0.0, 0.0, AccountNumber, DonationDate, DonationTransactionID, DonationMemo)
                                CustomFunctions &= System.Environment.NewLine & "    Added " & FormatCurrency(DonationAmount) & " from " & NewName & " " & Address
                                TextBoxCSV.Text &= CustomFunctions
                                CustomFunctions = ""
                                ' The donation view is refreshed after each insert.
                                garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
                            End If
                        End If 'AddDonations = true
                    End If 'If CheckBoxAnalyzeOnly.Checked Then
                Next 'Next LoopCounter
                ' Reloads all tables once after every row is processed.
                RefreshData()
                csvreader.Close()
                myStream.Close()
                ProgressBar1.Value = 0
                ' Errors are appended after the per-row log so they read as one summary at the
                ' end.
                TextBoxCSV.Text &= ErrorMessage.Text
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If


    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        Try
            ' Opens the help PDF from the program folder with the system's default viewer; any
            ' failure, such as a missing file, is shown in a message.
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath + "\Importing a CSV file into Tithe 6.PDF")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
