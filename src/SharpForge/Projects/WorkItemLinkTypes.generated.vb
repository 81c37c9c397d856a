' Describes a kind of link between work items: an integer key, a name, a description and an array
' of the WorkItemLinks that use this kind. It is the parent side of WorkItemLinks, whose
' WorkItemLinkTypeIdSource can point back here.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes))>  _
	Public MustInherit Class WorkItemLinkTypesBase
		Inherits EntityBase
		
		Private workItemLinkTypeIdField As Integer
		
		Private nameField As String
		
		Private descriptionField As String
		
		Private workItemLinksCollectionField() As WorkItemLinks
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property WorkItemLinkTypeId() As Integer
			Get
				Return Me.workItemLinkTypeIdField
			End Get
			Set
				Me.workItemLinkTypeIdField = value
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
		
		Public Property Description() As String
			Get
				Return Me.descriptionField
			End Get
			Set
				Me.descriptionField = value
			End Set
		End Property
		
		''' <summary>
		''' Nothing keeps this array in step with the links' WorkItemLinkTypeId values. Filling both
		''' directions makes the graph cyclic, which XmlSerializer rejects.
		''' </summary>
		Public Property WorkItemLinksCollection() As WorkItemLinks()
			Get
				Return Me.workItemLinksCollectionField
			End Get
			Set
				Me.workItemLinksCollectionField = value
			End Set
		End Property
	End Class
End Namespace
