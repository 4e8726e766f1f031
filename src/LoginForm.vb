Imports System.Data.OleDb
''' <summary>
''' Checks entered credentials against the registration table of a local Access database and, on a
''' match, sends the user to a department-specific form. The login handler validates the input, runs
''' a parameterized query and reads the first column of the first row. It then either resets the
''' fields, or fills the progress bar, writes the username to frmMain's status label, hides this
''' form and opens the form chosen by the department text. Cancel clears all three fields, and Load
''' fills the dataset's department table.
''' </summary>
Public Class LoginForm

    Private Sub loginBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginBtn.Click

        ' Whitespace-only input counts as empty because of the Trim, so no query runs.
        If (Len(Trim(UserTextField.Text)) = 0) Then
            MessageBox.Show("Please enter Username", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            UserTextField.Focus()
            Exit Sub
        End If

        If (Len(Trim(passTextField.Text)) = 0) Then
            MessageBox.Show("Please enter Password", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            passTextField.Focus()
            Exit Sub
        End If

        ' |DataDirectory| resolves to the application's data folder at run time.
        Dim databaseConnection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" & _
                                                       "Data Source=|DataDirectory|\economic_growth.accdb;" & _
                                                       "Persist Security Info=False;")
        Try

            Dim databaseCommand As New OleDbCommand("SELECT username,password,department FROM registration" & _
                                                    " WHERE username = @username AND password = @password" & _
                                                    " AND role = @role", databaseConnection)


            Dim aParam As New OleDbParameter("@username", SqlDbType.VarChar)
            Dim aParam1 As New OleDbParameter("@password", SqlDbType.VarChar)
            Dim aParam3 = New OleDbParameter("@department", SqlDbType.VarChar)
            aParam.Value = UserTextField.Text
            aParam1.Value = passTextField.Text
            aParam3.Value = departmentTextField.Text

            ' OleDb binds parameters by position, not by name, so the three values fill @username,
            ' @password and @role in that order, and the department text supplies @role.
            databaseCommand.Parameters.Add(aParam)
            databaseCommand.Parameters.Add(aParam1)
            databaseCommand.Parameters.Add(aParam3)

            databaseCommand.Connection.Open()

            Dim databaseReader As OleDbDataReader = databaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' Starts as 0 so that Item(result) reads column 0, which is username, and so that with
            ' no rows it stays 0.
            Dim result As Object = 0
            If (databaseReader.HasRows = True) Then
                databaseReader.Read()
                result = databaseReader.Item(result)
            End If

            ' A result of 0 compares equal to Nothing in Visual Basic, so a query with no rows
            ' ends up here.
            If (result = Nothing) Then
                MsgBox("Login is Failed...Try again !", MsgBoxStyle.Critical, "Login Denied")
                UserTextField.Clear()
                passTextField.Clear()
                UserTextField.Focus()
            Else ' On Success
                Dim k As Integer
                ' Starting at 4 with a step of 5, the bar reaches 99 after 19 steps and hits 100
                ' on step 20. PerformStep clamps at Maximum, so the remaining steps of the
                ' 3001-pass loop leave it full.
                With Me.ProgressBar1
                    Me.ProgressBar1.Visible = True
                    .Maximum = 100
                    .Minimum = 0
                    .Value = 4
                    .Step = 5
                End With
                For k = 0 To 3000
                    Me.ProgressBar1.PerformStep()
                Next k

                frmMain.ToolStripStatusLabel2.Text = UserTextField.Text
                Me.Hide()
                ' Each department string is checked separately, and a value that matches none of
                ' them opens no form after the Hide.
                If (aParam3.Value = "Admin") Then
                    frmMain.Show()
                End If

                If (aParam3.Value = "Petroleum") Then
                    petDashboardFrm.Show()
                End If

                If (aParam3.Value = "Agriculture") Then
                    agricFrm.Show()
                End If

                If (aParam3.Value = "Transportation") Then
                    frmTransport.Show()
                End If

                If (aParam3.Value = "Internal Revenue") Then
                    frmInterna.Show()
                End If

                If (aParam3.Value = "Import and Export") Then
                    frmImport.Show()
                End If

                If (aParam3.Value = "Tourism") Then
                    frmTourism.Show()
                End If


            End If
            databaseCommand.Dispose()
            databaseConnection.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on error, so the connection is closed even if the query throws.
            databaseConnection.Close()
        End Try

    End Sub

    Private Sub cancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBtn.Click
        UserTextField.Text = ""
        passTextField.Text = ""
        departmentTextField.Text = ""
    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads department rows into the typed dataset when the form opens.
        Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)

    End Sub
End Class
