' Saves a new record into economic_data from the form's date, title, department and description
' boxes, but only once the title and description are non-blank. On load the form fills the
' department table of its data set and puts getDate's result in the date box. Each save opens its
' own connection from cs instead of the module's shared one. Cancel clears title, description and
' department but leaves the date.
Imports System.Data.OleDb
Public Class economicGrowth2

    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As DataTable = New DataTable
    Dim cs As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\economic_growth.accdb;Persist Security Info=False;"
    Dim rdr2 As OleDbDataReader = Nothing

    Private Sub savebtn_Click(sender As Object, e As EventArgs) Handles savebtn.Click
        ' Trim then Len rejects empty or spaces-only text, so "   " fails. The failing box gets
        ' focus, and the method stops before any database work.
        If Len(Trim(titleTxt.Text)) = 0 Then
            MessageBox.Show("Please enter title", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            titleTxt.Focus()
            Exit Sub
        End If
        If Len(Trim(dTxt.Text)) = 0 Then
            MessageBox.Show("Please enter a description", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            dTxt.Focus()
            Exit Sub
        End If


        Try
            con = New OleDbConnection(cs)
            con.Open()

            ' OleDb binds parameters by position rather than by name, and no column list is given.
            ' The Add calls below must therefore follow the table's column order.
            Dim querry As String = "INSERT into economic_data VALUES (@d1,@d2,@d3,@d4)"
            cmd = New OleDbCommand(querry)
            cmd.Connection = con

            cmd.Parameters.Add(New OleDbParameter("@d1", OleDbType.VarChar, 30, "date_created"))
            cmd.Parameters.Add(New OleDbParameter("@d2", OleDbType.VarChar, 50, "title"))
            cmd.Parameters.Add(New OleDbParameter("@d3", OleDbType.VarChar, 30, "department"))
            cmd.Parameters.Add(New OleDbParameter("@d4", OleDbType.VarChar, 500, "description"))
            cmd.Parameters("@d1").Value = Trim(dateTxt.Text)
            cmd.Parameters("@d2").Value = Trim(titleTxt.Text)
            cmd.Parameters("@d3").Value = Trim(dpTxt.Text)
            cmd.Parameters("@d4").Value = Trim(dTxt.Text)
            cmd.ExecuteReader()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            MessageBox.Show("Data Successfully Added", "Data", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub cancelbtn_Click(sender As Object, e As EventArgs) Handles cancelbtn.Click
        titleTxt.Text = ""
        dTxt.Text = ""
        dpTxt.Text = ""
    End Sub

    Private Sub economicGrowth_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)
        dateTxt.Text = getDate()
    End Sub
End Class
