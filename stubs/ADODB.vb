' Stand-in for Microsoft ActiveX Data Objects (ADODB), which has no COM here: a Connection on the
' Jet stand-in and a Recordset that is a static snapshot of the query's rows.
Imports JetStandIn

Namespace Global.ADODB
    ''' <summary>
    ''' (none)
    ''' </summary>
    Public Enum CursorTypeEnum
        adOpenKeyset = 1
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Class Connection
        Public ConnectionString As String
        Friend Database As Mono.Data.Sqlite.SqliteConnection

        Public Sub Open()
            Database = Jet.Connect(ConnectionString)
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
        End Sub
    End Class

    Public Class Field
        ''' <summary>
        ''' Value is read-only here, unlike ADO's Field, whose Value can be assigned.
        ''' </summary>
        Public ReadOnly Value As Object

        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly owner As Recordset

        Friend Sub New(ByVal owner As Recordset)
            Me.owner = owner
        End Sub

        ''' <summary>The current row's field, by column name or by index.</summary>
        Default Public ReadOnly Property Item(ByVal index As Object) As Field
            Get
                If owner.EOF Or owner.BOF Then Throw New InvalidOperationException(Recordset.NoCurrentRecord)
                Dim column As Integer = If(TypeOf index Is String, owner.names.IndexOf(CStr(index).ToLowerInvariant()), CInt(index))
                If column < 0 Then Throw New IndexOutOfRangeException("Item cannot be found in the collection: " & CStr(index))
                Return New Field(owner.rows(owner.position)(column))
            End Get
        End Property
    End Class

    Public Class Recordset
        Friend Const NoCurrentRecord As String = "Either BOF or EOF is True, or the current record has been deleted."
        Friend names As New List(Of String)
        Friend rows As New List(Of Object())
        Friend position As Integer

        ''' <summary>1 while open, 0 when closed.</summary>
        Public State As Integer

        ''' <summary>
        ''' cursorType and lockType are ignored: every open reads all rows into memory at once, so
        ''' later changes to the table never show, unlike ADO's keyset and dynamic cursors.
        ''' </summary>
        Public Sub Open(ByVal source As String, ByVal activeConnection As Connection, ByVal cursorType As CursorTypeEnum, ByVal lockType As LockTypeEnum)
            If State = 1 Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            names.Clear()
            rows.Clear()
            Using reader = Jet.Command(source, activeConnection.Database).ExecuteReader()
                For i As Integer = 0 To reader.FieldCount - 1
                    names.Add(reader.GetName(i).ToLowerInvariant())
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
            position = 0
            State = 1
        End Sub

        Public Sub Close()
            If State = 0 Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            rows.Clear()
            State = 0
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        ''' <summary>
        ''' This gives the row count for every cursor type, unlike ADO, where a forward-only cursor
        ''' gives -1.
        ''' </summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return rows.Count
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return position >= rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF As Boolean
            Get
                Return position < 0 Or rows.Count = 0
            End Get
        End Property

        Public Sub MoveFirst()
            If rows.Count = 0 Then Throw New InvalidOperationException(Recordset.NoCurrentRecord)
            position = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException(Recordset.NoCurrentRecord)
            position += 1
        End Sub

        Public Sub MovePrevious()
            If BOF Then Throw New InvalidOperationException(Recordset.NoCurrentRecord)
            position -= 1
        End Sub
    End Class
End Namespace
