''' <summary>
''' Shows the description of the job held by the employee chosen in the combo box, climbing from the
''' employee row to its parent job row; both tables are filled at load.
''' </summary>
Public Class lookUpJobsByEmpForm

    Private Sub EmployeeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Pending control and binding edits are committed into the table before Update writes them
        ' back.
        Me.Validate()
        Me.EmployeeBindingSource.EndEdit()
        Me.EmployeeTableAdapter.Update(Me.PubsEmployeeJobsDataSet.employee)

    End Sub
    Private Sub lookUpJobsByEmpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.JobsTableAdapter.Fill(Me.PubsEmployeeJobsDataSet.jobs)
        Me.EmployeeTableAdapter.Fill(Me.PubsEmployeeJobsDataSet.employee)

    End Sub

    Private Sub Emp_idComboBox_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Emp_idComboBox.SelectionChangeCommitted
        Dim strEmpId As String = emp_idComboBox.SelectedValue.ToString

        Dim empRow As DataRow = _
          PubsEmployeeJobsDataSet.employee.FindByemp_id(strEmpId)

        ' The job is the parent in the relation, so GetParentRow yields one row.
        Dim jobRow As DataRow = _
          empRow.GetParentRow("employee_to_Jobs")

        jobDescriptionTextBox.Text = jobRow("job_desc").ToString

    End Sub
End Class
