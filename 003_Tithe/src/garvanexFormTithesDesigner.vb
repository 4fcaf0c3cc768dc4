Partial Class garvanexFormTithes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormTithes))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colTheDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitheAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPledgeAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNonDeductAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TitherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTitherSQLite = New Tithe.DataSetTitherSQLite()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonUtility = New System.Windows.Forms.Button()
        Me.ButtonOptions = New System.Windows.Forms.Button()
        Me.ButtonAccounts = New System.Windows.Forms.Button()
        Me.ButtonNewPrePaidPledge = New System.Windows.Forms.Button()
        Me.ButtonNewPledge = New System.Windows.Forms.Button()
        Me.ButtonNewDonation = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonReports = New System.Windows.Forms.Button()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.ButtonNewName = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GridControlTither = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLabelName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnvelope = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGiverType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiscInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.PanelDelEditName = New System.Windows.Forms.Panel()
        Me.ButtonTips = New System.Windows.Forms.Button()
        Me.ButtonMergeNames = New System.Windows.Forms.Button()
        Me.ButtonEditName = New System.Windows.Forms.Button()
        Me.ButtonDelName = New System.Windows.Forms.Button()
        Me.PopupContainerEdit1 = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.RadioGroupFindBy = New DevExpress.XtraEditors.RadioGroup()
        Me.ComboBoxEditFilterNames = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ButtonCopyToClipBoard = New System.Windows.Forms.Button()
        Me.RichTextBoxAddressLabel = New System.Windows.Forms.RichTextBox()
        Me.LabelTotalPledged = New System.Windows.Forms.Label()
        Me.LabelYTDGiven = New System.Windows.Forms.Label()
        Me.LabelYTDPledged = New System.Windows.Forms.Label()
        Me.LabelTotalOfDonations = New System.Windows.Forms.Label()
        Me.LabelTotalGiven = New System.Windows.Forms.Label()
        Me.LabelTotalOfPledges = New System.Windows.Forms.Label()
        Me.TabControlTithes = New System.Windows.Forms.TabControl()
        Me.TabPageTithes = New System.Windows.Forms.TabPage()
        Me.GridControlTithes = New DevExpress.XtraGrid.GridControl()
        Me.TithesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTithesSQLite = New Tithe.DataSetTithesSQLite()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTithesID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitherID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTithesNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonEditDonation = New System.Windows.Forms.Button()
        Me.ButtonDeleteTithesRow = New System.Windows.Forms.Button()
        Me.PanelStats = New System.Windows.Forms.Panel()
        Me.LabelTotalNonDeductible = New System.Windows.Forms.Label()
        Me.LabelTotalDeduct = New System.Windows.Forms.Label()
        Me.LabelPledgedTotal = New System.Windows.Forms.Label()
        Me.LabelYTDNonDeduct = New System.Windows.Forms.Label()
        Me.LabelTotalOfNonDeduct = New System.Windows.Forms.Label()
        Me.LabelTotalNondeduct = New System.Windows.Forms.Label()
        Me.TabPageReports = New System.Windows.Forms.TabPage()
        Me.GroupBoxReportsContributor = New System.Windows.Forms.GroupBox()
        Me.ButtonSetFirstSerNum = New System.Windows.Forms.Button()
        Me.ButtonDonationCombo = New System.Windows.Forms.Button()
        Me.ButtonReceipt = New System.Windows.Forms.Button()
        Me.ButtonDonationDetails = New System.Windows.Forms.Button()
        Me.ButtonDonationSummary = New System.Windows.Forms.Button()
        Me.GroupBoxOneOrAllNames = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAllNames = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOnlyThisName = New System.Windows.Forms.RadioButton()
        Me.GroupBoxReportsTreasurer = New System.Windows.Forms.GroupBox()
        Me.LabelArrow = New System.Windows.Forms.Label()
        Me.RadioButtonPledges = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDonations = New System.Windows.Forms.RadioButton()
        Me.ButtonPhoneDirectory = New System.Windows.Forms.Button()
        Me.ButtonDepositSlip = New System.Windows.Forms.Button()
        Me.ButtonAccountNames = New System.Windows.Forms.Button()
        Me.ButtonDonorTotalsJanDec = New System.Windows.Forms.Button()
        Me.ButtonAveryLabels = New System.Windows.Forms.Button()
        Me.ButtonAccountsDetails = New System.Windows.Forms.Button()
        Me.ButtonAccountsSummary = New System.Windows.Forms.Button()
        Me.LabelDateRange = New System.Windows.Forms.Label()
        Me.LabelThrough = New System.Windows.Forms.Label()
        Me.DateEditEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.DateEditStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TitherTableAdapterSQLite = New Tithe.DataSetTitherSQLiteTableAdapters.TitherTableAdapter()
        Me.TithesTableAdapterSQLite = New Tithe.DataSetTithesSQLiteTableAdapters.TithesTableAdapter()
        CType(Me.TitherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTitherSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.GridControlTither, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDelEditName.SuspendLayout()
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.RadioGroupFindBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEditFilterNames.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlTithes.SuspendLayout()
        Me.TabPageTithes.SuspendLayout()
        CType(Me.GridControlTithes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TithesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTithesSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.PanelStats.SuspendLayout()
        Me.TabPageReports.SuspendLayout()
        Me.GroupBoxReportsContributor.SuspendLayout()
        Me.GroupBoxOneOrAllNames.SuspendLayout()
        Me.GroupBoxReportsTreasurer.SuspendLayout()
        CType(Me.DateEditEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colTheDate
        '
        Me.colTheDate.Caption = "Date"
        Me.colTheDate.DisplayFormat.FormatString = "d"
        Me.colTheDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTheDate.FieldName = "TheDate"
        Me.colTheDate.GroupFormat.FormatString = "d"
        Me.colTheDate.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colTheDate.Name = "colTheDate"
        Me.colTheDate.OptionsColumn.AllowEdit = False
        Me.colTheDate.OptionsColumn.AllowIncrementalSearch = False
        Me.colTheDate.OptionsColumn.ReadOnly = True
        Me.colTheDate.ToolTip = "Date"
        Me.colTheDate.Visible = True
        Me.colTheDate.VisibleIndex = 0
        Me.colTheDate.Width = 67
        '
        'colTitheAmt
        '
        Me.colTitheAmt.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitheAmt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTitheAmt.Caption = "Deductible $"
        Me.colTitheAmt.DisplayFormat.FormatString = "c2"
        Me.colTitheAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTitheAmt.FieldName = "TitheAmt"
        Me.colTitheAmt.GroupFormat.FormatString = "c2"
        Me.colTitheAmt.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTitheAmt.Name = "colTitheAmt"
        Me.colTitheAmt.OptionsColumn.AllowEdit = False
        Me.colTitheAmt.OptionsColumn.AllowIncrementalSearch = False
        Me.colTitheAmt.OptionsColumn.ReadOnly = True
        Me.colTitheAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "TitheAmt", "c2", "1")})
        Me.colTitheAmt.ToolTip = "Donation Amount"
        Me.colTitheAmt.Visible = True
        Me.colTitheAmt.VisibleIndex = 1
        Me.colTitheAmt.Width = 85
        '
        'colPledgeAmt
        '
        Me.colPledgeAmt.AppearanceHeader.Options.UseTextOptions = True
        Me.colPledgeAmt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPledgeAmt.Caption = "Pledge $"
        Me.colPledgeAmt.DisplayFormat.FormatString = "c2"
        Me.colPledgeAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPledgeAmt.FieldName = "PledgeAmt"
        Me.colPledgeAmt.GroupFormat.FormatString = "c2"
        Me.colPledgeAmt.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPledgeAmt.Name = "colPledgeAmt"
        Me.colPledgeAmt.OptionsColumn.AllowEdit = False
        Me.colPledgeAmt.OptionsColumn.AllowIncrementalSearch = False
        Me.colPledgeAmt.OptionsColumn.ReadOnly = True
        Me.colPledgeAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "PledgeAmt", "c2", "2")})
        Me.colPledgeAmt.ToolTip = "Pledge Amount"
        Me.colPledgeAmt.Visible = True
        Me.colPledgeAmt.VisibleIndex = 3
        Me.colPledgeAmt.Width = 67
        '
        'colNonDeductAmt
        '
        Me.colNonDeductAmt.AppearanceHeader.Options.UseTextOptions = True
        Me.colNonDeductAmt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNonDeductAmt.Caption = "Nondeduct $"
        Me.colNonDeductAmt.DisplayFormat.FormatString = "c2"
        Me.colNonDeductAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNonDeductAmt.FieldName = "NonDeductAmt"
        Me.colNonDeductAmt.GroupFormat.FormatString = "c2"
        Me.colNonDeductAmt.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNonDeductAmt.Name = "colNonDeductAmt"
        Me.colNonDeductAmt.OptionsColumn.AllowEdit = False
        Me.colNonDeductAmt.OptionsColumn.AllowIncrementalSearch = False
        Me.colNonDeductAmt.OptionsColumn.ReadOnly = True
        Me.colNonDeductAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "NonDeductAmt", "c2", 3.0R)})
        Me.colNonDeductAmt.ToolTip = "NonDeductible Amount"
        Me.colNonDeductAmt.Visible = True
        Me.colNonDeductAmt.VisibleIndex = 2
        Me.colNonDeductAmt.Width = 79
        '
        'TitherBindingSource
        '
        Me.TitherBindingSource.DataMember = "Tither"
        Me.TitherBindingSource.DataSource = Me.DataSetTitherSQLite
        '
        'DataSetTitherSQLite
        '
        Me.DataSetTitherSQLite.DataSetName = "DataSetTitherSQLite"
        Me.DataSetTitherSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonUtility)
        Me.Panel1.Controls.Add(Me.ButtonOptions)
        Me.Panel1.Controls.Add(Me.ButtonAccounts)
        Me.Panel1.Controls.Add(Me.ButtonNewPrePaidPledge)
        Me.Panel1.Controls.Add(Me.ButtonNewPledge)
        Me.Panel1.Controls.Add(Me.ButtonNewDonation)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 432)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(723, 50)
        Me.Panel1.TabIndex = 2
        '
        'ButtonUtility
        '
        Me.ButtonUtility.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUtility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUtility.Location = New System.Drawing.Point(111, 4)
        Me.ButtonUtility.Name = "ButtonUtility"
        Me.ButtonUtility.Size = New System.Drawing.Size(77, 43)
        Me.ButtonUtility.TabIndex = 5
        Me.ButtonUtility.Text = "Utility"
        Me.ButtonUtility.UseVisualStyleBackColor = True
        '
        'ButtonOptions
        '
        Me.ButtonOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOptions.Location = New System.Drawing.Point(44, 4)
        Me.ButtonOptions.Name = "ButtonOptions"
        Me.ButtonOptions.Size = New System.Drawing.Size(68, 43)
        Me.ButtonOptions.TabIndex = 3
        Me.ButtonOptions.Text = "Options"
        Me.ButtonOptions.UseVisualStyleBackColor = True
        '
        'ButtonAccounts
        '
        Me.ButtonAccounts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAccounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccounts.Location = New System.Drawing.Point(187, 4)
        Me.ButtonAccounts.Name = "ButtonAccounts"
        Me.ButtonAccounts.Size = New System.Drawing.Size(78, 43)
        Me.ButtonAccounts.TabIndex = 9
        Me.ButtonAccounts.Text = "Accounts"
        Me.ButtonAccounts.UseVisualStyleBackColor = True
        '
        'ButtonNewPrePaidPledge
        '
        Me.ButtonNewPrePaidPledge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNewPrePaidPledge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewPrePaidPledge.Location = New System.Drawing.Point(418, 4)
        Me.ButtonNewPrePaidPledge.Name = "ButtonNewPrePaidPledge"
        Me.ButtonNewPrePaidPledge.Size = New System.Drawing.Size(100, 43)
        Me.ButtonNewPrePaidPledge.TabIndex = 15
        Me.ButtonNewPrePaidPledge.Text = "New Pre-paid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pledge"
        Me.ButtonNewPrePaidPledge.UseVisualStyleBackColor = True
        '
        'ButtonNewPledge
        '
        Me.ButtonNewPledge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNewPledge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewPledge.Location = New System.Drawing.Point(341, 4)
        Me.ButtonNewPledge.Name = "ButtonNewPledge"
        Me.ButtonNewPledge.Size = New System.Drawing.Size(78, 43)
        Me.ButtonNewPledge.TabIndex = 13
        Me.ButtonNewPledge.Text = "New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Pledge"
        Me.ButtonNewPledge.UseVisualStyleBackColor = True
        '
        'ButtonNewDonation
        '
        Me.ButtonNewDonation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNewDonation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewDonation.Location = New System.Drawing.Point(264, 4)
        Me.ButtonNewDonation.Name = "ButtonNewDonation"
        Me.ButtonNewDonation.Size = New System.Drawing.Size(78, 43)
        Me.ButtonNewDonation.TabIndex = 11
        Me.ButtonNewDonation.Text = "New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Donation"
        Me.ButtonNewDonation.UseVisualStyleBackColor = False
        '
        'ButtonExit
        '
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(3, 4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(42, 43)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonReports
        '
        Me.ButtonReports.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonReports.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReports.Location = New System.Drawing.Point(14, 341)
        Me.ButtonReports.Name = "ButtonReports"
        Me.ButtonReports.Size = New System.Drawing.Size(460, 59)
        Me.ButtonReports.TabIndex = 7
        Me.ButtonReports.Text = "Custom Reports"
        Me.ButtonReports.UseVisualStyleBackColor = False
        '
        'ButtonFind
        '
        Me.ButtonFind.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFind.Location = New System.Drawing.Point(1, 51)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(117, 26)
        Me.ButtonFind.TabIndex = 7
        Me.ButtonFind.Text = "Find Name"
        Me.ButtonFind.UseVisualStyleBackColor = False
        '
        'ButtonNewName
        '
        Me.ButtonNewName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonNewName.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonNewName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNewName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewName.Location = New System.Drawing.Point(1, 1)
        Me.ButtonNewName.Name = "ButtonNewName"
        Me.ButtonNewName.Size = New System.Drawing.Size(117, 26)
        Me.ButtonNewName.TabIndex = 3
        Me.ButtonNewName.Text = "&New Name"
        Me.ButtonNewName.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.ButtonCopyToClipBoard)
        Me.Panel2.Controls.Add(Me.RichTextBoxAddressLabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(233, 432)
        Me.Panel2.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Donor Names and Info"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.GridControlTither)
        Me.Panel6.Controls.Add(Me.PanelDelEditName)
        Me.Panel6.Controls.Add(Me.PopupContainerEdit1)
        Me.Panel6.Controls.Add(Me.PopupContainerControl1)
        Me.Panel6.Controls.Add(Me.ComboBoxEditFilterNames)
        Me.Panel6.Location = New System.Drawing.Point(1, 157)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(226, 269)
        Me.Panel6.TabIndex = 9
        '
        'GridControlTither
        '
        Me.GridControlTither.DataSource = Me.TitherBindingSource
        Me.GridControlTither.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControlTither.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.NextPage.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.PrevPage.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.GridControlTither.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControlTither.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.GridControlTither.Location = New System.Drawing.Point(0, 40)
        Me.GridControlTither.MainView = Me.GridView1
        Me.GridControlTither.Name = "GridControlTither"
        Me.GridControlTither.Size = New System.Drawing.Size(222, 147)
        Me.GridControlTither.TabIndex = 100
        Me.GridControlTither.ToolTipController = Me.ToolTipController1
        Me.GridControlTither.UseEmbeddedNavigator = True
        Me.GridControlTither.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLabelName, Me.colEnvelope, Me.colZip, Me.colPhone1, Me.colPhone2, Me.colGiverType, Me.colEmail, Me.colCity, Me.colState, Me.colTitherNote, Me.colMiscInfo, Me.colAddress, Me.colCountry})
        Me.GridView1.GridControl = Me.GridControlTither
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colLabelName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colLabelName
        '
        Me.colLabelName.Caption = "Name"
        Me.colLabelName.FieldName = "LabelName"
        Me.colLabelName.Name = "colLabelName"
        Me.colLabelName.OptionsColumn.AllowEdit = False
        Me.colLabelName.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colLabelName.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colLabelName.OptionsColumn.ReadOnly = True
        Me.colLabelName.Visible = True
        Me.colLabelName.VisibleIndex = 0
        Me.colLabelName.Width = 719
        '
        'colEnvelope
        '
        Me.colEnvelope.Caption = "Env #"
        Me.colEnvelope.FieldName = "Envelope"
        Me.colEnvelope.Name = "colEnvelope"
        Me.colEnvelope.OptionsColumn.AllowEdit = False
        Me.colEnvelope.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colEnvelope.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colEnvelope.OptionsColumn.ReadOnly = True
        Me.colEnvelope.Visible = True
        Me.colEnvelope.VisibleIndex = 1
        Me.colEnvelope.Width = 522
        '
        'colZip
        '
        Me.colZip.Caption = "Zip"
        Me.colZip.FieldName = "Zip"
        Me.colZip.Name = "colZip"
        Me.colZip.OptionsColumn.AllowEdit = False
        Me.colZip.OptionsColumn.ReadOnly = True
        Me.colZip.Width = 529
        '
        'colPhone1
        '
        Me.colPhone1.Caption = "Phone1"
        Me.colPhone1.FieldName = "Phone1"
        Me.colPhone1.Name = "colPhone1"
        Me.colPhone1.OptionsColumn.AllowEdit = False
        Me.colPhone1.OptionsColumn.ReadOnly = True
        Me.colPhone1.Width = 526
        '
        'colPhone2
        '
        Me.colPhone2.Caption = "Phone2"
        Me.colPhone2.FieldName = "Phone2"
        Me.colPhone2.Name = "colPhone2"
        Me.colPhone2.OptionsColumn.AllowEdit = False
        Me.colPhone2.OptionsColumn.ReadOnly = True
        Me.colPhone2.Width = 524
        '
        'colGiverType
        '
        Me.colGiverType.Caption = "GiverType"
        Me.colGiverType.FieldName = "GiverType"
        Me.colGiverType.Name = "colGiverType"
        Me.colGiverType.OptionsColumn.AllowEdit = False
        Me.colGiverType.OptionsColumn.ReadOnly = True
        Me.colGiverType.Width = 528
        '
        'colEmail
        '
        Me.colEmail.Caption = "Email"
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.OptionsColumn.AllowEdit = False
        Me.colEmail.OptionsColumn.ReadOnly = True
        Me.colEmail.Width = 503
        '
        'colCity
        '
        Me.colCity.Caption = "City"
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        Me.colCity.OptionsColumn.ReadOnly = True
        Me.colCity.Width = 531
        '
        'colState
        '
        Me.colState.Caption = "State"
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        Me.colState.OptionsColumn.ReadOnly = True
        '
        'colTitherNote
        '
        Me.colTitherNote.Caption = "TitherNote"
        Me.colTitherNote.FieldName = "TitherNote"
        Me.colTitherNote.Name = "colTitherNote"
        Me.colTitherNote.OptionsColumn.AllowEdit = False
        Me.colTitherNote.OptionsColumn.ReadOnly = True
        '
        'colMiscInfo
        '
        Me.colMiscInfo.Caption = "MiscInfo"
        Me.colMiscInfo.FieldName = "MiscInfo"
        Me.colMiscInfo.Name = "colMiscInfo"
        Me.colMiscInfo.OptionsColumn.AllowEdit = False
        Me.colMiscInfo.OptionsColumn.ReadOnly = True
        '
        'colAddress
        '
        Me.colAddress.Caption = "Address"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.OptionsColumn.AllowEdit = False
        Me.colAddress.OptionsColumn.ReadOnly = True
        '
        'colCountry
        '
        Me.colCountry.Caption = "Country"
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
        Me.colCountry.OptionsColumn.ReadOnly = True
        '
        'PanelDelEditName
        '
        Me.PanelDelEditName.Controls.Add(Me.ButtonTips)
        Me.PanelDelEditName.Controls.Add(Me.ButtonMergeNames)
        Me.PanelDelEditName.Controls.Add(Me.ButtonEditName)
        Me.PanelDelEditName.Controls.Add(Me.ButtonFind)
        Me.PanelDelEditName.Controls.Add(Me.ButtonNewName)
        Me.PanelDelEditName.Controls.Add(Me.ButtonDelName)
        Me.PanelDelEditName.Location = New System.Drawing.Point(1, 186)
        Me.PanelDelEditName.Name = "PanelDelEditName"
        Me.PanelDelEditName.Size = New System.Drawing.Size(223, 83)
        Me.PanelDelEditName.TabIndex = 11
        '
        'ButtonTips
        '
        Me.ButtonTips.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonTips.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTips.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTips.Location = New System.Drawing.Point(116, 51)
        Me.ButtonTips.Name = "ButtonTips"
        Me.ButtonTips.Size = New System.Drawing.Size(104, 26)
        Me.ButtonTips.TabIndex = 8
        Me.ButtonTips.Text = "Tip"
        Me.ButtonTips.UseVisualStyleBackColor = False
        '
        'ButtonMergeNames
        '
        Me.ButtonMergeNames.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonMergeNames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMergeNames.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMergeNames.Location = New System.Drawing.Point(116, 26)
        Me.ButtonMergeNames.Name = "ButtonMergeNames"
        Me.ButtonMergeNames.Size = New System.Drawing.Size(104, 26)
        Me.ButtonMergeNames.TabIndex = 6
        Me.ButtonMergeNames.Text = "Merge Names"
        Me.ButtonMergeNames.UseVisualStyleBackColor = False
        '
        'ButtonEditName
        '
        Me.ButtonEditName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonEditName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEditName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEditName.Location = New System.Drawing.Point(116, 1)
        Me.ButtonEditName.Name = "ButtonEditName"
        Me.ButtonEditName.Size = New System.Drawing.Size(104, 26)
        Me.ButtonEditName.TabIndex = 5
        Me.ButtonEditName.Text = "&Edit Name"
        Me.ButtonEditName.UseVisualStyleBackColor = False
        '
        'ButtonDelName
        '
        Me.ButtonDelName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonDelName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelName.Location = New System.Drawing.Point(1, 26)
        Me.ButtonDelName.Name = "ButtonDelName"
        Me.ButtonDelName.Size = New System.Drawing.Size(117, 26)
        Me.ButtonDelName.TabIndex = 4
        Me.ButtonDelName.Text = "Delete Name"
        Me.ButtonDelName.UseVisualStyleBackColor = False
        '
        'PopupContainerEdit1
        '
        Me.PopupContainerEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PopupContainerEdit1.EditValue = "Select Search Item for 2nd Column"
        Me.PopupContainerEdit1.Location = New System.Drawing.Point(0, 20)
        Me.PopupContainerEdit1.Name = "PopupContainerEdit1"
        Me.PopupContainerEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PopupContainerEdit1.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEdit1.Properties.PopupControl = Me.PopupContainerControl1
        Me.PopupContainerEdit1.Size = New System.Drawing.Size(222, 20)
        Me.PopupContainerEdit1.TabIndex = 10
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.RadioGroupFindBy)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(0, 21)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(198, 45)
        Me.PopupContainerControl1.TabIndex = 9
        '
        'RadioGroupFindBy
        '
        Me.RadioGroupFindBy.EditValue = "Envelope"
        Me.RadioGroupFindBy.Location = New System.Drawing.Point(0, 1)
        Me.RadioGroupFindBy.Name = "RadioGroupFindBy"
        Me.RadioGroupFindBy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroupFindBy.Properties.Appearance.Options.UseFont = True
        Me.RadioGroupFindBy.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Envelope", "Env"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Zip", "Zip"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Phone1", "Ph 1"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Phone2", "Ph 2"), New DevExpress.XtraEditors.Controls.RadioGroupItem("GiverType", "Type"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Email", "Email"), New DevExpress.XtraEditors.Controls.RadioGroupItem("City", "City"), New DevExpress.XtraEditors.Controls.RadioGroupItem("None", "None")})
        Me.RadioGroupFindBy.Size = New System.Drawing.Size(199, 42)
        Me.RadioGroupFindBy.TabIndex = 8
        Me.RadioGroupFindBy.ToolTip = "Select the Field you want to search"
        '
        'ComboBoxEditFilterNames
        '
        Me.ComboBoxEditFilterNames.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComboBoxEditFilterNames.EditValue = "All Names"
        Me.ComboBoxEditFilterNames.Location = New System.Drawing.Point(0, 0)
        Me.ComboBoxEditFilterNames.Name = "ComboBoxEditFilterNames"
        Me.ComboBoxEditFilterNames.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ComboBoxEditFilterNames.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEditFilterNames.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditFilterNames.Properties.Items.AddRange(New Object() {"All Names", "Regular", "Prospect", "One Time", "Inactive", "Other", "Regular and Prospect", "All Except One Time", "All Except Inactive", "All Except Other", "Only Hidden Names"})
        Me.ComboBoxEditFilterNames.Size = New System.Drawing.Size(222, 20)
        Me.ComboBoxEditFilterNames.TabIndex = 101
        Me.ComboBoxEditFilterNames.ToolTip = "Hidden Names are not included unless you select ""Only Hidden"""
        '
        'ButtonCopyToClipBoard
        '
        Me.ButtonCopyToClipBoard.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonCopyToClipBoard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopyToClipBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCopyToClipBoard.Location = New System.Drawing.Point(0, 137)
        Me.ButtonCopyToClipBoard.Name = "ButtonCopyToClipBoard"
        Me.ButtonCopyToClipBoard.Size = New System.Drawing.Size(225, 22)
        Me.ButtonCopyToClipBoard.TabIndex = 2
        Me.ButtonCopyToClipBoard.Text = "Copy Address to Clipboard"
        Me.ButtonCopyToClipBoard.UseVisualStyleBackColor = False
        '
        'RichTextBoxAddressLabel
        '
        Me.RichTextBoxAddressLabel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBoxAddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBoxAddressLabel.CausesValidation = False
        Me.RichTextBoxAddressLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBoxAddressLabel.DetectUrls = False
        Me.RichTextBoxAddressLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxAddressLabel.Location = New System.Drawing.Point(0, 21)
        Me.RichTextBoxAddressLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RichTextBoxAddressLabel.Name = "RichTextBoxAddressLabel"
        Me.RichTextBoxAddressLabel.ReadOnly = True
        Me.RichTextBoxAddressLabel.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBoxAddressLabel.ShowSelectionMargin = True
        Me.RichTextBoxAddressLabel.Size = New System.Drawing.Size(227, 115)
        Me.RichTextBoxAddressLabel.TabIndex = 1
        Me.RichTextBoxAddressLabel.Text = ""
        Me.RichTextBoxAddressLabel.WordWrap = False
        '
        'LabelTotalPledged
        '
        Me.LabelTotalPledged.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalPledged.Location = New System.Drawing.Point(383, 35)
        Me.LabelTotalPledged.Name = "LabelTotalPledged"
        Me.LabelTotalPledged.Size = New System.Drawing.Size(87, 14)
        Me.LabelTotalPledged.TabIndex = 15
        Me.LabelTotalPledged.Tag = ""
        Me.LabelTotalPledged.Text = "TotalPledged"
        Me.LabelTotalPledged.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelYTDGiven
        '
        Me.LabelYTDGiven.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYTDGiven.Location = New System.Drawing.Point(123, 19)
        Me.LabelYTDGiven.Name = "LabelYTDGiven"
        Me.LabelYTDGiven.Size = New System.Drawing.Size(80, 14)
        Me.LabelYTDGiven.TabIndex = 12
        Me.LabelYTDGiven.Tag = ""
        Me.LabelYTDGiven.Text = "YTDGiven"
        Me.LabelYTDGiven.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelYTDPledged
        '
        Me.LabelYTDPledged.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYTDPledged.Location = New System.Drawing.Point(123, 35)
        Me.LabelYTDPledged.Name = "LabelYTDPledged"
        Me.LabelYTDPledged.Size = New System.Drawing.Size(79, 14)
        Me.LabelYTDPledged.TabIndex = 14
        Me.LabelYTDPledged.Tag = ""
        Me.LabelYTDPledged.Text = "YTDPledged"
        Me.LabelYTDPledged.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalOfDonations
        '
        Me.LabelTotalOfDonations.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalOfDonations.Location = New System.Drawing.Point(4, 18)
        Me.LabelTotalOfDonations.Name = "LabelTotalOfDonations"
        Me.LabelTotalOfDonations.Size = New System.Drawing.Size(110, 14)
        Me.LabelTotalOfDonations.TabIndex = 6
        Me.LabelTotalOfDonations.Tag = ""
        Me.LabelTotalOfDonations.Text = "Deductible  YTD $"
        Me.LabelTotalOfDonations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTotalOfDonations.Visible = False
        '
        'LabelTotalGiven
        '
        Me.LabelTotalGiven.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalGiven.Location = New System.Drawing.Point(383, 19)
        Me.LabelTotalGiven.Name = "LabelTotalGiven"
        Me.LabelTotalGiven.Size = New System.Drawing.Size(87, 14)
        Me.LabelTotalGiven.TabIndex = 13
        Me.LabelTotalGiven.Tag = ""
        Me.LabelTotalGiven.Text = "TotalGiven"
        Me.LabelTotalGiven.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalOfPledges
        '
        Me.LabelTotalOfPledges.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalOfPledges.Location = New System.Drawing.Point(4, 34)
        Me.LabelTotalOfPledges.Name = "LabelTotalOfPledges"
        Me.LabelTotalOfPledges.Size = New System.Drawing.Size(110, 14)
        Me.LabelTotalOfPledges.TabIndex = 7
        Me.LabelTotalOfPledges.Tag = ""
        Me.LabelTotalOfPledges.Text = "Pledged      YTD $"
        Me.LabelTotalOfPledges.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTotalOfPledges.Visible = False
        '
        'TabControlTithes
        '
        Me.TabControlTithes.Controls.Add(Me.TabPageTithes)
        Me.TabControlTithes.Controls.Add(Me.TabPageReports)
        Me.TabControlTithes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlTithes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlTithes.Location = New System.Drawing.Point(233, 0)
        Me.TabControlTithes.Name = "TabControlTithes"
        Me.TabControlTithes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControlTithes.SelectedIndex = 0
        Me.TabControlTithes.ShowToolTips = True
        Me.TabControlTithes.Size = New System.Drawing.Size(490, 432)
        Me.TabControlTithes.TabIndex = 6
        '
        'TabPageTithes
        '
        Me.TabPageTithes.AutoScroll = True
        Me.TabPageTithes.Controls.Add(Me.GridControlTithes)
        Me.TabPageTithes.Controls.Add(Me.Panel3)
        Me.TabPageTithes.Controls.Add(Me.PanelStats)
        Me.TabPageTithes.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTithes.Name = "TabPageTithes"
        Me.TabPageTithes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTithes.Size = New System.Drawing.Size(482, 406)
        Me.TabPageTithes.TabIndex = 0
        Me.TabPageTithes.Text = "Tithes"
        Me.TabPageTithes.UseVisualStyleBackColor = True
        '
        'GridControlTithes
        '
        Me.GridControlTithes.DataSource = Me.TithesBindingSource
        Me.GridControlTithes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlTithes.EmbeddedNavigator.AccessibleName = "NavigatorTithes"
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Edit.Hint = "Edit Selected Row"
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.GridControlTithes.EmbeddedNavigator.Buttons.Remove.Visible = False
        GridLevelNode1.RelationName = "Level1"
        Me.GridControlTithes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControlTithes.Location = New System.Drawing.Point(3, 56)
        Me.GridControlTithes.MainView = Me.GridView2
        Me.GridControlTithes.Name = "GridControlTithes"
        Me.GridControlTithes.Size = New System.Drawing.Size(476, 318)
        Me.GridControlTithes.TabIndex = 2
        Me.GridControlTithes.ToolTipController = Me.ToolTipController1
        Me.GridControlTithes.UseEmbeddedNavigator = True
        Me.GridControlTithes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'TithesBindingSource
        '
        Me.TithesBindingSource.DataMember = "Tithes"
        Me.TithesBindingSource.DataSource = Me.DataSetTithesSQLite
        '
        'DataSetTithesSQLite
        '
        Me.DataSetTithesSQLite.DataSetName = "DataSetTithesSQLite"
        Me.DataSetTithesSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTithesID, Me.colTitherID, Me.colTitheAmt, Me.colPledgeAmt, Me.colNonDeductAmt, Me.colAccountNum, Me.colTheDate, Me.colCheckNum, Me.colTithesNote})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Column = Me.colTheDate
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "garvanexFormMain.TithesDate"
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Column = Me.colTitheAmt
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition2.Value1 = New Decimal(New Integer() {0, 0, 0, 131072})
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.Column = Me.colPledgeAmt
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition3.Value1 = New Decimal(New Integer() {0, 0, 0, 131072})
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.Column = Me.colNonDeductAmt
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition4.Value1 = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4})
        Me.GridView2.GridControl = Me.GridControlTithes
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "TitheAmt", Nothing, "YTD ${0:n}", "1"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "PledgeAmt", Nothing, "${0:n}", "2"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "NonDeductAmt", Nothing, "${0:n}", "3")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsDetail.EnableDetailToolTip = True
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTheDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTithesID
        '
        Me.colTithesID.Caption = "TithesID"
        Me.colTithesID.FieldName = "TithesID"
        Me.colTithesID.Name = "colTithesID"
        Me.colTithesID.OptionsColumn.AllowEdit = False
        Me.colTithesID.OptionsColumn.ReadOnly = True
        Me.colTithesID.Width = 64
        '
        'colTitherID
        '
        Me.colTitherID.Caption = "TitherID"
        Me.colTitherID.FieldName = "TitherID"
        Me.colTitherID.Name = "colTitherID"
        Me.colTitherID.OptionsColumn.AllowEdit = False
        Me.colTitherID.OptionsColumn.ReadOnly = True
        Me.colTitherID.Width = 65
        '
        'colAccountNum
        '
        Me.colAccountNum.Caption = "Act #"
        Me.colAccountNum.FieldName = "AccountNum"
        Me.colAccountNum.Name = "colAccountNum"
        Me.colAccountNum.OptionsColumn.AllowEdit = False
        Me.colAccountNum.OptionsColumn.ReadOnly = True
        Me.colAccountNum.Visible = True
        Me.colAccountNum.VisibleIndex = 4
        Me.colAccountNum.Width = 62
        '
        'colCheckNum
        '
        Me.colCheckNum.Caption = "Ck #"
        Me.colCheckNum.FieldName = "CheckNum"
        Me.colCheckNum.Name = "colCheckNum"
        Me.colCheckNum.OptionsColumn.AllowEdit = False
        Me.colCheckNum.OptionsColumn.ReadOnly = True
        Me.colCheckNum.ToolTip = "Check Number"
        Me.colCheckNum.Visible = True
        Me.colCheckNum.VisibleIndex = 5
        Me.colCheckNum.Width = 41
        '
        'colTithesNote
        '
        Me.colTithesNote.Caption = "Note"
        Me.colTithesNote.FieldName = "TithesNote"
        Me.colTithesNote.Name = "colTithesNote"
        Me.colTithesNote.OptionsColumn.AllowEdit = False
        Me.colTithesNote.OptionsColumn.ReadOnly = True
        Me.colTithesNote.Visible = True
        Me.colTithesNote.VisibleIndex = 6
        Me.colTithesNote.Width = 57
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ButtonEditDonation)
        Me.Panel3.Controls.Add(Me.ButtonDeleteTithesRow)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 374)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(476, 29)
        Me.Panel3.TabIndex = 9
        '
        'ButtonEditDonation
        '
        Me.ButtonEditDonation.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonEditDonation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEditDonation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEditDonation.Location = New System.Drawing.Point(236, 2)
        Me.ButtonEditDonation.Name = "ButtonEditDonation"
        Me.ButtonEditDonation.Size = New System.Drawing.Size(237, 25)
        Me.ButtonEditDonation.TabIndex = 4
        Me.ButtonEditDonation.Text = "Edit Row"
        Me.ButtonEditDonation.UseVisualStyleBackColor = False
        '
        'ButtonDeleteTithesRow
        '
        Me.ButtonDeleteTithesRow.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonDeleteTithesRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteTithesRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteTithesRow.Location = New System.Drawing.Point(0, 2)
        Me.ButtonDeleteTithesRow.Name = "ButtonDeleteTithesRow"
        Me.ButtonDeleteTithesRow.Size = New System.Drawing.Size(242, 25)
        Me.ButtonDeleteTithesRow.TabIndex = 5
        Me.ButtonDeleteTithesRow.Text = "Delete Row"
        Me.ButtonDeleteTithesRow.UseVisualStyleBackColor = False
        '
        'PanelStats
        '
        Me.PanelStats.BackColor = System.Drawing.Color.Transparent
        Me.PanelStats.Controls.Add(Me.LabelTotalNonDeductible)
        Me.PanelStats.Controls.Add(Me.LabelTotalDeduct)
        Me.PanelStats.Controls.Add(Me.LabelPledgedTotal)
        Me.PanelStats.Controls.Add(Me.LabelYTDNonDeduct)
        Me.PanelStats.Controls.Add(Me.LabelTotalOfNonDeduct)
        Me.PanelStats.Controls.Add(Me.LabelTotalNondeduct)
        Me.PanelStats.Controls.Add(Me.LabelTotalPledged)
        Me.PanelStats.Controls.Add(Me.LabelYTDGiven)
        Me.PanelStats.Controls.Add(Me.LabelYTDPledged)
        Me.PanelStats.Controls.Add(Me.LabelTotalOfDonations)
        Me.PanelStats.Controls.Add(Me.LabelTotalGiven)
        Me.PanelStats.Controls.Add(Me.LabelTotalOfPledges)
        Me.PanelStats.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelStats.Location = New System.Drawing.Point(3, 3)
        Me.PanelStats.Name = "PanelStats"
        Me.PanelStats.Size = New System.Drawing.Size(476, 53)
        Me.PanelStats.TabIndex = 8
        '
        'LabelTotalNonDeductible
        '
        Me.LabelTotalNonDeductible.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalNonDeductible.Location = New System.Drawing.Point(342, 3)
        Me.LabelTotalNonDeductible.Name = "LabelTotalNonDeductible"
        Me.LabelTotalNonDeductible.Size = New System.Drawing.Size(35, 14)
        Me.LabelTotalNonDeductible.TabIndex = 22
        Me.LabelTotalNonDeductible.Tag = ""
        Me.LabelTotalNonDeductible.Text = "Total"
        Me.LabelTotalNonDeductible.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTotalNonDeductible.Visible = False
        '
        'LabelTotalDeduct
        '
        Me.LabelTotalDeduct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalDeduct.Location = New System.Drawing.Point(342, 19)
        Me.LabelTotalDeduct.Name = "LabelTotalDeduct"
        Me.LabelTotalDeduct.Size = New System.Drawing.Size(35, 14)
        Me.LabelTotalDeduct.TabIndex = 20
        Me.LabelTotalDeduct.Tag = ""
        Me.LabelTotalDeduct.Text = "Total"
        Me.LabelTotalDeduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTotalDeduct.Visible = False
        '
        'LabelPledgedTotal
        '
        Me.LabelPledgedTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPledgedTotal.Location = New System.Drawing.Point(342, 35)
        Me.LabelPledgedTotal.Name = "LabelPledgedTotal"
        Me.LabelPledgedTotal.Size = New System.Drawing.Size(35, 14)
        Me.LabelPledgedTotal.TabIndex = 21
        Me.LabelPledgedTotal.Tag = ""
        Me.LabelPledgedTotal.Text = "Total"
        Me.LabelPledgedTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelPledgedTotal.Visible = False
        '
        'LabelYTDNonDeduct
        '
        Me.LabelYTDNonDeduct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYTDNonDeduct.Location = New System.Drawing.Point(122, 3)
        Me.LabelYTDNonDeduct.Name = "LabelYTDNonDeduct"
        Me.LabelYTDNonDeduct.Size = New System.Drawing.Size(80, 14)
        Me.LabelYTDNonDeduct.TabIndex = 18
        Me.LabelYTDNonDeduct.Tag = ""
        Me.LabelYTDNonDeduct.Text = "YTDNondeduct"
        Me.LabelYTDNonDeduct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalOfNonDeduct
        '
        Me.LabelTotalOfNonDeduct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalOfNonDeduct.Location = New System.Drawing.Point(4, 2)
        Me.LabelTotalOfNonDeduct.Name = "LabelTotalOfNonDeduct"
        Me.LabelTotalOfNonDeduct.Size = New System.Drawing.Size(110, 14)
        Me.LabelTotalOfNonDeduct.TabIndex = 17
        Me.LabelTotalOfNonDeduct.Tag = ""
        Me.LabelTotalOfNonDeduct.Text = "Nondeduct YTD $"
        Me.LabelTotalOfNonDeduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelTotalOfNonDeduct.Visible = False
        '
        'LabelTotalNondeduct
        '
        Me.LabelTotalNondeduct.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalNondeduct.Location = New System.Drawing.Point(383, 3)
        Me.LabelTotalNondeduct.Name = "LabelTotalNondeduct"
        Me.LabelTotalNondeduct.Size = New System.Drawing.Size(87, 14)
        Me.LabelTotalNondeduct.TabIndex = 19
        Me.LabelTotalNondeduct.Tag = ""
        Me.LabelTotalNondeduct.Text = "TotalNondeduct"
        Me.LabelTotalNondeduct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPageReports
        '
        Me.TabPageReports.Controls.Add(Me.GroupBoxReportsContributor)
        Me.TabPageReports.Controls.Add(Me.GroupBoxReportsTreasurer)
        Me.TabPageReports.Controls.Add(Me.LabelDateRange)
        Me.TabPageReports.Controls.Add(Me.LabelThrough)
        Me.TabPageReports.Controls.Add(Me.ButtonReports)
        Me.TabPageReports.Controls.Add(Me.DateEditEndDate)
        Me.TabPageReports.Controls.Add(Me.DateEditStartDate)
        Me.TabPageReports.Location = New System.Drawing.Point(4, 22)
        Me.TabPageReports.Name = "TabPageReports"
        Me.TabPageReports.Size = New System.Drawing.Size(482, 406)
        Me.TabPageReports.TabIndex = 4
        Me.TabPageReports.Text = "Reports"
        Me.TabPageReports.UseVisualStyleBackColor = True
        '
        'GroupBoxReportsContributor
        '
        Me.GroupBoxReportsContributor.Controls.Add(Me.ButtonSetFirstSerNum)
        Me.GroupBoxReportsContributor.Controls.Add(Me.ButtonDonationCombo)
        Me.GroupBoxReportsContributor.Controls.Add(Me.ButtonReceipt)
        Me.GroupBoxReportsContributor.Controls.Add(Me.ButtonDonationDetails)
        Me.GroupBoxReportsContributor.Controls.Add(Me.ButtonDonationSummary)
        Me.GroupBoxReportsContributor.Controls.Add(Me.GroupBoxOneOrAllNames)
        Me.GroupBoxReportsContributor.Location = New System.Drawing.Point(7, 43)
        Me.GroupBoxReportsContributor.Name = "GroupBoxReportsContributor"
        Me.GroupBoxReportsContributor.Size = New System.Drawing.Size(467, 124)
        Me.GroupBoxReportsContributor.TabIndex = 20
        Me.GroupBoxReportsContributor.TabStop = False
        Me.GroupBoxReportsContributor.Text = "Reports for the Contributor"
        '
        'ButtonSetFirstSerNum
        '
        Me.ButtonSetFirstSerNum.Location = New System.Drawing.Point(11, 93)
        Me.ButtonSetFirstSerNum.Name = "ButtonSetFirstSerNum"
        Me.ButtonSetFirstSerNum.Size = New System.Drawing.Size(169, 24)
        Me.ButtonSetFirstSerNum.TabIndex = 7
        Me.ButtonSetFirstSerNum.Text = "Set First Serial Num"
        Me.ButtonSetFirstSerNum.UseVisualStyleBackColor = True
        '
        'ButtonDonationCombo
        '
        Me.ButtonDonationCombo.Location = New System.Drawing.Point(194, 65)
        Me.ButtonDonationCombo.Name = "ButtonDonationCombo"
        Me.ButtonDonationCombo.Size = New System.Drawing.Size(267, 26)
        Me.ButtonDonationCombo.TabIndex = 4
        Me.ButtonDonationCombo.Text = "Donation Combo"
        Me.ButtonDonationCombo.UseVisualStyleBackColor = True
        '
        'ButtonReceipt
        '
        Me.ButtonReceipt.Location = New System.Drawing.Point(193, 93)
        Me.ButtonReceipt.Name = "ButtonReceipt"
        Me.ButtonReceipt.Size = New System.Drawing.Size(267, 24)
        Me.ButtonReceipt.TabIndex = 3
        Me.ButtonReceipt.Text = "Receipt"
        Me.ButtonReceipt.UseVisualStyleBackColor = True
        '
        'ButtonDonationDetails
        '
        Me.ButtonDonationDetails.Location = New System.Drawing.Point(193, 37)
        Me.ButtonDonationDetails.Name = "ButtonDonationDetails"
        Me.ButtonDonationDetails.Size = New System.Drawing.Size(267, 26)
        Me.ButtonDonationDetails.TabIndex = 2
        Me.ButtonDonationDetails.Text = "Donation Details"
        Me.ButtonDonationDetails.UseVisualStyleBackColor = True
        '
        'ButtonDonationSummary
        '
        Me.ButtonDonationSummary.Location = New System.Drawing.Point(194, 9)
        Me.ButtonDonationSummary.Name = "ButtonDonationSummary"
        Me.ButtonDonationSummary.Size = New System.Drawing.Size(267, 26)
        Me.ButtonDonationSummary.TabIndex = 1
        Me.ButtonDonationSummary.Text = "Donation Summary"
        Me.ButtonDonationSummary.UseVisualStyleBackColor = True
        '
        'GroupBoxOneOrAllNames
        '
        Me.GroupBoxOneOrAllNames.Controls.Add(Me.RadioButtonAllNames)
        Me.GroupBoxOneOrAllNames.Controls.Add(Me.RadioButtonOnlyThisName)
        Me.GroupBoxOneOrAllNames.Location = New System.Drawing.Point(11, 20)
        Me.GroupBoxOneOrAllNames.Name = "GroupBoxOneOrAllNames"
        Me.GroupBoxOneOrAllNames.Size = New System.Drawing.Size(169, 71)
        Me.GroupBoxOneOrAllNames.TabIndex = 0
        Me.GroupBoxOneOrAllNames.TabStop = False
        Me.GroupBoxOneOrAllNames.Text = "Create the report for:"
        '
        'RadioButtonAllNames
        '
        Me.RadioButtonAllNames.AutoSize = True
        Me.RadioButtonAllNames.Location = New System.Drawing.Point(32, 45)
        Me.RadioButtonAllNames.Name = "RadioButtonAllNames"
        Me.RadioButtonAllNames.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonAllNames.TabIndex = 1
        Me.RadioButtonAllNames.Text = "All Names"
        Me.RadioButtonAllNames.UseVisualStyleBackColor = True
        '
        'RadioButtonOnlyThisName
        '
        Me.RadioButtonOnlyThisName.AutoSize = True
        Me.RadioButtonOnlyThisName.Checked = True
        Me.RadioButtonOnlyThisName.Location = New System.Drawing.Point(32, 21)
        Me.RadioButtonOnlyThisName.Name = "RadioButtonOnlyThisName"
        Me.RadioButtonOnlyThisName.Size = New System.Drawing.Size(100, 17)
        Me.RadioButtonOnlyThisName.TabIndex = 0
        Me.RadioButtonOnlyThisName.TabStop = True
        Me.RadioButtonOnlyThisName.Text = "Only This Name"
        Me.RadioButtonOnlyThisName.UseVisualStyleBackColor = True
        '
        'GroupBoxReportsTreasurer
        '
        Me.GroupBoxReportsTreasurer.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.LabelArrow)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.RadioButtonPledges)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.RadioButtonDonations)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonPhoneDirectory)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonDepositSlip)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonAccountNames)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonDonorTotalsJanDec)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonAveryLabels)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonAccountsDetails)
        Me.GroupBoxReportsTreasurer.Controls.Add(Me.ButtonAccountsSummary)
        Me.GroupBoxReportsTreasurer.Location = New System.Drawing.Point(8, 193)
        Me.GroupBoxReportsTreasurer.Name = "GroupBoxReportsTreasurer"
        Me.GroupBoxReportsTreasurer.Size = New System.Drawing.Size(466, 142)
        Me.GroupBoxReportsTreasurer.TabIndex = 21
        Me.GroupBoxReportsTreasurer.TabStop = False
        Me.GroupBoxReportsTreasurer.Text = "Reports for the Secretary / Treasurer / Bank"
        '
        'LabelArrow
        '
        Me.LabelArrow.AutoSize = True
        Me.LabelArrow.Location = New System.Drawing.Point(214, 117)
        Me.LabelArrow.Name = "LabelArrow"
        Me.LabelArrow.Size = New System.Drawing.Size(22, 13)
        Me.LabelArrow.TabIndex = 26
        Me.LabelArrow.Text = "--->"
        '
        'RadioButtonPledges
        '
        Me.RadioButtonPledges.AutoSize = True
        Me.RadioButtonPledges.Location = New System.Drawing.Point(357, 116)
        Me.RadioButtonPledges.Name = "RadioButtonPledges"
        Me.RadioButtonPledges.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButtonPledges.Size = New System.Drawing.Size(63, 17)
        Me.RadioButtonPledges.TabIndex = 25
        Me.RadioButtonPledges.Text = "Pledges"
        Me.RadioButtonPledges.UseVisualStyleBackColor = True
        '
        'RadioButtonDonations
        '
        Me.RadioButtonDonations.AutoSize = True
        Me.RadioButtonDonations.Checked = True
        Me.RadioButtonDonations.Location = New System.Drawing.Point(241, 116)
        Me.RadioButtonDonations.Name = "RadioButtonDonations"
        Me.RadioButtonDonations.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadioButtonDonations.Size = New System.Drawing.Size(73, 17)
        Me.RadioButtonDonations.TabIndex = 24
        Me.RadioButtonDonations.TabStop = True
        Me.RadioButtonDonations.Text = "Donations"
        Me.RadioButtonDonations.UseVisualStyleBackColor = True
        '
        'ButtonPhoneDirectory
        '
        Me.ButtonPhoneDirectory.Location = New System.Drawing.Point(6, 79)
        Me.ButtonPhoneDirectory.Name = "ButtonPhoneDirectory"
        Me.ButtonPhoneDirectory.Size = New System.Drawing.Size(202, 24)
        Me.ButtonPhoneDirectory.TabIndex = 8
        Me.ButtonPhoneDirectory.Text = "Phone Directory"
        Me.ButtonPhoneDirectory.UseVisualStyleBackColor = True
        '
        'ButtonDepositSlip
        '
        Me.ButtonDepositSlip.Location = New System.Drawing.Point(235, 79)
        Me.ButtonDepositSlip.Name = "ButtonDepositSlip"
        Me.ButtonDepositSlip.Size = New System.Drawing.Size(224, 24)
        Me.ButtonDepositSlip.TabIndex = 22
        Me.ButtonDepositSlip.Text = "Deposit Slip"
        Me.ButtonDepositSlip.UseVisualStyleBackColor = True
        '
        'ButtonAccountNames
        '
        Me.ButtonAccountNames.Location = New System.Drawing.Point(236, 19)
        Me.ButtonAccountNames.Name = "ButtonAccountNames"
        Me.ButtonAccountNames.Size = New System.Drawing.Size(223, 24)
        Me.ButtonAccountNames.TabIndex = 13
        Me.ButtonAccountNames.Text = "Account Names"
        Me.ButtonAccountNames.UseVisualStyleBackColor = True
        '
        'ButtonDonorTotalsJanDec
        '
        Me.ButtonDonorTotalsJanDec.Location = New System.Drawing.Point(6, 111)
        Me.ButtonDonorTotalsJanDec.Name = "ButtonDonorTotalsJanDec"
        Me.ButtonDonorTotalsJanDec.Size = New System.Drawing.Size(202, 24)
        Me.ButtonDonorTotalsJanDec.TabIndex = 10
        Me.ButtonDonorTotalsJanDec.Text = "Donor Totals Jan-Dec"
        Me.ButtonDonorTotalsJanDec.UseVisualStyleBackColor = True
        '
        'ButtonAveryLabels
        '
        Me.ButtonAveryLabels.Location = New System.Drawing.Point(236, 49)
        Me.ButtonAveryLabels.Name = "ButtonAveryLabels"
        Me.ButtonAveryLabels.Size = New System.Drawing.Size(223, 24)
        Me.ButtonAveryLabels.TabIndex = 20
        Me.ButtonAveryLabels.Text = "Avery 5160 Labels"
        Me.ButtonAveryLabels.UseVisualStyleBackColor = True
        '
        'ButtonAccountsDetails
        '
        Me.ButtonAccountsDetails.Location = New System.Drawing.Point(5, 49)
        Me.ButtonAccountsDetails.Name = "ButtonAccountsDetails"
        Me.ButtonAccountsDetails.Size = New System.Drawing.Size(203, 24)
        Me.ButtonAccountsDetails.TabIndex = 6
        Me.ButtonAccountsDetails.Text = "Accounts Details"
        Me.ButtonAccountsDetails.UseVisualStyleBackColor = True
        '
        'ButtonAccountsSummary
        '
        Me.ButtonAccountsSummary.Location = New System.Drawing.Point(6, 19)
        Me.ButtonAccountsSummary.Name = "ButtonAccountsSummary"
        Me.ButtonAccountsSummary.Size = New System.Drawing.Size(202, 24)
        Me.ButtonAccountsSummary.TabIndex = 2
        Me.ButtonAccountsSummary.Text = "Accounts Summary"
        Me.ButtonAccountsSummary.UseVisualStyleBackColor = True
        '
        'LabelDateRange
        '
        Me.LabelDateRange.AutoSize = True
        Me.LabelDateRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateRange.Location = New System.Drawing.Point(16, 17)
        Me.LabelDateRange.Name = "LabelDateRange"
        Me.LabelDateRange.Size = New System.Drawing.Size(65, 13)
        Me.LabelDateRange.TabIndex = 19
        Me.LabelDateRange.Text = "Date Range"
        '
        'LabelThrough
        '
        Me.LabelThrough.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThrough.Location = New System.Drawing.Point(309, 16)
        Me.LabelThrough.Name = "LabelThrough"
        Me.LabelThrough.Size = New System.Drawing.Size(18, 13)
        Me.LabelThrough.TabIndex = 18
        Me.LabelThrough.Text = "---"
        Me.LabelThrough.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateEditEndDate
        '
        Me.DateEditEndDate.EditValue = Nothing
        Me.DateEditEndDate.Location = New System.Drawing.Point(333, 14)
        Me.DateEditEndDate.Name = "DateEditEndDate"
        Me.DateEditEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditEndDate.Size = New System.Drawing.Size(93, 20)
        Me.DateEditEndDate.TabIndex = 17
        '
        'DateEditStartDate
        '
        Me.DateEditStartDate.EditValue = Nothing
        Me.DateEditStartDate.Location = New System.Drawing.Point(203, 14)
        Me.DateEditStartDate.Name = "DateEditStartDate"
        Me.DateEditStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditStartDate.Size = New System.Drawing.Size(100, 20)
        Me.DateEditStartDate.TabIndex = 16
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'TitherTableAdapterSQLite
        '
        Me.TitherTableAdapterSQLite.ClearBeforeFill = True
        '
        'TithesTableAdapterSQLite
        '
        Me.TithesTableAdapterSQLite.ClearBeforeFill = True
        '
        'garvanexFormTithes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(723, 482)
        Me.Controls.Add(Me.TabControlTithes)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(614, 479)
        Me.Name = "garvanexFormTithes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tithes"
        CType(Me.TitherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTitherSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.GridControlTither, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDelEditName.ResumeLayout(False)
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.RadioGroupFindBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEditFilterNames.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlTithes.ResumeLayout(False)
        Me.TabPageTithes.ResumeLayout(False)
        CType(Me.GridControlTithes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TithesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTithesSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.PanelStats.ResumeLayout(False)
        Me.TabPageReports.ResumeLayout(False)
        Me.TabPageReports.PerformLayout()
        Me.GroupBoxReportsContributor.ResumeLayout(False)
        Me.GroupBoxOneOrAllNames.ResumeLayout(False)
        Me.GroupBoxOneOrAllNames.PerformLayout()
        Me.GroupBoxReportsTreasurer.ResumeLayout(False)
        Me.GroupBoxReportsTreasurer.PerformLayout()
        CType(Me.DateEditEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
