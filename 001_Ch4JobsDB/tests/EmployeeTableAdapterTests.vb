' Part 001's employeeTableAdapter reads and saves employees in the database.
Public Class EmployeeTableAdapterTests

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so each test gets its own adapter
    ''' and repeats the constructor's setup.
    ''' </summary>
    Private ReadOnly adapter As New employeeTableAdapter()
    ''' <summary>
    ''' One hire date is used throughout, so the original values given to the by-value Update and
    ''' Delete match what Insert stored.
    ''' </summary>
    Private ReadOnly hired As New Date(2023, 5, 6)

    Public Sub New()
        ' This has to run before the first Fill so the adapter reads from the database that the
        ' test project's config names.
        UseTestDatabase(GetType(PubsEmployeeJobsDataSet).Assembly)
    End Sub

    ''' <summary>
    ''' Each call fills a new data set, so assertions see what the database holds now and not rows
    ''' changed in memory.
    ''' </summary>
    Private Function Employees() As PubsEmployeeJobsDataSet.employeeDataTable
        Dim data As New PubsEmployeeJobsDataSet()
        adapter.Fill(data.employee)
        Return data.employee
    End Function

    <Fact>
    Public Sub FillAndGetDataReadTheEmployeesAsTheTableTypesThem()
        Dim pike As PubsEmployeeJobsDataSet.employeeRow = Employees().FindByemp_id("SNP16180F")
        Assert.Equal("Sana", pike.fname)
        ' minit is null in this row, so it is checked with IsminitNull, because reading a null
        ' column of a typed row throws.
        Assert.True(pike.IsminitNull())
        ' CShort and CByte make the expected values the same types as the typed job_id and job_lvl
        ' columns, so Assert.Equal compares them as equal.
        Assert.Equal(CShort(2), pike.job_id)
        Assert.Equal(CByte(120), pike.job_lvl)
        Assert.Equal(New Date(2015, 9, 21), pike.hire_date)
        ' GetData returns a new filled table, so it checks the same read without a data set.
        Assert.Equal("Moreau", adapter.GetData().FindByemp_id("DLM27182M").lname)
    End Sub

    <Fact>
    Public Sub UpdateOfTheTableWritesAddedChangedAndDeletedRows()
        Dim table As PubsEmployeeJobsDataSet.employeeDataTable = Employees()
        Dim row As PubsEmployeeJobsDataSet.employeeRow = table.NewemployeeRow()
        row.emp_id = "TST10001F"
        row.fname = "Ida"
        row.lname = "Lowe"
        row.job_id = 1
        row.pub_id = "9901"
        row.hire_date = New Date(2024, 1, 2, 10, 30, 15, 123)
        table.AddemployeeRow(row)
        ' Update sends the one Added row as an insert and then accepts the change, so the next
        ' Update sends only the lname change.
        Assert.Equal(1, adapter.Update(table))
        row.lname = "Lowell"
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal("Lowell", Employees().FindByemp_id("TST10001F").lname)
        ' Delete only marks the row; it leaves the database when the next Update runs.
        row.Delete()
        Assert.Equal(1, adapter.Update(table))
        Assert.Null(Employees().FindByemp_id("TST10001F"))
    End Sub

    <Fact>
    Public Sub InsertUpdateAndDeleteByValueDoOneRowEach()
        Assert.Equal(1, adapter.Insert("TST20002M", "Abe", "Q", "Marsh", 1, 40, "9901", hired))
        ' The first eight values are the new ones and the last eight the originals that the row
        ' must still have, so "Marsh" has to be the stored last name.
        Assert.Equal(1, adapter.Update("TST20002M", "Abe", "Q", "Marshall", 1, 40, "9901", hired, "TST20002M", "Abe", "Q", "Marsh", 1, 40, "9901", hired))
        Assert.Equal("Marshall", Employees().FindByemp_id("TST20002M").lname)
        Assert.Equal(1, adapter.Delete("TST20002M", "Abe", "Q", "Marshall", 1, 40, "9901", hired))
        Assert.Null(Employees().FindByemp_id("TST20002M"))
    End Sub

    <Fact>
    Public Sub ARowChangedSinceItWasReadIsNotOverwritten()
        adapter.Insert("TST30003F", "Eve", Nothing, "Stone", 1, Nothing, "9901", hired)
        Dim table As PubsEmployeeJobsDataSet.employeeDataTable = Employees()
        ' This changes the row after the table at 93 was read, so that table's original lname
        ' "Stone" no longer matches the database.
        Assert.Equal(1, adapter.Update("TST30003F", "Eve", Nothing, "Stoner", 1, Nothing, "9901", hired, "TST30003F", "Eve", Nothing, "Stone", 1, Nothing, "9901", hired))
        table.FindByemp_id("TST30003F").lname = "Stonehouse"
        ' The update matches no row, and the data adapter reports that as DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        ' With stale originals the by-value Delete matches nothing and returns 0 rather than
        ' throwing.
        Assert.Equal(0, adapter.Delete("TST30003F", "Eve", Nothing, "Stone", 1, Nothing, "9901", hired))
        Assert.Equal("Stoner", Employees().FindByemp_id("TST30003F").lname)
        ' This deletes with the current values so the row does not stay for later runs.
        adapter.Delete("TST30003F", "Eve", Nothing, "Stoner", 1, Nothing, "9901", hired)
    End Sub

    <Fact>
    Public Sub ADuplicateEmpIdComesBackAsASqlException()
        Assert.Throws(Of SqlClient.SqlException)(Function() adapter.Insert("KTR31415F", "Kim", "R", "Vale", 1, 30, "9901", hired))
        ' The failed insert left the existing row with this emp_id unchanged.
        Assert.Equal("Rowan", Employees().FindByemp_id("KTR31415F").lname)
    End Sub

    <Fact>
    Public Sub TheExampleGivenAnIdThatNoEmployeeHasSaysSo()
        Dim output As New IO.StringWriter()
        Dim saved As IO.TextWriter = Console.Out
        Console.SetOut(output)
        Try
            ' The example program is loaded by its assembly-qualified name, and Main is given an
            ' id and a new last name.
            Type.GetType("Ch4JobsDBExample.Program, Ch4JobsDBExample").GetMethod("Main").Invoke(Nothing, New Object() {New String() {"XYZ99999M", "Wendland"}})
        Finally
            ' Finally puts the console back even when Main throws.
            Console.SetOut(saved)
        End Try
        ' EndsWith is used because Main first lists every employee.
        Assert.EndsWith("No employee has the id XYZ99999M." & Environment.NewLine, output.ToString())
    End Sub

End Class
