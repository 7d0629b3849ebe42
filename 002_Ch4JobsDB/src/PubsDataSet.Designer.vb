'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlRootAttribute("PubsDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class PubsDataSet
    Inherits System.Data.DataSet
    
    Private tableauthors As authorsDataTable
    
    Private tabletitleauthor As titleauthorDataTable
    
    Private tabletitles As titlesDataTable
    
    Private relationauthors_to_titleauthor As System.Data.DataRelation
    
    Private relationtitles_to_titleauthor As System.Data.DataRelation
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property authors() As authorsDataTable
        Get
            Return Me.tableauthors
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titleauthor() As titleauthorDataTable
        Get
            Return Me.tabletitleauthor
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property titles() As titlesDataTable
        Get
            Return Me.tabletitles
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PubsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PubsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableauthors = New authorsDataTable()
        MyBase.Tables.Add(Me.tableauthors)
        Me.tabletitleauthor = New titleauthorDataTable()
        MyBase.Tables.Add(Me.tabletitleauthor)
        Me.tabletitles = New titlesDataTable()
        MyBase.Tables.Add(Me.tabletitles)
        Me.relationauthors_to_titleauthor = New System.Data.DataRelation("authors_to_titleauthor", New System.Data.DataColumn() {Me.tableauthors.au_idColumn}, New System.Data.DataColumn() {Me.tabletitleauthor.au_idColumn}, false)
        Me.Relations.Add(Me.relationauthors_to_titleauthor)
        Me.relationtitles_to_titleauthor = New System.Data.DataRelation("titles_to_titleauthor", New System.Data.DataColumn() {Me.tabletitles.title_idColumn}, New System.Data.DataColumn() {Me.tabletitleauthor.title_idColumn}, false)
        Me.Relations.Add(Me.relationtitles_to_titleauthor)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable()>  _
    Public Class authorsDataTable
        Inherits System.Data.DataTable
        
        Private columnau_id As System.Data.DataColumn
        
        Private columnau_lname As System.Data.DataColumn
        
        Private columnau_fname As System.Data.DataColumn
        
        Private columnFirstLastName As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "authors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property au_idColumn() As System.Data.DataColumn
            Get
                Return Me.columnau_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByau_id(ByVal au_id As String) As System.Data.DataRow
            Return Me.Rows.Find(New Object() {au_id})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnau_id = New System.Data.DataColumn("au_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnau_id)
            Me.columnau_lname = New System.Data.DataColumn("au_lname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnau_lname)
            Me.columnau_fname = New System.Data.DataColumn("au_fname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnau_fname)
            Me.columnFirstLastName = New System.Data.DataColumn("FirstLastName", GetType(String), "au_fname + ' ' + au_lname", System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstLastName)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnau_id}, true))
            Me.columnau_id.AllowDBNull = false
            Me.columnau_id.Unique = true
            Me.columnau_id.MaxLength = 11
            Me.columnau_lname.AllowDBNull = false
            Me.columnau_lname.MaxLength = 40
            Me.columnau_fname.AllowDBNull = false
            Me.columnau_fname.MaxLength = 20
            Me.columnFirstLastName.ReadOnly = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable()>  _
    Public Class titleauthorDataTable
        Inherits System.Data.DataTable
        
        Private columnau_id As System.Data.DataColumn
        
        Private columntitle_id As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "titleauthor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property au_idColumn() As System.Data.DataColumn
            Get
                Return Me.columnau_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property title_idColumn() As System.Data.DataColumn
            Get
                Return Me.columntitle_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnau_id = New System.Data.DataColumn("au_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnau_id)
            Me.columntitle_id = New System.Data.DataColumn("title_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle_id)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnau_id, Me.columntitle_id}, true))
            Me.columnau_id.AllowDBNull = false
            Me.columnau_id.MaxLength = 11
            Me.columntitle_id.AllowDBNull = false
            Me.columntitle_id.MaxLength = 6
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable()>  _
    Public Class titlesDataTable
        Inherits System.Data.DataTable
        
        Private columntitle_id As System.Data.DataColumn
        
        Private columntitle As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "titles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property title_idColumn() As System.Data.DataColumn
            Get
                Return Me.columntitle_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntitle_id = New System.Data.DataColumn("title_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle_id)
            Me.columntitle = New System.Data.DataColumn("title", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columntitle_id}, true))
            Me.columntitle_id.AllowDBNull = false
            Me.columntitle_id.Unique = true
            Me.columntitle_id.MaxLength = 6
            Me.columntitle.AllowDBNull = false
            Me.columntitle.MaxLength = 80
        End Sub
    End Class
End Class
