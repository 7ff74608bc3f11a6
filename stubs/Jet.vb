' Stand-in for the Microsoft Jet 4.0 database engine, shared by the ADODB and System.Data.OleDb
' stand-ins: it opens the "Data Source" file of a Jet connection string as an SQLite database
' (Mono.Data.Sqlite) and hands the given SQL on to it.
Imports Mono.Data.Sqlite
Imports System.Data.Common
Imports System.Text.RegularExpressions

Namespace Global.JetStandIn
    Friend Module Jet
        ''' <summary>A connection, not yet open, to the file the Jet connection string names.</summary>
        Function Connect(ByVal connectionString As String) As SqliteConnection
            Dim builder As New DbConnectionStringBuilder
            builder.ConnectionString = connectionString
            Dim file As String = CStr(builder("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Function

        ''' <summary>The SQL as SQLite reads it: "check" is a key word there, so it is quoted.</summary>
        Function Command(ByVal sql As String, ByVal connection As SqliteConnection) As SqliteCommand
            Return New SqliteCommand(Regex.Replace(sql, "\bcheck\b", """check""", RegexOptions.IgnoreCase), connection)
        End Function
    End Module
End Namespace
