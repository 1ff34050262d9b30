''' <summary>
''' Tests the group dialog, vahed_archive, which Button7 of the main window opens modally. Steps
''' queued with InDialog run one at a time on the dialog while it is open. F2 or Button1 adds the
''' name typed in vahed_box, F4 or dell_Button deletes the selected group once a confirmation is
''' answered Yes, and Escape or Enter closes the dialog. Each test checks the anbar table in the
''' file, and some also check that ComboBox1 is reloaded after the dialog closes.
''' </summary>
Public Class GroupDialogTests
    Inherits ProgramTest

    ''' <summary>
    ''' Wraps a step so that typing the name and adding it happen in the same queued step.
    ''' </summary>
    Private Shared Function Add(ByVal name As String, ByVal addition As Action(Of zaltatra.vahed_archive)) As Action(Of zaltatra.vahed_archive)
        Return Sub(dialog)
                   dialog.vahed_box.Text = name
                   addition(dialog)
               End Sub
    End Function

    <Fact>
    Public Sub GroupsAddedWithF2AndTheButtonGetCodesOneAndTwoAndFillTheMainList()
        Dim form = Start()
        InDialog(Add("Friends", Sub(dialog) Press(dialog, Keys.F2)),
                 Add("Work", Sub(dialog) dialog.Button1.PerformClick()),
                 Sub(dialog) Press(dialog, Keys.Enter))

        Click(form.Button7)

        Assert.Equal({"1|Friends", "2|Work"}, Sql(MainFile, "SELECT num, name FROM anbar"))
        Assert.Equal(2, form.ComboBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub SelectedGroupIsDeletedAfterYesWithF4AndTheButton()
        Sql(MainFile, "INSERT INTO anbar (num, name) VALUES (?, ?), (?, ?), (?, ?)", 1, "A", 2, "B", 3, "C")
        Dim form = Start()
        ' Down, Down and Up leave group B selected, so F4 removes B; moving the position to 0 then
        ' makes the button remove A, and C remains.
        InDialog(Sub(dialog) Press(dialog, Keys.Down),
                 Sub(dialog) Press(dialog, Keys.Down),
                 Sub(dialog) Press(dialog, Keys.Up),
                 Sub(dialog) Press(dialog, Keys.F4),
                 Sub(dialog) dialog.AnbarBindingSource.Position = 0,
                 Sub(dialog) dialog.dell_Button.PerformClick(),
                 Sub(dialog) Press(dialog, Keys.Escape))

        ' Two Yes replies, one for each of the two delete confirmations.
        Click(form.Button7, DialogResult.Yes, DialogResult.Yes)

        Assert.Equal({"3|C"}, Sql(MainFile, "SELECT num, name FROM anbar"))
        Assert.Equal(1, form.ComboBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub CodesFollowTheHighestStoredOneWhileEmptyNamesAndNoAnswersChangeNothing()
        Sql(MainFile, "INSERT INTO anbar (num, name) VALUES (?, ?), (?, ?)", 1, "A", 5, "B")
        Dim form = Start()
        ' F2 with an empty name only shows a message; C then gets code 6, one past the highest
        ' stored code 5, and F4 answered No deletes nothing.
        InDialog(Sub(dialog) Press(dialog, Keys.F2),
                 Add("C", Sub(dialog) Press(dialog, Keys.F2)),
                 Sub(dialog) Press(dialog, Keys.F4),
                 Sub(dialog) Press(dialog, Keys.Escape))

        ' OK answers the empty-name message, and No answers the delete confirmation.
        Click(form.Button7, DialogResult.OK, DialogResult.No)

        Assert.Equal("لطفا نام گروه را وارد نمایید", Messages(0))
        Assert.Equal(2, Messages.Count)
        Assert.Equal({"1|A", "5|B", "6|C"}, Sql(MainFile, "SELECT num, name FROM anbar"))
    End Sub

    <Fact>
    Public Sub DeleteIgnoresAnEmptyListAndTakesTheSelectedGroupOfASortedList()
        Dim form = Start()
        ' F4 on the empty list shows no confirmation; after the descending sort by name the list
        ' reads C, B, A, so position 0 selects C.
        InDialog(Sub(dialog) Press(dialog, Keys.F4),
                 Add("A", Sub(dialog) Press(dialog, Keys.F2)),
                 Add("B", Sub(dialog) Press(dialog, Keys.F2)),
                 Add("C", Sub(dialog) Press(dialog, Keys.F2)),
                 Sub(dialog) dialog.DataGridView2.Sort(dialog.NameDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Descending),
                 Sub(dialog) dialog.AnbarBindingSource.Position = 0,
                 Sub(dialog) Press(dialog, Keys.F4),
                 Sub(dialog) Press(dialog, Keys.Escape))

        Click(form.Button7, DialogResult.Yes)

        ' The only message is the confirmation for deleting C.
        Assert.Single(Messages)
        Assert.Equal({"1|A", "2|B"}, Sql(MainFile, "SELECT num, name FROM anbar"))
    End Sub

    <Fact>
    Public Sub AddingWhileTheDatabaseFileIsAwayReportsTheError()
        Dim form = Start()
        Dim away As String = MainFile & ".away"
        ' The database file is moved away before the add and copied back with overwrite
        ' afterwards, so the add fails and anbar stays empty.
        InDialog(Sub(dialog) IO.File.Move(MainFile, away),
                 Add("Work", Sub(dialog) Press(dialog, Keys.F2)),
                 Sub(dialog) IO.File.Copy(away, MainFile, True),
                 Sub(dialog) Press(dialog, Keys.Escape))

        Click(form.Button7)

        Assert.StartsWith("کاربر گرامی: بروز خطا", Assert.Single(Messages))
        Assert.Empty(Sql(MainFile, "SELECT num FROM anbar"))
    End Sub

End Class
