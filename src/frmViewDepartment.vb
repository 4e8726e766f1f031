Public Class frmViewDepartment

    ''' <summary>
    ''' The default instance is reused, so the list is read again each time it is shown.
    ''' </summary>
    Private Sub frmViewDepartment_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)
    End Sub
End Class
