Imports System.Reflection

''' <summary>
''' Drives the account screens end to end through App. Each test starts a fresh program on its own
''' database, logs in as the admin account the new database starts with, and acts through menus,
''' boxes and message boxes. It then checks both the window state and the rows read back with SQL.
''' </summary>
Public Class AccountTests

    ''' <summary>
    ''' Returns registration only once it is visible and its Load has run, so the buttons checked
    ''' later already hold their starting state.
    ''' </summary>
    Private Shared Function OpenRegistration(ByVal app As App) As Form
        app.Login("admin", "admin", "Admin")
        app.Menu("Users", "Add Users")
        Return app.Window("registration")
    End Function

    ''' <summary>
    ''' The department argument is typed into both the role and department boxes, so a saved row
    ''' reads back as, for example, 2|clerk|secret|Agriculture|Agriculture.
    ''' </summary>
    Private Shared Sub Fill(ByVal app As App, ByVal form As Form, ByVal id As String, ByVal user As String, ByVal password As String, ByVal department As String)
        app.Type(form, "userID", id)
        app.Type(form, "userTextField", user)
        app.Type(form, "passTextField", password)
        app.Type(form, "roleTextField", department)
        app.Type(form, "departmentTextField", department)
    End Sub

    ''' <summary>The usernames that a list window's grid shows.</summary>
    Private Shared Function Listed(ByVal app As App, ByVal window As String) As String()
        ' Window waits until the list is shown and loaded, and Column reads the grid on the UI
        ' thread after the fill that showing it triggered.
        Return app.Column(app.Window(window), "username")
    End Function

    ''' <summary>A double-click on the account's row in a userDetails window.</summary>
    Private Shared Function Choose(ByVal app As App, ByVal details As Form, ByVal user As String) As Form
        app.Ui(Sub()
                   Dim grid As DataGridView = CType(app.Find(details, "DataGridView1"), DataGridView)
                   ' The row is found by username, not position, so grid order does not matter;
                   ' Single fails if the name is missing or listed twice.
                   Dim row As Integer = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("username").Value) = user).Index
                   ' OnCellDoubleClick is protected, so reflection raises the event that
                   ' userDetails handles; the column index is arbitrary because the handler reads
                   ' only RowIndex, which passes its negative-row guard.
                   GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
               End Sub)
        ' The handler closes the list and shows registration, so the shown registration window is
        ' fetched again.
        Return app.Window("registration")
    End Function

    ''' <summary>Get Data, then a double-click on the account's row in userDetails.</summary>
    Private Shared Function Pick(ByVal app As App, ByVal registration As Form, ByVal user As String) As Form
        ' Click returns at once, so the list window is awaited by Window before a row is chosen.
        app.Click(registration, "getDetails")
        Return Choose(app, app.Window("userDetails"), user)
    End Function

    <Fact>
    Public Sub SaveAddsAnAccountThatViewUsersAndTheUsernameListShow()
        ' Disposing App closes every window and ends the program, even when an assertion fails
        ' first.
        Using app As New App
            Dim registration As Form = OpenRegistration(app)
            Fill(app, registration, "2", "clerk", "secret", "Agriculture")
            app.Click(registration, "saveBtn")
            Assert.Equal("Successfully registered", app.Answer())
            ' Query joins each row's columns with "|"; the new row's last column must be today's
            ' short date, while the admin row keeps its stored value.
            Assert.Equal({"1|admin|admin|Admin|Admin|8/1/2026", "2|clerk|secret|Agriculture|Agriculture|" & Date.Today.ToShortDateString()}, app.Query("SELECT * FROM registration ORDER BY ID"))
            ' The username box is a ComboBox whose items must already include the new name right
            ' after saving.
            Assert.Contains("clerk", app.Ui(Function() CType(app.Find(registration, "userTextField"), ComboBox).Items.Cast(Of String).ToArray()))
            app.Close(registration)
            app.Menu("Users", "View Users")
            Assert.Equal({"admin", "clerk"}, Listed(app, "userDetails"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyBoxAndAnExistingUserNameOrID()
        Using app As New App
            Dim registration As Form = OpenRegistration(app)
            Dim messages As New List(Of String)
            ' Each pass refills all five boxes and empties just one, so each message answers
            ' exactly that box, in loop order.
            For Each box As String In {"userID", "userTextField", "passTextField", "roleTextField", "departmentTextField"}
                Fill(app, registration, "2", "clerk", "secret", "Agriculture")
                app.Type(registration, box, "")
                app.Click(registration, "saveBtn")
                messages.Add(app.Answer())
            Next
            Assert.Equal({"Please enter user ID", "Please enter user name", "Please enter password", "Please enter role", "Please enter department."}, messages)
            ' ID 2 is free, but the username admin exists, so the save is refused and the username
            ' box is emptied.
            Fill(app, registration, "2", "admin", "secret", "Agriculture")
            app.Click(registration, "saveBtn")
            Assert.Equal("User Name or ID already Exist", app.Answer())
            Assert.Equal("", app.Text(registration, "userTextField"))
            ' Now the name is new but ID 1 is taken, also refused; the table still holds only
            ' admin.
            Fill(app, registration, "1", "clerk", "secret", "Agriculture")
            app.Click(registration, "saveBtn")
            Assert.Equal("User Name or ID already Exist", app.Answer())
            Assert.Equal({"admin"}, app.Query("SELECT username FROM registration"))
        End Using
    End Sub

    <Fact>
    Public Sub NewClearsTheBoxesAndTurnsSaveBackOn()
        Using app As New App
            Dim registration As Form = OpenRegistration(app)
            Fill(app, registration, "2", "clerk", "secret", "Agriculture")
            app.Click(registration, "saveBtn")
            ' Dismisses the success message; its text is checked in another test.
            app.Answer()
            Assert.False(app.Ui(Function() app.Find(registration, "saveBtn").Enabled))
            app.Click(registration, "newRecords")
            ' userID is left out of this check, so New is not required to clear it.
            Assert.Equal({"", "", "", ""}, {"userTextField", "passTextField", "roleTextField", "departmentTextField"}.Select(Function(box) app.Text(registration, box)).ToArray())
            Assert.True(app.Ui(Function() app.Find(registration, "saveBtn").Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnAccountFromGetDataOrViewUsersFillsTheBoxesForUpdateAndDelete()
        Using app As New App
            ' The row is written straight to the database before login, so the list can only show
            ' it through a fresh read.
            app.Query("INSERT INTO registration VALUES (2, 'clerk', 'secret', 'Tourism', 'Tourism', '')")
            Dim registration As Form = Pick(app, OpenRegistration(app), "clerk")
            ' Boxes hold each column's ToString, so ID 2 reads "2".
            Assert.Equal({"2", "clerk", "secret", "Tourism", "Tourism"}, {"userID", "userTextField", "passTextField", "roleTextField", "departmentTextField"}.Select(Function(box) app.Text(registration, box)).ToArray())
            Assert.True(app.Ui(Function() app.Find(registration, "updateBtn").Enabled))
            Assert.True(app.Ui(Function() app.Find(registration, "deleteBtn").Enabled))
            Assert.False(app.Ui(Function() app.Find(registration, "saveBtn").Enabled))
            ' After choosing, the list window is no longer visible.
            Assert.False(app.IsShown("userDetails"))
            app.Close(registration)
            app.Menu("Users", "View Users")
            Dim details As Form = app.Window("userDetails")
            ' A list reopened from the menu after one was chosen from must come up enabled.
            Assert.True(app.Ui(Function() details.Enabled))
            Assert.Equal({"admin", "clerk"}, app.Column(details, "username"))
            ' Chosen from the menu's list this time, the admin row must still fill registration
            ' and turn Update on.
            registration = Choose(app, details, "admin")
            Assert.Equal({"1", "admin"}, {"userID", "userTextField"}.Select(Function(box) app.Text(registration, box)).ToArray())
            Assert.True(app.Ui(Function() app.Find(registration, "updateBtn").Enabled))
            Assert.False(app.IsShown("userDetails"))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingGetDataWithoutChoosingBringsRegistrationBack()
        Using app As New App
            Dim registration As Form = OpenRegistration(app)
            app.Click(registration, "getDetails")
            app.Close(app.Window("userDetails"))
            registration = app.Window("registration")
            ' Closing the list without choosing must bring registration back visible and enabled.
            Assert.True(app.Ui(Function() registration.Enabled))
            app.Close(registration)
            app.Menu("Users", "View Users")
            ' Opened from View Users instead, the list shows only the admin account.
            Assert.Equal({"admin"}, Listed(app, "userDetails"))
            app.Close(app.Window("userDetails"))
            ' Here closing the list leaves registration hidden, because the FormClosed handler
            ' skips it for a list shown modally.
            Assert.False(app.IsShown("registration"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateWritesTheChangedBoxesOverThePickedAccount()
        Using app As New App
            ' The stored date text must survive Update, since no box carries the date.
            app.Query("INSERT INTO registration VALUES (2, 'clerk', 'secret', 'Tourism', 'Tourism', 'then')")
            Dim registration As Form = Pick(app, OpenRegistration(app), "clerk")
            app.Type(registration, "passTextField", "changed")
            app.Type(registration, "roleTextField", "Petroleum")
            app.Type(registration, "departmentTextField", "Petroleum")
            app.Click(registration, "updateBtn")
            Assert.Equal("Successfully Updated", app.Answer())
            Assert.Equal({"2|clerk|changed|Petroleum|Petroleum|then"}, app.Query("SELECT * FROM registration WHERE ID = 2"))
            ' After an update, Update and Delete are both off again until another account is
            ' picked.
            Assert.False(app.Ui(Function() app.Find(registration, "updateBtn").Enabled))
            Assert.False(app.Ui(Function() app.Find(registration, "deleteBtn").Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePickedAccountOnlyWhenAnsweredYes()
        Using app As New App
            app.Query("INSERT INTO registration VALUES (2, 'clerk', 'secret', 'Tourism', 'Tourism', '')")
            Dim registration As Form = Pick(app, OpenRegistration(app), "clerk")
            app.Click(registration, "deleteBtn")
            ' Answering No returns the confirmation text and leaves both rows in place.
            Assert.Equal("Do you really want to delete this record?", app.Answer("No"))
            Assert.Equal({"admin", "clerk"}, app.Query("SELECT username FROM registration ORDER BY ID"))
            app.Click(registration, "deleteBtn")
            app.Answer("Yes")
            ' Yes leads to a second message box, the success notice, which must be answered too.
            Assert.Equal("Successfully Deleted", app.Answer())
            Assert.Equal({"admin"}, app.Query("SELECT username FROM registration"))
            Assert.False(app.Ui(Function() app.Find(registration, "deleteBtn").Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ViewUsersAndUserReportShowTheDatabaseEachTimeTheyOpen()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            ' The same check runs for both list windows, each reached by its menu path.
            For Each path As String() In {New String() {"Users", "View Users"}, New String() {"View Reports", "View User Report"}}
                app.Menu(path)
                ' The first caption picks the window class: Users gives userDetails, and any other
                ' gives frmUserReport.
                Dim window As Form = app.Window(If(path(0) = "Users", "userDetails", "frmUserReport"))
                Dim before As String() = Listed(app, window.GetType().Name)
                app.Close(window)
                ' The inserted username is the menu caption, for example "View Users", so each
                ' pass adds a distinct name while the window is closed.
                app.Query("INSERT INTO registration (username) VALUES ('" & path(1) & "')")
                app.Menu(path)
                ' The reopened list must equal the earlier list with the inserted name appended
                ' last, proving the default instance reads the database again on each showing.
                Assert.Equal(before.Concat({path(1)}), Listed(app, window.GetType().Name))
                app.Close(window)
            Next
        End Using
    End Sub
End Class
