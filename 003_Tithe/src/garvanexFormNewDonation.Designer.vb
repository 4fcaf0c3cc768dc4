<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormNewDonation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormNewDonation))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.LabelTitherName = New System.Windows.Forms.Label()
        Me.LabelTheDate = New System.Windows.Forms.Label()
        Me.DateEditTheDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelPledgeBecomesDonation = New System.Windows.Forms.Label()
        Me.DateEditBecomesDonation = New DevExpress.XtraEditors.DateEdit()
        Me.LabelCheckNum = New System.Windows.Forms.Label()
        Me.TextEditCheckNum = New DevExpress.XtraEditors.TextEdit()
        Me.LabelNote = New System.Windows.Forms.Label()
        Me.TextEditNote = New DevExpress.XtraEditors.TextEdit()
        Me.LabelAccount = New System.Windows.Forms.Label()
        Me.LabelAmount = New System.Windows.Forms.Label()
        Me.LookUpEditAccount1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit2 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit3 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount4 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit4 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount5 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit5 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount6 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit6 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount7 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit7 = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpEditAccount8 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CalcEdit8 = New DevExpress.XtraEditors.CalcEdit()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryActOnlySQLite = New Tithe.DataSetQueryActOnlySQLite()
        Me.AccountsTableAdapter = New Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditTheDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditBecomesDonation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditCheckNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 336)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 30)
        Me.Panel1.TabIndex = 30
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(91, 4)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(156, 22)
        Me.ButtonSave.TabIndex = 1
        Me.ButtonSave.Text = "&Save and Exit"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(4, 4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(81, 22)
        Me.ButtonExit.TabIndex = 2
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'LabelTitherName
        '
        Me.LabelTitherName.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelTitherName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitherName.Location = New System.Drawing.Point(0, 0)
        Me.LabelTitherName.Name = "LabelTitherName"
        Me.LabelTitherName.Size = New System.Drawing.Size(330, 20)
        Me.LabelTitherName.TabIndex = 0
        Me.LabelTitherName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTheDate
        '
        Me.LabelTheDate.AutoSize = True
        Me.LabelTheDate.Location = New System.Drawing.Point(12, 27)
        Me.LabelTheDate.Name = "LabelTheDate"
        Me.LabelTheDate.Size = New System.Drawing.Size(33, 13)
        Me.LabelTheDate.TabIndex = 0
        Me.LabelTheDate.Text = "Date:"
        '
        'DateEditTheDate
        '
        Me.DateEditTheDate.EditValue = Nothing
        Me.DateEditTheDate.EnterMoveNextControl = True
        Me.DateEditTheDate.Location = New System.Drawing.Point(150, 24)
        Me.DateEditTheDate.Name = "DateEditTheDate"
        Me.DateEditTheDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditTheDate.Size = New System.Drawing.Size(100, 20)
        Me.DateEditTheDate.TabIndex = 3
        '
        'LabelPledgeBecomesDonation
        '
        Me.LabelPledgeBecomesDonation.AutoSize = True
        Me.LabelPledgeBecomesDonation.Location = New System.Drawing.Point(12, 51)
        Me.LabelPledgeBecomesDonation.Name = "LabelPledgeBecomesDonation"
        Me.LabelPledgeBecomesDonation.Size = New System.Drawing.Size(132, 13)
        Me.LabelPledgeBecomesDonation.TabIndex = 0
        Me.LabelPledgeBecomesDonation.Text = "Pledge Becomes Donation:"
        '
        'DateEditBecomesDonation
        '
        Me.DateEditBecomesDonation.EditValue = Nothing
        Me.DateEditBecomesDonation.EnterMoveNextControl = True
        Me.DateEditBecomesDonation.Location = New System.Drawing.Point(150, 48)
        Me.DateEditBecomesDonation.Name = "DateEditBecomesDonation"
        Me.DateEditBecomesDonation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditBecomesDonation.Size = New System.Drawing.Size(100, 20)
        Me.DateEditBecomesDonation.TabIndex = 4
        '
        'LabelCheckNum
        '
        Me.LabelCheckNum.AutoSize = True
        Me.LabelCheckNum.Location = New System.Drawing.Point(12, 75)
        Me.LabelCheckNum.Name = "LabelCheckNum"
        Me.LabelCheckNum.Size = New System.Drawing.Size(51, 13)
        Me.LabelCheckNum.TabIndex = 0
        Me.LabelCheckNum.Text = "Check #:"
        '
        'TextEditCheckNum
        '
        Me.TextEditCheckNum.EnterMoveNextControl = True
        Me.TextEditCheckNum.Location = New System.Drawing.Point(150, 72)
        Me.TextEditCheckNum.Name = "TextEditCheckNum"
        Me.TextEditCheckNum.Properties.MaxLength = 50
        Me.TextEditCheckNum.Size = New System.Drawing.Size(100, 20)
        Me.TextEditCheckNum.TabIndex = 5
        '
        'LabelNote
        '
        Me.LabelNote.AutoSize = True
        Me.LabelNote.Location = New System.Drawing.Point(12, 99)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(33, 13)
        Me.LabelNote.TabIndex = 0
        Me.LabelNote.Text = "Note:"
        '
        'TextEditNote
        '
        Me.TextEditNote.EnterMoveNextControl = True
        Me.TextEditNote.Location = New System.Drawing.Point(150, 96)
        Me.TextEditNote.Name = "TextEditNote"
        Me.TextEditNote.Size = New System.Drawing.Size(170, 20)
        Me.TextEditNote.TabIndex = 6
        '
        'LabelAccount
        '
        Me.LabelAccount.AutoSize = True
        Me.LabelAccount.Location = New System.Drawing.Point(12, 124)
        Me.LabelAccount.Name = "LabelAccount"
        Me.LabelAccount.Size = New System.Drawing.Size(47, 13)
        Me.LabelAccount.TabIndex = 0
        Me.LabelAccount.Text = "Account"
        '
        'LabelAmount
        '
        Me.LabelAmount.AutoSize = True
        Me.LabelAmount.Location = New System.Drawing.Point(150, 124)
        Me.LabelAmount.Name = "LabelAmount"
        Me.LabelAmount.Size = New System.Drawing.Size(43, 13)
        Me.LabelAmount.TabIndex = 0
        Me.LabelAmount.Text = "Amount"
        '
        'LookUpEditAccount1
        '
        Me.LookUpEditAccount1.EnterMoveNextControl = True
        Me.LookUpEditAccount1.Location = New System.Drawing.Point(12, 140)
        Me.LookUpEditAccount1.Name = "LookUpEditAccount1"
        Me.LookUpEditAccount1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount1.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount1.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount1.Properties.PopupWidth = 275
        Me.LookUpEditAccount1.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount1.TabIndex = 7
        '
        'CalcEdit1
        '
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(150, 140)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "c2"
        Me.CalcEdit1.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit1.TabIndex = 8
        '
        'LookUpEditAccount2
        '
        Me.LookUpEditAccount2.EnterMoveNextControl = True
        Me.LookUpEditAccount2.Location = New System.Drawing.Point(12, 164)
        Me.LookUpEditAccount2.Name = "LookUpEditAccount2"
        Me.LookUpEditAccount2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount2.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount2.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount2.Properties.PopupWidth = 275
        Me.LookUpEditAccount2.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount2.TabIndex = 9
        '
        'CalcEdit2
        '
        Me.CalcEdit2.EnterMoveNextControl = True
        Me.CalcEdit2.Location = New System.Drawing.Point(150, 164)
        Me.CalcEdit2.Name = "CalcEdit2"
        Me.CalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit2.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit2.Properties.Mask.EditMask = "c2"
        Me.CalcEdit2.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit2.TabIndex = 10
        '
        'LookUpEditAccount3
        '
        Me.LookUpEditAccount3.EnterMoveNextControl = True
        Me.LookUpEditAccount3.Location = New System.Drawing.Point(12, 188)
        Me.LookUpEditAccount3.Name = "LookUpEditAccount3"
        Me.LookUpEditAccount3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount3.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount3.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount3.Properties.PopupWidth = 275
        Me.LookUpEditAccount3.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount3.TabIndex = 11
        '
        'CalcEdit3
        '
        Me.CalcEdit3.EnterMoveNextControl = True
        Me.CalcEdit3.Location = New System.Drawing.Point(150, 188)
        Me.CalcEdit3.Name = "CalcEdit3"
        Me.CalcEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit3.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit3.Properties.Mask.EditMask = "c2"
        Me.CalcEdit3.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit3.TabIndex = 12
        '
        'LookUpEditAccount4
        '
        Me.LookUpEditAccount4.EnterMoveNextControl = True
        Me.LookUpEditAccount4.Location = New System.Drawing.Point(12, 212)
        Me.LookUpEditAccount4.Name = "LookUpEditAccount4"
        Me.LookUpEditAccount4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount4.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount4.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount4.Properties.PopupWidth = 275
        Me.LookUpEditAccount4.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount4.TabIndex = 13
        '
        'CalcEdit4
        '
        Me.CalcEdit4.EnterMoveNextControl = True
        Me.CalcEdit4.Location = New System.Drawing.Point(150, 212)
        Me.CalcEdit4.Name = "CalcEdit4"
        Me.CalcEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit4.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit4.Properties.Mask.EditMask = "c2"
        Me.CalcEdit4.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit4.TabIndex = 14
        '
        'LookUpEditAccount5
        '
        Me.LookUpEditAccount5.EnterMoveNextControl = True
        Me.LookUpEditAccount5.Location = New System.Drawing.Point(12, 236)
        Me.LookUpEditAccount5.Name = "LookUpEditAccount5"
        Me.LookUpEditAccount5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount5.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount5.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount5.Properties.PopupWidth = 275
        Me.LookUpEditAccount5.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount5.TabIndex = 15
        '
        'CalcEdit5
        '
        Me.CalcEdit5.EnterMoveNextControl = True
        Me.CalcEdit5.Location = New System.Drawing.Point(150, 236)
        Me.CalcEdit5.Name = "CalcEdit5"
        Me.CalcEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit5.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit5.Properties.Mask.EditMask = "c2"
        Me.CalcEdit5.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit5.TabIndex = 16
        '
        'LookUpEditAccount6
        '
        Me.LookUpEditAccount6.EnterMoveNextControl = True
        Me.LookUpEditAccount6.Location = New System.Drawing.Point(12, 260)
        Me.LookUpEditAccount6.Name = "LookUpEditAccount6"
        Me.LookUpEditAccount6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount6.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount6.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount6.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount6.Properties.PopupWidth = 275
        Me.LookUpEditAccount6.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount6.TabIndex = 17
        '
        'CalcEdit6
        '
        Me.CalcEdit6.EnterMoveNextControl = True
        Me.CalcEdit6.Location = New System.Drawing.Point(150, 260)
        Me.CalcEdit6.Name = "CalcEdit6"
        Me.CalcEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit6.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit6.Properties.Mask.EditMask = "c2"
        Me.CalcEdit6.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit6.TabIndex = 18
        '
        'LookUpEditAccount7
        '
        Me.LookUpEditAccount7.EnterMoveNextControl = True
        Me.LookUpEditAccount7.Location = New System.Drawing.Point(12, 284)
        Me.LookUpEditAccount7.Name = "LookUpEditAccount7"
        Me.LookUpEditAccount7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount7.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount7.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount7.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount7.Properties.PopupWidth = 275
        Me.LookUpEditAccount7.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount7.TabIndex = 19
        '
        'CalcEdit7
        '
        Me.CalcEdit7.EnterMoveNextControl = True
        Me.CalcEdit7.Location = New System.Drawing.Point(150, 284)
        Me.CalcEdit7.Name = "CalcEdit7"
        Me.CalcEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit7.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit7.Properties.Mask.EditMask = "c2"
        Me.CalcEdit7.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit7.TabIndex = 20
        '
        'LookUpEditAccount8
        '
        Me.LookUpEditAccount8.EnterMoveNextControl = True
        Me.LookUpEditAccount8.Location = New System.Drawing.Point(12, 308)
        Me.LookUpEditAccount8.Name = "LookUpEditAccount8"
        Me.LookUpEditAccount8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount8.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEditAccount8.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount8.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount8.Properties.PopupWidth = 275
        Me.LookUpEditAccount8.Size = New System.Drawing.Size(130, 20)
        Me.LookUpEditAccount8.TabIndex = 21
        '
        'CalcEdit8
        '
        Me.CalcEdit8.EnterMoveNextControl = True
        Me.CalcEdit8.Location = New System.Drawing.Point(150, 308)
        Me.CalcEdit8.Name = "CalcEdit8"
        Me.CalcEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit8.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit8.Properties.Mask.EditMask = "c2"
        Me.CalcEdit8.Size = New System.Drawing.Size(100, 20)
        Me.CalcEdit8.TabIndex = 22
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSetQueryActOnlySQLite
        '
        'DataSetQueryActOnlySQLite
        '
        Me.DataSetQueryActOnlySQLite.DataSetName = "DataSetQueryActOnlySQLite"
        Me.DataSetQueryActOnlySQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'garvanexFormNewDonation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 366)
        Me.Controls.Add(Me.CalcEdit1)
        Me.Controls.Add(Me.LookUpEditAccount1)
        Me.Controls.Add(Me.CalcEdit2)
        Me.Controls.Add(Me.LookUpEditAccount2)
        Me.Controls.Add(Me.CalcEdit3)
        Me.Controls.Add(Me.LookUpEditAccount3)
        Me.Controls.Add(Me.CalcEdit4)
        Me.Controls.Add(Me.LookUpEditAccount4)
        Me.Controls.Add(Me.CalcEdit5)
        Me.Controls.Add(Me.LookUpEditAccount5)
        Me.Controls.Add(Me.CalcEdit6)
        Me.Controls.Add(Me.LookUpEditAccount6)
        Me.Controls.Add(Me.CalcEdit7)
        Me.Controls.Add(Me.LookUpEditAccount7)
        Me.Controls.Add(Me.CalcEdit8)
        Me.Controls.Add(Me.LookUpEditAccount8)
        Me.Controls.Add(Me.LabelAmount)
        Me.Controls.Add(Me.LabelAccount)
        Me.Controls.Add(Me.TextEditNote)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.TextEditCheckNum)
        Me.Controls.Add(Me.LabelCheckNum)
        Me.Controls.Add(Me.DateEditBecomesDonation)
        Me.Controls.Add(Me.LabelPledgeBecomesDonation)
        Me.Controls.Add(Me.DateEditTheDate)
        Me.Controls.Add(Me.LabelTheDate)
        Me.Controls.Add(Me.LabelTitherName)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "garvanexFormNewDonation"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "New Donation"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditTheDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditBecomesDonation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditCheckNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents LabelTitherName As System.Windows.Forms.Label
    Friend WithEvents LabelTheDate As System.Windows.Forms.Label
    Friend WithEvents DateEditTheDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelPledgeBecomesDonation As System.Windows.Forms.Label
    Friend WithEvents DateEditBecomesDonation As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelCheckNum As System.Windows.Forms.Label
    Friend WithEvents TextEditCheckNum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelNote As System.Windows.Forms.Label
    Friend WithEvents TextEditNote As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelAccount As System.Windows.Forms.Label
    Friend WithEvents LabelAmount As System.Windows.Forms.Label
    Friend WithEvents LookUpEditAccount1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount6 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit6 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount7 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit7 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpEditAccount8 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CalcEdit8 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetQueryActOnlySQLite As Tithe.DataSetQueryActOnlySQLite
    Friend WithEvents AccountsTableAdapter As Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter
End Class
