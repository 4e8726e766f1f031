''' <summary>
''' Checks the state straight after start: the login department box lists the seven seeded
''' departments in table order, and economic_growth.accdb exists in app.DataFolder.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsLoginFormWithTheDepartmentsOfTheDatabase()
        Using app As New App
            Dim login As Form = app.Window("LoginForm")
            Dim departments As String() = app.Ui(Function() CType(app.Find(login, "departmentTextField"), ComboBox).Items.Cast(Of DataRowView).Select(Function(r) CStr(r("department"))).ToArray())
            Assert.Equal({"Admin", "Petroleum", "Agriculture", "Transportation", "Internal Revenue", "Import and Export", "Tourism"}, departments)
            Assert.True(File.Exists(Path.Combine(app.DataFolder, "economic_growth.accdb")))
        End Using
    End Sub
End Class
