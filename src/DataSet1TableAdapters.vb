Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Opens the program's database file data\base\main.mdf, an SQLite file that stands in for the
    ''' original SQL Server file, and runs the table adapters' commands on it.
    ''' </summary>
    Friend Module MainDatabase

        ''' <summary>
        ''' Each call opens a new connection to data\base\main.mdf under Application.StartupPath and
        ''' hands it to the caller, who must dispose it; Execute, ScalarNumber and Fill do this with
        ''' Using blocks.
        ''' </summary>
        Friend Function OpenConnection() As SqliteConnection
            Dim connection As New SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "data", "base", "main.mdf"))
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' Parameters get no names and are added in array order, so they bind to the SQL's ?
        ''' placeholders by position, and the number of values must match the number of
        ''' placeholders.
        ''' </summary>
        Friend Function NewCommand(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
            Dim command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                ' A Nothing value becomes DBNull.Value, so the column receives SQL NULL; for
                ' example, passing Nothing as a customer's family stores NULL in that column.
                command.Parameters.Add(New SqliteParameter With {.Value = If(value, DBNull.Value)})
            Next
            Return command
        End Function

        ''' <summary>
        ''' Gives the affected-row count from ExecuteNonQuery; the connection and command are
        ''' disposed when the Using block ends, and any exception from the command reaches the
        ''' caller.
        ''' </summary>
        Friend Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = NewCommand(connection, sql, values)
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Runs a query of one number; Nothing when it gives NULL.</summary>
        Friend Function ScalarNumber(ByVal sql As String) As Nullable(Of Integer)
            ' These queries take no values, so an empty array gives the command no parameters.
            Using connection As SqliteConnection = OpenConnection(), command As SqliteCommand = NewCommand(connection, sql, New Object() {})
                Dim value As Object = command.ExecuteScalar()
                ' Nothing covers a query that returns no row, and DBNull covers a NULL result such
                ' as MAX over an empty table.
                If value Is Nothing OrElse value Is DBNull.Value Then Return Nothing
                ' CInt converts the numeric value the provider returns and throws
                ' OverflowException for a value outside the Integer range.
                Return CInt(value)
            End Using
        End Function

    End Module

    ''' <summary>The groups table, anbar.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class anbarTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When this is True, Fill empties the table first; otherwise the rows read are added to or
        ''' merged with the rows it already holds.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Returns the number of rows the adapter loaded; the query has no ORDER BY, so rows come
        ''' in the order SQLite returns them.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataSet1.anbarDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using connection As SqliteConnection = OpenConnection(), adapter As New SqliteDataAdapter("SELECT * FROM anbar", connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>The highest group code, 0 when there is no group, so the first group gets 1.</summary>
        Public Function max_num() As Nullable(Of Integer)
            ' IFNULL turns the NULL from an empty table into 0, so this query never yields
            ' Nothing; with codes 1 and 5 stored it returns 5.
            Return ScalarNumber("SELECT IFNULL(MAX(num), 0) FROM anbar")
        End Function

        Public Function InsertQuery(ByVal num As Integer, ByVal name As String) As Integer
            ' The values bind by position, num first and then name.
            Return Execute("INSERT INTO anbar (num, name) VALUES (?, ?)", num, name)
        End Function

        ''' <summary>
        ''' Returns 0 when no group has this code.
        ''' </summary>
        Public Function DeleteQuery(ByVal num As Integer) As Integer
            Return Execute("DELETE FROM anbar WHERE num = ?", num)
        End Function

    End Class

    ''' <summary>The customers table, moshtari.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class moshtariTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

        ''' <summary>The highest customer number; no value when there is no customer.</summary>
        Public Function max_num() As Nullable(Of Integer)
            ' This query has no IFNULL, so an empty table yields NULL and the result is Nothing,
            ' which callers must handle; with customers 7 and 41 stored it returns 41.
            Return ScalarNumber("SELECT MAX(num) FROM moshtari")
        End Function

        Public Function Insert(ByVal num As Integer, ByVal name As String, ByVal family As String, ByVal fax As String, ByVal postalcode As String, ByVal tel As String, ByVal mobile As String, ByVal add As String, ByVal email As String, ByVal desc As String, ByVal bedehi As Integer, ByVal talab As Integer, ByVal user_name As String, ByVal edit_date As String, ByVal edit_time As String, ByVal group_code As Integer, ByVal group_name As String) As Integer
            ' The columns add and desc are quoted because ADD and DESC are SQL keywords; the
            ' seventeen values bind in the same order as the column list.
            Return Execute("INSERT INTO moshtari (num, name, family, fax, postalcode, tel, mobile, ""add"", email, ""desc"", bedehi, talab, user_name, edit_date, edit_time, group_code, group_name) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", num, name, family, fax, postalcode, tel, mobile, add, email, desc, bedehi, talab, user_name, edit_date, edit_time, group_code, group_name)
        End Function

    End Class

End Namespace
