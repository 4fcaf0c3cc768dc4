<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormSetRepOpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormSetRepOpt))
        Me.CheckBoxAllowEdit = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOptPledge = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOptActTypes = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOptCanadian = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOptInclude = New System.Windows.Forms.CheckBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxReportName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'CheckBoxAllowEdit
        '
        Me.CheckBoxAllowEdit.AutoSize = True
        Me.CheckBoxAllowEdit.Location = New System.Drawing.Point(22, 27)
        Me.CheckBoxAllowEdit.Name = "CheckBoxAllowEdit"
        Me.CheckBoxAllowEdit.Size = New System.Drawing.Size(221, 17)
        Me.CheckBoxAllowEdit.TabIndex = 0
        Me.CheckBoxAllowEdit.Text = "AllowEdit- Yellow for no and green for yes"
        Me.CheckBoxAllowEdit.UseVisualStyleBackColor = True
        '
        'CheckBoxOptPledge
        '
        Me.CheckBoxOptPledge.AutoSize = True
        Me.CheckBoxOptPledge.Location = New System.Drawing.Point(22, 50)
        Me.CheckBoxOptPledge.Name = "CheckBoxOptPledge"
        Me.CheckBoxOptPledge.Size = New System.Drawing.Size(240, 17)
        Me.CheckBoxOptPledge.TabIndex = 1
        Me.CheckBoxOptPledge.Text = "OptPledge- Pledge data on the actual report?"
        Me.CheckBoxOptPledge.UseVisualStyleBackColor = True
        '
        'CheckBoxOptActTypes
        '
        Me.CheckBoxOptActTypes.AutoSize = True
        Me.CheckBoxOptActTypes.Location = New System.Drawing.Point(22, 73)
        Me.CheckBoxOptActTypes.Name = "CheckBoxOptActTypes"
        Me.CheckBoxOptActTypes.Size = New System.Drawing.Size(245, 17)
        Me.CheckBoxOptActTypes.TabIndex = 2
        Me.CheckBoxOptActTypes.Text = "OptActTypes- Non Deduct data on the report?"
        Me.CheckBoxOptActTypes.UseVisualStyleBackColor = True
        '
        'CheckBoxOptCanadian
        '
        Me.CheckBoxOptCanadian.AutoSize = True
        Me.CheckBoxOptCanadian.Location = New System.Drawing.Point(22, 128)
        Me.CheckBoxOptCanadian.Name = "CheckBoxOptCanadian"
        Me.CheckBoxOptCanadian.Size = New System.Drawing.Size(262, 17)
        Me.CheckBoxOptCanadian.TabIndex = 3
        Me.CheckBoxOptCanadian.Text = "OptCanadian- Report was designed for Canadians"
        Me.CheckBoxOptCanadian.UseVisualStyleBackColor = True
        '
        'CheckBoxOptInclude
        '
        Me.CheckBoxOptInclude.AutoSize = True
        Me.CheckBoxOptInclude.Location = New System.Drawing.Point(22, 151)
        Me.CheckBoxOptInclude.Name = "CheckBoxOptInclude"
        Me.CheckBoxOptInclude.Size = New System.Drawing.Size(171, 17)
        Me.CheckBoxOptInclude.TabIndex = 4
        Me.CheckBoxOptInclude.Text = "OptInclude- Include this report "
        Me.CheckBoxOptInclude.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(7, 229)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(265, 23)
        Me.ButtonSave.TabIndex = 5
        Me.ButtonSave.Text = "&Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxReportName
        '
        Me.TextBoxReportName.Location = New System.Drawing.Point(12, 199)
        Me.TextBoxReportName.Name = "TextBoxReportName"
        Me.TextBoxReportName.Size = New System.Drawing.Size(260, 20)
        Me.TextBoxReportName.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Report Name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(41, 88)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(291, 32)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Text = "If this option is checked, there will be another report that has the same name, bu" &
    "t is not checked."
        '
        'garvanexFormSetRepOpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 270)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxReportName)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.CheckBoxOptInclude)
        Me.Controls.Add(Me.CheckBoxOptCanadian)
        Me.Controls.Add(Me.CheckBoxOptActTypes)
        Me.Controls.Add(Me.CheckBoxOptPledge)
        Me.Controls.Add(Me.CheckBoxAllowEdit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormSetRepOpt"
        Me.Text = "Manually Set Report Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxAllowEdit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOptPledge As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOptActTypes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOptCanadian As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOptInclude As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxReportName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
