Public Class frmUserReport

    ''' <summary>
    ''' The default instance is reused, so the list is read again each time it is shown.
    ''' </summary>
    Private Sub frmUserReport_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then Me.RegistrationTableAdapter.Fill(Me.Economic_growthDataSet.registration)
    End Sub
End Class
