Public Class frmAddDepartment

    Private Sub DepartmentBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepartmentBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the focused box's pending edit, or the last typed change is
        ' not saved.
        Me.Validate()
        ' Mono's Validate does nothing: write the department box into the row here.
        Me.DepartmentTextBox.DataBindings("Text").WriteValue()
        Me.DepartmentBindingSource.EndEdit()
        ' Sends inserts first, then updates, then deletes.
        Me.TableAdapterManager.UpdateAll(Me.Economic_growthDataSet)

    End Sub

    Private Sub frmAddDepartment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DepartmentTableAdapter.Fill(Me.Economic_growthDataSet.department)

    End Sub

    ''' <summary>
    ''' Mono's BindingSource.AddNew leaves the position where it was: go to the added row, as on
    ''' Windows.
    ''' </summary>
    Private Sub DepartmentBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DepartmentBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.DepartmentBindingSource.Position = e.NewIndex
    End Sub
End Class
