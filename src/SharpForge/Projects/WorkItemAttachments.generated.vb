' Joins a work item to a project file: two integer foreign keys, the attachment's own integer key,
' and references to the WorkItems and ProjectFiles objects. Each property just reads or writes its
' field. Keys and references can therefore disagree unless the caller sets both.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments))>  _
	Public MustInherit Class WorkItemAttachmentsBase
		Inherits EntityBase
		
		Private workItemIdField As Integer
		
		Private projectFileIdField As Integer
		
		Private workItemAttachmentIdField As Integer
		
		Private workItemIdSourceField As WorkItems
		
		Private projectFileIdSourceField As ProjectFiles
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property WorkItemId() As Integer
			Get
				Return Me.workItemIdField
			End Get
			Set
				Me.workItemIdField = value
			End Set
		End Property
		
		Public Property ProjectFileId() As Integer
			Get
				Return Me.projectFileIdField
			End Get
			Set
				Me.projectFileIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Integer keys default to 0 on a new instance. Because value types are always serialized,
		''' an unset key appears in the XML as 0 rather than being omitted.
		''' </summary>
		Public Property WorkItemAttachmentId() As Integer
			Get
				Return Me.workItemAttachmentIdField
			End Get
			Set
				Me.workItemAttachmentIdField = value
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
		
		Public Property ProjectFileIdSource() As ProjectFiles
			Get
				Return Me.projectFileIdSourceField
			End Get
			Set
				Me.projectFileIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
