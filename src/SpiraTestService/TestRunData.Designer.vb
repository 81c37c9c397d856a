Option Strict Off
Option Explicit On

Namespace SpiraTestService
Partial Public Class TestRunData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestRunDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExecutionStatusNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutionStatusName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReleaseVersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestSetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestSetName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TestRunRow
            Get
                Return CType(Me.Rows(index),TestRunRow)
            End Get
        End Property
        
        Public Event TestRunRowChanging As TestRunRowChangeEventHandler
        
        Public Event TestRunRowChanged As TestRunRowChangeEventHandler
        
        Public Event TestRunRowDeleting As TestRunRowChangeEventHandler
        
        Public Event TestRunRowDeleted As TestRunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTestRunRow(ByVal row As TestRunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTestRunRow( _
                    ByVal Name As String,  _
                    ByVal Description As String,  _
                    ByVal TestCaseId As Integer,  _
                    ByVal TestRunTypeId As Integer,  _
                    ByVal TesterId As Integer,  _
                    ByVal ExecutionStatusId As Integer,  _
                    ByVal ReleaseId As Integer,  _
                    ByVal TestSetId As Integer,  _
                    ByVal TestRunsPendingId As Integer,  _
                    ByVal EstimatedDuration As Integer,  _
                    ByVal ActualDuration As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal RunnerName As String,  _
                    ByVal RunnerTestName As String,  _
                    ByVal RunnerAssertCount As Integer,  _
                    ByVal RunnerMessage As String,  _
                    ByVal RunnerStackTrace As String,  _
                    ByVal AttachmentsYn As String,  _
                    ByVal TestRunTypeName As String,  _
                    ByVal TesterName As String,  _
                    ByVal ExecutionStatusName As String,  _
                    ByVal ReleaseName As String,  _
                    ByVal ReleaseVersionNumber As String,  _
                    ByVal TestSetName As String,  _
                    ByVal Text01 As String,  _
                    ByVal Text02 As String,  _
                    ByVal Text03 As String,  _
                    ByVal Text04 As String,  _
                    ByVal Text05 As String,  _
                    ByVal Text06 As String,  _
                    ByVal Text07 As String,  _
                    ByVal Text08 As String,  _
                    ByVal Text09 As String,  _
                    ByVal Text10 As String,  _
                    ByVal List01 As Integer,  _
                    ByVal List02 As Integer,  _
                    ByVal List03 As Integer,  _
                    ByVal List04 As Integer,  _
                    ByVal List05 As Integer,  _
                    ByVal List06 As Integer,  _
                    ByVal List07 As Integer,  _
                    ByVal List08 As Integer,  _
                    ByVal List09 As Integer,  _
                    ByVal List10 As Integer) As TestRunRow
            Dim rowTestRunRow As TestRunRow = CType(Me.NewRow,TestRunRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, TestCaseId, TestRunTypeId, TesterId, ExecutionStatusId, ReleaseId, TestSetId, TestRunsPendingId, EstimatedDuration, ActualDuration, StartDate, EndDate, RunnerName, RunnerTestName, RunnerAssertCount, RunnerMessage, RunnerStackTrace, AttachmentsYn, TestRunTypeName, TesterName, ExecutionStatusName, ReleaseName, ReleaseVersionNumber, TestSetName, Text01, Text02, Text03, Text04, Text05, Text06, Text07, Text08, Text09, Text10, List01, List02, List03, List04, List05, List06, List07, List08, List09, List10}
            rowTestRunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTestRunRow)
            Return rowTestRunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTestRunId(ByVal TestRunId As Integer) As TestRunRow
            Return CType(Me.Rows.Find(New Object() {TestRunId}),TestRunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TestRunDataTable = CType(MyBase.Clone,TestRunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TestRunDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTestRunId = MyBase.Columns("TestRunId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTestCaseId = MyBase.Columns("TestCaseId")
            Me.columnTestRunTypeId = MyBase.Columns("TestRunTypeId")
            Me.columnTesterId = MyBase.Columns("TesterId")
            Me.columnExecutionStatusId = MyBase.Columns("ExecutionStatusId")
            Me.columnReleaseId = MyBase.Columns("ReleaseId")
            Me.columnTestSetId = MyBase.Columns("TestSetId")
            Me.columnTestRunsPendingId = MyBase.Columns("TestRunsPendingId")
            Me.columnEstimatedDuration = MyBase.Columns("EstimatedDuration")
            Me.columnActualDuration = MyBase.Columns("ActualDuration")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnRunnerName = MyBase.Columns("RunnerName")
            Me.columnRunnerTestName = MyBase.Columns("RunnerTestName")
            Me.columnRunnerAssertCount = MyBase.Columns("RunnerAssertCount")
            Me.columnRunnerMessage = MyBase.Columns("RunnerMessage")
            Me.columnRunnerStackTrace = MyBase.Columns("RunnerStackTrace")
            Me.columnAttachmentsYn = MyBase.Columns("AttachmentsYn")
            Me.columnTestRunTypeName = MyBase.Columns("TestRunTypeName")
            Me.columnTesterName = MyBase.Columns("TesterName")
            Me.columnExecutionStatusName = MyBase.Columns("ExecutionStatusName")
            Me.columnReleaseName = MyBase.Columns("ReleaseName")
            Me.columnReleaseVersionNumber = MyBase.Columns("ReleaseVersionNumber")
            Me.columnTestSetName = MyBase.Columns("TestSetName")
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
            Me.columnTestRunId = New Global.System.Data.DataColumn("TestRunId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestRunId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTestCaseId = New Global.System.Data.DataColumn("TestCaseId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestCaseId)
            Me.columnTestRunTypeId = New Global.System.Data.DataColumn("TestRunTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestRunTypeId)
            Me.columnTesterId = New Global.System.Data.DataColumn("TesterId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterId)
            Me.columnExecutionStatusId = New Global.System.Data.DataColumn("ExecutionStatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutionStatusId)
            Me.columnReleaseId = New Global.System.Data.DataColumn("ReleaseId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseId)
            Me.columnTestSetId = New Global.System.Data.DataColumn("TestSetId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestSetId)
            Me.columnTestRunsPendingId = New Global.System.Data.DataColumn("TestRunsPendingId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestRunsPendingId)
            Me.columnEstimatedDuration = New Global.System.Data.DataColumn("EstimatedDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedDuration)
            Me.columnActualDuration = New Global.System.Data.DataColumn("ActualDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualDuration)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnRunnerName = New Global.System.Data.DataColumn("RunnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunnerName)
            Me.columnRunnerTestName = New Global.System.Data.DataColumn("RunnerTestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunnerTestName)
            Me.columnRunnerAssertCount = New Global.System.Data.DataColumn("RunnerAssertCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunnerAssertCount)
            Me.columnRunnerMessage = New Global.System.Data.DataColumn("RunnerMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunnerMessage)
            Me.columnRunnerStackTrace = New Global.System.Data.DataColumn("RunnerStackTrace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunnerStackTrace)
            Me.columnAttachmentsYn = New Global.System.Data.DataColumn("AttachmentsYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentsYn)
            Me.columnTestRunTypeName = New Global.System.Data.DataColumn("TestRunTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestRunTypeName)
            Me.columnTesterName = New Global.System.Data.DataColumn("TesterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterName)
            Me.columnExecutionStatusName = New Global.System.Data.DataColumn("ExecutionStatusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutionStatusName)
            Me.columnReleaseName = New Global.System.Data.DataColumn("ReleaseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseName)
            Me.columnReleaseVersionNumber = New Global.System.Data.DataColumn("ReleaseVersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseVersionNumber)
            Me.columnTestSetName = New Global.System.Data.DataColumn("TestSetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestSetName)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkTestRun", New Global.System.Data.DataColumn() {Me.columnTestRunId}, true))
            Me.columnTestRunId.AutoIncrement = true
            Me.columnTestRunId.AutoIncrementSeed = -1
            Me.columnTestRunId.AutoIncrementStep = -1
            Me.columnTestRunId.AllowDBNull = false
            Me.columnTestRunId.ReadOnly = true
            Me.columnTestRunId.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnTestCaseId.AllowDBNull = false
            Me.columnTestRunTypeId.AllowDBNull = false
            Me.columnTesterId.AllowDBNull = false
            Me.columnExecutionStatusId.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnAttachmentsYn.AllowDBNull = false
            Me.columnTestRunTypeName.ReadOnly = true
            Me.columnTesterName.ReadOnly = true
            Me.columnExecutionStatusName.ReadOnly = true
            Me.columnReleaseName.ReadOnly = true
            Me.columnReleaseVersionNumber.ReadOnly = true
            Me.columnTestSetName.ReadOnly = true
            Me.columnText01.ReadOnly = true
            Me.columnText02.ReadOnly = true
            Me.columnText03.ReadOnly = true
            Me.columnText04.ReadOnly = true
            Me.columnText05.ReadOnly = true
            Me.columnText06.ReadOnly = true
            Me.columnText07.ReadOnly = true
            Me.columnText08.ReadOnly = true
            Me.columnText09.ReadOnly = true
            Me.columnText10.ReadOnly = true
            Me.columnList01.ReadOnly = true
            Me.columnList02.ReadOnly = true
            Me.columnList03.ReadOnly = true
            Me.columnList04.ReadOnly = true
            Me.columnList05.ReadOnly = true
            Me.columnList06.ReadOnly = true
            Me.columnList07.ReadOnly = true
            Me.columnList08.ReadOnly = true
            Me.columnList09.ReadOnly = true
            Me.columnList10.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTestRunRow() As TestRunRow
            Return CType(Me.NewRow,TestRunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TestRunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TestRunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TestRunRowChanged(Me, New TestRunRowChangeEvent(CType(e.Row,TestRunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TestRunRowChanging(Me, New TestRunRowChangeEvent(CType(e.Row,TestRunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TestRunRowDeleted(Me, New TestRunRowChangeEvent(CType(e.Row,TestRunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TestRunRowDeleting(Me, New TestRunRowChangeEvent(CType(e.Row,TestRunRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTestRunRow(ByVal row As TestRunRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TestRunData = New TestRunData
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
            attribute2.FixedValue = "TestRunDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TestRunStepDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTestRunStepId As Global.System.Data.DataColumn
        
        Private columnTestRunId As Global.System.Data.DataColumn
        
        Private columnTestStepId As Global.System.Data.DataColumn
        
        Private columnExecutionStatusId As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnExpectedResult As Global.System.Data.DataColumn
        
        Private columnSampleData As Global.System.Data.DataColumn
        
        Private columnActualResult As Global.System.Data.DataColumn
        
        Private columnTestCaseId As Global.System.Data.DataColumn
        
        Private columnExecutionStatusName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TestRunStep"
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
        
    End Class
    
End Class
End Namespace
