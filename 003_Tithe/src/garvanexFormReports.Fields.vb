' Declares the state shared across this partial reports form: per-control layout arrays, flags for
' new-row and edit status, report option switches, e-mail and stream holders, and a scratch
' reports table. It also holds the constructor and the designer's disposal logic.
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Partial Public Class garvanexFormReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with upper bound 0, so each array starts with one element: an empty Rectangle here
    ''' and a Nothing Font below.
    ''' </summary>
    Dim AControlRect(0) As Rectangle
    Dim AControlFont(0) As Font
    Dim AControls As New ArrayList

    Dim TheReportsRowIsNew As Boolean = False
    Dim ExecuteSetViewCode As Boolean = True
    Public LastTitherID As Long = 0

    Dim DataIsThere As Boolean = False
    Dim AdminEdit As Boolean = False

    Public EMailArrayList As New ArrayList
    Public Confidential As Boolean = False
    Public MemStream As New MemoryStream
    Public RestoreGroup As Boolean = False

    Public TheOptCanadian As Boolean = False
    Public TheOptPledge As Boolean = False
    Public TheOptActTypes As Boolean = False
    Public TheOptInclude As Boolean = False
    Public TheAllowEdit As Boolean = False

    Public TheName As String = "My New Report Template"

    ''' <summary>
    ''' Created empty along with the form, so it exists before any rows are added.
    ''' </summary>
    Dim TempReportsTable As New DataSetReportsSQLite.ReportsDataTable

    ''' <summary>
    ''' InitializeComponent must run first so the designer-built controls exist before any other
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call, not from the
        ' finalizer. The base call below runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
