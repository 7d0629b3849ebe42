<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class authorsAndTitlesForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Au_idLabel As System.Windows.Forms.Label
        Me.Au_idComboBox = New System.Windows.Forms.ComboBox()
        Me.AuthorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PubsDataSet = New Ch4_Jobs_DB.PubsDataSet()
        Me.AuthorsTableAdapter = New Ch4_Jobs_DB.PubsDataSetTableAdapters.authorsTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.titlesListBox = New System.Windows.Forms.ListBox()
        Me.TitleauthorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitleauthorTableAdapter = New Ch4_Jobs_DB.PubsDataSetTableAdapters.titleauthorTableAdapter()
        Me.TitlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitlesTableAdapter = New Ch4_Jobs_DB.PubsDataSetTableAdapters.titlesTableAdapter()
        Au_idLabel = New System.Windows.Forms.Label()
        CType(Me.AuthorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleauthorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Au_idLabel
        '
        Au_idLabel.AutoSize = True
        Au_idLabel.Location = New System.Drawing.Point(17, 21)
        Au_idLabel.Name = "Au_idLabel"
        Au_idLabel.Size = New System.Drawing.Size(55, 13)
        Au_idLabel.TabIndex = 1
        Au_idLabel.Text = "&Author ID:"
        '
        'Au_idComboBox
        '
        Me.Au_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AuthorsBindingSource, "au_id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Au_idComboBox.DataSource = Me.AuthorsBindingSource
        Me.Au_idComboBox.DisplayMember = "FirstLastName"
        Me.Au_idComboBox.FormattingEnabled = True
        Me.Au_idComboBox.Location = New System.Drawing.Point(78, 18)
        Me.Au_idComboBox.Name = "Au_idComboBox"
        Me.Au_idComboBox.Size = New System.Drawing.Size(146, 21)
        Me.Au_idComboBox.TabIndex = 2
        Me.Au_idComboBox.ValueMember = "au_id"
        '
        'AuthorsBindingSource
        '
        Me.AuthorsBindingSource.DataMember = "authors"
        Me.AuthorsBindingSource.DataSource = Me.PubsDataSet
        '
        'PubsDataSet
        '
        Me.PubsDataSet.DataSetName = "PubsDataSet"
        Me.PubsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuthorsTableAdapter
        '
        Me.AuthorsTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Titles:"
        '
        'titlesListBox
        '
        Me.titlesListBox.FormattingEnabled = True
        Me.titlesListBox.Location = New System.Drawing.Point(78, 48)
        Me.titlesListBox.Name = "titlesListBox"
        Me.titlesListBox.Size = New System.Drawing.Size(398, 95)
        Me.titlesListBox.TabIndex = 4
        '
        'TitleauthorBindingSource
        '
        Me.TitleauthorBindingSource.DataMember = "titleauthor"
        Me.TitleauthorBindingSource.DataSource = Me.PubsDataSet
        '
        'TitleauthorTableAdapter
        '
        Me.TitleauthorTableAdapter.ClearBeforeFill = True
        '
        'TitlesBindingSource
        '
        Me.TitlesBindingSource.DataMember = "titles"
        Me.TitlesBindingSource.DataSource = Me.PubsDataSet
        '
        'TitlesTableAdapter
        '
        Me.TitlesTableAdapter.ClearBeforeFill = True
        '
        'authorsAndTitlesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 155)
        Me.Controls.Add(Me.titlesListBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Au_idLabel)
        Me.Controls.Add(Me.Au_idComboBox)
        Me.Name = "authorsAndTitlesForm"
        Me.Text = "Authors Titles"
        CType(Me.AuthorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleauthorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Au_idComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PubsDataSet As Ch4_Jobs_DB.PubsDataSet
    Friend WithEvents AuthorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuthorsTableAdapter As Ch4_Jobs_DB.PubsDataSetTableAdapters.authorsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents titlesListBox As System.Windows.Forms.ListBox
    Friend WithEvents TitleauthorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TitleauthorTableAdapter As Ch4_Jobs_DB.PubsDataSetTableAdapters.titleauthorTableAdapter
    Friend WithEvents TitlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TitlesTableAdapter As Ch4_Jobs_DB.PubsDataSetTableAdapters.titlesTableAdapter

End Class
