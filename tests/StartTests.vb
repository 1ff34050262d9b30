''' <summary>
''' Checks that showing the main window fills ComboBox1 with the names of the groups stored in
''' anbar, in stored order.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub MainWindowLoadsTheStoredGroupsIntoItsGroupList()
        Sql(MainFile, "INSERT INTO anbar (num, name) VALUES (?, ?), (?, ?)", 1, "Friends", 2, "Work")

        Dim form = Start()

        Assert.Equal({"Friends", "Work"}, form.ComboBox1.Items.Cast(Of DataRowView)().Select(Function(row) row("name")))
    End Sub

End Class
