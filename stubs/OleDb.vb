' Stand-in for the Jet OLE DB provider, which Mono does not implement and this machine does not
' have. It holds only the members the program calls. Each SQL statement goes unchanged to SQLite
' (Mono.Data.Sqlite), with the ? placeholders bound by position in the order of the command's
' Parameters. The database is the file named by Data Source, looked for in the program's folder;
' when it is missing it is created from Database.sql, which ships beside the program.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
        [Variant] = 12
    End Enum

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub Open()
            Dim source As String = ConnectionString.Substring(ConnectionString.IndexOf("Data Source=") + 12).Split(";"c)(0).Trim(""""c)
            Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
            Dim path As String = IO.Path.Combine(folder, source.Substring(source.LastIndexOf("\"c) + 1))
            Dim isNew As Boolean = Not IO.File.Exists(path)
            Sqlite = New SqliteConnection("Data Source=" & path)
            Sqlite.Open()
            If isNew Then
                Using create As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(folder, "Database.sql")), Sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object

        ''' <summary>
        ''' The size and source column are dropped in this stub, unlike the real OleDbParameter,
        ''' which keeps them in its Size and SourceColumn properties.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            ParameterName = name
            OleDbType = dataType
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            MyBase.Add(parameter)
            Return parameter
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As OleDbParameter
            Get
                ' A name that matches no parameter gives Nothing in this stub, unlike the real
                ' collection, which throws IndexOutOfRangeException.
                Return Find(Function(p) String.Equals(p.ParameterName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Private Function Prepare() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each p As OleDbParameter In Parameters
                Dim value As Object = p.Value
                If value Is Nothing Then
                    value = DBNull.Value
                ElseIf p.OleDbType = OleDbType.VarWChar AndAlso Not TypeOf value Is DBNull Then
                    value = CStr(value)
                End If
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(Prepare().ExecuteReader(behavior))
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Prepare()
                Return command.ExecuteNonQuery()
            End Using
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

        Public Sub Close()
            reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return reader.GetValue(i)
            End Get
        End Property

        Public Function GetValue(ByVal i As Integer) As Object
            Return reader.GetValue(i)
        End Function
    End Class

End Namespace
