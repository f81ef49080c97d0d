Public Class AcesssData

    Private Sub DepartmentsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepartmentsBindingNavigatorSaveItem.Click
        ' The EndEdit calls push the pending grid edit into the table, or Update would miss it.
        Me.Validate()
        Me.DepartmentsDataGridView.EndEdit()
        Me.DepartmentsBindingSource.EndEdit()
        Me.DepartmentsTableAdapter.Update(Me.StudentsDataSet.Departments)

    End Sub

    Private Sub AcesssData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DepartmentsTableAdapter.Fill(Me.StudentsDataSet.Departments)

    End Sub
End Class
