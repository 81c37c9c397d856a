' Defines XML- and binary-serializable entity objects for forums, roles, portal, project and forum
' permissions, and work-item classifications. Each entity is split into an abstract base, which
' holds the private fields and properties, and an empty concrete subclass that code creates. Every
' property is a plain get/set over its backing field, with no validation and no change
' notification. Entities refer to each other twice: by a scalar key such as ForumId or RoleId, and
' by an object reference in a matching ...Source property. Parents also hold child arrays in
' ...Collection properties, and nothing keeps these keys, references and arrays in step, so code
' that builds a graph must set every side itself.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace SharpForge.Projects
	
	''' <summary>
	''' DebuggerStepThrough makes the debugger step over these trivial accessors, and
	''' DesignerCategory("code") opens the file in the code view rather than a designer.
	''' XmlInclude(GetType(Forums)) registers the concrete subclass, so XmlSerializer can write or
	''' read a Forums instance where ForumsBase is the declared type, tagging it with xsi:type;
	''' without it, such an instance makes the serializer throw. XmlType places the type in the XML
	''' namespace shared by every type here, so both ends of an exchange must use the same one.
	''' Serializable lets formatter-based serialization copy all fields, including the child arrays
	''' and references.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class ForumsBase
		Inherits EntityBase
		
		''' <summary>
		''' Integer key of the forum; it defaults to 0 until set, and nothing in this class assigns
		''' it or checks it for uniqueness.
		''' </summary>
		Private forumIdField As Integer
		
		''' <summary>
		''' Guid key, while ForumId is an Integer; PortalPermissionsBase.PortalId is also a Guid, so
		''' the two can be compared directly.
		''' </summary>
		Private portalIdField As Guid
		
		''' <summary>
		''' IsActive, IsModerated and EnableAnonymousPosting are stored as Short, not Boolean. Each
		''' setter accepts any Short value, so callers must agree on which values mean on and off.
		''' XmlSerializer writes them as numbers, not as true/false text.
		''' </summary>
		Private isActiveField As Short
		
		''' <summary>
		''' Scalar key of the forum's group. forumGroupIdSourceField holds the group object, and
		''' setting either one leaves the other unchanged.
		''' </summary>
		Private forumGroupIdField As Integer
		
		Private nameField As String
		
		Private descriptionField As String
		
		''' <summary>
		''' DateTime is a value type, so a forum whose creation date was never set reports
		''' DateTime.MinValue rather than Nothing.
		''' </summary>
		Private dateCreatedField As DateTime
		
		Private urlField As String
		
		Private isModeratedField As Short
		
		''' <summary>
		''' Stored exactly as given; zero and negative values are accepted because the setter has no
		''' range check.
		''' </summary>
		Private daysToViewField As Integer
		
		Private sortOrderField As Integer
		
		''' <summary>
		''' TotalPosts and TotalThreads are stored counters, not computed ones. Nothing here
		''' recounts ForumPostsCollection or ForumThreadsCollection, so an object holding three
		''' ForumPosts in its array still reports TotalPosts = 0 until TotalPosts is assigned.
		''' </summary>
		Private totalPostsField As Integer
		
		Private totalThreadsField As Integer
		
		Private enableAnonymousPostingField As Short
		
		''' <summary>
		''' The MostRecent... fields are copies of values, not a reference to a ForumPosts or
		''' ForumThreads object. They keep whatever was last assigned even when the child arrays
		''' change.
		''' </summary>
		Private mostRecentPostIdField As Integer
		
		Private mostRecentThreadIdField As Integer
		
		Private mostRecentThreadRepliesField As Integer
		
		Private mostRecentPostSubjectField As String
		
		Private mostRecentPostAuthorField As String
		
		''' <summary>
		''' Nullable, so this one MostRecent... value can be explicitly absent. The other
		''' MostRecent... fields can only fall back to 0, DateTime.MinValue or Nothing.
		''' </summary>
		Private mostRecentPostAuthorIdField As Nullable(Of Guid)
		
		Private mostRecentPostDateField As DateTime
		
		''' <summary>
		''' Another stored counter; it is not derived from the posts array.
		''' </summary>
		Private postsToModerateField As Integer
		
		''' <summary>
		''' Object form of ForumGroupId. It is Nothing by default, and XmlSerializer omits the
		''' element while it is Nothing.
		''' </summary>
		Private forumGroupIdSourceField As ForumGroups
		
		''' <summary>
		''' Every child array in this class starts as Nothing, not as an empty array. Readers must
		''' test for Nothing before using Length or For Each, or they get a NullReferenceException.
		''' </summary>
		Private forumPermissionsCollectionField() As ForumPermissions
		
		Private forumTrackedCollectionField() As ForumTracked
		
		Private forumThreadsCollectionField() As ForumThreads
		
		Private forumPostsCollectionField() As ForumPosts
		
		''' <summary>
		''' Like every property in the file, this is a pass-through to the field, with no validation
		''' or syncing with related fields.
		''' </summary>
		Public Property ForumId() As Integer
			Get
				Return Me.forumIdField
			End Get
			Set
				Me.forumIdField = value
			End Set
		End Property
		
		Public Property PortalId() As Guid
			Get
				Return Me.portalIdField
			End Get
			Set
				Me.portalIdField = value
			End Set
		End Property
		
		Public Property IsActive() As Short
			Get
				Return Me.isActiveField
			End Get
			Set
				Me.isActiveField = value
			End Set
		End Property
		
		Public Property ForumGroupId() As Integer
			Get
				Return Me.forumGroupIdField
			End Get
			Set
				Me.forumGroupIdField = value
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
		
		Public Property DateCreated() As DateTime
			Get
				Return Me.dateCreatedField
			End Get
			Set
				Me.dateCreatedField = value
			End Set
		End Property
		
		Public Property Url() As String
			Get
				Return Me.urlField
			End Get
			Set
				Me.urlField = value
			End Set
		End Property
		
		Public Property IsModerated() As Short
			Get
				Return Me.isModeratedField
			End Get
			Set
				Me.isModeratedField = value
			End Set
		End Property
		
		Public Property DaysToView() As Integer
			Get
				Return Me.daysToViewField
			End Get
			Set
				Me.daysToViewField = value
			End Set
		End Property
		
		Public Property SortOrder() As Integer
			Get
				Return Me.sortOrderField
			End Get
			Set
				Me.sortOrderField = value
			End Set
		End Property
		
		''' <summary>
		''' The getter returns the stored counter as is; assigning posts through
		''' ForumPostsCollection does not change it.
		''' </summary>
		Public Property TotalPosts() As Integer
			Get
				Return Me.totalPostsField
			End Get
			Set
				Me.totalPostsField = value
			End Set
		End Property
		
		Public Property TotalThreads() As Integer
			Get
				Return Me.totalThreadsField
			End Get
			Set
				Me.totalThreadsField = value
			End Set
		End Property
		
		Public Property EnableAnonymousPosting() As Short
			Get
				Return Me.enableAnonymousPostingField
			End Get
			Set
				Me.enableAnonymousPostingField = value
			End Set
		End Property
		
		Public Property MostRecentPostId() As Integer
			Get
				Return Me.mostRecentPostIdField
			End Get
			Set
				Me.mostRecentPostIdField = value
			End Set
		End Property
		
		Public Property MostRecentThreadId() As Integer
			Get
				Return Me.mostRecentThreadIdField
			End Get
			Set
				Me.mostRecentThreadIdField = value
			End Set
		End Property
		
		Public Property MostRecentThreadReplies() As Integer
			Get
				Return Me.mostRecentThreadRepliesField
			End Get
			Set
				Me.mostRecentThreadRepliesField = value
			End Set
		End Property
		
		Public Property MostRecentPostSubject() As String
			Get
				Return Me.mostRecentPostSubjectField
			End Get
			Set
				Me.mostRecentPostSubjectField = value
			End Set
		End Property
		
		Public Property MostRecentPostAuthor() As String
			Get
				Return Me.mostRecentPostAuthorField
			End Get
			Set
				Me.mostRecentPostAuthorField = value
			End Set
		End Property
		
		''' <summary>
		''' IsNullable:=true makes XmlSerializer write an element marked xsi:nil when the value is
		''' missing, instead of leaving the element out. On reading, such an element comes back as a
		''' Nullable with no value.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property MostRecentPostAuthorId() As Nullable(Of Guid)
			Get
				Return Me.mostRecentPostAuthorIdField
			End Get
			Set
				Me.mostRecentPostAuthorIdField = value
			End Set
		End Property
		
		Public Property MostRecentPostDate() As DateTime
			Get
				Return Me.mostRecentPostDateField
			End Get
			Set
				Me.mostRecentPostDateField = value
			End Set
		End Property
		
		Public Property PostsToModerate() As Integer
			Get
				Return Me.postsToModerateField
			End Get
			Set
				Me.postsToModerateField = value
			End Set
		End Property
		
		''' <summary>
		''' Assigning a group here does not copy its id into ForumGroupId, so set both when building
		''' a forum if the key and the object must agree.
		''' </summary>
		Public Property ForumGroupIdSource() As ForumGroups
			Get
				Return Me.forumGroupIdSourceField
			End Get
			Set
				Me.forumGroupIdSourceField = value
			End Set
		End Property
		
		''' <summary>
		''' The getter returns the stored array itself, not a copy, so changes a caller makes to its
		''' elements are seen through this forum. Changing its length means assigning a new array
		''' through the setter.
		''' </summary>
		Public Property ForumPermissionsCollection() As ForumPermissions()
			Get
				Return Me.forumPermissionsCollectionField
			End Get
			Set
				Me.forumPermissionsCollectionField = value
			End Set
		End Property
		
		Public Property ForumTrackedCollection() As ForumTracked()
			Get
				Return Me.forumTrackedCollectionField
			End Get
			Set
				Me.forumTrackedCollectionField = value
			End Set
		End Property
		
		Public Property ForumThreadsCollection() As ForumThreads()
			Get
				Return Me.forumThreadsCollectionField
			End Get
			Set
				Me.forumThreadsCollectionField = value
			End Set
		End Property
		
		''' <summary>
		''' Arrays have a fixed length, so adding a post means building a new array and assigning it
		''' here; the counters above stay as they were.
		''' </summary>
		Public Property ForumPostsCollection() As ForumPosts()
			Get
				Return Me.forumPostsCollectionField
			End Get
			Set
				Me.forumPostsCollectionField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass that holds no state; all of it lives in ForumPermissionsBase. It is
	''' the type to instantiate, because the base is MustInherit.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class ForumPermissions
		Inherits ForumPermissionsBase
		
	End Class
	
	''' <summary>
	''' Links one role to one forum, both by key (RoleId, ForumId) and by reference (RoleIdSource,
	''' ForumIdSource), and holds one Byte value for each forum action. XmlInclude registers
	''' ForumPermissions as the concrete form the serializer may meet.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class ForumPermissionsBase
		Inherits EntityBase
		
		''' <summary>
		''' PermissionId and OriginalPermissionId are separate Guids with independent setters. They
		''' hold the same value only if the caller assigns it to both.
		''' </summary>
		Private permissionIdField As Guid
		
		Private originalPermissionIdField As Guid
		
		''' <summary>
		''' Integer to match ForumsBase.ForumId; changing it does not change ForumIdSource.
		''' </summary>
		Private forumIdField As Integer
		
		Private roleIdField As Guid
		
		''' <summary>
		''' The twelve action fields, View through Attachment, are Bytes, so each can hold 0 to 255.
		''' The setters do not limit them to 0 and 1, and this code gives no meaning to any
		''' particular value.
		''' </summary>
		Private viewField As Byte
		
		Private readField As Byte
		
		Private postField As Byte
		
		Private replyField As Byte
		
		Private editField As Byte
		
		Private deleteField As Byte
		
		Private stickyField As Byte
		
		Private announceField As Byte
		
		Private createPollField As Byte
		
		Private voteField As Byte
		
		Private moderateField As Byte
		
		Private attachmentField As Byte
		
		''' <summary>
		''' RoleIdSource and ForumIdSource mirror RolesBase.ForumPermissionsCollection and
		''' ForumsBase.ForumPermissionsCollection. If both directions are filled, the graph has a
		''' cycle, which XmlSerializer rejects with an exception. Only one direction should
		''' therefore be populated when the object is written as XML.
		''' </summary>
		Private roleIdSourceField As Roles
		
		Private forumIdSourceField As Forums
		
		Public Property PermissionId() As Guid
			Get
				Return Me.permissionIdField
			End Get
			Set
				Me.permissionIdField = value
			End Set
		End Property
		
		Public Property OriginalPermissionId() As Guid
			Get
				Return Me.originalPermissionIdField
			End Get
			Set
				Me.originalPermissionIdField = value
			End Set
		End Property
		
		Public Property ForumId() As Integer
			Get
				Return Me.forumIdField
			End Get
			Set
				Me.forumIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Guid, to match RolesBase.RoleId; it is independent of RoleIdSource.
		''' </summary>
		Public Property RoleId() As Guid
			Get
				Return Me.roleIdField
			End Get
			Set
				Me.roleIdField = value
			End Set
		End Property
		
		Public Property View() As Byte
			Get
				Return Me.viewField
			End Get
			Set
				Me.viewField = value
			End Set
		End Property
		
		Public Property Read() As Byte
			Get
				Return Me.readField
			End Get
			Set
				Me.readField = value
			End Set
		End Property
		
		Public Property Post() As Byte
			Get
				Return Me.postField
			End Get
			Set
				Me.postField = value
			End Set
		End Property
		
		Public Property Reply() As Byte
			Get
				Return Me.replyField
			End Get
			Set
				Me.replyField = value
			End Set
		End Property
		
		Public Property Edit() As Byte
			Get
				Return Me.editField
			End Get
			Set
				Me.editField = value
			End Set
		End Property
		
		Public Property Delete() As Byte
			Get
				Return Me.deleteField
			End Get
			Set
				Me.deleteField = value
			End Set
		End Property
		
		Public Property Sticky() As Byte
			Get
				Return Me.stickyField
			End Get
			Set
				Me.stickyField = value
			End Set
		End Property
		
		Public Property Announce() As Byte
			Get
				Return Me.announceField
			End Get
			Set
				Me.announceField = value
			End Set
		End Property
		
		Public Property CreatePoll() As Byte
			Get
				Return Me.createPollField
			End Get
			Set
				Me.createPollField = value
			End Set
		End Property
		
		Public Property Vote() As Byte
			Get
				Return Me.voteField
			End Get
			Set
				Me.voteField = value
			End Set
		End Property
		
		Public Property Moderate() As Byte
			Get
				Return Me.moderateField
			End Get
			Set
				Me.moderateField = value
			End Set
		End Property
		
		Public Property Attachment() As Byte
			Get
				Return Me.attachmentField
			End Get
			Set
				Me.attachmentField = value
			End Set
		End Property
		
		Public Property RoleIdSource() As Roles
			Get
				Return Me.roleIdSourceField
			End Get
			Set
				Me.roleIdSourceField = value
			End Set
		End Property
		
		''' <summary>
		''' Typed as the concrete Forums class, so XmlSerializer writes it without an xsi:type
		''' marker.
		''' </summary>
		Public Property ForumIdSource() As Forums
			Get
				Return Me.forumIdSourceField
			End Get
			Set
				Me.forumIdSourceField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass of RolesBase, and the form in which roles are created and
	''' serialized.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class Roles
		Inherits RolesBase
		
	End Class
	
	''' <summary>
	''' Role record keyed by a Guid RoleId and scoped by ApplicationId. Every permission type in
	''' this file points at it, and it holds arrays of those permission rows plus the users linked
	''' through UsersInRoles.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class RolesBase
		Inherits EntityBase
		
		''' <summary>
		''' Scalar key of the application; applicationIdSourceField holds the object form, and the
		''' two are set independently.
		''' </summary>
		Private applicationIdField As Guid
		
		Private roleIdField As Guid
		
		''' <summary>
		''' Kept apart from RoleId in the same way as OriginalPermissionId: setting RoleId leaves
		''' this value untouched.
		''' </summary>
		Private originalRoleIdField As Guid
		
		Private roleNameField As String
		
		''' <summary>
		''' Stored independently of RoleName, because the RoleName setter neither lower-cases nor
		''' copies anything. Assigning RoleName = "Admins" leaves LoweredRoleName at its old value
		''' until "admins" is assigned to it as well.
		''' </summary>
		Private loweredRoleNameField As String
		
		Private descriptionField As String
		
		Private applicationIdSourceField As Applications
		
		''' <summary>
		''' Holds Users objects directly, while usersInRolesCollectionField holds the link rows. The
		''' two arrays are filled separately, so their lengths and order need not match.
		''' </summary>
		Private usersCollection_From_UsersInRolesField() As Users
		
		''' <summary>
		''' Reverse side of PortalPermissionsBase.RoleIdSource; filling both sides makes a cycle
		''' that XML serialization cannot write.
		''' </summary>
		Private portalPermissionsCollectionField() As PortalPermissions
		
		Private projectPermissionsCollectionField() As ProjectPermissions
		
		Private workItemClassificationPermissionsCollectionField() As WorkItemClassificationPermissions
		
		Private usersInRolesCollectionField() As UsersInRoles
		
		''' <summary>
		''' Reverse side of ForumPermissionsBase.RoleIdSource, with the same cycle rule.
		''' </summary>
		Private forumPermissionsCollectionField() As ForumPermissions
		
		Public Property ApplicationId() As Guid
			Get
				Return Me.applicationIdField
			End Get
			Set
				Me.applicationIdField = value
			End Set
		End Property
		
		Public Property RoleId() As Guid
			Get
				Return Me.roleIdField
			End Get
			Set
				Me.roleIdField = value
			End Set
		End Property
		
		Public Property OriginalRoleId() As Guid
			Get
				Return Me.originalRoleIdField
			End Get
			Set
				Me.originalRoleIdField = value
			End Set
		End Property
		
		''' <summary>
		''' Pass-through setter; LoweredRoleName must be updated separately.
		''' </summary>
		Public Property RoleName() As String
			Get
				Return Me.roleNameField
			End Get
			Set
				Me.roleNameField = value
			End Set
		End Property
		
		Public Property LoweredRoleName() As String
			Get
				Return Me.loweredRoleNameField
			End Get
			Set
				Me.loweredRoleNameField = value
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
		
		Public Property ApplicationIdSource() As Applications
			Get
				Return Me.applicationIdSourceField
			End Get
			Set
				Me.applicationIdSourceField = value
			End Set
		End Property
		
		''' <summary>
		''' Returns the stored array, or Nothing if it was never assigned.
		''' </summary>
		Public Property UsersCollection_From_UsersInRoles() As Users()
			Get
				Return Me.usersCollection_From_UsersInRolesField
			End Get
			Set
				Me.usersCollection_From_UsersInRolesField = value
			End Set
		End Property
		
		Public Property PortalPermissionsCollection() As PortalPermissions()
			Get
				Return Me.portalPermissionsCollectionField
			End Get
			Set
				Me.portalPermissionsCollectionField = value
			End Set
		End Property
		
		Public Property ProjectPermissionsCollection() As ProjectPermissions()
			Get
				Return Me.projectPermissionsCollectionField
			End Get
			Set
				Me.projectPermissionsCollectionField = value
			End Set
		End Property
		
		Public Property WorkItemClassificationPermissionsCollection() As WorkItemClassificationPermissions()
			Get
				Return Me.workItemClassificationPermissionsCollectionField
			End Get
			Set
				Me.workItemClassificationPermissionsCollectionField = value
			End Set
		End Property
		
		Public Property UsersInRolesCollection() As UsersInRoles()
			Get
				Return Me.usersInRolesCollectionField
			End Get
			Set
				Me.usersInRolesCollectionField = value
			End Set
		End Property
		
		Public Property ForumPermissionsCollection() As ForumPermissions()
			Get
				Return Me.forumPermissionsCollectionField
			End Get
			Set
				Me.forumPermissionsCollectionField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass of PortalPermissionsBase.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class PortalPermissions
		Inherits PortalPermissionsBase
		
	End Class
	
	''' <summary>
	''' Same shape as ForumPermissionsBase, keyed by a Guid PortalId, with seven Can... Byte values
	''' for portal-wide actions. XmlInclude registers PortalPermissions for the serializer.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class PortalPermissionsBase
		Inherits EntityBase
		
		''' <summary>
		''' Separate from originalPermissionIdField; the two setters do not touch each other.
		''' </summary>
		Private permissionIdField As Guid
		
		Private originalPermissionIdField As Guid
		
		Private portalIdField As Guid
		
		Private roleIdField As Guid
		
		''' <summary>
		''' CanSignUp through CanManagePermissions are Bytes with no range check, as in
		''' ForumPermissionsBase.
		''' </summary>
		Private canSignUpField As Byte
		
		Private canLoginField As Byte
		
		Private canCreateNewProjectField As Byte
		
		Private canEditDetailsField As Byte
		
		Private canDeleteField As Byte
		
		Private canManageRolesField As Byte
		
		Private canManagePermissionsField As Byte
		
		''' <summary>
		''' RoleIdSource and PortalIdSource are references that start as Nothing; setting them does
		''' not update RoleId or PortalId.
		''' </summary>
		Private roleIdSourceField As Roles
		
		Private portalIdSourceField As Portals
		
		Public Property PermissionId() As Guid
			Get
				Return Me.permissionIdField
			End Get
			Set
				Me.permissionIdField = value
			End Set
		End Property
		
		Public Property OriginalPermissionId() As Guid
			Get
				Return Me.originalPermissionIdField
			End Get
			Set
				Me.originalPermissionIdField = value
			End Set
		End Property
		
		Public Property PortalId() As Guid
			Get
				Return Me.portalIdField
			End Get
			Set
				Me.portalIdField = value
			End Set
		End Property
		
		Public Property RoleId() As Guid
			Get
				Return Me.roleIdField
			End Get
			Set
				Me.roleIdField = value
			End Set
		End Property
		
		Public Property CanSignUp() As Byte
			Get
				Return Me.canSignUpField
			End Get
			Set
				Me.canSignUpField = value
			End Set
		End Property
		
		Public Property CanLogin() As Byte
			Get
				Return Me.canLoginField
			End Get
			Set
				Me.canLoginField = value
			End Set
		End Property
		
		Public Property CanCreateNewProject() As Byte
			Get
				Return Me.canCreateNewProjectField
			End Get
			Set
				Me.canCreateNewProjectField = value
			End Set
		End Property
		
		Public Property CanEditDetails() As Byte
			Get
				Return Me.canEditDetailsField
			End Get
			Set
				Me.canEditDetailsField = value
			End Set
		End Property
		
		Public Property CanDelete() As Byte
			Get
				Return Me.canDeleteField
			End Get
			Set
				Me.canDeleteField = value
			End Set
		End Property
		
		Public Property CanManageRoles() As Byte
			Get
				Return Me.canManageRolesField
			End Get
			Set
				Me.canManageRolesField = value
			End Set
		End Property
		
		Public Property CanManagePermissions() As Byte
			Get
				Return Me.canManagePermissionsField
			End Get
			Set
				Me.canManagePermissionsField = value
			End Set
		End Property
		
		''' <summary>
		''' Assigning a role here does not add this row to that role's PortalPermissionsCollection.
		''' </summary>
		Public Property RoleIdSource() As Roles
			Get
				Return Me.roleIdSourceField
			End Get
			Set
				Me.roleIdSourceField = value
			End Set
		End Property
		
		Public Property PortalIdSource() As Portals
			Get
				Return Me.portalIdSourceField
			End Get
			Set
				Me.portalIdSourceField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass of ProjectPermissionsBase.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class ProjectPermissions
		Inherits ProjectPermissionsBase
		
	End Class
	
	''' <summary>
	''' Per-role, per-project permission row with thirty-four Byte values in groups for the project,
	''' Svn, the wiki, releases, forums, work items and administration. XmlInclude registers
	''' ProjectPermissions for the serializer.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class ProjectPermissionsBase
		Inherits EntityBase
		
		Private permissionIdField As Guid
		
		Private originalPermissionIdField As Guid
		
		''' <summary>
		''' Guid key of the project; projectIdSourceField holds the object form, and the two are set
		''' independently.
		''' </summary>
		Private projectIdField As Guid
		
		Private roleIdField As Guid
		
		Private projectViewField As Byte
		
		Private projectEditDetailsField As Byte
		
		Private projectDeleteField As Byte
		
		''' <summary>
		''' The Svn... values are plain Bytes, like the rest; this class does nothing with them
		''' beyond storing them.
		''' </summary>
		Private svnReaderField As Byte
		
		Private svnWriterField As Byte
		
		Private svnWikiReaderField As Byte
		
		Private svnWikiWriterField As Byte
		
		Private releaseCreateField As Byte
		
		Private releaseEditField As Byte
		
		Private releaseViewField As Byte
		
		''' <summary>
		''' The Forum... group repeats the actions of ForumPermissionsBase at project level and adds
		''' ForumAdmin, which ForumPermissionsBase lacks. Nothing in this file combines a
		''' project-level value with a forum-level one.
		''' </summary>
		Private forumViewField As Byte
		
		Private forumReadField As Byte
		
		Private forumPostField As Byte
		
		Private forumReplyField As Byte
		
		Private forumEditField As Byte
		
		Private forumDeleteField As Byte
		
		Private forumStickyField As Byte
		
		Private forumAnnounceField As Byte
		
		Private forumCreatePollField As Byte
		
		Private forumVoteField As Byte
		
		Private forumModerateField As Byte
		
		Private forumAdminField As Byte
		
		Private forumAttachmentField As Byte
		
		''' <summary>
		''' The WorkItem... group holds eight Bytes, WorkItemCreate through WorkItemAdmin, each
		''' stored as given.
		''' </summary>
		Private workItemCreateField As Byte
		
		Private workItemEditField As Byte
		
		Private workItemViewField As Byte
		
		Private workItemDeleteField As Byte
		
		Private workItemVoteField As Byte
		
		Private workItemAttachmentField As Byte
		
		Private workItemLinkField As Byte
		
		Private workItemAdminField As Byte
		
		''' <summary>
		''' CanManageRoles and CanManagePermissions share their names with fields on
		''' PortalPermissionsBase but are stored separately, so a role can hold different values at
		''' portal and project level.
		''' </summary>
		Private canManageRolesField As Byte
		
		Private canManagePermissionsField As Byte
		
		Private canCreateUsersField As Byte
		
		Private roleIdSourceField As Roles
		
		''' <summary>
		''' Typed as Projects, the object form of ProjectId; it starts as Nothing.
		''' </summary>
		Private projectIdSourceField As Projects
		
		Public Property PermissionId() As Guid
			Get
				Return Me.permissionIdField
			End Get
			Set
				Me.permissionIdField = value
			End Set
		End Property
		
		Public Property OriginalPermissionId() As Guid
			Get
				Return Me.originalPermissionIdField
			End Get
			Set
				Me.originalPermissionIdField = value
			End Set
		End Property
		
		Public Property ProjectId() As Guid
			Get
				Return Me.projectIdField
			End Get
			Set
				Me.projectIdField = value
			End Set
		End Property
		
		Public Property RoleId() As Guid
			Get
				Return Me.roleIdField
			End Get
			Set
				Me.roleIdField = value
			End Set
		End Property
		
		Public Property ProjectView() As Byte
			Get
				Return Me.projectViewField
			End Get
			Set
				Me.projectViewField = value
			End Set
		End Property
		
		Public Property ProjectEditDetails() As Byte
			Get
				Return Me.projectEditDetailsField
			End Get
			Set
				Me.projectEditDetailsField = value
			End Set
		End Property
		
		Public Property ProjectDelete() As Byte
			Get
				Return Me.projectDeleteField
			End Get
			Set
				Me.projectDeleteField = value
			End Set
		End Property
		
		Public Property SvnReader() As Byte
			Get
				Return Me.svnReaderField
			End Get
			Set
				Me.svnReaderField = value
			End Set
		End Property
		
		Public Property SvnWriter() As Byte
			Get
				Return Me.svnWriterField
			End Get
			Set
				Me.svnWriterField = value
			End Set
		End Property
		
		Public Property SvnWikiReader() As Byte
			Get
				Return Me.svnWikiReaderField
			End Get
			Set
				Me.svnWikiReaderField = value
			End Set
		End Property
		
		Public Property SvnWikiWriter() As Byte
			Get
				Return Me.svnWikiWriterField
			End Get
			Set
				Me.svnWikiWriterField = value
			End Set
		End Property
		
		Public Property ReleaseCreate() As Byte
			Get
				Return Me.releaseCreateField
			End Get
			Set
				Me.releaseCreateField = value
			End Set
		End Property
		
		Public Property ReleaseEdit() As Byte
			Get
				Return Me.releaseEditField
			End Get
			Set
				Me.releaseEditField = value
			End Set
		End Property
		
		Public Property ReleaseView() As Byte
			Get
				Return Me.releaseViewField
			End Get
			Set
				Me.releaseViewField = value
			End Set
		End Property
		
		Public Property ForumView() As Byte
			Get
				Return Me.forumViewField
			End Get
			Set
				Me.forumViewField = value
			End Set
		End Property
		
		Public Property ForumRead() As Byte
			Get
				Return Me.forumReadField
			End Get
			Set
				Me.forumReadField = value
			End Set
		End Property
		
		Public Property ForumPost() As Byte
			Get
				Return Me.forumPostField
			End Get
			Set
				Me.forumPostField = value
			End Set
		End Property
		
		Public Property ForumReply() As Byte
			Get
				Return Me.forumReplyField
			End Get
			Set
				Me.forumReplyField = value
			End Set
		End Property
		
		Public Property ForumEdit() As Byte
			Get
				Return Me.forumEditField
			End Get
			Set
				Me.forumEditField = value
			End Set
		End Property
		
		Public Property ForumDelete() As Byte
			Get
				Return Me.forumDeleteField
			End Get
			Set
				Me.forumDeleteField = value
			End Set
		End Property
		
		Public Property ForumSticky() As Byte
			Get
				Return Me.forumStickyField
			End Get
			Set
				Me.forumStickyField = value
			End Set
		End Property
		
		Public Property ForumAnnounce() As Byte
			Get
				Return Me.forumAnnounceField
			End Get
			Set
				Me.forumAnnounceField = value
			End Set
		End Property
		
		Public Property ForumCreatePoll() As Byte
			Get
				Return Me.forumCreatePollField
			End Get
			Set
				Me.forumCreatePollField = value
			End Set
		End Property
		
		Public Property ForumVote() As Byte
			Get
				Return Me.forumVoteField
			End Get
			Set
				Me.forumVoteField = value
			End Set
		End Property
		
		Public Property ForumModerate() As Byte
			Get
				Return Me.forumModerateField
			End Get
			Set
				Me.forumModerateField = value
			End Set
		End Property
		
		''' <summary>
		''' Unlike the other Forum... properties, this one has no counterpart on
		''' ForumPermissionsBase.
		''' </summary>
		Public Property ForumAdmin() As Byte
			Get
				Return Me.forumAdminField
			End Get
			Set
				Me.forumAdminField = value
			End Set
		End Property
		
		Public Property ForumAttachment() As Byte
			Get
				Return Me.forumAttachmentField
			End Get
			Set
				Me.forumAttachmentField = value
			End Set
		End Property
		
		Public Property WorkItemCreate() As Byte
			Get
				Return Me.workItemCreateField
			End Get
			Set
				Me.workItemCreateField = value
			End Set
		End Property
		
		Public Property WorkItemEdit() As Byte
			Get
				Return Me.workItemEditField
			End Get
			Set
				Me.workItemEditField = value
			End Set
		End Property
		
		Public Property WorkItemView() As Byte
			Get
				Return Me.workItemViewField
			End Get
			Set
				Me.workItemViewField = value
			End Set
		End Property
		
		Public Property WorkItemDelete() As Byte
			Get
				Return Me.workItemDeleteField
			End Get
			Set
				Me.workItemDeleteField = value
			End Set
		End Property
		
		Public Property WorkItemVote() As Byte
			Get
				Return Me.workItemVoteField
			End Get
			Set
				Me.workItemVoteField = value
			End Set
		End Property
		
		Public Property WorkItemAttachment() As Byte
			Get
				Return Me.workItemAttachmentField
			End Get
			Set
				Me.workItemAttachmentField = value
			End Set
		End Property
		
		Public Property WorkItemLink() As Byte
			Get
				Return Me.workItemLinkField
			End Get
			Set
				Me.workItemLinkField = value
			End Set
		End Property
		
		Public Property WorkItemAdmin() As Byte
			Get
				Return Me.workItemAdminField
			End Get
			Set
				Me.workItemAdminField = value
			End Set
		End Property
		
		Public Property CanManageRoles() As Byte
			Get
				Return Me.canManageRolesField
			End Get
			Set
				Me.canManageRolesField = value
			End Set
		End Property
		
		Public Property CanManagePermissions() As Byte
			Get
				Return Me.canManagePermissionsField
			End Get
			Set
				Me.canManagePermissionsField = value
			End Set
		End Property
		
		Public Property CanCreateUsers() As Byte
			Get
				Return Me.canCreateUsersField
			End Get
			Set
				Me.canCreateUsersField = value
			End Set
		End Property
		
		Public Property RoleIdSource() As Roles
			Get
				Return Me.roleIdSourceField
			End Get
			Set
				Me.roleIdSourceField = value
			End Set
		End Property
		
		Public Property ProjectIdSource() As Projects
			Get
				Return Me.projectIdSourceField
			End Get
			Set
				Me.projectIdSourceField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass of WorkItemClassificationPermissionsBase.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class WorkItemClassificationPermissions
		Inherits WorkItemClassificationPermissionsBase
		
	End Class
	
	''' <summary>
	''' Unlike the other permission types, this one has no Byte action values. A row only links a
	''' role to a classification, so apart from the ids and the two references it carries no data.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class WorkItemClassificationPermissionsBase
		Inherits EntityBase
		
		Private permissionIdField As Guid
		
		Private originalPermissionIdField As Guid
		
		''' <summary>
		''' Integer, to match WorkItemClassificationsBase.ClassificationId; it is independent of
		''' ClassificationIdSource.
		''' </summary>
		Private classificationIdField As Integer
		
		Private roleIdField As Guid
		
		Private roleIdSourceField As Roles
		
		''' <summary>
		''' Mirrors WorkItemClassificationsBase.WorkItemClassificationPermissionsCollection; filling
		''' both sides makes a cycle that XML serialization cannot write.
		''' </summary>
		Private classificationIdSourceField As WorkItemClassifications
		
		Public Property PermissionId() As Guid
			Get
				Return Me.permissionIdField
			End Get
			Set
				Me.permissionIdField = value
			End Set
		End Property
		
		Public Property OriginalPermissionId() As Guid
			Get
				Return Me.originalPermissionIdField
			End Get
			Set
				Me.originalPermissionIdField = value
			End Set
		End Property
		
		Public Property ClassificationId() As Integer
			Get
				Return Me.classificationIdField
			End Get
			Set
				Me.classificationIdField = value
			End Set
		End Property
		
		Public Property RoleId() As Guid
			Get
				Return Me.roleIdField
			End Get
			Set
				Me.roleIdField = value
			End Set
		End Property
		
		Public Property RoleIdSource() As Roles
			Get
				Return Me.roleIdSourceField
			End Get
			Set
				Me.roleIdSourceField = value
			End Set
		End Property
		
		Public Property ClassificationIdSource() As WorkItemClassifications
			Get
				Return Me.classificationIdSourceField
			End Get
			Set
				Me.classificationIdSourceField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Empty concrete subclass of WorkItemClassificationsBase.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class WorkItemClassifications
		Inherits WorkItemClassificationsBase
		
	End Class
	
	''' <summary>
	''' Classification entry keyed by an Integer ClassificationId, typed through
	''' ClassificationTypeId, and placed under another entry through ParentId. It holds the
	''' permission rows that point at it.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class WorkItemClassificationsBase
		Inherits EntityBase
		
		Private classificationIdField As Integer
		
		''' <summary>
		''' Integer key of another classification, not an object reference, so a tree of
		''' classifications serializes flat and cannot form a cycle through this field. It defaults
		''' to 0, and nothing here checks that the id exists or differs from ClassificationId.
		''' </summary>
		Private parentIdField As Integer
		
		Private classificationTypeIdField As Integer
		
		''' <summary>
		''' Stored order value; nothing here sorts by it or keeps it unique.
		''' </summary>
		Private displayOrderField As Integer
		
		Private titleField As String
		
		Private descriptionField As String
		
		''' <summary>
		''' IsActive and IsClosedState are true Booleans, unlike the Short flags on ForumsBase, so
		''' XmlSerializer writes them as true/false text.
		''' </summary>
		Private isActiveField As Boolean
		
		Private isClosedStateField As Boolean
		
		''' <summary>
		''' Object form of ClassificationTypeId. It is the reverse side of
		''' WorkItemClassificationTypesBase.WorkItemClassificationsCollection, so only one side
		''' should be filled before writing XML.
		''' </summary>
		Private classificationTypeIdSourceField As WorkItemClassificationTypes
		
		Private workItemClassificationPermissionsCollectionField() As WorkItemClassificationPermissions
		
		Public Property ClassificationId() As Integer
			Get
				Return Me.classificationIdField
			End Get
			Set
				Me.classificationIdField = value
			End Set
		End Property
		
		Public Property ParentId() As Integer
			Get
				Return Me.parentIdField
			End Get
			Set
				Me.parentIdField = value
			End Set
		End Property
		
		Public Property ClassificationTypeId() As Integer
			Get
				Return Me.classificationTypeIdField
			End Get
			Set
				Me.classificationTypeIdField = value
			End Set
		End Property
		
		Public Property DisplayOrder() As Integer
			Get
				Return Me.displayOrderField
			End Get
			Set
				Me.displayOrderField = value
			End Set
		End Property
		
		Public Property Title() As String
			Get
				Return Me.titleField
			End Get
			Set
				Me.titleField = value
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
		''' The default is False until set, so a freshly created classification reads as inactive.
		''' </summary>
		Public Property IsActive() As Boolean
			Get
				Return Me.isActiveField
			End Get
			Set
				Me.isActiveField = value
			End Set
		End Property
		
		Public Property IsClosedState() As Boolean
			Get
				Return Me.isClosedStateField
			End Get
			Set
				Me.isClosedStateField = value
			End Set
		End Property
		
		Public Property ClassificationTypeIdSource() As WorkItemClassificationTypes
			Get
				Return Me.classificationTypeIdSourceField
			End Get
			Set
				Me.classificationTypeIdSourceField = value
			End Set
		End Property
		
		Public Property WorkItemClassificationPermissionsCollection() As WorkItemClassificationPermissions()
			Get
				Return Me.workItemClassificationPermissionsCollectionField
			End Get
			Set
				Me.workItemClassificationPermissionsCollectionField = value
			End Set
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class WorkItemClassificationTypes
		Inherits WorkItemClassificationTypesBase
		
	End Class
	
	''' <summary>
	''' Type record that classifications point to through ClassificationTypeId. It holds its
	''' classifications in an array, and both that array and the group-link array start as Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes))>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public MustInherit Class WorkItemClassificationTypesBase
		Inherits EntityBase
		
		''' <summary>
		''' Integer key that WorkItemClassificationsBase.ClassificationTypeId refers to.
		''' </summary>
		Private classificationTypeIdField As Integer
		
		Private nameField As String
		
		Private descriptionField As String
		
		''' <summary>
		''' Child links to groups, filled separately from workItemClassificationsCollectionField.
		''' </summary>
		Private workItemClassificationTypesForGroupsCollectionField() As WorkItemClassificationTypesForGroups
		
		Private workItemClassificationsCollectionField() As WorkItemClassifications
		
		Public Property ClassificationTypeId() As Integer
			Get
				Return Me.classificationTypeIdField
			End Get
			Set
				Me.classificationTypeIdField = value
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
		
		Public Property WorkItemClassificationTypesForGroupsCollection() As WorkItemClassificationTypesForGroups()
			Get
				Return Me.workItemClassificationTypesForGroupsCollectionField
			End Get
			Set
				Me.workItemClassificationTypesForGroupsCollectionField = value
			End Set
		End Property
		
		''' <summary>
		''' Returns the stored array itself; changing its length means assigning a new array here.
		''' </summary>
		Public Property WorkItemClassificationsCollection() As WorkItemClassifications()
			Get
				Return Me.workItemClassificationsCollectionField
			End Get
			Set
				Me.workItemClassificationsCollectionField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Concrete class for the elements of
	''' WorkItemClassificationTypesBase.WorkItemClassificationTypesForGroupsCollection; it declares
	''' no members of its own.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
	<System.Diagnostics.DebuggerStepThroughAttribute()>  _
	<System.ComponentModel.DesignerCategoryAttribute("code")>  _
	<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	<System.Serializable()>  _
	Public Class WorkItemClassificationTypesForGroups
		Inherits WorkItemClassificationTypesForGroupsBase
		
	End Class
End Namespace
