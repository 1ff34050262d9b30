<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms over a fresh copy of the shipped empty database, placed where the
''' program looks for it: data\base\main.mdf under Application.StartupPath (the test host's folder).
''' Message boxes and the group dialog are answered from a forms timer while they are modal.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(Application.StartupPath, "data", "base")
    Protected ReadOnly MainFile As String = IO.Path.Combine(Folder, "main.mdf")
    Protected ReadOnly BackupFile As String = IO.Path.Combine(Folder, "main_bak.mdf")
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly Replies As New Queue(Of DialogResult)
    Private ReadOnly DialogSteps As New Queue(Of Action(Of zaltatra.vahed_archive))
    Private DialogLeftOpen As Boolean
    Private WithEvents Answerer As New Timer With {.Interval = 100}

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "base", "main.mdf"), MainFile, True)
    End Sub

    ''' <summary>Shows the main window, the default instance that the program starts with.</summary>
    Protected Function Start() As zaltatra.conertor
        zaltatra.My.MyProject.Forms.conertor.Show()
        Return zaltatra.My.MyProject.Forms.conertor
    End Function

    ''' <summary>Shows the main window over the groups 1 Friends and 2 Work, with Work chosen.</summary>
    Protected Function StartWithGroups() As zaltatra.conertor
        Sql(MainFile, "INSERT INTO anbar (num, name) VALUES (?, ?), (?, ?)", 1, "Friends", 2, "Work")
        Dim form = Start()
        form.ComboBox1.SelectedIndex = 1
        Return form
    End Function

    ''' <summary>Clicks the button; message boxes get the replies in turn (then OK), the group dialog the steps queued with InDialog.</summary>
    Protected Sub Click(ByVal button As Button, ByVal ParamArray replies() As DialogResult)
        For Each reply As DialogResult In replies
            Me.Replies.Enqueue(reply)
        Next
        Answerer.Start()
        button.PerformClick()
        Answerer.Stop()
        Assert.False(DialogLeftOpen, "The group dialog was still open after its last step.")
    End Sub

    Protected Sub InDialog(ByVal ParamArray steps() As Action(Of zaltatra.vahed_archive))
        For Each dialogStep As Action(Of zaltatra.vahed_archive) In steps
            DialogSteps.Enqueue(dialogStep)
        Next
    End Sub

    Private Sub Answer() Handles Answerer.Tick
        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
        If TypeOf top Is zaltatra.vahed_archive Then
            If DialogSteps.Count = 0 Then
                DialogLeftOpen = True
                top.Close()
            Else
                top.BeginInvoke(DialogSteps.Dequeue(), top)
            End If
        ElseIf top IsNot Nothing Then
            Messages.Add(CStr(top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(top)))
            top.DialogResult = If(Replies.Count = 0, DialogResult.OK, Replies.Dequeue())
        End If
    End Sub

    ''' <summary>A key pressed on the form, as it reaches the form's KeyDown with KeyPreview on.</summary>
    Protected Shared Sub Press(ByVal form As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {New KeyEventArgs(key)})
    End Sub

    Protected Sub Paste(ByVal button As Button, ByVal ParamArray lines() As String)
        Clipboard.SetText(String.Join(vbCrLf, lines))
        Click(button)
    End Sub

    ''' <summary>Pastes the names, family names and mobiles of Ali Ahmadi and Sara Karimi.</summary>
    Protected Sub PasteTwoCustomers(ByVal form As zaltatra.conertor)
        Paste(form.Button1, "Ali", "Sara")
        Paste(form.Button2, "Ahmadi", "Karimi")
        Paste(form.Button3, "09121111111", "09122222222")
    End Sub

    ''' <summary>The grid's rows: number, name, family name, mobile, group code and group name.</summary>
    Protected Shared Function Grid(ByVal form As zaltatra.conertor) As List(Of String)
        Return form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) String.Join("|", Enumerable.Range(0, 6).Select(Function(i) row.Cells(i).Value))).ToList()
    End Function

    ''' <summary>Runs the SQL on a database file and gives the rows, their columns joined by "|".</summary>
    Protected Shared Function Sql(ByVal file As String, ByVal text As String, ByVal ParamArray values() As Object) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file), command As New Mono.Data.Sqlite.SqliteCommand(text, connection)
            connection.Open()
            For Each value As Object In values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            Using reader As Mono.Data.Sqlite.SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i))))
                End While
            End Using
        End Using
        Return rows
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        zaltatra.My.MyProject.Forms.vahed_archive = Nothing
        zaltatra.My.MyProject.Forms.conertor = Nothing
        IO.Directory.Delete(IO.Path.Combine(Application.StartupPath, "data"), True)
    End Sub

End Class
