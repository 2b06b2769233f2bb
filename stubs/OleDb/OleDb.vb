' Stands in for the Microsoft Jet OLE DB provider (System.Data.OleDb), which Mono lacks: the members
' the program calls, on SQLite through Mono.Data.Sqlite. It binds parameters by position as Jet does
' and rewrites the Jet SQL the program writes into SQLite's dialect. A missing database file is
' created from DB.sql beside the program.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Char] = 129
        WChar = 130
        VarChar = 200
    End Enum

    Public Class OleDbConnection
        Implements IDisposable
        Friend Sqlite As Mono.Data.Sqlite.SqliteConnection
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed.")
            Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim dataSource = CStr(builder("Data Source")).Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\", "/")
            Dim fresh = Not IO.File.Exists(dataSource)
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dataSource)
            Sqlite.Open()
            If Not fresh Then Return
            Try
                Dim script = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB.sql"))
                For Each statement In Text.RegularExpressions.Regex.Split(script, ";\s*$", Text.RegularExpressions.RegexOptions.Multiline)
                    If statement.Trim() <> "" Then Call New OleDbCommand(statement, Me).ExecuteNonQuery()
                Next
            Catch
                Close()
                IO.File.Delete(dataSource)
                Throw
            End Try
        End Sub

        Public Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction With {.Connection = Me, .Sqlite = Sqlite.BeginTransaction()}
        End Function
    End Class

    ' SQLite keeps one transaction per connection, which every command on it joins. Connection is
    ' Nothing once the transaction is committed or rolled back.
    Public Class OleDbTransaction
        Friend Sqlite As Mono.Data.Sqlite.SqliteTransaction
        Public Property Connection As OleDbConnection

        Public Sub Commit()
            Sqlite.Commit()
            Connection = Nothing
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
            Connection = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Sub Clear()
            Items.Clear()
        End Sub

        Public Function Add(parameterName As String, value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Items.Add(parameter)
            Return parameter
        End Function

        Public Function Add(parameterName As String, dataType As OleDbType) As OleDbParameter
            Return Add(parameterName, CObj(Nothing))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(parameterName, value)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        ''' <summary>
        ''' This stub never reads Transaction. Real OleDbCommand throws when the connection has a
        ''' pending transaction that the command does not carry.
        ''' </summary>
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' The Nth distinct @name (or each ?) becomes @pN and takes the Nth parameter; '+' outside
        ' quotes joins text; then TOP, reversed BETWEEN, SELECT INTO, COUNTER and number are put as
        ' SQLite writes them.
        Friend Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            Dim sql As New Text.StringBuilder, markers As New List(Of String)
            Dim i = 0
            While i < CommandText.Length
                Dim c = CommandText(i), last = i
                If c = "'"c Then
                    last = CommandText.IndexOf("'"c, i + 1)
                    If last < 0 Then last = CommandText.Length - 1
                    sql.Append(CommandText, i, last - i + 1)
                ElseIf c = "@"c OrElse c = "?"c Then
                    While c = "@"c AndAlso last + 1 < CommandText.Length AndAlso (Char.IsLetterOrDigit(CommandText(last + 1)) OrElse CommandText(last + 1) = "_"c)
                        last += 1
                    End While
                    Dim marker = If(c = "?"c, "?" & markers.Count, CommandText.Substring(i, last - i + 1).ToLowerInvariant())
                    If Not markers.Contains(marker) Then markers.Add(marker)
                    sql.Append("@p").Append(markers.IndexOf(marker))
                ElseIf c = "+"c Then
                    sql.Append("||")
                Else
                    sql.Append(c)
                End If
                i = last + 1
            End While
            Dim rewritten = Rewrite(sql.ToString(), "^\s*select\s+top\s+(\d+)\s+(.*?)\s*$", "SELECT $2 LIMIT $1")
            rewritten = Rewrite(rewritten, "\bbetween\s+(@p\d+)\s+and\s+(@p\d+)", "BETWEEN min($1,$2) AND max($1,$2)")
            rewritten = Rewrite(rewritten, "^\s*select\s+(.*?)\s+into\s+(\S+)\s+from\b", "CREATE TABLE $2 AS SELECT $1 FROM")
            rewritten = Rewrite(rewritten, "\bcounter\b", "INTEGER PRIMARY KEY AUTOINCREMENT")
            rewritten = Rewrite(rewritten, "\bnumber\b", "numeric")
            Dim command As New Mono.Data.Sqlite.SqliteCommand(rewritten, Connection.Sqlite)
            For k = 0 To markers.Count - 1
                ' A parameter added with only a type holds Nothing, which this stub sends as NULL.
                ' Real OleDb fails with "no default value" for such a parameter.
                command.Parameters.AddWithValue("@p" & k, If(Parameters.Items(k).Value, DBNull.Value))
            Next
            Return command
        End Function

        Private Shared Function Rewrite(sql As String, pattern As String, replacement As String) As String
            Return Text.RegularExpressions.Regex.Replace(sql, pattern, replacement, Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return FillWith(Function(adapter) adapter.Fill(dataSet, srcTable))
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return FillWith(Function(adapter) adapter.Fill(dataTable))
        End Function

        ' Opens a closed connection for the fill and closes it again, as the OLE DB adapter does.
        Private Function FillWith(load As Func(Of Mono.Data.Sqlite.SqliteDataAdapter, Integer)) As Integer
            Dim connection = SelectCommand.Connection, opened = connection.Sqlite Is Nothing
            If opened Then connection.Open()
            Try
                Using command = SelectCommand.ToSqlite(), adapter As New Mono.Data.Sqlite.SqliteDataAdapter(command)
                    Return load(adapter)
                End Using
            Finally
                If opened Then connection.Close()
            End Try
        End Function
    End Class
End Namespace
