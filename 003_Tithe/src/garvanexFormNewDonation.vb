''' <summary>
''' Enters up to eight gift lines for the donor picked on garvanexFormTithes. The Tithes buttons
''' set LabelName and PledgeDonationPPP ("Donation", "Pledge" or "PPP") on the default instance
''' before showing it; garvanexFormQuid reads CalcEditN and QuidDeductibleAmt through it too.
''' </summary>
Public Class garvanexFormNewDonation
    ' Deductible part of each line on a Quid Pro Quo account, written back by garvanexFormQuid.
    Public QuidDeductibleAmt(7) As Decimal
    Public QuidDeductibleAmtRow As Integer = 0
    Private ThePledgeDonationPPP As String = "Donation"
    Private AccountEdits() As DevExpress.XtraEditors.LookUpEdit
    Private AmountEdits() As DevExpress.XtraEditors.CalcEdit

    Public Property LabelName As String
        Get
            Return LabelTitherName.Text
        End Get
        Set(value As String)
            LabelTitherName.Text = value
        End Set
    End Property

    Public Property PledgeDonationPPP As String
        Get
            Return ThePledgeDonationPPP
        End Get
        Set(value As String)
            ThePledgeDonationPPP = value
            Me.Text = IIf(value = "PPP", "New Pre-paid Pledge", "New " & value)
        End Set
    End Property

    Private Sub garvanexFormNewDonation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AccountEdits = {LookUpEditAccount1, LookUpEditAccount2, LookUpEditAccount3, LookUpEditAccount4, LookUpEditAccount5, LookUpEditAccount6, LookUpEditAccount7, LookUpEditAccount8}
        AmountEdits = {CalcEdit1, CalcEdit2, CalcEdit3, CalcEdit4, CalcEdit5, CalcEdit6, CalcEdit7, CalcEdit8}
        Me.AccountsTableAdapter.Fill(Me.DataSetQueryActOnlySQLite.Accounts)
        DateEditTheDate.DateTime = Date.Today
        DateEditBecomesDonation.DateTime = Date.Today
        LabelCheckNum.Visible = garvanexFormDefaults.DefaultsR.CheckNumbers
        TextEditCheckNum.Visible = garvanexFormDefaults.DefaultsR.CheckNumbers
        LabelNote.Visible = garvanexFormDefaults.DefaultsR.TithesNotes
        TextEditNote.Visible = garvanexFormDefaults.DefaultsR.TithesNotes
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes one Tithes row per line with an amount. A pledge goes to PledgeAmt; a donation goes
    ''' to TitheAmt or NonDeductAmt by its account type, and a Quid Pro Quo line is split through
    ''' garvanexFormQuid. A pre-paid pledge writes the pledge row and a donation row dated
    ''' DateEditBecomesDonation.
    ''' </summary>
    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Dim TitherID As Long = garvanexFormTithes.TitherR.TitherID
        Dim Deductible As Decimal = 0D
        Try
            For i As Integer = 0 To 7
                If AmountEdits(i).Value > 0D Then
                    If PledgeDonationPPP <> "Donation" Then
                        garvanexFormTithes.TithesTableAdapterSQLite.InsertQuery(TitherID, 0D, AmountEdits(i).Value, 0D, AccountEdits(i).Text, DateEditTheDate.DateTime.Date, TextEditCheckNum.Text, TextEditNote.Text)
                    End If
                    If PledgeDonationPPP <> "Pledge" Then
                        Select Case garvanexFormTithes.TithesTableAdapterSQLite.GetAccountType(AccountEdits(i).Text)
                            Case "Nondeductible"
                                Deductible = 0D
                            Case "Quid Pro Quo"
                                Dim QuidForm As New garvanexFormQuid
                                QuidDeductibleAmtRow = i
                                QuidForm.ShowDialog()
                                Deductible = QuidDeductibleAmt(i)
                            Case Else
                                Deductible = AmountEdits(i).Value
                        End Select
                        garvanexFormTithes.TithesTableAdapterSQLite.InsertQuery(TitherID, Deductible, 0D, AmountEdits(i).Value - Deductible, AccountEdits(i).Text,
                                        IIf(PledgeDonationPPP = "PPP", DateEditBecomesDonation.DateTime.Date, DateEditTheDate.DateTime.Date), TextEditCheckNum.Text, TextEditNote.Text)
                    End If
                End If
            Next
            garvanexFormTithes.RefreshTithes(garvanexFormTithes.TithesBindingSource)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub garvanexFormNewDonation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The Tithes buttons place the form here the next time it opens.
        garvanexFormTithes.garvanexFormNewDonationLocation = Me.Location
    End Sub

End Class
