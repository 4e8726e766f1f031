Imports System.Data.OleDb
Public Class AddUser
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As DataTable = New DataTable
    ''' <summary>
    ''' Connection string for the Access database used by fillComboDeparment; Button2_Click declares
    ''' its own identical local copy.
    ''' </summary>
    Dim cs As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\economic_growth.accdb;Persist Security Info=False;"

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
    ''' <summary>
    ''' Replaces the department drop-down's items with each distinct department value, read through
    ''' a DataSet filled by a data adapter.
    ''' </summary>
    Sub fillComboDeparment()
        Try
            con = New OleDbConnection(cs)

            con.Open()

            adp = New OleDbDataAdapter
            ' fill a normal dataset, not db dataset.
            adp.SelectCommand = New OleDbCommand("SELECT distinct (department) FROM department", con)

            ds = New DataSet("ds")
            adp.Fill(ds)

            dtable = ds.Tables(0)

            ' Clearing first keeps the list from doubling if this runs more than once.
            departmentTxt.Items.Clear()
            For Each dr As DataRow In dtable.Rows
                departmentTxt.Items.Add(dr.Item(0).ToString)
            Next

            If con.State = ConnectionState.Open Then

                con.Close()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs even after an error; closing an already closed OleDbConnection does not throw.
            con.Close()
        End Try

    End Sub

    Private Sub AddUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call connectDatabase()
        ' The drop-down is filled and the date field set during Load, before the user can pick
        ' values.
        Call fillComboDeparment()
        dateTxt.Text = getDate()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' These locals shadow the class fields of the same names, so this handler opens and closes
        ' its own connection.
        Dim adp As OleDbDataAdapter = New OleDbDataAdapter()
        Dim cs As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\economic_growth.accdb;Persist Security Info=False;"
        Dim con As OleDbConnection = New OleDbConnection(cs)
        Dim sql As String
        ' Values map to registration columns by position: a literal empty string for the first
        ' column, then five placeholders.
        sql = "Insert Into registration  VALUES ('',?,?,?,?,?)"
        Try
            con.Open()
            adp.InsertCommand = New OleDbCommand(sql, con)
            ' OleDb binds "?" parameters by order, not by name, so these five calls must stay in
            ' placeholder order.
            adp.InsertCommand.Parameters.AddWithValue("?", userTxt.Text)
            adp.InsertCommand.Parameters.AddWithValue("?", txtPassword.Text)
            adp.InsertCommand.Parameters.AddWithValue("?", roleText.Text)
            adp.InsertCommand.Parameters.AddWithValue("?", departmentTxt.Text)
            adp.InsertCommand.Parameters.AddWithValue("?", dateTxt.Text)
            adp.InsertCommand.ExecuteNonQuery()
            MsgBox("Data Inserted", vbInformation)

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        Finally
            con.Close()
        End Try

    End Sub
End Class
