' Stand-in for the Jet provider behind System.Data.OleDb, which Mono does not implement: the same
' class names, compiled into the program so that they take the place of Mono's, on the Jet stand-in.
Imports JetStandIn
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend Database As SqliteConnection
        Private text As String

        Public Property ConnectionString As String
            Get
                Return text
            End Get
            Set(ByVal value As String)
                text = value
                Database = Jet.Connect(value)
            End Set
        End Property

        Public Sub Open()
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sql As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Sql = Jet.Command(cmdText, connection.Database)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Sql.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Function GetString(ByVal ordinal As Integer) As String
            Return reader.GetString(ordinal)
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        ''' <summary>Opens and closes the connection itself when it is closed, as OLE DB does.</summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return New SqliteDataAdapter(command.Sql).Fill(dataSet, srcTable)
        End Function
    End Class
End Namespace
