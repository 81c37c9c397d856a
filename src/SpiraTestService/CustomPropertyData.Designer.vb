Option Strict Off
Option Explicit On

Namespace SpiraTestService
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CustomPropertyData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CustomPropertyData
    Inherits Global.System.Data.DataSet

    Private tableArtifactCustomProperty As ArtifactCustomPropertyDataTable

    Private tableCustomPropertyList As CustomPropertyListDataTable

    Private tableProjectCustomProperty As ProjectCustomPropertyDataTable

    Private tableCustomPropertyValue As CustomPropertyValueDataTable

    Private relationfkCustomPropertyListCustomPropertyValue As Global.System.Data.DataRelation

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
            If (Not (ds.Tables("ArtifactCustomProperty")) Is Nothing) Then
                MyBase.Tables.Add(New ArtifactCustomPropertyDataTable(ds.Tables("ArtifactCustomProperty")))
            End If
            If (Not (ds.Tables("CustomPropertyList")) Is Nothing) Then
                MyBase.Tables.Add(New CustomPropertyListDataTable(ds.Tables("CustomPropertyList")))
            End If
            If (Not (ds.Tables("ProjectCustomProperty")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCustomPropertyDataTable(ds.Tables("ProjectCustomProperty")))
            End If
            If (Not (ds.Tables("CustomPropertyValue")) Is Nothing) Then
                MyBase.Tables.Add(New CustomPropertyValueDataTable(ds.Tables("CustomPropertyValue")))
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
    Public ReadOnly Property ArtifactCustomProperty() As ArtifactCustomPropertyDataTable
        Get
            Return Me.tableArtifactCustomProperty
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomPropertyList() As CustomPropertyListDataTable
        Get
            Return Me.tableCustomPropertyList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectCustomProperty() As ProjectCustomPropertyDataTable
        Get
            Return Me.tableProjectCustomProperty
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomPropertyValue() As CustomPropertyValueDataTable
        Get
            Return Me.tableCustomPropertyValue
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
        Dim cln As CustomPropertyData = CType(MyBase.Clone,CustomPropertyData)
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
            If (Not (ds.Tables("ArtifactCustomProperty")) Is Nothing) Then
                MyBase.Tables.Add(New ArtifactCustomPropertyDataTable(ds.Tables("ArtifactCustomProperty")))
            End If
            If (Not (ds.Tables("CustomPropertyList")) Is Nothing) Then
                MyBase.Tables.Add(New CustomPropertyListDataTable(ds.Tables("CustomPropertyList")))
            End If
            If (Not (ds.Tables("ProjectCustomProperty")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCustomPropertyDataTable(ds.Tables("ProjectCustomProperty")))
            End If
            If (Not (ds.Tables("CustomPropertyValue")) Is Nothing) Then
                MyBase.Tables.Add(New CustomPropertyValueDataTable(ds.Tables("CustomPropertyValue")))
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
        Me.tableArtifactCustomProperty = CType(MyBase.Tables("ArtifactCustomProperty"),ArtifactCustomPropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArtifactCustomProperty) Is Nothing) Then
                Me.tableArtifactCustomProperty.InitVars
            End If
        End If
        Me.tableCustomPropertyList = CType(MyBase.Tables("CustomPropertyList"),CustomPropertyListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomPropertyList) Is Nothing) Then
                Me.tableCustomPropertyList.InitVars
            End If
        End If
        Me.tableProjectCustomProperty = CType(MyBase.Tables("ProjectCustomProperty"),ProjectCustomPropertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectCustomProperty) Is Nothing) Then
                Me.tableProjectCustomProperty.InitVars
            End If
        End If
        Me.tableCustomPropertyValue = CType(MyBase.Tables("CustomPropertyValue"),CustomPropertyValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomPropertyValue) Is Nothing) Then
                Me.tableCustomPropertyValue.InitVars
            End If
        End If
        Me.relationfkCustomPropertyListCustomPropertyValue = Me.Relations("fkCustomPropertyListCustomPropertyValue")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CustomPropertyData"
        Me.Prefix = ""
        Me.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/CustomPropertyDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArtifactCustomProperty = New ArtifactCustomPropertyDataTable()
        MyBase.Tables.Add(Me.tableArtifactCustomProperty)
        Me.tableCustomPropertyList = New CustomPropertyListDataTable()
        MyBase.Tables.Add(Me.tableCustomPropertyList)
        Me.tableProjectCustomProperty = New ProjectCustomPropertyDataTable()
        MyBase.Tables.Add(Me.tableProjectCustomProperty)
        Me.tableCustomPropertyValue = New CustomPropertyValueDataTable()
        MyBase.Tables.Add(Me.tableCustomPropertyValue)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("fkCustomPropertyListCustomPropertyValue", New Global.System.Data.DataColumn() {Me.tableCustomPropertyList.CustomPropertyListIdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomPropertyValue.CustomPropertyListIdColumn})
        Me.tableCustomPropertyValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationfkCustomPropertyListCustomPropertyValue = New Global.System.Data.DataRelation("fkCustomPropertyListCustomPropertyValue", New Global.System.Data.DataColumn() {Me.tableCustomPropertyList.CustomPropertyListIdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomPropertyValue.CustomPropertyListIdColumn}, false)
        Me.Relations.Add(Me.relationfkCustomPropertyListCustomPropertyValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArtifactCustomProperty() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomPropertyList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProjectCustomProperty() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomPropertyValue() As Boolean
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
        Dim ds As CustomPropertyData = New CustomPropertyData()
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

    Public Delegate Sub ArtifactCustomPropertyRowChangeEventHandler(ByVal sender As Object, ByVal e As ArtifactCustomPropertyRowChangeEvent)

    Public Delegate Sub CustomPropertyListRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomPropertyListRowChangeEvent)

    Public Delegate Sub ProjectCustomPropertyRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectCustomPropertyRowChangeEvent)

    Public Delegate Sub CustomPropertyValueRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomPropertyValueRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ArtifactCustomPropertyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnArtifactId As Global.System.Data.DataColumn

        Private columnArtifactTypeId As Global.System.Data.DataColumn

        Private columnProjectId As Global.System.Data.DataColumn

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
            Me.TableName = "ArtifactCustomProperty"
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
        Public ReadOnly Property ArtifactIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtifactId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArtifactTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtifactTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Text10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property List10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnList10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArtifactCustomPropertyRow
            Get
                Return CType(Me.Rows(index),ArtifactCustomPropertyRow)
            End Get
        End Property

        Public Event ArtifactCustomPropertyRowChanging As ArtifactCustomPropertyRowChangeEventHandler

        Public Event ArtifactCustomPropertyRowChanged As ArtifactCustomPropertyRowChangeEventHandler

        Public Event ArtifactCustomPropertyRowDeleting As ArtifactCustomPropertyRowChangeEventHandler

        Public Event ArtifactCustomPropertyRowDeleted As ArtifactCustomPropertyRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArtifactCustomPropertyRow(ByVal row As ArtifactCustomPropertyRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArtifactCustomPropertyRow(ByVal ArtifactId As Integer, ByVal ArtifactTypeId As Integer, ByVal ProjectId As Integer, ByVal Text01 As String, ByVal Text02 As String, ByVal Text03 As String, ByVal Text04 As String, ByVal Text05 As String, ByVal Text06 As String, ByVal Text07 As String, ByVal Text08 As String, ByVal Text09 As String, ByVal Text10 As String, ByVal List01 As Integer, ByVal List02 As Integer, ByVal List03 As Integer, ByVal List04 As Integer, ByVal List05 As Integer, ByVal List06 As Integer, ByVal List07 As Integer, ByVal List08 As Integer, ByVal List09 As Integer, ByVal List10 As Integer) As ArtifactCustomPropertyRow
            Dim rowArtifactCustomPropertyRow As ArtifactCustomPropertyRow = CType(Me.NewRow,ArtifactCustomPropertyRow)
            Dim columnValuesArray() As Object = New Object() {ArtifactId, ArtifactTypeId, ProjectId, Text01, Text02, Text03, Text04, Text05, Text06, Text07, Text08, Text09, Text10, List01, List02, List03, List04, List05, List06, List07, List08, List09, List10}
            rowArtifactCustomPropertyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArtifactCustomPropertyRow)
            Return rowArtifactCustomPropertyRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByArtifactIdArtifactTypeId(ByVal ArtifactId As Integer, ByVal ArtifactTypeId As Integer) As ArtifactCustomPropertyRow
            Return CType(Me.Rows.Find(New Object() {ArtifactId, ArtifactTypeId}),ArtifactCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArtifactCustomPropertyDataTable = CType(MyBase.Clone,ArtifactCustomPropertyDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArtifactCustomPropertyDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnArtifactId = MyBase.Columns("ArtifactId")
            Me.columnArtifactTypeId = MyBase.Columns("ArtifactTypeId")
            Me.columnProjectId = MyBase.Columns("ProjectId")
            Me.columnText01 = MyBase.Columns("Text01")
            Me.columnText02 = MyBase.Columns("Text02")
            Me.columnText03 = MyBase.Columns("Text03")
            Me.columnText04 = MyBase.Columns("Text04")
            Me.columnText05 = MyBase.Columns("Text05")
            Me.columnText06 = MyBase.Columns("Text06")
            Me.columnText07 = MyBase.Columns("Text07")
            Me.columnText08 = MyBase.Columns("Text08")
            Me.columnText09 = MyBase.Columns("Text09")
            Me.columnText10 = MyBase.Columns("Text10")
            Me.columnList01 = MyBase.Columns("List01")
            Me.columnList02 = MyBase.Columns("List02")
            Me.columnList03 = MyBase.Columns("List03")
            Me.columnList04 = MyBase.Columns("List04")
            Me.columnList05 = MyBase.Columns("List05")
            Me.columnList06 = MyBase.Columns("List06")
            Me.columnList07 = MyBase.Columns("List07")
            Me.columnList08 = MyBase.Columns("List08")
            Me.columnList09 = MyBase.Columns("List09")
            Me.columnList10 = MyBase.Columns("List10")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnArtifactId = New Global.System.Data.DataColumn("ArtifactId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtifactId)
            Me.columnArtifactTypeId = New Global.System.Data.DataColumn("ArtifactTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtifactTypeId)
            Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnText01 = New Global.System.Data.DataColumn("Text01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText01)
            Me.columnText02 = New Global.System.Data.DataColumn("Text02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText02)
            Me.columnText03 = New Global.System.Data.DataColumn("Text03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText03)
            Me.columnText04 = New Global.System.Data.DataColumn("Text04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText04)
            Me.columnText05 = New Global.System.Data.DataColumn("Text05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText05)
            Me.columnText06 = New Global.System.Data.DataColumn("Text06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText06)
            Me.columnText07 = New Global.System.Data.DataColumn("Text07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText07)
            Me.columnText08 = New Global.System.Data.DataColumn("Text08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText08)
            Me.columnText09 = New Global.System.Data.DataColumn("Text09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText09)
            Me.columnText10 = New Global.System.Data.DataColumn("Text10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText10)
            Me.columnList01 = New Global.System.Data.DataColumn("List01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList01)
            Me.columnList02 = New Global.System.Data.DataColumn("List02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList02)
            Me.columnList03 = New Global.System.Data.DataColumn("List03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList03)
            Me.columnList04 = New Global.System.Data.DataColumn("List04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList04)
            Me.columnList05 = New Global.System.Data.DataColumn("List05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList05)
            Me.columnList06 = New Global.System.Data.DataColumn("List06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList06)
            Me.columnList07 = New Global.System.Data.DataColumn("List07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList07)
            Me.columnList08 = New Global.System.Data.DataColumn("List08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList08)
            Me.columnList09 = New Global.System.Data.DataColumn("List09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList09)
            Me.columnList10 = New Global.System.Data.DataColumn("List10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkArtifactCustomProperty", New Global.System.Data.DataColumn() {Me.columnArtifactId, Me.columnArtifactTypeId}, true))
            Me.columnArtifactId.AllowDBNull = false
            Me.columnArtifactTypeId.AllowDBNull = false
            Me.columnProjectId.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArtifactCustomPropertyRow() As ArtifactCustomPropertyRow
            Return CType(Me.NewRow,ArtifactCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArtifactCustomPropertyRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArtifactCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArtifactCustomPropertyRowChangedEvent) Is Nothing) Then
                RaiseEvent ArtifactCustomPropertyRowChanged(Me, New ArtifactCustomPropertyRowChangeEvent(CType(e.Row,ArtifactCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArtifactCustomPropertyRowChangingEvent) Is Nothing) Then
                RaiseEvent ArtifactCustomPropertyRowChanging(Me, New ArtifactCustomPropertyRowChangeEvent(CType(e.Row,ArtifactCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArtifactCustomPropertyRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArtifactCustomPropertyRowDeleted(Me, New ArtifactCustomPropertyRowChangeEvent(CType(e.Row,ArtifactCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArtifactCustomPropertyRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArtifactCustomPropertyRowDeleting(Me, New ArtifactCustomPropertyRowChangeEvent(CType(e.Row,ArtifactCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArtifactCustomPropertyRow(ByVal row As ArtifactCustomPropertyRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomPropertyData = New CustomPropertyData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ArtifactCustomPropertyDataTable"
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
    Public Class CustomPropertyListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCustomPropertyListId As Global.System.Data.DataColumn

        Private columnProjectId As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnActiveYn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomPropertyList"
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
        Public ReadOnly Property CustomPropertyListIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyListId
            End Get
        End Property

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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomPropertyListRow
            Get
                Return CType(Me.Rows(index),CustomPropertyListRow)
            End Get
        End Property

        Public Event CustomPropertyListRowChanging As CustomPropertyListRowChangeEventHandler

        Public Event CustomPropertyListRowChanged As CustomPropertyListRowChangeEventHandler

        Public Event CustomPropertyListRowDeleting As CustomPropertyListRowChangeEventHandler

        Public Event CustomPropertyListRowDeleted As CustomPropertyListRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomPropertyListRow(ByVal row As CustomPropertyListRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomPropertyListRow(ByVal ProjectId As Integer, ByVal Name As String, ByVal ActiveYn As String) As CustomPropertyListRow
            Dim rowCustomPropertyListRow As CustomPropertyListRow = CType(Me.NewRow,CustomPropertyListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, Name, ActiveYn}
            rowCustomPropertyListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomPropertyListRow)
            Return rowCustomPropertyListRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustomPropertyListId(ByVal CustomPropertyListId As Integer) As CustomPropertyListRow
            Return CType(Me.Rows.Find(New Object() {CustomPropertyListId}),CustomPropertyListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomPropertyListDataTable = CType(MyBase.Clone,CustomPropertyListDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomPropertyListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCustomPropertyListId = MyBase.Columns("CustomPropertyListId")
            Me.columnProjectId = MyBase.Columns("ProjectId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnActiveYn = MyBase.Columns("ActiveYn")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomPropertyListId = New Global.System.Data.DataColumn("CustomPropertyListId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyListId)
            Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnActiveYn = New Global.System.Data.DataColumn("ActiveYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveYn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkCustomPropertyList", New Global.System.Data.DataColumn() {Me.columnCustomPropertyListId}, true))
            Me.columnCustomPropertyListId.AutoIncrement = true
            Me.columnCustomPropertyListId.AutoIncrementSeed = -1
            Me.columnCustomPropertyListId.AutoIncrementStep = -1
            Me.columnCustomPropertyListId.AllowDBNull = false
            Me.columnCustomPropertyListId.ReadOnly = true
            Me.columnCustomPropertyListId.Unique = true
            Me.columnProjectId.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnActiveYn.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomPropertyListRow() As CustomPropertyListRow
            Return CType(Me.NewRow,CustomPropertyListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomPropertyListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomPropertyListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomPropertyListRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomPropertyListRowChanged(Me, New CustomPropertyListRowChangeEvent(CType(e.Row,CustomPropertyListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomPropertyListRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomPropertyListRowChanging(Me, New CustomPropertyListRowChangeEvent(CType(e.Row,CustomPropertyListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomPropertyListRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomPropertyListRowDeleted(Me, New CustomPropertyListRowChangeEvent(CType(e.Row,CustomPropertyListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomPropertyListRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomPropertyListRowDeleting(Me, New CustomPropertyListRowChangeEvent(CType(e.Row,CustomPropertyListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomPropertyListRow(ByVal row As CustomPropertyListRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomPropertyData = New CustomPropertyData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomPropertyListDataTable"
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
    Public Class ProjectCustomPropertyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCustomPropertyId As Global.System.Data.DataColumn

        Private columnProjectId As Global.System.Data.DataColumn

        Private columnArtifactTypeId As Global.System.Data.DataColumn

        Private column_Alias As Global.System.Data.DataColumn

        Private columnCustomPropertyListId As Global.System.Data.DataColumn

        Private columnCustomPropertyName As Global.System.Data.DataColumn

        Private columnCustomPropertyTypeId As Global.System.Data.DataColumn

        Private columnCustomPropertyTypeName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectCustomProperty"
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
        Public ReadOnly Property CustomPropertyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyId
            End Get
        End Property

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
        Public ReadOnly Property _AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Alias
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomPropertyListIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyListId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomPropertyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomPropertyTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyTypeId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomPropertyTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyTypeName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectCustomPropertyRow
            Get
                Return CType(Me.Rows(index),ProjectCustomPropertyRow)
            End Get
        End Property

        Public Event ProjectCustomPropertyRowChanging As ProjectCustomPropertyRowChangeEventHandler

        Public Event ProjectCustomPropertyRowChanged As ProjectCustomPropertyRowChangeEventHandler

        Public Event ProjectCustomPropertyRowDeleting As ProjectCustomPropertyRowChangeEventHandler

        Public Event ProjectCustomPropertyRowDeleted As ProjectCustomPropertyRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectCustomPropertyRow(ByVal row As ProjectCustomPropertyRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectCustomPropertyRow(ByVal CustomPropertyId As Integer, ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer, ByVal _Alias As String, ByVal CustomPropertyListId As Integer, ByVal CustomPropertyName As String, ByVal CustomPropertyTypeId As Integer, ByVal CustomPropertyTypeName As String) As ProjectCustomPropertyRow
            Dim rowProjectCustomPropertyRow As ProjectCustomPropertyRow = CType(Me.NewRow,ProjectCustomPropertyRow)
            Dim columnValuesArray() As Object = New Object() {CustomPropertyId, ProjectId, ArtifactTypeId, _Alias, CustomPropertyListId, CustomPropertyName, CustomPropertyTypeId, CustomPropertyTypeName}
            rowProjectCustomPropertyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectCustomPropertyRow)
            Return rowProjectCustomPropertyRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustomPropertyIdProjectIdArtifactTypeId(ByVal CustomPropertyId As Integer, ByVal ProjectId As Integer, ByVal ArtifactTypeId As Integer) As ProjectCustomPropertyRow
            Return CType(Me.Rows.Find(New Object() {CustomPropertyId, ProjectId, ArtifactTypeId}),ProjectCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectCustomPropertyDataTable = CType(MyBase.Clone,ProjectCustomPropertyDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectCustomPropertyDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCustomPropertyId = MyBase.Columns("CustomPropertyId")
            Me.columnProjectId = MyBase.Columns("ProjectId")
            Me.columnArtifactTypeId = MyBase.Columns("ArtifactTypeId")
            Me.column_Alias = MyBase.Columns("Alias")
            Me.columnCustomPropertyListId = MyBase.Columns("CustomPropertyListId")
            Me.columnCustomPropertyName = MyBase.Columns("CustomPropertyName")
            Me.columnCustomPropertyTypeId = MyBase.Columns("CustomPropertyTypeId")
            Me.columnCustomPropertyTypeName = MyBase.Columns("CustomPropertyTypeName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomPropertyId = New Global.System.Data.DataColumn("CustomPropertyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyId)
            Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnArtifactTypeId = New Global.System.Data.DataColumn("ArtifactTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtifactTypeId)
            Me.column_Alias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Alias)
            Me.columnCustomPropertyListId = New Global.System.Data.DataColumn("CustomPropertyListId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyListId)
            Me.columnCustomPropertyName = New Global.System.Data.DataColumn("CustomPropertyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyName)
            Me.columnCustomPropertyTypeId = New Global.System.Data.DataColumn("CustomPropertyTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyTypeId)
            Me.columnCustomPropertyTypeName = New Global.System.Data.DataColumn("CustomPropertyTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyTypeName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkProjectCustomProperty", New Global.System.Data.DataColumn() {Me.columnCustomPropertyId, Me.columnProjectId, Me.columnArtifactTypeId}, true))
            Me.columnCustomPropertyId.AllowDBNull = false
            Me.columnProjectId.AllowDBNull = false
            Me.columnArtifactTypeId.AllowDBNull = false
            Me.column_Alias.AllowDBNull = false
            Me.columnCustomPropertyName.ReadOnly = true
            Me.columnCustomPropertyTypeId.ReadOnly = true
            Me.columnCustomPropertyTypeName.ReadOnly = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectCustomPropertyRow() As ProjectCustomPropertyRow
            Return CType(Me.NewRow,ProjectCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectCustomPropertyRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectCustomPropertyRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectCustomPropertyRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectCustomPropertyRowChanged(Me, New ProjectCustomPropertyRowChangeEvent(CType(e.Row,ProjectCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectCustomPropertyRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectCustomPropertyRowChanging(Me, New ProjectCustomPropertyRowChangeEvent(CType(e.Row,ProjectCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectCustomPropertyRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectCustomPropertyRowDeleted(Me, New ProjectCustomPropertyRowChangeEvent(CType(e.Row,ProjectCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectCustomPropertyRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectCustomPropertyRowDeleting(Me, New ProjectCustomPropertyRowChangeEvent(CType(e.Row,ProjectCustomPropertyRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectCustomPropertyRow(ByVal row As ProjectCustomPropertyRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomPropertyData = New CustomPropertyData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectCustomPropertyDataTable"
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
    Public Class CustomPropertyValueDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnCustomPropertyValueId As Global.System.Data.DataColumn

        Private columnCustomPropertyListId As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnActiveYn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustomPropertyValue"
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
        Public ReadOnly Property CustomPropertyValueIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyValueId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomPropertyListIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomPropertyListId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomPropertyValueRow
            Get
                Return CType(Me.Rows(index),CustomPropertyValueRow)
            End Get
        End Property

        Public Event CustomPropertyValueRowChanging As CustomPropertyValueRowChangeEventHandler

        Public Event CustomPropertyValueRowChanged As CustomPropertyValueRowChangeEventHandler

        Public Event CustomPropertyValueRowDeleting As CustomPropertyValueRowChangeEventHandler

        Public Event CustomPropertyValueRowDeleted As CustomPropertyValueRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomPropertyValueRow(ByVal row As CustomPropertyValueRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomPropertyValueRow(ByVal parentCustomPropertyListRowByfkCustomPropertyListCustomPropertyValue As CustomPropertyListRow, ByVal Name As String, ByVal ActiveYn As String) As CustomPropertyValueRow
            Dim rowCustomPropertyValueRow As CustomPropertyValueRow = CType(Me.NewRow,CustomPropertyValueRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Name, ActiveYn}
            If (Not (parentCustomPropertyListRowByfkCustomPropertyListCustomPropertyValue) Is Nothing) Then
                columnValuesArray(1) = parentCustomPropertyListRowByfkCustomPropertyListCustomPropertyValue(0)
            End If
            rowCustomPropertyValueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomPropertyValueRow)
            Return rowCustomPropertyValueRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCustomPropertyValueId(ByVal CustomPropertyValueId As Integer) As CustomPropertyValueRow
            Return CType(Me.Rows.Find(New Object() {CustomPropertyValueId}),CustomPropertyValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomPropertyValueDataTable = CType(MyBase.Clone,CustomPropertyValueDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomPropertyValueDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCustomPropertyValueId = MyBase.Columns("CustomPropertyValueId")
            Me.columnCustomPropertyListId = MyBase.Columns("CustomPropertyListId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnActiveYn = MyBase.Columns("ActiveYn")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomPropertyValueId = New Global.System.Data.DataColumn("CustomPropertyValueId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyValueId)
            Me.columnCustomPropertyListId = New Global.System.Data.DataColumn("CustomPropertyListId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomPropertyListId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnActiveYn = New Global.System.Data.DataColumn("ActiveYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveYn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkCustomPropertyValue", New Global.System.Data.DataColumn() {Me.columnCustomPropertyValueId}, true))
            Me.columnCustomPropertyValueId.AutoIncrement = true
            Me.columnCustomPropertyValueId.AutoIncrementSeed = -1
            Me.columnCustomPropertyValueId.AutoIncrementStep = -1
            Me.columnCustomPropertyValueId.AllowDBNull = false
            Me.columnCustomPropertyValueId.ReadOnly = true
            Me.columnCustomPropertyValueId.Unique = true
            Me.columnCustomPropertyListId.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnActiveYn.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomPropertyValueRow() As CustomPropertyValueRow
            Return CType(Me.NewRow,CustomPropertyValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomPropertyValueRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomPropertyValueRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomPropertyValueRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomPropertyValueRowChanged(Me, New CustomPropertyValueRowChangeEvent(CType(e.Row,CustomPropertyValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomPropertyValueRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomPropertyValueRowChanging(Me, New CustomPropertyValueRowChangeEvent(CType(e.Row,CustomPropertyValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomPropertyValueRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomPropertyValueRowDeleted(Me, New CustomPropertyValueRowChangeEvent(CType(e.Row,CustomPropertyValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomPropertyValueRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomPropertyValueRowDeleting(Me, New CustomPropertyValueRowChangeEvent(CType(e.Row,CustomPropertyValueRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomPropertyValueRow(ByVal row As CustomPropertyValueRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomPropertyData = New CustomPropertyData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomPropertyValueDataTable"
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
    Public Class ArtifactCustomPropertyRow
        Inherits Global.System.Data.DataRow

        Private tableArtifactCustomProperty As ArtifactCustomPropertyDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArtifactCustomProperty = CType(Me.Table,ArtifactCustomPropertyDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtifactId() As Integer
            Get
                Return CType(Me(Me.tableArtifactCustomProperty.ArtifactIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.ArtifactIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtifactTypeId() As Integer
            Get
                Return CType(Me(Me.tableArtifactCustomProperty.ArtifactTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.ArtifactTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return CType(Me(Me.tableArtifactCustomProperty.ProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.ProjectIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text01() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text01 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text02() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text02 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text03() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text03 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text04() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text04 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text05() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text05 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text06() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text06 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text07() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text07 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text08() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text08 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text09() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text09 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text10() As String
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.Text10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text10 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.Text10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List01 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List02 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List03 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List04 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List05 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List06 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List07 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List08 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List09 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArtifactCustomProperty.List10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List10 in Tabelle ArtifactCustomProperty ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArtifactCustomProperty.List10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText01Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText01Null()
            Me(Me.tableArtifactCustomProperty.Text01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText02Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText02Null()
            Me(Me.tableArtifactCustomProperty.Text02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText03Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText03Null()
            Me(Me.tableArtifactCustomProperty.Text03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText04Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText04Null()
            Me(Me.tableArtifactCustomProperty.Text04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText05Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText05Null()
            Me(Me.tableArtifactCustomProperty.Text05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText06Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText06Null()
            Me(Me.tableArtifactCustomProperty.Text06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText07Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText07Null()
            Me(Me.tableArtifactCustomProperty.Text07Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText08Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText08Null()
            Me(Me.tableArtifactCustomProperty.Text08Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText09Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText09Null()
            Me(Me.tableArtifactCustomProperty.Text09Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText10Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.Text10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText10Null()
            Me(Me.tableArtifactCustomProperty.Text10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList01Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList01Null()
            Me(Me.tableArtifactCustomProperty.List01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList02Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList02Null()
            Me(Me.tableArtifactCustomProperty.List02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList03Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList03Null()
            Me(Me.tableArtifactCustomProperty.List03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList04Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList04Null()
            Me(Me.tableArtifactCustomProperty.List04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList05Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList05Null()
            Me(Me.tableArtifactCustomProperty.List05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList06Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList06Null()
            Me(Me.tableArtifactCustomProperty.List06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList07Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList07Null()
            Me(Me.tableArtifactCustomProperty.List07Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList08Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList08Null()
            Me(Me.tableArtifactCustomProperty.List08Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList09Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList09Null()
            Me(Me.tableArtifactCustomProperty.List09Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList10Null() As Boolean
            Return Me.IsNull(Me.tableArtifactCustomProperty.List10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList10Null()
            Me(Me.tableArtifactCustomProperty.List10Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomPropertyListRow
        Inherits Global.System.Data.DataRow

        Private tableCustomPropertyList As CustomPropertyListDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomPropertyList = CType(Me.Table,CustomPropertyListDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyListId() As Integer
            Get
                Return CType(Me(Me.tableCustomPropertyList.CustomPropertyListIdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomPropertyList.CustomPropertyListIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return CType(Me(Me.tableCustomPropertyList.ProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomPropertyList.ProjectIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCustomPropertyList.NameColumn),String)
            End Get
            Set
                Me(Me.tableCustomPropertyList.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActiveYn() As String
            Get
                Return CType(Me(Me.tableCustomPropertyList.ActiveYnColumn),String)
            End Get
            Set
                Me(Me.tableCustomPropertyList.ActiveYnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCustomPropertyValueRows() As CustomPropertyValueRow()
            If (Me.Table.ChildRelations("fkCustomPropertyListCustomPropertyValue") Is Nothing) Then
                Return New CustomPropertyValueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkCustomPropertyListCustomPropertyValue")),CustomPropertyValueRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectCustomPropertyRow
        Inherits Global.System.Data.DataRow

        Private tableProjectCustomProperty As ProjectCustomPropertyDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectCustomProperty = CType(Me.Table,ProjectCustomPropertyDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyId() As Integer
            Get
                Return CType(Me(Me.tableProjectCustomProperty.CustomPropertyIdColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectCustomProperty.CustomPropertyIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return CType(Me(Me.tableProjectCustomProperty.ProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectCustomProperty.ProjectIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtifactTypeId() As Integer
            Get
                Return CType(Me(Me.tableProjectCustomProperty.ArtifactTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectCustomProperty.ArtifactTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Return CType(Me(Me.tableProjectCustomProperty._AliasColumn),String)
            End Get
            Set
                Me(Me.tableProjectCustomProperty._AliasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyListId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomProperty.CustomPropertyListIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomPropertyListId in Tabelle ProjectCustomProperty is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomProperty.CustomPropertyListIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomProperty.CustomPropertyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomPropertyName in Tabelle ProjectCustomProperty is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomProperty.CustomPropertyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyTypeId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomProperty.CustomPropertyTypeIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomPropertyTypeId in Tabelle ProjectCustomProperty i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomProperty.CustomPropertyTypeIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectCustomProperty.CustomPropertyTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomPropertyTypeName in Tabelle ProjectCustomProperty"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectCustomProperty.CustomPropertyTypeNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomPropertyListIdNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomProperty.CustomPropertyListIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomPropertyListIdNull()
            Me(Me.tableProjectCustomProperty.CustomPropertyListIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomPropertyNameNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomProperty.CustomPropertyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomPropertyNameNull()
            Me(Me.tableProjectCustomProperty.CustomPropertyNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomPropertyTypeIdNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomProperty.CustomPropertyTypeIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomPropertyTypeIdNull()
            Me(Me.tableProjectCustomProperty.CustomPropertyTypeIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomPropertyTypeNameNull() As Boolean
            Return Me.IsNull(Me.tableProjectCustomProperty.CustomPropertyTypeNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomPropertyTypeNameNull()
            Me(Me.tableProjectCustomProperty.CustomPropertyTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomPropertyValueRow
        Inherits Global.System.Data.DataRow

        Private tableCustomPropertyValue As CustomPropertyValueDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomPropertyValue = CType(Me.Table,CustomPropertyValueDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyValueId() As Integer
            Get
                Return CType(Me(Me.tableCustomPropertyValue.CustomPropertyValueIdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomPropertyValue.CustomPropertyValueIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyListId() As Integer
            Get
                Return CType(Me(Me.tableCustomPropertyValue.CustomPropertyListIdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomPropertyValue.CustomPropertyListIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCustomPropertyValue.NameColumn),String)
            End Get
            Set
                Me(Me.tableCustomPropertyValue.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActiveYn() As String
            Get
                Return CType(Me(Me.tableCustomPropertyValue.ActiveYnColumn),String)
            End Get
            Set
                Me(Me.tableCustomPropertyValue.ActiveYnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomPropertyListRow() As CustomPropertyListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkCustomPropertyListCustomPropertyValue")),CustomPropertyListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkCustomPropertyListCustomPropertyValue"))
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArtifactCustomPropertyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ArtifactCustomPropertyRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ArtifactCustomPropertyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ArtifactCustomPropertyRow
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
    Public Class CustomPropertyListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CustomPropertyListRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomPropertyListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomPropertyListRow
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
    Public Class ProjectCustomPropertyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProjectCustomPropertyRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProjectCustomPropertyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProjectCustomPropertyRow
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
    Public Class CustomPropertyValueRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CustomPropertyValueRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomPropertyValueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomPropertyValueRow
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
