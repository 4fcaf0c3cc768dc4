<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBackupTithe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBackupTithe))
        Me.ButtonBackup = New System.Windows.Forms.Button()
        Me.ButtonRestore1 = New System.Windows.Forms.Button()
        Me.LabelDataPath = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonRestore2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonBackup
        '
        Me.ButtonBackup.Location = New System.Drawing.Point(54, 34)
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.Size = New System.Drawing.Size(297, 23)
        Me.ButtonBackup.TabIndex = 0
        Me.ButtonBackup.Text = "Backup To A USB Drive"
        Me.ButtonBackup.UseVisualStyleBackColor = True
        '
        'ButtonRestore1
        '
        Me.ButtonRestore1.Location = New System.Drawing.Point(54, 63)
        Me.ButtonRestore1.Name = "ButtonRestore1"
        Me.ButtonRestore1.Size = New System.Drawing.Size(297, 23)
        Me.ButtonRestore1.TabIndex = 1
        Me.ButtonRestore1.Text = "Restore Data1\Tithe.DB3  From a USB Drive"
        Me.ButtonRestore1.UseVisualStyleBackColor = True
        '
        'LabelDataPath
        '
        Me.LabelDataPath.AutoSize = True
        Me.LabelDataPath.Location = New System.Drawing.Point(3, 153)
        Me.LabelDataPath.Name = "LabelDataPath"
        Me.LabelDataPath.Size = New System.Drawing.Size(96, 13)
        Me.LabelDataPath.TabIndex = 2
        Me.LabelDataPath.Text = "Parent Data Folder"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonRestore2
        '
        Me.ButtonRestore2.Location = New System.Drawing.Point(54, 92)
        Me.ButtonRestore2.Name = "ButtonRestore2"
        Me.ButtonRestore2.Size = New System.Drawing.Size(297, 23)
        Me.ButtonRestore2.TabIndex = 3
        Me.ButtonRestore2.Text = "Restore Data2\Tithe.DB3 From a USB Drive"
        Me.ButtonRestore2.UseVisualStyleBackColor = True
        '
        'FormBackupTithe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 175)
        Me.Controls.Add(Me.ButtonRestore2)
        Me.Controls.Add(Me.LabelDataPath)
        Me.Controls.Add(Me.ButtonRestore1)
        Me.Controls.Add(Me.ButtonBackup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBackupTithe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup Tithe"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonBackup As System.Windows.Forms.Button
    Friend WithEvents ButtonRestore1 As System.Windows.Forms.Button
    Friend WithEvents LabelDataPath As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonRestore2 As System.Windows.Forms.Button

End Class
