<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lookUpJobsByEmpForm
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
        Dim Emp_idLabel As System.Windows.Forms.Label
        Me.PubsEmployeeJobsDataSet = New Ch4_Jobs_DB.PubsEmployeeJobsDataSet
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeTableAdapter = New Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter
        Me.Emp_idComboBox = New System.Windows.Forms.ComboBox
        Me.jobDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JobsTableAdapter = New Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.jobsTableAdapter
        Emp_idLabel = New System.Windows.Forms.Label
        CType(Me.PubsEmployeeJobsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Emp_idLabel
        '
        Emp_idLabel.AutoSize = True
        Emp_idLabel.Location = New System.Drawing.Point(8, 15)
        Emp_idLabel.Name = "Emp_idLabel"
        Emp_idLabel.Size = New System.Drawing.Size(70, 13)
        Emp_idLabel.TabIndex = 1
        Emp_idLabel.Text = "&Employee ID:"
        '
        'PubsEmployeeJobsDataSet
        '
        Me.PubsEmployeeJobsDataSet.DataSetName = "PubsEmployeeJobsDataSet"
        Me.PubsEmployeeJobsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "employee"
        Me.EmployeeBindingSource.DataSource = Me.PubsEmployeeJobsDataSet
        '
        'EmployeeTableAdapter
        '
        Me.EmployeeTableAdapter.ClearBeforeFill = True
        '
        'Emp_idComboBox
        '
        Me.Emp_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeeBindingSource, "emp_id", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Emp_idComboBox.DataSource = Me.EmployeeBindingSource
        Me.Emp_idComboBox.DisplayMember = "emp_id"
        Me.Emp_idComboBox.FormattingEnabled = True
        Me.Emp_idComboBox.Location = New System.Drawing.Point(95, 12)
        Me.Emp_idComboBox.Name = "Emp_idComboBox"
        Me.Emp_idComboBox.Size = New System.Drawing.Size(124, 21)
        Me.Emp_idComboBox.TabIndex = 2
        Me.Emp_idComboBox.ValueMember = "emp_id"
        '
        'jobDescriptionTextBox
        '
        Me.jobDescriptionTextBox.Location = New System.Drawing.Point(95, 39)
        Me.jobDescriptionTextBox.Multiline = True
        Me.jobDescriptionTextBox.Name = "jobDescriptionTextBox"
        Me.jobDescriptionTextBox.Size = New System.Drawing.Size(124, 66)
        Me.jobDescriptionTextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Job description:"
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
        'lookUpJobsByEmpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(231, 111)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.jobDescriptionTextBox)
        Me.Controls.Add(Emp_idLabel)
        Me.Controls.Add(Me.Emp_idComboBox)
        Me.Name = "lookUpJobsByEmpForm"
        Me.Text = "Look up Employee Job"
        CType(Me.PubsEmployeeJobsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PubsEmployeeJobsDataSet As Ch4_Jobs_DB.PubsEmployeeJobsDataSet
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeTableAdapter As Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.employeeTableAdapter
    Friend WithEvents Emp_idComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents jobDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents JobsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JobsTableAdapter As Ch4_Jobs_DB.PubsEmployeeJobsDataSetTableAdapters.jobsTableAdapter
End Class
