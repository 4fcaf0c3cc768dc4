' Declares the members of a Windows form that works with report records. It holds typed SQLite
' datasets and table adapters for reports and account queries, a DevExpress grid with its view and
' columns, and a WinForms DataGridView bound through a BindingSource to an EmptyDB reports table.
' It also holds buttons, a check box and private state fields. Every control and data component is
' declared WithEvents, so methods of the class can handle their events with Handles clauses.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class garvanexFormReports
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This AccountsTableAdapter comes from the DataSetQueryActOnlySQLite adapters namespace, while
    ''' the one below comes from the DataSetQueryActSumSQLite namespace, so the two are distinct
    ''' types despite sharing a class name.
    ''' </summary>
    Friend WithEvents ActOnlyTableAdapterSQLite As Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter
    Friend WithEvents DataSetReportsSQLite As Tithe.DataSetReportsSQLite
    Friend WithEvents ReportsTableAdapterSQLite As Tithe.DataSetReportsSQLiteTableAdapters.ReportsTableAdapter
    Friend WithEvents DataSetQueryActSumSQLite As Tithe.DataSetQueryActSumSQLite
    Friend WithEvents ActSumTableAdapterSQLite As Tithe.DataSetQueryActSumSQLiteTableAdapters.AccountsTableAdapter
    Friend WithEvents GridControlReports As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewReports As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents colAllowEdit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ButtonUpdateReportTemplates As System.Windows.Forms.Button
    ''' <summary>
    ''' The EmptyDBDataSet, its binding source and the EmptyDBReportsTableAdapter form a second data
    ''' source beside the SQLite reports dataset; the DataGridView columns below are named after
    ''' ReportID, Name, Type, Category, AllowEdit, Layout, ReportStream and GridView.
    ''' </summary>
    Friend WithEvents EmptyDBDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmptyDBDataSet As Tithe.EmptyDBDataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ReportsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EmptyDBReportsTableAdapter1 As Tithe.EmptyDBDataSetTableAdapters.EmptyDBReportsTableAdapter
    Friend WithEvents ReportIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' AllowEdit is the only check-box column among these DataGridView columns, so its cells show
    ''' boolean values while the others show text.
    ''' </summary>
    Friend WithEvents AllowEditDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LayoutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportStreamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridViewDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each of these column variants is its own field, and Handles clauses refer to them by field
    ''' name, so a rename must be matched wherever the name is used.
    ''' </summary>
    Friend WithEvents colNonDeductAmtTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNonDeductAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmtTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AppendDt7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppendDt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNonDeductAmtTot2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmt9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppendDt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppendDt2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmtTot2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppendDt3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmtTot3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppendDt4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmtTot4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AppendDt5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NonDeductAmtTot1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AppendDt6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckBoxListAllReports As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSetOptions As System.Windows.Forms.Button
    Friend WithEvents colNonDeductAmtCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNonDeductAmtCnt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButtonSetSerNum As DevExpress.XtraEditors.SimpleButton

    Private BeginHeight As Single
    Private BeginWidth As Single
    ''' <summary>
    ''' Because it is Shared, one ReportsRow is held for all instances of the form, and other
    ''' classes can read or replace it through the class name; it is Nothing until assigned.
    ''' </summary>
    Public Shared ReportsR As DataSetReportsSQLite.ReportsRow
    Private ReportFile As String
    Private SaveBtnColor As Color
    Private UndoBtnColor As Color
    ''' <summary>
    ''' A class-level Dim is Private, so this XtraReport reference is visible only inside the form.
    ''' </summary>
    Dim xr As DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Because it is Public, code outside the form can read or replace the GridView this field
    ''' refers to.
    ''' </summary>
    Public GridV As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The string starts as Nothing, so code that reads it must allow for that before the first
    ''' assignment.
    ''' </summary>
    Private LastSelGridView As String

End Class
