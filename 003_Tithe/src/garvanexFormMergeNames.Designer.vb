<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormMergeNames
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormMergeNames))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonMerge = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DataSetTitherSQLite = New Tithe.DataSetTitherSQLite()
        Me.TitherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTitherSQLiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitherTableAdapter = New Tithe.DataSetTitherSQLiteTableAdapters.TitherTableAdapter()
        Me.LabelMergeNameNote = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelMergedName = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DataSetTitherSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTitherSQLiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonMerge)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 180)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 31)
        Me.Panel1.TabIndex = 0
        '
        'ButtonMerge
        '
        Me.ButtonMerge.Location = New System.Drawing.Point(105, 4)
        Me.ButtonMerge.Name = "ButtonMerge"
        Me.ButtonMerge.Size = New System.Drawing.Size(167, 23)
        Me.ButtonMerge.TabIndex = 1
        Me.ButtonMerge.Text = "Merge the Names"
        Me.ButtonMerge.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(6, 4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TitherBindingSource
        Me.ListBox1.DisplayMember = "LabelName"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(7, 25)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(265, 121)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.ValueMember = "LabelName"
        '
        'DataSetTitherSQLite
        '
        Me.DataSetTitherSQLite.DataSetName = "DataSetTitherSQLite"
        Me.DataSetTitherSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TitherBindingSource
        '
        Me.TitherBindingSource.DataMember = "Tither"
        Me.TitherBindingSource.DataSource = Me.DataSetTitherSQLite
        '
        'DataSetTitherSQLiteBindingSource
        '
        Me.DataSetTitherSQLiteBindingSource.DataSource = Me.DataSetTitherSQLite
        Me.DataSetTitherSQLiteBindingSource.Position = 0
        '
        'TitherTableAdapter
        '
        Me.TitherTableAdapter.ClearBeforeFill = True
        '
        'LabelMergeNameNote
        '
        Me.LabelMergeNameNote.AutoSize = True
        Me.LabelMergeNameNote.Location = New System.Drawing.Point(4, 9)
        Me.LabelMergeNameNote.Name = "LabelMergeNameNote"
        Me.LabelMergeNameNote.Size = New System.Drawing.Size(206, 13)
        Me.LabelMergeNameNote.TabIndex = 2
        Me.LabelMergeNameNote.Text = "Move the donations of the selected name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Into this Name:"
        '
        'LabelMergedName
        '
        Me.LabelMergedName.Location = New System.Drawing.Point(88, 160)
        Me.LabelMergedName.Name = "LabelMergedName"
        Me.LabelMergedName.Size = New System.Drawing.Size(184, 13)
        Me.LabelMergedName.TabIndex = 4
        Me.LabelMergedName.Text = "Merged Name"
        '
        'garvanexFormMergeNames
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 211)
        Me.Controls.Add(Me.LabelMergedName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMergeNameNote)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormMergeNames"
        Me.Text = "Merge Names"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataSetTitherSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTitherSQLiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DataSetTitherSQLite As Tithe.DataSetTitherSQLite
    Friend WithEvents DataSetTitherSQLiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TitherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TitherTableAdapter As Tithe.DataSetTitherSQLiteTableAdapters.TitherTableAdapter
    Friend WithEvents LabelMergeNameNote As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelMergedName As System.Windows.Forms.Label
    Friend WithEvents ButtonMerge As System.Windows.Forms.Button
End Class
