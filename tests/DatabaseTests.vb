''' <summary>
''' Tests the main window's save, backup and restore buttons against the real database files.
''' Button9 writes the grid rows to moshtari, Button12 copies main.mdf to main_bak.mdf, and Button11
''' copies the backup back over main.mdf. The tests check the results by reading the files directly
''' with Sql, and they check the message boxes through the Messages list that the base class
''' collects.
''' </summary>
Public Class DatabaseTests
    Inherits ProgramTest

    Private Const Customers As String = "SELECT num, name, family, mobile, group_code, group_name FROM moshtari"

    <Fact>
    Public Sub SaveBacksUpFirstThenInsertsEveryGridRowAndReportsTheCount()
        Dim form = StartWithGroups()
        PasteTwoCustomers(form)

        Click(form.Button9)

        Assert.Equal({"1|Ali|Ahmadi|09121111111|2|Work", "2|Sara|Karimi|09122222222|2|Work"}, Sql(MainFile, Customers))
        ' The backup exists but holds no customers, which shows it was copied before the rows were
        ' inserted.
        Assert.Empty(Sql(BackupFile, Customers))
        Assert.Equal("کاربر گرامی: تعداد شماره های ذخیره شده برابر است با: 2", Messages.Last())
    End Sub

    <Fact>
    Public Sub SaveStopsAtANumberAlreadyStoredAndKeepsTheRowsBeforeIt()
        Dim form = StartWithGroups()
        Paste(form.Button1, "Ali", "Sara", "Reza")
        ' This row is stored after pasting, so the grid still numbers its rows 1 to 3, and its row
        ' 2 meets this stored number 2.
        Sql(MainFile, "INSERT INTO moshtari (num, name) VALUES (?, ?)", 2, "Stored")

        Click(form.Button9)

        Assert.Equal({"1|Ali", "2|Stored"}, Sql(MainFile, "SELECT num, name FROM moshtari"))
        Assert.Equal(3, Messages.Count)
        ' The final count is 1: only row 1 was inserted before the save stopped.
        Assert.EndsWith(": 1", Messages.Last())
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseFile()
        Dim form = StartWithGroups()

        Click(form.Button12)

        Assert.Equal({"1|Friends", "2|Work"}, Sql(BackupFile, "SELECT num, name FROM anbar"))
        Assert.Equal({"کاربر گرامی: پشتیبانگیری با موفقیت انجام شد"}, Messages)
    End Sub

    <Fact>
    Public Sub RestoreCopiesTheBackupOverTheDatabaseFile()
        Dim form = Start()
        ' The backup is taken from the empty database, so restoring it removes the customer
        ' inserted afterwards.
        IO.File.Copy(MainFile, BackupFile)
        Sql(MainFile, "INSERT INTO moshtari (num, name) VALUES (?, ?)", 1, "Ali")

        Click(form.Button11)

        Assert.Empty(Sql(MainFile, Customers))
        Assert.Equal({"کاربر گرامی: برگرداندن اطلاعات به حالت اولیه  با موفقیت انجام شد"}, Messages)
    End Sub

    <Fact>
    Public Sub BackupAndRestoreReportFailureWhenTheFileToCopyIsMissing()
        Dim form = Start()

        ' Restore runs with no backup file present, and backup then runs with main.mdf deleted, so
        ' each copy has a missing source.
        Click(form.Button11)
        IO.File.Delete(MainFile)
        Click(form.Button12)

        Assert.Equal(2, Messages.Count)
        Assert.All(Messages, Sub(message) Assert.StartsWith("کاربر گرامی: متاسفانه  پشتیبان گیری از اطلاعات انجام نشد", message))
        Assert.False(IO.File.Exists(BackupFile))
    End Sub

End Class
