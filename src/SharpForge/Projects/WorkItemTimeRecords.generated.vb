' Holds time logged against a work item: its integer key, group and work item keys, a user Guid,
' hours and minutes as separate integers, a comment, the date the time applies to, a creation
' time, and references to the Users, WorkItems and WorkItemGroups objects. All properties pass
' values straight through, so no totals, rounding or range checks happen here.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords))>  _
	Public MustInherit Class WorkItemTimeRecordsBase
		Inherits EntityBase
		
		Private timeRecordIdField As Integer
		
		Private workItemGroupIdField As Integer
		
		Private workItemIdField As Integer
		
		Private userIdField As Guid
		
		Private hoursField As Integer
		
		Private minutesField As Integer
		
		Private commentField As String
		
		Private timeEntryDateField As DateTime
		
		Private createdDateField As DateTime
		
		Private userIdSourceField As Users
		
		Private workItemIdSourceField As WorkItems
		
		Private workItemGroupIdSourceField As WorkItemGroups
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property TimeRecordId() As Integer
			Get
				Return Me.timeRecordIdField
			End Get
			Set
				Me.timeRecordIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The group key is stored beside the work item key and is not derived from WorkItemId.
		''' </summary>
		Public Property WorkItemGroupId() As Integer
			Get
				Return Me.workItemGroupIdField
			End Get
			Set
				Me.workItemGroupIdField = value
			End Set
		End Property
		
		Public Property WorkItemId() As Integer
			Get
				Return Me.workItemIdField
			End Get
			Set
				Me.workItemIdField = value
			End Set
		End Property
		
		Public Property UserId() As Guid
			Get
				Return Me.userIdField
			End Get
			Set
				Me.userIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Hours and Minutes are independent and never normalized. Hours 1 with Minutes 90 stays
		''' that way rather than becoming 2 and 30, so a total in minutes is Hours * 60 + Minutes,
		''' which here is 150. Negative values are accepted as well.
		''' </summary>
		Public Property Hours() As Integer
			Get
				Return Me.hoursField
			End Get
			Set
				Me.hoursField = value
			End Set
		End Property
		
		Public Property Minutes() As Integer
			Get
				Return Me.minutesField
			End Get
			Set
				Me.minutesField = value
			End Set
		End Property
		
		Public Property Comment() As String
			Get
				Return Me.commentField
			End Get
			Set
				Me.commentField = value
			End Set
		End Property
		
		''' <summary>
		''' This is kept apart from CreatedDate, so an entry can record work on an earlier day than
		''' the one it was made. Neither date is filled in automatically.
		''' </summary>
		Public Property TimeEntryDate() As DateTime
			Get
				Return Me.timeEntryDateField
			End Get
			Set
				Me.timeEntryDateField = value
			End Set
		End Property
		
		Public Property CreatedDate() As DateTime
			Get
				Return Me.createdDateField
			End Get
			Set
				Me.createdDateField = value
			End Set
		End Property
		
		''' <summary>
		''' Setting this does not change UserId, and UserId does not load a Users object.
		''' </summary>
		Public Property UserIdSource() As Users
			Get
				Return Me.userIdSourceField
			End Get
			Set
				Me.userIdSourceField = value
			End Set
		End Property
		
		Public Property WorkItemIdSource() As WorkItems
			Get
				Return Me.workItemIdSourceField
			End Get
			Set
				Me.workItemIdSourceField = value
			End Set
		End Property
		
		Public Property WorkItemGroupIdSource() As WorkItemGroups
			Get
				Return Me.workItemGroupIdSourceField
			End Get
			Set
				Me.workItemGroupIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
