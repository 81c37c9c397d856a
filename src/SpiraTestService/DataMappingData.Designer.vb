Namespace SpiraTestService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("DataMappingData"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class DataMappingData
        Inherits System.Data.DataSet
        
        Private tableDataMappingEntry As DataMappingEntryDataTable
        
        Private tableDataMappingCollection As DataMappingCollectionDataTable
        
        Private relationfkDataMappingCollectionDataMappingEntry As System.Data.DataRelation
        
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("DataMappingEntry")) Is Nothing) Then
                    MyBase.Tables.Add(New DataMappingEntryDataTable(ds.Tables("DataMappingEntry")))
                End If
                If (Not (ds.Tables("DataMappingCollection")) Is Nothing) Then
                    MyBase.Tables.Add(New DataMappingCollectionDataTable(ds.Tables("DataMappingCollection")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property DataMappingEntry() As DataMappingEntryDataTable
            Get
                Return Me.tableDataMappingEntry
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property DataMappingCollection() As DataMappingCollectionDataTable
            Get
                Return Me.tableDataMappingCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As DataMappingData = CType(MyBase.Clone,DataMappingData)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("DataMappingEntry")) Is Nothing) Then
                    MyBase.Tables.Add(New DataMappingEntryDataTable(ds.Tables("DataMappingEntry")))
                End If
                If (Not (ds.Tables("DataMappingCollection")) Is Nothing) Then
                    MyBase.Tables.Add(New DataMappingCollectionDataTable(ds.Tables("DataMappingCollection")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableDataMappingEntry = CType(MyBase.Tables("DataMappingEntry"),DataMappingEntryDataTable)
            If (initTable = true) Then
                If (Not (Me.tableDataMappingEntry) Is Nothing) Then
                    Me.tableDataMappingEntry.InitVars
                End If
            End If
            Me.tableDataMappingCollection = CType(MyBase.Tables("DataMappingCollection"),DataMappingCollectionDataTable)
            If (initTable = true) Then
                If (Not (Me.tableDataMappingCollection) Is Nothing) Then
                    Me.tableDataMappingCollection.InitVars
                End If
            End If
            Me.relationfkDataMappingCollectionDataMappingEntry = Me.Relations("fkDataMappingCollectionDataMappingEntry")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "DataMappingData"
            Me.Prefix = ""
            Me.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/DataMappingDataSet.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableDataMappingEntry = New DataMappingEntryDataTable()
            MyBase.Tables.Add(Me.tableDataMappingEntry)
            Me.tableDataMappingCollection = New DataMappingCollectionDataTable()
            MyBase.Tables.Add(Me.tableDataMappingCollection)
            Dim fkc As System.Data.ForeignKeyConstraint
            fkc = New System.Data.ForeignKeyConstraint("fkDataMappingCollectionDataMappingEntry", New System.Data.DataColumn() {Me.tableDataMappingCollection.DataMappingCollectionIdColumn}, New System.Data.DataColumn() {Me.tableDataMappingEntry.DataMappingCollectionIdColumn})
            Me.tableDataMappingEntry.Constraints.Add(fkc)
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            fkc.DeleteRule = System.Data.Rule.Cascade
            fkc.UpdateRule = System.Data.Rule.Cascade
            Me.relationfkDataMappingCollectionDataMappingEntry = New System.Data.DataRelation("fkDataMappingCollectionDataMappingEntry", New System.Data.DataColumn() {Me.tableDataMappingCollection.DataMappingCollectionIdColumn}, New System.Data.DataColumn() {Me.tableDataMappingEntry.DataMappingCollectionIdColumn}, false)
            Me.Relations.Add(Me.relationfkDataMappingCollectionDataMappingEntry)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeDataMappingEntry() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeDataMappingCollection() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As DataMappingData = New DataMappingData()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
        
        Public Delegate Sub DataMappingEntryRowChangeEventHandler(ByVal sender As Object, ByVal e As DataMappingEntryRowChangeEvent)
        
        Public Delegate Sub DataMappingCollectionRowChangeEventHandler(ByVal sender As Object, ByVal e As DataMappingCollectionRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class DataMappingEntryDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            Private columnDataMappingEntryId As System.Data.DataColumn
            
            Private columnDataMappingCollectionId As System.Data.DataColumn
            
            Private columnInternalKey As System.Data.DataColumn
            
            Private columnExternalKey As System.Data.DataColumn
            
            Private columnDataMappingCollectionName As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "DataMappingEntry"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DataMappingEntryIdColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDataMappingEntryId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DataMappingCollectionIdColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDataMappingCollectionId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property InternalKeyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInternalKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ExternalKeyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExternalKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DataMappingCollectionNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDataMappingCollectionName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As DataMappingEntryRow
                Get
                    Return CType(Me.Rows(index),DataMappingEntryRow)
                End Get
            End Property
            
            Public Event DataMappingEntryRowChanging As DataMappingEntryRowChangeEventHandler
            
            Public Event DataMappingEntryRowChanged As DataMappingEntryRowChangeEventHandler
            
            Public Event DataMappingEntryRowDeleting As DataMappingEntryRowChangeEventHandler
            
            Public Event DataMappingEntryRowDeleted As DataMappingEntryRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddDataMappingEntryRow(ByVal row As DataMappingEntryRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddDataMappingEntryRow(ByVal parentDataMappingCollectionRowByfkDataMappingCollectionDataMappingEntry As DataMappingCollectionRow, ByVal InternalKey As String, ByVal ExternalKey As String, ByVal DataMappingCollectionName As String) As DataMappingEntryRow
                Dim rowDataMappingEntryRow As DataMappingEntryRow = CType(Me.NewRow,DataMappingEntryRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, InternalKey, ExternalKey, DataMappingCollectionName}
                If (Not (parentDataMappingCollectionRowByfkDataMappingCollectionDataMappingEntry) Is Nothing) Then
                    columnValuesArray(1) = parentDataMappingCollectionRowByfkDataMappingCollectionDataMappingEntry(0)
                End If
                rowDataMappingEntryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowDataMappingEntryRow)
                Return rowDataMappingEntryRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByDataMappingEntryId(ByVal DataMappingEntryId As Integer) As DataMappingEntryRow
                Return CType(Me.Rows.Find(New Object() {DataMappingEntryId}),DataMappingEntryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As DataMappingEntryDataTable = CType(MyBase.Clone,DataMappingEntryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New DataMappingEntryDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnDataMappingEntryId = MyBase.Columns("DataMappingEntryId")
                Me.columnDataMappingCollectionId = MyBase.Columns("DataMappingCollectionId")
                Me.columnInternalKey = MyBase.Columns("InternalKey")
                Me.columnExternalKey = MyBase.Columns("ExternalKey")
                Me.columnDataMappingCollectionName = MyBase.Columns("DataMappingCollectionName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnDataMappingEntryId = New System.Data.DataColumn("DataMappingEntryId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataMappingEntryId)
                Me.columnDataMappingCollectionId = New System.Data.DataColumn("DataMappingCollectionId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataMappingCollectionId)
                Me.columnInternalKey = New System.Data.DataColumn("InternalKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalKey)
                Me.columnExternalKey = New System.Data.DataColumn("ExternalKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExternalKey)
                Me.columnDataMappingCollectionName = New System.Data.DataColumn("DataMappingCollectionName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataMappingCollectionName)
                Me.Constraints.Add(New System.Data.UniqueConstraint("pkDataMappingEntry", New System.Data.DataColumn() {Me.columnDataMappingEntryId}, true))
                Me.Constraints.Add(New System.Data.UniqueConstraint("ukDataMappingEntryInternalKey", New System.Data.DataColumn() {Me.columnDataMappingCollectionId, Me.columnInternalKey}, false))
                Me.Constraints.Add(New System.Data.UniqueConstraint("ukDataMappingEntryExternalKey", New System.Data.DataColumn() {Me.columnDataMappingCollectionId, Me.columnExternalKey}, false))
                Me.columnDataMappingEntryId.AutoIncrement = true
                Me.columnDataMappingEntryId.AutoIncrementSeed = -1
                Me.columnDataMappingEntryId.AutoIncrementStep = -1
                Me.columnDataMappingEntryId.AllowDBNull = false
                Me.columnDataMappingEntryId.ReadOnly = true
                Me.columnDataMappingEntryId.Unique = true
                Me.columnDataMappingCollectionId.AllowDBNull = false
                Me.columnInternalKey.AllowDBNull = false
                Me.columnExternalKey.AllowDBNull = false
                Me.columnDataMappingCollectionName.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewDataMappingEntryRow() As DataMappingEntryRow
                Return CType(Me.NewRow,DataMappingEntryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New DataMappingEntryRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(DataMappingEntryRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.DataMappingEntryRowChangedEvent) Is Nothing) Then
                    RaiseEvent DataMappingEntryRowChanged(Me, New DataMappingEntryRowChangeEvent(CType(e.Row,DataMappingEntryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.DataMappingEntryRowChangingEvent) Is Nothing) Then
                    RaiseEvent DataMappingEntryRowChanging(Me, New DataMappingEntryRowChangeEvent(CType(e.Row,DataMappingEntryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.DataMappingEntryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent DataMappingEntryRowDeleted(Me, New DataMappingEntryRowChangeEvent(CType(e.Row,DataMappingEntryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.DataMappingEntryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent DataMappingEntryRowDeleting(Me, New DataMappingEntryRowChangeEvent(CType(e.Row,DataMappingEntryRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveDataMappingEntryRow(ByVal row As DataMappingEntryRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DataMappingData = New DataMappingData()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "DataMappingEntryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class DataMappingCollectionDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            Private columnDataMappingCollectionId As System.Data.DataColumn
            
            Private columnName As System.Data.DataColumn
            
            Private columnActiveYn As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "DataMappingCollection"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DataMappingCollectionIdColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDataMappingCollectionId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As DataMappingCollectionRow
                Get
                    Return CType(Me.Rows(index),DataMappingCollectionRow)
                End Get
            End Property
            
            Public Event DataMappingCollectionRowChanging As DataMappingCollectionRowChangeEventHandler
            
            Public Event DataMappingCollectionRowChanged As DataMappingCollectionRowChangeEventHandler
            
            Public Event DataMappingCollectionRowDeleting As DataMappingCollectionRowChangeEventHandler
            
            Public Event DataMappingCollectionRowDeleted As DataMappingCollectionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddDataMappingCollectionRow(ByVal row As DataMappingCollectionRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddDataMappingCollectionRow(ByVal Name As String, ByVal ActiveYn As String) As DataMappingCollectionRow
                Dim rowDataMappingCollectionRow As DataMappingCollectionRow = CType(Me.NewRow,DataMappingCollectionRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Name, ActiveYn}
                rowDataMappingCollectionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowDataMappingCollectionRow)
                Return rowDataMappingCollectionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByDataMappingCollectionId(ByVal DataMappingCollectionId As Integer) As DataMappingCollectionRow
                Return CType(Me.Rows.Find(New Object() {DataMappingCollectionId}),DataMappingCollectionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As DataMappingCollectionDataTable = CType(MyBase.Clone,DataMappingCollectionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New DataMappingCollectionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnDataMappingCollectionId = MyBase.Columns("DataMappingCollectionId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnDataMappingCollectionId = New System.Data.DataColumn("DataMappingCollectionId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataMappingCollectionId)
                Me.columnName = New System.Data.DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnActiveYn = New System.Data.DataColumn("ActiveYn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveYn)
                Me.Constraints.Add(New System.Data.UniqueConstraint("pkDataMappingCollection", New System.Data.DataColumn() {Me.columnDataMappingCollectionId}, true))
                Me.columnDataMappingCollectionId.AutoIncrement = true
                Me.columnDataMappingCollectionId.AutoIncrementSeed = -1
                Me.columnDataMappingCollectionId.AutoIncrementStep = -1
                Me.columnDataMappingCollectionId.AllowDBNull = false
                Me.columnDataMappingCollectionId.ReadOnly = true
                Me.columnDataMappingCollectionId.Unique = true
                Me.columnName.AllowDBNull = false
                Me.columnActiveYn.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewDataMappingCollectionRow() As DataMappingCollectionRow
                Return CType(Me.NewRow,DataMappingCollectionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New DataMappingCollectionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(DataMappingCollectionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.DataMappingCollectionRowChangedEvent) Is Nothing) Then
                    RaiseEvent DataMappingCollectionRowChanged(Me, New DataMappingCollectionRowChangeEvent(CType(e.Row,DataMappingCollectionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.DataMappingCollectionRowChangingEvent) Is Nothing) Then
                    RaiseEvent DataMappingCollectionRowChanging(Me, New DataMappingCollectionRowChangeEvent(CType(e.Row,DataMappingCollectionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.DataMappingCollectionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent DataMappingCollectionRowDeleted(Me, New DataMappingCollectionRowChangeEvent(CType(e.Row,DataMappingCollectionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.DataMappingCollectionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent DataMappingCollectionRowDeleting(Me, New DataMappingCollectionRowChangeEvent(CType(e.Row,DataMappingCollectionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveDataMappingCollectionRow(ByVal row As DataMappingCollectionRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DataMappingData = New DataMappingData()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "DataMappingCollectionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DataMappingEntryRow
            Inherits System.Data.DataRow
            
            Private tableDataMappingEntry As DataMappingEntryDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDataMappingEntry = CType(Me.Table,DataMappingEntryDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DataMappingEntryId() As Integer
                Get
                    Return CType(Me(Me.tableDataMappingEntry.DataMappingEntryIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableDataMappingEntry.DataMappingEntryIdColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DataMappingCollectionId() As Integer
                Get
                    Return CType(Me(Me.tableDataMappingEntry.DataMappingCollectionIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableDataMappingEntry.DataMappingCollectionIdColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property InternalKey() As String
                Get
                    Return CType(Me(Me.tableDataMappingEntry.InternalKeyColumn),String)
                End Get
                Set
                    Me(Me.tableDataMappingEntry.InternalKeyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ExternalKey() As String
                Get
                    Return CType(Me(Me.tableDataMappingEntry.ExternalKeyColumn),String)
                End Get
                Set
                    Me(Me.tableDataMappingEntry.ExternalKeyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DataMappingCollectionName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDataMappingEntry.DataMappingCollectionNameColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("Der Wert für Spalte DataMappingCollectionName in Tabelle DataMappingEntry ist "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDataMappingEntry.DataMappingCollectionNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DataMappingCollectionRow() As DataMappingCollectionRow
                Get
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkDataMappingCollectionDataMappingEntry")),DataMappingCollectionRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkDataMappingCollectionDataMappingEntry"))
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDataMappingCollectionNameNull() As Boolean
                Return Me.IsNull(Me.tableDataMappingEntry.DataMappingCollectionNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDataMappingCollectionNameNull()
                Me(Me.tableDataMappingEntry.DataMappingCollectionNameColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DataMappingCollectionRow
            Inherits System.Data.DataRow
            
            Private tableDataMappingCollection As DataMappingCollectionDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDataMappingCollection = CType(Me.Table,DataMappingCollectionDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DataMappingCollectionId() As Integer
                Get
                    Return CType(Me(Me.tableDataMappingCollection.DataMappingCollectionIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableDataMappingCollection.DataMappingCollectionIdColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableDataMappingCollection.NameColumn),String)
                End Get
                Set
                    Me(Me.tableDataMappingCollection.NameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableDataMappingCollection.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableDataMappingCollection.ActiveYnColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetDataMappingEntryRows() As DataMappingEntryRow()
                If (Me.Table.ChildRelations("fkDataMappingCollectionDataMappingEntry") Is Nothing) Then
                    Return New DataMappingEntryRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkDataMappingCollectionDataMappingEntry")),DataMappingEntryRow())
                End If
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DataMappingEntryRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As DataMappingEntryRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As DataMappingEntryRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As DataMappingEntryRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class DataMappingCollectionRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As DataMappingCollectionRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As DataMappingCollectionRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As DataMappingCollectionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
