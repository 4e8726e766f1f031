Public Class userDetails

    ''' <summary>
    ''' The default instance is reused, so the list is read again each time it is shown.
    ''' </summary>
    Private Sub userDetails_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then Me.RegistrationTableAdapter.Fill(Me.Economic_growthDataSet.registration)
    End Sub

    ''' <summary>
    ''' Double-clicking an account puts it into registration's boxes for Update or Delete.
    ''' Registration is shown first, because its Load turns those buttons off. The list closes
    ''' rather than hides: under Mono a form shown, hidden and then shown as a dialog stays disabled.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim account As DataRowView = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView)
        Me.Close()
        registration.Show()
        registration.userID.Text = account("ID").ToString
        registration.userTextField.Text = account("username").ToString
        registration.passTextField.Text = account("password").ToString
        registration.roleTextField.Text = account("role").ToString
        registration.departmentTextField.Text = account("department").ToString
        registration.updateBtn.Enabled = True
        registration.deleteBtn.Enabled = True
        registration.saveBtn.Enabled = False
    End Sub

    ''' <summary>
    ''' The list that Get Data opened (not as a dialog) brings back registration, which Get Data hid.
    ''' </summary>
    Private Sub userDetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not Modal Then registration.Show()
    End Sub
End Class
