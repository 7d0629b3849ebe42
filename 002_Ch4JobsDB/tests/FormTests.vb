' Each form opened as the program opens it, filled from the database, and an item picked as a user picks it.
Public Class FormTests

    Public Sub New()
        ' Passing the forms' assembly sets its settings' connection string before any form fills
        ' its data.
        UseTestDatabase(GetType(authorsAndTitlesForm).Assembly)
    End Sub

    ' Selects the item whose value is given and raises SelectionChangeCommitted, as a pick with the mouse does.
    Private Shared Sub Pick(ByVal combo As ComboBox, ByVal value As Object)
        ' Setting SelectedValue does not raise SelectionChangeCommitted, which WinForms raises
        ' only for a user's pick, so it is raised by hand on the next line.
        combo.SelectedValue = value
        ' OnSelectionChangeCommitted is protected, so it is reached through reflection with
        ' NonPublic and Instance.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(combo, New Object() {EventArgs.Empty})
    End Sub

    ' What a list or combo box shows for each of its items.
    Private Shared Function Shown(ByVal control As ListControl, ByVal items As IList) As String()
        ' GetItemText applies the control's DisplayMember, so the result is the visible text and
        ' not the bound row objects.
        Return items.Cast(Of Object).Select(Function(item) control.GetItemText(item)).ToArray()
    End Function

    <Fact>
    Public Sub AuthorsFormListsAuthorsByNameAndThePickedAuthorsTitles()
        Using form As New authorsAndTitlesForm()
            ' Show raises Load, so the controls are filled as when the program opens the form.
            form.Show()
            Dim authors As ComboBox = CType(form.Controls("Au_idComboBox"), ComboBox)
            ' The order is compared exactly, so a different sort in the form's data changes the
            ' result.
            Assert.Equal({"Mara Quill", "Jonah Fenwick", "Lucia Ibarra"}, Shown(authors, authors.Items))
            Pick(authors, "222-33-4444")
            Assert.Equal("Jonah Fenwick", authors.Text)
            Dim titles As ListBox = CType(form.Controls("titlesListBox"), ListBox)
            Assert.Equal({"A Lantern for Winter", "Counting the Quiet Birds"}, Shown(titles, titles.Items))
        End Using
    End Sub

    <Fact>
    Public Sub EmployeesByJobFormListsThePickedJobsEmployees()
        Using form As New lookUpEmployeesByJob()
            form.Show()
            Dim jobs As ComboBox = CType(form.Controls("Job_idComboBox"), ComboBox)
            Assert.Equal({"Shipping Clerk", "Copy Editor", "Art Director"}, Shown(jobs, jobs.Items))
            ' The value must be a Short, because a boxed Integer 2 does not equal a boxed Short
            ' job_id of 2.
            Pick(jobs, CShort(2))
            Assert.Equal("Copy Editor", jobs.Text)
            Dim employees As ListBox = CType(form.Controls("employeeListBox"), ListBox)
            Assert.Equal({"DLM27182M", "SNP16180F"}, Shown(employees, employees.Items))
        End Using
    End Sub

    <Fact>
    Public Sub JobOfEmployeeFormShowsThePickedEmployeesJob()
        Using form As New lookUpJobsByEmpForm()
            form.Show()
            Pick(CType(form.Controls("Emp_idComboBox"), ComboBox), "DLM27182M")
            Assert.Equal("Copy Editor", form.Controls("jobDescriptionTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramsArgumentNamesTheFormThatOpens()
        ' MyApplication is Friend, so it is found by name in the forms' assembly.
        Dim application As Type = GetType(authorsAndTitlesForm).Assembly.GetType("Ch4_Jobs_DB.My.MyApplication")
        For Each name As String In {"lookUpEmployeesByJob", "lookUpJobsByEmpForm"}
            ' A new application object for each name keeps one run's MainForm from carrying over
            ' to the next.
            Dim program As WindowsFormsApplicationBase = CType(Activator.CreateInstance(application), WindowsFormsApplicationBase)
            Dim arguments As New StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({name}))
            ' OnStartup is protected and raises Startup, so MyApplication_Startup receives the
            ' name as its only argument.
            application.GetMethod("OnStartup", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(program, New Object() {arguments})
            Assert.Equal(name, program.ApplicationContext.MainForm.Name)
        Next
    End Sub

    <Fact>
    Public Sub AnAuthorWithNoTitlesAndAJobWithNoEmployeesLeaveTheirListsEmpty()
        Using form As New authorsAndTitlesForm()
            form.Show()
            ' An author is picked first, so the test proves the list empties for an author with no
            ' titles rather than never having been filled.
            Pick(CType(form.Controls("Au_idComboBox"), ComboBox), "111-22-3333")
            Pick(CType(form.Controls("Au_idComboBox"), ComboBox), "333-44-5555")
            Assert.Empty(CType(form.Controls("titlesListBox"), ListBox).Items)
        End Using
        Using form As New lookUpEmployeesByJob()
            form.Show()
            ' The same holds for jobs: the first pick fills the list, and the second pick has to
            ' clear it.
            Pick(CType(form.Controls("Job_idComboBox"), ComboBox), CShort(2))
            Pick(CType(form.Controls("Job_idComboBox"), ComboBox), CShort(3))
            Assert.Empty(CType(form.Controls("employeeListBox"), ListBox).Items)
        End Using
    End Sub

End Class
