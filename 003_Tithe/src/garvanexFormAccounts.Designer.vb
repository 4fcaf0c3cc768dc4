<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormAccounts))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonRefreshAct = New System.Windows.Forms.Button()
        Me.ButtonEditAccount = New System.Windows.Forms.Button()
        Me.ButtonChangeAccountType = New System.Windows.Forms.Button()
        Me.ButtonNewAct = New System.Windows.Forms.Button()
        Me.ButtonDeleteAct = New System.Windows.Forms.Button()
        Me.GridControlAccounts = New DevExpress.XtraGrid.GridControl()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetAccountsSQLite = New Tithe.DataSetAccountsSQLite()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccountNum1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AccountsTableAdapterSQLite = New Tithe.DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.GridControlAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetAccountsSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Controls.Add(Me.ButtonRefreshAct)
        Me.Panel1.Controls.Add(Me.ButtonEditAccount)
        Me.Panel1.Controls.Add(Me.ButtonChangeAccountType)
        Me.Panel1.Controls.Add(Me.ButtonNewAct)
        Me.Panel1.Controls.Add(Me.ButtonDeleteAct)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 264)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(483, 73)
        Me.Panel1.TabIndex = 0
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(14, 18)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 43)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonRefreshAct
        '
        Me.ButtonRefreshAct.ImageKey = "(none)"
        Me.ButtonRefreshAct.Location = New System.Drawing.Point(296, 18)
        Me.ButtonRefreshAct.Name = "ButtonRefreshAct"
        Me.ButtonRefreshAct.Size = New System.Drawing.Size(86, 43)
        Me.ButtonRefreshAct.TabIndex = 24
        Me.ButtonRefreshAct.Text = "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data "
        Me.ButtonRefreshAct.UseVisualStyleBackColor = True
        '
        'ButtonEditAccount
        '
        Me.ButtonEditAccount.Location = New System.Drawing.Point(225, 18)
        Me.ButtonEditAccount.Name = "ButtonEditAccount"
        Me.ButtonEditAccount.Size = New System.Drawing.Size(71, 43)
        Me.ButtonEditAccount.TabIndex = 23
        Me.ButtonEditAccount.Text = "Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Act"
        Me.ButtonEditAccount.UseVisualStyleBackColor = True
        '
        'ButtonChangeAccountType
        '
        Me.ButtonChangeAccountType.Location = New System.Drawing.Point(382, 18)
        Me.ButtonChangeAccountType.Name = "ButtonChangeAccountType"
        Me.ButtonChangeAccountType.Size = New System.Drawing.Size(83, 43)
        Me.ButtonChangeAccountType.TabIndex = 25
        Me.ButtonChangeAccountType.Text = "Change " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Act Type"
        Me.ButtonChangeAccountType.UseVisualStyleBackColor = True
        '
        'ButtonNewAct
        '
        Me.ButtonNewAct.Location = New System.Drawing.Point(90, 18)
        Me.ButtonNewAct.Name = "ButtonNewAct"
        Me.ButtonNewAct.Size = New System.Drawing.Size(67, 43)
        Me.ButtonNewAct.TabIndex = 21
        Me.ButtonNewAct.Text = "New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Act"
        Me.ButtonNewAct.UseVisualStyleBackColor = True
        '
        'ButtonDeleteAct
        '
        Me.ButtonDeleteAct.Location = New System.Drawing.Point(157, 18)
        Me.ButtonDeleteAct.Name = "ButtonDeleteAct"
        Me.ButtonDeleteAct.Size = New System.Drawing.Size(68, 43)
        Me.ButtonDeleteAct.TabIndex = 22
        Me.ButtonDeleteAct.Text = "Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Act"
        Me.ButtonDeleteAct.UseVisualStyleBackColor = True
        '
        'GridControlAccounts
        '
        Me.GridControlAccounts.DataSource = Me.AccountsBindingSource
        Me.GridControlAccounts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.GridControlAccounts.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControlAccounts.Location = New System.Drawing.Point(0, 0)
        Me.GridControlAccounts.MainView = Me.GridView3
        Me.GridControlAccounts.Name = "GridControlAccounts"
        Me.GridControlAccounts.Size = New System.Drawing.Size(483, 264)
        Me.GridControlAccounts.TabIndex = 18
        Me.GridControlAccounts.UseEmbeddedNavigator = True
        Me.GridControlAccounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSetAccountsSQLite
        '
        'DataSetAccountsSQLite
        '
        Me.DataSetAccountsSQLite.DataSetName = "DataSetAccountsSQLite"
        Me.DataSetAccountsSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccountNum1, Me.colAccountName, Me.colAccountType, Me.colAccountNote, Me.colAccountID})
        Me.GridView3.CustomizationFormBounds = New System.Drawing.Rectangle(428, 357, 216, 185)
        Me.GridView3.GridControl = Me.GridControlAccounts
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView3.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsDetail.EnableDetailToolTip = True
        Me.GridView3.OptionsMenu.EnableFooterMenu = False
        Me.GridView3.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAccountNum1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAccountNum1
        '
        Me.colAccountNum1.Caption = "Act #"
        Me.colAccountNum1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAccountNum1.FieldName = "AccountNum"
        Me.colAccountNum1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colAccountNum1.Name = "colAccountNum1"
        Me.colAccountNum1.OptionsColumn.AllowEdit = False
        Me.colAccountNum1.OptionsColumn.ReadOnly = True
        Me.colAccountNum1.ToolTip = "Account Number 0000-9999"
        Me.colAccountNum1.Visible = True
        Me.colAccountNum1.VisibleIndex = 0
        Me.colAccountNum1.Width = 61
        '
        'colAccountName
        '
        Me.colAccountName.Caption = "Act Name"
        Me.colAccountName.FieldName = "AccountName"
        Me.colAccountName.Name = "colAccountName"
        Me.colAccountName.OptionsColumn.AllowEdit = False
        Me.colAccountName.OptionsColumn.ReadOnly = True
        Me.colAccountName.Visible = True
        Me.colAccountName.VisibleIndex = 1
        Me.colAccountName.Width = 120
        '
        'colAccountType
        '
        Me.colAccountType.Caption = "Type"
        Me.colAccountType.FieldName = "AccountType"
        Me.colAccountType.Name = "colAccountType"
        Me.colAccountType.OptionsColumn.AllowEdit = False
        Me.colAccountType.OptionsColumn.ReadOnly = True
        Me.colAccountType.Visible = True
        Me.colAccountType.VisibleIndex = 2
        Me.colAccountType.Width = 66
        '
        'colAccountNote
        '
        Me.colAccountNote.Caption = "Note"
        Me.colAccountNote.FieldName = "AccountNote"
        Me.colAccountNote.Name = "colAccountNote"
        Me.colAccountNote.OptionsColumn.AllowEdit = False
        Me.colAccountNote.OptionsColumn.ReadOnly = True
        Me.colAccountNote.Visible = True
        Me.colAccountNote.VisibleIndex = 3
        Me.colAccountNote.Width = 66
        '
        'colAccountID
        '
        Me.colAccountID.Caption = "AccountID"
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountID.OptionsColumn.AllowEdit = False
        Me.colAccountID.OptionsColumn.ReadOnly = True
        '
        'AccountsTableAdapterSQLite
        '
        Me.AccountsTableAdapterSQLite.ClearBeforeFill = True
        '
        'garvanexFormAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 337)
        Me.Controls.Add(Me.GridControlAccounts)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormAccounts"
        Me.Text = "Accounts"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridControlAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetAccountsSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GridControlAccounts As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAccountNum1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ButtonRefreshAct As System.Windows.Forms.Button
    Friend WithEvents ButtonChangeAccountType As System.Windows.Forms.Button
    Friend WithEvents ButtonEditAccount As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteAct As System.Windows.Forms.Button
    Friend WithEvents ButtonNewAct As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents DataSetAccountsSQLite As Tithe.DataSetAccountsSQLite
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapterSQLite As Tithe.DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter
End Class
