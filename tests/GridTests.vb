''' <summary>
''' Tests how the main window's grid, DataGridView1, is filled from the clipboard and then edited.
''' Button1, Button2 and Button3 paste lines as names, family names and mobiles into rows that are
''' numbered and tagged with the group chosen in ComboBox1. Button4, Button5 and Button6 blank one
''' of those columns each, Button10 clears the grid, and Label5 shows the row count. Row numbering
''' starts after the highest customer number stored in moshtari.
''' </summary>
Public Class GridTests
    Inherits ProgramTest

    <Fact>
    Public Sub PastedNamesFamiliesAndMobilesFillNumberedRowsOfTheChosenGroup()
        Dim form = StartWithGroups()

        PasteTwoCustomers(form)

        Assert.Equal({"1|Ali|Ahmadi|09121111111|2|Work", "2|Sara|Karimi|09122222222|2|Work"}, Grid(form))
        ' Label5 holds the number of grid rows.
        Assert.Equal("2", form.Label5.Text)
    End Sub

    <Fact>
    Public Sub ColumnsAreBlankedRowsDeletedAndTheGridCleared()
        Dim form = StartWithGroups()
        PasteTwoCustomers(form)

        Click(form.Button4)
        Assert.Equal({"1||Ahmadi|09121111111|2|Work", "2||Karimi|09122222222|2|Work"}, Grid(form))
        Click(form.Button5)
        Click(form.Button6)
        Assert.Equal({"1||||2|Work", "2||||2|Work"}, Grid(form))

        ' The protected OnCellContentClick is invoked directly to raise the click on column 6 of
        ' row 0, which removes that row.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.DataGridView1, {New DataGridViewCellEventArgs(6, 0)})
        Assert.Equal({"2||||2|Work"}, Grid(form))
        Assert.Equal("1", form.Label5.Text)

        ' Button10 removes every row.
        Click(form.Button10)
        Assert.Empty(Grid(form))
    End Sub

    <Fact>
    Public Sub PasteIsRefusedWhenNoGroupIsChosen()
        Dim form = Start()

        Paste(form.Button1, "Ali")

        Assert.Equal({"کاربر گرامی:نام گروه را وارد نکرده اید"}, Messages)
        Assert.Empty(Grid(form))
    End Sub

    <Fact>
    Public Sub PasteIsRefusedWhenAllThreeListsAreEmpty()
        Dim form = StartWithGroups()
        ' The clipboard is emptied, so all three lists stay empty.
        Clipboard.Clear()

        Click(form.Button1)

        Assert.Equal({"کاربر گرامی:اطلاعاتی برای افزودن وجود ندارد"}, Messages)
        Assert.Empty(Grid(form))
    End Sub

    <Fact>
    Public Sub GridGrowsToTheLongestListAndNeverShrinks()
        Dim form = StartWithGroups()

        Paste(form.Button1, "Ali", "Sara", "Reza")
        Paste(form.Button2, "Ahmadi")
        ' The grid gets three rows from the three names, and the single family name fills only row
        ' 1.
        Assert.Equal({"1|Ali|Ahmadi||2|Work", "2|Sara|||2|Work", "3|Reza|||2|Work"}, Grid(form))

        Click(form.Button4)
        Paste(form.Button3, "0912")
        ' After the names are blanked, pasting one mobile keeps rows 2 and 3 rather than cutting
        ' the grid back to one row.
        Assert.Equal({"1||Ahmadi|0912|2|Work", "2||||2|Work", "3||||2|Work"}, Grid(form))
    End Sub

    <Fact>
    Public Sub NumberingContinuesAfterTheHighestStoredCustomer()
        ' With numbers 7 and 41 stored, numbering starts at 42, one past the highest number rather
        ' than one past the row count.
        Sql(MainFile, "INSERT INTO moshtari (num, name) VALUES (?, ?), (?, ?)", 7, "Old", 41, "Older")
        Dim form = StartWithGroups()

        Paste(form.Button3, "0912", "0935")

        Assert.Equal({"42|||0912|2|Work", "43|||0935|2|Work"}, Grid(form))
    End Sub

End Class
