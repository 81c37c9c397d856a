' Defines strongly typed tables inside the IncidentData DataSet for incident resolutions,
' priorities and severities. Each table keeps its DataColumn objects in private fields, exposes
' typed row access and lookup by key, and converts the base DataTable row notifications into typed
' events for subscribers. Columns are either built fresh by InitClass inside BeginInit/EndInit, or
' rebound by name through InitVars after cloning or deserialization, so the fields always point at
' the table's own columns. For XML serialization, GetTypedTableSchema describes each table as a
' diffgram-bearing complex type. It registers the dataset schema in the caller's schema set only
' when no byte-identical copy is already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SpiraTestService
    
    Partial Public Class IncidentData
        Inherits DataSet
        
        Partial Public Class IncidentResolutionDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Calls the base first so the ordinary RowChanged event still fires, then raises the
            ''' typed event only when someone has subscribed. The ...Event field is the hidden
            ''' delegate VB creates for the event. The cast throws if the row is not an
            ''' IncidentResolutionRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.IncidentResolutionRowChangedEvent) Is Nothing) Then
                    RaiseEvent IncidentResolutionRowChanged(Me, New IncidentResolutionRowChangeEvent(CType(e.Row,IncidentResolutionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, so a typed handler can still throw to veto it.
            ''' The subscriber check works the same way as in OnRowChanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.IncidentResolutionRowChangingEvent) Is Nothing) Then
                    RaiseEvent IncidentResolutionRowChanging(Me, New IncidentResolutionRowChangeEvent(CType(e.Row,IncidentResolutionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the base RowDeleted notification as the typed event, passing the row that was
            ''' deleted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.IncidentResolutionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent IncidentResolutionRowDeleted(Me, New IncidentResolutionRowChangeEvent(CType(e.Row,IncidentResolutionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the base RowDeleting notification before the deletion happens, passing the
            ''' row that is about to be deleted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.IncidentResolutionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent IncidentResolutionRowDeleting(Me, New IncidentResolutionRowChangeEvent(CType(e.Row,IncidentResolutionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the collection at once rather than
            ''' marking it Deleted, so no pending deletion is left to send to a data source.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveIncidentResolutionRow(ByVal row As IncidentResolutionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for the table. It builds a complex type of
            ''' optional inline XSD elements followed by a required diffgram element, and marks the
            ''' type with fixed attributes naming the dataset namespace and the table type. As a
            ''' side effect, it adds the dataset schema to xs unless an identical schema is already
            ''' registered under the same target namespace.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As IncidentData = New IncidentData
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' Allows zero or more elements from the XML Schema namespace, so an inline schema
                ' may precede the data. Lax processing validates them only where a declaration is
                ' known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' MinOccurs 1 makes the diffgram element mandatory, and that element carries the
                ' row data and change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader match the serialized type back to this
                ' dataset namespace and table class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "IncidentResolutionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A new IncidentData instance is created only to obtain its schema and namespace;
                ' none of its data is used.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds schemas for this target
                ' namespace; otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and s1 is then compared
                        ' against each candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops a longer earlier candidate
                            ' from leaving stale trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition itself advances
                                ' both streams one byte at a time. It stops at the first mismatch
                                ' or at the end of s1. For example, with two 10-byte streams that
                                ' differ at the fourth byte, s1 stops at position 4, not 10, and
                                ' the search moves to the next schema.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both buffers are closed on every
                        ' path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte. If xs
                ' already has a differing schema for the namespace, both are then in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentPriorityDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are cached so the typed properties need no name lookups; InitClass or
            ''' InitVars assigns them.
            ''' </summary>
            Private columnPriorityId As DataColumn
            
            Private columnProjectId As DataColumn
            
            Private columnName As DataColumn
            
            Private columnColor As DataColumn
            
            Private columnActiveYn As DataColumn
            
            ''' <summary>
            ''' BeginInit/EndInit bracket InitClass so that columns and constraints are set up as
            ''' one initialization of the new table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "IncidentPriority"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the parent
            ''' DataSet's values, so by default the table keeps following the dataset. The table
            ''' passed in must belong to a DataSet, because table.DataSet is dereferenced. Locales
            ''' are compared through ToString, which gives the culture name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns from the stream, then
            ''' InitVars rebinds the cached fields to them, because InitClass does not run on this
            ''' path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PriorityIdColumn() As DataColumn
                Get
                    Return Me.columnPriorityId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ColorColumn() As DataColumn
                Get
                    Return Me.columnColor
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which also counts rows marked Deleted that are still in the
            ''' collection.
            ''' </summary>
            <BrowsableAttribute(false),  _
             DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows; an out-of-range index throws from the underlying
            ''' collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentPriorityRow
                Get
                    Return CType(Me.Rows(index),IncidentPriorityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, raised by
            ''' the overrides below.
            ''' </summary>
            Public Event IncidentPriorityRowChanging As IncidentPriorityRowChangeEventHandler
            
            Public Event IncidentPriorityRowChanged As IncidentPriorityRowChangeEventHandler
            
            Public Event IncidentPriorityRowDeleting As IncidentPriorityRowChangeEventHandler
            
            Public Event IncidentPriorityRowDeleted As IncidentPriorityRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewIncidentPriorityRow on this table, because
            ''' DataRowCollection.Add rejects a row that belongs to another table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddIncidentPriorityRow(ByVal row As IncidentPriorityRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values in column order: PriorityId, ProjectId, Name, Color,
            ''' ActiveYn. Nothing in the first slot keeps the auto-increment value, so on a fresh
            ''' table the first row gets PriorityId -1 and the next gets -2. The non-null checks are
            ''' applied when the row is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddIncidentPriorityRow(ByVal ProjectId As Integer, ByVal Name As String, ByVal Color As String, ByVal ActiveYn As String) As IncidentPriorityRow
                Dim rowIncidentPriorityRow As IncidentPriorityRow = CType(Me.NewRow,IncidentPriorityRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, Name, Color, ActiveYn}
                rowIncidentPriorityRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowIncidentPriorityRow)
                Return rowIncidentPriorityRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key declared in InitClass and returns Nothing when no
            ''' row has that id.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function FindByPriorityId(ByVal PriorityId As Integer) As IncidentPriorityRow
                Return CType(Me.Rows.Find(New Object() {PriorityId}),IncidentPriorityRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows, so For Each over the table yields the rows as Object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure through CreateInstance. InitVars must then
            ''' rebind the fields, or the column properties of the clone would return Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As IncidentPriorityDataTable = CType(MyBase.Clone,IncidentPriorityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and Copy so that copies are of this typed class rather than a
            ''' plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New IncidentPriorityDataTable
            End Function
            
            ''' <summary>
            ''' Rebinds each field by column name; a column missing from the table leaves its field
            ''' as Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnPriorityId = MyBase.Columns("PriorityId")
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnColor = MyBase.Columns("Color")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
            ''' <summary>
            ''' The order of Columns.Add fixes the ItemArray order used by AddIncidentPriorityRow,
            ''' so both must change together.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnPriorityId = New DataColumn("PriorityId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriorityId)
                Me.columnProjectId = New DataColumn("ProjectId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnName = New DataColumn("Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnColor = New DataColumn("Color", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnColor)
                Me.columnActiveYn = New DataColumn("ActiveYn", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveYn)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByPriorityId relies on.
                Me.Constraints.Add(New UniqueConstraint("pkIncidentPriority", New DataColumn() {Me.columnPriorityId}, true))
                ' Seed -1 with step -1 numbers locally added rows -1, -2, -3 and so on, downward
                ' from zero.
                Me.columnPriorityId.AutoIncrement = true
                Me.columnPriorityId.AutoIncrementSeed = -1
                Me.columnPriorityId.AutoIncrementStep = -1
                Me.columnPriorityId.AllowDBNull = false
                ' ReadOnly blocks assignment of the key once a row is in the table, so only the
                ' auto-increment value or loaded data sets it.
                Me.columnPriorityId.ReadOnly = true
                Me.columnPriorityId.Unique = true
                ' All four data columns are required. A DBNull in any of them makes adding the row
                ' fail with a constraint exception.
                Me.columnProjectId.AllowDBNull = false
                Me.columnName.AllowDBNull = false
                Me.columnColor.AllowDBNull = false
                Me.columnActiveYn.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that already holds its next auto-increment id. The row
            ''' is not part of the table until it is passed to AddIncidentPriorityRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function NewIncidentPriorityRow() As IncidentPriorityRow
                Return CType(Me.NewRow,IncidentPriorityRow)
            End Function
            
            ''' <summary>
            ''' Makes the base NewRow create IncidentPriorityRow instances, which is why the casts
            ''' from NewRow elsewhere succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New IncidentPriorityRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to DataTable so that its row arrays and factory agree
            ''' with NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(IncidentPriorityRow)
            End Function
            
            ''' <summary>
            ''' Relays the base RowChanged event as the typed event, but only when a handler is
            ''' attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.IncidentPriorityRowChangedEvent) Is Nothing) Then
                    RaiseEvent IncidentPriorityRowChanged(Me, New IncidentPriorityRowChangeEvent(CType(e.Row,IncidentPriorityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the base RowChanging event before the change is committed; a handler that
            ''' throws aborts the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.IncidentPriorityRowChangingEvent) Is Nothing) Then
                    RaiseEvent IncidentPriorityRowChanging(Me, New IncidentPriorityRowChangeEvent(CType(e.Row,IncidentPriorityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the base RowDeleted event as the typed event, but only when a handler is
            ''' attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.IncidentPriorityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent IncidentPriorityRowDeleted(Me, New IncidentPriorityRowChangeEvent(CType(e.Row,IncidentPriorityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the base RowDeleting event before the deletion, but only when a handler is
            ''' attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.IncidentPriorityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent IncidentPriorityRowDeleting(Me, New IncidentPriorityRowChangeEvent(CType(e.Row,IncidentPriorityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so no pending deletion is
            ''' kept for the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveIncidentPriorityRow(ByVal row As IncidentPriorityRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema provider as the resolution table, except that the fixed tableTypeName
            ''' identifies IncidentPriorityDataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As IncidentData = New IncidentData
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "IncidentPriorityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As in the resolution table, the byte-by-byte comparison runs only when the set
                ' already holds schemas for the dataset's target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The candidate buffer is cleared before each write so that bytes from
                            ' a previous, longer schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes agree; the empty body is
                                ' intended, since the condition does the reading.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full match means the identical schema is already registered,
                                ' so the type is returned and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams, including on the early
                        ' return after a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Registers the dataset schema when no identical copy was found under its
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class IncidentSeverityDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached column fields for the severity table, assigned by InitClass for a new table
            ''' or by InitVars after cloning or deserialization.
            ''' </summary>
            Private columnSeverityId As DataColumn
            
            Private columnProjectId As DataColumn
            
            Private columnName As DataColumn
            
            Private columnColor As DataColumn
            
            Private columnActiveYn As DataColumn
            
            ''' <summary>
            ''' New severity tables take the name IncidentSeverity and build their columns between
            ''' BeginInit and EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "IncidentSeverity"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings only, taking CaseSensitive, Locale and Namespace just
            ''' where they differ from the owning DataSet. The source table must belong to a
            ''' DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' Deserialization path: the base restores the columns, and InitVars points the fields
            ''' at them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SeverityIdColumn() As DataColumn
                Get
                    Return Me.columnSeverityId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ColorColumn() As DataColumn
                Get
                    Return Me.columnColor
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
            ''' </summary>
            <BrowsableAttribute(false),  _
             DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentSeverityRow
                Get
                    Return CType(Me.Rows(index),IncidentSeverityRow)
                End Get
            End Property
            
            Public Event IncidentSeverityRowChanging As IncidentSeverityRowChangeEventHandler
            
            Public Event IncidentSeverityRowChanged As IncidentSeverityRowChangeEventHandler
            
            Public Event IncidentSeverityRowDeleting As IncidentSeverityRowChangeEventHandler
            
            Public Event IncidentSeverityRowDeleted As IncidentSeverityRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be a detached row of this table, such as one returned by NewRow; the
            ''' collection rejects rows owned by another table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddIncidentSeverityRow(ByVal row As IncidentSeverityRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddIncidentSeverityRow(ByVal ProjectId As Integer, ByVal Name As String, ByVal Color As String, ByVal ActiveYn As String) As IncidentSeverityRow
                Dim rowIncidentSeverityRow As IncidentSeverityRow = CType(Me.NewRow,IncidentSeverityRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, Name, Color, ActiveYn}
                rowIncidentSeverityRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowIncidentSeverityRow)
                Return rowIncidentSeverityRow
            End Function
            
            ''' <summary>
            ''' Rows.Find requires a primary key on the table and returns Nothing when no row has
            ''' the given SeverityId.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function FindBySeverityId(ByVal SeverityId As Integer) As IncidentSeverityRow
                Return CType(Me.Rows.Find(New Object() {SeverityId}),IncidentSeverityRow)
            End Function
            
            ''' <summary>
            ''' Exposes the row collection's enumerator so the table can be used directly in For
            ''' Each.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' After the base clone, InitVars rebinds the fields to the clone's own columns;
            ''' without that step they would stay Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As IncidentSeverityDataTable = CType(MyBase.Clone,IncidentSeverityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy create an IncidentSeverityDataTable instead of a plain
            ''' DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New IncidentSeverityDataTable
            End Function
            
            ''' <summary>
            ''' Looks up each column by name, so a renamed or missing column leaves its field and
            ''' property returning Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnSeverityId = MyBase.Columns("SeverityId")
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnColor = MyBase.Columns("Color")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
