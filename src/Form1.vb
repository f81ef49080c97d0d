Public Class Form1

    Private Sub DepartmentsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepartmentsBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commit the cell and the row still being edited, or Update misses its pending change.
        Me.DepartmentsDataGridView.EndEdit()
        Me.DepartmentsBindingSource.EndEdit()
        Me.DepartmentsTableAdapter.Update(Me.StudentsDataSet.Departments)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is cleared before each fill, so rows are replaced.
        Me.DepartmentsTableAdapter.Fill(Me.StudentsDataSet.Departments)

    End Sub
End Class
