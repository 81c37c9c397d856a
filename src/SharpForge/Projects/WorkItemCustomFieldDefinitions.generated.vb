' Describes a custom field for work items: integer group and definition keys, a second integer
' beside the definition key, a name, an active flag, a display order, display label, description
' and tooltip texts, and a reference to the owning WorkItemGroups object. It also holds two arrays
' of related records, WorkItemCustomFieldData and WorkItemCustomFieldDefinitionsForGroups objects,
' whose DefinitionIdSource properties can point back here. No property validates, sorts or filters
' anything.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions))>  _
	Public MustInherit Class WorkItemCustomFieldDefinitionsBase
		Inherits EntityBase
		
		Private workItemGroupIdField As Integer
		
		Private definitionIdField As Integer
		
		Private originalDefinitionIdField As Integer
		
		Private nameField As String
		
		Private isActiveField As Boolean
		
		Private displayOrderField As Integer
		
		Private displayLabelField As String
		
		Private displayDescriptionField As String
		
		Private displayTooltipField As String
		
		Private workItemGroupIdSourceField As WorkItemGroups
		
		Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData
		
		Private workItemCustomFieldDefinitionsForGroupsCollectionField() As WorkItemCustomFieldDefinitionsForGroups
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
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
		''' This is held apart from DefinitionId. Nothing here copies one to the other, so each must
		''' be set explicitly.
		''' </summary>
		Public Property OriginalDefinitionId() As Integer
			Get
				Return Me.originalDefinitionIdField
			End Get
			Set
				Me.originalDefinitionIdField = value
			End Set
		End Property
		
		Public Property Name() As String
			Get
				Return Me.nameField
			End Get
			Set
				Me.nameField = value
			End Set
		End Property
		
		''' <summary>
		''' A new instance starts with False. A definition created and serialized without setting
		''' this is therefore written as inactive.
		''' </summary>
		Public Property IsActive() As Boolean
			Get
				Return Me.isActiveField
			End Get
			Set
				Me.isActiveField = value
			End Set
		End Property
		
		''' <summary>
		''' The order is stored as given. Nothing here sorts definitions or keeps orders unique, so
		''' two definitions with order 1 are both accepted.
		''' </summary>
		Public Property DisplayOrder() As Integer
			Get
				Return Me.displayOrderField
			End Get
			Set
				Me.displayOrderField = value
			End Set
		End Property
		
		Public Property DisplayLabel() As String
			Get
				Return Me.displayLabelField
			End Get
			Set
				Me.displayLabelField = value
			End Set
		End Property
		
		Public Property DisplayDescription() As String
			Get
				Return Me.displayDescriptionField
			End Get
			Set
				Me.displayDescriptionField = value
			End Set
		End Property
		
		Public Property DisplayTooltip() As String
			Get
				Return Me.displayTooltipField
			End Get
			Set
				Me.displayTooltipField = value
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
		
		''' <summary>
		''' If items in this array point back to this object through DefinitionIdSource,
		''' XmlSerializer finds a circular reference and throws. Only one direction can be populated
		''' when serializing.
		''' </summary>
		Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
			Get
				Return Me.workItemCustomFieldDataCollectionField
			End Get
			Set
				Me.workItemCustomFieldDataCollectionField = value
			End Set
		End Property
		
		Public Property WorkItemCustomFieldDefinitionsForGroupsCollection() As WorkItemCustomFieldDefinitionsForGroups()
			Get
				Return Me.workItemCustomFieldDefinitionsForGroupsCollectionField
			End Get
			Set
				Me.workItemCustomFieldDefinitionsForGroupsCollectionField = value
			End Set
		End Property
	End Class
End Namespace
