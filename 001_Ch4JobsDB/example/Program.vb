' A caller of the data layer: lists the employees; given an employee id and a new last name, it changes
' that employee's row, saves it with employeeTableAdapter.Update and lists the employees again. An id
' that no employee has changes nothing.
Module Program

    Sub Main(ByVal args As String())
        Dim data As New PubsEmployeeJobsDataSet()
        Dim adapter As New PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter()
        adapter.Fill(data.employee)
        List(data.employee)
        If args.Length = 2 Then
            Dim employee As PubsEmployeeJobsDataSet.employeeRow = data.employee.FindByemp_id(args(0))
            If employee Is Nothing Then
                Console.WriteLine("No employee has the id {0}.", args(0))
                Return
            End If
            employee.lname = args(1)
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
