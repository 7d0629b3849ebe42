' A caller of the data layer: lists the employees; given an employee id and a new last name, it changes
' that employee's row, saves it with employeeTableAdapter.Update and lists the employees again.
Module Program

    Sub Main(ByVal args As String())
        Dim data As New PubsEmployeeJobsDataSet()
        Dim adapter As New PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter()
        adapter.Fill(data.employee)
        List(data.employee)
        If args.Length = 2 Then
            data.employee.FindByemp_id(args(0)).lname = args(1)
            adapter.Update(data.employee)
            Console.WriteLine()
            adapter.Fill(data.employee)
            List(data.employee)
        End If
    End Sub

    Private Sub List(ByVal employees As PubsEmployeeJobsDataSet.employeeDataTable)
        For Each employee As PubsEmployeeJobsDataSet.employeeRow In employees
            Console.WriteLine("{0}  {1} {2}  job {3}", employee.emp_id, employee.fname, employee.lname, employee.job_id)
        Next
    End Sub

End Module
