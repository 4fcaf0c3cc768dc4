<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormQuid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormQuid))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CalcEditDeductibleAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelTotalAmt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelNondeductibleAmt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.CalcEditDeductibleAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Deductible Amount"
        '
        'CalcEditDeductibleAmt
        '
        Me.CalcEditDeductibleAmt.Location = New System.Drawing.Point(178, 48)
        Me.CalcEditDeductibleAmt.Name = "CalcEditDeductibleAmt"
        Me.CalcEditDeductibleAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditDeductibleAmt.Properties.DisplayFormat.FormatString = "c2"
        Me.CalcEditDeductibleAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditDeductibleAmt.Properties.Mask.EditMask = "c2"
        Me.CalcEditDeductibleAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditDeductibleAmt.Properties.ValidateOnEnterKey = True
        Me.CalcEditDeductibleAmt.Size = New System.Drawing.Size(100, 20)
        Me.CalcEditDeductibleAmt.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(96, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Total Amount"
        '
        'LabelTotalAmt
        '
        Me.LabelTotalAmt.AutoSize = True
        Me.LabelTotalAmt.Location = New System.Drawing.Point(181, 26)
        Me.LabelTotalAmt.Name = "LabelTotalAmt"
        Me.LabelTotalAmt.Size = New System.Drawing.Size(49, 13)
        Me.LabelTotalAmt.TabIndex = 5
        Me.LabelTotalAmt.Text = "TotalAmt"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Nondeductible Amount"
        '
        'LabelNondeductibleAmt
        '
        Me.LabelNondeductibleAmt.AutoSize = True
        Me.LabelNondeductibleAmt.Location = New System.Drawing.Point(181, 80)
        Me.LabelNondeductibleAmt.Name = "LabelNondeductibleAmt"
        Me.LabelNondeductibleAmt.Size = New System.Drawing.Size(97, 13)
        Me.LabelNondeductibleAmt.TabIndex = 7
        Me.LabelNondeductibleAmt.Text = "Nondeductibel Amt"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(124, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "F4  Open/Close Pulldown"
        '
        'garvanexFormQuid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 135)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelNondeductibleAmt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelTotalAmt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CalcEditDeductibleAmt)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "garvanexFormQuid"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quid Pro Quo"
        Me.TopMost = True
        CType(Me.CalcEditDeductibleAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CalcEditDeductibleAmt As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalAmt As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelNondeductibleAmt As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
