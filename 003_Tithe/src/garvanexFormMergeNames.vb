Public Class garvanexFormMergeNames
    ' Holds the controls that are on our form.
    ' The array is resized in the form_load event
    ' and the positions and sizes are set.
    Dim AControlRect(0) As Rectangle
    ' Stores the controls font information.
    Dim AControlFont(0) As Font
    Dim AControls As New ArrayList

    Dim BeginHeight As Single
    Dim BeginWidth As Single
    'Overall font scaling is controlled here.
    'set 1.2 for 120% 
    Dim FontSizePercent As Single = 1.0
    ''' <summary>
    ''' The target donor; nothing in this form sets it, so it stays 0 unless set before the form is
    ''' shown.
    ''' </summary>
    Public MergedTitherID As Long = 0

    ''''''
    ' Purpose: Returns an ArrayList of the Form's Container
    '          and Child controls.
    Public Function AllControls(ByVal frm As Form) As ArrayList
        Dim colControls As ArrayList = New ArrayList
        AddContainerControls(frm, colControls)
        Return colControls
    End Function
    ''''''
    ' Purpose: Returns the number of the Form's Container
    '          and Child controls.
    Public Function CountAllControls(ByVal frm As Form) As Integer
        ' Here this counts 5 top-level controls plus the 2 buttons in Panel1, giving 7.
        Dim Count As Integer = frm.Controls.Count
        ' Recursive: Adds child controls of child container controls.
        Dim colControls As ArrayList = New ArrayList
        Dim ctlContainer As Control
        For Each ctlContainer In frm.Controls
            Count += AddContainerControls(ctlContainer, colControls)
        Next ctlContainer
        Return Count
    End Function
    ''''''
    ' Purpose: Adds container and child controls of a container.
    Public Function AddContainerControls(ByVal _
       ctlContainer As Control, ByVal colControls _
          As ArrayList) As Integer
        Dim ctlChild As Control
        Dim count As Integer = 0
        ' Recursive: Adds children of child containers.
        For Each ctlChild In ctlContainer.Controls
            ' Unnamed controls and their children are never collected or counted.
            If ctlChild.Name <> "" Then
                colControls.Add(ctlChild)
                count = count + AddContainerControls(ctlChild, colControls)
                count += 1
            End If
        Next ctlChild
        Return count
    End Function
    ''''''
    '
    ' Purpose: Multiply numbers without overflowing.
    Public Function MulDiv(ByVal Number As Integer, _
       ByVal Numerator As Integer, ByVal Denominator _
       As Integer) As Integer

        If Denominator = 0 Then Return -1
        ' Example: a Left of 105 with the width going from 284 to 568 gives 105 × 568 / 284 = 210.
        ' A zero denominator returns -1.
        MulDiv = CInt(CType(Number * Numerator, Double) _
           / CType(Denominator, Double))
    End Function
    Private Sub garvanexFormMergeNames_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TitherTableAdapter.Fill(Me.DataSetTitherSQLite.Tither)
        '
        ' Purpose:  Resize the control array based on the
        '           number of controls on our form.
        '           Capture the original control positions
        '           and sizes and the font information.
        '  Holds the controls that are on our form.
        '  The array is resized in the form_load event
        '  and the positions and sizes are set.
        Array.Resize(AControlRect, CountAllControls(Me))
        ' Stores the controls font information.
        Array.Resize(AControlFont, CountAllControls(Me))
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width
        Dim Ctrl As Control
        Dim indx As Integer = 0

        For Each Ctrl In AllControls(Me)
            With AControlRect(indx)
                .X = Ctrl.Location.X
                .Y = Ctrl.Location.Y
            End With
            AControlRect(indx).Width = Ctrl.Width
            AControlRect(indx).Height = Ctrl.Height
            AControlFont(indx) = Ctrl.Font
            indx = indx + 1
        Next
        ' Built in the same depth-first order as the loop above, so index indx in AControlRect and
        ' AControlFont refers to the same control during Resize.
        AControls = AllControls(Me)
    End Sub
    Private Sub garvanexFormMergeNames_Resize _
      (ByVal sender As Object, ByVal e As EventArgs) _
      Handles MyBase.Resize
        'Purpose:  Resize the form and all controls
        '          based on the original positions and sizes
        '          and the current size of the form.

        Dim indx As Integer = 0
        Dim Ctrl As Control
        Dim NewFontSize As Single = 0.0
        Dim ex As System.Exception
        ' A minimized window reports a zero client size, which would shrink every control and font
        ' to nothing.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 _
           Then Exit Sub
        ' Set the control position & size.
        Dim H As Integer = Me.ClientSize.Height
        Dim W As Integer = Me.ClientSize.Width

        For Each Ctrl In AControls
            'Resize fonts
            NewFontSize = FontSizePercent * _
                    (AControlFont(indx).Size + (H - _
                                  BeginHeight) / BeginHeight * AControlFont(indx).Size)
            ' Per the code, Tag "1" leaves a control untouched, and Tag "2" moves it but keeps its
            ' size and font.
            If Ctrl.Tag <> "1" Then 'if tag is 1 then do not resize this control.
                Ctrl.Left = MulDiv(AControlRect(indx).Left, _
                                   W, BeginWidth)
                Ctrl.Top = MulDiv(AControlRect(indx).Top, _
                                  H, BeginHeight)
                'if tag is 2 then only resize fonts not the controls.
                If Ctrl.Tag <> "2" Then
                    Ctrl.Width = MulDiv(AControlRect(indx).Width, _
                                        W, BeginWidth)
                    Ctrl.Height = MulDiv(AControlRect(indx).Height, _
                                         H, BeginHeight)
                End If
            End If
            Try
                If Ctrl.Tag <> "1" And Ctrl.Tag <> "2" Then
                    'Error handling block - in case the font size gets too small
                    MyFunc.ResizeFont(Ctrl, NewFontSize, AControlFont(indx))
                End If

            Catch ex
                'if there is an error, font is not resized.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            ' Advanced for every control, even ones left alone by their Tag, to keep the arrays
            ' aligned.
            indx = indx + 1
        Next
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonMerge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMerge.Click
        ' Column 0 of the selected row is read as the donor ID and compared with the target, so a
        ' name can't be merged into itself.
        If MergedTitherID = CInt(ListBox1.SelectedItem(0).ToString) Then
            MsgBox("You can't merge the same name.")
        Else
            If MsgBox("Move the donations of " & ListBox1.SelectedValue.ToString & vbCrLf & vbCrLf & "To " & LabelMergedName.Text _
                          & vbCrLf & vbCrLf & "And Then Delete " & ListBox1.SelectedValue.ToString & "?", _
                          MsgBoxStyle.YesNo, "Merge Two Names?") = MsgBoxResult.Yes Then
                If MsgBox("Are you sure?", MsgBoxStyle.YesNo) = vbYes Then
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    ' The target ID comes first and the picked name's ID second.
                    garvanexFormTithes.TithesTableAdapterSQLite.MergeNames(MergedTitherID, CInt(ListBox1.SelectedItem(0).ToString))
                    Windows.Forms.Cursor.Current = Cursors.Default
                End If
                ' Reached whether or not the second prompt was confirmed.
                Me.Close()
            End If
        End If

    End Sub
End Class
