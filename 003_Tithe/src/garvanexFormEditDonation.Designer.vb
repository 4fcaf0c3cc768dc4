<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormEditDonation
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
        Dim NoteLabel As System.Windows.Forms.Label
        Dim CheckNumLabel As System.Windows.Forms.Label
        Dim AccountNumLabel1 As System.Windows.Forms.Label
        Dim TheDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormEditDonation))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.NonDeductCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetQueryActOnlySQLite = New Tithe.DataSetQueryActOnlySQLite()
        Me.NoteMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.CheckNumTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TitheDeductibleCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.TheDateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ActTypeLabel = New System.Windows.Forms.Label()
        Me.LabelNondeduct = New System.Windows.Forms.Label()
        Me.AccountsTableAdapter = New Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter()
        Me.LookUpEditAccount = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelPledgeAmt = New System.Windows.Forms.Label()
        Me.PledgeAmtCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        NoteLabel = New System.Windows.Forms.Label()
        CheckNumLabel = New System.Windows.Forms.Label()
        AccountNumLabel1 = New System.Windows.Forms.Label()
        TheDateLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.NonDeductCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckNumTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitheDeductibleCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TheDateDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TheDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEditAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PledgeAmtCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        NoteLabel.Location = New System.Drawing.Point(221, 33)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(33, 13)
        NoteLabel.TabIndex = 26
        NoteLabel.Text = "Note:"
        '
        'CheckNumLabel
        '
        CheckNumLabel.AutoSize = True
        CheckNumLabel.Location = New System.Drawing.Point(15, 58)
        CheckNumLabel.Name = "CheckNumLabel"
        CheckNumLabel.Size = New System.Drawing.Size(51, 13)
        CheckNumLabel.TabIndex = 24
        CheckNumLabel.Text = "Check #:"
        '
        'AccountNumLabel1
        '
        AccountNumLabel1.AutoSize = True
        AccountNumLabel1.Location = New System.Drawing.Point(15, 81)
        AccountNumLabel1.Name = "AccountNumLabel1"
        AccountNumLabel1.Size = New System.Drawing.Size(50, 13)
        AccountNumLabel1.TabIndex = 22
        AccountNumLabel1.Text = "Account:"
        '
        'TheDateLabel
        '
        TheDateLabel.AutoSize = True
        TheDateLabel.Location = New System.Drawing.Point(15, 35)
        TheDateLabel.Name = "TheDateLabel"
        TheDateLabel.Size = New System.Drawing.Size(33, 13)
        TheDateLabel.TabIndex = 17
        TheDateLabel.Text = "Date:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 186)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 30)
        Me.Panel1.TabIndex = 0
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(91, 5)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(156, 22)
        Me.ButtonSave.TabIndex = 26
        Me.ButtonSave.Text = "&Save and Exit"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(4, 4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(81, 22)
        Me.ButtonExit.TabIndex = 25
        Me.ButtonExit.Text = "Cancel"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'NonDeductCalcEdit
        '
        Me.NonDeductCalcEdit.EnterMoveNextControl = True
        Me.NonDeductCalcEdit.Location = New System.Drawing.Point(112, 123)
        Me.NonDeductCalcEdit.Name = "NonDeductCalcEdit"
        Me.NonDeductCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NonDeductCalcEdit.Properties.DisplayFormat.FormatString = "c2"
        Me.NonDeductCalcEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.NonDeductCalcEdit.Properties.Mask.EditMask = "c2"
        Me.NonDeductCalcEdit.Size = New System.Drawing.Size(88, 20)
        Me.NonDeductCalcEdit.TabIndex = 22
        Me.NonDeductCalcEdit.ToolTip = "Edit the donation amount.  NOT for a new donation."
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "F4 Open/Close Pulldown"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'NoteMemoEdit
        '
        Me.NoteMemoEdit.Location = New System.Drawing.Point(224, 49)
        Me.NoteMemoEdit.Name = "NoteMemoEdit"
        Me.NoteMemoEdit.Size = New System.Drawing.Size(184, 49)
        Me.NoteMemoEdit.TabIndex = 24
        Me.NoteMemoEdit.ToolTip = "Edit the note for this donation. "
        '
        'CheckNumTextEdit
        '
        Me.CheckNumTextEdit.EnterMoveNextControl = True
        Me.CheckNumTextEdit.Location = New System.Drawing.Point(112, 55)
        Me.CheckNumTextEdit.Name = "CheckNumTextEdit"
        Me.CheckNumTextEdit.Properties.MaxLength = 50
        Me.CheckNumTextEdit.Size = New System.Drawing.Size(88, 20)
        Me.CheckNumTextEdit.TabIndex = 19
        Me.CheckNumTextEdit.ToolTip = "Edit the check number for this donation."
        '
        'TitheDeductibleCalcEdit
        '
        Me.TitheDeductibleCalcEdit.EnterMoveNextControl = True
        Me.TitheDeductibleCalcEdit.Location = New System.Drawing.Point(112, 101)
        Me.TitheDeductibleCalcEdit.Name = "TitheDeductibleCalcEdit"
        Me.TitheDeductibleCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TitheDeductibleCalcEdit.Properties.DisplayFormat.FormatString = "c2"
        Me.TitheDeductibleCalcEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TitheDeductibleCalcEdit.Properties.Mask.EditMask = "c2"
        Me.TitheDeductibleCalcEdit.Size = New System.Drawing.Size(88, 20)
        Me.TitheDeductibleCalcEdit.TabIndex = 21
        Me.TitheDeductibleCalcEdit.ToolTip = "Edit the donation amount.  NOT for a new donation."
        '
        'TheDateDateEdit
        '
        Me.TheDateDateEdit.EditValue = Nothing
        Me.TheDateDateEdit.EnterMoveNextControl = True
        Me.TheDateDateEdit.Location = New System.Drawing.Point(112, 32)
        Me.TheDateDateEdit.Name = "TheDateDateEdit"
        Me.TheDateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TheDateDateEdit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TheDateDateEdit.Size = New System.Drawing.Size(88, 20)
        Me.TheDateDateEdit.TabIndex = 18
        Me.TheDateDateEdit.ToolTip = "Edit the date of this donation.  NOT for a new donation."
        '
        'ActTypeLabel
        '
        Me.ActTypeLabel.AutoSize = True
        Me.ActTypeLabel.Location = New System.Drawing.Point(15, 104)
        Me.ActTypeLabel.Name = "ActTypeLabel"
        Me.ActTypeLabel.Size = New System.Drawing.Size(61, 13)
        Me.ActTypeLabel.TabIndex = 33
        Me.ActTypeLabel.Text = "Deductible:"
        '
        'LabelNondeduct
        '
        Me.LabelNondeduct.AutoSize = True
        Me.LabelNondeduct.Location = New System.Drawing.Point(15, 126)
        Me.LabelNondeduct.Name = "LabelNondeduct"
        Me.LabelNondeduct.Size = New System.Drawing.Size(79, 13)
        Me.LabelNondeduct.TabIndex = 34
        Me.LabelNondeduct.Text = "Nondeductible:"
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'LookUpEditAccount
        '
        Me.LookUpEditAccount.EditValue = "<Null>"
        Me.LookUpEditAccount.EnterMoveNextControl = True
        Me.LookUpEditAccount.Location = New System.Drawing.Point(112, 78)
        Me.LookUpEditAccount.Name = "LookUpEditAccount"
        Me.LookUpEditAccount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LookUpEditAccount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEditAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEditAccount.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNum", "Act Num", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType", "Act Type", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNote", "AccountNote", 68, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountID", "AccountID", 56, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far)})
        Me.LookUpEditAccount.Properties.DataSource = Me.AccountsBindingSource
        Me.LookUpEditAccount.Properties.DisplayMember = "AccountNum"
        Me.LookUpEditAccount.Properties.PopupFormMinSize = New System.Drawing.Size(300, 0)
        Me.LookUpEditAccount.Properties.PopupWidth = 275
        Me.LookUpEditAccount.Size = New System.Drawing.Size(88, 20)
        Me.LookUpEditAccount.TabIndex = 20
        '
        'LabelPledgeAmt
        '
        Me.LabelPledgeAmt.AutoSize = True
        Me.LabelPledgeAmt.Location = New System.Drawing.Point(15, 148)
        Me.LabelPledgeAmt.Name = "LabelPledgeAmt"
        Me.LabelPledgeAmt.Size = New System.Drawing.Size(64, 13)
        Me.LabelPledgeAmt.TabIndex = 37
        Me.LabelPledgeAmt.Text = "Pledge Amt:"
        '
        'PledgeAmtCalcEdit
        '
        Me.PledgeAmtCalcEdit.EnterMoveNextControl = True
        Me.PledgeAmtCalcEdit.Location = New System.Drawing.Point(112, 145)
        Me.PledgeAmtCalcEdit.Name = "PledgeAmtCalcEdit"
        Me.PledgeAmtCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PledgeAmtCalcEdit.Properties.DisplayFormat.FormatString = "c2"
        Me.PledgeAmtCalcEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PledgeAmtCalcEdit.Properties.Mask.EditMask = "c2"
        Me.PledgeAmtCalcEdit.Size = New System.Drawing.Size(88, 20)
        Me.PledgeAmtCalcEdit.TabIndex = 23
        Me.PledgeAmtCalcEdit.ToolTip = "Edit the donation amount.  NOT for a new donation."
        '
        'garvanexFormEditDonation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 216)
        Me.Controls.Add(Me.LabelPledgeAmt)
        Me.Controls.Add(Me.PledgeAmtCalcEdit)
        Me.Controls.Add(Me.LookUpEditAccount)
        Me.Controls.Add(Me.LabelNondeduct)
        Me.Controls.Add(Me.ActTypeLabel)
        Me.Controls.Add(Me.NonDeductCalcEdit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(NoteLabel)
        Me.Controls.Add(Me.NoteMemoEdit)
        Me.Controls.Add(CheckNumLabel)
        Me.Controls.Add(Me.CheckNumTextEdit)
        Me.Controls.Add(AccountNumLabel1)
        Me.Controls.Add(Me.TitheDeductibleCalcEdit)
        Me.Controls.Add(TheDateLabel)
        Me.Controls.Add(Me.TheDateDateEdit)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormEditDonation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Donation"
        Me.Panel1.ResumeLayout(False)
        CType(Me.NonDeductCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetQueryActOnlySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckNumTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitheDeductibleCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TheDateDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TheDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEditAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PledgeAmtCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents NonDeductCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoteMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckNumTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitheDeductibleCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents TheDateDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ActTypeLabel As System.Windows.Forms.Label
    Friend WithEvents LabelNondeduct As System.Windows.Forms.Label
    Friend WithEvents DataSetQueryActOnlySQLite As Tithe.DataSetQueryActOnlySQLite
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As Tithe.DataSetQueryActOnlySQLiteTableAdapters.AccountsTableAdapter
    Friend WithEvents LookUpEditAccount As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelPledgeAmt As System.Windows.Forms.Label
    Friend WithEvents PledgeAmtCalcEdit As DevExpress.XtraEditors.CalcEdit
End Class
