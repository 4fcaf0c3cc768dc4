Imports System.Collections
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.Control
Imports System.IO 'output to disk
Imports DevExpress.XtraReports.UI 'print setup
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Printing
Imports DevExpress.Utils
Imports Microsoft.VisualBasic.FileIO.FileSystem

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class garvanexFormTithes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The contained components are disposed only when disposing is True. On the finalizer path
        ' they may already be collected. components stays Nothing when the designer adds no
        ' components, hence the Nothing test.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own handle and resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButtonDonations As System.Windows.Forms.RadioButton
    Friend WithEvents LabelArrow As System.Windows.Forms.Label
    Friend WithEvents ButtonDonationCombo As System.Windows.Forms.Button
    Friend WithEvents ButtonDonationSummary As System.Windows.Forms.Button
    Friend WithEvents DataSetTitherSQLite As DataSetTitherSQLite
    Friend WithEvents DataSetTithesSQLite As DataSetTithesSQLite
    Friend WithEvents TithesTableAdapterSQLite As DataSetTithesSQLiteTableAdapters.TithesTableAdapter
    Friend WithEvents DataSetAccountsSQLite As DataSetAccountsSQLite
    Friend WithEvents AccountsTableAdapterSQLite As DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter
    Friend WithEvents colNonDeductAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataSetQueryActOnlySQLite As DataSetQueryActOnlySQLite
    Friend WithEvents AccountsBindingSourceActOnly As System.Windows.Forms.BindingSource
    Friend WithEvents TitherTableAdapterSQLite As DataSetTitherSQLiteTableAdapters.TitherTableAdapter
    ''' <summary>
    ''' Despite its name, this adapter belongs to DataSetQueryActOnlySQLite, not
    ''' DataSetAccountsSQLite. The adapter for DataSetAccountsSQLite is AccountsTableAdapterSQLite,
    ''' so pick by type, not by name.
    ''' </summary>
    Friend WithEvents AccountsTableAdapter As DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter
    Friend WithEvents ButtonAccounts As System.Windows.Forms.Button
    Friend WithEvents ButtonEditDonation As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteTithesRow As System.Windows.Forms.Button
    Friend WithEvents LabelYTDNonDeduct As System.Windows.Forms.Label
    Friend WithEvents LabelTotalOfNonDeduct As System.Windows.Forms.Label
    Friend WithEvents LabelTotalNondeduct As System.Windows.Forms.Label
    Friend WithEvents ButtonSetFirstSerNum As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelTotalNonDeductible As System.Windows.Forms.Label
    Friend WithEvents LabelTotalDeduct As System.Windows.Forms.Label
    Friend WithEvents LabelPledgedTotal As System.Windows.Forms.Label
    Friend WithEvents PanelDelEditName As System.Windows.Forms.Panel
    Friend WithEvents ButtonEditName As System.Windows.Forms.Button
    Friend WithEvents ButtonDelName As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyToClipBoard As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxAddressLabel As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBoxEditFilterNames As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ButtonOptions As System.Windows.Forms.Button
    Friend WithEvents ButtonUtility As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ButtonMergeNames As System.Windows.Forms.Button
    Friend WithEvents ButtonTips As System.Windows.Forms.Button

    ''' <summary>
    ''' Shared, so a single donor row reference exists for the class no matter how many forms are
    ''' open. Because it is Public, code elsewhere can read or replace it as garvanexFormTithes.TitherR.
    ''' </summary>
    Public Shared TitherR As DataSetTitherSQLite.TitherRow
    ''' <summary>
    ''' Also Shared, so every instance of this form sees the same current gift row. Unlike TitherR,
    ''' only this class can reach it.
    ''' </summary>
    Private Shared TithesR As DataSetTithesSQLite.TithesRow
    ''' <summary>
    ''' The (0) is an upper bound, not a length, so each of these arrays starts with one element,
    ''' not none.
    ''' </summary>
    Private AControlRect(0) As Rectangle
    Private AControlFont(0) As Font
    Private AControls As New ArrayList
    Private BeginHeight As Single
    Private BeginWidth As Single
    Private TheTitherRowIsNew As Boolean = False  'when new tither row is added, used in DataView1_ValidateRow event
    Private TheTithesRowIsNew As Boolean = False  'when new tither row is added, used in DataView1_ValidateRow event
    ''' <summary>
    ''' This flag is Public, unlike the two flags above, so code outside the class can read and set
    ''' it.
    ''' </summary>
    Public TheAccountsRowIsNew As Boolean = False  'when new tither row is added, used in DataView1_ValidateRow event
    Private SaveBtnColor As Color  'saves color of Update Tither button
    Private UndoBtnColor As Color  'saves color of Update Tither button
    Private ActTypeListBoxHt As Integer ' saves height of account type list box on form
    Private DefaultAccountType As String = "Deductible"
    Private ActNumBeforeEdit As String = "" 'Value of account number before any editing by user.  Can be either default values or user assigned values
    Private DupAccountNum As Boolean = False ' user tried to save duplicate account number
    ''' <summary>
    ''' Both default account numbers start empty and are Public, so code outside this form can set
    ''' them.
    ''' </summary>
    Public DefaultActNumber1 As String = ""  ' account 1 number to be assigned to newly created donation
    Public DefaultActNumber2 As String = ""  ' account 2 number
    ''' <summary>
    ''' With no As clause a field is typed Object, because type inference covers only local
    ''' variables. This flag therefore holds a boxed Boolean, and any test on it is late-bound.
    ''' </summary>
    Private AddedNewTitherGridRow = False  ' a new tither row has been added and is being edited on grid creating new tither
    ''' <summary>
    ''' A New Point starts at (0,0) and keeps that value until a position is assigned.
    ''' </summary>
    Public garvanexFormNewDonationLocation As New Point ' saves position of this form for use as reference later
    ''' <summary>
    ''' These six totals have no As clause, so each is an Object that starts as a boxed Double 0.0.
    ''' Adding to one is resolved at run time, and the result is boxed again on every assignment.
    ''' </summary>
    Private StatsTitheYTD = 0.0      '------- used to calc YTD total of gifts
    Private StatsPledgeYTD = 0.0    '------- used to calc YTD total of pledges
    Private StatsTitheTot = 0.0    '------- used to calc total of gifts
    Private StatsPledgeTot = 0.0  ' --- used to calc total of pledges
    Private StatsNondeductYTD = 0.0 ' ------ YTD total nondeduct paid for this Account. This value is not stored in database table anywhere.
    Private StatsNondeductTot = 0.0 '  ----- Total of all donations to this account.  This value is not stored in database table.
    Public TithesFormFontSizeChanged As Boolean = False
    Private AdminEdit As Boolean = False
    ''' <summary>
    ''' These captions are Public, so they can be replaced after the form is created. Until then,
    ''' these defaults are used.
    ''' </summary>
    Public Phone1Name As String = "Home Phone"
    Public Phone2Name As String = "Work Phone"

    Private NamesFilter As String = "All"

    ''' <summary>
    ''' InitializeComponent must come first. Until it runs, every WithEvents control and data field
    ''' above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
