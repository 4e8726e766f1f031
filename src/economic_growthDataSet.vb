Imports System.Data.OleDb

''' <summary>
''' The forms' DataSet: the four tables of the database with their columns, there from the
''' constructor on so that BindingSources can bind to them before any Fill.
''' </summary>
Public Class economic_growthDataSet
    Inherits DataSet

    Public Sub New()
        AddTable("department", "ID", "department")
        AddTable("registration", "ID", "username", "password", "role", "department", "date_created")
        AddTable("users", "ID", "role")
        AddTable("economic_data", "date_created", "title", "department", "description")
    End Sub

    ''' <summary>
    ''' An ID column holds the database's whole numbers; every other column holds text.
    ''' </summary>
    Private Sub AddTable(ByVal name As String, ByVal ParamArray columns() As String)
        Dim table As DataTable = Tables.Add(name)
        For Each column As String In columns
            table.Columns.Add(column, If(column = "ID", GetType(Integer), GetType(String)))
        Next
    End Sub

    Public ReadOnly Property department As DataTable
        Get
            Return Tables("department")
        End Get
    End Property

    Public ReadOnly Property registration As DataTable
        Get
            Return Tables("registration")
        End Get
    End Property

    Public ReadOnly Property users As DataTable
        Get
            Return Tables("users")
        End Get
    End Property

    Public ReadOnly Property economic_data As DataTable
        Get
            Return Tables("economic_data")
        End Get
    End Property
End Class

Namespace economic_growthDataSetTableAdapters

    ''' <summary>
    ''' Fills a table of economic_growthDataSet from the database table of the same name.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Public Property ClearBeforeFill As Boolean = True

        Protected Shared Function OpenConnection() As OleDbConnection
            OpenConnection = New OleDbConnection(My.Settings.economic_growthConnectionString1)
            OpenConnection.Open()
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim connection As OleDbConnection = OpenConnection()
            Dim adapter As New OleDbDataAdapter
            adapter.SelectCommand = New OleDbCommand("SELECT * FROM " & dataTable.TableName, connection)
            Fill = adapter.Fill(dataTable)
            connection.Close()
        End Function
    End Class

    Public Class departmentTableAdapter
        Inherits TableAdapter

        ''' <summary>
        ''' Writes the rows' changes back. An added row takes the ID that the database numbered it
        ''' with, so it can be edited or deleted again.
        ''' </summary>
        Public Function Update(ByVal rows() As DataRow) As Integer
            Dim connection As OleDbConnection = OpenConnection()
            For Each row As DataRow In rows
                Select Case row.RowState
                    Case DataRowState.Added
                        Execute(connection, "INSERT INTO department (department) VALUES (?)", row("department"))
                        row("ID") = New OleDbCommand("SELECT MAX(ID) FROM department", connection).ExecuteScalar()
                    Case DataRowState.Modified
                        Execute(connection, "UPDATE department SET department = ? WHERE ID = ?", row("department"), row("ID"))
                    Case DataRowState.Deleted
                        Execute(connection, "DELETE FROM department WHERE ID = ?", row("ID", DataRowVersion.Original))
                End Select
                row.AcceptChanges()
            Next
            connection.Close()
            Return rows.Length
        End Function

        Private Shared Sub Execute(ByVal connection As OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object)
            Dim command As New OleDbCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.AddWithValue("?", value)
            Next
            command.ExecuteNonQuery()
        End Sub
    End Class

    Public Class registrationTableAdapter
        Inherits TableAdapter
    End Class

    Public Class usersTableAdapter
        Inherits TableAdapter
    End Class

    Public Class economic_dataTableAdapter
        Inherits TableAdapter
    End Class

    ''' <summary>
    ''' Saves a DataSet's changes through the adapters it is given: inserts first, then updates,
    ''' then deletes. Only the department adapter writes.
    ''' </summary>
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property departmentTableAdapter As departmentTableAdapter
        Public Property registrationTableAdapter As registrationTableAdapter
        Public Property usersTableAdapter As usersTableAdapter
        Public Property economic_dataTableAdapter As economic_dataTableAdapter

        Public Function UpdateAll(ByVal dataSet As economic_growthDataSet) As Integer
            Dim count As Integer = 0
            If departmentTableAdapter Is Nothing Then Return count
            For Each state As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                count += departmentTableAdapter.Update(dataSet.department.Select(Nothing, Nothing, state))
            Next
            Return count
        End Function
    End Class
End Namespace
