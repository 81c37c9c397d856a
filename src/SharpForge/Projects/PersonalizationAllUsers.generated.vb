' Holds the page settings shared by all users of one path: two path Guids, a byte array of
' settings, a last-updated time and a back-reference to the Paths object. Properties only store
' and return their fields. LastUpdatedDate is never stamped here and stays DateTime.MinValue until
' it is assigned.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers))>  _
	Public MustInherit Class PersonalizationAllUsersBase
		Inherits EntityBase
		
		Private pathIdField As Guid
		
		Private originalPathIdField As Guid
		
		Private pageSettingsField() As Byte
		
		Private lastUpdatedDateField As DateTime
		
		Private pathIdSourceField As Paths
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property PathId() As Guid
			Get
				Return Me.pathIdField
			End Get
			Set
				Me.pathIdField = value
			End Set
		End Property
		
		Public Property OriginalPathId() As Guid
			Get
				Return Me.originalPathIdField
			End Get
			Set
				Me.originalPathIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The array is serialized as base64 text, so the three bytes 1, 2, 3 become the element
		''' text "AQID". A Nothing array leaves the element out of the XML entirely.
		''' </summary>
		<System.Xml.Serialization.XmlElement(DataType:="base64Binary")>  _
		Public Property PageSettings() As Byte()
			Get
				Return Me.pageSettingsField
			End Get
			Set
				Me.pageSettingsField = value
			End Set
		End Property
		
		Public Property LastUpdatedDate() As DateTime
			Get
				Return Me.lastUpdatedDateField
			End Get
			Set
				Me.lastUpdatedDateField = value
			End Set
		End Property
		
		''' <summary>
		''' Setting this does not change PathId. If the referenced Paths object also points back
		''' here, the graph is cyclic and XmlSerializer refuses to write it.
		''' </summary>
		Public Property PathIdSource() As Paths
			Get
				Return Me.pathIdSourceField
			End Get
			Set
				Me.pathIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
