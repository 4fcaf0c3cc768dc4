''' <summary>
''' Records the bounds and font of each named control when the form loads, then rescales them in
''' proportion to the client area whenever the form is resized. Load sizes the arrays from
''' CountAllControls, takes the starting client size, and walks AllControls in depth-first order, so
''' index i in AControlRect and AControlFont matches the i-th control in AControls. Resize depends
''' on that shared order and on Load having run first, because BeginWidth and BeginHeight are its
''' divisors. A Tag of "1" leaves a control's position, size and font alone, while "2" moves it but
''' keeps its size and font.
''' </summary>
Public Class garvanexFormTips

    Dim AControlRect(0) As Rectangle
    Dim AControlFont(0) As Font
    Dim AControls As New ArrayList
    Dim BeginHeight, BeginWidth As Single
    Dim FontSizePercent As Single = 1

    Public Function AllControls(ByVal frm As Form) As ArrayList
        Dim col As New ArrayList

        AddContainerControls(frm, col)

        Return col
    End Function
    Public Function CountAllControls(ByVal frm As Form) As Integer
        Dim ctlContainer As Control
        Dim ctlChild As Control
        Dim colControls As New ArrayList
        Dim intCount As Integer

        intCount = frm.Controls.Count

        For Each ctlChild In frm.Controls
            intCount = intCount + AddContainerControls(ctlChild, colControls)
        Next

        CountAllControls = intCount
    End Function
    ''' <summary>
    ''' Walks depth-first, adding each named child before its own children. The returned count
    ''' covers that child plus all of its named descendants, and an unnamed control is skipped
    ''' together with its whole subtree.
    ''' </summary>
    Public Function AddContainerControls(ByVal ctlContainer As Control, ByVal colControls As ArrayList) As Integer
        Dim ctlChild As Control
        Dim intNumberOfChildren As Integer = 0

        For Each ctlChild In ctlContainer.Controls
            If ctlChild.Name <> "" Then
                colControls.Add(ctlChild)
                intNumberOfChildren = intNumberOfChildren + AddContainerControls(ctlChild, colControls)
                intNumberOfChildren = intNumberOfChildren + 1
            End If
        Next

        AddContainerControls = intNumberOfChildren
    End Function
    ''' <summary>
    ''' Scales Number by Numerator/Denominator using floating division, rounded back to Int32. For
    ''' example, a left of 100 with a new width of 600 and a starting width of 400 gives 150. A zero
    ''' denominator yields -1.
    ''' </summary>
    Public Function MulDiv(ByVal Number As Int32, ByVal Numerator As Int32, ByVal Denominator As Int32) As Int32
        If Denominator = 0 Then
            MulDiv = -1
        Else
            MulDiv = Number * Numerator / Denominator
        End If
    End Function

    Private Sub garvanexFormTips_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim ctmp As Control

        ' The Load loop below fills these slots by position in AllControls order.
        ReDim Preserve AControlRect(CountAllControls(Me) - 1)
        ReDim Preserve AControlFont(CountAllControls(Me) - 1)

        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width

        i = 0
        For Each ctmp In AllControls(Me)
            AControlRect(i).X = ctmp.Location.X
            AControlRect(i).Y = ctmp.Location.Y
            AControlRect(i).Width = ctmp.Width
            AControlRect(i).Height = ctmp.Height
            AControlFont(i) = ctmp.Font
            i = i + 1
        Next

        ' AControls is built with the same traversal, so Resize sees controls in the order the
        ' snapshot was taken.
        AControls = AllControls(Me)
    End Sub

    Private Sub garvanexFormTips_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Dim i, w, h As Integer
        Dim ctmp As Control
        Dim size As Single = 0
        ' A zero-sized client area, as when the form is minimized, would collapse every control,
        ' so the handler returns early.
        If Me.ClientSize.Width <= 0 Or Me.ClientSize.Height <= 0 Then Exit Sub

        h = Me.ClientSize.Height
        w = Me.ClientSize.Width

        i = 0
        For Each ctmp In AControls
            ' The font follows the height ratio only. A 9pt font with a starting height of 300 and
            ' a new height of 400 gives 9 + (100/300)*9 = 12, times FontSizePercent.
            size = FontSizePercent * (AControlFont(i).Size + (((h - BeginHeight) / BeginHeight) * AControlFont(i).Size))
            If ctmp.Tag <> "1" Then
                ctmp.Left = MulDiv(AControlRect(i).Left, w, BeginWidth)
                ctmp.Top = MulDiv(AControlRect(i).Top, h, BeginHeight)
                If ctmp.Tag <> "2" Then
                    ctmp.Width = MulDiv(AControlRect(i).Width, w, BeginWidth)
                    ctmp.Height = MulDiv(AControlRect(i).Height, h, BeginHeight)
                End If
            End If
            ' A failed font change is reported in a message box, and the loop goes on to the next
            ' control, keeping i aligned.
            Try
                If ctmp.Tag <> "1" And ctmp.Tag <> "2" Then
                    MyFunc.ResizeFont(ctmp, size, AControlFont(i))
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            i = i + 1
        Next


    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
End Class
