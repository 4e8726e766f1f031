Public Class frmAddDepartment

    Private Sub DepartmentBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepartmentBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the focused box's pending edit, or the last typed change is
        ' not saved.
        Me.Validate()
        Me.DepartmentBindingSource.EndEdit()
        ' Sends inserts first, then updates, then deletes.
        Me.TableAdapterManager.UpdateAll(Me.Economic_growthDataSet)

    End Sub

    Private Sub frmAddDepartment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)

    End Sub
End Class
