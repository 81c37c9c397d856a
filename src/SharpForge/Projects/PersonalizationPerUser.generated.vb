' Holds one user's settings for one path: an Id Guid with a second Guid beside it, optional path
' and user Guids, a settings byte array, an update time, and references to the Users and Paths
' objects. The path and user keys are Nullable here, so a record can exist with either one absent.
' No setter checks that a key agrees with its object reference.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser))>  _
	Public MustInherit Class PersonalizationPerUserBase
		Inherits EntityBase
		
		Private idField As Guid
		
		Private originalIdField As Guid
		
		Private pathIdField As Nullable(Of Guid)
		
		Private userIdField As Nullable(Of Guid)
		
		Private pageSettingsField() As Byte
		
		Private lastUpdatedDateField As DateTime
		
		Private userIdSourceField As Users
		
		Private pathIdSourceField As Paths
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property Id() As Guid
			Get
				Return Me.idField
			End Get
			Set
				Me.idField = value
			End Set
		End Property
		
		Public Property OriginalId() As Guid
			Get
				Return Me.originalIdField
			End Get
			Set
				Me.originalIdField = value
			End Set
		End Property
		
		''' <summary>
		''' IsNullable makes XmlSerializer write an element marked xsi:nil="true" when the value is
		''' Nothing, instead of dropping the element. Reading that element back yields Nothing.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property PathId() As Nullable(Of Guid)
			Get
				Return Me.pathIdField
			End Get
			Set
				Me.pathIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The user key gets the same nil handling as PathId, so an absent user survives a round
		''' trip through XML as Nothing.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property UserId() As Nullable(Of Guid)
			Get
				Return Me.userIdField
			End Get
			Set
				Me.userIdField = value
			End Set
		End Property
		
		''' <summary>
		''' The settings are written as base64 text. A Nothing array omits the element, while a
		''' zero-length array writes an empty one.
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
		
		Public Property UserIdSource() As Users
			Get
				Return Me.userIdSourceField
			End Get
			Set
				Me.userIdSourceField = value
			End Set
		End Property
		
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
