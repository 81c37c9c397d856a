Option Strict Off
Option Explicit On

' Rewritten piece between IncidentData.Designer.vb and IncidentData.vb: the end of
' IncidentDataTable and the start of IncidentResolutionDataTable.

Namespace SpiraTestService
Partial Public Class IncidentData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriorityIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeverityIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeverityId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentStatusIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentStatusId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenerIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenerId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestRunStepIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestRunStepId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetectedReleaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetectedReleaseId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResolvedReleaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResolvedReleaseId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerifiedReleaseIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerifiedReleaseId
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
        Public ReadOnly Property CreationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompletionPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletionPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstimatedEffortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimatedEffort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualEffortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualEffort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttachmentsYnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachmentsYn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriorityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeverityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeverityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentStatusNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentStatusName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentTypeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetectedReleaseVersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetectedReleaseVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResolvedReleaseVersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResolvedReleaseVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerifiedReleaseVersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerifiedReleaseVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriorityColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeverityColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeverityColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentStatusOpenStatusYnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentStatusOpenStatusYn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentRow
            Get
                Return CType(Me.Rows(index),IncidentRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIncidentRow(ByVal row As IncidentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIncidentRow( _
                    ByVal ProjectId As Integer,  _
                    ByVal PriorityId As Integer,  _
                    ByVal SeverityId As Integer,  _
                    ByVal IncidentStatusId As Integer,  _
                    ByVal IncidentTypeId As Integer,  _
                    ByVal OpenerId As Integer,  _
                    ByVal OwnerId As Integer,  _
                    ByVal TestRunStepId As Integer,  _
                    ByVal DetectedReleaseId As Integer,  _
                    ByVal ResolvedReleaseId As Integer,  _
                    ByVal VerifiedReleaseId As Integer,  _
                    ByVal Name As String,  _
                    ByVal Description As String,  _
                    ByVal CreationDate As Date,  _
                    ByVal StartDate As Date,  _
                    ByVal ClosedDate As Date,  _
                    ByVal CompletionPercent As Integer,  _
                    ByVal EstimatedEffort As Integer,  _
                    ByVal ActualEffort As Integer,  _
                    ByVal LastUpdateDate As Date,  _
                    ByVal AttachmentsYn As String,  _
                    ByVal PriorityName As String,  _
                    ByVal SeverityName As String,  _
                    ByVal IncidentStatusName As String,  _
                    ByVal IncidentTypeName As String,  _
                    ByVal OpenerName As String,  _
                    ByVal OwnerName As String,  _
                    ByVal ProjectName As String,  _
                    ByVal DetectedReleaseVersionNumber As String,  _
                    ByVal ResolvedReleaseVersionNumber As String,  _
                    ByVal VerifiedReleaseVersionNumber As String,  _
                    ByVal PriorityColor As String,  _
                    ByVal SeverityColor As String,  _
                    ByVal IncidentStatusOpenStatusYn As String,  _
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
                    ByVal List10 As Integer) As IncidentRow
            Dim rowIncidentRow As IncidentRow = CType(Me.NewRow,IncidentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectId, PriorityId, SeverityId, IncidentStatusId, IncidentTypeId, OpenerId, OwnerId, TestRunStepId, DetectedReleaseId, ResolvedReleaseId, VerifiedReleaseId, Name, Description, CreationDate, StartDate, ClosedDate, CompletionPercent, EstimatedEffort, ActualEffort, LastUpdateDate, AttachmentsYn, PriorityName, SeverityName, IncidentStatusName, IncidentTypeName, OpenerName, OwnerName, ProjectName, DetectedReleaseVersionNumber, ResolvedReleaseVersionNumber, VerifiedReleaseVersionNumber, PriorityColor, SeverityColor, IncidentStatusOpenStatusYn, Text01, Text02, Text03, Text04, Text05, Text06, Text07, Text08, Text09, Text10, List01, List02, List03, List04, List05, List06, List07, List08, List09, List10}
            rowIncidentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIncidentRow)
            Return rowIncidentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIncidentId(ByVal IncidentId As Integer) As IncidentRow
            Return CType(Me.Rows.Find(New Object() {IncidentId}),IncidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncidentDataTable = CType(MyBase.Clone,IncidentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncidentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIncidentId = MyBase.Columns("IncidentId")
            Me.columnProjectId = MyBase.Columns("ProjectId")
            Me.columnPriorityId = MyBase.Columns("PriorityId")
            Me.columnSeverityId = MyBase.Columns("SeverityId")
            Me.columnIncidentStatusId = MyBase.Columns("IncidentStatusId")
            Me.columnIncidentTypeId = MyBase.Columns("IncidentTypeId")
            Me.columnOpenerId = MyBase.Columns("OpenerId")
            Me.columnOwnerId = MyBase.Columns("OwnerId")
            Me.columnTestRunStepId = MyBase.Columns("TestRunStepId")
            Me.columnDetectedReleaseId = MyBase.Columns("DetectedReleaseId")
            Me.columnResolvedReleaseId = MyBase.Columns("ResolvedReleaseId")
            Me.columnVerifiedReleaseId = MyBase.Columns("VerifiedReleaseId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCreationDate = MyBase.Columns("CreationDate")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnClosedDate = MyBase.Columns("ClosedDate")
            Me.columnCompletionPercent = MyBase.Columns("CompletionPercent")
            Me.columnEstimatedEffort = MyBase.Columns("EstimatedEffort")
            Me.columnActualEffort = MyBase.Columns("ActualEffort")
            Me.columnLastUpdateDate = MyBase.Columns("LastUpdateDate")
            Me.columnAttachmentsYn = MyBase.Columns("AttachmentsYn")
            Me.columnPriorityName = MyBase.Columns("PriorityName")
            Me.columnSeverityName = MyBase.Columns("SeverityName")
            Me.columnIncidentStatusName = MyBase.Columns("IncidentStatusName")
            Me.columnIncidentTypeName = MyBase.Columns("IncidentTypeName")
            Me.columnOpenerName = MyBase.Columns("OpenerName")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnDetectedReleaseVersionNumber = MyBase.Columns("DetectedReleaseVersionNumber")
            Me.columnResolvedReleaseVersionNumber = MyBase.Columns("ResolvedReleaseVersionNumber")
            Me.columnVerifiedReleaseVersionNumber = MyBase.Columns("VerifiedReleaseVersionNumber")
            Me.columnPriorityColor = MyBase.Columns("PriorityColor")
            Me.columnSeverityColor = MyBase.Columns("SeverityColor")
            Me.columnIncidentStatusOpenStatusYn = MyBase.Columns("IncidentStatusOpenStatusYn")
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
            Me.columnIncidentId = New Global.System.Data.DataColumn("IncidentId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentId)
            Me.columnProjectId = New Global.System.Data.DataColumn("ProjectId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectId)
            Me.columnPriorityId = New Global.System.Data.DataColumn("PriorityId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityId)
            Me.columnSeverityId = New Global.System.Data.DataColumn("SeverityId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityId)
            Me.columnIncidentStatusId = New Global.System.Data.DataColumn("IncidentStatusId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentStatusId)
            Me.columnIncidentTypeId = New Global.System.Data.DataColumn("IncidentTypeId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentTypeId)
            Me.columnOpenerId = New Global.System.Data.DataColumn("OpenerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenerId)
            Me.columnOwnerId = New Global.System.Data.DataColumn("OwnerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerId)
            Me.columnTestRunStepId = New Global.System.Data.DataColumn("TestRunStepId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestRunStepId)
            Me.columnDetectedReleaseId = New Global.System.Data.DataColumn("DetectedReleaseId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectedReleaseId)
            Me.columnResolvedReleaseId = New Global.System.Data.DataColumn("ResolvedReleaseId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResolvedReleaseId)
            Me.columnVerifiedReleaseId = New Global.System.Data.DataColumn("VerifiedReleaseId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerifiedReleaseId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCreationDate = New Global.System.Data.DataColumn("CreationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreationDate)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnClosedDate = New Global.System.Data.DataColumn("ClosedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedDate)
            Me.columnCompletionPercent = New Global.System.Data.DataColumn("CompletionPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletionPercent)
            Me.columnEstimatedEffort = New Global.System.Data.DataColumn("EstimatedEffort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimatedEffort)
            Me.columnActualEffort = New Global.System.Data.DataColumn("ActualEffort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualEffort)
            Me.columnLastUpdateDate = New Global.System.Data.DataColumn("LastUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateDate)
            Me.columnAttachmentsYn = New Global.System.Data.DataColumn("AttachmentsYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachmentsYn)
            Me.columnPriorityName = New Global.System.Data.DataColumn("PriorityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityName)
            Me.columnSeverityName = New Global.System.Data.DataColumn("SeverityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityName)
            Me.columnIncidentStatusName = New Global.System.Data.DataColumn("IncidentStatusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentStatusName)
            Me.columnIncidentTypeName = New Global.System.Data.DataColumn("IncidentTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentTypeName)
            Me.columnOpenerName = New Global.System.Data.DataColumn("OpenerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenerName)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnDetectedReleaseVersionNumber = New Global.System.Data.DataColumn("DetectedReleaseVersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectedReleaseVersionNumber)
            Me.columnResolvedReleaseVersionNumber = New Global.System.Data.DataColumn("ResolvedReleaseVersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResolvedReleaseVersionNumber)
            Me.columnVerifiedReleaseVersionNumber = New Global.System.Data.DataColumn("VerifiedReleaseVersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerifiedReleaseVersionNumber)
            Me.columnPriorityColor = New Global.System.Data.DataColumn("PriorityColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityColor)
            Me.columnSeverityColor = New Global.System.Data.DataColumn("SeverityColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverityColor)
            Me.columnIncidentStatusOpenStatusYn = New Global.System.Data.DataColumn("IncidentStatusOpenStatusYn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentStatusOpenStatusYn)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkIncident", New Global.System.Data.DataColumn() {Me.columnIncidentId}, true))
            Me.columnIncidentId.AutoIncrement = true
            Me.columnIncidentId.AutoIncrementSeed = -1
            Me.columnIncidentId.AutoIncrementStep = -1
            Me.columnIncidentId.AllowDBNull = false
            Me.columnIncidentId.ReadOnly = true
            Me.columnIncidentId.Unique = true
            Me.columnProjectId.AllowDBNull = false
            Me.columnIncidentStatusId.AllowDBNull = false
            Me.columnIncidentTypeId.AllowDBNull = false
            Me.columnOpenerId.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnCreationDate.AllowDBNull = false
            Me.columnCompletionPercent.AllowDBNull = false
            Me.columnLastUpdateDate.AllowDBNull = false
            Me.columnAttachmentsYn.AllowDBNull = false
            Me.columnPriorityName.ReadOnly = true
            Me.columnSeverityName.ReadOnly = true
            Me.columnIncidentStatusName.ReadOnly = true
            Me.columnIncidentTypeName.ReadOnly = true
            Me.columnOpenerName.ReadOnly = true
            Me.columnOwnerName.ReadOnly = true
            Me.columnProjectName.ReadOnly = true
            Me.columnDetectedReleaseVersionNumber.ReadOnly = true
            Me.columnResolvedReleaseVersionNumber.ReadOnly = true
            Me.columnVerifiedReleaseVersionNumber.ReadOnly = true
            Me.columnPriorityColor.ReadOnly = true
            Me.columnSeverityColor.ReadOnly = true
            Me.columnIncidentStatusOpenStatusYn.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncidentRow() As IncidentRow
            Return CType(Me.NewRow,IncidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IncidentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IncidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IncidentRowChangedEvent) Is Nothing) Then
                RaiseEvent IncidentRowChanged(Me, New IncidentRowChangeEvent(CType(e.Row,IncidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IncidentRowChangingEvent) Is Nothing) Then
                RaiseEvent IncidentRowChanging(Me, New IncidentRowChangeEvent(CType(e.Row,IncidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IncidentRowDeletedEvent) Is Nothing) Then
                RaiseEvent IncidentRowDeleted(Me, New IncidentRowChangeEvent(CType(e.Row,IncidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IncidentRowDeletingEvent) Is Nothing) Then
                RaiseEvent IncidentRowDeleting(Me, New IncidentRowChangeEvent(CType(e.Row,IncidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIncidentRow(ByVal row As IncidentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As IncidentData = New IncidentData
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
            attribute2.FixedValue = "IncidentDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IncidentResolutionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIncidentResolutionId As Global.System.Data.DataColumn
        
        Private columnIncidentId As Global.System.Data.DataColumn
        
        Private columnCreatorId As Global.System.Data.DataColumn
        
        Private columnResolution As Global.System.Data.DataColumn
        
        Private columnCreationDate As Global.System.Data.DataColumn
        
        Private columnCreatorName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IncidentResolution"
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
        Public ReadOnly Property IncidentResolutionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentResolutionId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncidentIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatorId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResolutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResolution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatorName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IncidentResolutionRow
            Get
                Return CType(Me.Rows(index),IncidentResolutionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentResolutionRowChanging As IncidentResolutionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentResolutionRowChanged As IncidentResolutionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentResolutionRowDeleting As IncidentResolutionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event IncidentResolutionRowDeleted As IncidentResolutionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIncidentResolutionRow(ByVal row As IncidentResolutionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIncidentResolutionRow( _
                    ByVal parentIncidentRowByfkIncidentIncidentResolution As IncidentRow,  _
                    ByVal CreatorId As Integer,  _
                    ByVal Resolution As String,  _
                    ByVal CreationDate As Date,  _
                    ByVal CreatorName As String) As IncidentResolutionRow
            Dim rowIncidentResolutionRow As IncidentResolutionRow = CType(Me.NewRow,IncidentResolutionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, CreatorId, Resolution, CreationDate, CreatorName}
            If (Not (parentIncidentRowByfkIncidentIncidentResolution) Is Nothing) Then
                columnValuesArray(1) = parentIncidentRowByfkIncidentIncidentResolution(0)
            End If
            rowIncidentResolutionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIncidentResolutionRow)
            Return rowIncidentResolutionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIncidentResolutionId(ByVal IncidentResolutionId As Integer) As IncidentResolutionRow
            Return CType(Me.Rows.Find(New Object() {IncidentResolutionId}),IncidentResolutionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncidentResolutionDataTable = CType(MyBase.Clone,IncidentResolutionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncidentResolutionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIncidentResolutionId = MyBase.Columns("IncidentResolutionId")
            Me.columnIncidentId = MyBase.Columns("IncidentId")
            Me.columnCreatorId = MyBase.Columns("CreatorId")
            Me.columnResolution = MyBase.Columns("Resolution")
            Me.columnCreationDate = MyBase.Columns("CreationDate")
            Me.columnCreatorName = MyBase.Columns("CreatorName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIncidentResolutionId = New Global.System.Data.DataColumn("IncidentResolutionId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentResolutionId)
            Me.columnIncidentId = New Global.System.Data.DataColumn("IncidentId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentId)
            Me.columnCreatorId = New Global.System.Data.DataColumn("CreatorId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatorId)
            Me.columnResolution = New Global.System.Data.DataColumn("Resolution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResolution)
            Me.columnCreationDate = New Global.System.Data.DataColumn("CreationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreationDate)
            Me.columnCreatorName = New Global.System.Data.DataColumn("CreatorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatorName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pkIncidentResolution", New Global.System.Data.DataColumn() {Me.columnIncidentResolutionId}, true))
            Me.columnIncidentResolutionId.AutoIncrement = true
            Me.columnIncidentResolutionId.AutoIncrementSeed = -1
            Me.columnIncidentResolutionId.AutoIncrementStep = -1
            Me.columnIncidentResolutionId.AllowDBNull = false
            Me.columnIncidentResolutionId.ReadOnly = true
            Me.columnIncidentResolutionId.Unique = true
            Me.columnIncidentId.AllowDBNull = false
            Me.columnCreatorId.AllowDBNull = false
            Me.columnResolution.AllowDBNull = false
            Me.columnCreationDate.AllowDBNull = false
            Me.columnCreatorName.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncidentResolutionRow() As IncidentResolutionRow
            Return CType(Me.NewRow,IncidentResolutionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IncidentResolutionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IncidentResolutionRow)
        End Function
        
    End Class
    
End Class
End Namespace
