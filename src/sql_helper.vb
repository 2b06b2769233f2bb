''' <summary>
''' One statement on the program's database for the loan and cheque forms: values are bound in
''' marker order, because OleDb binds parameters by position, not by name.
''' </summary>
Module sql_helper
    Sub run_sql(sql As String, ParamArray values() As Object)
        Using con As New OleDb.OleDbConnection(connectiondb.con_str)
            Dim cmd As New OleDb.OleDbCommand(sql, con)
            For Each value In values
                cmd.Parameters.Add("@value", OleDb.OleDbType.WChar).Value = value.ToString
            Next
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End Using
    End Sub

    Function select_table(sql As String, ParamArray values() As Object) As DataTable
        Using con As New OleDb.OleDbConnection(connectiondb.con_str)
            Dim cmd As New OleDb.OleDbCommand(sql, con)
            For Each value In values
                cmd.Parameters.Add("@value", OleDb.OleDbType.WChar).Value = value.ToString
            Next
            Dim da As New OleDb.OleDbDataAdapter
            Dim table As New DataTable
            da.SelectCommand = cmd
            da.Fill(table)
            Return table
        End Using
    End Function
End Module
