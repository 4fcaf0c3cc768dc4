<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZip2City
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormZip2City))
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LookUpEditZip2City = New DevExpress.XtraEditors.LookUpEdit()
        Me.Zip2CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetZip2CitySQLite = New Tithe.DataSetZip2CitySQLite()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.Zip2CityTableAdapter = New Tithe.DataSetZip2CitySQLiteTableAdapters.Zip2CityTableAdapter()
        CType(Me.LookUpEditZip2City.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zip2CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetZip2CitySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LookUpEditZip2City
        '
        Me.LookUpEditZip2City.EnterMoveNextControl = True
        Me.LookUpEditZip2City.Location = New System.Drawing.Point(12, 32)
        Me.LookUpEditZip2City.Name = "LookUpEditZip2City"
        Me.LookUpEditZip2City.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, False)})
        Me.LookUpEditZip2City.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Zip", "Zip", 25, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("City", "City", 35, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("State", "State", 25, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.LookUpEditZip2City.Properties.DataSource = Me.Zip2CityBindingSource
        Me.LookUpEditZip2City.Properties.DisplayMember = "Zip"
        Me.LookUpEditZip2City.Properties.NullText = "Enter Zip"
        Me.LookUpEditZip2City.Properties.PopupWidth = 250
        Me.LookUpEditZip2City.Properties.ValueMember = "Zip"
        Me.LookUpEditZip2City.Size = New System.Drawing.Size(260, 20)
        Me.LookUpEditZip2City.TabIndex = 61
        Me.LookUpEditZip2City.TabStop = False
        Me.LookUpEditZip2City.ToolTipTitle = "Lookup by Zip"
        '
        'Zip2CityBindingSource
        '
        Me.Zip2CityBindingSource.DataMember = "Zip2City"
        Me.Zip2CityBindingSource.DataSource = Me.DataSetZip2CitySQLite
        '
        'DataSetZip2CitySQLite
        '
        Me.DataSetZip2CitySQLite.DataSetName = "DataSetZip2CitySQLite"
        Me.DataSetZip2CitySQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Controls.Add(Me.ButtonPaste)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 35)
        Me.Panel1.TabIndex = 63
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(3, 6)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 1
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonPaste
        '
        Me.ButtonPaste.Location = New System.Drawing.Point(84, 6)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(188, 23)
        Me.ButtonPaste.TabIndex = 0
        Me.ButtonPaste.Text = "Paste City-St-Zip"
        Me.ButtonPaste.UseVisualStyleBackColor = True
        '
        'Zip2CityTableAdapter
        '
        Me.Zip2CityTableAdapter.ClearBeforeFill = True
        '
        'FormZip2City
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 136)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LookUpEditZip2City)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormZip2City"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zip to City Lookup"
        CType(Me.LookUpEditZip2City.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zip2CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetZip2CitySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LookUpEditZip2City As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ButtonPaste As System.Windows.Forms.Button
    Friend WithEvents DataSetZip2CitySQLite As Tithe.DataSetZip2CitySQLite
    Friend WithEvents Zip2CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Zip2CityTableAdapter As Tithe.DataSetZip2CitySQLiteTableAdapters.Zip2CityTableAdapter
End Class
