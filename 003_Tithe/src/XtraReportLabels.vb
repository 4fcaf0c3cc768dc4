''' <summary>
''' Default report of GridViewLabels: mailing labels, three across and ten down on Avery 5160 sheets.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class XtraReportLabels
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose (disposing True) frees the designer container, and the null
        ' check skips it when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.MailLabel1 = New garvanexFormReports.MailLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.MailLabel1})
        Me.Detail.HeightF = 100.0!
        Me.Detail.MultiColumn.ColumnCount = 3
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'MailLabel1
        '
        Me.MailLabel1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 6.0!)
        Me.MailLabel1.Multiline = True
        Me.MailLabel1.Name = "MailLabel1"
        Me.MailLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MailLabel1.SizeF = New System.Drawing.SizeF(250.0!, 88.0!)
        Me.MailLabel1.Text = "MailLabel"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XtraReportLabels
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "MyData"
        Me.Margins = New System.Drawing.Printing.Margins(19, 19, 50, 50)
        Me.Version = "11.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The Detail band repeats once for each row of MyData in three columns; with 19-unit side
    ''' margins on a default Letter page, each column is about (850 − 38) / 3 ≈ 270 wide, and 1000 /
    ''' 100 gives ten rows a page.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' At (10, 6) and 250 × 88, the label sits inside each roughly 270 × 100 slot with a small gap
    ''' all round.
    ''' </summary>
    Friend WithEvents MailLabel1 As garvanexFormReports.MailLabel
End Class
