' Stand-in for the Access engine (Microsoft.ACE.OLEDB.12.0), which is a Windows DLL, and for
' System.Data.OleDb, which Mono does not implement. It holds only the OleDb members that the
' program calls and hands the real work to SQLite through Mono.Data.Sqlite. The data file
' keeps the .accdb name of the connection strings but is an SQLite database; where it is
' missing, it is made from economic_growth.sql in the program's folder.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection
        Private connectionStringValue As String
        Private dataFile As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' |DataDirectory| is the AppDomain's "DataDirectory" value, else the program's folder.
        ''' Write-ahead logging lets one connection write while another still reads.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return connectionStringValue
            End Get
            Set(ByVal value As String)
                connectionStringValue = value
                Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim folder As Object = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)
                dataFile = CStr(builder("Data Source")).Replace("|DataDirectory|", CStr(folder)).Replace("\"c, Path.DirectorySeparatorChar)
                Sqlite.ConnectionString = "Data Source=" & dataFile & ";Journal Mode=WAL"
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>
        ''' A missing data file is made from the schema, as the shipped database would have been
        ''' there.
        ''' </summary>
        Public Sub Open()
            Dim isNew As Boolean = Not File.Exists(dataFile)
            Sqlite.Open()
            If isNew Then
                Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "economic_growth.sql")
                Using create As New SqliteCommand(File.ReadAllText(schema), Sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Friend ReadOnly ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            ParameterName = name
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As OleDbParameter
            Get
                Return Find(Function(parameter) parameter.ParameterName = name)
            End Get
        End Property

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            AddWithValue = New OleDbParameter(name, value)
            Add(AddWithValue)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' OLE DB binds parameters by position and ignores their names: each marker, ? or @name,
        ''' outside a quoted string takes the next parameter of the collection.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim command As SqliteCommand = Connection.Sqlite.CreateCommand()
            command.CommandText = Regex.Replace(CommandText, "'[^']*'|\?|@\w+",
                Function(marker As Match) As String
                    If marker.Value.StartsWith("'") Then Return marker.Value
                    Dim position As Integer = command.Parameters.Count
                    command.Parameters.AddWithValue("@p" & position, If(Parameters(position).Value, DBNull.Value))
                    Return "@p" & position
                End Function)
            Return command
        End Function

        Public Function ExecuteReader(Optional ByVal behavior As CommandBehavior = CommandBehavior.Default) As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader(behavior))
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return New SqliteDataAdapter(SelectCommand.ToSqlite()).Fill(dataSet)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.ToSqlite()).Fill(dataTable)
        End Function
    End Class
End Namespace
