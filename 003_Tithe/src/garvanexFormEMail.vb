Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class garvanexFormEMail
    Private AControlRect(0) As Rectangle 'Using to save the controls' size and positin information.
    Private AControlFont(0) As Font      'Using to save the controls' font size information.
    Private AControls As New ArrayList   'Save all controls in an array list.
    Private BeginHeight As Single        'Height of Form at start.
    Private BeginWidth As Single         'Width of Form at start.

    Private CancelSending As Boolean = False 'Use to stop sending emails.
    Public EMailcnt As Long 'Number of emails loaded for send.
    Public EmailTotRows As Long

    'Get the number of all controls on the form.
    Public Shared Function CountAllControls(ByVal frm As Form) As Integer
        ' Top-level controls are counted whether named or not, plus the named controls nested in
        ' each.
        Dim cnt As Integer = frm.Controls.Count
        Dim colAllControls As New ArrayList
        For Each ctl As Control In frm.Controls
            cnt += AddContainerControls(ctl, colAllControls)
        Next ctl
        Return cnt
    End Function

    'Put the controls into arraylist.
    Public Shared Function AllControls(ByVal frm As Form) As ArrayList
        Dim colAllControls As New ArrayList
        AddContainerControls(frm, colAllControls)
        Return colAllControls
    End Function

    'Controls can be on frm itself or on a container
    'such as a groupbox or panel.
    Public Shared Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        Dim cnt As Integer = 0

        For Each ctl As Control In ctlContainer.Controls
            ' Unnamed controls and everything inside them are skipped.
            If ctl.Name <> "" Then
                colControls.Add(ctl)
                cnt += AddContainerControls(ctl, colControls)
                cnt += 1
            End If
        Next ctl
        AddContainerControls = cnt
    End Function

    'This function is to resize controls when form is resized.
    Public Shared Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        ' A zero denominator returns -1 instead of dividing.
        If Denominator = 0 Then
            MulDiv = -1
        Else
            ' Scales a start value by the new/old size, e.g. 100 * 892 / 446 = 200. CInt rounds
            ' the result.
            MulDiv = CInt((Number * Numerator) / Denominator)
        End If
    End Function

    'When load the form, set the variables to record the
    'current size and positions of the form and controls.
    Private Sub garvanexFormEMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The count includes every top-level control, even unnamed ones, so these arrays are never
        ' shorter than the list AllControls returns.
        Array.Resize(AControlRect, CountAllControls(Me))
        Array.Resize(AControlFont, CountAllControls(Me))

        Me.BeginHeight = Me.ClientSize.Height
        Me.BeginWidth = Me.ClientSize.Width
        Dim i As Integer = 0
        For Each ctl As Control In AllControls(Me)
            AControlRect(i).X = ctl.Location.X
            AControlRect(i).Y = ctl.Location.Y
            AControlRect(i).Width = ctl.Width
            AControlRect(i).Height = ctl.Height
            AControlFont(i) = ctl.Font
            i += 1
        Next ctl
        ' Rebuilt with the same traversal order as the loop above, so AControls(i) matches
        ' AControlRect(i) and AControlFont(i) in Resize.
        AControls = AllControls(Me)


        GridControl1.DataSource = garvanexFormReports.EMailArrayList
        Dim NAV As ControlNavigator = GridControl1.EmbeddedNavigator
        '0: immediately begin updating the Navigator
        NAV.Buttons.BeginUpdate()
        Try
            Dim nb As NavigatorButton = NAV.Buttons.Append
            nb.Visible = False
        Finally
            NAV.Buttons.EndUpdate()
        End Try
    End Sub

    'Resize the form.
    Private Sub garvanexFormEMail_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Dim i As Integer = 0 'Check the matching index of Acontroltect()
        Dim ctl As Control
        Dim newHeight As Integer
        Dim newWidth As Integer
        Dim NewFontSize As Single = 0

        'Resize controls when none minimized form.
        If (Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0) Then Exit Sub
        newHeight = Me.ClientSize.Height
        newWidth = Me.ClientSize.Width
        For Each ctl In AControls
            'Set the scale, here using the ratio of height to control font size for FontSizePercent in FormMain.
            NewFontSize = garvanexFormMain.FontSizePercent * (AControlFont(i).Size + ((newHeight - BeginHeight) / BeginHeight) * AControlFont(i).Size)
            ' Tag "1" keeps position, size and font. Tag "2" moves the control but keeps its size
            ' and font.
            If ctl.Tag <> "1" Then 'Tag for not resize.
                'Reset location.
                ctl.Left = MulDiv(AControlRect(i).Left, newWidth, BeginWidth)
                ctl.Top = MulDiv(AControlRect(i).Top, newHeight, BeginHeight)
                'Reset control's size.
                If ctl.Tag <> "2" Then 'Tag for not reset control's size
                    ctl.Width = MulDiv(AControlRect(i).Width, newWidth, BeginWidth)
                    ctl.Height = MulDiv(AControlRect(i).Height, newHeight, BeginHeight)
                End If
            End If
            '*********************************************
            'Change the Font based on the TAG in control
            '*********************************************
            Try
                If (ctl.Tag <> "1" And ctl.Tag <> "2") Then
                    MyFunc.ResizeFont(ctl, NewFontSize, AControlFont(i))
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            i += 1
        Next ctl

    End Sub

    'Exit button out of the form.
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    'Button to activate loading email and send them.
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click

        Dim ASmtpServer As String = GetDefaultsR("SmtpServer", "", True)
        Dim ASmtpPort As Integer = GetDefaultsR("SmtpPort", 25, False)
        Dim ASmtpUser As String = GetDefaultsR("SmtpUser", "", False)
        Dim ASmtpPassword As String = GetDefaultsR("SmtpPassword", "", False)
        Dim ASmtpUseSPA As Boolean = GetDefaultsR("SmtpUseSPA", False, False)
        Dim ASmtpUseSSL As Boolean = GetDefaultsR("SmtpUseSSL", False, False)
        Dim GridV As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.DefaultView
        ' This is the last index, not a count. An empty list gives -1, so the loop below does not
        ' run.
        EmailTotRows = garvanexFormReports.EMailArrayList.Count - 1

        Dim emailDest As String
        Dim confidentialClearFilter As New ColumnFilterInfo

        ButtonStop.Visible = True
        ButtonSend.Enabled = False
        ProgressBar1.Visible = True
        GridV.MoveFirst()

        Dim Attach As System.Net.Mail.Attachment = Nothing
        Dim UseAttachment As Boolean = False
        ' The attachment is only used when the path names an existing file, and the one Attachment
        ' object is reused for every message.
        If System.IO.File.Exists(garvanexFormReports.TextEditAttachment.Text) = True Then
            UseAttachment = True
            Attach = New System.Net.Mail.Attachment(garvanexFormReports.TextEditAttachment.Text)
        End If
        ' EMailcnt is a public field, so its value during sending is visible outside this form.
        For EMailcnt = 0 To EmailTotRows
            Application.DoEvents() 'Need this DoEvents() for CancelSending
            If CancelSending = True Then Exit For
            GridV.MoveNext()
            ' With 10 recipients, index 4 shows (5 / 10) * 100 = 50.
            ProgressBar1.Value = CInt(Math.Min(((EMailcnt + 1) / (EmailTotRows + 1)) * 100, 100))
            ' The row is taken by the loop index as a data source index, not from the focused row.
            ' Sorting or filtering this grid therefore does not change which member each index reaches.
            'NOTE: clear filter, otherwise getting the row will not correct and the email will be salah.
            If garvanexFormReports.Confidential = True Then
                ' Clearing this column's filter first removes the previous recipient's TitherID
                ' condition, so only the current member's condition is ANDed on. Without it, two
                ' different IDs would be ANDed together and match no rows.
                garvanexFormReports.GridV.Columns("TitherID").FilterInfo = confidentialClearFilter 'Must clear this column's filterstring.
                Dim confidentialFilter As String = "[TitherID] = " & GridV.GetListSourceRowCellValue(CInt(EMailcnt), "TitherID").ToString
                ' For TitherID 42 the filter becomes "(<existing filter>) AND ([TitherID] = 42)",
                ' which limits the report to this member's own data.
                garvanexFormReports.GridV.ActiveFilterString = If(garvanexFormReports.GridV.ActiveFilterString = "", confidentialFilter, "(" & garvanexFormReports.GridV.ActiveFilterString & ") AND (" & confidentialFilter & ")") 'Filter the grid.
            End If
            emailDest = GridV.GetListSourceRowCellValue(CInt(EMailcnt), "Email").ToString
            If UseAttachment Then
                Attach.ContentStream.Position = 0 ' each message reads the file from its start
                SendReportViaEmail(garvanexFormReports.TextEditFromEmailAddr.Text, garvanexFormReports.TextEditFromEmailName.Text, emailDest, garvanexFormReports.TextEditSubject.Text, garvanexFormReports.RichTextBoxBody.Text, Attach, ASmtpServer, ASmtpPort, ASmtpUser, ASmtpPassword, ASmtpUseSPA, ASmtpUseSSL)
            Else 'If there is no attachment, then send the textBody or soft bodycopy.  Return 0 if successful.
                garvanexFormReports.CreateEMailReport(garvanexFormReports.TextEditFromEmailAddr.Text, garvanexFormReports.TextEditFromEmailName.Text, emailDest, garvanexFormReports.TextEditSubject.Text, garvanexFormReports.RichTextBoxBody.Text, garvanexFormReports.TextEditAttachment.Text, ASmtpServer, ASmtpPort, ASmtpUser, ASmtpPassword, ASmtpUseSPA, ASmtpUseSSL)
            End If
        Next
        If Attach IsNot Nothing Then Attach.Dispose()
        ButtonStop.Visible = False
        ButtonSend.Enabled = True
        ProgressBar1.Visible = False
        ' Reset so that the next Send does not stop on its first pass.
        CancelSending = False
        ' Removes the last member's TitherID condition from the report grid after sending.
        If garvanexFormReports.Confidential = True Then
            garvanexFormReports.GridV.Columns("TitherID").FilterInfo = confidentialClearFilter 'Clear filter for TitherID
        End If
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonStop.Click
        CancelSending = True
    End Sub

    Private Sub garvanexFormEMail_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If garvanexFormReports.RestoreGroup = True Then
                garvanexFormReports.RestoreGroupLayout()
            End If
            ' This list is the grid's data source, so clearing it empties the recipients for the
            ' next opening.
            garvanexFormReports.EMailArrayList.Clear()
        Catch ex As Exception
            MsgBox("Error in FormEMail_Closing:" & ex.Message)
        End Try

    End Sub
End Class
