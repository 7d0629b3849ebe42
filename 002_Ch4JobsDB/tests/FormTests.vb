' J1 to J3: each form opened as the program opens it, filled from the database, and an item picked as a user picks it.
Public Class FormTests

    Public Sub New()
        UseTestDatabase(GetType(authorsAndTitlesForm).Assembly)
    End Sub

    ' Selects the item whose value is given and raises SelectionChangeCommitted, as a pick with the mouse does.
    Private Shared Sub Pick(ByVal combo As ComboBox, ByVal value As Object)
        combo.SelectedValue = value
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(combo, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function Lines(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub AuthorsFormListsAuthorsByNameAndThePickedAuthorsTitles()
        Using form As New authorsAndTitlesForm()
            form.Show()
            Dim authors As ComboBox = CType(form.Controls("Au_idComboBox"), ComboBox)
            Assert.Equal({"Mara Quill", "Jonah Fenwick", "Lucia Ibarra"}, authors.Items.Cast(Of Object).Select(Function(item) authors.GetItemText(item)).ToArray())
            Pick(authors, "111-22-3333")
            Assert.Equal({"Tides of Paper", "A Lantern for Winter"}, Lines(CType(form.Controls("titlesListBox"), ListBox)))
        End Using
    End Sub

    <Fact>
    Public Sub EmployeesByJobFormListsThePickedJobsEmployees()
        Using form As New lookUpEmployeesByJob()
            form.Show()
            Dim jobs As ComboBox = CType(form.Controls("Job_idComboBox"), ComboBox)
            Assert.Equal({"Shipping Clerk", "Copy Editor", "Art Director"}, jobs.Items.Cast(Of Object).Select(Function(item) jobs.GetItemText(item)).ToArray())
            Pick(jobs, CShort(2))
            Assert.Equal({"DLM27182M", "SNP16180F"}, Lines(CType(form.Controls("employeeListBox"), ListBox)))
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
    Public Sub AnAuthorWithNoTitlesAndAJobWithNoEmployeesLeaveTheirListsEmpty()
        Using form As New authorsAndTitlesForm()
            form.Show()
            Pick(CType(form.Controls("Au_idComboBox"), ComboBox), "111-22-3333")
            Pick(CType(form.Controls("Au_idComboBox"), ComboBox), "333-44-5555")
            Assert.Empty(Lines(CType(form.Controls("titlesListBox"), ListBox)))
        End Using
        Using form As New lookUpEmployeesByJob()
            form.Show()
            Pick(CType(form.Controls("Job_idComboBox"), ComboBox), CShort(2))
            Pick(CType(form.Controls("Job_idComboBox"), ComboBox), CShort(3))
            Assert.Empty(Lines(CType(form.Controls("employeeListBox"), ListBox)))
        End Using
    End Sub

End Class
