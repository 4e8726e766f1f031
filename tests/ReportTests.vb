''' <summary>
''' Tests the agriculture report entry form, the filtered report list and the About box. OpenReport
''' logs in as admin and opens the entry form. The save tests then type into its boxes, click
''' buttons, and compare the message text and the economic_data rows. The asserted rows show the
''' column order as date, title, department, description.
''' </summary>
Public Class ReportTests

    Private Shared Function OpenReport(ByVal app As App) As Form
        app.Login("admin", "admin", "Admin")
        app.Menu("Reports", "Add Agriculture Report")
        Return app.Window("economicGrowth2")
    End Function

    <Fact>
    Public Sub SaveAddsTheReportToEconomicData()
        Using app As New App
            Dim report As Form = OpenReport(app)
            app.Type(report, "titleTxt", "Harvest")
            app.Type(report, "dTxt", "Maize up ten percent")
            app.Type(report, "dpTxt", "Agriculture")
            app.Click(report, "savebtn")
            Assert.Equal("Data Successfully Added", app.Answer())
            ' The date column takes today's date in short date format, so the expected row is
            ' built from the current date.
            Assert.Equal({Date.Today.ToShortDateString() & "|Harvest|Agriculture|Maize up ten percent"}, app.Query("SELECT * FROM economic_data"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyTitleOrDescriptionAndCancelClearsTheBoxes()
        Using app As New App
            Dim report As Form = OpenReport(app)
            app.Type(report, "dTxt", "Maize up ten percent")
            ' A title of only spaces is refused just like an empty one.
            app.Type(report, "titleTxt", "  ")
            app.Click(report, "savebtn")
            Assert.Equal("Please enter title", app.Answer())
            app.Type(report, "titleTxt", "Harvest")
            ' With a valid title now present, the empty description is the next check to fail.
            app.Type(report, "dTxt", "")
            app.Click(report, "savebtn")
            Assert.Equal("Please enter a description", app.Answer())
            ' Neither refused save wrote a row.
            Assert.Empty(app.Query("SELECT * FROM economic_data"))
            app.Type(report, "dTxt", "Maize up ten percent")
            app.Click(report, "cancelbtn")
            ' Cancel clears all three boxes, including the department box that was never typed
            ' into.
            Assert.Equal({"", "", ""}, {"titleTxt", "dTxt", "dpTxt"}.Select(Function(box) app.Text(report, box)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ViewAgricultureReportsListsOnlyAgricultureReports()
        Using app As New App
            ' Two of the three rows are Agriculture, so the list must leave out Tourism and keep
            ' the other two in insertion order.
            app.Query("INSERT INTO economic_data VALUES ('', 'Harvest', 'Agriculture', ''), ('', 'Visitors', 'Tourism', ''), ('', 'Rainfall', 'Agriculture', '')")
            app.Login("admin", "admin", "Admin")
            app.Menu("View Reports", "View Agriculture Reports")
            Dim list As Form = app.Window("frmAgricReport")
            Assert.Equal({"Harvest", "Rainfall"}, app.Column(list, "title"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsNameAndVersionAndOKClosesIt()
        Using app As New App
            app.Login("admin", "admin", "Admin")
            app.Menu("About")
            Dim about As Form = app.Window("AboutBox1")
            Assert.Equal("Economic", app.Text(about, "LabelProductName"))
            ' The version label joins the word Version with the version number.
            Assert.Equal("Version 1.0.0.0", app.Text(about, "LabelVersion"))
            app.Click(about, "OKButton")
            app.WaitFor(Function() Not app.IsShown("AboutBox1"))
        End Using
    End Sub
End Class
