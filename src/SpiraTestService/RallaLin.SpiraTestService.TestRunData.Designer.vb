Option Strict Off
Option Explicit On

Namespace SpiraTestService
Partial Public Class TestRunData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestRunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList02Null()
            Me(Me.tableTestRun.List02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList03Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList03Null()
            Me(Me.tableTestRun.List03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList04Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList04Null()
            Me(Me.tableTestRun.List04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList05Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList05Null()
            Me(Me.tableTestRun.List05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList06Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList06Null()
            Me(Me.tableTestRun.List06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList07Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList07Null()
            Me(Me.tableTestRun.List07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList08Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList08Null()
            Me(Me.tableTestRun.List08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList09Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList09Null()
            Me(Me.tableTestRun.List09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList10Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList10Null()
            Me(Me.tableTestRun.List10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTestRunStepRows() As TestRunStepRow()
            If (Me.Table.ChildRelations("fkTestRunTestRunStep") Is Nothing) Then
                Return New TestRunStepRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunTestRunStep")),TestRunStepRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetExecutionStatusRows() As ExecutionStatusRow()
            If (Me.Table.ChildRelations("fkTestRunExecutionStatus") Is Nothing) Then
                Return New ExecutionStatusRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunExecutionStatus")),ExecutionStatusRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUserRows() As UserRow()
            If (Me.Table.ChildRelations("fkTestRunTester") Is Nothing) Then
                Return New UserRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunTester")),UserRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetReleaseRows() As ReleaseRow()
            If (Me.Table.ChildRelations("fkTestRunRelease") Is Nothing) Then
                Return New ReleaseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunRelease")),ReleaseRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTestSetRows() As TestSetRow()
            If (Me.Table.ChildRelations("fkTestRunTestSet") Is Nothing) Then
                Return New TestSetRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunTestSet")),TestSetRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTestRunTypeRows() As TestRunTypeRow()
            If (Me.Table.ChildRelations("fkTestRunTestRunType") Is Nothing) Then
                Return New TestRunTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkTestRunTestRunType")),TestRunTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TestRunStepRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestRunStep As TestRunStepDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestRunStep = CType(Me.Table,TestRunStepDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunStepId() As Integer
            Get
                Return CType(Me(Me.tableTestRunStep.TestRunStepIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunStep.TestRunStepIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunId() As Integer
            Get
                Return CType(Me(Me.tableTestRunStep.TestRunIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunStep.TestRunIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestStepId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.TestStepIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestStepId in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.TestStepIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecutionStatusId() As Integer
            Get
                Return CType(Me(Me.tableTestRunStep.ExecutionStatusIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunStep.ExecutionStatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableTestRunStep.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableTestRunStep.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Return CType(Me(Me.tableTestRunStep.PositionColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunStep.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpectedResult() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.ExpectedResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ExpectedResult in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.ExpectedResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleData() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.SampleDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SampleData in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.SampleDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualResult() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.ActualResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ActualResult in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.ActualResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestCaseId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.TestCaseIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestCaseId in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.TestCaseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecutionStatusName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunStep.ExecutionStatusNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ExecutionStatusName in Tabelle TestRunStep ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunStep.ExecutionStatusNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunRow() As TestRunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkTestRunTestRunStep")),TestRunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkTestRunTestRunStep"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestStepIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.TestStepIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestStepIdNull()
            Me(Me.tableTestRunStep.TestStepIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpectedResultNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.ExpectedResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpectedResultNull()
            Me(Me.tableTestRunStep.ExpectedResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleDataNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.SampleDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleDataNull()
            Me(Me.tableTestRunStep.SampleDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualResultNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.ActualResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualResultNull()
            Me(Me.tableTestRunStep.ActualResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestCaseIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.TestCaseIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestCaseIdNull()
            Me(Me.tableTestRunStep.TestCaseIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutionStatusNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRunStep.ExecutionStatusNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutionStatusNameNull()
            Me(Me.tableTestRunStep.ExecutionStatusNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TestRunsPendingRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestRunsPending As TestRunsPendingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestRunsPending = CType(Me.Table,TestRunsPendingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunsPendingId() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.TestRunsPendingIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.TestRunsPendingIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectId() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.ProjectIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.ProjectIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestSetId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRunsPending.TestSetIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestSetId in Tabelle TestRunsPending ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunsPending.TestSetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterId() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.TesterIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.TesterIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableTestRunsPending.NameColumn),String)
            End Get
            Set
                Me(Me.tableTestRunsPending.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreationDate() As Date
            Get
                Return CType(Me(Me.tableTestRunsPending.CreationDateColumn),Date)
            End Get
            Set
                Me(Me.tableTestRunsPending.CreationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastUpdateDate() As Date
            Get
                Return CType(Me(Me.tableTestRunsPending.LastUpdateDateColumn),Date)
            End Get
            Set
                Me(Me.tableTestRunsPending.LastUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountPassed() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.CountPassedColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.CountPassedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountFailed() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.CountFailedColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.CountFailedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountBlocked() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.CountBlockedColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.CountBlockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountCaution() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.CountCautionColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.CountCautionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountNotRun() As Integer
            Get
                Return CType(Me(Me.tableTestRunsPending.CountNotRunColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunsPending.CountNotRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunsPending.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ProjectName in Tabelle TestRunsPending ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunsPending.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestSetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRunsPending.TestSetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestSetName in Tabelle TestRunsPending ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRunsPending.TestSetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestSetIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRunsPending.TestSetIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestSetIdNull()
            Me(Me.tableTestRunsPending.TestSetIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRunsPending.ProjectNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNameNull()
            Me(Me.tableTestRunsPending.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestSetNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRunsPending.TestSetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestSetNameNull()
            Me(Me.tableTestRunsPending.TestSetNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ExecutionStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableExecutionStatus As ExecutionStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExecutionStatus = CType(Me.Table,ExecutionStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecutionStatusId() As Integer
            Get
                Return CType(Me(Me.tableExecutionStatus.ExecutionStatusIdColumn),Integer)
            End Get
            Set
                Me(Me.tableExecutionStatus.ExecutionStatusIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableExecutionStatus.NameColumn),String)
            End Get
            Set
                Me(Me.tableExecutionStatus.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActiveYn() As String
            Get
                Return CType(Me(Me.tableExecutionStatus.ActiveYnColumn),String)
            End Get
            Set
                Me(Me.tableExecutionStatus.ActiveYnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunRow() As TestRunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkTestRunExecutionStatus")),TestRunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkTestRunExecutionStatus"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TestRunTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestRunType As TestRunTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestRunType = CType(Me.Table,TestRunTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunTypeId() As Integer
            Get
                Return CType(Me(Me.tableTestRunType.TestRunTypeIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestRunType.TestRunTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableTestRunType.NameColumn),String)
            End Get
            Set
                Me(Me.tableTestRunType.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActiveYn() As String
            Get
                Return CType(Me(Me.tableTestRunType.ActiveYnColumn),String)
            End Get
            Set
                Me(Me.tableTestRunType.ActiveYnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunRow() As TestRunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkTestRunTestRunType")),TestRunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkTestRunTestRunType"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserRow
        Inherits Global.System.Data.DataRow
        
        Private tableUser As UserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUser = CType(Me.Table,UserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserId() As Integer
            Get
                Return CType(Me(Me.tableUser.UserIdColumn),Integer)
            End Get
            Set
                Me(Me.tableUser.UserIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableUser.NameColumn),String)
            End Get
            Set
                Me(Me.tableUser.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActiveYn() As String
            Get
                Return CType(Me(Me.tableUser.ActiveYnColumn),String)
            End Get
            Set
                Me(Me.tableUser.ActiveYnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunRow() As TestRunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkTestRunTester")),TestRunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkTestRunTester"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReleaseRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelease As ReleaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelease = CType(Me.Table,ReleaseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseId() As Integer
            Get
                Return CType(Me(Me.tableRelease.ReleaseIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRelease.ReleaseIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableRelease.NameColumn),String)
            End Get
            Set
                Me(Me.tableRelease.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNumber() As String
            Get
                Return CType(Me(Me.tableRelease.VersionNumberColumn),String)
            End Get
            Set
                Me(Me.tableRelease.VersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunRow() As TestRunRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkTestRunRelease")),TestRunRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fkTestRunRelease"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TestSetRow
        Inherits Global.System.Data.DataRow
        
        Private tableTestSet As TestSetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestSet = CType(Me.Table,TestSetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestSetId() As Integer
            Get
                Return CType(Me(Me.tableTestSet.TestSetIdColumn),Integer)
            End Get
            Set
                Me(Me.tableTestSet.TestSetIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableTestSet.NameColumn),String)
            End Get
            Set
                Me(Me.tableTestSet.NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
