Public Class garvanexFormAbout

    Dim AControlRect(0) As Rectangle
    Dim AControlFont(0) As Font
    Dim AControls As ArrayList = New ArrayList()
    Dim BeginHeight As Single
    Dim BeginWidth As Single

    Private Sub garvanexFormAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ACtrl As Control
        ReDim Preserve AControlRect(MyFunc.CountAllControls(Me) - 1)
        ReDim Preserve AControlFont(MyFunc.CountAllControls(Me) - 1)
        BeginHeight = Me.ClientSize.Height
        BeginWidth = Me.ClientSize.Width
        Dim I As Integer = 0
        For Each ACtrl In MyFunc.AllControls(Me)
            AControlRect(I).X = ACtrl.Location.X
            AControlRect(I).Y = ACtrl.Location.Y
            AControlRect(I).Width = ACtrl.Width
            AControlRect(I).Height = ACtrl.Height


            AControlFont(I) = ACtrl.Font
            I += 1
        Next
        AControls = MyFunc.AllControls(Me)
    End Sub

    Private Sub garvanexFormAbout_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Dim WidthScale As Integer
        Dim HeightScale As Integer
        Dim I As Integer = 0
        Dim ACtrl As Control
        Dim resizeFont As Single = 0
        ' A minimized window reports a zero client size, so skipping here keeps controls from
        ' being laid out at zero.
        If (Me.ClientSize.Width <= 0) Or (Me.ClientSize.Height <= 0) Then
            Exit Sub
        End If
        HeightScale = Me.ClientSize.Height
        WidthScale = Me.ClientSize.Width

        For Each ACtrl In AControls
            ' Fonts scale with height only: with a starting height of 200, a current height of 300
            ' and a 10pt font, the result is 10 + (100/200)*10 = 15pt.
            resizeFont = AControlFont(I).Size + (HeightScale - BeginHeight) / BeginHeight * AControlFont(I).Size
            ' Tag "1" leaves a control untouched, and Tag "2" moves it but keeps its size and
            ' font.
            If ACtrl.Tag <> "1" Then
                ACtrl.Left = MyFunc.MulDiv(AControlRect(I).Left, WidthScale, BeginWidth)
                ACtrl.Top = MyFunc.MulDiv(AControlRect(I).Top, HeightScale, BeginHeight)
                If ACtrl.Tag <> "2" Then
                    ACtrl.Width = MyFunc.MulDiv(AControlRect(I).Width, WidthScale, BeginWidth)
                    ACtrl.Height = MyFunc.MulDiv(AControlRect(I).Height, HeightScale, BeginHeight)
                End If
            End If
            Try
                If (ACtrl.Tag <> "1") And (ACtrl.Tag <> "2") Then
                    MyFunc.ResizeFont(ACtrl, resizeFont, AControlFont(I))

                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            I += 1
        Next


    End Sub

    Private Sub LinkLabelWeb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelWeb.LinkClicked

        Dim Link As String = LinkLabelWeb.Text
        System.Diagnostics.Process.Start(Link)

    End Sub

    Private Sub LinkLabelEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelEmail.LinkClicked
        ' Only the clicked link's span of the label text becomes the mailto address.
        Dim Link As String = "mailto:" + LinkLabelEmail.Text.Substring(e.Link.Start, e.Link.Length)
        System.Diagnostics.Process.Start(Link)

    End Sub

    Private Sub ButtonRegister_Click(sender As Object, e As EventArgs) Handles ButtonRegister.Click
        MsgBox("To register, please send a donation to:" + vbCrLf + "John Doe" + vbCrLf + "PO Box 12345" _
               + vbCrLf + "Springfield XX 00000")
    End Sub
End Class
