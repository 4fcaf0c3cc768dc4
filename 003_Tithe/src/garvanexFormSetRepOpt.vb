Public Class garvanexFormSetRepOpt

    Private AControlRect(0) As Rectangle
    Private AControlFont(0) As Font
    Private AControls As New ArrayList
    ''' <summary>
    ''' Client size captured at Load; every Resize measures its ratios against these.
    ''' </summary>
    Dim BeginHeight, BeginWidth As Single
    ''' <summary>
    ''' Extra multiplier on the scaled font size; at 1 it changes nothing.
    ''' </summary>
    Dim FontSizePercent As Single = 1
    Public Function AllControls(ByVal frm As Form) As ArrayList
        Dim colReturn As New ArrayList()
        AddContainerControls(frm, colReturn)
        Return colReturn
    End Function
    ''' <summary>
    ''' Counts every top-level control, named or not, plus the named descendants of each, so the
    ''' total is at least the length of the AllControls list.
    ''' </summary>
    Public Function CountAllControls(ByVal frm As Form) As Integer
        Dim intCount As Integer = frm.Controls.Count
        Dim colAllControls As New ArrayList
        For Each ctl As Control In frm.Controls
            intCount += AddContainerControls(ctl, colAllControls)
        Next ctl
        Dim iReturn As Integer = intCount
        Return iReturn
    End Function
    ''' <summary>
    ''' Depth-first walk: a named control is added before its children, and an unnamed control is
    ''' skipped along with its whole subtree. Returns how many were added.
    ''' </summary>
    Public Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        Dim intCount As Integer = 0
        For Each ctl As Control In ctlContainer.Controls
            If ctl.Name <> "" Then
                colControls.Add(ctl)
                intCount += AddContainerControls(ctl, colControls)
                intCount += 1
            End If
        Next ctl
        Dim iReturn As Integer = intCount
        Return iReturn
    End Function
    Public Function MulDiv(ByVal Number As Integer,
    ByVal Numerator As Integer, ByVal Denominator As _
        Integer) As Integer
        ' A zero denominator gives -1 rather than a division error.
        If Denominator = 0 Then Return -1
        ' Number * Numerator is Integer math and throws on overflow before the division. Example:
        ' MulDiv(40, 600, 300) = 80. CInt rounds halves to even.
        Return CInt(Number * Numerator / Denominator)
    End Function
    Private Sub garvanexFormSetRepOpt_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        ' The arrays get at least one slot per control that AllControls returns, so the indexed
        ' writes below stay in range.
        Array.Resize(AControlRect, CountAllControls(Me))
        Array.Resize(AControlFont, CountAllControls(Me))
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width

        Dim I As Integer = 0
        ' The snapshot order must match AControls, which is built by the same walk a line later.
        For Each ctl As Control In AllControls(Me)
            AControlRect(I).X = ctl.Location.X
            AControlRect(I).Y = ctl.Location.Y
            AControlRect(I).Width = ctl.Width
            AControlRect(I).Height = ctl.Height
            AControlFont(I) = ctl.Font
            I += 1
        Next ctl
        AControls = AllControls(Me)
        ' Start from the values currently held on garvanexFormReports.
        CheckBoxAllowEdit.Checked = IIf(garvanexFormReports.TheAllowEdit = True, True, False)
        CheckBoxOptCanadian.Checked = IIf(garvanexFormReports.TheOptCanadian = True, True, False)
        CheckBoxOptPledge.Checked = IIf(garvanexFormReports.TheOptPledge = True, True, False)
        CheckBoxOptActTypes.Checked = IIf(garvanexFormReports.TheOptActTypes = True, True, False)
        CheckBoxOptInclude.Checked = IIf(garvanexFormReports.TheOptInclude = True, True, False)
        TextBoxReportName.Text = garvanexFormReports.TheName
    End Sub

    Private Sub garvanexFormSetRepOpt_Resize(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Resize

        'don't do any of this until the form has been fully created
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Exit Sub

        Dim NewHeight As Integer = Me.ClientSize.Height
        Dim NewWidth As Integer = Me.ClientSize.Width
        Dim I As Integer = 0
        ' If Resize fires before Load, AControls is still the empty list and nothing is scaled.
        For Each ctl As Control In AControls
            ' Fonts scale with the height ratio only: at a begin height of 270, a new height of 540
            ' turns an 8.25 pt font into 16.5 pt.
            Dim fontSize As Single = FontSizePercent * (AControlFont(I).Size + ((NewHeight - BeginHeight) / BeginHeight) * AControlFont(I).Size)
            ' Tag "1" leaves a control fixed. Tag "2" moves it but keeps its size and font. Other
            ' tags, including none, get position, size and font scaled.
            If ctl.Tag <> "1" Then
                ctl.Left = MulDiv(AControlRect(I).Left, NewWidth, BeginWidth)
                ctl.Top = MulDiv(AControlRect(I).Top, NewHeight, BeginHeight)
                If ctl.Tag <> "2" Then
                    ctl.Width = MulDiv(AControlRect(I).Width, NewWidth, BeginWidth)
                    ctl.Height = MulDiv(AControlRect(I).Height, NewHeight, BeginHeight)
                End If
            End If
            ' A font error is shown in a message box, and the loop continues with the next
            ' control.
            Try
                If ctl.Tag <> "1" And ctl.Tag <> "2" Then
                    MyFunc.ResizeFont(ctl, fontSize, AControlFont(I))
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            I += 1
        Next
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' The chosen options go back to garvanexFormReports only here. Closing the window any other way
        ' drops the changes.
        garvanexFormReports.TheAllowEdit = IIf(CheckBoxAllowEdit.Checked = True, True, False)
        garvanexFormReports.TheOptCanadian = IIf(CheckBoxOptCanadian.Checked = True, True, False)
        garvanexFormReports.TheOptPledge = IIf(CheckBoxOptPledge.Checked = True, True, False)
        garvanexFormReports.TheOptActTypes = IIf(CheckBoxOptActTypes.Checked = True, True, False)
        garvanexFormReports.TheOptInclude = IIf(CheckBoxOptInclude.Checked = True, True, False)
        garvanexFormReports.TheName = TextBoxReportName.Text
        ' Closing straight after the write-back means the saved values are the ones visible at the
        ' moment of the click.
        Me.Close()
    End Sub
End Class
