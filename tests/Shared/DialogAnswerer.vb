Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that the code under test opens (MsgBox, InputBox, file and folder
''' dialogs, forms shown with ShowDialog), in order, so that a test never waits on a person.
''' Answers: a button caption ("Yes", "No", "OK", "Cancel"...), "input:TEXT", "file:PATH",
''' "folder:PATH", or an Action(Of Form) for a project form. With no answer left, a dialog is
''' cancelled. Texts holds what each dialog showed.
''' </summary>
Public NotInheritable Class DialogAnswerer
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
    Private ReadOnly answers As New Queue(Of Object)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents Poll As New Timer With {.Interval = 50}
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(ParamArray answers() As Object)
        For Each a In answers
            Me.answers.Enqueue(a)
        Next
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                f.BeginInvoke(New Action(Sub() Answer(f)))
            End If
        Next
    End Sub

    Private Sub Answer(f As Form)
        Dim a As Object = If(answers.Count > 0, answers.Dequeue(), "Cancel")
        Dim text As String = a.ToString()
        Dim owner = TryCast(FieldOf(f, "owner"), CommonDialog)
        If f.GetType().Name = "MessageBoxForm" Then
            Texts.Add(CStr(FieldOf(f, "msgbox_text")))
            f.DialogResult = CType([Enum].Parse(GetType(DialogResult), text, True), DialogResult)
        ElseIf TypeOf owner Is FileDialog Then
            Texts.Add(DirectCast(owner, FileDialog).Title)
            If text.StartsWith("file:") Then
                CType(FieldOf(owner, "fileNameComboBox"), ComboBox).Text = text.Substring(5)
                CType(FieldOf(owner, "openSaveButton"), Button).PerformClick()
            Else
                f.DialogResult = DialogResult.Cancel
            End If
        ElseIf TypeOf owner Is FolderBrowserDialog Then
            Texts.Add(DirectCast(owner, FolderBrowserDialog).Description)
            If text.StartsWith("folder:") Then
                DirectCast(owner, FolderBrowserDialog).SelectedPath = text.Substring(7)
                f.DialogResult = DialogResult.OK
            Else
                f.DialogResult = DialogResult.Cancel
            End If
        ElseIf TypeOf a Is Action(Of Form) Then
            Texts.Add(f.Text)
            DirectCast(a, Action(Of Form))(f)
        ElseIf f.GetType() Is GetType(Form) AndAlso f.AcceptButton IsNot Nothing Then
            ' The InputBox of the VB runtime: a plain form with a prompt label and a text box.
            Texts.Add(String.Join(" ", f.Controls.OfType(Of Label).Select(Function(l) l.Text)))
            If text.StartsWith("input:") Then
                f.Controls.OfType(Of TextBox).First().Text = text.Substring(6)
                f.AcceptButton.PerformClick()
            Else
                f.CancelButton.PerformClick()
            End If
        Else
            Texts.Add(f.Text)
            Dim b = AllControls(f).FirstOrDefault(Function(c) TypeOf c Is IButtonControl AndAlso c.Text.Replace("&", "") = text)
            If b IsNot Nothing Then DirectCast(b, IButtonControl).PerformClick() Else f.Close()
        End If
    End Sub

    Private Shared Function FieldOf(o As Object, name As String) As Object
        Dim t = o.GetType()
        While t IsNot Nothing
            Dim fi = t.GetField(name, Hidden)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        End While
        Return Nothing
    End Function

    Private Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each grandChild In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Stop()
        Poll.Dispose()
    End Sub
End Class
