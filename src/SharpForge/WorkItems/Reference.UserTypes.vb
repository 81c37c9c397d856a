' Defines the user, role, profile, permission and project records that travel to and from the web
' service as XML. Each record is split in two: a MustInherit base class holds the data, and an
' empty concrete subclass is named in the base's XmlInclude so XmlSerializer can map either type.
' Every value is a private field behind a plain Get/Set property. Scalar keys such as UserId sit
' beside object references such as UserIdSource, and one-to-many links are plain arrays. No
' accessor validates, copies or synchronizes anything, so keys and their matching references stay
' consistent only if the caller sets both, and the calls may come in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.WorkItems
    
    ''' <summary>
    ''' Holds one user row: keys, name fields and an activity date, object references to the related
    ''' application, membership and profile, and arrays of the child records that point back at the
    ''' user. Serializable lets runtime formatters copy the private fields by name, so renaming a
    ''' field no longer matches data written before the rename. XmlSerializer instead uses the
    ''' public property names as element names, so renaming a property changes the XML contract.
    ''' XmlInclude(Users) lets the serializer read or write a Users instance wherever UsersBase is
    ''' the declared type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Users))>  _
    Public MustInherit Class UsersBase
        Inherits EntityBase
        
        ''' <summary>
        ''' ApplicationId and ApplicationIdSource describe the same link twice, once as a Guid key
        ''' and once as an object. Setting either property leaves the other unchanged.
        ''' </summary>
        Private applicationIdField As System.Guid
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Independent of userIdField: assigning UserId leaves this value as it was, and nothing in
        ''' the class copies or compares the two Guids.
        ''' </summary>
        Private originalUserIdField As System.Guid
        
        Private userNameField As String
        
        ''' <summary>
        ''' Not derived from userNameField. Setting UserName to "Admin" leaves this field Nothing
        ''' until "admin" is assigned explicitly, and no code here checks that the two agree.
        ''' </summary>
        Private loweredUserNameField As String
        
        Private mobileAliasField As String
        
        Private isAnonymousField As Boolean
        
        ''' <summary>
        ''' Date is a value type, so an unset activity date is Date.MinValue. XmlSerializer still
        ''' writes it, as 0001-01-01T00:00:00, because no matching Specified flag exists to suppress
        ''' the element.
        ''' </summary>
        Private lastActivityDateField As Date
        
        ''' <summary>
        ''' These references carry whole related objects alongside the keys above; each is Nothing
        ''' until set, and XmlSerializer omits a reference property that is Nothing.
        ''' </summary>
        Private applicationIdSourceField As Applications
        
        Private membershipField As Membership
        
        ''' <summary>
        ''' Child arrays start as Nothing. XmlSerializer omits an array that is Nothing but writes
        ''' an empty wrapper element for a zero-length array, so the two states arrive differently
        ''' at the receiver.
        ''' </summary>
        Private workItemTrackedCollectionField() As WorkItemTracked
        
        Private workItemVotesCollectionField() As WorkItemVotes
        
        Private profileField As Profile
        
        ''' <summary>
        ''' Holds Roles objects, while usersInRolesCollectionField holds UsersInRoles objects. The
        ''' two arrays are separate fields, and neither setter touches the other.
        ''' </summary>
        Private rolesCollection_From_UsersInRolesField() As Roles
        
        Private releasesCollectionField() As Releases
        
        Private releaseTrackedCollectionField() As ReleaseTracked
        
        Private personalizationPerUserCollectionField() As PersonalizationPerUser
        
        Private projectFilesCollectionField() As ProjectFiles
        
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        Private forumTrackedCollectionField() As ForumTracked
        
        ''' <summary>
        ''' Kept apart from rolesCollection_From_UsersInRolesField; filling one array does not fill
        ''' or resize the other.
        ''' </summary>
        Private usersInRolesCollectionField() As UsersInRoles
        
        Private forumThreadTrackedCollectionField() As ForumThreadTracked
        
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property OriginalUserId() As System.Guid
            Get
                Return Me.originalUserIdField
            End Get
            Set
                Me.originalUserIdField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property LoweredUserName() As String
            Get
                Return Me.loweredUserNameField
            End Get
            Set
                Me.loweredUserNameField = value
            End Set
        End Property
        
        Public Property MobileAlias() As String
            Get
                Return Me.mobileAliasField
            End Get
            Set
                Me.mobileAliasField = value
            End Set
        End Property
        
        Public Property IsAnonymous() As Boolean
            Get
                Return Me.isAnonymousField
            End Get
            Set
                Me.isAnonymousField = value
            End Set
        End Property
        
        Public Property LastActivityDate() As Date
            Get
                Return Me.lastActivityDateField
            End Get
            Set
                Me.lastActivityDateField = value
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
        
        Public Property Membership() As Membership
            Get
                Return Me.membershipField
            End Get
            Set
                Me.membershipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the caller's array reference rather than a copy, so later edits to
        ''' that array's elements show through this property. XmlSerializer writes it as a
        ''' WorkItemTrackedCollection element that wraps one WorkItemTracked element per entry.
        ''' </summary>
        Public Property WorkItemTrackedCollection() As WorkItemTracked()
            Get
                Return Me.workItemTrackedCollectionField
            End Get
            Set
                Me.workItemTrackedCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemVotesCollection() As WorkItemVotes()
            Get
                Return Me.workItemVotesCollectionField
            End Get
            Set
                Me.workItemVotesCollectionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the Profile assigned here has its UserIdSource set back to this same user, the graph
        ''' contains a loop, and XmlSerializer throws InvalidOperationException when it detects it.
        ''' </summary>
        Public Property Profile() As Profile
            Get
                Return Me.profileField
            End Get
            Set
                Me.profileField = value
            End Set
        End Property
        
        Public Property RolesCollection_From_UsersInRoles() As Roles()
            Get
                Return Me.rolesCollection_From_UsersInRolesField
            End Get
            Set
                Me.rolesCollection_From_UsersInRolesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Releases object may also sit in ProjectsBase.ReleasesCollection. XmlSerializer
        ''' keeps no shared references, so such an object is written once under each parent and
        ''' comes back as two separate instances.
        ''' </summary>
        Public Property ReleasesCollection() As Releases()
            Get
                Return Me.releasesCollectionField
            End Get
            Set
                Me.releasesCollectionField = value
            End Set
        End Property
        
        Public Property ReleaseTrackedCollection() As ReleaseTracked()
            Get
                Return Me.releaseTrackedCollectionField
            End Get
            Set
                Me.releaseTrackedCollectionField = value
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
        
        Public Property ProjectFilesCollection() As ProjectFiles()
            Get
                Return Me.projectFilesCollectionField
            End Get
            Set
                Me.projectFilesCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemTimeRecordsCollection() As WorkItemTimeRecords()
            Get
                Return Me.workItemTimeRecordsCollectionField
            End Get
            Set
                Me.workItemTimeRecordsCollectionField = value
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
        
        Public Property UsersInRolesCollection() As UsersInRoles()
            Get
                Return Me.usersInRolesCollectionField
            End Get
            Set
                Me.usersInRolesCollectionField = value
            End Set
        End Property
        
        Public Property ForumThreadTrackedCollection() As ForumThreadTracked()
            Get
                Return Me.forumThreadTrackedCollectionField
            End Get
            Set
                Me.forumThreadTrackedCollectionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete type with no members of its own; all its data comes from WorkItemTrackedBase. It is
    ''' the class XmlSerializer can construct, because a MustInherit base cannot be instantiated
    ''' during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class WorkItemTracked
        Inherits WorkItemTrackedBase
    End Class
    
    ''' <summary>
    ''' Links one user to one work item with an Integer subscription type and a creation date. Each
    ''' side of the link is stored as a key (WorkItemId, UserId) and as an object (WorkItemIdSource,
    ''' UserIdSource), and the class never reconciles the two forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTracked))>  _
    Public MustInherit Class WorkItemTrackedBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Integer keys default to 0. Because they are value types, XmlSerializer writes them even
        ''' when unset, so a receiver sees 0 rather than a missing element.
        ''' </summary>
        Private workItemIdField As Integer
        
        Private userIdField As System.Guid
        
        Private workItemTrackedIdField As Integer
        
        ''' <summary>
        ''' A plain Integer with no range or enumeration behind it. Any value, negative ones
        ''' included, is stored and serialized unchanged.
        ''' </summary>
        Private subscriptionTypeField As Integer
        
        Private createdDateField As Date
        
        Private userIdSourceField As Users
        
        Private workItemIdSourceField As WorkItems
        
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property WorkItemTrackedId() As Integer
            Get
                Return Me.workItemTrackedIdField
            End Get
            Set
                Me.workItemTrackedIdField = value
            End Set
        End Property
        
        Public Property SubscriptionType() As Integer
            Get
                Return Me.subscriptionTypeField
            End Get
            Set
                Me.subscriptionTypeField = value
            End Set
        End Property
        
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When this references a Users object whose WorkItemTrackedCollection holds this same
        ''' record, the object graph loops, and XmlSerializer throws InvalidOperationException. Only
        ''' one direction of the link can be filled in a graph that is serialized.
        ''' </summary>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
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
    End Class
    
    ''' <summary>
    ''' Empty concrete counterpart of WorkItemVotesBase, used as the element type of
    ''' UsersBase.WorkItemVotesCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class WorkItemVotes
        Inherits WorkItemVotesBase
    End Class
    
    ''' <summary>
    ''' Ties a user, a work item and a work item group together under an Integer WorkItemVoteId.
    ''' Each of the three links has both a key and a Source reference, set independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotes))>  _
    Public MustInherit Class WorkItemVotesBase
        Inherits EntityBase
        
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' Stored next to WorkItemId rather than looked up through the work item, so the two can
        ''' disagree if set inconsistently. Nothing here checks them against each other.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        Private workItemVoteIdField As Integer
        
        Private userIdField As System.Guid
        
        Private userIdSourceField As Users
        
        Private workItemIdSourceField As WorkItems
        
        Private workItemGroupIdSourceField As WorkItemGroups
        
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        Public Property WorkItemVoteId() As Integer
            Get
                Return Me.workItemVoteIdField
            End Get
            Set
                Me.workItemVoteIdField = value
            End Set
        End Property
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same looping rule applies as on WorkItemTrackedBase: this reference must not point
        ''' at a Users whose WorkItemVotesCollection contains this record when the graph is
        ''' serialized.
        ''' </summary>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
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
        
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty concrete counterpart of ProfileBase, the type of UsersBase.Profile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Profile
        Inherits ProfileBase
    End Class
    
    ''' <summary>
    ''' Holds a profile row keyed by UserId, with OriginalUserId beside it, a last-updated date, and
    ''' profile data kept as a names string plus two value stores, one text and one binary. The
    ''' class neither parses these nor relates them to one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile))>  _
    Public MustInherit Class ProfileBase
        Inherits EntityBase
        
        Private userIdField As System.Guid
        
        Private originalUserIdField As System.Guid
        
        ''' <summary>
        ''' An opaque string as far as this class goes. Any format it follows, and its link to
        ''' PropertyValuesString or PropertyValuesBinary, is applied by whoever reads it.
        ''' </summary>
        Private propertyNamesField As String
        
        Private propertyValuesStringField As String
        
        ''' <summary>
        ''' Held by reference: the getter returns the stored array itself, so changing its bytes
        ''' changes this object's data without going through the setter.
        ''' </summary>
        Private propertyValuesBinaryField() As Byte
        
        Private lastUpdatedDateField As Date
        
        Private userIdSourceField As Users
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property OriginalUserId() As System.Guid
            Get
                Return Me.originalUserIdField
            End Get
            Set
                Me.originalUserIdField = value
            End Set
        End Property
        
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
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text; for example,
        ''' the bytes 1, 2, 3 become AQID. A Nothing array is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property PropertyValuesBinary() As Byte()
            Get
                Return Me.propertyValuesBinaryField
            End Get
            Set
                Me.propertyValuesBinaryField = value
            End Set
        End Property
        
        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This back-reference to the owning user forms a loop if that user's Profile property
        ''' points at this same object, and XmlSerializer then refuses to serialize the graph.
        ''' </summary>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty concrete counterpart of RolesBase, used both as a reference type (RoleIdSource) and as
    ''' an array element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Roles
        Inherits RolesBase
    End Class
    
    ''' <summary>
    ''' Holds one role: Guid keys, name fields, a description and an application reference. It also
    ''' has arrays of users and of portal, project, work item classification and forum permission
    ''' records. Apart from UsersInRolesCollection, these arrays hold different types than the ones
    ''' on UsersBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles))>  _
    Public MustInherit Class RolesBase
        Inherits EntityBase
        
        Private applicationIdField As System.Guid
        
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' Like OriginalUserId on users, this is stored separately from roleIdField, and changing
        ''' RoleId does not touch it.
        ''' </summary>
        Private originalRoleIdField As System.Guid
        
        Private roleNameField As String
        
        ''' <summary>
        ''' Set independently of roleNameField; no code here lowers RoleName or checks the two
        ''' match.
        ''' </summary>
        Private loweredRoleNameField As String
        
        Private descriptionField As String
        
        Private applicationIdSourceField As Applications
        
        ''' <summary>
        ''' Holds Users objects, while usersInRolesCollectionField holds the UsersInRoles records.
        ''' The two arrays are not kept in step by this class.
        ''' </summary>
        Private usersCollection_From_UsersInRolesField() As Users
        
        ''' <summary>
        ''' Each PortalPermissions entry has its own RoleIdSource. Putting an entry here whose
        ''' RoleIdSource is this same role creates a loop that XmlSerializer rejects.
        ''' </summary>
        Private portalPermissionsCollectionField() As PortalPermissions
        
        Private projectPermissionsCollectionField() As ProjectPermissions
        
        Private workItemClassificationPermissionsCollectionField() As WorkItemClassificationPermissions
        
        Private usersInRolesCollectionField() As UsersInRoles
        
        Private forumPermissionsCollectionField() As ForumPermissions
        
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
        
        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
            End Set
        End Property
        
        Public Property OriginalRoleId() As System.Guid
            Get
                Return Me.originalRoleIdField
            End Get
            Set
                Me.originalRoleIdField = value
            End Set
        End Property
        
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
    ''' Empty concrete counterpart of PortalPermissionsBase, the element type of
    ''' RolesBase.PortalPermissionsCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PortalPermissions
        Inherits PortalPermissionsBase
    End Class
    
    ''' <summary>
    ''' Pairs a PortalId with a RoleId under its own PermissionId and stores seven Byte flags named
    ''' for portal actions. Both the portal and the role are also held as object references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions))>  _
    Public MustInherit Class PortalPermissionsBase
        Inherits EntityBase
        
        Private permissionIdField As System.Guid
        
        Private originalPermissionIdField As System.Guid
        
        Private portalIdField As System.Guid
        
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' Flags are Byte rather than Boolean, so XmlSerializer writes numbers such as 1 instead of
        ''' true or false, and any value from 0 to 255 is accepted. With Option Strict Off, an
        ''' Integer such as 300 can be assigned in source without a cast, but the implicit
        ''' conversion then throws OverflowException at run time.
        ''' </summary>
        Private canSignUpField As Byte
        
        Private canLoginField As Byte
        
        Private canCreateNewProjectField As Byte
        
        Private canEditDetailsField As Byte
        
        Private canDeleteField As Byte
        
        ''' <summary>
        ''' CanManageRoles and CanManagePermissions also exist on ProjectPermissionsBase. The two
        ''' classes share no code, so editing one copy leaves the other unchanged.
        ''' </summary>
        Private canManageRolesField As Byte
        
        Private canManagePermissionsField As Byte
        
        ''' <summary>
        ''' Reference forms of roleIdField and portalIdField. Assigning RoleIdSource does not update
        ''' RoleId, and the reverse also holds.
        ''' </summary>
        Private roleIdSourceField As Roles
        
        Private portalIdSourceField As Portals
        
        Public Property PermissionId() As System.Guid
            Get
                Return Me.permissionIdField
            End Get
            Set
                Me.permissionIdField = value
            End Set
        End Property
        
        Public Property OriginalPermissionId() As System.Guid
            Get
                Return Me.originalPermissionIdField
            End Get
            Set
                Me.originalPermissionIdField = value
            End Set
        End Property
        
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        Public Property RoleId() As System.Guid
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
    ''' Empty concrete counterpart of ProjectPermissionsBase, used as an array element type on
    ''' RolesBase and ProjectsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProjectPermissions
        Inherits ProjectPermissionsBase
    End Class
    
    ''' <summary>
    ''' Pairs a ProjectId with a RoleId under PermissionId and stores thirty-four Byte flags,
    ''' grouped by name into project, Svn, release, forum, work item and management actions. The
    ''' project and role are also held as references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions))>  _
    Public MustInherit Class ProjectPermissionsBase
        Inherits EntityBase
        
        Private permissionIdField As System.Guid
        
        Private originalPermissionIdField As System.Guid
        
        Private projectIdField As System.Guid
        
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' Every flag from here through canCreateUsersField is an independent Byte. No flag implies
        ''' another, so WorkItemEdit 1 with WorkItemView 0, for instance, is stored and sent exactly
        ''' as given.
        ''' </summary>
        Private projectViewField As Byte
        
        Private projectEditDetailsField As Byte
        
        Private projectDeleteField As Byte
        
        ''' <summary>
        ''' Reader and writer flags are separate fields; setting SvnWriter to 1 leaves SvnReader at
        ''' whatever it held, 0 by default.
        ''' </summary>
        Private svnReaderField As Byte
        
        Private svnWriterField As Byte
        
        Private svnWikiReaderField As Byte
        
        Private svnWikiWriterField As Byte
        
        Private releaseCreateField As Byte
        
        Private releaseEditField As Byte
        
        Private releaseViewField As Byte
        
        ''' <summary>
        ''' Thirteen forum flags follow, each serialized as its own element named after its
        ''' property. Adding or removing one changes the XML shape the other side expects.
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
        ''' The eight work item flags carry the same 0 to 255 range as every other Byte flag here;
        ''' nothing restricts them to 0 and 1.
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
        ''' These duplicate the names on PortalPermissionsBase but are unrelated fields; a role can
        ''' hold different values in its portal record and its project record.
        ''' </summary>
        Private canManageRolesField As Byte
        
        Private canManagePermissionsField As Byte
        
        Private canCreateUsersField As Byte
        
        ''' <summary>
        ''' If the Roles or Projects object assigned here lists this same record in its
        ''' ProjectPermissionsCollection, the graph loops and XmlSerializer throws.
        ''' </summary>
        Private roleIdSourceField As Roles
        
        Private projectIdSourceField As Projects
        
        Public Property PermissionId() As System.Guid
            Get
                Return Me.permissionIdField
            End Get
            Set
                Me.permissionIdField = value
            End Set
        End Property
        
        Public Property OriginalPermissionId() As System.Guid
            Get
                Return Me.originalPermissionIdField
            End Get
            Set
                Me.originalPermissionIdField = value
            End Set
        End Property
        
        Public Property ProjectId() As System.Guid
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property
        
        Public Property RoleId() As System.Guid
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
    ''' Empty concrete counterpart of ProjectsBase, the type of
    ''' ProjectPermissionsBase.ProjectIdSource.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Projects
        Inherits ProjectsBase
    End Class
    
    ''' <summary>
    ''' Holds one project: Guid keys for itself and its portal, Integer keys for its forum group and
    ''' work item group, text fields, two dates and four Boolean status flags. It also keeps
    ''' references for the three linked records and arrays of releases, permission records and
    ''' files.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects))>  _
    Public MustInherit Class ProjectsBase
        Inherits EntityBase
        
        Private projectIdField As System.Guid
        
        ''' <summary>
        ''' Stored separately from projectIdField; changing ProjectId leaves this value unchanged.
        ''' </summary>
        Private originalProjectIdField As System.Guid
        
        Private portalIdField As System.Guid
        
        ''' <summary>
        ''' A plain string with no length, format or uniqueness check here; Nothing is omitted from
        ''' the XML.
        ''' </summary>
        Private projectCodeField As String
        
        Private titleField As String
        
        Private descriptionField As String
        
        Private svnWikiPathField As String
        
        ''' <summary>
        ''' Unlike the permission flags, these are Boolean, so XmlSerializer writes true or false
        ''' and no other value can be held.
        ''' </summary>
        Private isReadOnlyField As Boolean
        
        Private dateCreatedField As Date
        
        Private lastUpdatedField As Date
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' HasBeenReviewed and PassedReview are independent, so the class allows PassedReview True
        ''' while HasBeenReviewed is False.
        ''' </summary>
        Private hasBeenReviewedField As Boolean
        
        Private passedReviewField As Boolean
        
        ''' <summary>
        ''' Integer keys, unlike the Guid keys of projects and portals. An unset value is 0 and is
        ''' still written to XML.
        ''' </summary>
        Private forumGroupIdField As Integer
        
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' Reference forms of the two Integer group keys and of PortalId; each is set separately
        ''' from its key.
        ''' </summary>
        Private forumGroupIdSourceField As ForumGroups
        
        Private workItemGroupIdSourceField As WorkItemGroups
        
        Private portalIdSourceField As Portals
        
        Private releasesCollectionField() As Releases
        
        ''' <summary>
        ''' Each ProjectPermissions entry points back through ProjectIdSource. Filling that
        ''' back-reference with this project while the entry sits here produces a loop that
        ''' XmlSerializer rejects.
        ''' </summary>
        Private projectPermissionsCollectionField() As ProjectPermissions
        
        ''' <summary>
        ''' The same ProjectFiles object may also appear in UsersBase.ProjectFilesCollection. It is
        ''' then written once under each parent and read back as two distinct objects.
        ''' </summary>
        Private projectFilesCollectionField() As ProjectFiles
        
        Public Property ProjectId() As System.Guid
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property
        
        Public Property OriginalProjectId() As System.Guid
            Get
                Return Me.originalProjectIdField
            End Get
            Set
                Me.originalProjectIdField = value
            End Set
        End Property
        
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        Public Property ProjectCode() As String
            Get
                Return Me.projectCodeField
            End Get
            Set
                Me.projectCodeField = value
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
        
        Public Property SvnWikiPath() As String
            Get
                Return Me.svnWikiPathField
            End Get
            Set
                Me.svnWikiPathField = value
            End Set
        End Property
        
        Public Property IsReadOnly() As Boolean
            Get
                Return Me.isReadOnlyField
            End Get
            Set
                Me.isReadOnlyField = value
            End Set
        End Property
        
        Public Property DateCreated() As Date
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property LastUpdated() As Date
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property HasBeenReviewed() As Boolean
            Get
                Return Me.hasBeenReviewedField
            End Get
            Set
                Me.hasBeenReviewedField = value
            End Set
        End Property
        
        Public Property PassedReview() As Boolean
            Get
                Return Me.passedReviewField
            End Get
            Set
                Me.passedReviewField = value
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
        
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        Public Property ForumGroupIdSource() As ForumGroups
            Get
                Return Me.forumGroupIdSourceField
            End Get
            Set
                Me.forumGroupIdSourceField = value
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
        
        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set
                Me.portalIdSourceField = value
            End Set
        End Property
        
        Public Property ReleasesCollection() As Releases()
            Get
                Return Me.releasesCollectionField
            End Get
            Set
                Me.releasesCollectionField = value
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
        
        Public Property ProjectFilesCollection() As ProjectFiles()
            Get
                Return Me.projectFilesCollectionField
            End Get
            Set
                Me.projectFilesCollectionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty concrete counterpart of ForumGroupsBase, the type held by
    ''' ProjectsBase.ForumGroupIdSource.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumGroups
        Inherits ForumGroupsBase
    End Class
End Namespace
