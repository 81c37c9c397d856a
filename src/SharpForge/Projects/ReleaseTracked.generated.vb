' Links a user to a release: an integer release key, a user Guid, the record's own integer key, an
' integer subscription type, a creation time, and references to the Users and Releases objects.
' Each key and its reference are independent fields, so setting ReleaseIdSource does not change
' ReleaseId. No property validates its value.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked))>  _
	Public MustInherit Class ReleaseTrackedBase
		Inherits EntityBase
		
		Private releaseIdField As Integer
		
		Private userIdField As Guid
		
		Private releaseTrackedIdField As Integer
		
		Private subscriptionTypeField As Integer
		
		Private createdDateField As DateTime
		
		Private userIdSourceField As Users
		
		Private releaseIdSourceField As Releases
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Property ReleaseId() As Integer
			Get
				Return Me.releaseIdField
			End Get
			Set
				Me.releaseIdField = value
			End Set
		End Property
		
		Public Property UserId() As Guid
			Get
				Return Me.userIdField
			End Get
			Set
				Me.userIdField = value
			End Set
		End Property
		
		Public Property ReleaseTrackedId() As Integer
			Get
				Return Me.releaseTrackedIdField
			End Get
			Set
				Me.releaseTrackedIdField = value
			End Set
		End Property
		
		''' <summary>
		''' A bare Integer with no range check. Any value is stored and serialized as is, including
		''' the 0 a fresh instance holds.
		''' </summary>
		Public Property SubscriptionType() As Integer
			Get
				Return Me.subscriptionTypeField
			End Get
			Set
				Me.subscriptionTypeField = value
			End Set
		End Property
		
		''' <summary>
		''' Never set automatically. A new instance holds DateTime.MinValue until it is assigned,
		''' and XmlSerializer writes that value like any other.
		''' </summary>
		Public Property CreatedDate() As DateTime
			Get
				Return Me.createdDateField
			End Get
			Set
				Me.createdDateField = value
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
		
		Public Property ReleaseIdSource() As Releases
			Get
				Return Me.releaseIdSourceField
			End Get
			Set
				Me.releaseIdSourceField = value
			End Set
		End Property
	End Class
End Namespace
