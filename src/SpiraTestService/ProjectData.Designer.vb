Namespace SpiraTestService
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     Global.System.Xml.Serialization.XmlRootAttribute("ProjectData"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class ProjectData
        Inherits Global.System.Data.DataSet
        
        Private tableProject As ProjectDataTable
        
        Private tableProjectUser As ProjectUserDataTable
        
        Private tableProjectRole As ProjectRoleDataTable
        
        Private tableProjectRolePermission As ProjectRolePermissionDataTable
        
        Private tableProjectArtifactNotify As ProjectArtifactNotifyDataTable
        
        Private tableProjectRoleArtifactNotify As ProjectRoleArtifactNotifyDataTable
        
        Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("Project")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
                End If
                If (Not (ds.Tables("ProjectUser")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectUserDataTable(ds.Tables("ProjectUser")))
                End If
                If (Not (ds.Tables("ProjectRole")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRoleDataTable(ds.Tables("ProjectRole")))
                End If
                If (Not (ds.Tables("ProjectRolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRolePermissionDataTable(ds.Tables("ProjectRolePermission")))
                End If
                If (Not (ds.Tables("ProjectArtifactNotify")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectArtifactNotifyDataTable(ds.Tables("ProjectArtifactNotify")))
                End If
                If (Not (ds.Tables("ProjectRoleArtifactNotify")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRoleArtifactNotifyDataTable(ds.Tables("ProjectRoleArtifactNotify")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            End If
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Project() As ProjectDataTable
            Get
                Return Me.tableProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectUser() As ProjectUserDataTable
            Get
                Return Me.tableProjectUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectRole() As ProjectRoleDataTable
            Get
                Return Me.tableProjectRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectRolePermission() As ProjectRolePermissionDataTable
            Get
                Return Me.tableProjectRolePermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectArtifactNotify() As ProjectArtifactNotifyDataTable
            Get
                Return Me.tableProjectArtifactNotify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property ProjectRoleArtifactNotify() As ProjectRoleArtifactNotifyDataTable
            Get
                Return Me.tableProjectRoleArtifactNotify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(true),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataSet
            Dim cln As ProjectData = CType(MyBase.Clone,ProjectData)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("Project")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
                End If
                If (Not (ds.Tables("ProjectUser")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectUserDataTable(ds.Tables("ProjectUser")))
                End If
                If (Not (ds.Tables("ProjectRole")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRoleDataTable(ds.Tables("ProjectRole")))
                End If
                If (Not (ds.Tables("ProjectRolePermission")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRolePermissionDataTable(ds.Tables("ProjectRolePermission")))
                End If
                If (Not (ds.Tables("ProjectArtifactNotify")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectArtifactNotifyDataTable(ds.Tables("ProjectArtifactNotify")))
                End If
                If (Not (ds.Tables("ProjectRoleArtifactNotify")) Is Nothing) Then
                    MyBase.Tables.Add(New ProjectRoleArtifactNotifyDataTable(ds.Tables("ProjectRoleArtifactNotify")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableProject = CType(MyBase.Tables("Project"),ProjectDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProject) Is Nothing) Then
                    Me.tableProject.InitVars
                End If
            End If
            Me.tableProjectUser = CType(MyBase.Tables("ProjectUser"),ProjectUserDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProjectUser) Is Nothing) Then
                    Me.tableProjectUser.InitVars
                End If
            End If
            Me.tableProjectRole = CType(MyBase.Tables("ProjectRole"),ProjectRoleDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProjectRole) Is Nothing) Then
                    Me.tableProjectRole.InitVars
                End If
            End If
            Me.tableProjectRolePermission = CType(MyBase.Tables("ProjectRolePermission"),ProjectRolePermissionDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProjectRolePermission) Is Nothing) Then
                    Me.tableProjectRolePermission.InitVars
                End If
            End If
            Me.tableProjectArtifactNotify = CType(MyBase.Tables("ProjectArtifactNotify"),ProjectArtifactNotifyDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProjectArtifactNotify) Is Nothing) Then
                    Me.tableProjectArtifactNotify.InitVars
                End If
            End If
            Me.tableProjectRoleArtifactNotify = CType(MyBase.Tables("ProjectRoleArtifactNotify"),ProjectRoleArtifactNotifyDataTable)
            If (initTable = true) Then
                If (Not (Me.tableProjectRoleArtifactNotify) Is Nothing) Then
                    Me.tableProjectRoleArtifactNotify.InitVars
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "ProjectData"
            Me.Prefix = ""
            Me.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/ProjectDataSet.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableProject = New ProjectDataTable()
            MyBase.Tables.Add(Me.tableProject)
            Me.tableProjectUser = New ProjectUserDataTable()
            MyBase.Tables.Add(Me.tableProjectUser)
            Me.tableProjectRole = New ProjectRoleDataTable()
            MyBase.Tables.Add(Me.tableProjectRole)
            Me.tableProjectRolePermission = New ProjectRolePermissionDataTable()
            MyBase.Tables.Add(Me.tableProjectRolePermission)
            Me.tableProjectArtifactNotify = New ProjectArtifactNotifyDataTable()
            MyBase.Tables.Add(Me.tableProjectArtifactNotify)
            Me.tableProjectRoleArtifactNotify = New ProjectRoleArtifactNotifyDataTable()
            MyBase.Tables.Add(Me.tableProjectRoleArtifactNotify)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProject() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectUser() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectRole() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectRolePermission() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectArtifactNotify() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeProjectRoleArtifactNotify() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim ds As ProjectData = New ProjectData()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Public Delegate Sub ProjectRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRowChangeEvent)
        
        Public Delegate Sub ProjectUserRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectUserRowChangeEvent)
        
        Public Delegate Sub ProjectRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRoleRowChangeEvent)
        
        Public Delegate Sub ProjectRolePermissionRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRolePermissionRowChangeEvent)
        
        Public Delegate Sub ProjectArtifactNotifyRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectArtifactNotifyRowChangeEvent)
        
        Public Delegate Sub ProjectRoleArtifactNotifyRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRoleArtifactNotifyRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectId As Global.System.Data.DataColumn
            
            Private columnName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnWebsite As Global.System.Data.DataColumn
            
            Private columnCreationDate As Global.System.Data.DataColumn
            
            Private columnActiveYn As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Project"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWebsite
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CreationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRow
                Get
                    Return CType(Me.Rows(index),ProjectRow)
                End Get
            End Property
            
            Public Event ProjectRowChanging As ProjectRowChangeEventHandler
            
            Public Event ProjectRowChanged As ProjectRowChangeEventHandler
            
            Public Event ProjectRowDeleting As ProjectRowChangeEventHandler
            
            Public Event ProjectRowDeleted As ProjectRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectRow(ByVal row As ProjectRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectRow(ByVal Name As String, ByVal Description As String, ByVal Website As String, ByVal CreationDate As Date, ByVal ActiveYn As String) As ProjectRow
                Dim rowProjectRow As ProjectRow = CType(Me.NewRow,ProjectRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, Website, CreationDate, ActiveYn}
                rowProjectRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectRow)
                Return rowProjectRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectId(ByVal ProjectId As Integer) As ProjectRow
                Return CType(Me.Rows.Find(New Object() {ProjectId}),ProjectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectDataTable = CType(MyBase.Clone,ProjectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnWebsite = MyBase.Columns("Website")
                Me.columnCreationDate = MyBase.Columns("CreationDate")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWebsite)
                Me.columnCreationDate = New Global.System.Data.DataColumn("CreationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreationDate)
                Me.columnActiveYn = New Global.System.Data.DataColumn("ActiveYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveYn)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProject", New Global.System.Data.DataColumn() {Me.columnProjectId}, true))
                Me.columnProjectId.AutoIncrement = true
                Me.columnProjectId.AutoIncrementSeed = -1
                Me.columnProjectId.AutoIncrementStep = -1
                Me.columnProjectId.AllowDBNull = false
                Me.columnProjectId.ReadOnly = true
                Me.columnProjectId.Unique = true
                Me.columnName.AllowDBNull = false
                Me.columnCreationDate.AllowDBNull = false
                Me.columnActiveYn.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectRow() As ProjectRow
                Return CType(Me.NewRow,ProjectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectRowChanged(Me, New ProjectRowChangeEvent(CType(e.Row,ProjectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectRowChanging(Me, New ProjectRowChangeEvent(CType(e.Row,ProjectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectRowDeleted(Me, New ProjectRowChangeEvent(CType(e.Row,ProjectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectRowDeleting(Me, New ProjectRowChangeEvent(CType(e.Row,ProjectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectRow(ByVal row As ProjectRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectUserDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectId As Global.System.Data.DataColumn
            
            Private columnUserId As Global.System.Data.DataColumn
            
            Private columnProjectRoleId As Global.System.Data.DataColumn
            
            Private columnProjectName As Global.System.Data.DataColumn
            
            Private columnFullName As Global.System.Data.DataColumn
            
            Private columnUserName As Global.System.Data.DataColumn
            
            Private columnProjectRoleName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectUser"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUserId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectRoleIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectRoleId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUserName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectRoleNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectRoleName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectUserRow
                Get
                    Return CType(Me.Rows(index),ProjectUserRow)
                End Get
            End Property
            
            Public Event ProjectUserRowChanging As ProjectUserRowChangeEventHandler
            
            Public Event ProjectUserRowChanged As ProjectUserRowChangeEventHandler
            
            Public Event ProjectUserRowDeleting As ProjectUserRowChangeEventHandler
            
            Public Event ProjectUserRowDeleted As ProjectUserRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectUserRow(ByVal row As ProjectUserRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectUserRow(ByVal ProjectId As Integer, ByVal UserId As Integer, ByVal ProjectRoleId As Integer, ByVal ProjectName As String, ByVal FullName As String, ByVal UserName As String, ByVal ProjectRoleName As String) As ProjectUserRow
                Dim rowProjectUserRow As ProjectUserRow = CType(Me.NewRow,ProjectUserRow)
                Dim columnValuesArray() As Object = New Object() {ProjectId, UserId, ProjectRoleId, ProjectName, FullName, UserName, ProjectRoleName}
                rowProjectUserRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectUserRow)
                Return rowProjectUserRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectIdUserId(ByVal ProjectId As Integer, ByVal UserId As Integer) As ProjectUserRow
                Return CType(Me.Rows.Find(New Object() {ProjectId, UserId}),ProjectUserRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectUserDataTable = CType(MyBase.Clone,ProjectUserDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectUserDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnUserId = MyBase.Columns("UserId")
                Me.columnProjectRoleId = MyBase.Columns("ProjectRoleId")
                Me.columnProjectName = MyBase.Columns("ProjectName")
                Me.columnFullName = MyBase.Columns("FullName")
                Me.columnUserName = MyBase.Columns("UserName")
                Me.columnProjectRoleName = MyBase.Columns("ProjectRoleName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserId)
                Me.columnProjectRoleId = New Global.System.Data.DataColumn("ProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectRoleId)
                Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectName)
                Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullName)
                Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserName)
                Me.columnProjectRoleName = New Global.System.Data.DataColumn("ProjectRoleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectRoleName)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectUser", New Global.System.Data.DataColumn() {Me.columnProjectId, Me.columnUserId}, true))
                Me.columnProjectId.AllowDBNull = false
                Me.columnUserId.AllowDBNull = false
                Me.columnProjectRoleId.AllowDBNull = false
                Me.columnProjectName.AllowDBNull = false
                Me.columnProjectName.ReadOnly = true
                Me.columnFullName.AllowDBNull = false
                Me.columnFullName.ReadOnly = true
                Me.columnUserName.AllowDBNull = false
                Me.columnUserName.ReadOnly = true
                Me.columnProjectRoleName.AllowDBNull = false
                Me.columnProjectRoleName.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectUserRow() As ProjectUserRow
                Return CType(Me.NewRow,ProjectUserRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectUserRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectUserRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectUserRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectUserRowChanged(Me, New ProjectUserRowChangeEvent(CType(e.Row,ProjectUserRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectUserRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectUserRowChanging(Me, New ProjectUserRowChangeEvent(CType(e.Row,ProjectUserRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectUserRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectUserRowDeleted(Me, New ProjectUserRowChangeEvent(CType(e.Row,ProjectUserRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectUserRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectUserRowDeleting(Me, New ProjectUserRowChangeEvent(CType(e.Row,ProjectUserRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectUserRow(ByVal row As ProjectUserRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectUserDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectRoleDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectRoleId As Global.System.Data.DataColumn
            
            Private columnName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnAdminYn As Global.System.Data.DataColumn
            
            Private columnActiveYn As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectRole"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectRoleIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectRoleId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AdminYnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAdminYn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRoleRow
                Get
                    Return CType(Me.Rows(index),ProjectRoleRow)
                End Get
            End Property
            
            Public Event ProjectRoleRowChanging As ProjectRoleRowChangeEventHandler
            
            Public Event ProjectRoleRowChanged As ProjectRoleRowChangeEventHandler
            
            Public Event ProjectRoleRowDeleting As ProjectRoleRowChangeEventHandler
            
            Public Event ProjectRoleRowDeleted As ProjectRoleRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectRoleRow(ByVal row As ProjectRoleRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectRoleRow(ByVal Name As String, ByVal Description As String, ByVal AdminYn As String, ByVal ActiveYn As String) As ProjectRoleRow
                Dim rowProjectRoleRow As ProjectRoleRow = CType(Me.NewRow,ProjectRoleRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, AdminYn, ActiveYn}
                rowProjectRoleRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectRoleRow)
                Return rowProjectRoleRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectRoleId(ByVal ProjectRoleId As Integer) As ProjectRoleRow
                Return CType(Me.Rows.Find(New Object() {ProjectRoleId}),ProjectRoleRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectRoleDataTable = CType(MyBase.Clone,ProjectRoleDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectRoleDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectRoleId = MyBase.Columns("ProjectRoleId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnAdminYn = MyBase.Columns("AdminYn")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectRoleId = New Global.System.Data.DataColumn("ProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectRoleId)
                Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnAdminYn = New Global.System.Data.DataColumn("AdminYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdminYn)
                Me.columnActiveYn = New Global.System.Data.DataColumn("ActiveYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveYn)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectRole", New Global.System.Data.DataColumn() {Me.columnProjectRoleId}, true))
                Me.columnProjectRoleId.AutoIncrement = true
                Me.columnProjectRoleId.AutoIncrementSeed = -1
                Me.columnProjectRoleId.AutoIncrementStep = -1
                Me.columnProjectRoleId.AllowDBNull = false
                Me.columnProjectRoleId.ReadOnly = true
                Me.columnProjectRoleId.Unique = true
                Me.columnName.AllowDBNull = false
                Me.columnAdminYn.AllowDBNull = false
                Me.columnActiveYn.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectRoleRow() As ProjectRoleRow
                Return CType(Me.NewRow,ProjectRoleRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectRoleRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectRoleRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectRoleRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleRowChanged(Me, New ProjectRoleRowChangeEvent(CType(e.Row,ProjectRoleRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectRoleRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleRowChanging(Me, New ProjectRoleRowChangeEvent(CType(e.Row,ProjectRoleRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectRoleRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleRowDeleted(Me, New ProjectRoleRowChangeEvent(CType(e.Row,ProjectRoleRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectRoleRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleRowDeleting(Me, New ProjectRoleRowChangeEvent(CType(e.Row,ProjectRoleRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectRoleRow(ByVal row As ProjectRoleRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectRoleDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectRolePermissionDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectRoleId As Global.System.Data.DataColumn
            
            Private columnArtifactTypeId As Global.System.Data.DataColumn
            
            Private columnPermissionId As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectRolePermission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectRoleIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectRoleId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ArtifactTypeIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArtifactTypeId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PermissionIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPermissionId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRolePermissionRow
                Get
                    Return CType(Me.Rows(index),ProjectRolePermissionRow)
                End Get
            End Property
            
            Public Event ProjectRolePermissionRowChanging As ProjectRolePermissionRowChangeEventHandler
            
            Public Event ProjectRolePermissionRowChanged As ProjectRolePermissionRowChangeEventHandler
            
            Public Event ProjectRolePermissionRowDeleting As ProjectRolePermissionRowChangeEventHandler
            
            Public Event ProjectRolePermissionRowDeleted As ProjectRolePermissionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectRolePermissionRow(ByVal row As ProjectRolePermissionRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectRolePermissionRow(ByVal ProjectRoleId As Integer, ByVal ArtifactTypeId As Integer, ByVal PermissionId As Integer) As ProjectRolePermissionRow
                Dim rowProjectRolePermissionRow As ProjectRolePermissionRow = CType(Me.NewRow,ProjectRolePermissionRow)
                Dim columnValuesArray() As Object = New Object() {ProjectRoleId, ArtifactTypeId, PermissionId}
                rowProjectRolePermissionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectRolePermissionRow)
                Return rowProjectRolePermissionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectRoleIdArtifactTypeIdPermissionId(ByVal ProjectRoleId As Integer, ByVal ArtifactTypeId As Integer, ByVal PermissionId As Integer) As ProjectRolePermissionRow
                Return CType(Me.Rows.Find(New Object() {ProjectRoleId, ArtifactTypeId, PermissionId}),ProjectRolePermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectRolePermissionDataTable = CType(MyBase.Clone,ProjectRolePermissionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectRolePermissionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectRoleId = MyBase.Columns("ProjectRoleId")
                Me.columnArtifactTypeId = MyBase.Columns("ArtifactTypeId")
                Me.columnPermissionId = MyBase.Columns("PermissionId")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectRoleId = New Global.System.Data.DataColumn("ProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectRoleId)
                Me.columnArtifactTypeId = New Global.System.Data.DataColumn("ArtifactTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArtifactTypeId)
                Me.columnPermissionId = New Global.System.Data.DataColumn("PermissionId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPermissionId)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectRolePermission", New Global.System.Data.DataColumn() {Me.columnProjectRoleId, Me.columnArtifactTypeId, Me.columnPermissionId}, true))
                Me.columnProjectRoleId.AllowDBNull = false
                Me.columnArtifactTypeId.AllowDBNull = false
                Me.columnPermissionId.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectRolePermissionRow() As ProjectRolePermissionRow
                Return CType(Me.NewRow,ProjectRolePermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectRolePermissionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectRolePermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectRolePermissionRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectRolePermissionRowChanged(Me, New ProjectRolePermissionRowChangeEvent(CType(e.Row,ProjectRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectRolePermissionRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectRolePermissionRowChanging(Me, New ProjectRolePermissionRowChangeEvent(CType(e.Row,ProjectRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectRolePermissionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectRolePermissionRowDeleted(Me, New ProjectRolePermissionRowChangeEvent(CType(e.Row,ProjectRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectRolePermissionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectRolePermissionRowDeleting(Me, New ProjectRolePermissionRowChangeEvent(CType(e.Row,ProjectRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectRolePermissionRow(ByVal row As ProjectRolePermissionRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectRolePermissionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectArtifactNotifyDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectId As Global.System.Data.DataColumn
            
            Private columnArtifactTypeId As Global.System.Data.DataColumn
            
            Private columnProjectArtifactNotifyTypeId As Global.System.Data.DataColumn
            
            Private columnArtifactTypeName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectArtifactNotify"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ArtifactTypeIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArtifactTypeId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectArtifactNotifyTypeIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectArtifactNotifyTypeId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ArtifactTypeNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArtifactTypeName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectArtifactNotifyRow
                Get
                    Return CType(Me.Rows(index),ProjectArtifactNotifyRow)
                End Get
            End Property
            
            Public Event ProjectArtifactNotifyRowChanging As ProjectArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectArtifactNotifyRowChanged As ProjectArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectArtifactNotifyRowDeleting As ProjectArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectArtifactNotifyRowDeleted As ProjectArtifactNotifyRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectArtifactNotifyRow(ByVal row As ProjectArtifactNotifyRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectArtifactNotifyRow(ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer, ByVal ProjectArtifactNotifyTypeId As Integer, ByVal ArtifactTypeName As String) As ProjectArtifactNotifyRow
                Dim rowProjectArtifactNotifyRow As ProjectArtifactNotifyRow = CType(Me.NewRow,ProjectArtifactNotifyRow)
                Dim columnValuesArray() As Object = New Object() {ProjectId, ArtifactTypeId, ProjectArtifactNotifyTypeId, ArtifactTypeName}
                rowProjectArtifactNotifyRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectArtifactNotifyRow)
                Return rowProjectArtifactNotifyRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectIdArtifactTypeIdProjectArtifactNotifyTypeId(ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer, ByVal ProjectArtifactNotifyTypeId As Integer) As ProjectArtifactNotifyRow
                Return CType(Me.Rows.Find(New Object() {ProjectId, ArtifactTypeId, ProjectArtifactNotifyTypeId}),ProjectArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectArtifactNotifyDataTable = CType(MyBase.Clone,ProjectArtifactNotifyDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectArtifactNotifyDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnArtifactTypeId = MyBase.Columns("ArtifactTypeId")
                Me.columnProjectArtifactNotifyTypeId = MyBase.Columns("ProjectArtifactNotifyTypeId")
                Me.columnArtifactTypeName = MyBase.Columns("ArtifactTypeName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnArtifactTypeId = New Global.System.Data.DataColumn("ArtifactTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArtifactTypeId)
                Me.columnProjectArtifactNotifyTypeId = New Global.System.Data.DataColumn("ProjectArtifactNotifyTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectArtifactNotifyTypeId)
                Me.columnArtifactTypeName = New Global.System.Data.DataColumn("ArtifactTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArtifactTypeName)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectArtifactNotify", New Global.System.Data.DataColumn() {Me.columnProjectId, Me.columnArtifactTypeId, Me.columnProjectArtifactNotifyTypeId}, true))
                Me.columnProjectId.AllowDBNull = false
                Me.columnArtifactTypeId.AllowDBNull = false
                Me.columnProjectArtifactNotifyTypeId.AllowDBNull = false
                Me.columnArtifactTypeName.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectArtifactNotifyRow() As ProjectArtifactNotifyRow
                Return CType(Me.NewRow,ProjectArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectArtifactNotifyRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectArtifactNotifyRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectArtifactNotifyRowChanged(Me, New ProjectArtifactNotifyRowChangeEvent(CType(e.Row,ProjectArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectArtifactNotifyRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectArtifactNotifyRowChanging(Me, New ProjectArtifactNotifyRowChangeEvent(CType(e.Row,ProjectArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectArtifactNotifyRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectArtifactNotifyRowDeleted(Me, New ProjectArtifactNotifyRowChangeEvent(CType(e.Row,ProjectArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectArtifactNotifyRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectArtifactNotifyRowDeleting(Me, New ProjectArtifactNotifyRowChangeEvent(CType(e.Row,ProjectArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectArtifactNotifyRow(ByVal row As ProjectArtifactNotifyRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectArtifactNotifyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ProjectRoleArtifactNotifyDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            Private columnProjectId As Global.System.Data.DataColumn
            
            Private columnArtifactTypeId As Global.System.Data.DataColumn
            
            Private columnProjectRoleId As Global.System.Data.DataColumn
            
            Private columnArtifactTypeName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ProjectRoleArtifactNotify"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ArtifactTypeIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArtifactTypeId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectRoleIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProjectRoleId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ArtifactTypeNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnArtifactTypeName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectRoleArtifactNotifyRow
                Get
                    Return CType(Me.Rows(index),ProjectRoleArtifactNotifyRow)
                End Get
            End Property
            
            Public Event ProjectRoleArtifactNotifyRowChanging As ProjectRoleArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectRoleArtifactNotifyRowChanged As ProjectRoleArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectRoleArtifactNotifyRowDeleting As ProjectRoleArtifactNotifyRowChangeEventHandler
            
            Public Event ProjectRoleArtifactNotifyRowDeleted As ProjectRoleArtifactNotifyRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddProjectRoleArtifactNotifyRow(ByVal row As ProjectRoleArtifactNotifyRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddProjectRoleArtifactNotifyRow(ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer, ByVal ProjectRoleId As Integer, ByVal ArtifactTypeName As String) As ProjectRoleArtifactNotifyRow
                Dim rowProjectRoleArtifactNotifyRow As ProjectRoleArtifactNotifyRow = CType(Me.NewRow,ProjectRoleArtifactNotifyRow)
                Dim columnValuesArray() As Object = New Object() {ProjectId, ArtifactTypeId, ProjectRoleId, ArtifactTypeName}
                rowProjectRoleArtifactNotifyRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowProjectRoleArtifactNotifyRow)
                Return rowProjectRoleArtifactNotifyRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByProjectIdArtifactTypeIdProjectRoleId(ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer, ByVal ProjectRoleId As Integer) As ProjectRoleArtifactNotifyRow
                Return CType(Me.Rows.Find(New Object() {ProjectId, ArtifactTypeId, ProjectRoleId}),ProjectRoleArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ProjectRoleArtifactNotifyDataTable = CType(MyBase.Clone,ProjectRoleArtifactNotifyDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ProjectRoleArtifactNotifyDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnArtifactTypeId = MyBase.Columns("ArtifactTypeId")
                Me.columnProjectRoleId = MyBase.Columns("ProjectRoleId")
                Me.columnArtifactTypeName = MyBase.Columns("ArtifactTypeName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnArtifactTypeId = New Global.System.Data.DataColumn("ArtifactTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArtifactTypeId)
                Me.columnProjectRoleId = New Global.System.Data.DataColumn("ProjectRoleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectRoleId)
                Me.columnArtifactTypeName = New Global.System.Data.DataColumn("ArtifactTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArtifactTypeName)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectRoleArtifactNotify", New Global.System.Data.DataColumn() {Me.columnProjectId, Me.columnArtifactTypeId, Me.columnProjectRoleId}, true))
                Me.columnProjectId.AllowDBNull = false
                Me.columnArtifactTypeId.AllowDBNull = false
                Me.columnProjectRoleId.AllowDBNull = false
                Me.columnArtifactTypeName.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewProjectRoleArtifactNotifyRow() As ProjectRoleArtifactNotifyRow
                Return CType(Me.NewRow,ProjectRoleArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ProjectRoleArtifactNotifyRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ProjectRoleArtifactNotifyRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ProjectRoleArtifactNotifyRowChangedEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleArtifactNotifyRowChanged(Me, New ProjectRoleArtifactNotifyRowChangeEvent(CType(e.Row,ProjectRoleArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ProjectRoleArtifactNotifyRowChangingEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleArtifactNotifyRowChanging(Me, New ProjectRoleArtifactNotifyRowChangeEvent(CType(e.Row,ProjectRoleArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ProjectRoleArtifactNotifyRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleArtifactNotifyRowDeleted(Me, New ProjectRoleArtifactNotifyRowChangeEvent(CType(e.Row,ProjectRoleArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ProjectRoleArtifactNotifyRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ProjectRoleArtifactNotifyRowDeleting(Me, New ProjectRoleArtifactNotifyRowChangeEvent(CType(e.Row,ProjectRoleArtifactNotifyRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectRoleArtifactNotifyRow(ByVal row As ProjectRoleArtifactNotifyRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjectData = New ProjectData()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectRoleArtifactNotifyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRow
            Inherits Global.System.Data.DataRow
            
            Private tableProject As ProjectDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProject = CType(Me.Table,ProjectDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableProject.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProject.ProjectIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableProject.NameColumn),String)
                End Get
                Set
                    Me(Me.tableProject.NameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProject.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle Project ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProject.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Website() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProject.WebsiteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Website in Tabelle Project ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProject.WebsiteColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property CreationDate() As Date
                Get
                    Return CType(Me(Me.tableProject.CreationDateColumn),Date)
                End Get
                Set
                    Me(Me.tableProject.CreationDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableProject.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableProject.ActiveYnColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDescriptionNull() As Boolean
                Return Me.IsNull(Me.tableProject.DescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDescriptionNull()
                Me(Me.tableProject.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWebsiteNull() As Boolean
                Return Me.IsNull(Me.tableProject.WebsiteColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWebsiteNull()
                Me(Me.tableProject.WebsiteColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectUserRow
            Inherits Global.System.Data.DataRow
            
            Private tableProjectUser As ProjectUserDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectUser = CType(Me.Table,ProjectUserDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableProjectUser.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectUser.ProjectIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property UserId() As Integer
                Get
                    Return CType(Me(Me.tableProjectUser.UserIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectUser.UserIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectRoleId() As Integer
                Get
                    Return CType(Me(Me.tableProjectUser.ProjectRoleIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectUser.ProjectRoleIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectName() As String
                Get
                    Return CType(Me(Me.tableProjectUser.ProjectNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectUser.ProjectNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FullName() As String
                Get
                    Return CType(Me(Me.tableProjectUser.FullNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectUser.FullNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property UserName() As String
                Get
                    Return CType(Me(Me.tableProjectUser.UserNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectUser.UserNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectRoleName() As String
                Get
                    Return CType(Me(Me.tableProjectUser.ProjectRoleNameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectUser.ProjectRoleNameColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRoleRow
            Inherits Global.System.Data.DataRow
            
            Private tableProjectRole As ProjectRoleDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectRole = CType(Me.Table,ProjectRoleDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectRoleId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRole.ProjectRoleIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRole.ProjectRoleIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableProjectRole.NameColumn),String)
                End Get
                Set
                    Me(Me.tableProjectRole.NameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjectRole.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle ProjectRole ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectRole.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property AdminYn() As String
                Get
                    Return CType(Me(Me.tableProjectRole.AdminYnColumn),String)
                End Get
                Set
                    Me(Me.tableProjectRole.AdminYnColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableProjectRole.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableProjectRole.ActiveYnColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDescriptionNull() As Boolean
                Return Me.IsNull(Me.tableProjectRole.DescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDescriptionNull()
                Me(Me.tableProjectRole.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRolePermissionRow
            Inherits Global.System.Data.DataRow
            
            Private tableProjectRolePermission As ProjectRolePermissionDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectRolePermission = CType(Me.Table,ProjectRolePermissionDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectRoleId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRolePermission.ProjectRoleIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRolePermission.ProjectRoleIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ArtifactTypeId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRolePermission.ArtifactTypeIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRolePermission.ArtifactTypeIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PermissionId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRolePermission.PermissionIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRolePermission.PermissionIdColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectArtifactNotifyRow
            Inherits Global.System.Data.DataRow
            
            Private tableProjectArtifactNotify As ProjectArtifactNotifyDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectArtifactNotify = CType(Me.Table,ProjectArtifactNotifyDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableProjectArtifactNotify.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectArtifactNotify.ProjectIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ArtifactTypeId() As Integer
                Get
                    Return CType(Me(Me.tableProjectArtifactNotify.ArtifactTypeIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectArtifactNotify.ArtifactTypeIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectArtifactNotifyTypeId() As Integer
                Get
                    Return CType(Me(Me.tableProjectArtifactNotify.ProjectArtifactNotifyTypeIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectArtifactNotify.ProjectArtifactNotifyTypeIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ArtifactTypeName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjectArtifactNotify.ArtifactTypeNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArtifactTypeName in Tabelle ProjectArtifactNotify ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectArtifactNotify.ArtifactTypeNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsArtifactTypeNameNull() As Boolean
                Return Me.IsNull(Me.tableProjectArtifactNotify.ArtifactTypeNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetArtifactTypeNameNull()
                Me(Me.tableProjectArtifactNotify.ArtifactTypeNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRoleArtifactNotifyRow
            Inherits Global.System.Data.DataRow
            
            Private tableProjectRoleArtifactNotify As ProjectRoleArtifactNotifyDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableProjectRoleArtifactNotify = CType(Me.Table,ProjectRoleArtifactNotifyDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRoleArtifactNotify.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRoleArtifactNotify.ProjectIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ArtifactTypeId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRoleArtifactNotify.ArtifactTypeIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRoleArtifactNotify.ArtifactTypeIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectRoleId() As Integer
                Get
                    Return CType(Me(Me.tableProjectRoleArtifactNotify.ProjectRoleIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableProjectRoleArtifactNotify.ProjectRoleIdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ArtifactTypeName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableProjectRoleArtifactNotify.ArtifactTypeNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArtifactTypeName in Tabelle ProjectRoleArtifactNotify ist DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProjectRoleArtifactNotify.ArtifactTypeNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsArtifactTypeNameNull() As Boolean
                Return Me.IsNull(Me.tableProjectRoleArtifactNotify.ArtifactTypeNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetArtifactTypeNameNull()
                Me(Me.tableProjectRoleArtifactNotify.ArtifactTypeNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectUserRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectUserRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectUserRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectUserRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRoleRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectRoleRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectRoleRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectRoleRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRolePermissionRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectRolePermissionRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectRolePermissionRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectRolePermissionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectArtifactNotifyRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectArtifactNotifyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectArtifactNotifyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectArtifactNotifyRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ProjectRoleArtifactNotifyRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As ProjectRoleArtifactNotifyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ProjectRoleArtifactNotifyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ProjectRoleArtifactNotifyRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
