''' <summary>
''' Checks where login leads. An admin reaches frmMain, a department user reaches that department's
''' report window, and bad input gives a message whose text app.Answer returns. Logout leads back to
''' a cleared login form. Some tests first seed or damage the registration table through app.Query,
''' so each one uses its own App.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub AdminLoginOpensTheDashboardAndHidesTheLoginForm()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            Dim dashboard As Form = app.Window("frmMain")
            ' The status strip's second label carries the logged-in username.
            Assert.Equal("admin", app.Ui(Function() CType(app.Find(dashboard, "StatusStrip1"), StatusStrip).Items("ToolStripStatusLabel2").Text))
            Assert.Equal(Date.Today.ToShortDateString(), app.Text(dashboard, "dateText"))
            ' The clock box must no longer hold its design-time placeholder.
            Assert.NotEqual("Time", app.Text(dashboard, "timeText"))
            Assert.False(app.IsShown("LoginForm"))
        End Using
    End Sub

    <Theory>
    <InlineData("Agriculture", "agricFrm", "Agriculture Report")>
    <InlineData("Tourism", "frmTourism", "Tourism Report")>
    Public Sub DepartmentLoginOpensThatDepartmentsWindow(ByVal department As String, ByVal windowName As String, ByVal title As String)
        Using app As New App
            ' Adds a user with ID 2, username clerk and password secret, with the department name
            ' in two columns. The theory runs once for each InlineData row.
            app.Query(String.Format("INSERT INTO registration VALUES (2, 'clerk', 'secret', '{0}', '{0}', '')", department))
            app.Login("clerk", "secret", department)
            ' A department login opens that department's own window, with the title from the data
            ' row.
            Assert.Equal(title, app.Ui(Function() app.Window(windowName).Text))
            Assert.False(app.IsShown("frmMain"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingOrWrongCredentialsOrAFailingQueryGiveTheirMessageAndOpenNothing()
        Using app As New App
            ' The three attempts show the order of the checks: an empty username comes first, then
            ' an empty password, then wrong credentials.
            app.Login("", "admin", "Admin")
            Assert.Equal("Please enter Username", app.Answer())
            app.Login("admin", "", "Admin")
            Assert.Equal("Please enter Password", app.Answer())
            app.Login("admin", "wrong", "Admin")
            Assert.Equal("Login is Failed...Try again !", app.Answer())
            Dim login As Form = app.Window("LoginForm")
            ' A failed login empties both credential boxes.
            Assert.Equal("", app.Text(login, "UserTextField"))
            Assert.Equal("", app.Text(login, "passTextField"))
            Assert.False(app.IsShown("frmMain"))
            ' Dropping the table makes the login query itself fail, so the raised error text
            ' reaches the message and the login form stays up.
            app.Query("DROP TABLE registration")
            app.Login("admin", "admin", "Admin")
            Assert.Contains("no such table: registration", app.Answer())
            Assert.True(app.IsShown("LoginForm"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelClearsTheThreeBoxes()
        Using app As New App
            Dim login As Form = app.Window("LoginForm")
            app.Type(login, "UserTextField", "admin")
            app.Type(login, "passTextField", "admin")
            ' Cancel also empties the department combo box, not only the two text fields.
            app.Click(login, "cancelBtn")
            Assert.Equal("", app.Text(login, "UserTextField"))
            Assert.Equal("", app.Text(login, "passTextField"))
            Assert.Equal("", app.Text(login, "departmentTextField"))
        End Using
    End Sub

    <Fact>
    Public Sub LogoutBringsBackTheClearedLoginFormAndASecondLoginWorks()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            app.Menu("Logout")
            Dim login As Form = app.Window("LoginForm")
            Assert.False(app.IsShown("frmMain"))
            Assert.Equal("", app.Text(login, "UserTextField"))
            Assert.Equal("", app.Text(login, "passTextField"))
            ' A second login in the same run must open the dashboard again and hide the login
            ' form.
            app.Login("admin", "admin", "Admin")
            app.Window("frmMain")
            Assert.False(app.IsShown("LoginForm"))
        End Using
    End Sub
End Class
