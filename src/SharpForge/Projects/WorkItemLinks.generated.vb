' Holds a directed link between two work items: its own integer key, a link type key, from and to
' work item keys, and references to both WorkItems objects and the WorkItemLinkTypes object.
' Direction is carried only by which pair of properties holds which item. Swapping FromWorkItemId
' and ToWorkItemId gives the reverse link.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks))>  _
	Public MustInherit Class WorkItemLinksBase
		Inherits EntityBase
		
		Private workItemLinkIdField As Integer
		
		Private workItemLinkTypeIdField As Integer
		
		Private fromWorkItemIdField As Integer
		
		Private toWorkItemIdField As Integer
		
		Private fromWorkItemIdSourceField As WorkItems
		
		Private toWorkItemIdSourceField As WorkItems
		
		Private workItemLinkTypeIdSourceField As WorkItemLinkTypes
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property WorkItemLinkId() As Integer
			Get
				Return Me.workItemLinkIdField
			End Get
			Set
				Me.workItemLinkIdField = value
			End Set
		End Property
		
		Public Property WorkItemLinkTypeId() As Integer
			Get
				Return Me.workItemLinkTypeIdField
			End Get
			Set
				Me.workItemLinkTypeIdField = value
			End Set
		End Property
		
		''' <summary>
		''' No check compares this with ToWorkItemId, so a link from item 7 to item 7 is stored like
		''' any other.
		''' </summary>
		Public Property FromWorkItemId() As Integer
			Get
				Return Me.fromWorkItemIdField
			End Get
			Set
				Me.fromWorkItemIdField = value
			End Set
		End Property
		
		Public Property ToWorkItemId() As Integer
			Get
				Return Me.toWorkItemIdField
			End Get
			Set
				Me.toWorkItemIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Both source references are typed WorkItems. Assigning one never touches the other or the
		''' matching integer key.
		''' </summary>
		Public Property FromWorkItemIdSource() As WorkItems
			Get
				Return Me.fromWorkItemIdSourceField
			End Get
			Set
				Me.fromWorkItemIdSourceField = value
			End Set
		End Property
		
		Public Property ToWorkItemIdSource() As WorkItems
			Get
				Return Me.toWorkItemIdSourceField
			End Get
			Set
				Me.toWorkItemIdSourceField = value
			End Set
		End Property
		
		Public Property WorkItemLinkTypeIdSource() As WorkItemLinkTypes
			Get
				Return Me.workItemLinkTypeIdSourceField
			End Get
			Set
				Me.workItemLinkTypeIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
