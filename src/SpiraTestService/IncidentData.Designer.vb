Option Strict Off
Option Explicit On

Namespace SpiraTestService
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("IncidentData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class IncidentData
    Inherits Global.System.Data.DataSet
    
    Private tableIncident As IncidentDataTable
    
    Private tableIncidentResolution As IncidentResolutionDataTable
    
    Private tableIncidentPriority As IncidentPriorityDataTable
    
    Private tableIncidentSeverity As IncidentSeverityDataTable
    
    Private tableIncidentStatus As IncidentStatusDataTable
    
    Private tableIncidentType As IncidentTypeDataTable
    
    Private tableRelease As ReleaseDataTable
    
    Private tableUser As UserDataTable
    
    Private relationfkIncidentIncidentResolution As Global.System.Data.DataRelation
    
    Private relationfkIncidentPriority As Global.System.Data.DataRelation
    
    Private relationfkIncidentSeverity As Global.System.Data.DataRelation
    
    Private relationfkIncidentIncidentStatus As Global.System.Data.DataRelation
    
    Private relationfkIncidentIncidentType As Global.System.Data.DataRelation
    
    Private relationfkIncidentDetectedRelease As Global.System.Data.DataRelation
    
    Private relationfkIncidentResolvedRelease As Global.System.Data.DataRelation
    
    Private relationfkIncidentVerifiedRelease As Global.System.Data.DataRelation
    
    Private relationfkIncidentOpener As Global.System.Data.DataRelation
    
    Private relationfkIncidentOwner As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Incident")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentDataTable(ds.Tables("Incident")))
            End If
            If (Not (ds.Tables("IncidentResolution")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentResolutionDataTable(ds.Tables("IncidentResolution")))
            End If
            If (Not (ds.Tables("IncidentPriority")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentPriorityDataTable(ds.Tables("IncidentPriority")))
            End If
            If (Not (ds.Tables("IncidentSeverity")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentSeverityDataTable(ds.Tables("IncidentSeverity")))
            End If
            If (Not (ds.Tables("IncidentStatus")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentStatusDataTable(ds.Tables("IncidentStatus")))
            End If
            If (Not (ds.Tables("IncidentType")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentTypeDataTable(ds.Tables("IncidentType")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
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
    Public ReadOnly Property Incident() As IncidentDataTable
        Get
            Return Me.tableIncident
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncidentResolution() As IncidentResolutionDataTable
        Get
            Return Me.tableIncidentResolution
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncidentPriority() As IncidentPriorityDataTable
        Get
            Return Me.tableIncidentPriority
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncidentSeverity() As IncidentSeverityDataTable
        Get
            Return Me.tableIncidentSeverity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncidentStatus() As IncidentStatusDataTable
        Get
            Return Me.tableIncidentStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IncidentType() As IncidentTypeDataTable
        Get
            Return Me.tableIncidentType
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
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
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
        Dim cln As IncidentData = CType(MyBase.Clone,IncidentData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Incident")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentDataTable(ds.Tables("Incident")))
            End If
            If (Not (ds.Tables("IncidentResolution")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentResolutionDataTable(ds.Tables("IncidentResolution")))
            End If
            If (Not (ds.Tables("IncidentPriority")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentPriorityDataTable(ds.Tables("IncidentPriority")))
            End If
            If (Not (ds.Tables("IncidentSeverity")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentSeverityDataTable(ds.Tables("IncidentSeverity")))
            End If
            If (Not (ds.Tables("IncidentStatus")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentStatusDataTable(ds.Tables("IncidentStatus")))
            End If
            If (Not (ds.Tables("IncidentType")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentTypeDataTable(ds.Tables("IncidentType")))
            End If
            If (Not (ds.Tables("Release")) Is Nothing) Then
                MyBase.Tables.Add(New ReleaseDataTable(ds.Tables("Release")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableIncident = CType(MyBase.Tables("Incident"),IncidentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncident) Is Nothing) Then
                Me.tableIncident.InitVars
            End If
        End If
        Me.tableIncidentResolution = CType(MyBase.Tables("IncidentResolution"),IncidentResolutionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentResolution) Is Nothing) Then
                Me.tableIncidentResolution.InitVars
            End If
        End If
        Me.tableIncidentPriority = CType(MyBase.Tables("IncidentPriority"),IncidentPriorityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentPriority) Is Nothing) Then
                Me.tableIncidentPriority.InitVars
            End If
        End If
        Me.tableIncidentSeverity = CType(MyBase.Tables("IncidentSeverity"),IncidentSeverityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentSeverity) Is Nothing) Then
                Me.tableIncidentSeverity.InitVars
            End If
        End If
        Me.tableIncidentStatus = CType(MyBase.Tables("IncidentStatus"),IncidentStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentStatus) Is Nothing) Then
                Me.tableIncidentStatus.InitVars
            End If
        End If
        Me.tableIncidentType = CType(MyBase.Tables("IncidentType"),IncidentTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentType) Is Nothing) Then
                Me.tableIncidentType.InitVars
            End If
        End If
        Me.tableRelease = CType(MyBase.Tables("Release"),ReleaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelease) Is Nothing) Then
                Me.tableRelease.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.relationfkIncidentIncidentResolution = Me.Relations("fkIncidentIncidentResolution")
        Me.relationfkIncidentPriority = Me.Relations("fkIncidentPriority")
        Me.relationfkIncidentSeverity = Me.Relations("fkIncidentSeverity")
        Me.relationfkIncidentIncidentStatus = Me.Relations("fkIncidentIncidentStatus")
        Me.relationfkIncidentIncidentType = Me.Relations("fkIncidentIncidentType")
        Me.relationfkIncidentDetectedRelease = Me.Relations("fkIncidentDetectedRelease")
        Me.relationfkIncidentResolvedRelease = Me.Relations("fkIncidentResolvedRelease")
        Me.relationfkIncidentVerifiedRelease = Me.Relations("fkIncidentVerifiedRelease")
        Me.relationfkIncidentOpener = Me.Relations("fkIncidentOpener")
        Me.relationfkIncidentOwner = Me.Relations("fkIncidentOwner")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "IncidentData"
        Me.Prefix = ""
        Me.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/IncidentDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIncident = New IncidentDataTable
        MyBase.Tables.Add(Me.tableIncident)
        Me.tableIncidentResolution = New IncidentResolutionDataTable
        MyBase.Tables.Add(Me.tableIncidentResolution)
        Me.tableIncidentPriority = New IncidentPriorityDataTable
        MyBase.Tables.Add(Me.tableIncidentPriority)
        Me.tableIncidentSeverity = New IncidentSeverityDataTable
        MyBase.Tables.Add(Me.tableIncidentSeverity)
        Me.tableIncidentStatus = New IncidentStatusDataTable
        MyBase.Tables.Add(Me.tableIncidentStatus)
        Me.tableIncidentType = New IncidentTypeDataTable
        MyBase.Tables.Add(Me.tableIncidentType)
        Me.tableRelease = New ReleaseDataTable
        MyBase.Tables.Add(Me.tableRelease)
        Me.tableUser = New UserDataTable
        MyBase.Tables.Add(Me.tableUser)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("fkIncidentIncidentResolution", New Global.System.Data.DataColumn() {Me.tableIncident.IncidentIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentResolution.IncidentIdColumn})
        Me.tableIncidentResolution.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationfkIncidentIncidentResolution = New Global.System.Data.DataRelation("fkIncidentIncidentResolution", New Global.System.Data.DataColumn() {Me.tableIncident.IncidentIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentResolution.IncidentIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentIncidentResolution)
        Me.relationfkIncidentPriority = New Global.System.Data.DataRelation("fkIncidentPriority", New Global.System.Data.DataColumn() {Me.tableIncident.PriorityIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentPriority.PriorityIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentPriority)
        Me.relationfkIncidentSeverity = New Global.System.Data.DataRelation("fkIncidentSeverity", New Global.System.Data.DataColumn() {Me.tableIncident.SeverityIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentSeverity.SeverityIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentSeverity)
        Me.relationfkIncidentIncidentStatus = New Global.System.Data.DataRelation("fkIncidentIncidentStatus", New Global.System.Data.DataColumn() {Me.tableIncident.IncidentStatusIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentStatus.IncidentStatusIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentIncidentStatus)
        Me.relationfkIncidentIncidentType = New Global.System.Data.DataRelation("fkIncidentIncidentType", New Global.System.Data.DataColumn() {Me.tableIncident.IncidentTypeIdColumn}, New Global.System.Data.DataColumn() {Me.tableIncidentType.IncidentTypeIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentIncidentType)
        Me.relationfkIncidentDetectedRelease = New Global.System.Data.DataRelation("fkIncidentDetectedRelease", New Global.System.Data.DataColumn() {Me.tableIncident.DetectedReleaseIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelease.ReleaseIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentDetectedRelease)
        Me.relationfkIncidentResolvedRelease = New Global.System.Data.DataRelation("fkIncidentResolvedRelease", New Global.System.Data.DataColumn() {Me.tableIncident.ResolvedReleaseIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelease.ReleaseIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentResolvedRelease)
        Me.relationfkIncidentVerifiedRelease = New Global.System.Data.DataRelation("fkIncidentVerifiedRelease", New Global.System.Data.DataColumn() {Me.tableIncident.VerifiedReleaseIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelease.ReleaseIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentVerifiedRelease)
        Me.relationfkIncidentOpener = New Global.System.Data.DataRelation("fkIncidentOpener", New Global.System.Data.DataColumn() {Me.tableIncident.OpenerIdColumn}, New Global.System.Data.DataColumn() {Me.tableUser.UserIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentOpener)
        Me.relationfkIncidentOwner = New Global.System.Data.DataRelation("fkIncidentOwner", New Global.System.Data.DataColumn() {Me.tableIncident.OwnerIdColumn}, New Global.System.Data.DataColumn() {Me.tableUser.UserIdColumn}, false)
        Me.Relations.Add(Me.relationfkIncidentOwner)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncident() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidentResolution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidentPriority() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidentSeverity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidentStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidentType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRelease() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUser() As Boolean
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
        Dim ds As IncidentData = New IncidentData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IncidentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIncidentId As Global.System.Data.DataColumn
        
        Private columnProjectId As Global.System.Data.DataColumn
        
        Private columnPriorityId As Global.System.Data.DataColumn
        
        Private columnSeverityId As Global.System.Data.DataColumn
        
        Private columnIncidentStatusId As Global.System.Data.DataColumn
        
        Private columnIncidentTypeId As Global.System.Data.DataColumn
        
        Private columnOpenerId As Global.System.Data.DataColumn
        
        Private columnOwnerId As Global.System.Data.DataColumn
        
        Private columnTestRunStepId As Global.System.Data.DataColumn
        
        Private columnDetectedReleaseId As Global.System.Data.DataColumn
        
        Private columnResolvedReleaseId As Global.System.Data.DataColumn
        
        Private columnVerifiedReleaseId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCreationDate As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnClosedDate As Global.System.Data.DataColumn
        
        Private columnCompletionPercent As Global.System.Data.DataColumn
        
        Private columnEstimatedEffort As Global.System.Data.DataColumn
        
        Private columnActualEffort As Global.System.Data.DataColumn
        
        Private columnLastUpdateDate As Global.System.Data.DataColumn
        
        Private columnAttachmentsYn As Global.System.Data.DataColumn
        
        Private columnPriorityName As Global.System.Data.DataColumn
        
        Private columnSeverityName As Global.System.Data.DataColumn
        
        Private columnIncidentStatusName As Global.System.Data.DataColumn
        
        Private columnIncidentTypeName As Global.System.Data.DataColumn
        
        Private columnOpenerName As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnDetectedReleaseVersionNumber As Global.System.Data.DataColumn
        
        Private columnResolvedReleaseVersionNumber As Global.System.Data.DataColumn
        
        Private columnVerifiedReleaseVersionNumber As Global.System.Data.DataColumn
        
        Private columnPriorityColor As Global.System.Data.DataColumn
        
        Private columnSeverityColor As Global.System.Data.DataColumn
        
        Private columnIncidentStatusOpenStatusYn As Global.System.Data.DataColumn
        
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
            Me.TableName = "Incident"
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
        Public ReadOnly Property IncidentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentId
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentRowChanging As IncidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentRowChanged As IncidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentRowDeleting As IncidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentRowDeleted As IncidentRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
