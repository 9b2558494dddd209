''' <summary>
''' Tests the database window against a fresh database file for each test: listing, adding, editing,
''' deleting, navigating and filtering entries, and the about box. Stored reads the file through a
''' new table adapter, so its results show what was written to disk, not what the window holds.
''' </summary>
Public Class DataBaseFormTests
    Inherits FormsTest

    <Fact>
    Sub OpeningListsTheEntries()
        NewDatabase("mail", "bank")
        Dim form = OpenDatabase()
        ' Rows keep the order the entries were added in, so the second row is bank.
        Assert.Equal(2, form.UserPwDataDataGridView.RowCount)
        Assert.Equal("bank", form.UserPwDataDataGridView.Rows(1).Cells(0).Value)
        Assert.Equal({"mail", "user-mail", "pw-mail"}, {form.AccountTextBox.Text, form.UsernameTextBox.Text, form.PasswordTextBox.Text})
    End Sub

    <Fact>
    Sub AddNewThenEnterInPasswordSavesAndStartsTheNextEntry()
        NewDatabase("mail")
        Dim form = OpenDatabase()
        form.BindingNavigatorAddNewItem.PerformClick()
        Assert.Same(form.AccountTextBox, form.ActiveControl)
        form.AccountTextBox.Text = "bank"
        form.UsernameTextBox.Text = "ann"
        form.PasswordTextBox.Text = "pw"
        Press(form.PasswordTextBox, Keys.Enter)
        ' Pressing Enter in the password box saved the new entry to the file.
        Assert.Equal({"mail/user-mail/pw-mail", "bank/ann/pw"}, Stored())
        ' Position 2 is a third, blank entry begun after the save, which is why the account box is
        ' empty.
        Assert.Equal(2, form.UserPwDataBindingSource.Position)
        Assert.Equal("", form.AccountTextBox.Text)
        ' The grid takes the new row only after pending window messages are handled.
        Application.DoEvents()
        Assert.Equal(3, form.UserPwDataDataGridView.RowCount)
    End Sub

    <Fact>
    Sub EditedEntryIsSaved()
        NewDatabase("mail", "bank")
        Dim form = OpenDatabase()
        form.BindingNavigatorMoveNextItem.PerformClick()
        form.UsernameTextBox.Text = "ann"
        form.UserPwDataBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"mail/user-mail/pw-mail", "bank/ann/pw-bank"}, Stored())
    End Sub

    <Fact>
    Sub AddedEntryCanBeEditedAndDeletedInTheSameRun()
        NewDatabase("mail")
        Dim form = OpenDatabase()
        form.BindingNavigatorAddNewItem.PerformClick()
        form.AccountTextBox.Text = "bank"
        ' This first save inserts the row and gets its database id back, so the next save updates
        ' that row instead of adding another.
        form.UserPwDataBindingNavigatorSaveItem.PerformClick()
        form.PasswordTextBox.Text = "pw"
        form.UserPwDataBindingNavigatorSaveItem.PerformClick()
        ' The username was never set, so it joins as an empty field.
        Assert.Equal({"mail/user-mail/pw-mail", "bank//pw"}, Stored())
        form.DeleteToolStripMenuItem.PerformClick()
        ' Deleting changes only the window's data; the file keeps the row until the next save.
        Assert.Equal(2, Stored().Length)
        form.UserPwDataBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"mail/user-mail/pw-mail"}, Stored())
    End Sub

    <Fact>
    Sub NavigatorMovesThroughTheEntries()
        NewDatabase("a", "b", "c")
        Dim form = OpenDatabase()
        Dim moves As New List(Of String)
        ' Last, Previous, First and Next should give c, b, a and b.
        For Each button In {form.BindingNavigatorMoveLastItem, form.BindingNavigatorMovePreviousItem, form.BindingNavigatorMoveFirstItem, form.BindingNavigatorMoveNextItem}
            button.PerformClick()
            moves.Add(form.AccountTextBox.Text)
        Next
        form.BindingNavigatorPositionItem.Text = "3"
        ' The position box counts from 1, so entering 3 moves to the last entry, c.
        Press(form.BindingNavigatorPositionItem.Control, Keys.Enter)
        moves.Add(form.AccountTextBox.Text)
        Assert.Equal({"c", "b", "a", "b", "c"}, moves)
    End Sub

    <Fact>
    Sub FilterShowsOnlyThatAccount()
        NewDatabase("mail", "bank", "mail")
        Dim form = OpenDatabase()
        form.AccountToolStripTextBox.Text = "mail"
        Press(form.AccountToolStripTextBox.Control, Keys.Enter)
        Assert.Equal({"mail", "mail"}, form.Database1DataSet.UserPwData.Rows.Cast(Of DataRow).Select(Function(row) row("Account")))
        form.AccountToolStripTextBox.Text = "shop"
        ' The button runs the same filter as Enter; an account with no entries leaves the grid
        ' empty.
        form.Account1ToolStripButton.PerformClick()
        Assert.Equal(0, form.UserPwDataDataGridView.RowCount)
    End Sub

    <Fact>
    Sub AboutUsShowsTheAssemblyValuesAndOpensAgain()
        NewDatabase()
        Dim form = OpenDatabase()
        form.AboutUsToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of AboutBox1).Single()
        Assert.Equal({"GalreMex - User/Pw Database", "Version 3.0.0.0", "Syvirix", "Copyright © Syvirix", "A keeper of accounts, usernames and passwords."},
                     {about.LabelTitle.Text, about.LabelVersion.Text, about.LabelCompanyName.Text, about.LabelCopyright.Text, about.TextBoxDescription.Text})
        about.OKButton.PerformClick()
        Assert.False(about.Visible)
        form.AboutUsToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of AboutBox1).Single().Visible)
    End Sub
End Class
