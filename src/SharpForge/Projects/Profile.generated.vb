' Holds one user's stored profile: a user Guid with a second Guid beside it, a names string, a
' string of values, a byte array of values, an update time and a reference to the Users object.
' The three profile fields are stored as given. Nothing here parses PropertyNames or checks it
' against the two value fields, so any link between them is kept by the code that fills them.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile))>  _
	Public MustInherit Class ProfileBase
		Inherits EntityBase
		
		Private userIdField As Guid
		
		Private originalUserIdField As Guid
		
		Private propertyNamesField As String
		
		Private propertyValuesStringField As String
		
		Private propertyValuesBinaryField() As Byte
		
		Private lastUpdatedDateField As DateTime
		
		Private userIdSourceField As Users
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property UserId() As Guid
			Get
				Return Me.userIdField
			End Get
			Set
				Me.userIdField = value
			End Set
		End Property
		
		Public Property OriginalUserId() As Guid
			Get
				Return Me.originalUserIdField
			End Get
			Set
				Me.originalUserIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The names are held as one opaque string. Empty text is accepted, and Nothing leaves the
		''' element out of the serialized XML.
		''' </summary>
		Public Property PropertyNames() As String
			Get
				Return Me.propertyNamesField
			End Get
			Set
				Me.propertyNamesField = value
			End Set
		End Property
		
		Public Property PropertyValuesString() As String
			Get
				Return Me.propertyValuesStringField
			End Get
			Set
				Me.propertyValuesStringField = value
			End Set
		End Property
		
		''' <summary>
		''' The values are written as base64 text in XML. A zero-length array gives an empty
		''' element, while Nothing omits the element.
		''' </summary>
		<System.Xml.Serialization.XmlElement(DataType:="base64Binary")>  _
		Public Property PropertyValuesBinary() As Byte()
			Get
				Return Me.propertyValuesBinaryField
			End Get
			Set
				Me.propertyValuesBinaryField = value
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
		
		Public Property UserIdSource() As Users
			Get
				Return Me.userIdSourceField
			End Get
			Set
				Me.userIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
