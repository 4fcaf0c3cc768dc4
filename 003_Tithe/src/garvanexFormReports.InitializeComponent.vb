Partial Class garvanexFormReports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControlReports = New System.Windows.Forms.TabControl()
        Me.TabPageCreateReport = New System.Windows.Forms.TabPage()
        Me.TabPageEMail = New System.Windows.Forms.TabPage()
        Me.LabelStep1 = New System.Windows.Forms.Label()
        Me.LabelThrough = New System.Windows.Forms.Label()
        Me.LabelSelectReport = New System.Windows.Forms.Label()
        Me.LabelOriginal = New System.Windows.Forms.Label()
        Me.LabelReviewOrDesign = New System.Windows.Forms.Label()
        Me.LabelReportName = New System.Windows.Forms.Label()
        Me.LabelEmailAddr = New System.Windows.Forms.Label()
        Me.LabelFromEmailName = New System.Windows.Forms.Label()
        Me.LabelSubject = New System.Windows.Forms.Label()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateEditStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.DateEditEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.GridControlReports = New DevExpress.XtraGrid.GridControl()
        Me.ReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetReportsSQLite = New Tithe.DataSetReportsSQLite()
        Me.GridViewReports = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAllowEdit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSetQueryDonationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryDonationsSQLite = New Tithe.DataSetQueryDonationsSQLite()
        Me.DataSetQueryActSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryActSumSQLite = New Tithe.DataSetQueryActSumSQLite()
        Me.ActOnlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryActOnlySQLite = New Tithe.DataSetQueryActOnlySQLite()
        Me.DataSetQueryTitherOnlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryTitherOnlySQLite = New Tithe.DataSetQueryTitherOnlySQLite()
        Me.GridViewDonations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEnvelope = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabelName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiscInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone1Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone2Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalutation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGiverType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSendReportsViaEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintDonationRpt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppendDt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitheAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPledgeAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTheDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTithesNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewActSum = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNum1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNote1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitheAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPledgeAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPledgeTitheBal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn108 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmtCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn143 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewActOnly = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccountID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTitherOnly = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTitherID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnvelope3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppendDt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewLabels = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTitherID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnvelope2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabelName2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiscInfo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone1Name2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone2Name2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalutation2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGiverType2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSendReportsViaEMail2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintLabel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintDonationRpt2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppendDt2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewActDetail = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppendDt3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NonDeductAmt9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CashAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherID3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTithesNote1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTopGivers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTitherID4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnvelope1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabelName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiscInfo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone1Name1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone2Name1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalutation1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGiverType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSendReportsViaEMail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintLabel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDontPrintDonationRpt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailList41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppendDt4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NonDeductAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn144 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmtCnt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn145 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn146 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn147 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTopGiversAct = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNum2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountName2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNote2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AppendDt5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn148 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NonDeductAmtTot1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn149 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTotalsByMonth = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn88 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn89 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn91 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn92 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn93 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn94 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn95 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn96 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn97 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn98 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn99 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn101 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn102 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn103 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn104 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn105 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn106 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn107 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn118 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AppendDt6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn150 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn151 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmtTot2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn152 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn153 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn136 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewTotalsByMonthAct = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn109 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNum3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountName3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNote3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn110 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn111 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn112 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn113 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn114 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn115 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn116 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn117 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn119 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn120 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn121 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn122 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn123 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn124 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn125 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn126 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn127 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn128 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn129 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn130 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn131 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn132 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn133 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn135 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AppendDt7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn134 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn140 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn139 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NonDeductAmtTot2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn138 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn137 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewDeposit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CashAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TitheAmtTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NonDeductAmtTot3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherID5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnvelope4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabelName3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiscInfo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn141 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckNum1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTithesNote2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTheDate1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButtonGetTheData = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonPreviewReport = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonOpenInDesignMode = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonDesignNew = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonDeleteReport = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonSaveFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonSetSerNum = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonDragDropColumns = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonFreeze = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonBestFitCol = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButtonPrintGrid = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonUpdateReportTemplates = New System.Windows.Forms.Button()
        Me.ButtonSetOptions = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonSelectAtch = New System.Windows.Forms.Button()
        Me.ButtonSendEMail = New System.Windows.Forms.Button()
        Me.CheckBoxAutoSizeCol = New System.Windows.Forms.CheckBox()
        Me.CheckBoxListAllReports = New System.Windows.Forms.CheckBox()
        Me.LabelControlReportName = New DevExpress.XtraEditors.LabelControl()
        Me.TextEditFromEmailAddr = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditFromEmailName = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditSubject = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditAttachment = New DevExpress.XtraEditors.TextEdit()
        Me.RichTextBoxBody = New System.Windows.Forms.RichTextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ReportIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllowEditDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LayoutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportStreamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridViewDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmptyDBDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmptyDBDataSet = New Tithe.EmptyDBDataSet()
        Me.BindingNavigatorTithesMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorTithesMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorTithesSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorTithesPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorTithesCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorTithesSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorTithesMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorTithesMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorTithesSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorTithesAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorTithesDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSaveTithes = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUnDoTithes = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefreshTithes = New System.Windows.Forms.ToolStripButton()
        Me.TitherTableAdapterSQLite = New Tithe.DataSetQueryDonationsSQLiteTableAdapters.TitherTableAdapter()
        Me.ActSumTableAdapterSQLite = New Tithe.DataSetQueryActSumSQLiteTableAdapters.AccountsTableAdapter()
        Me.ActOnlyTableAdapterSQLite = New Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter()
        Me.TitherOnlyTableAdapterSQLite = New Tithe.DataSetQueryTitherOnlySQLiteTableAdapters.TitherTableAdapter()
        Me.ReportsTableAdapterSQLite = New Tithe.DataSetReportsSQLiteTableAdapters.ReportsTableAdapter()
        Me.EmptyDBReportsTableAdapter1 = New Tithe.EmptyDBDataSetTableAdapters.EmptyDBReportsTableAdapter()
        CType(Me.GridControlReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetReportsSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryDonationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryDonationsSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryActSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryActSumSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActOnlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryTitherOnlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryTitherOnlySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDonations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewActSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewActOnly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTitherOnly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewActDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTopGivers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTopGiversAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTotalsByMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTotalsByMonthAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditFromEmailAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditFromEmailName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditAttachment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptyDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlReports.SuspendLayout()
        Me.TabPageCreateReport.SuspendLayout()
        Me.TabPageEMail.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlReports
        '
        Me.TabControlReports.Controls.Add(Me.TabPageCreateReport)
        Me.TabControlReports.Controls.Add(Me.TabPageEMail)
        Me.TabControlReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlReports.Location = New System.Drawing.Point(0, 0)
        Me.TabControlReports.Name = "TabControlReports"
        Me.TabControlReports.Size = New System.Drawing.Size(984, 661)
        Me.TabControlReports.TabIndex = 0
        Me.TabControlReports.SelectedIndex = 0
        '
        'TabPageCreateReport
        '
        Me.TabPageCreateReport.Controls.Add(Me.LabelStep1)
        Me.TabPageCreateReport.Controls.Add(Me.DateEditStartDate)
        Me.TabPageCreateReport.Controls.Add(Me.LabelThrough)
        Me.TabPageCreateReport.Controls.Add(Me.DateEditEndDate)
        Me.TabPageCreateReport.Controls.Add(Me.LabelSelectReport)
        Me.TabPageCreateReport.Controls.Add(Me.GridControlReports)
        Me.TabPageCreateReport.Controls.Add(Me.LabelOriginal)
        Me.TabPageCreateReport.Controls.Add(Me.CheckBoxListAllReports)
        Me.TabPageCreateReport.Controls.Add(Me.ButtonSetOptions)
        Me.TabPageCreateReport.Controls.Add(Me.LabelReviewOrDesign)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonGetTheData)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonPreviewReport)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonOpenInDesignMode)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonDesignNew)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonDeleteReport)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonSaveFilter)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonSetSerNum)
        Me.TabPageCreateReport.Controls.Add(Me.ButtonUpdateReportTemplates)
        Me.TabPageCreateReport.Controls.Add(Me.ButtonExit)
        Me.TabPageCreateReport.Controls.Add(Me.GridControl1)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonDragDropColumns)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonFreeze)
        Me.TabPageCreateReport.Controls.Add(Me.CheckBoxAutoSizeCol)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonBestFitCol)
        Me.TabPageCreateReport.Controls.Add(Me.SimpleButtonPrintGrid)
        Me.TabPageCreateReport.Controls.Add(Me.DataGridView1)
        Me.TabPageCreateReport.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCreateReport.Name = "TabPageCreateReport"
        Me.TabPageCreateReport.Size = New System.Drawing.Size(976, 635)
        Me.TabPageCreateReport.TabIndex = 1
        Me.TabPageCreateReport.Text = "Create Report"
        Me.TabPageCreateReport.UseVisualStyleBackColor = True
        '
        'TabPageEMail
        '
        Me.TabPageEMail.Controls.Add(Me.LabelReportName)
        Me.TabPageEMail.Controls.Add(Me.LabelControlReportName)
        Me.TabPageEMail.Controls.Add(Me.LabelEmailAddr)
        Me.TabPageEMail.Controls.Add(Me.TextEditFromEmailAddr)
        Me.TabPageEMail.Controls.Add(Me.LabelFromEmailName)
        Me.TabPageEMail.Controls.Add(Me.TextEditFromEmailName)
        Me.TabPageEMail.Controls.Add(Me.LabelSubject)
        Me.TabPageEMail.Controls.Add(Me.TextEditSubject)
        Me.TabPageEMail.Controls.Add(Me.LabelMsg)
        Me.TabPageEMail.Controls.Add(Me.RichTextBoxBody)
        Me.TabPageEMail.Controls.Add(Me.Label2)
        Me.TabPageEMail.Controls.Add(Me.TextEditAttachment)
        Me.TabPageEMail.Controls.Add(Me.ButtonSelectAtch)
        Me.TabPageEMail.Controls.Add(Me.ButtonSendEMail)
        Me.TabPageEMail.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEMail.Name = "TabPageEMail"
        Me.TabPageEMail.Size = New System.Drawing.Size(976, 635)
        Me.TabPageEMail.TabIndex = 2
        Me.TabPageEMail.Text = "EMail"
        Me.TabPageEMail.UseVisualStyleBackColor = True
        '
        'LabelStep1
        '
        Me.LabelStep1.Location = New System.Drawing.Point(8, 8)
        Me.LabelStep1.Name = "LabelStep1"
        Me.LabelStep1.Size = New System.Drawing.Size(300, 16)
        Me.LabelStep1.TabIndex = 0
        Me.LabelStep1.Text = "Step 1: Select the date range"
        '
        'DateEditStartDate
        '
        Me.DateEditStartDate.EditValue = Nothing
        Me.DateEditStartDate.Location = New System.Drawing.Point(8, 28)
        Me.DateEditStartDate.Name = "DateEditStartDate"
        Me.DateEditStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditStartDate.Size = New System.Drawing.Size(100, 20)
        Me.DateEditStartDate.TabIndex = 1
        '
        'LabelThrough
        '
        Me.LabelThrough.Location = New System.Drawing.Point(114, 31)
        Me.LabelThrough.Name = "LabelThrough"
        Me.LabelThrough.Size = New System.Drawing.Size(50, 16)
        Me.LabelThrough.TabIndex = 2
        Me.LabelThrough.Text = "through"
        '
        'DateEditEndDate
        '
        Me.DateEditEndDate.EditValue = Nothing
        Me.DateEditEndDate.Location = New System.Drawing.Point(166, 28)
        Me.DateEditEndDate.Name = "DateEditEndDate"
        Me.DateEditEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditEndDate.Size = New System.Drawing.Size(100, 20)
        Me.DateEditEndDate.TabIndex = 3
        '
        'LabelSelectReport
        '
        Me.LabelSelectReport.Location = New System.Drawing.Point(8, 58)
        Me.LabelSelectReport.Name = "LabelSelectReport"
        Me.LabelSelectReport.Size = New System.Drawing.Size(300, 16)
        Me.LabelSelectReport.TabIndex = 4
        Me.LabelSelectReport.Text = "Step 2: Select a report template"
        '
        'GridControlReports
        '
        Me.GridControlReports.DataSource = Me.ReportsBindingSource
        Me.GridControlReports.MainView = Me.GridViewReports
        Me.GridControlReports.Location = New System.Drawing.Point(8, 78)
        Me.GridControlReports.Name = "GridControlReports"
        Me.GridControlReports.Size = New System.Drawing.Size(300, 298)
        Me.GridControlReports.TabIndex = 5
        Me.GridControlReports.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewReports})
        '
        'ReportsBindingSource
        '
        Me.ReportsBindingSource.DataMember = "Reports"
        Me.ReportsBindingSource.DataSource = Me.DataSetReportsSQLite
        '
        'DataSetReportsSQLite
        '
        Me.DataSetReportsSQLite.DataSetName = "DataSetReportsSQLite"
        Me.DataSetReportsSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewReports
        '
        Me.GridViewReports.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.colAllowEdit})
        Me.GridViewReports.GridControl = Me.GridControlReports
        Me.GridViewReports.Name = "GridViewReports"
        Me.GridViewReports.OptionsCustomization.AllowGroup = False
        Me.GridViewReports.OptionsView.ShowGroupPanel = False
        '
        'colName
        '
        Me.colName.Caption = "Report Name"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.OptionsColumn.ReadOnly = True
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colAllowEdit
        '
        Me.colAllowEdit.Caption = "Changeable"
        Me.colAllowEdit.FieldName = "AllowEdit"
        Me.colAllowEdit.Name = "colAllowEdit"
        Me.colAllowEdit.OptionsColumn.AllowEdit = False
        Me.colAllowEdit.OptionsColumn.ReadOnly = True
        Me.colAllowEdit.Visible = True
        Me.colAllowEdit.VisibleIndex = 1
        '
        'LabelOriginal
        '
        Me.LabelOriginal.Location = New System.Drawing.Point(8, 380)
        Me.LabelOriginal.Name = "LabelOriginal"
        Me.LabelOriginal.Size = New System.Drawing.Size(300, 18)
        Me.LabelOriginal.TabIndex = 6
        Me.LabelOriginal.Text = "Original"
        '
        'CheckBoxListAllReports
        '
        Me.CheckBoxListAllReports.AutoSize = True
        Me.CheckBoxListAllReports.Location = New System.Drawing.Point(8, 404)
        Me.CheckBoxListAllReports.Name = "CheckBoxListAllReports"
        Me.CheckBoxListAllReports.Size = New System.Drawing.Size(110, 17)
        Me.CheckBoxListAllReports.TabIndex = 7
        Me.CheckBoxListAllReports.Text = "List All Reports"
        Me.CheckBoxListAllReports.UseVisualStyleBackColor = True
        Me.CheckBoxListAllReports.Visible = False
        '
        'ButtonSetOptions
        '
        Me.ButtonSetOptions.Location = New System.Drawing.Point(160, 400)
        Me.ButtonSetOptions.Name = "ButtonSetOptions"
        Me.ButtonSetOptions.Size = New System.Drawing.Size(148, 23)
        Me.ButtonSetOptions.TabIndex = 8
        Me.ButtonSetOptions.Text = "Set Options"
        Me.ButtonSetOptions.UseVisualStyleBackColor = True
        Me.ButtonSetOptions.Visible = False
        '
        'LabelReviewOrDesign
        '
        Me.LabelReviewOrDesign.Location = New System.Drawing.Point(8, 428)
        Me.LabelReviewOrDesign.Name = "LabelReviewOrDesign"
        Me.LabelReviewOrDesign.Size = New System.Drawing.Size(300, 16)
        Me.LabelReviewOrDesign.TabIndex = 9
        Me.LabelReviewOrDesign.Text = "Step 3: Get the data, then preview or design the report"
        '
        'SimpleButtonGetTheData
        '
        Me.SimpleButtonGetTheData.Location = New System.Drawing.Point(8, 448)
        Me.SimpleButtonGetTheData.Name = "SimpleButtonGetTheData"
        Me.SimpleButtonGetTheData.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonGetTheData.TabIndex = 10
        Me.SimpleButtonGetTheData.Text = "Get the Data"
        '
        'SimpleButtonPreviewReport
        '
        Me.SimpleButtonPreviewReport.Location = New System.Drawing.Point(160, 448)
        Me.SimpleButtonPreviewReport.Name = "SimpleButtonPreviewReport"
        Me.SimpleButtonPreviewReport.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonPreviewReport.TabIndex = 11
        Me.SimpleButtonPreviewReport.Text = "Preview Report"
        '
        'SimpleButtonOpenInDesignMode
        '
        Me.SimpleButtonOpenInDesignMode.Location = New System.Drawing.Point(8, 476)
        Me.SimpleButtonOpenInDesignMode.Name = "SimpleButtonOpenInDesignMode"
        Me.SimpleButtonOpenInDesignMode.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonOpenInDesignMode.TabIndex = 12
        Me.SimpleButtonOpenInDesignMode.Text = "Open in Design Mode"
        '
        'SimpleButtonDesignNew
        '
        Me.SimpleButtonDesignNew.Location = New System.Drawing.Point(160, 476)
        Me.SimpleButtonDesignNew.Name = "SimpleButtonDesignNew"
        Me.SimpleButtonDesignNew.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonDesignNew.TabIndex = 13
        Me.SimpleButtonDesignNew.Text = "Design New"
        '
        'SimpleButtonDeleteReport
        '
        Me.SimpleButtonDeleteReport.Location = New System.Drawing.Point(8, 504)
        Me.SimpleButtonDeleteReport.Name = "SimpleButtonDeleteReport"
        Me.SimpleButtonDeleteReport.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonDeleteReport.TabIndex = 14
        Me.SimpleButtonDeleteReport.Text = "Delete Report"
        '
        'SimpleButtonSaveFilter
        '
        Me.SimpleButtonSaveFilter.Location = New System.Drawing.Point(160, 504)
        Me.SimpleButtonSaveFilter.Name = "SimpleButtonSaveFilter"
        Me.SimpleButtonSaveFilter.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonSaveFilter.TabIndex = 15
        Me.SimpleButtonSaveFilter.Text = "Save Filter"
        '
        'SimpleButtonSetSerNum
        '
        Me.SimpleButtonSetSerNum.Location = New System.Drawing.Point(8, 532)
        Me.SimpleButtonSetSerNum.Name = "SimpleButtonSetSerNum"
        Me.SimpleButtonSetSerNum.Size = New System.Drawing.Size(148, 23)
        Me.SimpleButtonSetSerNum.TabIndex = 16
        Me.SimpleButtonSetSerNum.Text = "Set Serial Number"
        '
        'ButtonUpdateReportTemplates
        '
        Me.ButtonUpdateReportTemplates.Location = New System.Drawing.Point(160, 532)
        Me.ButtonUpdateReportTemplates.Name = "ButtonUpdateReportTemplates"
        Me.ButtonUpdateReportTemplates.Size = New System.Drawing.Size(148, 23)
        Me.ButtonUpdateReportTemplates.TabIndex = 17
        Me.ButtonUpdateReportTemplates.Text = "Update Report Templates"
        Me.ButtonUpdateReportTemplates.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(8, 600)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 18
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DataSetQueryDonationsBindingSource
        Me.GridControl1.MainView = Me.GridViewDonations
        Me.GridControl1.Location = New System.Drawing.Point(316, 8)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(652, 588)
        Me.GridControl1.TabIndex = 19
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDonations, Me.GridViewActSum, Me.GridViewActOnly, Me.GridViewTitherOnly, Me.GridViewLabels, Me.GridViewActDetail, Me.GridViewTopGivers, Me.GridViewTopGiversAct, Me.GridViewTotalsByMonth, Me.GridViewTotalsByMonthAct, Me.GridViewDeposit})
        '
        'DataSetQueryDonationsBindingSource
        '
        Me.DataSetQueryDonationsBindingSource.DataMember = "Tither"
        Me.DataSetQueryDonationsBindingSource.DataSource = Me.DataSetQueryDonationsSQLite
        '
        'DataSetQueryDonationsSQLite
        '
        Me.DataSetQueryDonationsSQLite.DataSetName = "DataSetQueryDonationsSQLite"
        Me.DataSetQueryDonationsSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetQueryActSumBindingSource
        '
        Me.DataSetQueryActSumBindingSource.DataMember = "Accounts"
        Me.DataSetQueryActSumBindingSource.DataSource = Me.DataSetQueryActSumSQLite
        '
        'DataSetQueryActSumSQLite
        '
        Me.DataSetQueryActSumSQLite.DataSetName = "DataSetQueryActSumSQLite"
        Me.DataSetQueryActSumSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActOnlyBindingSource
        '
        Me.ActOnlyBindingSource.DataMember = "Accounts"
        Me.ActOnlyBindingSource.DataSource = Me.DataSetQueryActOnlySQLite
        '
        'DataSetQueryActOnlySQLite
        '
        Me.DataSetQueryActOnlySQLite.DataSetName = "DataSetQueryActOnlySQLite"
        Me.DataSetQueryActOnlySQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetQueryTitherOnlyBindingSource
        '
        Me.DataSetQueryTitherOnlyBindingSource.DataMember = "Tither"
        Me.DataSetQueryTitherOnlyBindingSource.DataSource = Me.DataSetQueryTitherOnlySQLite
        '
        'DataSetQueryTitherOnlySQLite
        '
        Me.DataSetQueryTitherOnlySQLite.DataSetName = "DataSetQueryTitherOnlySQLite"
        Me.DataSetQueryTitherOnlySQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewDonations
        '
        Me.GridViewDonations.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEnvelope, Me.colLabelName, Me.colMiscInfo, Me.colAddress, Me.colCity, Me.colState, Me.colZip, Me.colCountry, Me.colPhone1, Me.colPhone2, Me.colPhone1Name, Me.colPhone2Name, Me.colSalutation, Me.colEmail, Me.colGiverType, Me.colSendReportsViaEMail, Me.colDontPrintLabel, Me.colDontPrintDonationRpt, Me.colMailList1, Me.colMailList2, Me.colMailList3, Me.colMailList4, Me.colTitherNote, Me.colAppendDt, Me.colTitheAmt, Me.colPledgeAmt, Me.colNonDeductAmt, Me.colTitherID, Me.colTheDate, Me.colCheckNum, Me.colTithesNote, Me.colAccountName, Me.colAccountType, Me.colAccountNote, Me.colAccountNum})
        Me.GridViewDonations.GridControl = Me.GridControl1
        Me.GridViewDonations.Name = "GridViewDonations"
        Me.GridViewDonations.OptionsView.ColumnAutoWidth = False
        Me.GridViewDonations.OptionsView.ShowAutoFilterRow = True
        Me.colEnvelope.Caption = "Envelope"
        Me.colEnvelope.FieldName = "Envelope"
        Me.colEnvelope.Name = "colEnvelope"
        Me.colEnvelope.Visible = True
        Me.colEnvelope.VisibleIndex = 0
        Me.colLabelName.Caption = "Label Name"
        Me.colLabelName.FieldName = "LabelName"
        Me.colLabelName.Name = "colLabelName"
        Me.colLabelName.Visible = True
        Me.colLabelName.VisibleIndex = 1
        Me.colMiscInfo.Caption = "Misc Info"
        Me.colMiscInfo.FieldName = "MiscInfo"
        Me.colMiscInfo.Name = "colMiscInfo"
        Me.colMiscInfo.Visible = True
        Me.colMiscInfo.VisibleIndex = 2
        Me.colAddress.Caption = "Address"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 3
        Me.colCity.Caption = "City"
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 4
        Me.colState.Caption = "State"
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 5
        Me.colZip.Caption = "Zip"
        Me.colZip.FieldName = "Zip"
        Me.colZip.Name = "colZip"
        Me.colZip.Visible = True
        Me.colZip.VisibleIndex = 6
        Me.colCountry.Caption = "Country"
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.Visible = True
        Me.colCountry.VisibleIndex = 7
        Me.colPhone1.Caption = "Phone1"
        Me.colPhone1.FieldName = "Phone1"
        Me.colPhone1.Name = "colPhone1"
        Me.colPhone1.Visible = True
        Me.colPhone1.VisibleIndex = 8
        Me.colPhone2.Caption = "Phone2"
        Me.colPhone2.FieldName = "Phone2"
        Me.colPhone2.Name = "colPhone2"
        Me.colPhone2.Visible = True
        Me.colPhone2.VisibleIndex = 9
        Me.colPhone1Name.Caption = "Phone1 Name"
        Me.colPhone1Name.FieldName = "Phone1Name"
        Me.colPhone1Name.Name = "colPhone1Name"
        Me.colPhone1Name.Visible = True
        Me.colPhone1Name.VisibleIndex = 10
        Me.colPhone2Name.Caption = "Phone2 Name"
        Me.colPhone2Name.FieldName = "Phone2Name"
        Me.colPhone2Name.Name = "colPhone2Name"
        Me.colPhone2Name.Visible = True
        Me.colPhone2Name.VisibleIndex = 11
        Me.colSalutation.Caption = "Salutation"
        Me.colSalutation.FieldName = "Salutation"
        Me.colSalutation.Name = "colSalutation"
        Me.colSalutation.Visible = True
        Me.colSalutation.VisibleIndex = 12
        Me.colEmail.Caption = "Email"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 13
        Me.colGiverType.Caption = "Giver Type"
        Me.colGiverType.FieldName = "GiverType"
        Me.colGiverType.Name = "colGiverType"
        Me.colGiverType.Visible = True
        Me.colGiverType.VisibleIndex = 14
        Me.colSendReportsViaEMail.Caption = "Send Reports Via EMail"
        Me.colSendReportsViaEMail.FieldName = "SendReportsViaEMail"
        Me.colSendReportsViaEMail.Name = "colSendReportsViaEMail"
        Me.colSendReportsViaEMail.Visible = True
        Me.colSendReportsViaEMail.VisibleIndex = 15
        Me.colDontPrintLabel.Caption = "Dont Print Label"
        Me.colDontPrintLabel.FieldName = "DontPrintLabel"
        Me.colDontPrintLabel.Name = "colDontPrintLabel"
        Me.colDontPrintLabel.Visible = True
        Me.colDontPrintLabel.VisibleIndex = 16
        Me.colDontPrintDonationRpt.Caption = "Dont Print Donation Rpt"
        Me.colDontPrintDonationRpt.FieldName = "DontPrintDonationRpt"
        Me.colDontPrintDonationRpt.Name = "colDontPrintDonationRpt"
        Me.colDontPrintDonationRpt.Visible = True
        Me.colDontPrintDonationRpt.VisibleIndex = 17
        Me.colMailList1.Caption = "Mail List1"
        Me.colMailList1.FieldName = "MailList1"
        Me.colMailList1.Name = "colMailList1"
        Me.colMailList1.Visible = True
        Me.colMailList1.VisibleIndex = 18
        Me.colMailList2.Caption = "Mail List2"
        Me.colMailList2.FieldName = "MailList2"
        Me.colMailList2.Name = "colMailList2"
        Me.colMailList2.Visible = True
        Me.colMailList2.VisibleIndex = 19
        Me.colMailList3.Caption = "Mail List3"
        Me.colMailList3.FieldName = "MailList3"
        Me.colMailList3.Name = "colMailList3"
        Me.colMailList3.Visible = True
        Me.colMailList3.VisibleIndex = 20
        Me.colMailList4.Caption = "Mail List4"
        Me.colMailList4.FieldName = "MailList4"
        Me.colMailList4.Name = "colMailList4"
        Me.colMailList4.Visible = True
        Me.colMailList4.VisibleIndex = 21
        Me.colTitherNote.Caption = "Tither Note"
        Me.colTitherNote.FieldName = "TitherNote"
        Me.colTitherNote.Name = "colTitherNote"
        Me.colTitherNote.Visible = True
        Me.colTitherNote.VisibleIndex = 22
        Me.colAppendDt.Caption = "Append Dt"
        Me.colAppendDt.DisplayFormat.FormatString = "d"
        Me.colAppendDt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAppendDt.FieldName = "AppendDt"
        Me.colAppendDt.Name = "colAppendDt"
        Me.colAppendDt.Visible = True
        Me.colAppendDt.VisibleIndex = 23
        Me.colTitheAmt.Caption = "Tithe Amt"
        Me.colTitheAmt.DisplayFormat.FormatString = "c2"
        Me.colTitheAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTitheAmt.FieldName = "TitheAmt"
        Me.colTitheAmt.Name = "colTitheAmt"
        Me.colTitheAmt.Visible = True
        Me.colTitheAmt.VisibleIndex = 24
        Me.colPledgeAmt.Caption = "Pledge Amt"
        Me.colPledgeAmt.DisplayFormat.FormatString = "c2"
        Me.colPledgeAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPledgeAmt.FieldName = "PledgeAmt"
        Me.colPledgeAmt.Name = "colPledgeAmt"
        Me.colPledgeAmt.Visible = True
        Me.colPledgeAmt.VisibleIndex = 25
        Me.colNonDeductAmt.Caption = "Non Deduct Amt"
        Me.colNonDeductAmt.DisplayFormat.FormatString = "c2"
        Me.colNonDeductAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNonDeductAmt.FieldName = "NonDeductAmt"
        Me.colNonDeductAmt.Name = "colNonDeductAmt"
        Me.colNonDeductAmt.Visible = True
        Me.colNonDeductAmt.VisibleIndex = 26
        Me.colTitherID.Caption = "Tither ID"
        Me.colTitherID.FieldName = "TitherID"
        Me.colTitherID.Name = "colTitherID"
        Me.colTheDate.Caption = "The Date"
        Me.colTheDate.DisplayFormat.FormatString = "d"
        Me.colTheDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTheDate.FieldName = "TheDate"
        Me.colTheDate.Name = "colTheDate"
        Me.colTheDate.Visible = True
        Me.colTheDate.VisibleIndex = 27
        Me.colCheckNum.Caption = "Check Num"
        Me.colCheckNum.FieldName = "CheckNum"
        Me.colCheckNum.Name = "colCheckNum"
        Me.colCheckNum.Visible = True
        Me.colCheckNum.VisibleIndex = 28
        Me.colTithesNote.Caption = "Tithes Note"
        Me.colTithesNote.FieldName = "TithesNote"
        Me.colTithesNote.Name = "colTithesNote"
        Me.colTithesNote.Visible = True
        Me.colTithesNote.VisibleIndex = 29
        Me.colAccountName.Caption = "Account Name"
        Me.colAccountName.FieldName = "AccountName"
        Me.colAccountName.Name = "colAccountName"
        Me.colAccountName.Visible = True
        Me.colAccountName.VisibleIndex = 30
        Me.colAccountType.Caption = "Account Type"
        Me.colAccountType.FieldName = "AccountType"
        Me.colAccountType.Name = "colAccountType"
        Me.colAccountType.Visible = True
        Me.colAccountType.VisibleIndex = 31
        Me.colAccountNote.Caption = "Account Note"
        Me.colAccountNote.FieldName = "AccountNote"
        Me.colAccountNote.Name = "colAccountNote"
        Me.colAccountNote.Visible = True
        Me.colAccountNote.VisibleIndex = 32
        Me.colAccountNum.Caption = "Account Num"
        Me.colAccountNum.FieldName = "AccountNum"
        Me.colAccountNum.Name = "colAccountNum"
        Me.colAccountNum.Visible = True
        Me.colAccountNum.VisibleIndex = 33
        '
        'GridViewActSum
        '
        Me.GridViewActSum.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccountID, Me.colAccountNum1, Me.colAccountName1, Me.colAccountType1, Me.colAccountNote1, Me.colTitheAmtTot, Me.colPledgeAmtTot, Me.colNonDeductAmtTot, Me.colPledgeTitheBal, Me.GridColumn108, Me.colNonDeductAmtCnt, Me.GridColumn143})
        Me.GridViewActSum.GridControl = Me.GridControl1
        Me.GridViewActSum.Name = "GridViewActSum"
        Me.GridViewActSum.OptionsView.ColumnAutoWidth = False
        Me.GridViewActSum.OptionsView.ShowAutoFilterRow = True
        Me.colAccountID.Caption = "Account ID"
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountNum1.Caption = "Account Num"
        Me.colAccountNum1.FieldName = "AccountNum"
        Me.colAccountNum1.Name = "colAccountNum1"
        Me.colAccountNum1.Visible = True
        Me.colAccountNum1.VisibleIndex = 0
        Me.colAccountName1.Caption = "Account Name"
        Me.colAccountName1.FieldName = "AccountName"
        Me.colAccountName1.Name = "colAccountName1"
        Me.colAccountName1.Visible = True
        Me.colAccountName1.VisibleIndex = 1
        Me.colAccountType1.Caption = "Account Type"
        Me.colAccountType1.FieldName = "AccountType"
        Me.colAccountType1.Name = "colAccountType1"
        Me.colAccountType1.Visible = True
        Me.colAccountType1.VisibleIndex = 2
        Me.colAccountNote1.Caption = "Account Note"
        Me.colAccountNote1.FieldName = "AccountNote"
        Me.colAccountNote1.Name = "colAccountNote1"
        Me.colAccountNote1.Visible = True
        Me.colAccountNote1.VisibleIndex = 3
        Me.colTitheAmtTot.Caption = "Tithe Amt Tot"
        Me.colTitheAmtTot.DisplayFormat.FormatString = "c2"
        Me.colTitheAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTitheAmtTot.FieldName = "TitheAmtTot"
        Me.colTitheAmtTot.Name = "colTitheAmtTot"
        Me.colTitheAmtTot.Visible = True
        Me.colTitheAmtTot.VisibleIndex = 4
        Me.colPledgeAmtTot.Caption = "Pledge Amt Tot"
        Me.colPledgeAmtTot.DisplayFormat.FormatString = "c2"
        Me.colPledgeAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPledgeAmtTot.FieldName = "PledgeAmtTot"
        Me.colPledgeAmtTot.Name = "colPledgeAmtTot"
        Me.colPledgeAmtTot.Visible = True
        Me.colPledgeAmtTot.VisibleIndex = 5
        Me.colNonDeductAmtTot.Caption = "Non Deduct Amt Tot"
        Me.colNonDeductAmtTot.DisplayFormat.FormatString = "c2"
        Me.colNonDeductAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNonDeductAmtTot.FieldName = "NonDeductAmtTot"
        Me.colNonDeductAmtTot.Name = "colNonDeductAmtTot"
        Me.colNonDeductAmtTot.Visible = True
        Me.colNonDeductAmtTot.VisibleIndex = 6
        Me.colPledgeTitheBal.Caption = "Pledge Tithe Bal"
        Me.colPledgeTitheBal.DisplayFormat.FormatString = "c2"
        Me.colPledgeTitheBal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPledgeTitheBal.FieldName = "PledgeTitheBal"
        Me.colPledgeTitheBal.Name = "colPledgeTitheBal"
        Me.colPledgeTitheBal.Visible = True
        Me.colPledgeTitheBal.VisibleIndex = 7
        Me.GridColumn108.Caption = "Tithe Amt Cnt"
        Me.GridColumn108.FieldName = "TitheAmtCnt"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.Visible = True
        Me.GridColumn108.VisibleIndex = 8
        Me.colNonDeductAmtCnt.Caption = "Non Deduct Amt Cnt"
        Me.colNonDeductAmtCnt.FieldName = "NonDeductAmtCnt"
        Me.colNonDeductAmtCnt.Name = "colNonDeductAmtCnt"
        Me.colNonDeductAmtCnt.Visible = True
        Me.colNonDeductAmtCnt.VisibleIndex = 9
        Me.GridColumn143.Caption = "Pledge Amt Cnt"
        Me.GridColumn143.FieldName = "PledgeAmtCnt"
        Me.GridColumn143.Name = "GridColumn143"
        Me.GridColumn143.Visible = True
        Me.GridColumn143.VisibleIndex = 10
        '
        'GridViewActOnly
        '
        Me.GridViewActOnly.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccountID1, Me.GridColumn6, Me.GridColumn7, Me.GridColumn10, Me.GridColumn11})
        Me.GridViewActOnly.GridControl = Me.GridControl1
        Me.GridViewActOnly.Name = "GridViewActOnly"
        Me.GridViewActOnly.OptionsView.ColumnAutoWidth = False
        Me.GridViewActOnly.OptionsView.ShowAutoFilterRow = True
        Me.colAccountID1.Caption = "Account ID"
        Me.colAccountID1.FieldName = "AccountID"
        Me.colAccountID1.Name = "colAccountID1"
        Me.GridColumn6.Caption = "Account Num"
        Me.GridColumn6.FieldName = "AccountNum"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn7.Caption = "Account Name"
        Me.GridColumn7.FieldName = "AccountName"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn10.Caption = "Account Type"
        Me.GridColumn10.FieldName = "AccountType"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn11.Caption = "Account Note"
        Me.GridColumn11.FieldName = "AccountNote"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridViewTitherOnly
        '
        Me.GridViewTitherOnly.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTitherID1, Me.colEnvelope3, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.colTitherNote1, Me.colAppendDt1})
        Me.GridViewTitherOnly.GridControl = Me.GridControl1
        Me.GridViewTitherOnly.Name = "GridViewTitherOnly"
        Me.GridViewTitherOnly.OptionsView.ColumnAutoWidth = False
        Me.GridViewTitherOnly.OptionsView.ShowAutoFilterRow = True
        Me.colTitherID1.Caption = "Tither ID"
        Me.colTitherID1.FieldName = "TitherID"
        Me.colTitherID1.Name = "colTitherID1"
        Me.colEnvelope3.Caption = "Envelope"
        Me.colEnvelope3.FieldName = "Envelope"
        Me.colEnvelope3.Name = "colEnvelope3"
        Me.colEnvelope3.Visible = True
        Me.colEnvelope3.VisibleIndex = 0
        Me.GridColumn30.Caption = "Label Name"
        Me.GridColumn30.FieldName = "LabelName"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 1
        Me.GridColumn31.Caption = "Misc Info"
        Me.GridColumn31.FieldName = "MiscInfo"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 2
        Me.GridColumn32.Caption = "Address"
        Me.GridColumn32.FieldName = "Address"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        Me.GridColumn33.Caption = "City"
        Me.GridColumn33.FieldName = "City"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 4
        Me.GridColumn34.Caption = "State"
        Me.GridColumn34.FieldName = "State"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 5
        Me.GridColumn41.Caption = "Zip"
        Me.GridColumn41.FieldName = "Zip"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 6
        Me.GridColumn42.Caption = "Country"
        Me.GridColumn42.FieldName = "Country"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 7
        Me.GridColumn43.Caption = "Phone1"
        Me.GridColumn43.FieldName = "Phone1"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 8
        Me.GridColumn44.Caption = "Phone2"
        Me.GridColumn44.FieldName = "Phone2"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 9
        Me.GridColumn45.Caption = "Phone1 Name"
        Me.GridColumn45.FieldName = "Phone1Name"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 10
        Me.GridColumn46.Caption = "Phone2 Name"
        Me.GridColumn46.FieldName = "Phone2Name"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 11
        Me.GridColumn47.Caption = "Salutation"
        Me.GridColumn47.FieldName = "Salutation"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 12
        Me.GridColumn48.Caption = "Email"
        Me.GridColumn48.FieldName = "Email"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 13
        Me.GridColumn49.Caption = "Giver Type"
        Me.GridColumn49.FieldName = "GiverType"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 14
        Me.GridColumn50.Caption = "Send Reports Via EMail"
        Me.GridColumn50.FieldName = "SendReportsViaEMail"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 15
        Me.GridColumn51.Caption = "Dont Print Label"
        Me.GridColumn51.FieldName = "DontPrintLabel"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 16
        Me.GridColumn52.Caption = "Dont Print Donation Rpt"
        Me.GridColumn52.FieldName = "DontPrintDonationRpt"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 17
        Me.GridColumn53.Caption = "Mail List1"
        Me.GridColumn53.FieldName = "MailList1"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 18
        Me.GridColumn54.Caption = "Mail List2"
        Me.GridColumn54.FieldName = "MailList2"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 19
        Me.GridColumn55.Caption = "Mail List3"
        Me.GridColumn55.FieldName = "MailList3"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 20
        Me.GridColumn56.Caption = "Mail List4"
        Me.GridColumn56.FieldName = "MailList4"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 21
        Me.colTitherNote1.Caption = "Tither Note"
        Me.colTitherNote1.FieldName = "TitherNote"
        Me.colTitherNote1.Name = "colTitherNote1"
        Me.colTitherNote1.Visible = True
        Me.colTitherNote1.VisibleIndex = 22
        Me.colAppendDt1.Caption = "Append Dt"
        Me.colAppendDt1.DisplayFormat.FormatString = "d"
        Me.colAppendDt1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAppendDt1.FieldName = "AppendDt"
        Me.colAppendDt1.Name = "colAppendDt1"
        Me.colAppendDt1.Visible = True
        Me.colAppendDt1.VisibleIndex = 23
        '
        'GridViewLabels
        '
        Me.GridViewLabels.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTitherID2, Me.colEnvelope2, Me.colLabelName2, Me.colMiscInfo2, Me.colAddress2, Me.colCity2, Me.colState2, Me.colZip2, Me.colCountry2, Me.colPhone12, Me.colPhone22, Me.colPhone1Name2, Me.colPhone2Name2, Me.colSalutation2, Me.colEmail2, Me.colGiverType2, Me.colSendReportsViaEMail2, Me.colDontPrintLabel2, Me.colDontPrintDonationRpt2, Me.colMailList12, Me.colMailList22, Me.colMailList32, Me.colMailList42, Me.colTitherNote2, Me.colAppendDt2})
        Me.GridViewLabels.GridControl = Me.GridControl1
        Me.GridViewLabels.Name = "GridViewLabels"
        Me.GridViewLabels.OptionsView.ColumnAutoWidth = False
        Me.GridViewLabels.OptionsView.ShowAutoFilterRow = True
        Me.colTitherID2.Caption = "Tither ID"
        Me.colTitherID2.FieldName = "TitherID"
        Me.colTitherID2.Name = "colTitherID2"
        Me.colEnvelope2.Caption = "Envelope"
        Me.colEnvelope2.FieldName = "Envelope"
        Me.colEnvelope2.Name = "colEnvelope2"
        Me.colEnvelope2.Visible = True
        Me.colEnvelope2.VisibleIndex = 0
        Me.colLabelName2.Caption = "Label Name"
        Me.colLabelName2.FieldName = "LabelName"
        Me.colLabelName2.Name = "colLabelName2"
        Me.colLabelName2.Visible = True
        Me.colLabelName2.VisibleIndex = 1
        Me.colMiscInfo2.Caption = "Misc Info"
        Me.colMiscInfo2.FieldName = "MiscInfo"
        Me.colMiscInfo2.Name = "colMiscInfo2"
        Me.colMiscInfo2.Visible = True
        Me.colMiscInfo2.VisibleIndex = 2
        Me.colAddress2.Caption = "Address"
        Me.colAddress2.FieldName = "Address"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.Visible = True
        Me.colAddress2.VisibleIndex = 3
        Me.colCity2.Caption = "City"
        Me.colCity2.FieldName = "City"
        Me.colCity2.Name = "colCity2"
        Me.colCity2.Visible = True
        Me.colCity2.VisibleIndex = 4
        Me.colState2.Caption = "State"
        Me.colState2.FieldName = "State"
        Me.colState2.Name = "colState2"
        Me.colState2.Visible = True
        Me.colState2.VisibleIndex = 5
        Me.colZip2.Caption = "Zip"
        Me.colZip2.FieldName = "Zip"
        Me.colZip2.Name = "colZip2"
        Me.colZip2.Visible = True
        Me.colZip2.VisibleIndex = 6
        Me.colCountry2.Caption = "Country"
        Me.colCountry2.FieldName = "Country"
        Me.colCountry2.Name = "colCountry2"
        Me.colCountry2.Visible = True
        Me.colCountry2.VisibleIndex = 7
        Me.colPhone12.Caption = "Phone1"
        Me.colPhone12.FieldName = "Phone1"
        Me.colPhone12.Name = "colPhone12"
        Me.colPhone12.Visible = True
        Me.colPhone12.VisibleIndex = 8
        Me.colPhone22.Caption = "Phone2"
        Me.colPhone22.FieldName = "Phone2"
        Me.colPhone22.Name = "colPhone22"
        Me.colPhone22.Visible = True
        Me.colPhone22.VisibleIndex = 9
        Me.colPhone1Name2.Caption = "Phone1 Name"
        Me.colPhone1Name2.FieldName = "Phone1Name"
        Me.colPhone1Name2.Name = "colPhone1Name2"
        Me.colPhone1Name2.Visible = True
        Me.colPhone1Name2.VisibleIndex = 10
        Me.colPhone2Name2.Caption = "Phone2 Name"
        Me.colPhone2Name2.FieldName = "Phone2Name"
        Me.colPhone2Name2.Name = "colPhone2Name2"
        Me.colPhone2Name2.Visible = True
        Me.colPhone2Name2.VisibleIndex = 11
        Me.colSalutation2.Caption = "Salutation"
        Me.colSalutation2.FieldName = "Salutation"
        Me.colSalutation2.Name = "colSalutation2"
        Me.colSalutation2.Visible = True
        Me.colSalutation2.VisibleIndex = 12
        Me.colEmail2.Caption = "Email"
        Me.colEmail2.FieldName = "Email"
        Me.colEmail2.Name = "colEmail2"
        Me.colEmail2.Visible = True
        Me.colEmail2.VisibleIndex = 13
        Me.colGiverType2.Caption = "Giver Type"
        Me.colGiverType2.FieldName = "GiverType"
        Me.colGiverType2.Name = "colGiverType2"
        Me.colGiverType2.Visible = True
        Me.colGiverType2.VisibleIndex = 14
        Me.colSendReportsViaEMail2.Caption = "Send Reports Via EMail"
        Me.colSendReportsViaEMail2.FieldName = "SendReportsViaEMail"
        Me.colSendReportsViaEMail2.Name = "colSendReportsViaEMail2"
        Me.colSendReportsViaEMail2.Visible = True
        Me.colSendReportsViaEMail2.VisibleIndex = 15
        Me.colDontPrintLabel2.Caption = "Dont Print Label"
        Me.colDontPrintLabel2.FieldName = "DontPrintLabel"
        Me.colDontPrintLabel2.Name = "colDontPrintLabel2"
        Me.colDontPrintLabel2.Visible = True
        Me.colDontPrintLabel2.VisibleIndex = 16
        Me.colDontPrintDonationRpt2.Caption = "Dont Print Donation Rpt"
        Me.colDontPrintDonationRpt2.FieldName = "DontPrintDonationRpt"
        Me.colDontPrintDonationRpt2.Name = "colDontPrintDonationRpt2"
        Me.colDontPrintDonationRpt2.Visible = True
        Me.colDontPrintDonationRpt2.VisibleIndex = 17
        Me.colMailList12.Caption = "Mail List1"
        Me.colMailList12.FieldName = "MailList1"
        Me.colMailList12.Name = "colMailList12"
        Me.colMailList12.Visible = True
        Me.colMailList12.VisibleIndex = 18
        Me.colMailList22.Caption = "Mail List2"
        Me.colMailList22.FieldName = "MailList2"
        Me.colMailList22.Name = "colMailList22"
        Me.colMailList22.Visible = True
        Me.colMailList22.VisibleIndex = 19
        Me.colMailList32.Caption = "Mail List3"
        Me.colMailList32.FieldName = "MailList3"
        Me.colMailList32.Name = "colMailList32"
        Me.colMailList32.Visible = True
        Me.colMailList32.VisibleIndex = 20
        Me.colMailList42.Caption = "Mail List4"
        Me.colMailList42.FieldName = "MailList4"
        Me.colMailList42.Name = "colMailList42"
        Me.colMailList42.Visible = True
        Me.colMailList42.VisibleIndex = 21
        Me.colTitherNote2.Caption = "Tither Note"
        Me.colTitherNote2.FieldName = "TitherNote"
        Me.colTitherNote2.Name = "colTitherNote2"
        Me.colTitherNote2.Visible = True
        Me.colTitherNote2.VisibleIndex = 22
        Me.colAppendDt2.Caption = "Append Dt"
        Me.colAppendDt2.DisplayFormat.FormatString = "d"
        Me.colAppendDt2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAppendDt2.FieldName = "AppendDt"
        Me.colAppendDt2.Name = "colAppendDt2"
        Me.colAppendDt2.Visible = True
        Me.colAppendDt2.VisibleIndex = 23
        '
        'GridViewActDetail
        '
        Me.GridViewActDetail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn8, Me.GridColumn9, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.colTitherNote3, Me.colAppendDt3, Me.GridColumn28, Me.NonDeductAmt9, Me.CashAmt, Me.GridColumn29, Me.colTitherID3, Me.GridColumn35, Me.GridColumn36, Me.colTithesNote1, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn59})
        Me.GridViewActDetail.GridControl = Me.GridControl1
        Me.GridViewActDetail.Name = "GridViewActDetail"
        Me.GridViewActDetail.OptionsView.ColumnAutoWidth = False
        Me.GridViewActDetail.OptionsView.ShowAutoFilterRow = True
        Me.GridColumn1.Caption = "Envelope"
        Me.GridColumn1.FieldName = "Envelope"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Label Name"
        Me.GridColumn2.FieldName = "LabelName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn3.Caption = "Misc Info"
        Me.GridColumn3.FieldName = "MiscInfo"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn4.Caption = "Address"
        Me.GridColumn4.FieldName = "Address"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn5.Caption = "City"
        Me.GridColumn5.FieldName = "City"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn8.Caption = "State"
        Me.GridColumn8.FieldName = "State"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn9.Caption = "Zip"
        Me.GridColumn9.FieldName = "Zip"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn12.Caption = "Country"
        Me.GridColumn12.FieldName = "Country"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        Me.GridColumn13.Caption = "Phone1"
        Me.GridColumn13.FieldName = "Phone1"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        Me.GridColumn14.Caption = "Phone2"
        Me.GridColumn14.FieldName = "Phone2"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 9
        Me.GridColumn15.Caption = "Phone1 Name"
        Me.GridColumn15.FieldName = "Phone1Name"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 10
        Me.GridColumn16.Caption = "Phone2 Name"
        Me.GridColumn16.FieldName = "Phone2Name"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 11
        Me.GridColumn17.Caption = "Salutation"
        Me.GridColumn17.FieldName = "Salutation"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 12
        Me.GridColumn18.Caption = "Email"
        Me.GridColumn18.FieldName = "Email"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 13
        Me.GridColumn19.Caption = "Giver Type"
        Me.GridColumn19.FieldName = "GiverType"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        Me.GridColumn20.Caption = "Send Reports Via EMail"
        Me.GridColumn20.FieldName = "SendReportsViaEMail"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 15
        Me.GridColumn21.Caption = "Dont Print Label"
        Me.GridColumn21.FieldName = "DontPrintLabel"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 16
        Me.GridColumn22.Caption = "Dont Print Donation Rpt"
        Me.GridColumn22.FieldName = "DontPrintDonationRpt"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 17
        Me.GridColumn23.Caption = "Mail List1"
        Me.GridColumn23.FieldName = "MailList1"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 18
        Me.GridColumn24.Caption = "Mail List2"
        Me.GridColumn24.FieldName = "MailList2"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 19
        Me.GridColumn25.Caption = "Mail List3"
        Me.GridColumn25.FieldName = "MailList3"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 20
        Me.GridColumn26.Caption = "Mail List4"
        Me.GridColumn26.FieldName = "MailList4"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 21
        Me.colTitherNote3.Caption = "Tither Note"
        Me.colTitherNote3.FieldName = "TitherNote"
        Me.colTitherNote3.Name = "colTitherNote3"
        Me.colTitherNote3.Visible = True
        Me.colTitherNote3.VisibleIndex = 22
        Me.colAppendDt3.Caption = "Append Dt"
        Me.colAppendDt3.DisplayFormat.FormatString = "d"
        Me.colAppendDt3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAppendDt3.FieldName = "AppendDt"
        Me.colAppendDt3.Name = "colAppendDt3"
        Me.colAppendDt3.Visible = True
        Me.colAppendDt3.VisibleIndex = 23
        Me.GridColumn28.Caption = "Tithe Amt"
        Me.GridColumn28.DisplayFormat.FormatString = "c2"
        Me.GridColumn28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn28.FieldName = "TitheAmt"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 24
        Me.NonDeductAmt9.Caption = "Non Deduct Amt"
        Me.NonDeductAmt9.DisplayFormat.FormatString = "c2"
        Me.NonDeductAmt9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductAmt9.FieldName = "NonDeductAmt"
        Me.NonDeductAmt9.Name = "NonDeductAmt9"
        Me.NonDeductAmt9.Visible = True
        Me.NonDeductAmt9.VisibleIndex = 25
        Me.CashAmt.Caption = "Cash Amt"
        Me.CashAmt.DisplayFormat.FormatString = "c2"
        Me.CashAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CashAmt.FieldName = "CashAmt"
        Me.CashAmt.Name = "CashAmt"
        Me.CashAmt.Visible = True
        Me.CashAmt.VisibleIndex = 26
        Me.GridColumn29.Caption = "Pledge Amt"
        Me.GridColumn29.DisplayFormat.FormatString = "c2"
        Me.GridColumn29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn29.FieldName = "PledgeAmt"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 27
        Me.colTitherID3.Caption = "Tither ID"
        Me.colTitherID3.FieldName = "TitherID"
        Me.colTitherID3.Name = "colTitherID3"
        Me.GridColumn35.Caption = "The Date"
        Me.GridColumn35.DisplayFormat.FormatString = "d"
        Me.GridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn35.FieldName = "TheDate"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 28
        Me.GridColumn36.Caption = "Check Num"
        Me.GridColumn36.FieldName = "CheckNum"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 29
        Me.colTithesNote1.Caption = "Tithes Note"
        Me.colTithesNote1.FieldName = "TithesNote"
        Me.colTithesNote1.Name = "colTithesNote1"
        Me.colTithesNote1.Visible = True
        Me.colTithesNote1.VisibleIndex = 30
        Me.GridColumn38.Caption = "Account Name"
        Me.GridColumn38.FieldName = "AccountName"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 31
        Me.GridColumn39.Caption = "Account Type"
        Me.GridColumn39.FieldName = "AccountType"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 32
        Me.GridColumn40.Caption = "Account Note"
        Me.GridColumn40.FieldName = "AccountNote"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 33
        Me.GridColumn59.Caption = "Account Num"
        Me.GridColumn59.FieldName = "AccountNum"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 34
        '
        'GridViewTopGivers
        '
        Me.GridViewTopGivers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTitherID4, Me.colEnvelope1, Me.colLabelName1, Me.colMiscInfo1, Me.colAddress1, Me.colCity1, Me.colState1, Me.colZip1, Me.colCountry1, Me.colPhone11, Me.colPhone21, Me.colPhone1Name1, Me.colPhone2Name1, Me.colSalutation1, Me.colEmail1, Me.colGiverType1, Me.colSendReportsViaEMail1, Me.colDontPrintLabel1, Me.colDontPrintDonationRpt1, Me.colMailList11, Me.colMailList21, Me.colMailList31, Me.colMailList41, Me.colTitherNote4, Me.colAppendDt4, Me.GridColumn58, Me.GridColumn60, Me.NonDeductAmtTot, Me.GridColumn144, Me.colNonDeductAmtCnt1, Me.GridColumn145, Me.GridColumn146, Me.GridColumn147})
        Me.GridViewTopGivers.GridControl = Me.GridControl1
        Me.GridViewTopGivers.Name = "GridViewTopGivers"
        Me.GridViewTopGivers.OptionsView.ColumnAutoWidth = False
        Me.GridViewTopGivers.OptionsView.ShowAutoFilterRow = True
        Me.colTitherID4.Caption = "Tither ID"
        Me.colTitherID4.FieldName = "TitherID"
        Me.colTitherID4.Name = "colTitherID4"
        Me.colEnvelope1.Caption = "Envelope"
        Me.colEnvelope1.FieldName = "Envelope"
        Me.colEnvelope1.Name = "colEnvelope1"
        Me.colEnvelope1.Visible = True
        Me.colEnvelope1.VisibleIndex = 0
        Me.colLabelName1.Caption = "Label Name"
        Me.colLabelName1.FieldName = "LabelName"
        Me.colLabelName1.Name = "colLabelName1"
        Me.colLabelName1.Visible = True
        Me.colLabelName1.VisibleIndex = 1
        Me.colMiscInfo1.Caption = "Misc Info"
        Me.colMiscInfo1.FieldName = "MiscInfo"
        Me.colMiscInfo1.Name = "colMiscInfo1"
        Me.colMiscInfo1.Visible = True
        Me.colMiscInfo1.VisibleIndex = 2
        Me.colAddress1.Caption = "Address"
        Me.colAddress1.FieldName = "Address"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.Visible = True
        Me.colAddress1.VisibleIndex = 3
        Me.colCity1.Caption = "City"
        Me.colCity1.FieldName = "City"
        Me.colCity1.Name = "colCity1"
        Me.colCity1.Visible = True
        Me.colCity1.VisibleIndex = 4
        Me.colState1.Caption = "State"
        Me.colState1.FieldName = "State"
        Me.colState1.Name = "colState1"
        Me.colState1.Visible = True
        Me.colState1.VisibleIndex = 5
        Me.colZip1.Caption = "Zip"
        Me.colZip1.FieldName = "Zip"
        Me.colZip1.Name = "colZip1"
        Me.colZip1.Visible = True
        Me.colZip1.VisibleIndex = 6
        Me.colCountry1.Caption = "Country"
        Me.colCountry1.FieldName = "Country"
        Me.colCountry1.Name = "colCountry1"
        Me.colCountry1.Visible = True
        Me.colCountry1.VisibleIndex = 7
        Me.colPhone11.Caption = "Phone1"
        Me.colPhone11.FieldName = "Phone1"
        Me.colPhone11.Name = "colPhone11"
        Me.colPhone11.Visible = True
        Me.colPhone11.VisibleIndex = 8
        Me.colPhone21.Caption = "Phone2"
        Me.colPhone21.FieldName = "Phone2"
        Me.colPhone21.Name = "colPhone21"
        Me.colPhone21.Visible = True
        Me.colPhone21.VisibleIndex = 9
        Me.colPhone1Name1.Caption = "Phone1 Name"
        Me.colPhone1Name1.FieldName = "Phone1Name"
        Me.colPhone1Name1.Name = "colPhone1Name1"
        Me.colPhone1Name1.Visible = True
        Me.colPhone1Name1.VisibleIndex = 10
        Me.colPhone2Name1.Caption = "Phone2 Name"
        Me.colPhone2Name1.FieldName = "Phone2Name"
        Me.colPhone2Name1.Name = "colPhone2Name1"
        Me.colPhone2Name1.Visible = True
        Me.colPhone2Name1.VisibleIndex = 11
        Me.colSalutation1.Caption = "Salutation"
        Me.colSalutation1.FieldName = "Salutation"
        Me.colSalutation1.Name = "colSalutation1"
        Me.colSalutation1.Visible = True
        Me.colSalutation1.VisibleIndex = 12
        Me.colEmail1.Caption = "Email"
        Me.colEmail1.FieldName = "Email"
        Me.colEmail1.Name = "colEmail1"
        Me.colEmail1.Visible = True
        Me.colEmail1.VisibleIndex = 13
        Me.colGiverType1.Caption = "Giver Type"
        Me.colGiverType1.FieldName = "GiverType"
        Me.colGiverType1.Name = "colGiverType1"
        Me.colGiverType1.Visible = True
        Me.colGiverType1.VisibleIndex = 14
        Me.colSendReportsViaEMail1.Caption = "Send Reports Via EMail"
        Me.colSendReportsViaEMail1.FieldName = "SendReportsViaEMail"
        Me.colSendReportsViaEMail1.Name = "colSendReportsViaEMail1"
        Me.colSendReportsViaEMail1.Visible = True
        Me.colSendReportsViaEMail1.VisibleIndex = 15
        Me.colDontPrintLabel1.Caption = "Dont Print Label"
        Me.colDontPrintLabel1.FieldName = "DontPrintLabel"
        Me.colDontPrintLabel1.Name = "colDontPrintLabel1"
        Me.colDontPrintLabel1.Visible = True
        Me.colDontPrintLabel1.VisibleIndex = 16
        Me.colDontPrintDonationRpt1.Caption = "Dont Print Donation Rpt"
        Me.colDontPrintDonationRpt1.FieldName = "DontPrintDonationRpt"
        Me.colDontPrintDonationRpt1.Name = "colDontPrintDonationRpt1"
        Me.colDontPrintDonationRpt1.Visible = True
        Me.colDontPrintDonationRpt1.VisibleIndex = 17
        Me.colMailList11.Caption = "Mail List1"
        Me.colMailList11.FieldName = "MailList1"
        Me.colMailList11.Name = "colMailList11"
        Me.colMailList11.Visible = True
        Me.colMailList11.VisibleIndex = 18
        Me.colMailList21.Caption = "Mail List2"
        Me.colMailList21.FieldName = "MailList2"
        Me.colMailList21.Name = "colMailList21"
        Me.colMailList21.Visible = True
        Me.colMailList21.VisibleIndex = 19
        Me.colMailList31.Caption = "Mail List3"
        Me.colMailList31.FieldName = "MailList3"
        Me.colMailList31.Name = "colMailList31"
        Me.colMailList31.Visible = True
        Me.colMailList31.VisibleIndex = 20
        Me.colMailList41.Caption = "Mail List4"
        Me.colMailList41.FieldName = "MailList4"
        Me.colMailList41.Name = "colMailList41"
        Me.colMailList41.Visible = True
        Me.colMailList41.VisibleIndex = 21
        Me.colTitherNote4.Caption = "Tither Note"
        Me.colTitherNote4.FieldName = "TitherNote"
        Me.colTitherNote4.Name = "colTitherNote4"
        Me.colTitherNote4.Visible = True
        Me.colTitherNote4.VisibleIndex = 22
        Me.colAppendDt4.Caption = "Append Dt"
        Me.colAppendDt4.DisplayFormat.FormatString = "d"
        Me.colAppendDt4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAppendDt4.FieldName = "AppendDt"
        Me.colAppendDt4.Name = "colAppendDt4"
        Me.colAppendDt4.Visible = True
        Me.colAppendDt4.VisibleIndex = 23
        Me.GridColumn58.Caption = "Pledge Amt Tot"
        Me.GridColumn58.DisplayFormat.FormatString = "c2"
        Me.GridColumn58.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn58.FieldName = "PledgeAmtTot"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 24
        Me.GridColumn60.Caption = "Tithe Amt Tot"
        Me.GridColumn60.DisplayFormat.FormatString = "c2"
        Me.GridColumn60.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn60.FieldName = "TitheAmtTot"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 25
        Me.NonDeductAmtTot.Caption = "Non Deduct Amt Tot"
        Me.NonDeductAmtTot.DisplayFormat.FormatString = "c2"
        Me.NonDeductAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductAmtTot.FieldName = "NonDeductAmtTot"
        Me.NonDeductAmtTot.Name = "NonDeductAmtTot"
        Me.NonDeductAmtTot.Visible = True
        Me.NonDeductAmtTot.VisibleIndex = 26
        Me.GridColumn144.Caption = "Tithe Amt Cnt"
        Me.GridColumn144.FieldName = "TitheAmtCnt"
        Me.GridColumn144.Name = "GridColumn144"
        Me.GridColumn144.Visible = True
        Me.GridColumn144.VisibleIndex = 27
        Me.colNonDeductAmtCnt1.Caption = "Non Deduct Amt Cnt"
        Me.colNonDeductAmtCnt1.FieldName = "NonDeductAmtCnt"
        Me.colNonDeductAmtCnt1.Name = "colNonDeductAmtCnt1"
        Me.colNonDeductAmtCnt1.Visible = True
        Me.colNonDeductAmtCnt1.VisibleIndex = 28
        Me.GridColumn145.Caption = "Pledge Amt Cnt"
        Me.GridColumn145.FieldName = "PledgeAmtCnt"
        Me.GridColumn145.Name = "GridColumn145"
        Me.GridColumn145.Visible = True
        Me.GridColumn145.VisibleIndex = 29
        Me.GridColumn146.Caption = "First Entry"
        Me.GridColumn146.DisplayFormat.FormatString = "d"
        Me.GridColumn146.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn146.FieldName = "FirstEntry"
        Me.GridColumn146.Name = "GridColumn146"
        Me.GridColumn146.Visible = True
        Me.GridColumn146.VisibleIndex = 30
        Me.GridColumn147.Caption = "Last Entry"
        Me.GridColumn147.DisplayFormat.FormatString = "d"
        Me.GridColumn147.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn147.FieldName = "LastEntry"
        Me.GridColumn147.Name = "GridColumn147"
        Me.GridColumn147.Visible = True
        Me.GridColumn147.VisibleIndex = 31
        '
        'GridViewTopGiversAct
        '
        Me.GridViewTopGiversAct.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.colAccountNum2, Me.colAccountName2, Me.colAccountType2, Me.colAccountNote2, Me.GridColumn37, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.AppendDt5, Me.GridColumn85, Me.GridColumn148, Me.NonDeductAmtTot1, Me.GridColumn149})
        Me.GridViewTopGiversAct.GridControl = Me.GridControl1
        Me.GridViewTopGiversAct.Name = "GridViewTopGiversAct"
        Me.GridViewTopGiversAct.OptionsView.ColumnAutoWidth = False
        Me.GridViewTopGiversAct.OptionsView.ShowAutoFilterRow = True
        Me.GridColumn27.Caption = "Account ID"
        Me.GridColumn27.FieldName = "AccountID"
        Me.GridColumn27.Name = "GridColumn27"
        Me.colAccountNum2.Caption = "Account Num"
        Me.colAccountNum2.FieldName = "AccountNum"
        Me.colAccountNum2.Name = "colAccountNum2"
        Me.colAccountNum2.Visible = True
        Me.colAccountNum2.VisibleIndex = 0
        Me.colAccountName2.Caption = "Account Name"
        Me.colAccountName2.FieldName = "AccountName"
        Me.colAccountName2.Name = "colAccountName2"
        Me.colAccountName2.Visible = True
        Me.colAccountName2.VisibleIndex = 1
        Me.colAccountType2.Caption = "Account Type"
        Me.colAccountType2.FieldName = "AccountType"
        Me.colAccountType2.Name = "colAccountType2"
        Me.colAccountType2.Visible = True
        Me.colAccountType2.VisibleIndex = 2
        Me.colAccountNote2.Caption = "Account Note"
        Me.colAccountNote2.FieldName = "AccountNote"
        Me.colAccountNote2.Name = "colAccountNote2"
        Me.colAccountNote2.Visible = True
        Me.colAccountNote2.VisibleIndex = 3
        Me.GridColumn37.Caption = "Tither ID"
        Me.GridColumn37.FieldName = "TitherID"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn62.Caption = "Envelope"
        Me.GridColumn62.FieldName = "Envelope"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 4
        Me.GridColumn63.Caption = "Label Name"
        Me.GridColumn63.FieldName = "LabelName"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 5
        Me.GridColumn64.Caption = "Misc Info"
        Me.GridColumn64.FieldName = "MiscInfo"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 6
        Me.GridColumn65.Caption = "Address"
        Me.GridColumn65.FieldName = "Address"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 7
        Me.GridColumn66.Caption = "City"
        Me.GridColumn66.FieldName = "City"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 8
        Me.GridColumn67.Caption = "State"
        Me.GridColumn67.FieldName = "State"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 9
        Me.GridColumn68.Caption = "Zip"
        Me.GridColumn68.FieldName = "Zip"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 10
        Me.GridColumn69.Caption = "Country"
        Me.GridColumn69.FieldName = "Country"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 11
        Me.GridColumn70.Caption = "Phone1"
        Me.GridColumn70.FieldName = "Phone1"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 12
        Me.GridColumn71.Caption = "Phone2"
        Me.GridColumn71.FieldName = "Phone2"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 13
        Me.GridColumn72.Caption = "Phone1 Name"
        Me.GridColumn72.FieldName = "Phone1Name"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 14
        Me.GridColumn73.Caption = "Phone2 Name"
        Me.GridColumn73.FieldName = "Phone2Name"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 15
        Me.GridColumn74.Caption = "Salutation"
        Me.GridColumn74.FieldName = "Salutation"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 16
        Me.GridColumn75.Caption = "Email"
        Me.GridColumn75.FieldName = "Email"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 17
        Me.GridColumn76.Caption = "Giver Type"
        Me.GridColumn76.FieldName = "GiverType"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 18
        Me.GridColumn77.Caption = "Send Reports Via EMail"
        Me.GridColumn77.FieldName = "SendReportsViaEMail"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 19
        Me.GridColumn78.Caption = "Dont Print Label"
        Me.GridColumn78.FieldName = "DontPrintLabel"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 20
        Me.GridColumn79.Caption = "Dont Print Donation Rpt"
        Me.GridColumn79.FieldName = "DontPrintDonationRpt"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 21
        Me.GridColumn80.Caption = "Mail List1"
        Me.GridColumn80.FieldName = "MailList1"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 22
        Me.GridColumn81.Caption = "Mail List2"
        Me.GridColumn81.FieldName = "MailList2"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 23
        Me.GridColumn82.Caption = "Mail List3"
        Me.GridColumn82.FieldName = "MailList3"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 24
        Me.GridColumn83.Caption = "Mail List4"
        Me.GridColumn83.FieldName = "MailList4"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.Visible = True
        Me.GridColumn83.VisibleIndex = 25
        Me.GridColumn84.Caption = "Tither Note"
        Me.GridColumn84.FieldName = "TitherNote"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 26
        Me.AppendDt5.Caption = "Append Dt"
        Me.AppendDt5.DisplayFormat.FormatString = "d"
        Me.AppendDt5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.AppendDt5.FieldName = "AppendDt"
        Me.AppendDt5.Name = "AppendDt5"
        Me.AppendDt5.Visible = True
        Me.AppendDt5.VisibleIndex = 27
        Me.GridColumn85.Caption = "Pledge Amt Tot"
        Me.GridColumn85.DisplayFormat.FormatString = "c2"
        Me.GridColumn85.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn85.FieldName = "PledgeAmtTot"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.Visible = True
        Me.GridColumn85.VisibleIndex = 28
        Me.GridColumn148.Caption = "Tithe Amt Tot"
        Me.GridColumn148.DisplayFormat.FormatString = "c2"
        Me.GridColumn148.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn148.FieldName = "TitheAmtTot"
        Me.GridColumn148.Name = "GridColumn148"
        Me.GridColumn148.Visible = True
        Me.GridColumn148.VisibleIndex = 29
        Me.NonDeductAmtTot1.Caption = "Non Deduct Amt Tot"
        Me.NonDeductAmtTot1.DisplayFormat.FormatString = "c2"
        Me.NonDeductAmtTot1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductAmtTot1.FieldName = "NonDeductAmtTot"
        Me.NonDeductAmtTot1.Name = "NonDeductAmtTot1"
        Me.NonDeductAmtTot1.Visible = True
        Me.NonDeductAmtTot1.VisibleIndex = 30
        Me.GridColumn149.Caption = "Pledge Tithe Bal"
        Me.GridColumn149.DisplayFormat.FormatString = "c2"
        Me.GridColumn149.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn149.FieldName = "PledgeTitheBal"
        Me.GridColumn149.Name = "GridColumn149"
        Me.GridColumn149.Visible = True
        Me.GridColumn149.VisibleIndex = 31
        '
        'GridViewTotalsByMonth
        '
        Me.GridViewTotalsByMonth.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn86, Me.GridColumn87, Me.GridColumn88, Me.GridColumn89, Me.GridColumn90, Me.GridColumn91, Me.GridColumn92, Me.GridColumn93, Me.GridColumn94, Me.GridColumn95, Me.GridColumn96, Me.GridColumn97, Me.GridColumn98, Me.GridColumn99, Me.GridColumn100, Me.GridColumn101, Me.GridColumn102, Me.GridColumn103, Me.GridColumn104, Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn118, Me.colTitherNote5, Me.AppendDt6, Me.GridColumn150, Me.GridColumn151, Me.colNonDeductAmtTot2, Me.GridColumn152, Me.GridColumn153, Me.GridColumn136})
        Me.GridViewTotalsByMonth.GridControl = Me.GridControl1
        Me.GridViewTotalsByMonth.Name = "GridViewTotalsByMonth"
        Me.GridViewTotalsByMonth.OptionsView.ColumnAutoWidth = False
        Me.GridViewTotalsByMonth.OptionsView.ShowAutoFilterRow = True
        Me.GridColumn86.Caption = "Tither ID"
        Me.GridColumn86.FieldName = "TitherID"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn87.Caption = "Envelope"
        Me.GridColumn87.FieldName = "Envelope"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.Visible = True
        Me.GridColumn87.VisibleIndex = 0
        Me.GridColumn88.Caption = "Label Name"
        Me.GridColumn88.FieldName = "LabelName"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.Visible = True
        Me.GridColumn88.VisibleIndex = 1
        Me.GridColumn89.Caption = "Misc Info"
        Me.GridColumn89.FieldName = "MiscInfo"
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.Visible = True
        Me.GridColumn89.VisibleIndex = 2
        Me.GridColumn90.Caption = "Address"
        Me.GridColumn90.FieldName = "Address"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.Visible = True
        Me.GridColumn90.VisibleIndex = 3
        Me.GridColumn91.Caption = "City"
        Me.GridColumn91.FieldName = "City"
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.Visible = True
        Me.GridColumn91.VisibleIndex = 4
        Me.GridColumn92.Caption = "State"
        Me.GridColumn92.FieldName = "State"
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.Visible = True
        Me.GridColumn92.VisibleIndex = 5
        Me.GridColumn93.Caption = "Zip"
        Me.GridColumn93.FieldName = "Zip"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.Visible = True
        Me.GridColumn93.VisibleIndex = 6
        Me.GridColumn94.Caption = "Country"
        Me.GridColumn94.FieldName = "Country"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.Visible = True
        Me.GridColumn94.VisibleIndex = 7
        Me.GridColumn95.Caption = "Phone1"
        Me.GridColumn95.FieldName = "Phone1"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.Visible = True
        Me.GridColumn95.VisibleIndex = 8
        Me.GridColumn96.Caption = "Phone2"
        Me.GridColumn96.FieldName = "Phone2"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.Visible = True
        Me.GridColumn96.VisibleIndex = 9
        Me.GridColumn97.Caption = "Phone1 Name"
        Me.GridColumn97.FieldName = "Phone1Name"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.Visible = True
        Me.GridColumn97.VisibleIndex = 10
        Me.GridColumn98.Caption = "Phone2 Name"
        Me.GridColumn98.FieldName = "Phone2Name"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.Visible = True
        Me.GridColumn98.VisibleIndex = 11
        Me.GridColumn99.Caption = "Salutation"
        Me.GridColumn99.FieldName = "Salutation"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.Visible = True
        Me.GridColumn99.VisibleIndex = 12
        Me.GridColumn100.Caption = "Email"
        Me.GridColumn100.FieldName = "Email"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.Visible = True
        Me.GridColumn100.VisibleIndex = 13
        Me.GridColumn101.Caption = "Giver Type"
        Me.GridColumn101.FieldName = "GiverType"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.Visible = True
        Me.GridColumn101.VisibleIndex = 14
        Me.GridColumn102.Caption = "Send Reports Via EMail"
        Me.GridColumn102.FieldName = "SendReportsViaEMail"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.Visible = True
        Me.GridColumn102.VisibleIndex = 15
        Me.GridColumn103.Caption = "Dont Print Label"
        Me.GridColumn103.FieldName = "DontPrintLabel"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.Visible = True
        Me.GridColumn103.VisibleIndex = 16
        Me.GridColumn104.Caption = "Dont Print Donation Rpt"
        Me.GridColumn104.FieldName = "DontPrintDonationRpt"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.Visible = True
        Me.GridColumn104.VisibleIndex = 17
        Me.GridColumn105.Caption = "Mail List1"
        Me.GridColumn105.FieldName = "MailList1"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.Visible = True
        Me.GridColumn105.VisibleIndex = 18
        Me.GridColumn106.Caption = "Mail List2"
        Me.GridColumn106.FieldName = "MailList2"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.Visible = True
        Me.GridColumn106.VisibleIndex = 19
        Me.GridColumn107.Caption = "Mail List3"
        Me.GridColumn107.FieldName = "MailList3"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.Visible = True
        Me.GridColumn107.VisibleIndex = 20
        Me.GridColumn118.Caption = "Mail List4"
        Me.GridColumn118.FieldName = "MailList4"
        Me.GridColumn118.Name = "GridColumn118"
        Me.GridColumn118.Visible = True
        Me.GridColumn118.VisibleIndex = 21
        Me.colTitherNote5.Caption = "Tither Note"
        Me.colTitherNote5.FieldName = "TitherNote"
        Me.colTitherNote5.Name = "colTitherNote5"
        Me.colTitherNote5.Visible = True
        Me.colTitherNote5.VisibleIndex = 22
        Me.AppendDt6.Caption = "Append Dt"
        Me.AppendDt6.DisplayFormat.FormatString = "d"
        Me.AppendDt6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.AppendDt6.FieldName = "AppendDt"
        Me.AppendDt6.Name = "AppendDt6"
        Me.AppendDt6.Visible = True
        Me.AppendDt6.VisibleIndex = 23
        Me.GridColumn150.Caption = "Pledge Amt Tot"
        Me.GridColumn150.DisplayFormat.FormatString = "c2"
        Me.GridColumn150.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn150.FieldName = "PledgeAmtTot"
        Me.GridColumn150.Name = "GridColumn150"
        Me.GridColumn150.Visible = True
        Me.GridColumn150.VisibleIndex = 24
        Me.GridColumn151.Caption = "Tithe Amt Tot"
        Me.GridColumn151.DisplayFormat.FormatString = "c2"
        Me.GridColumn151.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn151.FieldName = "TitheAmtTot"
        Me.GridColumn151.Name = "GridColumn151"
        Me.GridColumn151.Visible = True
        Me.GridColumn151.VisibleIndex = 25
        Me.colNonDeductAmtTot2.Caption = "Non Deduct Amt Tot"
        Me.colNonDeductAmtTot2.DisplayFormat.FormatString = "c2"
        Me.colNonDeductAmtTot2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNonDeductAmtTot2.FieldName = "NonDeductAmtTot"
        Me.colNonDeductAmtTot2.Name = "colNonDeductAmtTot2"
        Me.colNonDeductAmtTot2.Visible = True
        Me.colNonDeductAmtTot2.VisibleIndex = 26
        Me.GridColumn152.Caption = "Pledge Tithe Bal"
        Me.GridColumn152.DisplayFormat.FormatString = "c2"
        Me.GridColumn152.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn152.FieldName = "PledgeTitheBal"
        Me.GridColumn152.Name = "GridColumn152"
        Me.GridColumn152.Visible = True
        Me.GridColumn152.VisibleIndex = 27
        Me.GridColumn153.Caption = "The Year"
        Me.GridColumn153.FieldName = "TheYear"
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.Visible = True
        Me.GridColumn153.VisibleIndex = 28
        Me.GridColumn136.Caption = "The Month"
        Me.GridColumn136.FieldName = "TheMonth"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.Visible = True
        Me.GridColumn136.VisibleIndex = 29
        '
        'GridViewTotalsByMonthAct
        '
        Me.GridViewTotalsByMonthAct.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn109, Me.colAccountNum3, Me.colAccountName3, Me.colAccountType3, Me.colAccountNote3, Me.GridColumn110, Me.GridColumn111, Me.GridColumn112, Me.GridColumn113, Me.GridColumn114, Me.GridColumn115, Me.GridColumn116, Me.GridColumn117, Me.GridColumn119, Me.GridColumn120, Me.GridColumn121, Me.GridColumn122, Me.GridColumn123, Me.GridColumn124, Me.GridColumn125, Me.GridColumn126, Me.GridColumn127, Me.GridColumn128, Me.GridColumn129, Me.GridColumn130, Me.GridColumn131, Me.GridColumn132, Me.GridColumn133, Me.GridColumn135, Me.AppendDt7, Me.GridColumn134, Me.GridColumn140, Me.GridColumn139, Me.NonDeductAmtTot2, Me.GridColumn138, Me.GridColumn137})
        Me.GridViewTotalsByMonthAct.GridControl = Me.GridControl1
        Me.GridViewTotalsByMonthAct.Name = "GridViewTotalsByMonthAct"
        Me.GridViewTotalsByMonthAct.OptionsView.ColumnAutoWidth = False
        Me.GridViewTotalsByMonthAct.OptionsView.ShowAutoFilterRow = True
        Me.GridColumn109.Caption = "Account ID"
        Me.GridColumn109.FieldName = "AccountID"
        Me.GridColumn109.Name = "GridColumn109"
        Me.colAccountNum3.Caption = "Account Num"
        Me.colAccountNum3.FieldName = "AccountNum"
        Me.colAccountNum3.Name = "colAccountNum3"
        Me.colAccountNum3.Visible = True
        Me.colAccountNum3.VisibleIndex = 0
        Me.colAccountName3.Caption = "Account Name"
        Me.colAccountName3.FieldName = "AccountName"
        Me.colAccountName3.Name = "colAccountName3"
        Me.colAccountName3.Visible = True
        Me.colAccountName3.VisibleIndex = 1
        Me.colAccountType3.Caption = "Account Type"
        Me.colAccountType3.FieldName = "AccountType"
        Me.colAccountType3.Name = "colAccountType3"
        Me.colAccountType3.Visible = True
        Me.colAccountType3.VisibleIndex = 2
        Me.colAccountNote3.Caption = "Account Note"
        Me.colAccountNote3.FieldName = "AccountNote"
        Me.colAccountNote3.Name = "colAccountNote3"
        Me.colAccountNote3.Visible = True
        Me.colAccountNote3.VisibleIndex = 3
        Me.GridColumn110.Caption = "Tither ID"
        Me.GridColumn110.FieldName = "TitherID"
        Me.GridColumn110.Name = "GridColumn110"
        Me.GridColumn111.Caption = "Envelope"
        Me.GridColumn111.FieldName = "Envelope"
        Me.GridColumn111.Name = "GridColumn111"
        Me.GridColumn111.Visible = True
        Me.GridColumn111.VisibleIndex = 4
        Me.GridColumn112.Caption = "Label Name"
        Me.GridColumn112.FieldName = "LabelName"
        Me.GridColumn112.Name = "GridColumn112"
        Me.GridColumn112.Visible = True
        Me.GridColumn112.VisibleIndex = 5
        Me.GridColumn113.Caption = "Misc Info"
        Me.GridColumn113.FieldName = "MiscInfo"
        Me.GridColumn113.Name = "GridColumn113"
        Me.GridColumn113.Visible = True
        Me.GridColumn113.VisibleIndex = 6
        Me.GridColumn114.Caption = "Address"
        Me.GridColumn114.FieldName = "Address"
        Me.GridColumn114.Name = "GridColumn114"
        Me.GridColumn114.Visible = True
        Me.GridColumn114.VisibleIndex = 7
        Me.GridColumn115.Caption = "City"
        Me.GridColumn115.FieldName = "City"
        Me.GridColumn115.Name = "GridColumn115"
        Me.GridColumn115.Visible = True
        Me.GridColumn115.VisibleIndex = 8
        Me.GridColumn116.Caption = "State"
        Me.GridColumn116.FieldName = "State"
        Me.GridColumn116.Name = "GridColumn116"
        Me.GridColumn116.Visible = True
        Me.GridColumn116.VisibleIndex = 9
        Me.GridColumn117.Caption = "Zip"
        Me.GridColumn117.FieldName = "Zip"
        Me.GridColumn117.Name = "GridColumn117"
        Me.GridColumn117.Visible = True
        Me.GridColumn117.VisibleIndex = 10
        Me.GridColumn119.Caption = "Country"
        Me.GridColumn119.FieldName = "Country"
        Me.GridColumn119.Name = "GridColumn119"
        Me.GridColumn119.Visible = True
        Me.GridColumn119.VisibleIndex = 11
        Me.GridColumn120.Caption = "Phone1"
        Me.GridColumn120.FieldName = "Phone1"
        Me.GridColumn120.Name = "GridColumn120"
        Me.GridColumn120.Visible = True
        Me.GridColumn120.VisibleIndex = 12
        Me.GridColumn121.Caption = "Phone2"
        Me.GridColumn121.FieldName = "Phone2"
        Me.GridColumn121.Name = "GridColumn121"
        Me.GridColumn121.Visible = True
        Me.GridColumn121.VisibleIndex = 13
        Me.GridColumn122.Caption = "Phone1 Name"
        Me.GridColumn122.FieldName = "Phone1Name"
        Me.GridColumn122.Name = "GridColumn122"
        Me.GridColumn122.Visible = True
        Me.GridColumn122.VisibleIndex = 14
        Me.GridColumn123.Caption = "Phone2 Name"
        Me.GridColumn123.FieldName = "Phone2Name"
        Me.GridColumn123.Name = "GridColumn123"
        Me.GridColumn123.Visible = True
        Me.GridColumn123.VisibleIndex = 15
        Me.GridColumn124.Caption = "Salutation"
        Me.GridColumn124.FieldName = "Salutation"
        Me.GridColumn124.Name = "GridColumn124"
        Me.GridColumn124.Visible = True
        Me.GridColumn124.VisibleIndex = 16
        Me.GridColumn125.Caption = "Email"
        Me.GridColumn125.FieldName = "Email"
        Me.GridColumn125.Name = "GridColumn125"
        Me.GridColumn125.Visible = True
        Me.GridColumn125.VisibleIndex = 17
        Me.GridColumn126.Caption = "Giver Type"
        Me.GridColumn126.FieldName = "GiverType"
        Me.GridColumn126.Name = "GridColumn126"
        Me.GridColumn126.Visible = True
        Me.GridColumn126.VisibleIndex = 18
        Me.GridColumn127.Caption = "Send Reports Via EMail"
        Me.GridColumn127.FieldName = "SendReportsViaEMail"
        Me.GridColumn127.Name = "GridColumn127"
        Me.GridColumn127.Visible = True
        Me.GridColumn127.VisibleIndex = 19
        Me.GridColumn128.Caption = "Dont Print Label"
        Me.GridColumn128.FieldName = "DontPrintLabel"
        Me.GridColumn128.Name = "GridColumn128"
        Me.GridColumn128.Visible = True
        Me.GridColumn128.VisibleIndex = 20
        Me.GridColumn129.Caption = "Dont Print Donation Rpt"
        Me.GridColumn129.FieldName = "DontPrintDonationRpt"
        Me.GridColumn129.Name = "GridColumn129"
        Me.GridColumn129.Visible = True
        Me.GridColumn129.VisibleIndex = 21
        Me.GridColumn130.Caption = "Mail List1"
        Me.GridColumn130.FieldName = "MailList1"
        Me.GridColumn130.Name = "GridColumn130"
        Me.GridColumn130.Visible = True
        Me.GridColumn130.VisibleIndex = 22
        Me.GridColumn131.Caption = "Mail List2"
        Me.GridColumn131.FieldName = "MailList2"
        Me.GridColumn131.Name = "GridColumn131"
        Me.GridColumn131.Visible = True
        Me.GridColumn131.VisibleIndex = 23
        Me.GridColumn132.Caption = "Mail List3"
        Me.GridColumn132.FieldName = "MailList3"
        Me.GridColumn132.Name = "GridColumn132"
        Me.GridColumn132.Visible = True
        Me.GridColumn132.VisibleIndex = 24
        Me.GridColumn133.Caption = "Mail List4"
        Me.GridColumn133.FieldName = "MailList4"
        Me.GridColumn133.Name = "GridColumn133"
        Me.GridColumn133.Visible = True
        Me.GridColumn133.VisibleIndex = 25
        Me.GridColumn135.Caption = "Tither Note"
        Me.GridColumn135.FieldName = "TitherNote"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.Visible = True
        Me.GridColumn135.VisibleIndex = 26
        Me.AppendDt7.Caption = "Append Dt"
        Me.AppendDt7.DisplayFormat.FormatString = "d"
        Me.AppendDt7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.AppendDt7.FieldName = "AppendDt"
        Me.AppendDt7.Name = "AppendDt7"
        Me.AppendDt7.Visible = True
        Me.AppendDt7.VisibleIndex = 27
        Me.GridColumn134.Caption = "Pledge Tithe Bal"
        Me.GridColumn134.DisplayFormat.FormatString = "c2"
        Me.GridColumn134.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn134.FieldName = "PledgeTitheBal"
        Me.GridColumn134.Name = "GridColumn134"
        Me.GridColumn134.Visible = True
        Me.GridColumn134.VisibleIndex = 28
        Me.GridColumn140.Caption = "Pledge Amt Tot"
        Me.GridColumn140.DisplayFormat.FormatString = "c2"
        Me.GridColumn140.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn140.FieldName = "PledgeAmtTot"
        Me.GridColumn140.Name = "GridColumn140"
        Me.GridColumn140.Visible = True
        Me.GridColumn140.VisibleIndex = 29
        Me.GridColumn139.Caption = "Tithe Amt Tot"
        Me.GridColumn139.DisplayFormat.FormatString = "c2"
        Me.GridColumn139.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn139.FieldName = "TitheAmtTot"
        Me.GridColumn139.Name = "GridColumn139"
        Me.GridColumn139.Visible = True
        Me.GridColumn139.VisibleIndex = 30
        Me.NonDeductAmtTot2.Caption = "Non Deduct Amt Tot"
        Me.NonDeductAmtTot2.DisplayFormat.FormatString = "c2"
        Me.NonDeductAmtTot2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductAmtTot2.FieldName = "NonDeductAmtTot"
        Me.NonDeductAmtTot2.Name = "NonDeductAmtTot2"
        Me.NonDeductAmtTot2.Visible = True
        Me.NonDeductAmtTot2.VisibleIndex = 31
        Me.GridColumn138.Caption = "The Year"
        Me.GridColumn138.FieldName = "TheYear"
        Me.GridColumn138.Name = "GridColumn138"
        Me.GridColumn138.Visible = True
        Me.GridColumn138.VisibleIndex = 32
        Me.GridColumn137.Caption = "The Month"
        Me.GridColumn137.FieldName = "TheMonth"
        Me.GridColumn137.Name = "GridColumn137"
        Me.GridColumn137.Visible = True
        Me.GridColumn137.VisibleIndex = 33
        '
        'GridViewDeposit
        '
        Me.GridViewDeposit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.CashAmtTot, Me.CheckAmtTot, Me.TitheAmtTot, Me.NonDeductAmtTot3, Me.colTitherID5, Me.colEnvelope4, Me.colLabelName3, Me.colAddress3, Me.colCity3, Me.colState3, Me.colMiscInfo3, Me.colZip3, Me.colCountry3, Me.GridColumn141, Me.colCheckNum1, Me.colTithesNote2, Me.colTheDate1})
        Me.GridViewDeposit.GridControl = Me.GridControl1
        Me.GridViewDeposit.Name = "GridViewDeposit"
        Me.GridViewDeposit.OptionsView.ColumnAutoWidth = False
        Me.GridViewDeposit.OptionsView.ShowAutoFilterRow = True
        Me.CashAmtTot.Caption = "Cash Amt Tot"
        Me.CashAmtTot.DisplayFormat.FormatString = "c2"
        Me.CashAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CashAmtTot.FieldName = "CashAmtTot"
        Me.CashAmtTot.Name = "CashAmtTot"
        Me.CashAmtTot.Visible = True
        Me.CashAmtTot.VisibleIndex = 0
        Me.CheckAmtTot.Caption = "Check Amt Tot"
        Me.CheckAmtTot.DisplayFormat.FormatString = "c2"
        Me.CheckAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CheckAmtTot.FieldName = "CheckAmtTot"
        Me.CheckAmtTot.Name = "CheckAmtTot"
        Me.CheckAmtTot.Visible = True
        Me.CheckAmtTot.VisibleIndex = 1
        Me.TitheAmtTot.Caption = "Tithe Amt Tot"
        Me.TitheAmtTot.DisplayFormat.FormatString = "c2"
        Me.TitheAmtTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TitheAmtTot.FieldName = "TitheAmtTot"
        Me.TitheAmtTot.Name = "TitheAmtTot"
        Me.TitheAmtTot.Visible = True
        Me.TitheAmtTot.VisibleIndex = 2
        Me.NonDeductAmtTot3.Caption = "Non Deduct Amt Tot"
        Me.NonDeductAmtTot3.DisplayFormat.FormatString = "c2"
        Me.NonDeductAmtTot3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductAmtTot3.FieldName = "NonDeductAmtTot"
        Me.NonDeductAmtTot3.Name = "NonDeductAmtTot3"
        Me.NonDeductAmtTot3.Visible = True
        Me.NonDeductAmtTot3.VisibleIndex = 3
        Me.colTitherID5.Caption = "Tither ID"
        Me.colTitherID5.FieldName = "TitherID"
        Me.colTitherID5.Name = "colTitherID5"
        Me.colEnvelope4.Caption = "Envelope"
        Me.colEnvelope4.FieldName = "Envelope"
        Me.colEnvelope4.Name = "colEnvelope4"
        Me.colEnvelope4.Visible = True
        Me.colEnvelope4.VisibleIndex = 4
        Me.colLabelName3.Caption = "Label Name"
        Me.colLabelName3.FieldName = "LabelName"
        Me.colLabelName3.Name = "colLabelName3"
        Me.colLabelName3.Visible = True
        Me.colLabelName3.VisibleIndex = 5
        Me.colAddress3.Caption = "Address"
        Me.colAddress3.FieldName = "Address"
        Me.colAddress3.Name = "colAddress3"
        Me.colAddress3.Visible = True
        Me.colAddress3.VisibleIndex = 6
        Me.colCity3.Caption = "City"
        Me.colCity3.FieldName = "City"
        Me.colCity3.Name = "colCity3"
        Me.colCity3.Visible = True
        Me.colCity3.VisibleIndex = 7
        Me.colState3.Caption = "State"
        Me.colState3.FieldName = "State"
        Me.colState3.Name = "colState3"
        Me.colState3.Visible = True
        Me.colState3.VisibleIndex = 8
        Me.colMiscInfo3.Caption = "Misc Info"
        Me.colMiscInfo3.FieldName = "MiscInfo"
        Me.colMiscInfo3.Name = "colMiscInfo3"
        Me.colMiscInfo3.Visible = True
        Me.colMiscInfo3.VisibleIndex = 9
        Me.colZip3.Caption = "Zip"
        Me.colZip3.FieldName = "Zip"
        Me.colZip3.Name = "colZip3"
        Me.colZip3.Visible = True
        Me.colZip3.VisibleIndex = 10
        Me.colCountry3.Caption = "Country"
        Me.colCountry3.FieldName = "Country"
        Me.colCountry3.Name = "colCountry3"
        Me.colCountry3.Visible = True
        Me.colCountry3.VisibleIndex = 11
        Me.GridColumn141.Caption = "Giver Type"
        Me.GridColumn141.FieldName = "GiverType"
        Me.GridColumn141.Name = "GridColumn141"
        Me.GridColumn141.Visible = True
        Me.GridColumn141.VisibleIndex = 12
        Me.colCheckNum1.Caption = "Check Num"
        Me.colCheckNum1.FieldName = "CheckNum"
        Me.colCheckNum1.Name = "colCheckNum1"
        Me.colCheckNum1.Visible = True
        Me.colCheckNum1.VisibleIndex = 13
        Me.colTithesNote2.Caption = "Tithes Note"
        Me.colTithesNote2.FieldName = "TithesNote"
        Me.colTithesNote2.Name = "colTithesNote2"
        Me.colTithesNote2.Visible = True
        Me.colTithesNote2.VisibleIndex = 14
        Me.colTheDate1.Caption = "The Date"
        Me.colTheDate1.DisplayFormat.FormatString = "d"
        Me.colTheDate1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTheDate1.FieldName = "TheDate"
        Me.colTheDate1.Name = "colTheDate1"
        Me.colTheDate1.Visible = True
        Me.colTheDate1.VisibleIndex = 15
        '
        'SimpleButtonDragDropColumns
        '
        Me.SimpleButtonDragDropColumns.Location = New System.Drawing.Point(316, 602)
        Me.SimpleButtonDragDropColumns.Name = "SimpleButtonDragDropColumns"
        Me.SimpleButtonDragDropColumns.Size = New System.Drawing.Size(130, 23)
        Me.SimpleButtonDragDropColumns.TabIndex = 20
        Me.SimpleButtonDragDropColumns.Text = "Drag Drop Columns"
        '
        'SimpleButtonFreeze
        '
        Me.SimpleButtonFreeze.Location = New System.Drawing.Point(450, 602)
        Me.SimpleButtonFreeze.Name = "SimpleButtonFreeze"
        Me.SimpleButtonFreeze.Size = New System.Drawing.Size(130, 23)
        Me.SimpleButtonFreeze.TabIndex = 21
        Me.SimpleButtonFreeze.Text = "Freeze First Column"
        '
        'CheckBoxAutoSizeCol
        '
        Me.CheckBoxAutoSizeCol.AutoSize = True
        Me.CheckBoxAutoSizeCol.Location = New System.Drawing.Point(590, 606)
        Me.CheckBoxAutoSizeCol.Name = "CheckBoxAutoSizeCol"
        Me.CheckBoxAutoSizeCol.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxAutoSizeCol.TabIndex = 22
        Me.CheckBoxAutoSizeCol.Text = "Auto Size Columns"
        Me.CheckBoxAutoSizeCol.UseVisualStyleBackColor = True
        '
        'SimpleButtonBestFitCol
        '
        Me.SimpleButtonBestFitCol.Location = New System.Drawing.Point(724, 602)
        Me.SimpleButtonBestFitCol.Name = "SimpleButtonBestFitCol"
        Me.SimpleButtonBestFitCol.Size = New System.Drawing.Size(110, 23)
        Me.SimpleButtonBestFitCol.TabIndex = 23
        Me.SimpleButtonBestFitCol.Text = "Best Fit Columns"
        '
        'SimpleButtonPrintGrid
        '
        Me.SimpleButtonPrintGrid.Location = New System.Drawing.Point(838, 602)
        Me.SimpleButtonPrintGrid.Name = "SimpleButtonPrintGrid"
        Me.SimpleButtonPrintGrid.Size = New System.Drawing.Size(110, 23)
        Me.SimpleButtonPrintGrid.TabIndex = 24
        Me.SimpleButtonPrintGrid.Text = "Print Grid"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportIDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.AllowEditDataGridViewCheckBoxColumn, Me.LayoutDataGridViewTextBoxColumn, Me.ReportStreamDataGridViewTextBoxColumn, Me.GridViewDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ReportsBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(316, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(652, 100)
        Me.DataGridView1.TabIndex = 25
        Me.DataGridView1.Visible = False
        '
        'ReportIDDataGridViewTextBoxColumn
        '
        Me.ReportIDDataGridViewTextBoxColumn.DataPropertyName = "ReportID"
        Me.ReportIDDataGridViewTextBoxColumn.HeaderText = "ReportID"
        Me.ReportIDDataGridViewTextBoxColumn.Name = "ReportIDDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        '
        'AllowEditDataGridViewCheckBoxColumn
        '
        Me.AllowEditDataGridViewCheckBoxColumn.DataPropertyName = "AllowEdit"
        Me.AllowEditDataGridViewCheckBoxColumn.HeaderText = "AllowEdit"
        Me.AllowEditDataGridViewCheckBoxColumn.Name = "AllowEditDataGridViewCheckBoxColumn"
        '
        'LayoutDataGridViewTextBoxColumn
        '
        Me.LayoutDataGridViewTextBoxColumn.DataPropertyName = "Layout"
        Me.LayoutDataGridViewTextBoxColumn.HeaderText = "Layout"
        Me.LayoutDataGridViewTextBoxColumn.Name = "LayoutDataGridViewTextBoxColumn"
        '
        'ReportStreamDataGridViewTextBoxColumn
        '
        Me.ReportStreamDataGridViewTextBoxColumn.DataPropertyName = "ReportStream"
        Me.ReportStreamDataGridViewTextBoxColumn.HeaderText = "ReportStream"
        Me.ReportStreamDataGridViewTextBoxColumn.Name = "ReportStreamDataGridViewTextBoxColumn"
        '
        'GridViewDataGridViewTextBoxColumn
        '
        Me.GridViewDataGridViewTextBoxColumn.DataPropertyName = "GridView"
        Me.GridViewDataGridViewTextBoxColumn.HeaderText = "GridView"
        Me.GridViewDataGridViewTextBoxColumn.Name = "GridViewDataGridViewTextBoxColumn"
        '
        'ReportsBindingSource1
        '
        Me.ReportsBindingSource1.DataMember = "Reports"
        Me.ReportsBindingSource1.DataSource = Me.EmptyDBDataSetBindingSource
        '
        'EmptyDBDataSetBindingSource
        '
        Me.EmptyDBDataSetBindingSource.DataSource = Me.EmptyDBDataSet
        Me.EmptyDBDataSetBindingSource.Position = 0
        '
        'EmptyDBDataSet
        '
        Me.EmptyDBDataSet.DataSetName = "EmptyDBDataSet"
        Me.EmptyDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelReportName
        '
        Me.LabelReportName.Location = New System.Drawing.Point(16, 16)
        Me.LabelReportName.Name = "LabelReportName"
        Me.LabelReportName.Size = New System.Drawing.Size(130, 16)
        Me.LabelReportName.TabIndex = 0
        Me.LabelReportName.Text = "Report Name:"
        '
        'LabelControlReportName
        '
        Me.LabelControlReportName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportsBindingSource, "Name", True))
        Me.LabelControlReportName.Location = New System.Drawing.Point(150, 16)
        Me.LabelControlReportName.Name = "LabelControlReportName"
        Me.LabelControlReportName.Size = New System.Drawing.Size(400, 16)
        Me.LabelControlReportName.TabIndex = 1
        '
        'LabelEmailAddr
        '
        Me.LabelEmailAddr.Location = New System.Drawing.Point(16, 46)
        Me.LabelEmailAddr.Name = "LabelEmailAddr"
        Me.LabelEmailAddr.Size = New System.Drawing.Size(130, 16)
        Me.LabelEmailAddr.TabIndex = 2
        Me.LabelEmailAddr.Text = "From Email Address:"
        '
        'TextEditFromEmailAddr
        '
        Me.TextEditFromEmailAddr.Location = New System.Drawing.Point(150, 44)
        Me.TextEditFromEmailAddr.Name = "TextEditFromEmailAddr"
        Me.TextEditFromEmailAddr.Size = New System.Drawing.Size(300, 20)
        Me.TextEditFromEmailAddr.TabIndex = 3
        '
        'LabelFromEmailName
        '
        Me.LabelFromEmailName.Location = New System.Drawing.Point(16, 76)
        Me.LabelFromEmailName.Name = "LabelFromEmailName"
        Me.LabelFromEmailName.Size = New System.Drawing.Size(130, 16)
        Me.LabelFromEmailName.TabIndex = 4
        Me.LabelFromEmailName.Text = "From Email Name:"
        '
        'TextEditFromEmailName
        '
        Me.TextEditFromEmailName.Location = New System.Drawing.Point(150, 74)
        Me.TextEditFromEmailName.Name = "TextEditFromEmailName"
        Me.TextEditFromEmailName.Size = New System.Drawing.Size(300, 20)
        Me.TextEditFromEmailName.TabIndex = 5
        '
        'LabelSubject
        '
        Me.LabelSubject.Location = New System.Drawing.Point(16, 106)
        Me.LabelSubject.Name = "LabelSubject"
        Me.LabelSubject.Size = New System.Drawing.Size(130, 16)
        Me.LabelSubject.TabIndex = 6
        Me.LabelSubject.Text = "Subject:"
        '
        'TextEditSubject
        '
        Me.TextEditSubject.Location = New System.Drawing.Point(150, 104)
        Me.TextEditSubject.Name = "TextEditSubject"
        Me.TextEditSubject.Size = New System.Drawing.Size(400, 20)
        Me.TextEditSubject.TabIndex = 7
        '
        'LabelMsg
        '
        Me.LabelMsg.Location = New System.Drawing.Point(16, 136)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(130, 16)
        Me.LabelMsg.TabIndex = 8
        Me.LabelMsg.Text = "Message:"
        '
        'RichTextBoxBody
        '
        Me.RichTextBoxBody.Location = New System.Drawing.Point(150, 134)
        Me.RichTextBoxBody.Name = "RichTextBoxBody"
        Me.RichTextBoxBody.Size = New System.Drawing.Size(600, 190)
        Me.RichTextBoxBody.TabIndex = 9
        Me.RichTextBoxBody.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Attachment:"
        '
        'TextEditAttachment
        '
        Me.TextEditAttachment.Location = New System.Drawing.Point(150, 334)
        Me.TextEditAttachment.Name = "TextEditAttachment"
        Me.TextEditAttachment.Size = New System.Drawing.Size(400, 20)
        Me.TextEditAttachment.TabIndex = 11
        '
        'ButtonSelectAtch
        '
        Me.ButtonSelectAtch.Location = New System.Drawing.Point(556, 332)
        Me.ButtonSelectAtch.Name = "ButtonSelectAtch"
        Me.ButtonSelectAtch.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelectAtch.TabIndex = 12
        Me.ButtonSelectAtch.Text = "Select"
        Me.ButtonSelectAtch.UseVisualStyleBackColor = True
        '
        'ButtonSendEMail
        '
        Me.ButtonSendEMail.Location = New System.Drawing.Point(150, 370)
        Me.ButtonSendEMail.Name = "ButtonSendEMail"
        Me.ButtonSendEMail.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSendEMail.TabIndex = 13
        Me.ButtonSendEMail.Text = "Send EMail"
        Me.ButtonSendEMail.UseVisualStyleBackColor = True
        '
        'BindingNavigatorTithesMoveFirstItem
        '
        Me.BindingNavigatorTithesMoveFirstItem.Name = "BindingNavigatorTithesMoveFirstItem"
        Me.BindingNavigatorTithesMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorTithesMovePreviousItem
        '
        Me.BindingNavigatorTithesMovePreviousItem.Name = "BindingNavigatorTithesMovePreviousItem"
        Me.BindingNavigatorTithesMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorTithesSeparator
        '
        Me.BindingNavigatorTithesSeparator.Name = "BindingNavigatorTithesSeparator"
        '
        'BindingNavigatorTithesPositionItem
        '
        Me.BindingNavigatorTithesPositionItem.Name = "BindingNavigatorTithesPositionItem"
        Me.BindingNavigatorTithesPositionItem.Text = "0"
        '
        'BindingNavigatorTithesCountItem
        '
        Me.BindingNavigatorTithesCountItem.Name = "BindingNavigatorTithesCountItem"
        Me.BindingNavigatorTithesCountItem.Text = "of {0}"
        '
        'BindingNavigatorTithesSeparator1
        '
        Me.BindingNavigatorTithesSeparator1.Name = "BindingNavigatorTithesSeparator1"
        '
        'BindingNavigatorTithesMoveNextItem
        '
        Me.BindingNavigatorTithesMoveNextItem.Name = "BindingNavigatorTithesMoveNextItem"
        Me.BindingNavigatorTithesMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorTithesMoveLastItem
        '
        Me.BindingNavigatorTithesMoveLastItem.Name = "BindingNavigatorTithesMoveLastItem"
        Me.BindingNavigatorTithesMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorTithesSeparator2
        '
        Me.BindingNavigatorTithesSeparator2.Name = "BindingNavigatorTithesSeparator2"
        '
        'BindingNavigatorTithesAddNewItem
        '
        Me.BindingNavigatorTithesAddNewItem.Name = "BindingNavigatorTithesAddNewItem"
        Me.BindingNavigatorTithesAddNewItem.Text = "Add new"
        '
        'BindingNavigatorTithesDeleteItem
        '
        Me.BindingNavigatorTithesDeleteItem.Name = "BindingNavigatorTithesDeleteItem"
        Me.BindingNavigatorTithesDeleteItem.Text = "Delete"
        '
        'ToolStripButtonSaveTithes
        '
        Me.ToolStripButtonSaveTithes.Name = "ToolStripButtonSaveTithes"
        Me.ToolStripButtonSaveTithes.Text = "Save"
        '
        'ToolStripButtonUnDoTithes
        '
        Me.ToolStripButtonUnDoTithes.Name = "ToolStripButtonUnDoTithes"
        Me.ToolStripButtonUnDoTithes.Text = "Undo"
        '
        'ToolStripButtonRefreshTithes
        '
        Me.ToolStripButtonRefreshTithes.Name = "ToolStripButtonRefreshTithes"
        Me.ToolStripButtonRefreshTithes.Text = "Refresh"
        '
        'TitherTableAdapterSQLite
        '
        Me.TitherTableAdapterSQLite.ClearBeforeFill = True
        '
        'ActSumTableAdapterSQLite
        '
        Me.ActSumTableAdapterSQLite.ClearBeforeFill = True
        '
        'ActOnlyTableAdapterSQLite
        '
        Me.ActOnlyTableAdapterSQLite.ClearBeforeFill = True
        '
        'TitherOnlyTableAdapterSQLite
        '
        Me.TitherOnlyTableAdapterSQLite.ClearBeforeFill = True
        '
        'ReportsTableAdapterSQLite
        '
        Me.ReportsTableAdapterSQLite.ClearBeforeFill = True
        '
        'EmptyDBReportsTableAdapter1
        '
        Me.EmptyDBReportsTableAdapter1.ClearBeforeFill = True
        '
        'garvanexFormReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.TabControlReports)
        Me.Name = "garvanexFormReports"
        Me.Text = "Custom Reports"
        Me.TabControlReports.ResumeLayout(False)
        Me.TabPageCreateReport.ResumeLayout(False)
        Me.TabPageEMail.ResumeLayout(False)
        Me.TabPageCreateReport.PerformLayout()
        Me.TabPageEMail.PerformLayout()
        CType(Me.GridControlReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetReportsSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryDonationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryDonationsSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryActSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryActSumSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActOnlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryTitherOnlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryTitherOnlySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDonations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewActSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewActOnly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTitherOnly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewLabels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewActDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTopGivers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTopGiversAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTotalsByMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTotalsByMonthAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditFromEmailAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditFromEmailName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditAttachment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptyDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
