' Defines typed ADO.NET lookup tables for incident severities, statuses and types inside the
' IncidentData DataSet. Each table builds its fixed columns and primary-key constraint in
' InitClass, exposes typed column accessors, a row indexer and add, find and remove helpers, and
' creates typed rows through NewRowFromBuilder. The On* overrides run the base handler first and
' then raise a matching typed event carrying the same row and action. The parameterless
' constructor builds the schema itself, while the serialization constructor and Clone get their
' columns from the base class and rebind the column fields by name through InitVars.
' GetTypedTableSchema supplies the XML schema type for serialization and adds the DataSet schema
' to the schema set only when no byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SpiraTestService
Partial Public Class IncidentData
    Inherits DataSet
    
    Partial Public Class IncidentSeverityDataTable
        Inherits DataTable
        
        '''<summary>
        '''Initialize strongly typed dataset members.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order SeverityId, ProjectId, Name, Color, ActiveYn, which
            ' fixes their ordinals for any positional access such as ItemArray.
            Me.columnSeverityId = New DataColumn("SeverityId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityId)
            Me.columnProjectId = New DataColumn("ProjectId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnColor = New DataColumn("Color", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnActiveYn = New DataColumn("ActiveYn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveYn)
            ' Passing true marks this unique constraint as the primary key, so SeverityId becomes
            ' the key that Rows.Find searches.
            Me.Constraints.Add(New UniqueConstraint("pkIncidentSeverity", New DataColumn() {Me.columnSeverityId}, true))
            ' A seed and step of -1 number locally created rows -1, -2, -3 and so on, so new rows
            ' count downward and stay apart from zero-or-positive keys loaded into the table.
            Me.columnSeverityId.AutoIncrement = true
            Me.columnSeverityId.AutoIncrementSeed = -1
            Me.columnSeverityId.AutoIncrementStep = -1
            Me.columnSeverityId.AllowDBNull = false
            ' ReadOnly blocks any change to the id once the row is in the table, so only
            ' auto-increment or loaded data supplies it.
            Me.columnSeverityId.ReadOnly = true
            Me.columnSeverityId.Unique = true
            ' With these non-null rules, adding a row that leaves any of these columns null
            ' throws.
            Me.columnProjectId.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnColor.AllowDBNull = false
            Me.columnActiveYn.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncidentSeverityRow() As IncidentSeverityRow
            ' NewRow builds its row through NewRowFromBuilder below, so this cast holds; the
            ' returned row is detached until it is added.
            Return CType(Me.NewRow,IncidentSeverityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow and load paths call this to build rows, so it is the single place
            ' the typed row class is created.
            Return New IncidentSeverityRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table holds.
            Return GetType(IncidentSeverityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs before the typed event, so the table's own processing is done
            ' before typed handlers see the row.
            MyBase.OnRowChanged(e)
            RaiseEvent IncidentSeverityRowChanged(Me, New IncidentSeverityRowChangeEvent(CType(e.Row,IncidentSeverityRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A handler that throws here cancels the pending change, the same as with the base
            ' RowChanging event.
            RaiseEvent IncidentSeverityRowChanging(Me, New IncidentSeverityRowChangeEvent(CType(e.Row,IncidentSeverityRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IncidentSeverityRowDeleted(Me, New IncidentSeverityRowChangeEvent(CType(e.Row,IncidentSeverityRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IncidentSeverityRowDeleting(Me, New IncidentSeverityRowChangeEvent(CType(e.Row,IncidentSeverityRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIncidentSeverityRow(ByVal row As IncidentSeverityRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so the removal
            ' is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute, this builds a complex type whose content is
        ''' any XML Schema markup followed by one diffgram element, and ensures the DataSet schema
        ''' is in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' This IncidentData instance is used only to read its namespace and schema.
            Dim ds As IncidentData = New IncidentData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means unbounded, so any1 allows zero or more schema
            ' elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes identify which table type this
            ' schema type describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "IncidentSeverityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace does the code check for
            ' a duplicate; otherwise it goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and each candidate schema in turn
                    ' into s2, so the two can be compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so only same-length candidates
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops when s1 is exhausted or a byte pair differs; a full
                            ' match leaves s1 at its end, which is the test below.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in the set, so the type is returned
                                ' without adding a second copy.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the code leaves by the early
                    ' return, normally, or by an exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matched, so the DataSet
            ' schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class IncidentStatusDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass for a newly built table and by InitVars after
        ''' deserialization or Clone.
        ''' </summary>
        Private columnIncidentStatusId As DataColumn
        
        Private columnProjectId As DataColumn
        
        Private columnName As DataColumn
        
        Private columnOpenStatusYn As DataColumn
        
        Private columnDefaultYn As DataColumn
        
        Private columnActiveYn As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IncidentStatus"
            ' BeginInit and EndInit bracket InitClass so the columns and constraint are set up as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a bare table with no columns, copying only settings that differ from the source
        ''' table's DataSet; the source must belong to a DataSet because table.DataSet is read
        ''' without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so the culture is copied only when its
            ' name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the typed column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields, so they are Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentStatusIdColumn() As DataColumn
            Get
                Return Me.columnIncidentStatusId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectIdColumn() As DataColumn
            Get
                Return Me.columnProjectId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenStatusYnColumn() As DataColumn
            Get
                Return Me.columnOpenStatusYn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultYnColumn() As DataColumn
            Get
                Return Me.columnDefaultYn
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentStatusRow
            Get
                ' Indexes Rows directly, so an index outside 0 to Count minus 1 throws, and a
                ' Deleted row can still be returned.
                Return CType(Me.Rows(index),IncidentStatusRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the On* overrides below, each after the matching base
        ''' event.
        ''' </summary>
        Public Event IncidentStatusRowChanging As IncidentStatusRowChangeEventHandler
        
        Public Event IncidentStatusRowChanged As IncidentStatusRowChangeEventHandler
        
        Public Event IncidentStatusRowDeleting As IncidentStatusRowChangeEventHandler
        
        Public Event IncidentStatusRowDeleted As IncidentStatusRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIncidentStatusRow(ByVal row As IncidentStatusRow)
            ' The row must have been created by this table, for example through
            ' NewIncidentStatusRow; a row belonging to another table cannot be added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIncidentStatusRow(ByVal ProjectId As Integer,  _
                    ByVal Name As String,  _
                    ByVal OpenStatusYn As String,  _
                    ByVal DefaultYn As String,  _
                    ByVal ActiveYn As String) As IncidentStatusRow
            Dim rowIncidentStatusRow As IncidentStatusRow = CType(Me.NewRow,IncidentStatusRow)
            ' Nothing in the first slot leaves IncidentStatusId to auto-increment; on an empty
            ' table the first call gets -1 and the second -2, and the other values must follow
            ' InitClass's column order.
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, Name, OpenStatusYn, DefaultYn, ActiveYn}
            rowIncidentStatusRow.ItemArray = columnValuesArray
            ' Adding the row applies the non-null and primary-key rules, so a null Name or flag
            ' value throws here.
            Me.Rows.Add(rowIncidentStatusRow)
            Return rowIncidentStatusRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIncidentStatusId(ByVal IncidentStatusId As Integer) As IncidentStatusRow
            ' Rows.Find searches the primary key set in InitClass and returns Nothing when no row
            ' has this id.
            Return CType(Me.Rows.Find(New Object() {IncidentStatusId}),IncidentStatusRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, so For Each over the table yields every row, Deleted
            ' ones included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema but not
            ' these fields, so InitVars must bind them before the copy is used.
            Dim cln As IncidentStatusDataTable = CType(MyBase.Clone,IncidentStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new empty table, so clones and copies come
            ' back as this typed class.
            Return New IncidentStatusDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup is by column name; a table without a column of that name leaves its
            ' field Nothing.
            Me.columnIncidentStatusId = MyBase.Columns("IncidentStatusId")
            Me.columnProjectId = MyBase.Columns("ProjectId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnOpenStatusYn = MyBase.Columns("OpenStatusYn")
            Me.columnDefaultYn = MyBase.Columns("DefaultYn")
            Me.columnActiveYn = MyBase.Columns("ActiveYn")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order IncidentStatusId, ProjectId, Name, OpenStatusYn,
            ' DefaultYn, ActiveYn, the order the values overload of AddIncidentStatusRow relies
            ' on.
            Me.columnIncidentStatusId = New DataColumn("IncidentStatusId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentStatusId)
            Me.columnProjectId = New DataColumn("ProjectId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnName = New DataColumn("Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnOpenStatusYn = New DataColumn("OpenStatusYn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenStatusYn)
            Me.columnDefaultYn = New DataColumn("DefaultYn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultYn)
            Me.columnActiveYn = New DataColumn("ActiveYn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveYn)
            ' IncidentStatusId is made the primary key here, which FindByIncidentStatusId depends
            ' on.
            Me.Constraints.Add(New UniqueConstraint("pkIncidentStatus", New DataColumn() {Me.columnIncidentStatusId}, true))
            Me.columnIncidentStatusId.AutoIncrement = true
            ' As in the severity table, new local ids count down from -1 by -1.
            Me.columnIncidentStatusId.AutoIncrementSeed = -1
            Me.columnIncidentStatusId.AutoIncrementStep = -1
            Me.columnIncidentStatusId.AllowDBNull = false
            Me.columnIncidentStatusId.ReadOnly = true
            Me.columnIncidentStatusId.Unique = true
            ' Every non-key column is also required, so each row must supply a project, a name and
            ' all three flag strings.
            Me.columnProjectId.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnOpenStatusYn.AllowDBNull = false
            Me.columnDefaultYn.AllowDBNull = false
            Me.columnActiveYn.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncidentStatusRow() As IncidentStatusRow
            ' The cast holds because NewRow builds rows through NewRowFromBuilder; the row stays
            ' detached until added.
            Return CType(Me.NewRow,IncidentStatusRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Each row the base class builds for this table is created here as an
            ' IncidentStatusRow.
            Return New IncidentStatusRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(IncidentStatusRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then IncidentStatusRowChanged reports the same row and
            ' action with the row typed.
            MyBase.OnRowChanged(e)
            RaiseEvent IncidentStatusRowChanged(Me, New IncidentStatusRowChangeEvent(CType(e.Row,IncidentStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' A handler that throws during IncidentStatusRowChanging cancels the change, as with
            ' the base event.
            RaiseEvent IncidentStatusRowChanging(Me, New IncidentStatusRowChangeEvent(CType(e.Row,IncidentStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time IncidentStatusRowDeleted fires, the row is in the Deleted state and its
            ' current values can no longer be read.
            MyBase.OnRowDeleted(e)
            RaiseEvent IncidentStatusRowDeleted(Me, New IncidentStatusRowChangeEvent(CType(e.Row,IncidentStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IncidentStatusRowDeleting(Me, New IncidentStatusRowChangeEvent(CType(e.Row,IncidentStatusRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIncidentStatusRow(ByVal row As IncidentStatusRow)
            ' Detaches the row immediately, unlike Delete, so no deletion is kept for a later
            ' update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IncidentData = New IncidentData()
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
            attribute2.FixedValue = "IncidentStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check runs only if the set already has schemas under the DataSet's
            ' target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written so leftover bytes never
                        ' affect the length or byte checks.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same-length streams are walked together and the walk ends at the
                            ' first differing pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so nothing is added.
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
            ' No stored schema matched, so the DataSet schema is added and the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IncidentTypeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' As in the status table, these fields are bound by InitClass for a new table and by
        ''' InitVars after deserialization.
        ''' </summary>
        Private columnIncidentTypeId As DataColumn
        
        Private columnProjectId As DataColumn
        
        Private columnName As DataColumn
        
        Private columnWorkflowId As DataColumn
        
        Private columnIssueYn As DataColumn
        
        Private columnRiskYn As DataColumn
        
        Private columnDefaultYn As DataColumn
        
        Private columnActiveYn As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The table name is fixed as IncidentType, and BeginInit and EndInit wrap the column
            ' and constraint setup.
            MyBase.New
            Me.TableName = "IncidentType"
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
            ' Columns come back from the serialized data, and InitVars then binds the typed fields
            ' to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field and is Nothing until the fields have been
        ''' bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentTypeIdColumn() As DataColumn
            Get
                Return Me.columnIncidentTypeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectIdColumn() As DataColumn
            Get
                Return Me.columnProjectId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkflowIdColumn() As DataColumn
            Get
                Return Me.columnWorkflowId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssueYnColumn() As DataColumn
            Get
                Return Me.columnIssueYn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiskYnColumn() As DataColumn
            Get
                Return Me.columnRiskYn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultYnColumn() As DataColumn
            Get
                Return Me.columnDefaultYn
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentTypeRow
            Get
                Return CType(Me.Rows(index),IncidentTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for this table carry the row as an IncidentTypeRow.
        ''' </summary>
        Public Event IncidentTypeRowChanging As IncidentTypeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
