' Holds one custom field value: its own integer key, the integer keys of a definition, a work item
' group and a work item, the value as a string, and references to the matching WorkItems,
' WorkItemCustomFieldDefinitions and WorkItemGroups objects. It is the child side of
' WorkItemCustomFieldDefinitions, whose collection property holds objects of this kind. Neither
' side fills in the other.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData))>  _
	Public MustInherit Class WorkItemCustomFieldDataBase
		Inherits EntityBase
		
		Private customFieldDataIdField As Integer
		
		Private definitionIdField As Integer
		
		Private workItemGroupIdField As Integer
		
		Private workItemIdField As Integer
		
		Private fieldDataField As String
		
		Private workItemIdSourceField As WorkItems
		
		Private definitionIdSourceField As WorkItemCustomFieldDefinitions
		
		Private workItemGroupIdSourceField As WorkItemGroups
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property CustomFieldDataId() As Integer
			Get
				Return Me.customFieldDataIdField
			End Get
			Set
				Me.customFieldDataIdField = value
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
		''' The group key is stored separately from the group held by the definition, so this
		''' record's group and its definition's group are not forced to match.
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
		
		''' <summary>
		''' Every value is kept as text whatever the field's kind, so a number such as 42 is stored
		''' as "42". No conversion or check happens here.
		''' </summary>
		Public Property FieldData() As String
			Get
				Return Me.fieldDataField
			End Get
			Set
				Me.fieldDataField = value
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
