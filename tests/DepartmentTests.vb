''' <summary>
''' Drives the department screens against a database that starts with seven departments, Admin and
''' Petroleum first, using a fresh App and an admin login in each test. The add-edit-delete test
''' runs one strict cycle in one window: add a row, type a name, save, then re-query the department
''' table, so each assertion depends on the steps before it. The list test changes the table while
''' the list window is closed and then reopens it.
''' </summary>
Public Class DepartmentTests

    ''' <summary>
    ''' Clicks a navigator button by its item key rather than by position, so the add, save and
    ''' delete steps all go through the same DepartmentBindingNavigator.
    ''' </summary>
    Private Shared Sub Navigate(ByVal app As App, ByVal form As Form, ByVal item As String)
        app.Ui(Sub() CType(app.Find(form, "DepartmentBindingNavigator"), BindingNavigator).Items(item).PerformClick())
    End Sub

    ''' <summary>Clicks into the department box and types there; the box keeps the focus through Save.</summary>
    Private Shared Sub TypeDepartment(ByVal app As App, ByVal form As Form, ByVal name As String)
        app.Ui(Sub()
                   ' The focus must be set first, because the next line writes to whatever control
                   ' is active; swapping the two lines would put the name into the previously
                   ' focused control.
                   form.ActiveControl = app.Find(form, "DepartmentTextBox")
                   form.ActiveControl.Text = name
               End Sub)
    End Sub

    <Fact>
    Public Sub DepartmentAddedEditedAndDeletedInOneWindowIsSavedToTheDatabase()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            app.Menu("Department", "Add Department")
            Dim form As Form = app.Window("frmAddDepartment")
            Navigate(app, form, "BindingNavigatorAddNewItem")
            Dim navigator As BindingNavigator = CType(app.Find(form, "DepartmentBindingNavigator"), BindingNavigator)
            ' With seven seeded rows, AddNew moves to a new eighth record, so the position reads
            ' 8, the count reads "of 8", and the box starts empty.
            Assert.Equal({"8", "of 8", ""}, app.Ui(Function() {navigator.PositionItem.Text, navigator.CountItem.Text, app.Text(form, "DepartmentTextBox")}))
            TypeDepartment(app, form, "Mining")
            Navigate(app, form, "DepartmentBindingNavigatorSaveItem")
            ' ID > 7 filters out the seeded rows, so the only row returned is the saved one, which
            ' gets ID 8, matching the navigator position.
            Assert.Equal({"8|Mining"}, app.Query("SELECT * FROM department WHERE ID > 7"))
            TypeDepartment(app, form, "Mines")
            Navigate(app, form, "DepartmentBindingNavigatorSaveItem")
            Assert.Equal({"8|Mines"}, app.Query("SELECT * FROM department WHERE ID > 7"))
            Navigate(app, form, "BindingNavigatorDeleteItem")
            Navigate(app, form, "DepartmentBindingNavigatorSaveItem")
            Assert.Empty(app.Query("SELECT * FROM department WHERE ID > 7"))
            ' The first two seeded rows are unchanged after the add, edit and delete.
            Assert.Equal({"Admin", "Petroleum"}, app.Query("SELECT department FROM department WHERE ID < 3"))
            ' The count is back to seven, so the delete removed only the new row.
            Assert.Equal(7, app.Query("SELECT * FROM department").Length)
        End Using
    End Sub

    <Fact>
    Public Sub ViewDepartmentsListsTheDepartmentsEachTimeItOpens()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            app.Menu("Department", "View Departments")
            Dim list As Form = app.Window("frmViewDepartment")
            Dim departments As Func(Of String()) = Function() app.Column(list, "department")
            Assert.Equal(7, departments().Length)
            app.Close(list)
            ' The row is written straight to the database while the list is closed, so finding
            ' Mining last after reopening shows that the list is loaded afresh on each opening.
            app.Query("INSERT INTO department (department) VALUES ('Mining')")
            app.Menu("Department", "View Departments")
            app.Window("frmViewDepartment")
            Assert.Equal("Mining", departments().Last())
        End Using
    End Sub
End Class
