''' <summary>
''' The connection string of the fund's database file, read from My.Settings.constr at each use,
''' since the fund file can be changed while the program runs.
''' </summary>
Module connectiondb
    Public ReadOnly Property con_str As String
        Get
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Settings.constr & ";Persist Security Info=True"
        End Get
    End Property
End Module
