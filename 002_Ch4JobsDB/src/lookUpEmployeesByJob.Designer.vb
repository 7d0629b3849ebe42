<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lookUpEmployeesByJob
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
        Me.components = New System.ComponentModel.Container
        Dim Job_idLabel As System.Windows.Forms.Label
        Me.PubsEmployeeJobsDataSet = New Ch4_Jobs_DB.PubsEmployeeJobsDataSet
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JobsTableAdapter = New Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.jobsTableAdapter
        Me.Job_idComboBox = New System.Windows.Forms.ComboBox
        Me.EmployeetojobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeTableAdapter = New Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter
        Me.employeeListBox = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Job_idLabel = New System.Windows.Forms.Label
        CType(Me.PubsEmployeeJobsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeetojobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PubsEmployeeJobsDataSet
        '
        Me.PubsEmployeeJobsDataSet.DataSetName = "PubsEmployeeJobsDataSet"
        Me.PubsEmployeeJobsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataMember = "jobs"
        Me.JobsBindingSource.DataSource = Me.PubsEmployeeJobsDataSet
        '
        'JobsTableAdapter
        '
        Me.JobsTableAdapter.ClearBeforeFill = True
        '
        'Job_idLabel
        '
        Job_idLabel.AutoSize = True
        Job_idLabel.Location = New System.Drawing.Point(14, 18)
        Job_idLabel.Name = "Job_idLabel"
        Job_idLabel.Size = New System.Drawing.Size(81, 13)
        Job_idLabel.TabIndex = 1
        Job_idLabel.Text = "Job &description:"
        '
        'Job_idComboBox
        '
        Me.Job_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.JobsBindingSource, "job_id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Job_idComboBox.DataSource = Me.JobsBindingSource
        Me.Job_idComboBox.DisplayMember = "job_desc"
        Me.Job_idComboBox.FormattingEnabled = True
        Me.Job_idComboBox.Location = New System.Drawing.Point(101, 12)
        Me.Job_idComboBox.Name = "Job_idComboBox"
        Me.Job_idComboBox.Size = New System.Drawing.Size(233, 21)
        Me.Job_idComboBox.TabIndex = 2
        Me.Job_idComboBox.ValueMember = "job_id"
        '
        'EmployeetojobsBindingSource
        '
        Me.EmployeetojobsBindingSource.DataMember = "employee_to_jobs"
        Me.EmployeetojobsBindingSource.DataSource = Me.JobsBindingSource
        '
        'EmployeeTableAdapter
        '
        Me.EmployeeTableAdapter.ClearBeforeFill = True
        '
        'employeeListBox
        '
        Me.employeeListBox.FormattingEnabled = True
        Me.employeeListBox.Location = New System.Drawing.Point(101, 54)
        Me.employeeListBox.Name = "employeeListBox"
        Me.employeeListBox.Size = New System.Drawing.Size(233, 134)
        Me.employeeListBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Employees:"
        '
        'lookUpEmployeesByJob
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(346, 198)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.employeeListBox)
        Me.Controls.Add(Job_idLabel)
        Me.Controls.Add(Me.Job_idComboBox)
        Me.Name = "lookUpEmployeesByJob"
        Me.Text = "Employees by Job"
        CType(Me.PubsEmployeeJobsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeetojobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PubsEmployeeJobsDataSet As Ch4_Jobs_DB.PubsEmployeeJobsDataSet
    Friend WithEvents JobsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JobsTableAdapter As Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.jobsTableAdapter
    Friend WithEvents Job_idComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeetojobsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeTableAdapter As Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter
    Friend WithEvents employeeListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
