<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonConvert = New System.Windows.Forms.Button()
        Me.Tithe5DataSet = New MSSQL2SQLite.Tithe5DataSet()
        Me.Accounts5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Accounts5TableAdapter = New MSSQL2SQLite.Tithe5DataSetTableAdapters.AccountsTableAdapter()
        Me.Defaults5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Defaults5TableAdapter = New MSSQL2SQLite.Tithe5DataSetTableAdapters.DefaultsTableAdapter()
        Me.Tither5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tither5TableAdapter = New MSSQL2SQLite.Tithe5DataSetTableAdapters.TitherTableAdapter()
        Me.Tithes5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tithes5TableAdapter = New MSSQL2SQLite.Tithe5DataSetTableAdapters.TithesTableAdapter()
        Me.Tithe6DataSet = New MSSQL2SQLite.Tithe6DataSet()
        Me.Accounts6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Accounts6TableAdapter = New MSSQL2SQLite.Tithe6DataSetTableAdapters.AccountsTableAdapter()
        Me.Defaults6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Defaults6TableAdapter = New MSSQL2SQLite.Tithe6DataSetTableAdapters.DefaultsTableAdapter()
        Me.Tither6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tither6TableAdapter = New MSSQL2SQLite.Tithe6DataSetTableAdapters.TitherTableAdapter()
        Me.Tithes6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tithes6TableAdapter = New MSSQL2SQLite.Tithe6DataSetTableAdapters.TithesTableAdapter()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.ButtonSelectMDF = New System.Windows.Forms.Button()
        Me.ButtonSelectDB3 = New System.Windows.Forms.Button()
        Me.LabelT5 = New System.Windows.Forms.Label()
        Me.LabelT6 = New System.Windows.Forms.Label()
        CType(Me.Tithe5DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accounts5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Defaults5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tither5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tithes5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tithe6DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accounts6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Defaults6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tither6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tithes6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonConvert
        '
        Me.ButtonConvert.Location = New System.Drawing.Point(13, 170)
        Me.ButtonConvert.Name = "ButtonConvert"
        Me.ButtonConvert.Size = New System.Drawing.Size(450, 23)
        Me.ButtonConvert.TabIndex = 0
        Me.ButtonConvert.Text = "Convert Tithe5 data to Tithe6 Format"
        Me.ButtonConvert.UseVisualStyleBackColor = True
        '
        'Tithe5DataSet
        '
        Me.Tithe5DataSet.DataSetName = "Tithe5DataSet"
        Me.Tithe5DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Accounts5BindingSource
        '
        Me.Accounts5BindingSource.DataMember = "Accounts"
        Me.Accounts5BindingSource.DataSource = Me.Tithe5DataSet
        '
        'Accounts5TableAdapter
        '
        Me.Accounts5TableAdapter.ClearBeforeFill = True
        '
        'Defaults5BindingSource
        '
        Me.Defaults5BindingSource.DataMember = "Defaults"
        Me.Defaults5BindingSource.DataSource = Me.Tithe5DataSet
        '
        'Defaults5TableAdapter
        '
        Me.Defaults5TableAdapter.ClearBeforeFill = True
        '
        'Tither5BindingSource
        '
        Me.Tither5BindingSource.DataMember = "Tither"
        Me.Tither5BindingSource.DataSource = Me.Tithe5DataSet
        '
        'Tither5TableAdapter
        '
        Me.Tither5TableAdapter.ClearBeforeFill = True
        '
        'Tithes5BindingSource
        '
        Me.Tithes5BindingSource.DataMember = "Tithes"
        Me.Tithes5BindingSource.DataSource = Me.Tithe5DataSet
        '
        'Tithes5TableAdapter
        '
        Me.Tithes5TableAdapter.ClearBeforeFill = True
        '
        'Tithe6DataSet
        '
        Me.Tithe6DataSet.DataSetName = "Tithe6DataSet"
        Me.Tithe6DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Accounts6BindingSource
        '
        Me.Accounts6BindingSource.DataMember = "Accounts"
        Me.Accounts6BindingSource.DataSource = Me.Tithe6DataSet
        '
        'Accounts6TableAdapter
        '
        Me.Accounts6TableAdapter.ClearBeforeFill = True
        '
        'Defaults6BindingSource
        '
        Me.Defaults6BindingSource.DataMember = "Defaults"
        Me.Defaults6BindingSource.DataSource = Me.Tithe6DataSet
        '
        'Defaults6TableAdapter
        '
        Me.Defaults6TableAdapter.ClearBeforeFill = True
        '
        'Tither6BindingSource
        '
        Me.Tither6BindingSource.DataMember = "Tither"
        Me.Tither6BindingSource.DataSource = Me.Tithe6DataSet
        '
        'Tither6TableAdapter
        '
        Me.Tither6TableAdapter.ClearBeforeFill = True
        '
        'Tithes6BindingSource
        '
        Me.Tithes6BindingSource.DataMember = "Tithes"
        Me.Tithes6BindingSource.DataSource = Me.Tithe6DataSet
        '
        'Tithes6TableAdapter
        '
        Me.Tithes6TableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 203)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(451, 23)
        Me.ProgressBar1.TabIndex = 5
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Location = New System.Drawing.Point(13, 230)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(37, 13)
        Me.LabelStatus.TabIndex = 6
        Me.LabelStatus.Text = "Status"
        '
        'ButtonSelectMDF
        '
        Me.ButtonSelectMDF.Location = New System.Drawing.Point(12, 15)
        Me.ButtonSelectMDF.Name = "ButtonSelectMDF"
        Me.ButtonSelectMDF.Size = New System.Drawing.Size(451, 23)
        Me.ButtonSelectMDF.TabIndex = 7
        Me.ButtonSelectMDF.Text = "Select Tithe5 Data File"
        Me.ButtonSelectMDF.UseVisualStyleBackColor = True
        '
        'ButtonSelectDB3
        '
        Me.ButtonSelectDB3.Location = New System.Drawing.Point(12, 96)
        Me.ButtonSelectDB3.Name = "ButtonSelectDB3"
        Me.ButtonSelectDB3.Size = New System.Drawing.Size(451, 23)
        Me.ButtonSelectDB3.TabIndex = 8
        Me.ButtonSelectDB3.Text = "Select Tithe6 Data File"
        Me.ButtonSelectDB3.UseVisualStyleBackColor = True
        '
        'LabelT5
        '
        Me.LabelT5.AutoSize = True
        Me.LabelT5.Location = New System.Drawing.Point(13, 40)
        Me.LabelT5.Name = "LabelT5"
        Me.LabelT5.Size = New System.Drawing.Size(94, 13)
        Me.LabelT5.TabIndex = 9
        Me.LabelT5.Text = "Path to Tithe.MDF"
        '
        'LabelT6
        '
        Me.LabelT6.AutoSize = True
        Me.LabelT6.Location = New System.Drawing.Point(9, 122)
        Me.LabelT6.Name = "LabelT6"
        Me.LabelT6.Size = New System.Drawing.Size(92, 13)
        Me.LabelT6.TabIndex = 10
        Me.LabelT6.Text = "Path to Tithe.DB3"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 273)
        Me.Controls.Add(Me.LabelT6)
        Me.Controls.Add(Me.LabelT5)
        Me.Controls.Add(Me.ButtonSelectDB3)
        Me.Controls.Add(Me.ButtonSelectMDF)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonConvert)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tithe MSSQL 2 SQLite"
        CType(Me.Tithe5DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Accounts5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Defaults5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tither5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tithes5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tithe6DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Accounts6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Defaults6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tither6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tithes6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonConvert As System.Windows.Forms.Button
    Friend WithEvents Tithe5DataSet As MSSQL2SQLite.Tithe5DataSet
    Friend WithEvents Accounts5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Accounts5TableAdapter As MSSQL2SQLite.Tithe5DataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents Defaults5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Defaults5TableAdapter As MSSQL2SQLite.Tithe5DataSetTableAdapters.DefaultsTableAdapter
    Friend WithEvents Tither5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tither5TableAdapter As MSSQL2SQLite.Tithe5DataSetTableAdapters.TitherTableAdapter
    Friend WithEvents Tithes5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tithes5TableAdapter As MSSQL2SQLite.Tithe5DataSetTableAdapters.TithesTableAdapter
    Friend WithEvents Tithe6DataSet As MSSQL2SQLite.Tithe6DataSet
    Friend WithEvents Accounts6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Accounts6TableAdapter As MSSQL2SQLite.Tithe6DataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents Defaults6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Defaults6TableAdapter As MSSQL2SQLite.Tithe6DataSetTableAdapters.DefaultsTableAdapter
    Friend WithEvents Tither6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tither6TableAdapter As MSSQL2SQLite.Tithe6DataSetTableAdapters.TitherTableAdapter
    Friend WithEvents Tithes6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tithes6TableAdapter As MSSQL2SQLite.Tithe6DataSetTableAdapters.TithesTableAdapter
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectMDF As System.Windows.Forms.Button
    Friend WithEvents ButtonSelectDB3 As System.Windows.Forms.Button
    Friend WithEvents LabelT5 As System.Windows.Forms.Label
    Friend WithEvents LabelT6 As System.Windows.Forms.Label

End Class
