' Defines typed DataTable classes nested in the IncidentData DataSet: one for incident types, one
' for releases, and part of one for users. A new table builds its columns and rules in InitClass,
' between BeginInit and EndInit. After cloning or deserialization, InitVars looks the columns up
' by name again and rebinds the column fields. NewRowFromBuilder makes NewRow create the table's
' own row class, so casts of rows from Rows, Find and the event arguments succeed. Each table
' passes DataTable's row change and delete notifications on as its own events, carrying the typed
' row and the action. GetTypedTableSchema describes a table for XML serialization and adds the
' dataset schema to the caller's schema set unless its byte comparison finds a match there.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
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
        
        Partial Public Class IncidentTypeDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Raised by OnRowChanged after the base table has handled the change, so handlers see
            ''' the committed values of the row.
            ''' </summary>
            Public Event IncidentTypeRowChanged As IncidentTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting before the row is marked deleted, while its current values
            ''' can still be read.
            ''' </summary>
            Public Event IncidentTypeRowDeleting As IncidentTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row state is Deleted, so handlers can read only its
            ''' original version.
            ''' </summary>
            Public Event IncidentTypeRowDeleted As IncidentTypeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddIncidentTypeRow(ByVal row As IncidentTypeRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddIncidentTypeRow( _
                        ByVal ProjectId As Integer,  _
                        ByVal Name As String,  _
                        ByVal WorkflowId As Integer,  _
                        ByVal IssueYn As String,  _
                        ByVal RiskYn As String,  _
                        ByVal DefaultYn As String,  _
                        ByVal ActiveYn As String) As IncidentTypeRow
                ' NewRow goes through NewRowFromBuilder, so the cast to IncidentTypeRow always
                ' holds for this table.
                Dim rowIncidentTypeRow As IncidentTypeRow = CType(Me.NewRow,IncidentTypeRow)
                ' The array positions must follow the column order in InitClass. Nothing in the
                ' first slot leaves IncidentTypeId to the auto-increment counter: on an empty
                ' table the first call yields -1 and the second -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, Name, WorkflowId, IssueYn, RiskYn, DefaultYn, ActiveYn}
                rowIncidentTypeRow.ItemArray = columnValuesArray
                ' The constraints are checked only here. A failure throws and leaves the row
                ' detached, so nothing is returned.
                Me.Rows.Add(rowIncidentTypeRow)
                Return rowIncidentTypeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByIncidentTypeId(ByVal IncidentTypeId As Integer) As IncidentTypeRow
                ' Rows.Find searches the primary key set by the pkIncidentType constraint. When no
                ' row has that id it returns Nothing, which the cast passes through.
                Return CType(Me.Rows.Find(New Object() {IncidentTypeId}),IncidentTypeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Lets For Each run over the table directly. Each item is a DataRow that can be
                ' cast to IncidentTypeRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and gives it its own
                ' columns. InitVars then points the copy's column fields at those columns rather
                ' than at this table's.
                Dim cln As IncidentTypeDataTable = CType(MyBase.Clone, IncidentTypeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy use this to get the typed subclass. A plain DataTable here
                ' would make the CType in Clone throw InvalidCastException.
                Return New IncidentTypeDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name missing from Columns leaves its field
                ' Nothing, and later use of that column property fails.
                Me.columnIncidentTypeId = MyBase.Columns("IncidentTypeId")
                Me.columnProjectId = MyBase.Columns("ProjectId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnWorkflowId = MyBase.Columns("WorkflowId")
                Me.columnIssueYn = MyBase.Columns("IssueYn")
                Me.columnRiskYn = MyBase.Columns("RiskYn")
                Me.columnDefaultYn = MyBase.Columns("DefaultYn")
                Me.columnActiveYn = MyBase.Columns("ActiveYn")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' The order in which columns are added sets the ItemArray positions that
                ' AddIncidentTypeRow depends on.
                Me.columnIncidentTypeId = New DataColumn("IncidentTypeId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncidentTypeId)
                Me.columnProjectId = New DataColumn("ProjectId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProjectId)
                Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnWorkflowId = New DataColumn("WorkflowId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWorkflowId)
                Me.columnIssueYn = New DataColumn("IssueYn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssueYn)
                Me.columnRiskYn = New DataColumn("RiskYn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskYn)
                Me.columnDefaultYn = New DataColumn("DefaultYn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultYn)
                Me.columnActiveYn = New DataColumn("ActiveYn", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveYn)
                ' The final True makes this constraint the primary key, which FindByIncidentTypeId
                ' needs.
                Me.Constraints.Add(New UniqueConstraint("pkIncidentType", New DataColumn() {Me.columnIncidentTypeId}, true))
                Me.columnIncidentTypeId.AutoIncrement = true
                ' Seed -1 and step -1 number locally created rows downward (-1, -2, -3), so they
                ' stand apart from rows loaded with positive ids.
                Me.columnIncidentTypeId.AutoIncrementSeed = -1
                Me.columnIncidentTypeId.AutoIncrementStep = -1
                Me.columnIncidentTypeId.AllowDBNull = false
                ' Once the row is in the table its id cannot be assigned. It comes from the
                ' counter or from loaded data.
                Me.columnIncidentTypeId.ReadOnly = true
                Me.columnIncidentTypeId.Unique = true
                ' Every remaining column is required. Adding a row that leaves any of them unset
                ' throws NoNullAllowedException.
                Me.columnProjectId.AllowDBNull = false
                Me.columnName.AllowDBNull = false
                Me.columnWorkflowId.AllowDBNull = false
                Me.columnIssueYn.AllowDBNull = false
                Me.columnRiskYn.AllowDBNull = false
                Me.columnDefaultYn.AllowDBNull = false
                Me.columnActiveYn.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewIncidentTypeRow() As IncidentTypeRow
                ' Returns a detached row. The caller fills the required columns and then passes it
                ' to AddIncidentTypeRow.
                Return CType(Me.NewRow,IncidentTypeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this override, which makes every row of this table an
                ' IncidentTypeRow.
                Return New IncidentTypeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it creates row arrays.
                Return GetType(IncidentTypeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base first, so the ordinary RowChanged handlers run before the typed event wraps
                ' the same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent IncidentTypeRowChanged(Me, New IncidentTypeRowChangeEvent(CType(e.Row,IncidentTypeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed, so handlers see the proposed values.
                MyBase.OnRowChanging(e)
                RaiseEvent IncidentTypeRowChanging(Me, New IncidentTypeRowChangeEvent(CType(e.Row,IncidentTypeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base event fires before the typed one, so both groups of handlers see the
                ' row already in the Deleted state.
                MyBase.OnRowDeleted(e)
                RaiseEvent IncidentTypeRowDeleted(Me, New IncidentTypeRowChangeEvent(CType(e.Row,IncidentTypeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first, then the typed event, both before the deletion takes
                ' effect.
                MyBase.OnRowDeleting(e)
                RaiseEvent IncidentTypeRowDeleting(Me, New IncidentTypeRowChangeEvent(CType(e.Row,IncidentTypeRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveIncidentTypeRow(ByVal row As IncidentTypeRow)
                ' Remove takes the row out of the table at once, so no deleted row is left behind
                ' as Delete would leave it. It throws if the row does not belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that stands for this table in XML serialization. Its
                ' content is wildcards plus two fixed attributes, not the table's columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As IncidentData = New IncidentData
                ' Allows any number of XML Schema elements, validated laxly, to carry the inline
                ' schema.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one diffgram element. MinOccurs is 1 and MaxOccurs stays at its
                ' default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to the dataset's namespace, and tableTypeName to
                ' this class's name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "IncidentTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full dataset schema. The returned type depends on it, so the set must hold
                ' it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison runs only if the set already has schemas for this target
                ' namespace. Otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. Each candidate is written to
                        ' s2 after SetLength(0) clears the earlier one.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams together and stops at the end of s1 or at the
                                ' first differing byte. With 10-byte streams that differ at index
                                ' 3, Position ends at 4, not 10, so the candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returns without adding, so the set does not get the same
                                    ' schema twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every exit, including the early
                        ' Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate matched, or none existed, so the dataset schema goes into the
                ' caller's set beside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class ReleaseDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The column fields are set by InitClass in the public constructor, or by InitVars
            ''' after cloning or deserialization. The Column properties return them.
            ''' </summary>
            Private columnReleaseId As DataColumn
            
            Private columnName As DataColumn
            
            Private columnVersionNumber As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built. BeginInit and EndInit wrap
                ' InitClass so the column setup is finished as one step.
                Me.TableName = "Release"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its dataset. Otherwise they stay unset and are inherited from the
                ' dataset. Locales are compared by their culture names.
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
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ReleaseIdColumn() As DataColumn
                Get
                    ' Returns Nothing until InitClass or InitVars has bound the field.
                    Return Me.columnReleaseId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property VersionNumberColumn() As DataColumn
                Get
                    Return Me.columnVersionNumber
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The same value as Rows.Count. Browsable(False) keeps it out of property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ReleaseRow
                Get
                    ' A typed indexer over Rows. An index outside 0 to Count - 1 throws from Rows.
                    Return CType(Me.Rows(index),ReleaseRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging with the row cast to ReleaseRow, before the change is
            ''' committed.
            ''' </summary>
            Public Event ReleaseRowChanging As ReleaseRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged after the base handlers, once the change is committed.
            ''' </summary>
            Public Event ReleaseRowChanged As ReleaseRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row's current values can still be read.
            ''' </summary>
            Public Event ReleaseRowDeleting As ReleaseRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row is in the Deleted state.
            ''' </summary>
            Public Event ReleaseRowDeleted As ReleaseRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddReleaseRow(ByVal row As ReleaseRow)
                ' Rows.Add applies the non-null rules on Name and VersionNumber and throws if
                ' either is unset.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddReleaseRow(ByVal Name As String, ByVal VersionNumber As String) As ReleaseRow
                Dim rowReleaseRow As ReleaseRow = CType(Me.NewRow,ReleaseRow)
                ' Nothing leaves ReleaseId to the counter. On an empty table the first call yields
                ' -1 and the next -2. Name and VersionNumber fill positions 1 and 2, following
                ' InitClass.
                Dim columnValuesArray() As Object = New Object() {Nothing, Name, VersionNumber}
                rowReleaseRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowReleaseRow)
                Return rowReleaseRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Each row it enumerates can be cast to ReleaseRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' InitVars rebinds the clone's column fields to the columns of the clone itself.
                Dim cln As ReleaseDataTable = CType(MyBase.Clone, ReleaseDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives base Clone and Copy a ReleaseDataTable, so the cast in Clone succeeds.
                Return New ReleaseDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks up by name; a missing name leaves its field Nothing.
                Me.columnReleaseId = MyBase.Columns("ReleaseId")
                Me.columnName = MyBase.Columns("Name")
                Me.columnVersionNumber = MyBase.Columns("VersionNumber")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' The column order here sets the ItemArray positions used by AddReleaseRow.
                Me.columnReleaseId = New DataColumn("ReleaseId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseId)
                Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnName)
                Me.columnVersionNumber = New DataColumn("VersionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVersionNumber)
                Me.columnReleaseId.AutoIncrement = true
                ' Locally created rows count downward from -1 in steps of -1.
                Me.columnReleaseId.AutoIncrementSeed = -1
                Me.columnReleaseId.AutoIncrementStep = -1
                Me.columnReleaseId.AllowDBNull = false
                ' ReleaseId cannot be assigned once the row is in the table. Name and
                ' VersionNumber are required.
                Me.columnReleaseId.ReadOnly = true
                Me.columnName.AllowDBNull = false
                Me.columnVersionNumber.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewReleaseRow() As ReleaseRow
                ' Returns a detached row. Name and VersionNumber must be set before it is passed
                ' to AddReleaseRow.
                Return CType(Me.NewRow,ReleaseRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow reaches this override, so every row this table makes is a ReleaseRow.
                Return New ReleaseRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The row class the base table uses when it creates row arrays.
                Return GetType(ReleaseRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run before the typed ReleaseRowChanged event.
                MyBase.OnRowChanged(e)
                RaiseEvent ReleaseRowChanged(Me, New ReleaseRowChangeEvent(CType(e.Row,ReleaseRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Handlers see the proposed values before they are committed.
                MyBase.OnRowChanging(e)
                RaiseEvent ReleaseRowChanging(Me, New ReleaseRowChangeEvent(CType(e.Row,ReleaseRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Both groups of handlers see the row after it is marked Deleted.
                MyBase.OnRowDeleted(e)
                RaiseEvent ReleaseRowDeleted(Me, New ReleaseRowChangeEvent(CType(e.Row,ReleaseRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the deletion takes effect.
                MyBase.OnRowDeleting(e)
                RaiseEvent ReleaseRowDeleting(Me, New ReleaseRowChangeEvent(CType(e.Row,ReleaseRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveReleaseRow(ByVal row As ReleaseRow)
                ' Takes the row out of the table at once, unlike Delete, and throws if the row is
                ' not in this table.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the same wildcard type as the incident type table. Only the tableTypeName
                ' value differs.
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
                ' This name is what tells the tables apart in the serialized type.
                attribute2.FixedValue = "ReleaseDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Compares against existing schemas only when the target namespace is already
                ' present in the set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate of a different size is skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes agree, stopping at the
                                ' end of s1 or the first mismatch.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A match leaves the set unchanged.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path out of the Try, including the
                        ' early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No match was found, so the dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class UserDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass builds the columns within the BeginInit
                ' and EndInit pair.
                Me.TableName = "User"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' Restores the serialized columns, then InitVars binds the column fields to them
                ' by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property UserIdColumn() As DataColumn
                Get
                    ' Returns whatever the field holds. It is Nothing until the columns are bound.
                    Return Me.columnUserId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActiveYnColumn() As DataColumn
                Get
                    Return Me.columnActiveYn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The same value as Rows.Count, hidden from property grids by
                    ' Browsable(False).
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As UserRow
                Get
                    ' A typed indexer. An out-of-range index throws from Rows, and the cast holds
                    ' for rows this table created.
                    Return CType(Me.Rows(index),UserRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
