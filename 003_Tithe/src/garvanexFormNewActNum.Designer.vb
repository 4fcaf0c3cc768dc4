<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormNewActNum
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormNewActNum))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonProcessNewActNum = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TextBoxNewActNum = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxAccountType = New System.Windows.Forms.ComboBox()
        Me.AccountNoteMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.AccountNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelAccountName = New System.Windows.Forms.Label()
        Me.LabelAccountType = New System.Windows.Forms.Label()
        Me.LabelAccountNote = New System.Windows.Forms.Label()
        Me.LabelNote = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.AccountNoteMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonProcessNewActNum)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 224)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 30)
        Me.Panel1.TabIndex = 1
        '
        'ButtonProcessNewActNum
        '
        Me.ButtonProcessNewActNum.Location = New System.Drawing.Point(135, 3)
        Me.ButtonProcessNewActNum.Name = "ButtonProcessNewActNum"
        Me.ButtonProcessNewActNum.Size = New System.Drawing.Size(162, 23)
        Me.ButtonProcessNewActNum.TabIndex = 1
        Me.ButtonProcessNewActNum.Text = "Save And Exit"
        Me.ButtonProcessNewActNum.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(3, 3)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(69, 23)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "Cancel"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'TextBoxNewActNum
        '
        Me.TextBoxNewActNum.Location = New System.Drawing.Point(107, 22)
        Me.TextBoxNewActNum.Name = "TextBoxNewActNum"
        Me.TextBoxNewActNum.Size = New System.Drawing.Size(89, 20)
        Me.TextBoxNewActNum.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Account Number"
        '
        'ComboBoxAccountType
        '
        Me.ComboBoxAccountType.FormattingEnabled = True
        Me.ComboBoxAccountType.Items.AddRange(New Object() {"Deductible", "Nondeductible", "Quid Pro Quo"})
        Me.ComboBoxAccountType.Location = New System.Drawing.Point(107, 97)
        Me.ComboBoxAccountType.Name = "ComboBoxAccountType"
        Me.ComboBoxAccountType.Size = New System.Drawing.Size(240, 21)
        Me.ComboBoxAccountType.TabIndex = 11
        '
        'AccountNoteMemoEdit
        '
        Me.AccountNoteMemoEdit.Location = New System.Drawing.Point(107, 124)
        Me.AccountNoteMemoEdit.Name = "AccountNoteMemoEdit"
        Me.AccountNoteMemoEdit.Size = New System.Drawing.Size(240, 63)
        Me.AccountNoteMemoEdit.TabIndex = 13
        '
        'AccountNameTextEdit
        '
        Me.AccountNameTextEdit.EnterMoveNextControl = True
        Me.AccountNameTextEdit.Location = New System.Drawing.Point(107, 71)
        Me.AccountNameTextEdit.Name = "AccountNameTextEdit"
        Me.AccountNameTextEdit.Size = New System.Drawing.Size(240, 20)
        Me.AccountNameTextEdit.TabIndex = 10
        '
        'LabelAccountName
        '
        Me.LabelAccountName.AutoSize = True
        Me.LabelAccountName.Location = New System.Drawing.Point(4, 74)
        Me.LabelAccountName.Name = "LabelAccountName"
        Me.LabelAccountName.Size = New System.Drawing.Size(78, 13)
        Me.LabelAccountName.TabIndex = 15
        Me.LabelAccountName.Text = "Account Name"
        '
        'LabelAccountType
        '
        Me.LabelAccountType.AutoSize = True
        Me.LabelAccountType.Location = New System.Drawing.Point(4, 100)
        Me.LabelAccountType.Name = "LabelAccountType"
        Me.LabelAccountType.Size = New System.Drawing.Size(74, 13)
        Me.LabelAccountType.TabIndex = 16
        Me.LabelAccountType.Text = "Account Type"
        '
        'LabelAccountNote
        '
        Me.LabelAccountNote.AutoSize = True
        Me.LabelAccountNote.Location = New System.Drawing.Point(4, 126)
        Me.LabelAccountNote.Name = "LabelAccountNote"
        Me.LabelAccountNote.Size = New System.Drawing.Size(73, 13)
        Me.LabelAccountNote.TabIndex = 17
        Me.LabelAccountNote.Text = "Account Note"
        '
        'LabelNote
        '
        Me.LabelNote.AutoSize = True
        Me.LabelNote.Location = New System.Drawing.Point(202, 8)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(187, 52)
        Me.LabelNote.TabIndex = 18
        Me.LabelNote.Text = "Note:  If you change the account " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "number to an existing account number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the same type, you will have the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "option to merge the two accounts.  "
        '
        'garvanexFormNewActNum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 254)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.LabelAccountNote)
        Me.Controls.Add(Me.LabelAccountType)
        Me.Controls.Add(Me.LabelAccountName)
        Me.Controls.Add(Me.ComboBoxAccountType)
        Me.Controls.Add(Me.AccountNoteMemoEdit)
        Me.Controls.Add(Me.AccountNameTextEdit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxNewActNum)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormNewActNum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Edit Account "
        Me.Panel1.ResumeLayout(False)
        CType(Me.AccountNoteMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ButtonProcessNewActNum As System.Windows.Forms.Button
    Friend WithEvents TextBoxNewActNum As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAccountType As System.Windows.Forms.ComboBox
    Friend WithEvents AccountNoteMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents AccountNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelAccountName As System.Windows.Forms.Label
    Friend WithEvents LabelAccountType As System.Windows.Forms.Label
    Friend WithEvents LabelAccountNote As System.Windows.Forms.Label
    Friend WithEvents LabelNote As System.Windows.Forms.Label
End Class
