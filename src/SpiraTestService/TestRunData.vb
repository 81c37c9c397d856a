' Holds test-run records in memory as a typed DataSet: a TestRun table with its TestRunStep rows,
' a TestRunsPending table, and lookup tables for execution status, run type, user, release and
' test set, tied to TestRun by six named relations. InitClass builds every table, the one
' foreign-key constraint and the relations. InitVars rebinds the cached table and relation fields
' by name after any step that replaces them: binary or XML deserialization, cloning, XML reads and
' table removal through SchemaChanged. Row data is serialized with the schema embedded by default,
' and GetTypedDataSetSchema adds that schema to an XmlSchemaSet only when an identical copy is not
' already there.
Namespace SpiraTestService
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TestRunData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TestRunData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached references to the typed tables, so the table properties are plain field reads.
    ''' InitVars refreshes them by table name; if a table is replaced or removed without InitVars
    ''' running, these fields keep pointing at the old object.
    ''' </summary>
    Private tableTestRun As TestRunDataTable
    
    Private tableTestRunStep As TestRunStepDataTable
    
    Private tableTestRunsPending As TestRunsPendingDataTable
    
    Private tableExecutionStatus As ExecutionStatusDataTable
    
    Private tableTestRunType As TestRunTypeDataTable
    
    Private tableUser As UserDataTable
    
    Private tableRelease As ReleaseDataTable
    
    Private tableTestSet As TestSetDataTable
    
    ''' <summary>
    ''' Every DataRelation here is built as (parent columns, child columns). fkTestRunTestRunStep
    ''' makes TestRun the parent of TestRunStep. The other five also put a TestRun column on the
    ''' parent side and the lookup table's key on the child side.
    ''' </summary>
    Private relationfkTestRunTestRunStep As Global.System.Data.DataRelation
    
    Private relationfkTestRunExecutionStatus As Global.System.Data.DataRelation
    
    Private relationfkTestRunTester As Global.System.Data.DataRelation
    
    Private relationfkTestRunRelease As Global.System.Data.DataRelation
    
    Private relationfkTestRunTestSet As Global.System.Data.DataRelation
    
    Private relationfkTestRunTestRunType As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. IncludeSchema makes the serialized
    ''' form carry the XML schema, so the deserializing constructor can rebuild the typed tables
    ''' from it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' BeginInit and EndInit bracket InitClass, so the tables, the constraint and the relations
        ' are added as one initialization. The handler is attached afterwards and reacts only to
        ' removals, so the adds made in InitClass never trigger InitVars.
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
        ' The False argument tells the base constructor not to build the schema itself; each
        ' branch below restores the schema in its own way before the row data is loaded.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables and relations. InitVars(False)
        ' only re-reads the table and relation fields and skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The serialized form stores the schema as one XML string under the "XmlSchema" key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the schema is first parsed into a plain DataSet. Each known
        ' table found there is wrapped in its typed class, whose copying constructor takes only
        ' names and settings. The columns arrive through the Merge below with
        ' MissingSchemaAction.Add. A table that is absent from the schema is skipped, and its
        ' field stays Nothing after InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TestRun")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunDataTable(ds.Tables("TestRun")))
            End If
            If (Not (ds.Tables("TestRunStep")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunStepDataTable(ds.Tables("TestRunStep")))
            End If
            If (Not (ds.Tables("TestRunsPending")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunsPendingDataTable(ds.Tables("TestRunsPending")))
            End If
            If (Not (ds.Tables("ExecutionStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ExecutionStatusDataTable(ds.Tables("ExecutionStatus")))
            End If
            If (Not (ds.Tables("TestRunType")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunTypeDataTable(ds.Tables("TestRunType")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("TestSet")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetDataTable(ds.Tables("TestSet")))
            End If
            ' Dataset-level settings come from the parsed schema, so a stream written with
            ' different casing or locale keeps them after loading.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies the columns, constraints and relations from the parsed set into the
            ' typed tables. InitVars must come after it so that each table's column fields can
            ' find columns that now exist.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after a schema exists to receive them.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Each table property returns the cached field. It can be Nothing after deserialization or an
    ''' XML read in which that table was absent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestRun() As TestRunDataTable
        Get
            Return Me.tableTestRun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestRunStep() As TestRunStepDataTable
        Get
            Return Me.tableTestRunStep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestRunsPending() As TestRunsPendingDataTable
        Get
            Return Me.tableTestRunsPending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExecutionStatus() As ExecutionStatusDataTable
        Get
            Return Me.tableExecutionStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestRunType() As TestRunTypeDataTable
        Get
            Return Me.tableTestRunType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Release() As ReleaseDataTable
        Get
            Return Me.tableRelease
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TestSet() As TestSetDataTable
        Get
            Return Me.tableTestSet
        End Get
    End Property
    
    ''' <summary>
    ''' The override keeps the mode in this class's own field. Clone copies it across explicitly so
    ''' that a clone set to ExcludeSchema does not fall back to the IncludeSchema default.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base collections only to hide them from designer serialization; both return the
    ''' base collection unchanged.
    ''' </summary>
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
        Dim cln As TestRunData = CType(MyBase.Clone,TestRunData)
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
            If (Not (ds.Tables("TestRun")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunDataTable(ds.Tables("TestRun")))
            End If
            If (Not (ds.Tables("TestRunStep")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunStepDataTable(ds.Tables("TestRunStep")))
            End If
            If (Not (ds.Tables("TestRunsPending")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunsPendingDataTable(ds.Tables("TestRunsPending")))
            End If
            If (Not (ds.Tables("ExecutionStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ExecutionStatusDataTable(ds.Tables("ExecutionStatus")))
            End If
            If (Not (ds.Tables("TestRunType")) Is Nothing) Then
                MyBase.Tables.Add(New TestRunTypeDataTable(ds.Tables("TestRunType")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("TestSet")) Is Nothing) Then
                MyBase.Tables.Add(New TestSetDataTable(ds.Tables("TestSet")))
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
        Me.tableTestRun = CType(MyBase.Tables("TestRun"),TestRunDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestRun) Is Nothing) Then
                Me.tableTestRun.InitVars
            End If
        End If
        Me.tableTestRunStep = CType(MyBase.Tables("TestRunStep"),TestRunStepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestRunStep) Is Nothing) Then
                Me.tableTestRunStep.InitVars
            End If
        End If
        Me.tableTestRunsPending = CType(MyBase.Tables("TestRunsPending"),TestRunsPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestRunsPending) Is Nothing) Then
                Me.tableTestRunsPending.InitVars
            End If
        End If
        Me.tableExecutionStatus = CType(MyBase.Tables("ExecutionStatus"),ExecutionStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExecutionStatus) Is Nothing) Then
                Me.tableExecutionStatus.InitVars
            End If
        End If
        Me.tableTestRunType = CType(MyBase.Tables("TestRunType"),TestRunTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestRunType) Is Nothing) Then
                Me.tableTestRunType.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableRelease = CType(MyBase.Tables("Release"),ReleaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelease) Is Nothing) Then
                Me.tableRelease.InitVars
            End If
        End If
        Me.tableTestSet = CType(MyBase.Tables("TestSet"),TestSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTestSet) Is Nothing) Then
                Me.tableTestSet.InitVars
            End If
        End If
        ' Relations are also found by name. The six names must match the ones given in InitClass,
        ' or these fields stay Nothing after a rebuild.
        Me.relationfkTestRunTestRunStep = Me.Relations("fkTestRunTestRunStep")
        Me.relationfkTestRunExecutionStatus = Me.Relations("fkTestRunExecutionStatus")
        Me.relationfkTestRunTester = Me.Relations("fkTestRunTester")
        Me.relationfkTestRunRelease = Me.Relations("fkTestRunRelease")
        Me.relationfkTestRunTestSet = Me.Relations("fkTestRunTestSet")
        Me.relationfkTestRunTestRunType = Me.Relations("fkTestRunTestRunType")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TestRunData"
        Me.Prefix = ""
        Me.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/TestRunDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTestRun = New TestRunDataTable()
        MyBase.Tables.Add(Me.tableTestRun)
        Me.tableTestRunStep = New TestRunStepDataTable()
        MyBase.Tables.Add(Me.tableTestRunStep)
        Me.tableTestRunsPending = New TestRunsPendingDataTable()
        MyBase.Tables.Add(Me.tableTestRunsPending)
        Me.tableExecutionStatus = New ExecutionStatusDataTable()
        MyBase.Tables.Add(Me.tableExecutionStatus)
        Me.tableTestRunType = New TestRunTypeDataTable()
        MyBase.Tables.Add(Me.tableTestRunType)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableRelease = New ReleaseDataTable()
        MyBase.Tables.Add(Me.tableRelease)
        Me.tableTestSet = New TestSetDataTable()
        MyBase.Tables.Add(Me.tableTestSet)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The only enforced link in the set. The constraint sits on the child table and, since
        ' EnforceConstraints is True, every non-null TestRunStep.TestRunId must match an existing
        ' TestRun.TestRunId.
        fkc = New Global.System.Data.ForeignKeyConstraint("fkTestRunTestRunStep", New Global.System.Data.DataColumn() {Me.tableTestRun.TestRunIdColumn}, New Global.System.Data.DataColumn() {Me.tableTestRunStep.TestRunIdColumn})
        Me.tableTestRunStep.Constraints.Add(fkc)
        ' With AcceptRejectRule.None, AcceptChanges or RejectChanges on a TestRun row does not
        ' cascade to its steps. The Cascade rules do apply to edits: deleting a TestRun row
        ' deletes its steps, and changing its TestRunId, say from 7 to 8, rewrites the matching
        ' step rows to 8.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' False means the relation adds no constraints of its own, because the foreign key above
        ' already covers these columns.
        Me.relationfkTestRunTestRunStep = New Global.System.Data.DataRelation("fkTestRunTestRunStep", New Global.System.Data.DataColumn() {Me.tableTestRun.TestRunIdColumn}, New Global.System.Data.DataColumn() {Me.tableTestRunStep.TestRunIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunTestRunStep)
        ' Navigation-only relations, built without constraints, so no uniqueness or matching is
        ' enforced. For a TestRun row with ExecutionStatusId 3, GetChildRows on this relation
        ' returns the ExecutionStatus rows whose ExecutionStatusId is 3, possibly none.
        Me.relationfkTestRunExecutionStatus = New Global.System.Data.DataRelation("fkTestRunExecutionStatus", New Global.System.Data.DataColumn() {Me.tableTestRun.ExecutionStatusIdColumn}, New Global.System.Data.DataColumn() {Me.tableExecutionStatus.ExecutionStatusIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunExecutionStatus)
        Me.relationfkTestRunTester = New Global.System.Data.DataRelation("fkTestRunTester", New Global.System.Data.DataColumn() {Me.tableTestRun.TesterIdColumn}, New Global.System.Data.DataColumn() {Me.tableUser.UserIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunTester)
        Me.relationfkTestRunRelease = New Global.System.Data.DataRelation("fkTestRunRelease", New Global.System.Data.DataColumn() {Me.tableTestRun.ReleaseIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelease.ReleaseIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunRelease)
        Me.relationfkTestRunTestSet = New Global.System.Data.DataRelation("fkTestRunTestSet", New Global.System.Data.DataColumn() {Me.tableTestRun.TestSetIdColumn}, New Global.System.Data.DataColumn() {Me.tableTestSet.TestSetIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunTestSet)
        Me.relationfkTestRunTestRunType = New Global.System.Data.DataRelation("fkTestRunTestRunType", New Global.System.Data.DataColumn() {Me.tableTestRun.TestRunTypeIdColumn}, New Global.System.Data.DataColumn() {Me.tableTestRunType.TestRunTypeIdColumn}, false)
        Me.Relations.Add(Me.relationfkTestRunTestRunType)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTestRun() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTestRunStep() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTestRunsPending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeExecutionStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTestRunType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRelease() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTestSet() As Boolean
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
        Dim ds As TestRunData = New TestRunData()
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
                ' The local schema is written once into s1. Each registered schema in the same
                ' namespace is then written into s2 and compared with it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Clearing s2 lets one stream be reused for every candidate, so leftover bytes
                    ' from a longer earlier schema cannot remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules out a candidate without reading bytes. Otherwise
                    ' both streams are read in step until a byte differs or s1 runs out. For two
                    ' 120-byte schemas that differ at the 40th byte, s1.Position stops at 40, not
                    ' 120, so that candidate is rejected.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the schema is
                        ' already present and is not added again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                ' Runs on the early Return too, so both memory streams are closed whichever way
                ' the loop ends.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is not yet in the set or no registered schema matched byte
        ' for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TestRunDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references read by the Column properties below. The DataSet's InitClass reads
        ''' several of them (TestRunId, ExecutionStatusId, TesterId, ReleaseId, TestSetId,
        ''' TestRunTypeId) to build its key and relations, so those must be set once the table's
        ''' constructor returns.
        ''' </summary>
        Private columnTestRunId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnTestCaseId As Global.System.Data.DataColumn
        
        Private columnTestRunTypeId As Global.System.Data.DataColumn
        
        Private columnTesterId As Global.System.Data.DataColumn
        
        Private columnExecutionStatusId As Global.System.Data.DataColumn
        
        Private columnReleaseId As Global.System.Data.DataColumn
        
        Private columnTestSetId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TestRunsPendingId has a column on this table, but InitClass creates no relation for it.
        ''' Any link to the TestRunsPending table is made in code, not through a DataRelation.
        ''' </summary>
        Private columnTestRunsPendingId As Global.System.Data.DataColumn
        
        Private columnEstimatedDuration As Global.System.Data.DataColumn
        
        Private columnActualDuration As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnRunnerName As Global.System.Data.DataColumn
        
        Private columnRunnerTestName As Global.System.Data.DataColumn
        
        Private columnRunnerAssertCount As Global.System.Data.DataColumn
        
        Private columnRunnerMessage As Global.System.Data.DataColumn
        
        Private columnRunnerStackTrace As Global.System.Data.DataColumn
        
        Private columnAttachmentsYn As Global.System.Data.DataColumn
        
        Private columnTestRunTypeName As Global.System.Data.DataColumn
        
        Private columnTesterName As Global.System.Data.DataColumn
        
        Private columnExecutionStatusName As Global.System.Data.DataColumn
        
        Private columnReleaseName As Global.System.Data.DataColumn
        
        Private columnReleaseVersionNumber As Global.System.Data.DataColumn
        
        Private columnTestSetName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ten numbered Text columns and ten numbered List columns, each held in its own field.
        ''' </summary>
        Private columnText01 As Global.System.Data.DataColumn
        
        Private columnText02 As Global.System.Data.DataColumn
        
        Private columnText03 As Global.System.Data.DataColumn
        
        Private columnText04 As Global.System.Data.DataColumn
        
        Private columnText05 As Global.System.Data.DataColumn
        
        Private columnText06 As Global.System.Data.DataColumn
        
        Private columnText07 As Global.System.Data.DataColumn
        
        Private columnText08 As Global.System.Data.DataColumn
        
        Private columnText09 As Global.System.Data.DataColumn
        
        Private columnText10 As Global.System.Data.DataColumn
        
        Private columnList01 As Global.System.Data.DataColumn
        
        Private columnList02 As Global.System.Data.DataColumn
        
        Private columnList03 As Global.System.Data.DataColumn
        
        Private columnList04 As Global.System.Data.DataColumn
        
        Private columnList05 As Global.System.Data.DataColumn
        
        Private columnList06 As Global.System.Data.DataColumn
        
        Private columnList07 As Global.System.Data.DataColumn
        
        Private columnList08 As Global.System.Data.DataColumn
        
        Private columnList09 As Global.System.Data.DataColumn
        
        Private columnList10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TestRun"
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
        
        ''' <summary>
        ''' The Column properties return cached fields and are what the DataSet's InitClass uses to
        ''' name key columns. A field that was not bound makes the constraint or relation built from
        ''' it fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestRunIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestRunId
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
        Public ReadOnly Property TestCaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestCaseId
            End Get
        End Property
        
        ''' <summary>
        ''' TestRunTypeId and TesterId are the TestRun-side columns of fkTestRunTestRunType and
        ''' fkTestRunTester, which pair them with TestRunType.TestRunTypeId and User.UserId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestRunTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestRunTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterId
            End Get
        End Property
        
        ''' <summary>
        ''' ExecutionStatusId, ReleaseId and TestSetId feed fkTestRunExecutionStatus,
        ''' fkTestRunRelease and fkTestRunTestSet. None of these links is enforced, so a value with
        ''' no matching lookup row is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecutionStatusIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutionStatusId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestSetIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestSetId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestRunsPendingIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestRunsPendingId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstimatedDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunnerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunnerTestNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunnerTestName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunnerAssertCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunnerAssertCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunnerMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunnerMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunnerStackTraceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunnerStackTrace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttachmentsYnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentsYn
            End Get
        End Property
        
        ''' <summary>
        ''' TestRunTypeName sits on TestRun rows beside TestRunTypeId. No code shown ties the two,
        ''' so keeping them consistent is left to whatever fills the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestRunTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestRunTypeName
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
