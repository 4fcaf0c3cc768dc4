Imports Tithe

''' <summary>
''' Opens the Tithes window from the main window and fills the database through the program's
''' own adapters; shared by the Tithes window and donation tests.
''' </summary>
Friend Module TithesWindow
    ''' <summary>
    ''' Starts the program and opens Tithes from the main window's menu, then returns the instance
    ''' the click opened.
    ''' </summary>
    Public Function OpenTithes(tithe As TitheProgram) As garvanexFormTithes
        tithe.Start().TithesToolStripMenuItem.PerformClick()
        Return tithe.Forms.garvanexFormTithes
    End Function

    ''' <summary>Runs the form's Activated handler as activation would; Xvfb has no window manager to activate it.</summary>
    Public Sub RaiseActivated(f As Form)
        ' OnActivated is protected, so it is called through reflection; it raises the form's
        ' Activated event.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {EventArgs.Empty})
    End Sub

    ''' <summary>Adds a donor as the New Name form does and shows it in the list; returns its TitherID.</summary>
    Public Function AddName(t As garvanexFormTithes, labelName As String, Optional giverType As String = "Regular", Optional envelope As Long = 0) As Long
        ' Every donor gets the same address, phones and phone names, and several tests check the
        ' card, clipboard and labels against these values. The insert's return value is taken as
        ' the new TitherID.
        Dim id As Long = CLng(t.TitherTableAdapterSQLite.InsertQuery(envelope, labelName, "", "10 Elm St", "Springfield", "ST", "12345", "USA",
            "555-0101", "555-0102", "Home Phone", "Cell Phone", "", "", giverType, False, False, False, False, False, False, False, "", Today))
        ' Rows inserted through the adapter don't appear in the window's grid until it reloads.
        t.RefreshTither(t.TitherBindingSource)
        Return id
    End Function

    Public Sub AddAccount(num As String, type As String)
        ' The account name is always "Account " plus the number, which is why reports print, for
        ' example, "Account 300".
        Call New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().InsertQuery(num, "Account " & num, type, "")
    End Sub

    ''' <summary>Makes the donor the current one, as a click on its row in the donor grid does.</summary>
    Public Sub Pick(t As garvanexFormTithes, titherID As Long)
        ' Find returns the row index of the donor, and setting Position makes it current.
        t.TitherBindingSource.Position = t.TitherBindingSource.Find("TitherID", titherID)
        ' Lets the current-row handlers that the position change queued run before the caller
        ' checks the window.
        Application.DoEvents()
    End Sub

    Public Function Gifts(titherID As Long) As DataSetTithesSQLite.TithesDataTable
        ' Read straight from the database with a new adapter, independent of what the window
        ' shows.
        Return New DataSetTithesSQLiteTableAdapters.TithesTableAdapter().GetDataByTitherID(titherID)
    End Function

    ''' <summary>Every donor row in the database.</summary>
    Public Function Names() As DataSetTitherSQLite.TitherDataTable
        Dim table As New DataSetTitherSQLite.TitherDataTable
        ' Fills a fresh table, so each call reflects the database at that moment.
        Call New DataSetTitherSQLiteTableAdapters.TitherTableAdapter().Fill(table)
        Return table
    End Function
End Module

''' <summary>The jobs of the Tithes window, from the program's start.</summary>
Public Class TithesWindowTests
    Implements IDisposable

    Private ReadOnly tithe As New TitheProgram

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Each test starts from a new program instance and disposes it at the end.
        tithe.Dispose()
    End Sub

    <Fact>
    Public Sub BrowseShowsTheCardTheGiftsAndTheirTotals()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        Dim other = AddName(t, "Adams, Ann")
        Dim id = AddName(t, "Smith, John")
        ' Two gifts of 50 this year and 30 last year: the grid lists both, year to date is 50, and
        ' the total given is 80.
        t.TithesTableAdapterSQLite.InsertQuery(id, 50D, 0D, 0D, "100", Today, "", "")
        t.TithesTableAdapterSQLite.InsertQuery(id, 30D, 0D, 0D, "100", Today.AddYears(-1), "", "")
        ' Picking another donor first makes sure the position actually changes to Smith, so the
        ' card and gift grid load for him.
        Pick(t, other)
        Pick(t, id)
        ' The card puts the name first name first, then the address lines and both phones with
        ' their names, each ending in CRLF.
        Assert.Equal("John Smith" & vbCrLf & "10 Elm St" & vbCrLf & "Springfield ST 12345" & vbCrLf & "USA" & vbCrLf &
                     "Home Phone: 555-0101" & vbCrLf & "Cell Phone: 555-0102" & vbCrLf, t.RichTextBoxAddressLabel.Text)
        Assert.Equal(2, t.GridView2.RowCount)
        Assert.Equal(50D.ToString("c2"), t.LabelYTDGiven.Text)
        Assert.Equal(80D.ToString("c2"), t.LabelTotalGiven.Text)
    End Sub

    <Fact>
    Public Sub FindFiltersTheListOnAWord()
        Dim t = OpenTithes(tithe)
        AddName(t, "Smith, John")
        AddName(t, "O'Brien, Ann")
        AddName(t, "Smithers, Bo")
        ' "smith" matches Smith, John and Smithers, Bo, so the search ignores case and matches
        ' part of a name.
        Using New DialogAnswerer("input:smith")
            t.ButtonFind.PerformClick()
        End Using
        Assert.Equal(2, t.GridView1.RowCount)
        Using New DialogAnswerer("input:zzzz")
            t.ButtonFind.PerformClick()
        End Using
        Assert.Equal(0, t.GridView1.RowCount)
        ' A quote in the word is kept inside the filter's quoted text.
        Using New DialogAnswerer("input:o'brien")
            t.ButtonFind.PerformClick()
        End Using
        Assert.Equal(1, t.GridView1.RowCount)
    End Sub

    <Fact>
    Public Sub FilterShowsOneGiverTypeOrAllButTheHidden()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        Dim id = AddName(t, "Smith, John")
        Dim other = AddName(t, "Jones, Bob", "Prospect")
        AddName(t, "Gray, Al", "Hidden")
        t.TithesTableAdapterSQLite.InsertQuery(id, 50D, 0D, 0D, "100", Today, "", "")
        Pick(t, other)
        Pick(t, id)
        ' Prospect shows only Jones. All Names shows Smith and Jones but not Hidden, so the count
        ' is 2.
        t.ComboBoxEditFilterNames.EditValue = "Prospect"
        Assert.Equal(1, t.GridView1.RowCount)
        Assert.Equal("Jones, Bob", t.GridView1.GetRowCellValue(0, "LabelName"))
        t.ComboBoxEditFilterNames.EditValue = "All Names"
        Assert.Equal(2, t.GridView1.RowCount)
        ' With no name listed, no gifts are listed either.
        Pick(t, id)
        ' Smith's single gift is listed while he is in the list.
        Assert.Equal(1, t.GridView2.RowCount)
        ' No donor is Inactive, so the donor grid empties, and the gift grid follows it to zero.
        t.ComboBoxEditFilterNames.EditValue = "Inactive"
        Assert.Equal(0, t.GridView2.RowCount)
        ' Ctrl+Home on the empty donor grid does nothing.
        Assert.Equal(0, t.GridView1.RowCount)
        ' OnKeyDown is protected, so it is invoked by reflection on the grid's inner DataGridView.
        ' The test passes as long as no exception is raised.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(t.GridControlTither.Controls.OfType(Of DataGridView).Single(), {New KeyEventArgs(Keys.Control Or Keys.Home)})
    End Sub

    <Fact>
    Public Sub CopyAddressPutsTheAddressBlockOnTheClipboard()
        Dim t = OpenTithes(tithe)
        AddName(t, "Smith, John")
        ' The block matches the card without its phone lines and without a trailing CRLF.
        t.ButtonCopyToClipBoard.PerformClick()
        Assert.Equal("John Smith" & vbCrLf & "10 Elm St" & vbCrLf & "Springfield ST 12345" & vbCrLf & "USA", Clipboard.GetText())

        ' A name typed with a leading space is turned round whole.
        Pick(t, AddName(t, " Jones, Mary"))
        t.ButtonCopyToClipBoard.PerformClick()
        Assert.StartsWith("Mary Jones" & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NewNameIsSavedWithTheNextEnvelopeAndSelected()
        Dim t = OpenTithes(tithe)
        Dim typeName As Action(Of Form) = Sub(f)
                                              CType(f, garvanexFormNewName).LabelNameTextEdit.Text = "Brown, Carol"
                                              CType(f, garvanexFormNewName).ButtonSave.PerformClick()
                                          End Sub
        Using New DialogAnswerer(typeName)
            ' With no donors yet, the new name gets envelope 1001 and becomes the current donor
            ' held in the shared TitherR.
            t.ButtonNewName.PerformClick()
        End Using
        Assert.Equal(1001, Names().Single()("Envelope"))
        Assert.Equal("Brown, Carol", garvanexFormTithes.TitherR.LabelName)

        ' A blank name saves nothing.
        Using New DialogAnswerer(CType(Sub(f) CType(f, garvanexFormNewName).ButtonSave.PerformClick(), Action(Of Form)))
            t.ButtonNewName.PerformClick()
        End Using
        Assert.Equal(1, Names().Count)

        ' Leaving the name box offers to reverse the name, also for one word typed with a space.
        Dim typeOneWord As Action(Of Form) = Sub(f)
                                                 Dim n = CType(f, garvanexFormNewName)
                                                 ' Finally clicks Save even if the focus changes
                                                 ' throw, so the window always closes and the click
                                                 ' below returns.
                                                 Try
                                                     n.LabelNameTextEdit.Focus()
                                                     n.LabelNameTextEdit.Text = "Cher "
                                                     ' Moving focus off the name box prompts to reverse a
                                                     ' one-word name with a trailing space. No keeps it
                                                     ' as typed, and the name is saved, which makes the
                                                     ' count 2.
                                                     n.AddressTextEdit.Focus()
                                                 Finally
                                                     n.ButtonSave.PerformClick()
                                                 End Try
                                             End Sub
        Using dlg As New DialogAnswerer(typeOneWord, "No")
            t.ButtonNewName.PerformClick()
            Assert.Equal("Reverse the name to: Cher?", dlg.Texts(1))
        End Using
        Assert.Equal(2, Names().Count)
    End Sub

    <Fact>
    Public Sub NewNameWithAUsedEnvelopeTakesTheNextFreeNumber()
        Dim t = OpenTithes(tithe)
        ' Envelopes 1001 and 1002 are taken, so the new name is warned and gets 1003.
        AddName(t, "Smith, John", envelope:=1001)
        AddName(t, "Jones, Bob", envelope:=1002)
        Dim typeName As Action(Of Form) = Sub(f)
                                              CType(f, garvanexFormNewName).LabelNameTextEdit.Text = "Brown, Carol"
                                              CType(f, garvanexFormNewName).ButtonSave.PerformClick()
                                          End Sub
        Using dlg As New DialogAnswerer(typeName, "OK")
            t.ButtonNewName.PerformClick()
            Assert.Equal("The Envelope Number was already used so the next unused number will be used.", dlg.Texts(1))
        End Using
        Assert.Equal(1003, Names().Single(Function(r) r.LabelName = "Brown, Carol")("Envelope"))
    End Sub

    <Fact>
    Public Sub EditNameStoresAChangedAddressAndShowsItOnTheCard()
        Dim t = OpenTithes(tithe)
        AddName(t, "Smith, John")
        Dim edit As Action(Of Form) = Sub(f)
                                          Dim n = CType(f, garvanexFormNewName)
                                          ' The edit window opens with the current donor's data.
                                          ' Only the address changes, and the other fields, such
                                          ' as the second phone name, keep their stored values.
                                          Assert.Equal("Smith, John", n.LabelNameTextEdit.Text)
                                          n.AddressTextEdit.Text = "22 Oak Ave"
                                          n.ButtonSave.PerformClick()
                                      End Sub
        Using New DialogAnswerer(edit)
            t.ButtonEditName.PerformClick()
        End Using
        Dim row = Names().Single()
        Assert.Equal("22 Oak Ave", row.Address)
        Assert.Equal("Cell Phone", row.Phone2Name)
        ' After saving, the card is rebuilt from the stored row.
        Assert.Contains("22 Oak Ave", t.RichTextBoxAddressLabel.Text)
    End Sub

    <Fact>
    Public Sub ZipLookupFillsCityStateAndZip()
        Dim t = OpenTithes(tithe)
        ' A zip table row for the lookup to find.
        Call New DataSetZip2CitySQLiteTableAdapters.Zip2CityTableAdapter().InsertQuery("Riverton", "WY", "82501")
        Dim city As String = "", state As String = ""
        Dim lookUp As Action(Of Form) = Sub(f)
                                            Dim n = CType(f, garvanexFormNewName)
                                            n.ZipTextEdit.Text = "82501"
                                            n.ButtonFind.PerformClick()
                                            city = n.CityTextEdit.Text
                                            state = n.StateTextEdit.Text
                                            n.ButtonSave.PerformClick()
                                        End Sub
        ' The second handler answers the zip window that Find opens, pasting the city and state
        ' back into New Name.
        Using New DialogAnswerer(lookUp, CType(Sub(z) CType(z, FormZip2City).ButtonPaste.PerformClick(), Action(Of Form)))
            t.ButtonNewName.PerformClick()
        End Using
        Assert.Equal("Riverton", city)
        Assert.Equal("WY", state)
    End Sub

    <Fact>
    Public Sub DeleteNameRemovesTheDonorAndTheirGiftsAfterYes()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        Dim id = AddName(t, "Smith, John")
        t.TithesTableAdapterSQLite.InsertQuery(id, 50D, 0D, 0D, "100", Today, "", "")
        ' No keeps the donor. Yes removes the donor and their gift, both in the database and in
        ' the gift grid.
        Using New DialogAnswerer("No")
            t.ButtonDelName.PerformClick()
        End Using
        Assert.Equal(1, Names().Count)
        Using New DialogAnswerer("Yes")
            t.ButtonDelName.PerformClick()
        End Using
        Assert.Equal(0, Names().Count)
        Assert.Equal(0, Gifts(id).Count)
        Assert.Equal(0, t.GridView2.RowCount)
    End Sub

    <Fact>
    Public Sub MergeNamesMovesTheGiftsOfThePickedName()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        Dim keep = AddName(t, "Smith, John")
        Dim gone = AddName(t, "Smyth, J")
        t.TithesTableAdapterSQLite.InsertQuery(gone, 50D, 0D, 0D, "100", Today, "", "")
        Pick(t, keep)
        ' The same name picked with the mouse is refused; then the other one is picked with the
        ' keyboard (Home, then Down to it) in the same window, and merged. A click on a control or
        ' a key in the list moves the focus there, as a person's does.
        Dim merge As Action(Of Form) =
            Sub(f)
                Dim m = CType(f, garvanexFormMergeNames)
                ' WM_KEYDOWN with the key code in wParam is sent through the list's protected
                ' WndProc, so it goes down the same path as a real key press.
                Dim key = Sub(k As Keys) GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                              .Invoke(m.ListBox1, {Message.Create(m.ListBox1.Handle, &H100, New IntPtr(k), IntPtr.Zero)})    ' WM_KEYDOWN
                Dim clickMerge = Sub()
                                     ' Making the button the active control first moves focus off
                                     ' the list, as a mouse click would.
                                     m.ActiveControl = m.ButtonMerge
                                     m.ButtonMerge.PerformClick()
                                 End Sub
                m.ActiveControl = m.ListBox1
                ' Selecting the donor who is already current is refused with an OK message.
                m.ListBox1.SelectedIndex = m.TitherBindingSource.Find("TitherID", keep)
                clickMerge()
                m.ActiveControl = m.ListBox1
                key(Keys.Home)
                ' From Home at index 0, pressing Down as many times as the row index of Smyth
                ' lands on his row.
                For i = 1 To m.TitherBindingSource.Find("TitherID", gone)
                    key(Keys.Down)
                Next
                clickMerge()
                ' Exit is clicked only if the window is still open after the merge.
                If m.Visible Then m.ButtonExit.PerformClick()
            End Sub
        ' The answers run in order: OK to the refusal, then Yes and Yes to the merge questions.
        ' Texts(1) and Texts(2) hold the refusal and the first merge question.
        Using dlg As New DialogAnswerer(merge, "OK", "Yes", "Yes")
            t.ButtonMergeNames.PerformClick()
            Assert.Equal("You can't merge the same name.", dlg.Texts(1))
            Assert.StartsWith("Move the donations of Smyth, J" & vbCrLf, dlg.Texts(2))
        End Using
        ' Smyth's row is gone, and his one gift now belongs to Smith.
        Assert.Equal("Smith, John", Names().Single().LabelName)
        Assert.Equal(1, Gifts(keep).Count)
        Assert.Equal(1, t.GridView2.RowCount)
    End Sub

    ''' <summary>Answers garvanexFormNewActNum: types the number (and name), saves, and leaves by Exit if it stays open.</summary>
    Private Shared Function ActNum(num As String, Optional name As String = Nothing) As Action(Of Form)
        Return Sub(f)
                   Dim a = CType(f, garvanexFormNewActNum)
                   ' The name is typed only when given. Renumbering into an existing account
                   ' leaves it unset.
                   a.TextBoxNewActNum.Text = num
                   If name IsNot Nothing Then a.AccountNameTextEdit.Text = name
                   a.ButtonProcessNewActNum.PerformClick()
                   ' Exit is clicked only if processing did not close the window itself, for
                   ' example after a refusal.
                   If a.Visible Then a.ButtonExit.PerformClick()
               End Sub
    End Function

    Private Shared Function Accounts() As DataSetAccountsSQLite.AccountsDataTable
        ' Reads every account from the database, apart from the window's own data.
        Return New DataSetAccountsSQLiteTableAdapters.AccountsTableAdapter().GetData()
    End Function

    ''' <summary>Focuses the account row of the Accounts window, as a click on it does.</summary>
    Private Shared Sub PickAccount(a As garvanexFormAccounts, num As String)
        a.AccountsBindingSource.Position = a.AccountsBindingSource.Find("AccountNum", num)
    End Sub

    <Fact>
    Public Sub AccountsListAddsAnAccountButNotOneThatExists()
        Dim t = OpenTithes(tithe)
        t.ButtonAccounts.PerformClick()
        Dim a = tithe.Forms.garvanexFormAccounts
        Using New DialogAnswerer(ActNum("100", "General Fund"))
            ' The first number 100 is saved with its name and appears in the Accounts grid.
            a.ButtonNewAct.PerformClick()
        End Using
        Assert.Equal(1, a.GridView3.RowCount)
        Assert.Equal("General Fund", Accounts()(0)("AccountName"))
        ' A second 100 is refused with an OK message, and the table still holds a single account.
        Using dlg As New DialogAnswerer(ActNum("100"), "OK")
            a.ButtonNewAct.PerformClick()
            Assert.Equal("This account already exists.", dlg.Texts(1))
        End Using
        Assert.Equal(1, Accounts().Count)
    End Sub

    <Fact>
    Public Sub AccountsListRenumbersAnAccountWithItsGiftsAndMergesIntoOneOfTheSameType()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        AddAccount("200", "Deductible")
        Dim id = AddName(t, "Smith, John")
        t.TithesTableAdapterSQLite.InsertQuery(id, 50D, 0D, 0D, "100", Today, "", "")
        t.TithesTableAdapterSQLite.InsertQuery(id, 20D, 0D, 0D, "200", Today, "", "")
        t.ButtonAccounts.PerformClick()
        Dim a = tithe.Forms.garvanexFormAccounts
        PickAccount(a, "100")
        ' Renumbering 100 to 110 renames it and moves its gift to 110.
        Using New DialogAnswerer(ActNum("110", "Missions"))
            a.ButtonEditAccount.PerformClick()
        End Using
        Assert.Equal("Missions", Accounts().Select("AccountNum = '110'")(0)("AccountName"))
        Assert.Equal(1, Gifts(id).Select("AccountNum = '110'").Length)

        PickAccount(a, "200")
        ' 200 is renumbered to the existing 110 of the same type. The two Yes answers agree to
        ' merge, which leaves one account holding both gifts.
        Using New DialogAnswerer(ActNum("110"), "Yes", "Yes")
            a.ButtonEditAccount.PerformClick()
        End Using
        Assert.Equal(1, Accounts().Count)
        Assert.Equal(2, Gifts(id).Select("AccountNum = '110'").Length)
    End Sub

    <Fact>
    Public Sub AccountsListChangesTheTypeAndDeletesAnAccountWithItsGifts()
        Dim t = OpenTithes(tithe)
        AddAccount("100", "Deductible")
        Dim id = AddName(t, "Smith, John")
        t.TithesTableAdapterSQLite.InsertQuery(id, 50D, 0D, 0D, "100", Today, "", "")
        t.ButtonAccounts.PerformClick()
        Dim a = tithe.Forms.garvanexFormAccounts
        Using New DialogAnswerer(CType(Sub(f) CType(f, garvanexFormChgActType).ButtonSave.PerformClick(), Action(Of Form)))
            ' Saving the dialog with its defaults turns the Deductible account to Nondeductible
            ' and moves the 50 from TitheAmt to NonDeductAmt.
            a.ButtonChangeAccountType.PerformClick()
        End Using
        Assert.Equal("Nondeductible", Accounts()(0)("AccountType"))
        ' Compared as objects, so the stored amounts must come back as Double values, not Decimal.
        Assert.Equal(New Object() {0.0, 50.0}, New Object() {Gifts(id)(0)("TitheAmt"), Gifts(id)(0)("NonDeductAmt")})

        Using New DialogAnswerer("Yes")
            ' Yes deletes the account and every gift on it.
            a.ButtonDeleteAct.PerformClick()
        End Using
        Assert.Equal(0, Accounts().Count)
        Assert.Equal(0, Gifts(id).Count)
    End Sub

End Class
