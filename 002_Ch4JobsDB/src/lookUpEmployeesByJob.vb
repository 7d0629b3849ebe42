''' <summary>
''' Lists the emp_id of every employee holding the job picked in the combo box, walking the
''' employee_to_jobs relation between the two tables filled at load.
''' </summary>
Public Class lookUpEmployeesByJob
    Private Sub lookUpEmployeesByJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EmployeeTableAdapter.Fill(Me.PubsEmployeeJobsDataSet.employee)
        Me.JobsTableAdapter.Fill(Me.PubsEmployeeJobsDataSet.jobs)

    End Sub

    Private Sub Job_idComboBox_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Job_idComboBox.SelectionChangeCommitted
        Dim EmpRow As DataRow
        Dim empRows() As DataRow

        ' Convert.ToInt16 throws if the selected value lies outside -32768 to 32767.
        Dim intJobID As Int16 = Convert.ToInt16(job_idComboBox.SelectedValue)

        Dim jobRow As DataRow = PubsEmployeeJobsDataSet.jobs.FindByjob_id(intJobID)
        ' Jobs is the parent side of the relation, so this job's child rows are its employees.
        empRows = jobRow.GetChildRows("employee_to_jobs")

        ' Clear the list box
        employeeListBox.Items.Clear()

        ' The box is cleared first, so a job with no employees leaves it empty.
        For Each EmpRow In empRows
            employeeListBox.Items.Add( _
              EmpRow("emp_id").ToString)
        Next EmpRow
    End Sub
End Class
