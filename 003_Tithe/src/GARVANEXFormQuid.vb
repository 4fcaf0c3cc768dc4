''' <summary>
''' Edits the deductible share of one donation row held by garvanexFormNewDonation. On load, the
''' form reads that form's shared row index QuidDeductibleAmtRow. It copies the matching row total
''' into TotalAmt and the label, and seeds the editor from QuidDeductibleAmt at that row. Each edit
''' shows total minus deductible, validation rejects values not below the total, and closing writes
''' the editor value back to the same row, so the row index must be set before the form loads. The
''' shared control-walking helpers and MulDiv stand apart from this flow.
''' </summary>
Public Class garvanexFormQuid
    ''' <summary>
    ''' Keeps the selected row's total for the change and validation handlers; it stays 0 when the
    ''' row index is outside 0 to 7.
    ''' </summary>
    Dim TotalAmt As Double = 0


    Public Shared Function CountAllControls(ByVal frm As Form) As Integer
        ' This adds the top tier control and then recursively calls
        ' AddContainerControls to add its contained controls.
        Dim num_controls As Integer
        ' Starts from the top-level count, which includes unnamed controls, then adds every named
        ' descendant; for example, two top-level panels each holding three named buttons gives 2 +
        ' 6 = 8, and the collected list is discarded.
        num_controls = frm.Controls.Count
        Dim all_controls As New ArrayList
        Dim ctl As Control

        For Each ctl In frm.Controls
            num_controls += _
                AddContainerControls(ctl, all_controls)
        Next ctl
        Return num_controls
    End Function

    Public Shared Function AllControls(ByVal frm As Form) As ArrayList
        ' This returns an ArrayList listing all of the controls,
        ' starting with the top-level controls and recursing
        ' down into each building out the listing of their children.
        Dim all_controls As New ArrayList
        ' Passing the form itself as the container puts the top-level controls in the list too,
        ' but only the named ones.
        AddContainerControls(frm, all_controls)
        Return all_controls
    End Function
    '----------------------------------------------------------------------------------------------
    Public Shared Function AddContainerControls( _
        ByVal ctlContainer As Control, _
        ByVal colControls As ArrayList) As Integer
        Dim num_children As Integer = 0
        For Each ctl As Control In ctlContainer.Controls
            ' A control with an empty Name is skipped together with its whole subtree, so neither
            ' it nor its children are listed or counted.
            If ctl.Name <> "" Then
                colControls.Add(ctl)
                ' Each control is added before its children, giving a parent-first order; the
                ' return value counts the control itself plus all its listed descendants.
                num_children += AddContainerControls(ctl, colControls)
                num_children += 1
            End If
        Next ctl
        Return num_children
    End Function
    '-----------------------------------------------------------------------
    Public Shared Function MulDiv(ByVal Number As Integer, ByVal Numerator As Integer, ByVal Denominator As Integer) As Integer
        ' A zero denominator yields -1 rather than a division error.
        If Denominator = 0 Then Return -1
        ' The product is computed as Integer and can overflow before dividing; "/" gives a Double
        ' that CType rounds to even, so MulDiv(5, 1, 2) = 2.
        Return CType(Number * Numerator / Denominator, Integer)
    End Function

   
    Private Sub garvanexFormQuid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Row indices 0 to 7 map to CalcEdit1 through CalcEdit8 and to the same slot of
        ' QuidDeductibleAmt.
        If garvanexFormNewDonation.QuidDeductibleAmtRow = 0 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit1.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit1.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(0)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 1 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit2.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit2.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(1)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 2 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit3.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit3.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(2)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 3 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit4.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit4.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(3)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 4 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit5.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit5.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(4)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 5 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit6.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit6.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(5)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 6 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit7.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit7.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(6)
        End If

        If garvanexFormNewDonation.QuidDeductibleAmtRow = 7 Then
            LabelTotalAmt.Text = garvanexFormNewDonation.CalcEdit8.Value.ToString("c2")
            TotalAmt = Convert.ToDouble(garvanexFormNewDonation.CalcEdit8.Value)
            CalcEditDeductibleAmt.Value = garvanexFormNewDonation.QuidDeductibleAmt(7)
        End If

        CalcEditDeductibleAmt.Focus()
    End Sub
  
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Lets a ShowDialog caller see OK; Close then raises FormClosing, which stores the value.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub CalcEditDeductibleAmt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcEditDeductibleAmt.EditValueChanged
        ' For example, a total of 100 and a deductible of 30 shows $70.00.
        LabelNondeductibleAmt.Text = (TotalAmt - CalcEditDeductibleAmt.Value).ToString("c2")
    End Sub

    Private Sub garvanexFormQuid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including closing through the title bar, so the edited value is
        ' saved whatever the DialogResult.
        garvanexFormNewDonation.QuidDeductibleAmt(garvanexFormNewDonation.QuidDeductibleAmtRow) = CalcEditDeductibleAmt.Value
    End Sub

    Private Sub CalcEditDeductibleAmt_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CalcEditDeductibleAmt.Validating
        ' A value equal to the total is also rejected; cancelling keeps focus in the editor until
        ' the value is below the total.
        If CalcEditDeductibleAmt.Value >= TotalAmt Then
            e.Cancel = True

            MsgBox("Value must be less than the total.")
        Else
            e.Cancel = False
        End If
    End Sub
End Class
