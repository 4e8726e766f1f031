Public Class frmAgricReport

    ''' <summary>
    ''' The default instance is reused, so the list is read again each time it is shown.
    ''' </summary>
    Private Sub frmAgricReport_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then Me.Economic_dataTableAdapter.Fill(Me.Economic_growthDataSet.economic_data)
    End Sub
End Class
