' Ties a custom field definition to a work item group: a Guid key with a second Guid beside it,
' integer group and definition keys, and references to the WorkItemCustomFieldDefinitions and
' WorkItemGroups objects. Instances of its subclass are what WorkItemCustomFieldDefinitions holds
' in its ForGroups collection. The record's own key is a Guid, while the keys it links are
' integers.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups))>  _
	Public MustInherit Class WorkItemCustomFieldDefinitionsForGroupsBase
		Inherits EntityBase
		
		Private workItemTypeForgeGroupIdField As Guid
		
		Private originalWorkItemTypeForgeGroupIdField As Guid
		
		Private workItemGroupIdField As Integer
		
		Private definitionIdField As Integer
		
		Private definitionIdSourceField As WorkItemCustomFieldDefinitions
		
		Private workItemGroupIdSourceField As WorkItemGroups
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' A fresh instance holds Guid.Empty here, and nothing in this type assigns a new Guid.
		''' </summary>
		Public Property WorkItemTypeForgeGroupId() As Guid
			Get
				Return Me.workItemTypeForgeGroupIdField
			End Get
			Set
				Me.workItemTypeForgeGroupIdField = value
			End Set
		End Property
		
		Public Property OriginalWorkItemTypeForgeGroupId() As Guid
			Get
				Return Me.originalWorkItemTypeForgeGroupIdField
			End Get
			Set
				Me.originalWorkItemTypeForgeGroupIdField = value
			End Set
		End Property
		
		Public Property WorkItemGroupId() As Integer
			Get
				Return Me.workItemGroupIdField
			End Get
			Set
				Me.workItemGroupIdField = value
			End Set
		End Property
		
		Public Property DefinitionId() As Integer
			Get
				Return Me.definitionIdField
			End Get
			Set
				Me.definitionIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Setting this does not update DefinitionId. A definition that also lists this record in
		''' its collection forms a cycle that XmlSerializer refuses to write.
		''' </summary>
		Public Property DefinitionIdSource() As WorkItemCustomFieldDefinitions
			Get
				Return Me.definitionIdSourceField
			End Get
			Set
				Me.definitionIdSourceField = value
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
