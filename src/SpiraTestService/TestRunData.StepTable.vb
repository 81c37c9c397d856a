' Defines typed ADO.NET tables for test run steps and pending test runs inside the TestRunData
' DataSet, with one named accessor per column and a typed row class per table. Rows come from
' NewRow, which calls NewRowFromBuilder, so every row is a TestRunStepRow or a TestRunsPendingRow
' and the casts throughout hold. The typed column fields are the shared state. InitClass creates
' them on a fresh step table, while InitVars rebinds them by name after deserialization or Clone,
' so the column names in both places must agree. The base DataTable row events are re-raised as
' typed events, and GetTypedTableSchema supplies the XML schema used when the table is serialized
' for a web service.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SpiraTestService
    
    Partial Public Class TestRunData
        Inherits DataSet
        
        Partial Public Class TestRunStepDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Runs when the table is rebuilt from serialized data. The base constructor restores
            ''' the columns, and InitVars then finds them by name so the typed column fields point
            ''' at the restored columns instead of staying Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field bound by InitClass or InitVars, and returns
            ''' Nothing if neither has run. Callers can use it to reach the DataColumn for Select
            ''' filters, expressions or binding without a string name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestRunStepIdColumn() As DataColumn
                Get
                    Return Me.columnTestRunStepId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestRunIdColumn() As DataColumn
                Get
                    Return Me.columnTestRunId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestStepIdColumn() As DataColumn
                Get
                    Return Me.columnTestStepId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ExecutionStatusIdColumn() As DataColumn
                Get
                    Return Me.columnExecutionStatusId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PositionColumn() As DataColumn
                Get
                    Return Me.columnPosition
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ExpectedResultColumn() As DataColumn
                Get
                    Return Me.columnExpectedResult
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SampleDataColumn() As DataColumn
                Get
                    Return Me.columnSampleData
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ActualResultColumn() As DataColumn
                Get
                    Return Me.columnActualResult
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestCaseIdColumn() As DataColumn
                Get
                    Return Me.columnTestCaseId
                End Get
            End Property
            
            ''' <summary>
            ''' This column is made read-only in InitClass, so once a row belongs to the table its
            ''' value can't be edited through the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ExecutionStatusNameColumn() As DataColumn
                Get
                    Return Me.columnExecutionStatusName
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count. Browsable(false) keeps the property out of
            ''' designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the zero-based index. An index outside 0 to Count-1 makes Rows
            ''' throw. The cast holds because NewRowFromBuilder builds every row as a
            ''' TestRunStepRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TestRunStepRow
                Get
                    Return CType(Me.Rows(index),TestRunStepRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the OnRow overrides below, each after the
            ''' matching untyped base event.
            ''' </summary>
            Public Event TestRunStepRowChanging As TestRunStepRowChangeEventHandler
            
            Public Event TestRunStepRowChanged As TestRunStepRowChangeEventHandler
            
            Public Event TestRunStepRowDeleting As TestRunStepRowChangeEventHandler
            
            Public Event TestRunStepRowDeleted As TestRunStepRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewTestRunStepRow on this table. A row that already belongs
            ''' to a table, repeats a TestRunStepId, or leaves a non-null column empty makes
            ''' Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddTestRunStepRow(ByVal row As TestRunStepRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The values array follows the column order of
            ''' InitClass. Slot 0 is left Nothing so the auto-increment key assigns the next
            ''' negative ID, and slot 1, TestRunId, is taken from column 0 of the parent test run
            ''' row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddTestRunStepRow(ByVal parentTestRunRowByfkTestRunTestRunStep As TestRunRow, ByVal TestStepId As Integer, ByVal ExecutionStatusId As Integer, ByVal Description As String, ByVal Position As Integer, ByVal ExpectedResult As String, ByVal SampleData As String, ByVal ActualResult As String, ByVal TestCaseId As Integer, ByVal ExecutionStatusName As String) As TestRunStepRow
                Dim rowTestRunStepRow As TestRunStepRow = CType(Me.NewRow,TestRunStepRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, TestStepId, ExecutionStatusId, Description, Position, ExpectedResult, SampleData, ActualResult, TestCaseId, ExecutionStatusName}
                ' When no parent row is given, TestRunId stays unset. Because InitClass disallows
                ' nulls in that column, the add can only succeed if the column has a default
                ' value. For example, a parent whose column 0 holds 12 gives TestRunId 12 and, in
                ' a table with no rows added yet, TestRunStepId -1.
                If (Not (parentTestRunRowByfkTestRunTestRunStep) Is Nothing) Then
                    columnValuesArray(1) = parentTestRunRowByfkTestRunTestRunStep(0)
                End If
                ' Writes all eleven columns in one step while the row is still detached.
                ' Constraints are checked only when the next line adds the row to Rows.
                rowTestRunStepRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowTestRunStepRow)
                Return rowTestRunStepRow
            End Function
            
            ''' <summary>
            ''' Relies on pkTestRunStep being the primary key, set by the true argument in
            ''' InitClass. Returns Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByTestRunStepId(ByVal TestRunStepId As Integer) As TestRunStepRow
                Return CType(Me.Rows.Find(New Object() {TestRunStepId}),TestRunStepRow)
            End Function
            
            ''' <summary>
            ''' Lets For Each run over the table directly. It yields the DataRow objects from Rows,
            ''' each of which can be cast to TestRunStepRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema without
            ''' rows. InitVars then rebinds the copy's typed fields to the copy's own columns, so
            ''' its accessors don't return the wrong columns or Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As TestRunStepDataTable = CType(MyBase.Clone,TestRunStepDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this to create the new table, which makes it a
            ''' TestRunStepDataTable and lets the cast in Clone succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New TestRunStepDataTable
            End Function
            
            ''' <summary>
            ''' Binds each field by looking up its column name. A name missing from Columns leaves
            ''' that field Nothing without raising an error, so these names must match those
            ''' InitClass uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnTestRunStepId = Me.Columns("TestRunStepId")
                Me.columnTestRunId = Me.Columns("TestRunId")
                Me.columnTestStepId = Me.Columns("TestStepId")
                Me.columnExecutionStatusId = Me.Columns("ExecutionStatusId")
                Me.columnDescription = Me.Columns("Description")
                Me.columnPosition = Me.Columns("Position")
                Me.columnExpectedResult = Me.Columns("ExpectedResult")
                Me.columnSampleData = Me.Columns("SampleData")
                Me.columnActualResult = Me.Columns("ActualResult")
                Me.columnTestCaseId = Me.Columns("TestCaseId")
                Me.columnExecutionStatusName = Me.Columns("ExecutionStatusName")
            End Sub
            
            ''' <summary>
            ''' Creates the eleven columns in the order that the values array of AddTestRunStepRow
            ''' expects, then sets the key and null rules. Reordering the columns here means
            ''' reordering that array as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnTestRunStepId = New DataColumn("TestRunStepId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTestRunStepId)
                Me.columnTestRunId = New DataColumn("TestRunId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTestRunId)
                Me.columnTestStepId = New DataColumn("TestStepId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTestStepId)
                Me.columnExecutionStatusId = New DataColumn("ExecutionStatusId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnExecutionStatusId)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnDescription)
                Me.columnPosition = New DataColumn("Position", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnPosition)
                Me.columnExpectedResult = New DataColumn("ExpectedResult", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnExpectedResult)
                Me.columnSampleData = New DataColumn("SampleData", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSampleData)
                Me.columnActualResult = New DataColumn("ActualResult", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnActualResult)
                Me.columnTestCaseId = New DataColumn("TestCaseId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTestCaseId)
                Me.columnExecutionStatusName = New DataColumn("ExecutionStatusName", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnExecutionStatusName)
                ' The true flag makes this constraint the table's primary key, which Rows.Find and
                ' FindByTestRunStepId depend on.
                Me.Constraints.Add(New UniqueConstraint("pkTestRunStep", New DataColumn() {Me.columnTestRunStepId}, true))
                ' Keys count down from -1. In a table with no rows added yet, three
                ' AddTestRunStepRow calls give -1, -2 and -3, which can't collide with positive
                ' IDs loaded into the same column.
                Me.columnTestRunStepId.AutoIncrement = true
                Me.columnTestRunStepId.AutoIncrementSeed = -1
                Me.columnTestRunStepId.AutoIncrementStep = -1
                ' The key can't be null and can't be changed once the row is in the table.
                ' Together with the unique constraint, a duplicate ID makes the add or load throw.
                Me.columnTestRunStepId.AllowDBNull = false
                Me.columnTestRunStepId.ReadOnly = true
                Me.columnTestRunStepId.Unique = true
                ' These four columns reject DBNull, so a row missing TestRunId, ExecutionStatusId,
                ' Description or Position fails when added. The remaining columns, such as
                ' TestStepId, TestCaseId and the result strings, may be null.
                Me.columnTestRunId.AllowDBNull = false
                Me.columnExecutionStatusId.AllowDBNull = false
                Me.columnDescription.AllowDBNull = false
                Me.columnPosition.AllowDBNull = false
                ' Read-only, so changing the status name on a row already in the table raises
                ' ReadOnlyException.
                Me.columnExecutionStatusName.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already has defaults and the next auto-increment key. It
            ''' joins the table only through AddTestRunStepRow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewTestRunStepRow() As TestRunStepRow
                Return CType(Me.NewRow,TestRunStepRow)
            End Function
            
            ''' <summary>
            ''' NewRow and data loading both call this, which is why the casts to TestRunStepRow in
            ''' this class hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TestRunStepRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates row arrays, matching what
            ''' NewRowFromBuilder builds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TestRunStepRow)
            End Function
            
            ''' <summary>
            ''' Each override calls the base first, so untyped handlers see the change before typed
            ''' ones. The typed event then gets the row cast to TestRunStepRow and the same
            ''' DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent TestRunStepRowChanged(Me, New TestRunStepRowChangeEvent(CType(e.Row,TestRunStepRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent TestRunStepRowChanging(Me, New TestRunStepRowChangeEvent(CType(e.Row,TestRunStepRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent TestRunStepRowDeleted(Me, New TestRunStepRowChangeEvent(CType(e.Row,TestRunStepRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent TestRunStepRowDeleting(Me, New TestRunStepRowChangeEvent(CType(e.Row,TestRunStepRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change in one step. The row therefore
            ''' leaves the table entirely instead of staying as a pending deletion for a later
            ''' update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveTestRunStepRow(ByVal row As TestRunStepRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema type used when this table crosses a web service boundary. The
            ''' type is a sequence of any number of XML Schema elements followed by one required
            ''' diffgram element, with fixed namespace and tableTypeName attributes. The method also
            ''' makes sure the TestRunData schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                Dim ds As TestRunData = New TestRunData
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how MaxOccurs expresses unbounded. MinOccurs 0 lets the
                ' schema part be absent, while the diffgram part below must appear at least once.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' These fixed attribute values record the dataset's namespace and the table type
                ' name in the emitted schema type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TestRunStepDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Adds the dataset schema to xs unless an equal one is already there. dsSchema is
                ' written once to s1. Each schema already held under the same target namespace is
                ' written to s2 and compared with it, first by length and then byte by byte.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Emptying s2 before each write makes every comparison see only the
                            ' current candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or when a pair of bytes differs.
                                ' If s1 ends up at its end, the schemas count as a match, and the
                                ' method returns the type without adding dsSchema a second time.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none of its schemas
                ' matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TestRunsPendingDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Creates the table named TestRunsPending. BeginInit and EndInit wrap InitClass so the
            ''' column setup is applied as a single initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TestRunsPending"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name and settings from an untyped table. CaseSensitive, Locale and Namespace
            ''' are copied only when the source differs from its own DataSet, so matching values
            ''' keep following the DataSet. The source must belong to a DataSet, or reading
            ''' table.DataSet fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' Follows the same restore path as the step table: base deserialization first, then
            ''' InitVars to rebind the typed column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestRunsPendingIdColumn() As DataColumn
                Get
                    Return Me.columnTestRunsPendingId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectIdColumn() As DataColumn
                Get
                    Return Me.columnProjectId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestSetIdColumn() As DataColumn
                Get
                    Return Me.columnTestSetId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TesterIdColumn() As DataColumn
                Get
                    Return Me.columnTesterId
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NameColumn() As DataColumn
                Get
                    Return Me.columnName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CreationDateColumn() As DataColumn
                Get
                    Return Me.columnCreationDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LastUpdateDateColumn() As DataColumn
                Get
                    Return Me.columnLastUpdateDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CountPassedColumn() As DataColumn
                Get
                    Return Me.columnCountPassed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CountFailedColumn() As DataColumn
                Get
                    Return Me.columnCountFailed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CountBlockedColumn() As DataColumn
                Get
                    Return Me.columnCountBlocked
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CountCautionColumn() As DataColumn
                Get
                    Return Me.columnCountCaution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CountNotRunColumn() As DataColumn
                Get
                    Return Me.columnCountNotRun
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ProjectNameColumn() As DataColumn
                Get
                    Return Me.columnProjectName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TestSetNameColumn() As DataColumn
                Get
                    Return Me.columnTestSetName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Like the step table's indexer, this casts by index, and an index outside the row
            ''' range makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TestRunsPendingRow
                Get
                    Return CType(Me.Rows(index),TestRunsPendingRow)
                End Get
            End Property
            
            Public Event TestRunsPendingRowChanging As TestRunsPendingRowChangeEventHandler
            
            Public Event TestRunsPendingRowChanged As TestRunsPendingRowChangeEventHandler
            
            Public Event TestRunsPendingRowDeleting As TestRunsPendingRowChangeEventHandler
            
            Public Event TestRunsPendingRowDeleted As TestRunsPendingRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddTestRunsPendingRow(ByVal row As TestRunsPendingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Slot 0 is left Nothing for TestRunsPendingId, and the other thirteen values fill the
            ''' remaining columns by position, so their order must match the order in which the
            ''' columns were added. Unlike the step table, there is no parent row argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddTestRunsPendingRow(ByVal ProjectId As Integer, ByVal TestSetId As Integer, ByVal TesterId As Integer, ByVal Name As String, ByVal CreationDate As Date, ByVal LastUpdateDate As Date, ByVal CountPassed As Integer, ByVal CountFailed As Integer, ByVal CountBlocked As Integer, ByVal CountCaution As Integer, ByVal CountNotRun As Integer, ByVal ProjectName As String, ByVal TestSetName As String) As TestRunsPendingRow
                Dim rowTestRunsPendingRow As TestRunsPendingRow = CType(Me.NewRow,TestRunsPendingRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, TestSetId, TesterId, Name, CreationDate, LastUpdateDate, CountPassed, CountFailed, CountBlocked, CountCaution, CountNotRun, ProjectName, TestSetName}
                rowTestRunsPendingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowTestRunsPendingRow)
                Return rowTestRunsPendingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Uses the same rebinding as the step table's Clone, because the base copies only the
            ''' columns and not the typed fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As TestRunsPendingDataTable = CType(MyBase.Clone,TestRunsPendingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New TestRunsPendingDataTable
            End Function
            
            ''' <summary>
            ''' Looks up all fourteen columns by name. Any name missing from Columns leaves its
            ''' field Nothing, so these names must match the ones the table was built with.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnTestRunsPendingId = Me.Columns("TestRunsPendingId")
                Me.columnProjectId = Me.Columns("ProjectId")
                Me.columnTestSetId = Me.Columns("TestSetId")
                Me.columnTesterId = Me.Columns("TesterId")
                Me.columnName = Me.Columns("Name")
                Me.columnCreationDate = Me.Columns("CreationDate")
                Me.columnLastUpdateDate = Me.Columns("LastUpdateDate")
                Me.columnCountPassed = Me.Columns("CountPassed")
                Me.columnCountFailed = Me.Columns("CountFailed")
                Me.columnCountBlocked = Me.Columns("CountBlocked")
                Me.columnCountCaution = Me.Columns("CountCaution")
                Me.columnCountNotRun = Me.Columns("CountNotRun")
                Me.columnProjectName = Me.Columns("ProjectName")
                Me.columnTestSetName = Me.Columns("TestSetName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
