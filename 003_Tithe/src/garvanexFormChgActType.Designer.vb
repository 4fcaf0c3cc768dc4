<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormChgActType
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormChgActType))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.ButtonCancel = New System.Windows.Forms.Button()
    Me.ButtonSave = New System.Windows.Forms.Button()
    Me.LabelOriginalType = New System.Windows.Forms.Label()
    Me.LabelNewType = New System.Windows.Forms.Label()
    Me.LabelAccountNumber = New System.Windows.Forms.Label()
    Me.TextBoxDeductibleToNondeduct = New System.Windows.Forms.TextBox()
    Me.TextBoxNonDeductTodeductible = New System.Windows.Forms.TextBox()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.ButtonCancel)
    Me.Panel1.Controls.Add(Me.ButtonSave)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(0, 131)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(284, 31)
    Me.Panel1.TabIndex = 0
    '
    'ButtonCancel
    '
    Me.ButtonCancel.Location = New System.Drawing.Point(3, 5)
    Me.ButtonCancel.Name = "ButtonCancel"
    Me.ButtonCancel.Size = New System.Drawing.Size(57, 23)
    Me.ButtonCancel.TabIndex = 1
    Me.ButtonCancel.Text = "Exit"
    Me.ButtonCancel.UseVisualStyleBackColor = True
    '
    'ButtonSave
    '
    Me.ButtonSave.Location = New System.Drawing.Point(66, 5)
    Me.ButtonSave.Name = "ButtonSave"
    Me.ButtonSave.Size = New System.Drawing.Size(215, 23)
    Me.ButtonSave.TabIndex = 0
    Me.ButtonSave.Text = "Change Account Type"
    Me.ButtonSave.UseVisualStyleBackColor = True
    '
    'LabelOriginalType
    '
    Me.LabelOriginalType.AutoSize = True
    Me.LabelOriginalType.Location = New System.Drawing.Point(43, 45)
    Me.LabelOriginalType.Name = "LabelOriginalType"
    Me.LabelOriginalType.Size = New System.Drawing.Size(72, 13)
    Me.LabelOriginalType.TabIndex = 1
    Me.LabelOriginalType.Text = "Original Type:"
    '
    'LabelNewType
    '
    Me.LabelNewType.AutoSize = True
    Me.LabelNewType.Location = New System.Drawing.Point(43, 72)
    Me.LabelNewType.Name = "LabelNewType"
    Me.LabelNewType.Size = New System.Drawing.Size(59, 13)
    Me.LabelNewType.TabIndex = 2
    Me.LabelNewType.Text = "New Type:"
    '
    'LabelAccountNumber
    '
    Me.LabelAccountNumber.AutoSize = True
    Me.LabelAccountNumber.Location = New System.Drawing.Point(43, 18)
    Me.LabelAccountNumber.Name = "LabelAccountNumber"
    Me.LabelAccountNumber.Size = New System.Drawing.Size(87, 13)
    Me.LabelAccountNumber.TabIndex = 3
    Me.LabelAccountNumber.Text = "Account Number"
    '
    'TextBoxDeductibleToNondeduct
    '
    Me.TextBoxDeductibleToNondeduct.Location = New System.Drawing.Point(4, 90)
    Me.TextBoxDeductibleToNondeduct.Multiline = True
    Me.TextBoxDeductibleToNondeduct.Name = "TextBoxDeductibleToNondeduct"
    Me.TextBoxDeductibleToNondeduct.Size = New System.Drawing.Size(126, 20)
    Me.TextBoxDeductibleToNondeduct.TabIndex = 4
    Me.TextBoxDeductibleToNondeduct.Text = "TextBoxDeductibleToNondeduct" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.TextBoxDeductibleToNondeduct.Visible = False
    '
    'TextBoxNonDeductTodeductible
    '
    Me.TextBoxNonDeductTodeductible.Location = New System.Drawing.Point(136, 90)
    Me.TextBoxNonDeductTodeductible.Multiline = True
    Me.TextBoxNonDeductTodeductible.Name = "TextBoxNonDeductTodeductible"
    Me.TextBoxNonDeductTodeductible.Size = New System.Drawing.Size(126, 20)
    Me.TextBoxNonDeductTodeductible.TabIndex = 5
    Me.TextBoxNonDeductTodeductible.Text = "TextBoxNonDeductTodeductible"
    Me.TextBoxNonDeductTodeductible.Visible = False
    '
    'garvanexFormChgActType
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(284, 162)
    Me.Controls.Add(Me.TextBoxNonDeductTodeductible)
    Me.Controls.Add(Me.TextBoxDeductibleToNondeduct)
    Me.Controls.Add(Me.LabelAccountNumber)
    Me.Controls.Add(Me.LabelNewType)
    Me.Controls.Add(Me.LabelOriginalType)
    Me.Controls.Add(Me.Panel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "garvanexFormChgActType"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Change Account Type"
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents ButtonCancel As System.Windows.Forms.Button
  Friend WithEvents ButtonSave As System.Windows.Forms.Button
  Friend WithEvents LabelOriginalType As System.Windows.Forms.Label
  Friend WithEvents LabelNewType As System.Windows.Forms.Label
  Friend WithEvents LabelAccountNumber As System.Windows.Forms.Label
  Friend WithEvents TextBoxDeductibleToNondeduct As System.Windows.Forms.TextBox
  Friend WithEvents TextBoxNonDeductTodeductible As System.Windows.Forms.TextBox
End Class
