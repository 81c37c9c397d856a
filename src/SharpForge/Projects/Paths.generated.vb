' Holds the data for one path record: an application Guid, a path Guid with a second Guid beside
' it, the path text and a lowered copy of it, a reference to the owning Applications object, one
' PersonalizationAllUsers object and an array of PersonalizationPerUser objects. Each property
' only reads or writes its private field, with no checks. Nothing ties a key to its matching
' object reference, so callers must set both.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	''' <summary>
	''' MustInherit means only subclasses such as Paths are ever created. XmlInclude lets
	''' XmlSerializer write and read Paths objects wherever PathsBase is the declared type.
	''' Serializable lets binary formatters copy the private fields directly.
	''' </summary>
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths))>  _
	Public MustInherit Class PathsBase
		Inherits EntityBase
		
		Private applicationIdField As Guid
		
		Private pathIdField As Guid
		
		Private originalPathIdField As Guid
		
		Private pathField As String
		
		Private loweredPathField As String
		
		Private applicationIdSourceField As Applications
		
		Private personalizationAllUsersField As PersonalizationAllUsers
		
		Private personalizationPerUserCollectionField() As PersonalizationPerUser
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property ApplicationId() As Guid
			Get
				Return Me.applicationIdField
			End Get
			Set
				Me.applicationIdField = value
			End Set
		End Property
		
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
		
		Public Property Path() As String
			Get
				Return Me.pathField
			End Get
			Set
				Me.pathField = value
			End Set
		End Property
		
		''' <summary>
		''' This is not computed from Path. Assigning Path leaves it unchanged, so a path of "/Home"
		''' keeps whatever lowered text was last assigned here until someone sets, for example,
		''' "/home".
		''' </summary>
		Public Property LoweredPath() As String
			Get
				Return Me.loweredPathField
			End Get
			Set
				Me.loweredPathField = value
			End Set
		End Property
		
		Public Property ApplicationIdSource() As Applications
			Get
				Return Me.applicationIdSourceField
			End Get
			Set
				Me.applicationIdSourceField = value
			End Set
		End Property
		
		''' <summary>
		''' If the object stored here points back to this path through PathIdSource, the object
		''' graph becomes cyclic, and XmlSerializer throws when it reaches the cycle.
		''' </summary>
		Public Property PersonalizationAllUsers() As PersonalizationAllUsers
			Get
				Return Me.personalizationAllUsersField
			End Get
			Set
				Me.personalizationAllUsersField = value
			End Set
		End Property
		
		Public Property PersonalizationPerUserCollection() As PersonalizationPerUser()
			Get
				Return Me.personalizationPerUserCollectionField
			End Get
			Set
				Me.personalizationPerUserCollectionField = value
			End Set
		End Property
	End Class
End Namespace
