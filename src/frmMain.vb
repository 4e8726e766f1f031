''' <summary>
''' Acts as the main window after login: it shows the current date and time, the name typed on the
''' login form, and a menu whose items open other forms. Each handled menu item opens a default form
''' instance from My.Forms, mostly with ShowDialog, so this window is blocked until that form
''' closes. Several report items share the same economicGrowth2 form. Logging out hides this window
''' and resets the login form so another user can sign in.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Load fires only the first time this form instance is shown. The status label copies the user
    ''' name straight from the login form's text box, so it shows whatever was typed there at that
    ''' moment.
    ''' </summary>
    Private Sub Dashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        dateText.Text = getDate()
        timeText.Text = getTime()
        ToolStripStatusLabel2.Text = My.Forms.LoginForm.UserTextField.Text
        Me.Refresh()
        Timer2.Start()
        ' The interval is 1000 ms, so the timer ticks once a second.
        Timer2.Interval = 1000
    End Sub
    Private Sub EconomicReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EconomicReportToolStripMenuItem.Click
        My.Forms.economicGrowth2.ShowDialog()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub
    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub LogoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        ' Hide keeps this instance alive instead of closing it. The login form is then shown and
        ' reset: both fields are emptied, focus goes to the user field, and its progress bar is
        ' hidden.
        Me.Hide()
        My.Forms.LoginForm.Show()
        My.Forms.LoginForm.UserTextField.Text = ""
        My.Forms.LoginForm.passTextField.Text = ""
        My.Forms.LoginForm.UserTextField.Focus()
        My.Forms.LoginForm.ProgressBar1.Visible = False
    End Sub
    Private Sub AddNewUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.registration.Show()
    End Sub

    Private Sub ManageUserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.userDetails.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refreshes the date and time labels on each Timer1 tick, using the same helpers as the load
    ''' handler.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        dateText.Text = getDate()
        timeText.Text = getTime()
    End Sub
    Private Sub ViewUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewUsersToolStripMenuItem.Click
        My.Forms.userDetails.ShowDialog()
    End Sub

    Private Sub AddUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddUsersToolStripMenuItem.Click
        My.Forms.registration.ShowDialog()
    End Sub

    Private Sub ViewUserReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewUserReportToolStripMenuItem.Click
        My.Forms.frmUserReport.ShowDialog()
    End Sub

    ''' <summary>
    ''' This item and the next three, like Economic Report, all open the one shared economicGrowth2
    ''' instance modally.
    ''' </summary>
    Private Sub OilSectorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OilSectorToolStripMenuItem.Click
        My.Forms.economicGrowth2.ShowDialog()
    End Sub

    Private Sub AgricultureReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgricultureReportToolStripMenuItem.Click
        My.Forms.economicGrowth2.ShowDialog()
    End Sub

    Private Sub TransportReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransportReportToolStripMenuItem.Click
        My.Forms.economicGrowth2.ShowDialog()
    End Sub

    Private Sub ExportAndImportReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAndImportReportToolStripMenuItem.Click
        My.Forms.economicGrowth2.ShowDialog()
    End Sub

    Private Sub ViewAgricultureReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAgricultureReportsToolStripMenuItem.Click
        My.Forms.frmAgricReport.ShowDialog()
    End Sub

    Private Sub AddDepartmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddDepartmentToolStripMenuItem.Click
        My.Forms.frmAddDepartment.ShowDialog()
    End Sub
    Private Sub ViewDepartmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewDepartmentsToolStripMenuItem.Click
        My.Forms.frmViewDepartment.ShowDialog()
    End Sub

End Class
