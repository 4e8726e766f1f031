Imports System.Data.OleDb
Public Class registration
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    ''' <summary>
    ''' Every database method replaces this shared connection with a new one and closes it in its
    ''' Finally block, so only one method's connection is held here at a time.
    ''' </summary>
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    ''' <summary>
    ''' The Access ACE OLE DB provider opens economic_growth.accdb, and |DataDirectory| resolves to
    ''' the application's data directory at run time.
    ''' </summary>
    Dim cs As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\economic_growth.accdb;Persist Security Info=False;"
    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click
        ' Each required field is checked in screen order; the first blank or whitespace-only field
        ' gets an error and focus, and nothing is written.
        If Len(Trim(userID.Text)) = 0 Then
            MessageBox.Show("Please enter user ID", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            userID.Focus()
            Exit Sub
        End If

        If Len(Trim(userTextField.Text)) = 0 Then
            MessageBox.Show("Please enter user name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            userTextField.Focus()
            Exit Sub
        End If

        If Len(Trim(passTextField.Text)) = 0 Then
            MessageBox.Show("Please enter password", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            passTextField.Focus()
            Exit Sub
        End If
        If Len(Trim(roleTextField.Text)) = 0 Then
            MessageBox.Show("Please enter role", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            roleTextField.Focus()
            Exit Sub
        End If
        If Len(Trim(departmentTextField.Text)) = 0 Then
            MessageBox.Show("Please enter department.", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            departmentTextField.Focus()
            Exit Sub
        End If
        Try
            con = New OleDbConnection(cs)
            con.Open()
            ' OLE DB binds parameters by position, not name, so the two parameters below must be
            ' added in the same order as their placeholders appear.
            Dim SelectQuery As String = "select username, ID from registration where username=@find OR ID=@find2"
            cmd = New OleDbCommand(SelectQuery)
            cmd.Connection = con
            cmd.Parameters.Add(New OleDbParameter("@find", OleDbType.VarChar, 30, "username"))
            ' The ID text is sent as an Integer, so a non-numeric ID fails when the query runs and
            ' the Catch shows the provider's message.
            cmd.Parameters.Add(New OleDbParameter("@find2", OleDbType.Integer, 30, "ID"))
            cmd.Parameters.Item("@find").Value = userTextField.Text
            cmd.Parameters.Item("@find2").Value = userID.Text
            rdr = cmd.ExecuteReader()
            ' Any returned row means the username or the ID is already taken; for example, a new
            ' user reusing an existing ID is rejected even with a fresh name.
            If (rdr.Read()) Then
                MessageBox.Show("User Name or ID already Exist", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                userTextField.Text = ""
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                ' Exit Sub inside Try still runs the Finally block, which closes the connection.
                Exit Sub
            Else
                rdr.Close()
                con.Close()
                ' The insert runs on a fresh connection after the lookup reader and its connection
                ' are closed.
                con = New OleDbConnection(cs)
                con.Open()

                ' With no column list, the values fill the table's columns in their defined order,
                ' so the six parameters must match that order.
                Dim InsertStatement As String = "INSERT into registration VALUES (@d1,@d2,@d3,@d4,@d5,@6)"
                cmd = New OleDbCommand(InsertStatement)
                cmd.Connection = con
                cmd.Parameters.Add(New OleDbParameter("@d1", OleDbType.VarChar, 30, "ID"))
                cmd.Parameters.Add(New OleDbParameter("@d2", OleDbType.VarChar, 30, "username"))
                cmd.Parameters.Add(New OleDbParameter("@d3", OleDbType.VarChar, 30, "password"))
                cmd.Parameters.Add(New OleDbParameter("@d4", OleDbType.VarChar, 30, "role"))
                cmd.Parameters.Add(New OleDbParameter("@d5", OleDbType.VarChar, 30, "department"))
                cmd.Parameters.Add(New OleDbParameter("@d6", OleDbType.VarChar, 30, "date_created"))

                cmd.Parameters.Item("@d1").Value = Trim(userID.Text)
                cmd.Parameters.Item("@d2").Value = Trim(userTextField.Text)
                cmd.Parameters.Item("@d3").Value = Trim(passTextField.Text)
                cmd.Parameters.Item("@d4").Value = Trim(roleTextField.Text)
                cmd.Parameters.Item("@d5").Value = Trim(departmentTextField.Text)
                ' The creation date comes from dateText, which registration_Load fills from
                ' getDate().
                cmd.Parameters.Item("@d6").Value = Trim(dateText.Text)

                cmd.ExecuteReader()
                If con.State = ConnectionState.Open Then con.Close()
                MessageBox.Show("Successfully registered", "User", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Save stays disabled until newRecords_Click enables it again, so one click cannot
                ' register the same entry twice.
                saveBtn.Enabled = False
                ' fillCombo reloads the username list so the new user can be selected; it opens
                ' and closes its own connection through the shared con field.
                fillCombo()
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Clears the detail fields for a new entry but leaves userID and dateText as they are, and
    ''' allows only Save.
    ''' </summary>
    Private Sub newRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newRecords.Click
        userTextField.Text = ""
        passTextField.Text = ""
        roleTextField.Text = ""
        departmentTextField.Text = ""
        saveBtn.Enabled = True
        updateBtn.Enabled = False
        deleteBtn.Enabled = False
    End Sub

    Private Sub deleteBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteBtn.Click
        Try

            ' Delete needs a chosen or typed username, a non-empty username list and a Yes answer
            ' to the confirmation before delete_records runs.
            If userTextField.Text = "" Then
                MessageBox.Show("Please Select a username", "Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf (userTextField.Items.Count = 0) Then
                Exit Sub
            ElseIf MsgBox("Do you really want to delete this record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                delete_records()
                deleteBtn.Enabled = False
                updateBtn.Enabled = False

                ' Refilling the list drops the deleted username from the choices.
                fillCombo()
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub updateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateBtn.Click
        Try
            con = New OleDbConnection(cs)
            con.Open()
            ' The row is matched by ID, so the username can be renamed here; the five values bind
            ' by position, so the AddWithValue calls follow the placeholder order.
            cmd = New OleDbCommand("UPDATE registration SET username=@d1, [password]=@d2, role=@d3, department=@d4 WHERE ID=@d5", con)
            cmd.Parameters.AddWithValue("@d1", Trim(userTextField.Text))
            cmd.Parameters.AddWithValue("@d2", Trim(passTextField.Text))
            cmd.Parameters.AddWithValue("@d3", Trim(roleTextField.Text))
            cmd.Parameters.AddWithValue("@d4", Trim(departmentTextField.Text))
            cmd.Parameters.AddWithValue("@d5", Trim(userID.Text))
            ' ExecuteNonQuery returns the number of rows changed, so 0 means no row has the given
            ' ID.
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully Updated", "Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MsgBox("Sorry no record updated")
            End If
            con.Close()
            updateBtn.Enabled = False
            deleteBtn.Enabled = False
            fillCombo()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub getDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getDetails.Click
        ' The form is hidden rather than closed, so its field values remain when it is shown
        ' again.
        Me.Hide()
        userDetails.Show()
    End Sub

    Private Sub registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three table adapters load the registration, department and users tables into the
        ' typed dataset before the combo is filled.
        Me.RegistrationTableAdapter.Fill(Me.Economic_growthDataSet.registration)
        Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)
        Me.UsersTableAdapter.Fill(Me.Economic_growthDataSet.users)

        dateText.Text = getDate()
        fillCombo()
        ' Initial state: only Save is enabled, while Update and Delete stay off.
        updateBtn.Enabled = False
        saveBtn.Enabled = True
        deleteBtn.Enabled = False
    End Sub
    ''' <summary>
    ''' Reads the distinct usernames into the shared adapter, dataset and table fields, then
    ''' rebuilds the username combo from the first column of each row.
    ''' </summary>
    Public Sub fillCombo()
        Try
            con = New OleDbConnection(cs)
            con.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (username) FROM registration", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)

            ' Clearing the items first lets the method be called again after each save, update or
            ' delete without repeating names.
            userTextField.Items.Clear()

            For Each myrow As DataRow In dtable.Rows

                userTextField.Items.Add(myrow(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Works like fillCombo, but fills the department combo from the department table's distinct
    ''' department values.
    ''' </summary>
    Public Sub fillComboDeparment()
        Try
            con = New OleDbConnection(cs)
            con.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (department) FROM department", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)

            departmentTextField.Items.Clear()

            For Each myrow As DataRow In dtable.Rows

                departmentTextField.Items.Add(myrow(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub delete_records()
        Try
            Dim DeleteQuery As String
            Dim x As New Integer
            x = 0
            con = New OleDbConnection(cs)
            con.Open()
            'Had to specify the name of the parameter for some reason...
            DeleteQuery = "DELETE from registration where username=@DELETE1;"
            cmd = New OleDbCommand(DeleteQuery)
            cmd.Connection = con
            ' The username comes from the combo text, trimmed the same way it was stored, and
            ' every row with that username is removed.
            cmd.Parameters.Add(New OleDbParameter("@DELETE1", OleDbType.VarChar, 30, "username"))
            cmd.Parameters.Item("@DELETE1").Value = Trim(userTextField.Text)
            'Execute our delete Query
            x = cmd.ExecuteNonQuery
            ' x holds the number of rows deleted, and 0 means no row had that username.
            If x > 0 Then
                MessageBox.Show("Successfully Deleted", "Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MsgBox("Sorry no record deleted")
            End If
            ' The detail fields are cleared after the delete, so the removed user's data is no
            ' longer shown.
            userTextField.Text = ""
            passTextField.Text = ""
            roleTextField.Text = ""
            departmentTextField.Text = ""
            cmd.ExecuteReader()
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Closing this form hides it and brings frmMain back into view.
    ''' </summary>
    Private Sub Registration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' The ID box has no live behaviour of its own; its text is only read by the save duplicate
    ''' check, the insert and the update's WHERE clause.
    ''' </summary>
    Private Sub userID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userID.TextChanged

    End Sub
End Class
