' Lets the user pick a zip from a lookup filled from the Zip2City table, then copies that row's
' city, state and zip into garvanexFormNewName, sets its ZipLookup flag and closes. Pressing Enter
' and clicking Paste do the same thing.
Option Strict On
Option Explicit On
Option Infer Off

Public Class FormZip2City
    ''' <summary>
    ''' The caller sets this before showing the form so that the load handler can preselect this zip
    ''' in the lookup.
    ''' </summary>
    Public setzip As String = ""
    Public pf As String = ""
    Public City As String = ""
    Public State As String = ""
    Public Zip As String = ""

    Private Sub FormZip2City_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LookUpEditZip2City.Focus()
        ' The table is filled before EditValue is set, so the preset zip can match a row that has
        ' already loaded.
        Me.Zip2CityTableAdapter.Fill(Me.DataSetZip2CitySQLite.Zip2City)
        LookUpEditZip2City.EditValue = setzip
    End Sub

    ''' <summary>
    ''' Closing here leaves garvanexFormNewName's fields and its ZipLookup flag unchanged.
    ''' </summary>
    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub LookUpEditZip2City_KeyDown(sender As Object, e As KeyEventArgs) Handles LookUpEditZip2City.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' Enter hands the selected row's city, state and zip to garvanexFormNewName and sets
            ' ZipLookup, exactly as ButtonPaste_Click does; keep both alike.
            garvanexFormNewName.ZipLookup = True
            garvanexFormNewName.City = CStr(LookUpEditZip2City.GetColumnValue("City"))
            garvanexFormNewName.State = CStr(LookUpEditZip2City.GetColumnValue("State"))
            garvanexFormNewName.Zip = CStr(LookUpEditZip2City.GetColumnValue("Zip"))
            Me.Close()
        End If
    End Sub

    Private Sub ButtonPaste_Click(sender As Object, e As EventArgs) Handles ButtonPaste.Click
        garvanexFormNewName.ZipLookup = True
        garvanexFormNewName.City = CStr(LookUpEditZip2City.GetColumnValue("City"))
        garvanexFormNewName.State = CStr(LookUpEditZip2City.GetColumnValue("State"))
        garvanexFormNewName.Zip = CStr(LookUpEditZip2City.GetColumnValue("Zip"))
        Me.Close()
    End Sub
End Class
