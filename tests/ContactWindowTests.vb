Imports System.Reflection

Public Class ContactWindowTests
    ''' <summary>
    ''' Card1 has a dashed cell number and a home email. The import tests expect the phone stored as
    ''' digits only (5550001111) and the email stored from "TYPE=HOME:" onward.
    ''' </summary>
    Private Shared ReadOnly Card1 As String() = {"BEGIN:VCARD", "VERSION:3.0", "FN:Bob Stone", "TEL;TYPE=CELL:+1-555-000-1111", "EMAIL;TYPE=HOME:bob@example.org", "END:VCARD"}
    Private Shared ReadOnly Card2 As String() = {"BEGIN:VCARD", "VERSION:3.0", "FN:Ann Lee", "TEL:5550002222", "END:VCARD"}

    <Fact>
    Public Sub OpenListsContactsInNameOrderInOneWindow()
        Using main = ShowMain()
            Dim first = OpenContacts(main)
            AddContact(first, "Bob", "222")
            AddContact(first, "Ann", "111")
            Dim win = OpenContacts(main)
            Assert.Equal({"2|Ann|111", "1|Bob|222"}, Shown(win.DG))
            Assert.Equal("2", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenPathInThePathBox()
        Dim path = IO.Path.GetTempFileName()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            Answering(Sub(dialog)
                          Dim controls = dialog.Controls.Cast(Of Control).ToList()
                          controls.OfType(Of ComboBox).Single(Function(c) c.Text = "OpenFileDialog1").Text = path
                          controls.OfType(Of Button).Single(Function(b) b.Text = "Open").PerformClick()
                      End Sub, AddressOf win.BtnBrowse.PerformClick)
            Assert.Equal(path, win.txtFileName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetNamePhoneImportsTheCards()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            ' Cards are numbered 1 and 2 in file order, while the grid lists them by name, so Ann
            ' (2) comes before Bob (1).
            Import(win, Card1.Concat(Card2).ToArray())
            Assert.Equal({"1|Bob Stone|5550001111|TYPE=HOME:bob@example.org", "2|Ann Lee|5550002222|"}, Members())
            Assert.Equal({"2|Ann Lee|5550002222", "1|Bob Stone|5550001111"}, Shown(win.DG))
            Assert.Equal("2", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ImportSkipsAStoredPhoneAndCarriesNoValueToTheNextCard()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            Dim again = Card1.Select(Function(l) l.Replace("Bob Stone", "Bob Again")).ToArray()
            Import(win, Card1.Concat({"BEGIN:VCARD", "FN:No Phone", "END:VCARD", "BEGIN:VCARD", "FN:No Phone Two", "END:VCARD"}).Concat(again).ToArray())
            Assert.Equal({"1|Bob Stone|5550001111|TYPE=HOME:bob@example.org", "2|No Phone|2|", "3|No Phone Two|3|"}, Members())
        End Using
    End Sub

    <Fact>
    Public Sub ImportNeedsBeginVcardOnTheFirstLine()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            Import(win, {""}.Concat(Card1).ToArray())
            Assert.Empty(Members())
        End Using
    End Sub

    <Fact>
    Public Sub ImportStopsAfterTheFiftyFirstCard()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            Dim lines = Enumerable.Range(1, 55).SelectMany(Function(n) {"BEGIN:VCARD", "VERSION:3.0", "FN:Name " & n, "TEL:55500" & (10000 + n), "END:VCARD"})
            Assert.Equal(1, Answering(DialogResult.OK, Sub() Import(win, lines.ToArray())))
            Assert.Equal(51, Members().Count)
            Assert.Equal("51", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddStoresANameAndPhoneButNeedsThePhone()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            AddContact(win, "Ann", "111")
            AddContact(win, "Bob", "")
            Assert.Equal({"1|Ann|111|-"}, Members())
            Assert.Equal({"1|Ann|111"}, Shown(win.DG))
        End Using
    End Sub

    <Fact>
    Public Sub SearchListsNamesOrPhonesHoldingTheText()
        Using main = ShowMain()
            Dim win = OpenWithAnnAndBob(main)
            win.txtSearch.Text = "bo"
            Assert.Equal({"2|Bob|222"}, Shown(win.DG))
            win.txtSearch.Text = "11"
            Assert.Equal({"1|Ann|111"}, Shown(win.DG))
            Assert.Equal("1", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RowClickAndArrowKeysShowTheRowInTheLabels()
        Using main = ShowMain()
            Dim win = OpenWithAnnAndBob(main)
            Click(win, 1)
            Assert.Equal("2|Bob|222", Labels(win))
            win.DG.CurrentCell = win.DG.Rows(1).Cells(0)
            Raise(win.DG, "OnKeyDown", New KeyEventArgs(Keys.Up))
            Assert.Equal("1|Ann|111", Labels(win))
            win.DG.CurrentCell = win.DG.Rows(0).Cells(0)
            Raise(win.DG, "OnKeyDown", New KeyEventArgs(Keys.Down))
            Assert.Equal("2|Bob|222", Labels(win))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteSelectedRemovesTheContactOnlyAfterYes()
        Using main = ShowMain()
            Dim win = OpenWithAnnAndBob(main)
            Click(win, 0)
            Answering(DialogResult.No, AddressOf win.BtnDelete.PerformClick)
            Assert.Equal(2, Members().Count)
            Answering(DialogResult.Yes, AddressOf win.BtnDelete.PerformClick)
            Assert.Equal({"2|Bob|222|-"}, Members())
            Assert.Equal("1", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteMultipleRemovesTheSelectedRows()
        Using main = ShowMain()
            Dim win = OpenWithAnnAndBob(main)
            AddContact(win, "Cid", "333")
            win.DG.ClearSelection()
            win.DG.Rows(0).Selected = True
            win.DG.Rows(2).Selected = True
            Answering(DialogResult.Yes, AddressOf win.btnMultiple.PerformClick)
            Assert.Equal({"2|Bob|222|-"}, Members())
            Assert.Equal({"2|Bob|222"}, Shown(win.DG))
            Assert.Equal("1", win.lblCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshRenumbersInNameOrderAndShowsTheNewNumbers()
        Using main = ShowMain()
            Dim win = OpenContacts(main)
            AddContact(win, "Bob", "222")
            AddContact(win, "Ann", "111")
            win.btnRefresh.PerformClick()
            Assert.Equal({"1|Ann|111|-", "2|Bob|222|-"}, Members())
            Click(win, 0)
            Answering(DialogResult.Yes, AddressOf win.BtnDelete.PerformClick)
            Assert.Equal({"2|Bob|222|-"}, Members())
        End Using
    End Sub

    ''' <summary>Opens the contact window and adds Ann (111) and Bob (222) through it.</summary>
    Private Shared Function OpenWithAnnAndBob(main As MDIParent1) As OpenVCF
        Dim win = OpenContacts(main)
        AddContact(win, "Ann", "111")
        AddContact(win, "Bob", "222")
        Return win
    End Function

    ''' <summary>
    ''' Calls a protected On* method of DataGridView by reflection, picked by the exact type of the
    ''' argument, so the grid's own handlers run as they would for real input.
    ''' </summary>
    Private Shared Sub Raise(grid As DataGridView, name As String, e As EventArgs)
        GetType(DataGridView).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(grid, {e})
    End Sub

    Private Shared Sub Click(win As OpenVCF, row As Integer)
        Raise(win.DG, "OnCellClick", New DataGridViewCellEventArgs(1, row))
    End Sub

    ''' <summary>
    ''' Joins L1 to L3 with "|" so they compare against the same "No|Name|Phone" form that Shown
    ''' produces.
    ''' </summary>
    Private Shared Function Labels(win As OpenVCF) As String
        Return win.L1.Text & "|" & win.L2.Text & "|" & win.L3.Text
    End Function
End Class
