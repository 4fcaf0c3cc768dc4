Imports Tithe

''' <summary>Gifts, pledges and pre-paid pledges on garvanexFormNewDonation, and Edit Row and Delete Row.</summary>
Public Class DonationTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new DonationTests for each test, so every test gets its own TitheProgram: a
    ''' fresh temp folder with newly made databases, and SYSTEMDRIVE pointed at it.
    ''' </summary>
    Private ReadOnly tithe As New TitheProgram
    Private t As garvanexFormTithes
    ''' <summary>
    ''' The value AddName returns for the one donor; Row, Gifts and the direct InsertQuery calls use
    ''' it as the donor key.
    ''' </summary>
    Private donor As Long

    ''' <summary>
    ''' Runs after each test; TitheProgram.Dispose closes the program's windows, drops its default
    ''' instances and deletes the temp folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        tithe.Dispose()
    End Sub

    ''' <summary>Opens the Tithes window on one donor and the accounts 100 (Deductible), 200 (Nondeductible) and 300 (Quid Pro Quo).</summary>
    Private Sub OpenOnADonor()
        t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        ' A second deductible account, used by the two-line gift and as the account Edit Row
        ' switches to.
        AddAccount("150", "Deductible")
        AddAccount("200", "Nondeductible")
        AddAccount("300", "Quid Pro Quo")
        donor = AddName(t, "Smith, John")
    End Sub

    ''' <summary>Fills the lines of the entry form shown by the button: account and amount pairs.</summary>
    Private Function Enter(button As Button, ParamArray lines() As Object) As garvanexFormNewDonation
        button.PerformClick()
        ' The entry form is read from the program's default instance once the click returns.
        Dim d = tithe.Forms.garvanexFormNewDonation
        ' Walks the arguments in account and amount pairs, and i \ 2 + 1 numbers the controls:
        ' ("100", 25D, "150", 40D) fills LookUpEditAccount1 and CalcEdit1 at i = 0, then
        ' LookUpEditAccount2 and CalcEdit2 at i = 2. An odd count puts lines(i + 1) past the end
        ' and throws.
        For i = 0 To lines.Length - 1 Step 2
            CType(d.Controls("LookUpEditAccount" & (i \ 2 + 1)), DevExpress.XtraEditors.LookUpEdit).Text = CStr(lines(i))
            CType(d.Controls("CalcEdit" & (i \ 2 + 1)), DevExpress.XtraEditors.CalcEdit).Value = CDec(lines(i + 1))
        Next
        ' Nothing is saved here, so the caller can still set other fields before pressing
        ' ButtonSave, as the pre-paid pledge test does with its date.
        Return d
    End Function

    ''' <summary>
    ''' An empty filter keeps every gift of the donor, and the sort puts them in ascending TithesID
    ''' order, so index 0 is the row inserted first; an index past the last row throws.
    ''' </summary>
    Private Function Row(i As Integer) As DataRow
        Return Gifts(donor).Select("", "TithesID")(i)
    End Function

    <Fact>
    Public Sub NewDonationWritesOneGiftPerLine()
        OpenOnADonor()
        Enter(t.ButtonNewDonation, "100", 25D, "150", 40D).ButtonSave.PerformClick()
        Assert.Equal(2, t.GridView2.RowCount)
        ' The stored amounts come back as Double, so the expected values are Double literals: a
        ' boxed 25D would not equal 25.0 in this element-by-element comparison.
        Assert.Equal(New Object() {25.0, 40.0}, New Object() {Row(0)("TitheAmt"), Row(1)("TitheAmt")})
        Assert.Equal(New Object() {"100", "150"}, New Object() {Row(0)("AccountNum"), Row(1)("AccountNum")})
        ' The form's date is never set, so the gift carries today's date.
        Assert.Equal(Today, Row(1)("TheDate"))
        ' 25 + 40 = 65, formatted as currency with two decimals in the current culture.
        Assert.Equal(65D.ToString("c2"), t.LabelTotalGiven.Text)
    End Sub

    <Fact>
    Public Sub NewDonationWithNoDonorsAsksForNamesFirst()
        ' No AddName here, so the Tithes window opens with no donors at all.
        t = OpenTithes(tithe)
        Using dlg As New DialogAnswerer("OK")
            t.ButtonNewDonation.PerformClick()
            ' Single fails unless exactly one message was recorded.
            Assert.Equal("First Add some Names", dlg.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub ANondeductibleLineLandsInNonDeductAmt()
        OpenOnADonor()
        ' Account 200 is Nondeductible, so its 15 goes to NonDeductAmt and TitheAmt stays 0.
        Enter(t.ButtonNewDonation, "200", 15D).ButtonSave.PerformClick()
        Assert.Equal(New Object() {0.0, 15.0}, New Object() {Row(0)("TitheAmt"), Row(0)("NonDeductAmt")})
    End Sub

    <Fact>
    Public Sub AQuidProQuoLineIsSplitIntoItsDeductibleAndNondeductibleParts()
        OpenOnADonor()
        ' Acts on the quid-pro-quo form that Save opens: it enters the deductible part and
        ' confirms with Button1.
        Dim split As Action(Of Form) = Sub(f)
                                           Dim q = CType(f, garvanexFormQuid)
                                           q.CalcEditDeductibleAmt.Value = 60D
                                           q.Button1.PerformClick()
                                       End Sub
        Using New DialogAnswerer(split)
            Enter(t.ButtonNewDonation, "300", 100D).ButtonSave.PerformClick()
        End Using
        ' A total of 100 with 60 deductible leaves 100 − 60 = 40 in NonDeductAmt.
        Assert.Equal(New Object() {60.0, 40.0}, New Object() {Row(0)("TitheAmt"), Row(0)("NonDeductAmt")})
    End Sub

    <Fact>
    Public Sub AQuidProQuoDeductiblePartOfTheWholeTotalIsRefused()
        OpenOnADonor()
        Dim split As Action(Of Form) = Sub(f)
                                           Dim q = CType(f, garvanexFormQuid)
                                           q.CalcEditDeductibleAmt.Value = 100D
                                           ' A deductible part equal to the whole total fails
                                           ' validation; ValidateChildren returns False when a
                                           ' control's validation is cancelled.
                                           Assert.False(q.ValidateChildren())
                                           ' 99 is accepted, which leaves 100 − 99 = 1
                                           ' nondeductible.
                                           q.CalcEditDeductibleAmt.Value = 99D
                                           q.Button1.PerformClick()
                                       End Sub
        Using dlg As New DialogAnswerer(split, "OK")
            Enter(t.ButtonNewDonation, "300", 100D).ButtonSave.PerformClick()
            Assert.Equal("Value must be less than the total.", dlg.Texts(1))
        End Using
        Assert.Equal(New Object() {99.0, 1.0}, New Object() {Row(0)("TitheAmt"), Row(0)("NonDeductAmt")})
    End Sub

    <Fact>
    Public Sub ANewPledgeLandsInPledgeAmt()
        OpenOnADonor()
        ' A pledge line keeps the amount out of TitheAmt and puts all 500 in PledgeAmt, in a
        ' single row.
        Enter(t.ButtonNewPledge, "100", 500D).ButtonSave.PerformClick()
        Assert.Equal(New Object() {0.0, 500.0}, New Object() {Row(0)("TitheAmt"), Row(0)("PledgeAmt")})
        Assert.Equal(1, t.GridView2.RowCount)
    End Sub

    <Fact>
    Public Sub APrePaidPledgeWritesThePledgeAndTheGiftOnItsDate()
        OpenOnADonor()
        Dim d = Enter(t.ButtonNewPrePaidPledge, "100", 120D)
        Assert.True(d.DateEditBecomesDonation.Visible)
        ' The pledge row keeps today's date; this date goes only to the gift row written with it.
        d.DateEditBecomesDonation.DateTime = New Date(Today.Year, 12, 24)
        d.ButtonSave.PerformClick()
        ' Row(0) is the pledge and Row(1) the gift, because the pledge gets the lower TithesID.
        Assert.Equal(New Object() {0.0, 120.0}, New Object() {Row(0)("TitheAmt"), Row(0)("PledgeAmt")})
        Assert.Equal(Today, Row(0)("TheDate"))
        Assert.Equal(New Object() {120.0, 0.0}, New Object() {Row(1)("TitheAmt"), Row(1)("PledgeAmt")})
        Assert.Equal(New Date(Today.Year, 12, 24), Row(1)("TheDate"))
    End Sub

    <Fact>
    Public Sub EditRowStoresTheAmountDateAndNoteButNotAZeroAmount()
        OpenOnADonor()
        ' Inserted straight through the table adapter, without the entry form: a gift of 50 on
        ' account 100, dated today.
        t.TithesTableAdapterSQLite.InsertQuery(donor, 50D, 0D, 0D, "100", Today, "", "")
        ' Reloads the Tithes data so the grid holds the inserted row before Edit Row reads the
        ' current one.
        t.RefreshTithes(t.TithesBindingSource)
        ' Collects the account box text seen on each Edit Row pass: the first pass adds it after
        ' the refused save, the second before any change.
        Dim accounts As New List(Of String)
        Dim zero As Action(Of Form) = Sub(f)
                                          Dim ed = CType(f, garvanexFormEditDonation)
                                          RaiseActivated(ed)
                                          ed.LookUpEditAccount.Text = "150"
                                          ed.TitheDeductibleCalcEdit.Value = 0D
                                          ed.ButtonSave.PerformClick()
                                          ' Refused: the edit window stays open after Save.
                                          Assert.True(ed.Visible)
                                          RaiseActivated(ed) ' back from the message box
                                          accounts.Add(ed.LookUpEditAccount.Text)
                                          ' Leaves without a second save, so the row still has
                                          ' account 100 when the next Edit Row opens it.
                                          ed.ButtonExit.PerformClick()
                                      End Sub
        Using dlg As New DialogAnswerer(zero, "OK")
            t.ButtonEditDonation.PerformClick()
            Assert.Equal("You must enter a Deductible amount.", dlg.Texts(1))
        End Using
        Dim change As Action(Of Form) = Sub(f)
                                            Dim ed = CType(f, garvanexFormEditDonation)
                                            RaiseActivated(ed)
                                            ' Read before any change, so this is the account the
                                            ' row itself holds.
                                            accounts.Add(ed.LookUpEditAccount.Text)
                                            ed.TitheDeductibleCalcEdit.Value = 75D
                                            ed.TheDateDateEdit.DateTime = Today.AddDays(-3)
                                            ed.NoteMemoEdit.Text = "Easter"
                                            ed.ButtonSave.PerformClick()
                                        End Sub
        Using New DialogAnswerer(change)
            t.ButtonEditDonation.PerformClick()
        End Using
        ' 75 replaces 50, the date is three days back and the note is stored.
        Assert.Equal(New Object() {75.0, Today.AddDays(-3), "Easter"}, New Object() {Row(0)("TitheAmt"), Row(0)("TheDate"), Row(0)("TithesNote")})
        ' The account picked before the message stays; the next Edit Row starts from the row's own.
        Assert.Equal({"150", "100"}, accounts)
    End Sub

    <Fact>
    Public Sub DeleteRowRemovesTheGiftAfterYes()
        OpenOnADonor()
        t.TithesTableAdapterSQLite.InsertQuery(donor, 50D, 0D, 0D, "100", Today, "", "")
        t.RefreshTithes(t.TithesBindingSource)
        ' No keeps the row, so the gift count stays 1.
        Using New DialogAnswerer("No")
            t.ButtonDeleteTithesRow.PerformClick()
        End Using
        Assert.Equal(1, Gifts(donor).Count)
        ' Only after Yes is the row deleted, from both the table and the grid.
        Using New DialogAnswerer("Yes")
            t.ButtonDeleteTithesRow.PerformClick()
        End Using
        Assert.Equal(0, Gifts(donor).Count)
        Assert.Equal(0, t.GridView2.RowCount)
    End Sub
End Class
