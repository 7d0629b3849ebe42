''' <summary>
''' When the form loads it fills the titles, title-author and authors tables, and when an author
''' choice is committed it lists that author's titles. It gets them by going from the author row to
''' its title-author rows, then up from each one to its title row.
''' </summary>
Public Class authorsAndTitlesForm

    Private Sub authorsAndTitlesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TitlesTableAdapter.Fill(Me.PubsDataSet.titles)
        Me.TitleauthorTableAdapter.Fill(Me.PubsDataSet.titleauthor)
        Me.AuthorsTableAdapter.Fill(Me.PubsDataSet.authors)

    End Sub

    Private Sub Au_idComboBox_SelectionChangeCommitted(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Au_idComboBox.SelectionChangeCommitted

        ' Clearing first means the list shows only the newly chosen author's titles.
        titlesListBox.Items.Clear()
        Dim titleRow As DataRow
        Dim someAuthor_id As String = Au_idComboBox.SelectedValue.ToString

        Dim authorRow As DataRow = _
           PubsDataSet.authors.FindByau_id(someAuthor_id)
        ' If the author has no title-author rows, the loop does not run and the list stays empty.
        Dim titleauthorRows() As DataRow = authorRow.GetChildRows("authors_to_titleauthor")

        Dim titleauthorRow As DataRow
        Dim titleName As String

        For Each titleauthorRow In titleauthorRows
            titleRow = titleauthorRow.GetParentRow("titles_to_titleauthor")
            titleName = titleRow.Item("title").ToString
            titlesListBox.Items.Add(titleName)
        Next

    End Sub

End Class
