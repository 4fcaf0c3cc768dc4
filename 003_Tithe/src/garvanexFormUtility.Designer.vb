<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormUtility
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormUtility))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ImportCSV = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ButtonCopyToClipBoard = New System.Windows.Forms.Button()
        Me.CheckBoxAnalyzeOnly = New System.Windows.Forms.CheckBox()
        Me.ButtonImportCSV = New System.Windows.Forms.Button()
        Me.TextBoxCSV = New System.Windows.Forms.TextBox()
        Me.Import = New System.Windows.Forms.TabPage()
        Me.TextBoxSQL = New System.Windows.Forms.TextBox()
        Me.LabelImportMessage = New System.Windows.Forms.Label()
        Me.ButtonImportFromATithe4ExpFile = New System.Windows.Forms.Button()
        Me.Delete = New System.Windows.Forms.TabPage()
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.ButtonDeleteDonationsByDateRange = New System.Windows.Forms.Button()
        Me.ButtonDeleteAllData = New System.Windows.Forms.Button()
        Me.Replace = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePickerDateReplacement = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePickerDateToReplace = New System.Windows.Forms.DateTimePicker()
        Me.ButtonReplaceDate = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ImportCSV.SuspendLayout()
        Me.Import.SuspendLayout()
        Me.Delete.SuspendLayout()
        Me.Replace.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 232)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 32)
        Me.Panel1.TabIndex = 0
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(10, 4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "E&xit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ImportCSV)
        Me.TabControl1.Controls.Add(Me.Import)
        Me.TabControl1.Controls.Add(Me.Delete)
        Me.TabControl1.Controls.Add(Me.Replace)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(592, 232)
        Me.TabControl1.TabIndex = 1
        '
        'ImportCSV
        '
        Me.ImportCSV.Controls.Add(Me.ButtonHelp)
        Me.ImportCSV.Controls.Add(Me.ProgressBar1)
        Me.ImportCSV.Controls.Add(Me.ButtonCopyToClipBoard)
        Me.ImportCSV.Controls.Add(Me.CheckBoxAnalyzeOnly)
        Me.ImportCSV.Controls.Add(Me.ButtonImportCSV)
        Me.ImportCSV.Controls.Add(Me.TextBoxCSV)
        Me.ImportCSV.Location = New System.Drawing.Point(4, 22)
        Me.ImportCSV.Name = "ImportCSV"
        Me.ImportCSV.Padding = New System.Windows.Forms.Padding(3)
        Me.ImportCSV.Size = New System.Drawing.Size(584, 206)
        Me.ImportCSV.TabIndex = 3
        Me.ImportCSV.Text = "Import CSV File"
        Me.ImportCSV.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 177)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(573, 23)
        Me.ProgressBar1.TabIndex = 4
        '
        'ButtonCopyToClipBoard
        '
        Me.ButtonCopyToClipBoard.Location = New System.Drawing.Point(468, 3)
        Me.ButtonCopyToClipBoard.Name = "ButtonCopyToClipBoard"
        Me.ButtonCopyToClipBoard.Size = New System.Drawing.Size(110, 23)
        Me.ButtonCopyToClipBoard.TabIndex = 3
        Me.ButtonCopyToClipBoard.Text = "Copy to Clipboard"
        Me.ButtonCopyToClipBoard.UseVisualStyleBackColor = True
        '
        'CheckBoxAnalyzeOnly
        '
        Me.CheckBoxAnalyzeOnly.AutoSize = True
        Me.CheckBoxAnalyzeOnly.Checked = True
        Me.CheckBoxAnalyzeOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAnalyzeOnly.Location = New System.Drawing.Point(181, 5)
        Me.CheckBoxAnalyzeOnly.Name = "CheckBoxAnalyzeOnly"
        Me.CheckBoxAnalyzeOnly.Size = New System.Drawing.Size(197, 17)
        Me.CheckBoxAnalyzeOnly.TabIndex = 2
        Me.CheckBoxAnalyzeOnly.Text = "Analyze Only.  Don't make changes."
        Me.CheckBoxAnalyzeOnly.UseVisualStyleBackColor = True
        '
        'ButtonImportCSV
        '
        Me.ButtonImportCSV.Location = New System.Drawing.Point(3, 3)
        Me.ButtonImportCSV.Name = "ButtonImportCSV"
        Me.ButtonImportCSV.Size = New System.Drawing.Size(176, 23)
        Me.ButtonImportCSV.TabIndex = 1
        Me.ButtonImportCSV.Text = "Import CSV File"
        Me.ButtonImportCSV.UseVisualStyleBackColor = True
        '
        'TextBoxCSV
        '
        Me.TextBoxCSV.Location = New System.Drawing.Point(0, 27)
        Me.TextBoxCSV.Multiline = True
        Me.TextBoxCSV.Name = "TextBoxCSV"
        Me.TextBoxCSV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCSV.Size = New System.Drawing.Size(578, 144)
        Me.TextBoxCSV.TabIndex = 0
        Me.TextBoxCSV.Text = resources.GetString("TextBoxCSV.Text")
        '
        'Import
        '
        Me.Import.Controls.Add(Me.TextBoxSQL)
        Me.Import.Controls.Add(Me.LabelImportMessage)
        Me.Import.Controls.Add(Me.ButtonImportFromATithe4ExpFile)
        Me.Import.Location = New System.Drawing.Point(4, 22)
        Me.Import.Name = "Import"
        Me.Import.Padding = New System.Windows.Forms.Padding(3)
        Me.Import.Size = New System.Drawing.Size(584, 206)
        Me.Import.TabIndex = 0
        Me.Import.Text = "Import Tithe 4 Export File"
        Me.Import.UseVisualStyleBackColor = True
        '
        'TextBoxSQL
        '
        Me.TextBoxSQL.Location = New System.Drawing.Point(8, 38)
        Me.TextBoxSQL.Multiline = True
        Me.TextBoxSQL.Name = "TextBoxSQL"
        Me.TextBoxSQL.Size = New System.Drawing.Size(569, 129)
        Me.TextBoxSQL.TabIndex = 5
        '
        'LabelImportMessage
        '
        Me.LabelImportMessage.AutoSize = True
        Me.LabelImportMessage.Location = New System.Drawing.Point(8, 188)
        Me.LabelImportMessage.Name = "LabelImportMessage"
        Me.LabelImportMessage.Size = New System.Drawing.Size(0, 13)
        Me.LabelImportMessage.TabIndex = 2
        '
        'ButtonImportFromATithe4ExpFile
        '
        Me.ButtonImportFromATithe4ExpFile.Location = New System.Drawing.Point(8, 6)
        Me.ButtonImportFromATithe4ExpFile.Name = "ButtonImportFromATithe4ExpFile"
        Me.ButtonImportFromATithe4ExpFile.Size = New System.Drawing.Size(569, 23)
        Me.ButtonImportFromATithe4ExpFile.TabIndex = 3
        Me.ButtonImportFromATithe4ExpFile.Text = "Import From a Tithe 4 Export File"
        Me.ButtonImportFromATithe4ExpFile.UseVisualStyleBackColor = True
        '
        'Delete
        '
        Me.Delete.Controls.Add(Me.DateTimePickerEnd)
        Me.Delete.Controls.Add(Me.Label1)
        Me.Delete.Controls.Add(Me.DateTimePickerStart)
        Me.Delete.Controls.Add(Me.ButtonDeleteDonationsByDateRange)
        Me.Delete.Controls.Add(Me.ButtonDeleteAllData)
        Me.Delete.Location = New System.Drawing.Point(4, 22)
        Me.Delete.Name = "Delete"
        Me.Delete.Padding = New System.Windows.Forms.Padding(3)
        Me.Delete.Size = New System.Drawing.Size(584, 206)
        Me.Delete.TabIndex = 1
        Me.Delete.Text = "Delete"
        Me.Delete.UseVisualStyleBackColor = True
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEnd.Location = New System.Drawing.Point(181, 111)
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        Me.DateTimePickerEnd.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerEnd.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(117, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Through"
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStart.Location = New System.Drawing.Point(9, 111)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerStart.TabIndex = 3
        '
        'ButtonDeleteDonationsByDateRange
        '
        Me.ButtonDeleteDonationsByDateRange.Location = New System.Drawing.Point(8, 74)
        Me.ButtonDeleteDonationsByDateRange.Name = "ButtonDeleteDonationsByDateRange"
        Me.ButtonDeleteDonationsByDateRange.Size = New System.Drawing.Size(260, 37)
        Me.ButtonDeleteDonationsByDateRange.TabIndex = 2
        Me.ButtonDeleteDonationsByDateRange.Text = "Delete Donations/Pledges For a Date Range"
        Me.ButtonDeleteDonationsByDateRange.UseVisualStyleBackColor = True
        '
        'ButtonDeleteAllData
        '
        Me.ButtonDeleteAllData.Location = New System.Drawing.Point(8, 15)
        Me.ButtonDeleteAllData.Name = "ButtonDeleteAllData"
        Me.ButtonDeleteAllData.Size = New System.Drawing.Size(260, 41)
        Me.ButtonDeleteAllData.TabIndex = 0
        Me.ButtonDeleteAllData.Text = "Delete All Data"
        Me.ButtonDeleteAllData.UseVisualStyleBackColor = True
        '
        'Replace
        '
        Me.Replace.Controls.Add(Me.Label3)
        Me.Replace.Controls.Add(Me.DateTimePickerDateReplacement)
        Me.Replace.Controls.Add(Me.Label2)
        Me.Replace.Controls.Add(Me.DateTimePickerDateToReplace)
        Me.Replace.Controls.Add(Me.ButtonReplaceDate)
        Me.Replace.Location = New System.Drawing.Point(4, 22)
        Me.Replace.Name = "Replace"
        Me.Replace.Padding = New System.Windows.Forms.Padding(3)
        Me.Replace.Size = New System.Drawing.Size(584, 206)
        Me.Replace.TabIndex = 2
        Me.Replace.Text = "Replace"
        Me.Replace.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(109, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Replace"
        '
        'DateTimePickerDateReplacement
        '
        Me.DateTimePickerDateReplacement.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDateReplacement.Location = New System.Drawing.Point(373, 58)
        Me.DateTimePickerDateReplacement.Name = "DateTimePickerDateReplacement"
        Me.DateTimePickerDateReplacement.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerDateReplacement.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(308, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "With"
        '
        'DateTimePickerDateToReplace
        '
        Me.DateTimePickerDateToReplace.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDateToReplace.Location = New System.Drawing.Point(184, 58)
        Me.DateTimePickerDateToReplace.Name = "DateTimePickerDateToReplace"
        Me.DateTimePickerDateToReplace.Size = New System.Drawing.Size(87, 20)
        Me.DateTimePickerDateToReplace.TabIndex = 6
        '
        'ButtonReplaceDate
        '
        Me.ButtonReplaceDate.Location = New System.Drawing.Point(17, 11)
        Me.ButtonReplaceDate.Name = "ButtonReplaceDate"
        Me.ButtonReplaceDate.Size = New System.Drawing.Size(548, 41)
        Me.ButtonReplaceDate.TabIndex = 1
        Me.ButtonReplaceDate.Text = "Mass replace a donation/pledge date with a new date"
        Me.ButtonReplaceDate.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(401, 3)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(67, 23)
        Me.ButtonHelp.TabIndex = 5
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'garvanexFormUtility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 264)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormUtility"
        Me.Text = "Utility"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ImportCSV.ResumeLayout(False)
        Me.ImportCSV.PerformLayout()
        Me.Import.ResumeLayout(False)
        Me.Import.PerformLayout()
        Me.Delete.ResumeLayout(False)
        Me.Delete.PerformLayout()
        Me.Replace.ResumeLayout(False)
        Me.Replace.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Import As System.Windows.Forms.TabPage
    Friend WithEvents ButtonImportFromATithe4ExpFile As System.Windows.Forms.Button
    Friend WithEvents Delete As System.Windows.Forms.TabPage
    Friend WithEvents ButtonDeleteAllData As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteDonationsByDateRange As System.Windows.Forms.Button
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelImportMessage As System.Windows.Forms.Label
    Friend WithEvents Replace As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerDateReplacement As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerDateToReplace As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonReplaceDate As System.Windows.Forms.Button
    Friend WithEvents ImportCSV As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxSQL As System.Windows.Forms.TextBox
    Friend WithEvents ButtonImportCSV As System.Windows.Forms.Button
    Friend WithEvents TextBoxCSV As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAnalyzeOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCopyToClipBoard As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
End Class
