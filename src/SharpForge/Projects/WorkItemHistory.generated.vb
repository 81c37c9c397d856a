' Holds one history entry of a work item: its integer key, the work item key, a change log string,
' the Guid of the changing user, and a reference to the WorkItems object. The user is kept only as
' a Guid, with no matching object reference.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory))>  _
	Public MustInherit Class WorkItemHistoryBase
		Inherits EntityBase
		
		Private workItemHistoryIdField As Integer
		
		Private workItemIdField As Integer
		
		Private changeLogField As String
		
		Private changeUserIdField As Guid
		
		Private workItemIdSourceField As WorkItems
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property WorkItemHistoryId() As Integer
			Get
				Return Me.workItemHistoryIdField
			End Get
			Set
				Me.workItemHistoryIdField = value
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
		
		''' <summary>
		''' The log is free text stored unchanged. Nothing here formats it or appends it to an
		''' earlier entry.
		''' </summary>
		Public Property ChangeLog() As String
			Get
				Return Me.changeLogField
			End Get
			Set
				Me.changeLogField = value
			End Set
		End Property
		
		''' <summary>
		''' A fresh instance holds Guid.Empty, and nothing here fills in the current user.
		''' </summary>
		Public Property ChangeUserId() As Guid
			Get
				Return Me.changeUserIdField
			End Get
			Set
				Me.changeUserIdField = value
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
	End Class
End Namespace
