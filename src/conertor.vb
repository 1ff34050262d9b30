''' <summary>
''' Builds a grid of new records from clipboard text and saves them into the database through
''' MoshtariTableAdapter. Each of three paste buttons splits the clipboard into lines, loads them
''' into its own list box, then calls FillGridFromList. That method grows DataGridView1 to the
''' longest list, numbers the rows after the table's current max_num, and writes that list into its
''' own column along with ComboBox1's value and text. Button9 first copies the data file to a backup
''' via saver, then inserts every grid row and reports how many inserts affected a row; restorer
''' copies the backup back over the data file. The grid is shared state: a later paste overwrites
''' the number and group cells written by an earlier one.
''' </summary>
Public Class conertor

    ''' <summary>
    ''' The list parameter chooses the target column: 1 writes column 1, 2 writes column 2 and 3
    ''' writes column 3, while any other value only resizes the grid. Nothing happens unless a group
    ''' is selected in ComboBox1 and at least one of the three list boxes has items.
    ''' </summary>
    Private Sub FillGridFromList(ByVal list As Integer)
        '1 for name
        '2 for family
        '3 for mobile
        If Me.ComboBox1.SelectedIndex = -1 Then
            MsgBox("کاربر گرامی:نام گروه را وارد نکرده اید", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        If Me.ListBox1.Items.Count = 0 And Me.ListBox2.Items.Count = 0 And Me.ListBox3.Items.Count = 0 Then
            MsgBox("کاربر گرامی:اطلاعاتی برای افزودن وجود ندارد", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        Dim i As Integer
        Dim mx As Integer
        Try
            ' count(1) ends up as the longest list and count(2) as the current row count; rows are
            ' only added here, never removed. Example: lists of 5, 8 and 3 items with 2 grid rows
            ' give 8 - 2 = 6 new rows. Failures in this block are swallowed, so the fill below
            ' still runs.
            Dim count(3) As Integer
            count(1) = Me.ListBox1.Items.Count
            If Me.ListBox2.Items.Count > count(1) Then count(1) = Me.ListBox2.Items.Count
            If Me.ListBox3.Items.Count > count(1) Then count(1) = Me.ListBox3.Items.Count
            count(2) = Me.DataGridView1.Rows.Count
            If count(1) - count(2) > 0 Then
                Me.DataGridView1.Rows.Add(Math.Abs(count(1) - count(2)))
            End If
        Catch ex As Exception
        End Try
        If list = 1 Then
            Try
                ' max_num may return no value, and GetValueOrDefault turns that into 0, so
                ' numbering then starts at 1. With a current max of 40, rows 0, 1 and 2 get 41, 42
                ' and 43.
                mx = Me.MoshtariTableAdapter.max_num().GetValueOrDefault() + 1
                For i = 0 To Me.ListBox1.Items.Count - 1
                    Me.DataGridView1.Rows(i).Cells(0).Value = mx + i
                    Me.DataGridView1.Rows(i).Cells(1).Value = Me.ListBox1.Items(i).ToString
                    ' Columns 4 and 5 receive the selected group's value and display text on every
                    ' filled row, replacing whatever an earlier paste wrote there.
                    Me.DataGridView1.Rows(i).Cells(4).Value = Me.ComboBox1.SelectedValue
                    Me.DataGridView1.Rows(i).Cells(5).Value = Me.ComboBox1.Text
                Next
                ' Label5 shows the grid's row count, which can exceed this list's length when
                ' another list is longer.
                Label5.Text = Me.DataGridView1.Rows.Count
            Catch Ex As Exception
                MsgBox("کاربر گرامی: بروز خطا" & Ex.ToString, MsgBoxStyle.Information, "")
            End Try

        End If
        If list = 2 Then
            Try
                mx = Me.MoshtariTableAdapter.max_num().GetValueOrDefault() + 1
                For i = 0 To Me.ListBox2.Items.Count - 1
                    Me.DataGridView1.Rows(i).Cells(0).Value = mx + i
                    Me.DataGridView1.Rows(i).Cells(2).Value = Me.ListBox2.Items(i).ToString
                    Me.DataGridView1.Rows(i).Cells(4).Value = Me.ComboBox1.SelectedValue
                    Me.DataGridView1.Rows(i).Cells(5).Value = Me.ComboBox1.Text
                Next
                Label5.Text = Me.DataGridView1.Rows.Count
            Catch Ex As Exception
                MsgBox("کاربر گرامی: بروز خطا" & Ex.ToString, MsgBoxStyle.Information, "")
            End Try
        End If
        If list = 3 Then

            Try
                mx = Me.MoshtariTableAdapter.max_num().GetValueOrDefault() + 1
                For i = 0 To Me.ListBox3.Items.Count - 1
                    Me.DataGridView1.Rows(i).Cells(0).Value = mx + i
                    Me.DataGridView1.Rows(i).Cells(3).Value = Me.ListBox3.Items(i).ToString
                    Me.DataGridView1.Rows(i).Cells(4).Value = Me.ComboBox1.SelectedValue
                    Me.DataGridView1.Rows(i).Cells(5).Value = Me.ComboBox1.Text
                Next
                Label5.Text = Me.DataGridView1.Rows.Count
            Catch Ex As Exception
                MsgBox("کاربر گرامی: بروز خطا" & Ex.ToString, MsgBoxStyle.Information, "")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Flips Enabled on the control; it is called around long work to stop repeat clicks, and with
    ''' Me to lock the whole form.
    ''' </summary>
    Public Sub ToggleEnabled(ByVal o As Control)
        If o.Enabled = True Then
            o.Enabled = False
        Else
            If o.Enabled = False Then
                o.Enabled = True
            End If
        End If


    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tx As New TextBox
        Dim i As String
        ToggleEnabled(sender)
        Me.ListBox1.Items.Clear()
        tx.Clear()
        ' A throwaway TextBox is used only so that its Lines property splits the clipboard text
        ' into one string per line.
        tx.Text = My.Computer.Clipboard.GetText()
        For Each i In tx.Lines
            Me.ListBox1.Items.Add(i)
        Next
        Me.Label7.Text = Me.ListBox1.Items.Count
        ' The list box is filled before FillGridFromList because that method reads the items back
        ' from it.
        FillGridFromList(1)
        ToggleEnabled(sender)
    End Sub

   
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim tx As New TextBox
        Dim i As String
        ToggleEnabled(sender)
        Me.ListBox2.Items.Clear()
        tx.Clear()
        tx.Text = My.Computer.Clipboard.GetText()
        For Each i In tx.Lines
            Me.ListBox2.Items.Add(i)
        Next
        Me.Label8.Text = Me.ListBox2.Items.Count
        FillGridFromList(2)
        ToggleEnabled(sender)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim tx As New TextBox
        Dim i As String
        ToggleEnabled(sender)
        Me.ListBox3.Items.Clear()
        tx.Clear()
        tx.Text = My.Computer.Clipboard.GetText()
        For Each i In tx.Lines
            Me.ListBox3.Items.Add(i)
        Next
        Me.Label9.Text = Me.ListBox3.Items.Count
        FillGridFromList(3)
        ToggleEnabled(sender)
    End Sub

  
    ''' <summary>
    ''' Clears the first list and blanks column 1 in every row, keeping the rows and their other
    ''' cells.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim c As Integer
        Dim i As Integer
        Me.ListBox1.Items.Clear()
        c = Me.DataGridView1.Rows.Count
        For i = 0 To c - 1
            Me.DataGridView1.Rows(i).Cells(1).Value = ""
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim c As Integer
        Dim i As Integer
        Me.ListBox2.Items.Clear()
        c = Me.DataGridView1.Rows.Count
        For i = 0 To c - 1
            Me.DataGridView1.Rows(i).Cells(2).Value = ""
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim c As Integer
        Dim i As Integer
        Me.ListBox3.Items.Clear()
        c = Me.DataGridView1.Rows.Count
        For i = 0 To c - 1
            Me.DataGridView1.Rows(i).Cells(3).Value = ""
        Next
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the anbar table of DataSet1 when the form opens.
        Me.AnbarTableAdapter.Fill(Me.DataSet1.anbar)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' vahed_archive is shown modally, so the refill runs only after it closes and picks up any
        ' changes made there.
        vahed_archive.ShowDialog()
        Me.AnbarTableAdapter.Fill(Me.DataSet1.anbar)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.DataGridView1.Rows.Clear()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim r As Integer, c As Integer
        r = e.RowIndex
        c = e.ColumnIndex

        ' Column 6 acts as a per-row delete, and r > -1 skips clicks on the header row. The count
        ' label is refreshed after each removal.
        If c = 6 Then
            If r > -1 Then
                DataGridView1.Rows.RemoveAt(r)
                Me.Label5.Text = Me.DataGridView1.Rows.Count
            End If


        End If
    End Sub

    Public Sub saver()
        Dim Path As String
        ' Both file paths are relative to the application's startup folder, under data\base.
        Path = Application.StartupPath & "\"
        Try
            ' Overwrite is True, so each backup replaces the previous main_bak.mdf, and only one
            ' backup is kept.
            My.Computer.FileSystem.CopyFile(Path & "data\base\main.mdf", Path & "data\base\main_bak.mdf", True)
            MsgBox("کاربر گرامی: پشتیبانگیری با موفقیت انجام شد", MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox("کاربر گرامی: متاسفانه  پشتیبان گیری از اطلاعات انجام نشد" & ex.ToString, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    Public Sub restorer()
        Dim Path As String
        Path = Application.StartupPath & "\"
        Try

            ' Copies the backup over the live file. If no backup has been made yet, CopyFile
            ' throws and the error message is shown instead.
            My.Computer.FileSystem.CopyFile(Path & "data\base\main_bak.mdf", Path & "data\base\main.mdf", True)
            MsgBox("کاربر گرامی: برگرداندن اطلاعات به حالت اولیه  با موفقیت انجام شد", MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox("کاربر گرامی: متاسفانه  پشتیبان گیری از اطلاعات انجام نشد" & ex.ToString, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim tm(3) As String
        Dim savedcount As Integer = 0, max_cnt As Integer = 0, i As Integer = 0

        ' The row count is captured before the loop, so the loop covers exactly the rows present
        ' at the start.
        max_cnt = Me.DataGridView1.Rows.Count
        ' A backup is taken before any insert so that restorer can return the data file to its
        ' state before this save.
        saver()
        Me.Panel1.Show()
        ToggleEnabled(Me)
        Try
            If max_cnt > 0 Then
                For i = 0 To max_cnt - 1
                    ' DoEvents lets the panel and Label11 repaint during the loop. The form was
                    ' disabled just before, so its buttons cannot start another action meanwhile.
                    Application.DoEvents()
                    If Me.DataGridView1.Rows(i).Cells(0).Value IsNot DBNull.Value Then
                        tm(0) = Me.DataGridView1.Rows(i).Cells(0).Value
                    Else
                        tm(0) = ""
                    End If
                    If Me.DataGridView1.Rows(i).Cells(1).Value IsNot DBNull.Value Then
                        tm(1) = Me.DataGridView1.Rows(i).Cells(1).Value
                    Else
                        tm(1) = ""
                    End If
                    If Me.DataGridView1.Rows(i).Cells(2).Value IsNot DBNull.Value Then
                        tm(2) = Me.DataGridView1.Rows(i).Cells(2).Value
                    Else
                        tm(2) = ""
                    End If
                    If Me.DataGridView1.Rows(i).Cells(3).Value IsNot DBNull.Value Then
                        tm(3) = Me.DataGridView1.Rows(i).Cells(3).Value
                    Else
                        tm(3) = ""
                    End If
                    ' Val turns the number cell into a numeric id and gives 0 for empty text. A
                    ' row counts as saved only when Insert returns more than zero, and Label11
                    ' shows how many rows remain. An exception ends the loop, and the message
                    ' below still reports the rows saved up to that point.
                    If Me.MoshtariTableAdapter.Insert(Val(tm(0)), tm(1), tm(2), "", "", "", tm(3), "", "", "", 0, 0, "", "", "", Me.ComboBox1.SelectedValue, Me.ComboBox1.Text) > 0 Then
                        savedcount = savedcount + 1
                        Me.Label11.Text = max_cnt - savedcount
                    End If
                Next
            End If

        Catch Ex As Exception
            MsgBox(Ex.ToString & " بروز خطا ! ", MsgBoxStyle.Critical, "")
        End Try
        ' Runs whether or not the loop failed, so the form is re-enabled and the panel hidden
        ' after every save attempt.
        MsgBox("کاربر گرامی: تعداد شماره های ذخیره شده برابر است با: " & savedcount.ToString, MsgBoxStyle.Information, "")
        ToggleEnabled(Me)
        Me.Panel1.Hide()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        saver()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        restorer()
    End Sub


End Class
