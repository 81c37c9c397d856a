' Declares the data shapes that a web service exchanges as XML for forum groups, forums,
' permissions, subscriptions, threads, posts, post attachments and project files. Each entity is
' split into a MustInherit base, which holds the private fields and the public read/write
' properties, and an empty concrete class that inherits it; other members refer to the concrete
' class. The XmlInclude on each base names its concrete class so XmlSerializer knows that derived
' type. Links between entities are stored twice, as scalar keys and as object references or
' arrays, and nothing here keeps the two in step.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.WorkItems

    ''' <summary>
    ''' Base for a forum group: its portal key, integer id, name and sort order, with the Portals
    ''' object and arrays of child forums and projects. Being MustInherit it cannot be created
    ''' directly, so instances are ForumGroups, which the XmlInclude here names for XmlSerializer.
    ''' Serializable lets runtime formatters copy the private fields, and DebuggerStepThrough makes
    ''' the debugger step over these one-line accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroups))>  _
    Public MustInherit Class ForumGroupsBase
        Inherits EntityBase

        ''' <summary>
        ''' Guid is a value type, so this property always holds a value and XmlSerializer always
        ''' writes its element, even when the caller never assigned it.
        ''' </summary>
        Private portalIdField As System.Guid

        ''' <summary>
        ''' Starts at 0 and is never compared here with the ForumGroupId carried by each forum in
        ''' ForumsCollection, so the two can disagree unless the caller keeps them aligned.
        ''' </summary>
        Private forumGroupIdField As Integer

        ''' <summary>
        ''' Nothing until assigned; XmlSerializer leaves the element out for a Nothing string, so
        ''' after a round trip an unset Name comes back as Nothing.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Held only as data: nothing in this class orders groups by it. Groups holding 20, 10 and
        ''' 30 come out in the order 10, 20, 30 only after the caller sorts on this value.
        ''' </summary>
        Private sortOrderField As Integer

        ''' <summary>
        ''' Object form of the same portal link that PortalId holds as a key; setting either one
        ''' leaves the other untouched, so code that changes the portal should set both.
        ''' </summary>
        Private portalIdSourceField As Portals

        ''' <summary>
        ''' Child forums, Nothing until assigned. If a Forums in this array also has
        ''' ForumGroupIdSource pointing back at this group, XmlSerializer finds the cycle and throws
        ''' InvalidOperationException, so fill only one side of that link before serializing.
        ''' </summary>
        Private forumsCollectionField() As Forums

        ''' <summary>
        ''' Projects linked to this group, stored the same way as ForumsCollection: a plain array
        ''' reference with no check that each project belongs to this group.
        ''' </summary>
        Private projectsCollectionField() As Projects

        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.portalIdField = value
            End Set
        End Property

        Public Property ForumGroupId() As Integer
            Get
                Return Me.forumGroupIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumGroupIdField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property SortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
            End Set
        End Property

        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set(ByVal value As Portals)
                Me.portalIdSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, so changing an element through it changes
        ''' this object. An array cannot grow in place: adding a fourth forum to three means copying
        ''' into a four-element array, for example with ReDim Preserve on a local, and assigning
        ''' that back.
        ''' </summary>
        Public Property ForumsCollection() As Forums()
            Get
                Return Me.forumsCollectionField
            End Get
            Set(ByVal value As Forums())
                Me.forumsCollectionField = value
            End Set
        End Property

        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set(ByVal value As Projects())
                Me.projectsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete forum type with no members of its own; other classes reference it rather than
    ''' ForumsBase because the base is MustInherit. Its class name is also its XML type name in the
    ''' shared namespace, so renaming it changes the XML the service exchanges. It relies on the
    ''' implicit parameterless constructor, which XmlSerializer needs to create instances while
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Forums
        Inherits ForumsBase
    End Class

    ''' <summary>
    ''' Base for a forum: identity and portal key, display text, settings flags, stored counters, a
    ''' snapshot of the most recent post, the parent group as both key and object, and arrays of
    ''' permissions, subscriptions, threads and posts. Every value is stored as given, and no
    ''' property computes, checks or synchronizes anything.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums))>  _
    Public MustInherit Class ForumsBase
        Inherits EntityBase

        ''' <summary>
        ''' Integer key that the ForumId fields of permissions, subscriptions, threads and posts
        ''' repeat; changing it here does not update those copies.
        ''' </summary>
        Private forumIdField As Integer

        Private portalIdField As System.Guid

        ''' <summary>
        ''' Flag kept as a Short rather than a Boolean, so any value from -32768 to 32767 is
        ''' accepted; code reading it should not assume that only two values occur.
        ''' </summary>
        Private isActiveField As Short

        Private forumGroupIdField As Integer

        Private nameField As String

        ''' <summary>
        ''' Nothing until set, like every String here; no length limit is applied.
        ''' </summary>
        Private descriptionField As String

        ''' <summary>
        ''' A Date that is never assigned keeps the Date type's default and is still written to XML,
        ''' because value types are always serialized.
        ''' </summary>
        Private dateCreatedField As Date

        ''' <summary>
        ''' Stored as plain text; nothing parses or validates it as a URI.
        ''' </summary>
        Private urlField As String

        ''' <summary>
        ''' Same Short-based flag form as IsActive, with no range check.
        ''' </summary>
        Private isModeratedField As Short

        ''' <summary>
        ''' Held as a number only; this class does no filtering of threads or posts by it.
        ''' </summary>
        Private daysToViewField As Integer

        Private sortOrderField As Integer

        ''' <summary>
        ''' Stored counter, not derived from ForumPostsCollection; a forum whose array holds five
        ''' posts can still report TotalPosts as 0 until someone sets it.
        ''' </summary>
        Private totalPostsField As Integer

        ''' <summary>
        ''' Counted the same way as TotalPosts, independently of the length of
        ''' ForumThreadsCollection.
        ''' </summary>
        Private totalThreadsField As Integer

        ''' <summary>
        ''' Another Short flag with the same unchecked range as IsActive.
        ''' </summary>
        Private enableAnonymousPostingField As Short

        ''' <summary>
        ''' First of the most-recent-post snapshot fields. The id, thread, reply count, subject,
        ''' author, author id and date are each set separately, so updating some and not the others
        ''' leaves them describing different posts.
        ''' </summary>
        Private mostRecentPostIdField As Integer

        Private mostRecentThreadIdField As Integer

        ''' <summary>
        ''' Copy of a reply count stored on the forum; it is not read from any thread's
        ''' TotalReplies.
        ''' </summary>
        Private mostRecentThreadRepliesField As Integer

        Private mostRecentPostSubjectField As String

        Private mostRecentPostAuthorField As String

        ''' <summary>
        ''' Nullable, so a forum with no recorded author can hold Nothing here instead of a Guid.
        ''' </summary>
        Private mostRecentPostAuthorIdField As System.Nullable(Of System.Guid)

        Private mostRecentPostDateField As Date

        ''' <summary>
        ''' Stored count; no member here counts posts in ForumPostsCollection to produce it.
        ''' </summary>
        Private postsToModerateField As Integer

        ''' <summary>
        ''' Parent group as an object. Together with ForumGroupsBase.ForumsCollection listing this
        ''' forum, it forms a cycle that XmlSerializer rejects, so populate only one direction when
        ''' the graph is sent.
        ''' </summary>
        Private forumGroupIdSourceField As ForumGroups

        Private forumPermissionsCollectionField() As ForumPermissions

        Private forumTrackedCollectionField() As ForumTracked

        ''' <summary>
        ''' Threads of this forum. Each ForumThreads has its own ForumIdSource, which must stay
        ''' empty while this array is populated, or serialization fails.
        ''' </summary>
        Private forumThreadsCollectionField() As ForumThreads

        ''' <summary>
        ''' A post can also be listed in its thread's ForumPostsCollection. XmlSerializer keeps no
        ''' object identity, so the same post placed in both arrays is written twice and comes back
        ''' as two separate objects.
        ''' </summary>
        Private forumPostsCollectionField() As ForumPosts

        Public Property ForumId() As Integer
            Get
                Return Me.forumIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumIdField = value
            End Set
        End Property

        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.portalIdField = value
            End Set
        End Property

        Public Property IsActive() As Short
            Get
                Return Me.isActiveField
            End Get
            Set(ByVal value As Short)
                Me.isActiveField = value
            End Set
        End Property

        Public Property ForumGroupId() As Integer
            Get
                Return Me.forumGroupIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumGroupIdField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property DateCreated() As Date
            Get
                Return Me.dateCreatedField
            End Get
            Set(ByVal value As Date)
                Me.dateCreatedField = value
            End Set
        End Property

        Public Property Url() As String
            Get
                Return Me.urlField
            End Get
            Set(ByVal value As String)
                Me.urlField = value
            End Set
        End Property

        Public Property IsModerated() As Short
            Get
                Return Me.isModeratedField
            End Get
            Set(ByVal value As Short)
                Me.isModeratedField = value
            End Set
        End Property

        Public Property DaysToView() As Integer
            Get
                Return Me.daysToViewField
            End Get
            Set(ByVal value As Integer)
                Me.daysToViewField = value
            End Set
        End Property

        Public Property SortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
            End Set
        End Property

        Public Property TotalPosts() As Integer
            Get
                Return Me.totalPostsField
            End Get
            Set(ByVal value As Integer)
                Me.totalPostsField = value
            End Set
        End Property

        Public Property TotalThreads() As Integer
            Get
                Return Me.totalThreadsField
            End Get
            Set(ByVal value As Integer)
                Me.totalThreadsField = value
            End Set
        End Property

        Public Property EnableAnonymousPosting() As Short
            Get
                Return Me.enableAnonymousPostingField
            End Get
            Set(ByVal value As Short)
                Me.enableAnonymousPostingField = value
            End Set
        End Property

        Public Property MostRecentPostId() As Integer
            Get
                Return Me.mostRecentPostIdField
            End Get
            Set(ByVal value As Integer)
                Me.mostRecentPostIdField = value
            End Set
        End Property

        Public Property MostRecentThreadId() As Integer
            Get
                Return Me.mostRecentThreadIdField
            End Get
            Set(ByVal value As Integer)
                Me.mostRecentThreadIdField = value
            End Set
        End Property

        Public Property MostRecentThreadReplies() As Integer
            Get
                Return Me.mostRecentThreadRepliesField
            End Get
            Set(ByVal value As Integer)
                Me.mostRecentThreadRepliesField = value
            End Set
        End Property

        Public Property MostRecentPostSubject() As String
            Get
                Return Me.mostRecentPostSubjectField
            End Get
            Set(ByVal value As String)
                Me.mostRecentPostSubjectField = value
            End Set
        End Property

        Public Property MostRecentPostAuthor() As String
            Get
                Return Me.mostRecentPostAuthorField
            End Get
            Set(ByVal value As String)
                Me.mostRecentPostAuthorField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable True makes XmlSerializer write Nothing as an element marked xsi:nil rather
        ''' than leaving it out, and read such an element back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property MostRecentPostAuthorId() As System.Nullable(Of System.Guid)
            Get
                Return Me.mostRecentPostAuthorIdField
            End Get
            Set(ByVal value As System.Nullable(Of System.Guid))
                Me.mostRecentPostAuthorIdField = value
            End Set
        End Property

        Public Property MostRecentPostDate() As Date
            Get
                Return Me.mostRecentPostDateField
            End Get
            Set(ByVal value As Date)
                Me.mostRecentPostDateField = value
            End Set
        End Property

        Public Property PostsToModerate() As Integer
            Get
                Return Me.postsToModerateField
            End Get
            Set(ByVal value As Integer)
                Me.postsToModerateField = value
            End Set
        End Property

        Public Property ForumGroupIdSource() As ForumGroups
            Get
                Return Me.forumGroupIdSourceField
            End Get
            Set(ByVal value As ForumGroups)
                Me.forumGroupIdSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new array replaces only this object's reference; any other code holding the
        ''' old array keeps it, and changes to that array no longer reach this forum.
        ''' </summary>
        Public Property ForumPermissionsCollection() As ForumPermissions()
            Get
                Return Me.forumPermissionsCollectionField
            End Get
            Set(ByVal value As ForumPermissions())
                Me.forumPermissionsCollectionField = value
            End Set
        End Property

        Public Property ForumTrackedCollection() As ForumTracked()
            Get
                Return Me.forumTrackedCollectionField
            End Get
            Set(ByVal value As ForumTracked())
                Me.forumTrackedCollectionField = value
            End Set
        End Property

        Public Property ForumThreadsCollection() As ForumThreads()
            Get
                Return Me.forumThreadsCollectionField
            End Get
            Set(ByVal value As ForumThreads())
                Me.forumThreadsCollectionField = value
            End Set
        End Property

        Public Property ForumPostsCollection() As ForumPosts()
            Get
                Return Me.forumPostsCollectionField
            End Get
            Set(ByVal value As ForumPosts())
                Me.forumPostsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete permission type with no members of its own; it is the element type of
    ''' ForumsBase.ForumPermissionsCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumPermissions
        Inherits ForumPermissionsBase
    End Class

    ''' <summary>
    ''' Base for one permission entry tying a role to a forum: a Guid id with a second Guid beside
    ''' it, the forum and role keys, twelve Byte permission values, and the role and forum as
    ''' objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions))>  _
    Public MustInherit Class ForumPermissionsBase
        Inherits EntityBase

        ''' <summary>
        ''' This and OriginalPermissionId are both plain Guids; nothing here copies one into the
        ''' other or compares them.
        ''' </summary>
        Private permissionIdField As System.Guid

        Private originalPermissionIdField As System.Guid

        Private forumIdField As Integer

        Private roleIdField As System.Guid

        ''' <summary>
        ''' Each permission value from here down to Attachment is a Byte, so 0 through 255 is the
        ''' whole range. Assigning an Integer such as 256 raises OverflowException in the Visual
        ''' Basic conversion before the setter runs, and XML that holds a number outside that range
        ''' fails to deserialize.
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
        ''' Role as an object alongside RoleId; the two are stored independently.
        ''' </summary>
        Private roleIdSourceField As Roles

        ''' <summary>
        ''' Forum as an object. If that forum's ForumPermissionsCollection also lists this entry,
        ''' the pair forms a cycle that XmlSerializer cannot write.
        ''' </summary>
        Private forumIdSourceField As Forums

        Public Property PermissionId() As System.Guid
            Get
                Return Me.permissionIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.permissionIdField = value
            End Set
        End Property

        Public Property OriginalPermissionId() As System.Guid
            Get
                Return Me.originalPermissionIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.originalPermissionIdField = value
            End Set
        End Property

        Public Property ForumId() As Integer
            Get
                Return Me.forumIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumIdField = value
            End Set
        End Property

        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.roleIdField = value
            End Set
        End Property

        Public Property View() As Byte
            Get
                Return Me.viewField
            End Get
            Set(ByVal value As Byte)
                Me.viewField = value
            End Set
        End Property

        Public Property Read() As Byte
            Get
                Return Me.readField
            End Get
            Set(ByVal value As Byte)
                Me.readField = value
            End Set
        End Property

        Public Property Post() As Byte
            Get
                Return Me.postField
            End Get
            Set(ByVal value As Byte)
                Me.postField = value
            End Set
        End Property

        Public Property Reply() As Byte
            Get
                Return Me.replyField
            End Get
            Set(ByVal value As Byte)
                Me.replyField = value
            End Set
        End Property

        Public Property Edit() As Byte
            Get
                Return Me.editField
            End Get
            Set(ByVal value As Byte)
                Me.editField = value
            End Set
        End Property

        Public Property Delete() As Byte
            Get
                Return Me.deleteField
            End Get
            Set(ByVal value As Byte)
                Me.deleteField = value
            End Set
        End Property

        Public Property Sticky() As Byte
            Get
                Return Me.stickyField
            End Get
            Set(ByVal value As Byte)
                Me.stickyField = value
            End Set
        End Property

        Public Property Announce() As Byte
            Get
                Return Me.announceField
            End Get
            Set(ByVal value As Byte)
                Me.announceField = value
            End Set
        End Property

        Public Property CreatePoll() As Byte
            Get
                Return Me.createPollField
            End Get
            Set(ByVal value As Byte)
                Me.createPollField = value
            End Set
        End Property

        Public Property Vote() As Byte
            Get
                Return Me.voteField
            End Get
            Set(ByVal value As Byte)
                Me.voteField = value
            End Set
        End Property

        Public Property Moderate() As Byte
            Get
                Return Me.moderateField
            End Get
            Set(ByVal value As Byte)
                Me.moderateField = value
            End Set
        End Property

        Public Property Attachment() As Byte
            Get
                Return Me.attachmentField
            End Get
            Set(ByVal value As Byte)
                Me.attachmentField = value
            End Set
        End Property

        Public Property RoleIdSource() As Roles
            Get
                Return Me.roleIdSourceField
            End Get
            Set(ByVal value As Roles)
                Me.roleIdSourceField = value
            End Set
        End Property

        Public Property ForumIdSource() As Forums
            Get
                Return Me.forumIdSourceField
            End Get
            Set(ByVal value As Forums)
                Me.forumIdSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete forum subscription type, adding nothing to its base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumTracked
        Inherits ForumTrackedBase
    End Class

    ''' <summary>
    ''' Base for a user's subscription to a forum: forum key, user key, its own integer id, a
    ''' subscription type and a creation date, plus the user and forum as objects.
    ''' ForumThreadTrackedBase has the same shape for threads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked))>  _
    Public MustInherit Class ForumTrackedBase
        Inherits EntityBase

        Private forumIdField As Integer

        Private userIdField As System.Guid

        Private forumTrackedIdField As Integer

        ''' <summary>
        ''' Any Integer is accepted; this class declares no set of allowed values.
        ''' </summary>
        Private subscriptionTypeField As Integer

        Private createdDateField As Date

        ''' <summary>
        ''' Users object for the subscriber, kept separately from UserId with no link enforced
        ''' between them.
        ''' </summary>
        Private userIdSourceField As Users

        ''' <summary>
        ''' Points back at a forum whose ForumTrackedCollection may list this subscription; populate
        ''' only one of the two before serializing.
        ''' </summary>
        Private forumIdSourceField As Forums

        Public Property ForumId() As Integer
            Get
                Return Me.forumIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumIdField = value
            End Set
        End Property

        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property

        Public Property ForumTrackedId() As Integer
            Get
                Return Me.forumTrackedIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumTrackedIdField = value
            End Set
        End Property

        Public Property SubscriptionType() As Integer
            Get
                Return Me.subscriptionTypeField
            End Get
            Set(ByVal value As Integer)
                Me.subscriptionTypeField = value
            End Set
        End Property

        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set(ByVal value As Date)
                Me.createdDateField = value
            End Set
        End Property

        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set(ByVal value As Users)
                Me.userIdSourceField = value
            End Set
        End Property

        Public Property ForumIdSource() As Forums
            Get
                Return Me.forumIdSourceField
            End Get
            Set(ByVal value As Forums)
                Me.forumIdSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete thread type; forums, thread subscriptions and posts reference threads through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumThreads
        Inherits ForumThreadsBase
    End Class

    ''' <summary>
    ''' Base for a thread: keys, the starting post's date and author, view and reply counts, a
    ''' snapshot of the latest post, lock, sticky and approval flags, rating totals, emoticon and
    ''' status numbers, the forum object, and arrays of thread subscriptions and posts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads))>  _
    Public MustInherit Class ForumThreadsBase
        Inherits EntityBase

        Private threadIdField As Integer

        Private forumIdField As Integer

        ''' <summary>
        ''' Date of the thread's starting post, stored apart from the PostDate of any post in
        ''' ForumPostsCollection.
        ''' </summary>
        Private threadPostDateField As Date

        Private threadPostAuthorIdField As System.Guid

        Private threadPostAuthorField As String

        ''' <summary>
        ''' A single Date on the thread itself; nothing here records it per user.
        ''' </summary>
        Private lastViewedDateField As Date

        ''' <summary>
        ''' Kept apart from IsSticky; setting one does not change the other.
        ''' </summary>
        Private stickyDateField As Date

        Private subjectField As String

        Private totalViewsField As Integer

        ''' <summary>
        ''' Stored count, not the length of ForumPostsCollection: a thread with four posts in its
        ''' array keeps whatever TotalReplies was last assigned.
        ''' </summary>
        Private totalRepliesField As Integer

        Private mostRecentPostDateField As Date

        ''' <summary>
        ''' Unlike the forum's MostRecentPostAuthorId this is a plain Guid, not Nullable, so a
        ''' thread always sends a value here and cannot signal an absent author with Nothing.
        ''' </summary>
        Private mostRecentPostAuthorIdField As System.Guid

        Private mostRecentPostAuthorField As String

        Private mostRecentPostIdField As Integer

        ''' <summary>
        ''' Lock, sticky and approval are true Booleans here, while the forum's flags are Shorts, so
        ''' code that copies between the two must convert.
        ''' </summary>
        Private isLockedField As Boolean

        Private isStickyField As Boolean

        Private isApprovedField As Boolean

        ''' <summary>
        ''' RatingSum and TotalRatings are two stored integers, and nothing is derived from them
        ''' here. A caller dividing them, as in 14 / 4 giving 3.5, must handle TotalRatings of 0
        ''' itself: Visual Basic's / then returns NaN or Infinity, and \ throws
        ''' DivideByZeroException.
        ''' </summary>
        Private ratingSumField As Integer

        Private totalRatingsField As Integer

        ''' <summary>
        ''' Plain Integer with no range check or lookup in this class.
        ''' </summary>
        Private threadEmoticonIdField As Integer

        ''' <summary>
        ''' Any Integer is stored; no status values are declared in this class.
        ''' </summary>
        Private threadStatusField As Integer

        ''' <summary>
        ''' Parent forum as an object. Keep it empty when that forum's ForumThreadsCollection holds
        ''' this thread, or XmlSerializer throws on the cycle.
        ''' </summary>
        Private forumIdSourceField As Forums

        ''' <summary>
        ''' Per-thread subscriptions, each of which can point back here through ThreadIdSource, so
        ''' the same one-side rule applies.
        ''' </summary>
        Private forumThreadTrackedCollectionField() As ForumThreadTracked

        Private forumPostsCollectionField() As ForumPosts

        Public Property ThreadId() As Integer
            Get
                Return Me.threadIdField
            End Get
            Set(ByVal value As Integer)
                Me.threadIdField = value
            End Set
        End Property

        Public Property ForumId() As Integer
            Get
                Return Me.forumIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumIdField = value
            End Set
        End Property

        Public Property ThreadPostDate() As Date
            Get
                Return Me.threadPostDateField
            End Get
            Set(ByVal value As Date)
                Me.threadPostDateField = value
            End Set
        End Property

        Public Property ThreadPostAuthorId() As System.Guid
            Get
                Return Me.threadPostAuthorIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.threadPostAuthorIdField = value
            End Set
        End Property

        Public Property ThreadPostAuthor() As String
            Get
                Return Me.threadPostAuthorField
            End Get
            Set(ByVal value As String)
                Me.threadPostAuthorField = value
            End Set
        End Property

        Public Property LastViewedDate() As Date
            Get
                Return Me.lastViewedDateField
            End Get
            Set(ByVal value As Date)
                Me.lastViewedDateField = value
            End Set
        End Property

        Public Property StickyDate() As Date
            Get
                Return Me.stickyDateField
            End Get
            Set(ByVal value As Date)
                Me.stickyDateField = value
            End Set
        End Property

        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set(ByVal value As String)
                Me.subjectField = value
            End Set
        End Property

        Public Property TotalViews() As Integer
            Get
                Return Me.totalViewsField
            End Get
            Set(ByVal value As Integer)
                Me.totalViewsField = value
            End Set
        End Property

        Public Property TotalReplies() As Integer
            Get
                Return Me.totalRepliesField
            End Get
            Set(ByVal value As Integer)
                Me.totalRepliesField = value
            End Set
        End Property

        Public Property MostRecentPostDate() As Date
            Get
                Return Me.mostRecentPostDateField
            End Get
            Set(ByVal value As Date)
                Me.mostRecentPostDateField = value
            End Set
        End Property

        Public Property MostRecentPostAuthorId() As System.Guid
            Get
                Return Me.mostRecentPostAuthorIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.mostRecentPostAuthorIdField = value
            End Set
        End Property

        Public Property MostRecentPostAuthor() As String
            Get
                Return Me.mostRecentPostAuthorField
            End Get
            Set(ByVal value As String)
                Me.mostRecentPostAuthorField = value
            End Set
        End Property

        Public Property MostRecentPostId() As Integer
            Get
                Return Me.mostRecentPostIdField
            End Get
            Set(ByVal value As Integer)
                Me.mostRecentPostIdField = value
            End Set
        End Property

        Public Property IsLocked() As Boolean
            Get
                Return Me.isLockedField
            End Get
            Set(ByVal value As Boolean)
                Me.isLockedField = value
            End Set
        End Property

        Public Property IsSticky() As Boolean
            Get
                Return Me.isStickyField
            End Get
            Set(ByVal value As Boolean)
                Me.isStickyField = value
            End Set
        End Property

        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set(ByVal value As Boolean)
                Me.isApprovedField = value
            End Set
        End Property

        Public Property RatingSum() As Integer
            Get
                Return Me.ratingSumField
            End Get
            Set(ByVal value As Integer)
                Me.ratingSumField = value
            End Set
        End Property

        Public Property TotalRatings() As Integer
            Get
                Return Me.totalRatingsField
            End Get
            Set(ByVal value As Integer)
                Me.totalRatingsField = value
            End Set
        End Property

        Public Property ThreadEmoticonId() As Integer
            Get
                Return Me.threadEmoticonIdField
            End Get
            Set(ByVal value As Integer)
                Me.threadEmoticonIdField = value
            End Set
        End Property

        Public Property ThreadStatus() As Integer
            Get
                Return Me.threadStatusField
            End Get
            Set(ByVal value As Integer)
                Me.threadStatusField = value
            End Set
        End Property

        Public Property ForumIdSource() As Forums
            Get
                Return Me.forumIdSourceField
            End Get
            Set(ByVal value As Forums)
                Me.forumIdSourceField = value
            End Set
        End Property

        Public Property ForumThreadTrackedCollection() As ForumThreadTracked()
            Get
                Return Me.forumThreadTrackedCollectionField
            End Get
            Set(ByVal value As ForumThreadTracked())
                Me.forumThreadTrackedCollectionField = value
            End Set
        End Property

        Public Property ForumPostsCollection() As ForumPosts()
            Get
                Return Me.forumPostsCollectionField
            End Get
            Set(ByVal value As ForumPosts())
                Me.forumPostsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete thread subscription type with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumThreadTracked
        Inherits ForumThreadTrackedBase
    End Class

    ''' <summary>
    ''' Base for a user's subscription to one thread. It mirrors ForumTrackedBase field for field
    ''' but is keyed by ThreadId and holds a ForumThreads reference in place of the forum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked))>  _
    Public MustInherit Class ForumThreadTrackedBase
        Inherits EntityBase

        Private threadIdField As Integer

        Private userIdField As System.Guid

        ''' <summary>
        ''' Integer id of the subscription itself, separate from the thread and user keys that say
        ''' what is tracked and by whom.
        ''' </summary>
        Private threadTrackedIdField As Integer

        ''' <summary>
        ''' Unchecked Integer, handled the same way as ForumTrackedBase.SubscriptionType.
        ''' </summary>
        Private subscriptionTypeField As Integer

        Private createdDateField As Date

        Private userIdSourceField As Users

        ''' <summary>
        ''' Thread as an object. If that thread's ForumThreadTrackedCollection also lists this entry
        ''' the two form a cycle, so fill only one side for XmlSerializer.
        ''' </summary>
        Private threadIdSourceField As ForumThreads

        Public Property ThreadId() As Integer
            Get
                Return Me.threadIdField
            End Get
            Set(ByVal value As Integer)
                Me.threadIdField = value
            End Set
        End Property

        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property

        Public Property ThreadTrackedId() As Integer
            Get
                Return Me.threadTrackedIdField
            End Get
            Set(ByVal value As Integer)
                Me.threadTrackedIdField = value
            End Set
        End Property

        Public Property SubscriptionType() As Integer
            Get
                Return Me.subscriptionTypeField
            End Get
            Set(ByVal value As Integer)
                Me.subscriptionTypeField = value
            End Set
        End Property

        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set(ByVal value As Date)
                Me.createdDateField = value
            End Set
        End Property

        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set(ByVal value As Users)
                Me.userIdSourceField = value
            End Set
        End Property

        Public Property ThreadIdSource() As ForumThreads
            Get
                Return Me.threadIdSourceField
            End Get
            Set(ByVal value As ForumThreads)
                Me.threadIdSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete post type used by forums, threads and post attachments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumPosts
        Inherits ForumPostsBase
    End Class

    ''' <summary>
    ''' Base for a post: its id, the thread and forum keys, a parent id and level, author name and
    ''' user key, subject and body, date, approval, lock and index flags, a view count, address
    ''' text, type and emoticon numbers, an optional attachment id, and the forum, thread and
    ''' attachment objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts))>  _
    Public MustInherit Class ForumPostsBase
        Inherits EntityBase

        Private postIdField As Integer

        ''' <summary>
        ''' A post carries both ThreadId and ForumId; nothing checks that the thread belongs to that
        ''' forum.
        ''' </summary>
        Private threadIdField As Integer

        ''' <summary>
        ''' ParentId, PostLevel and SortOrder are independent stored numbers. No tree is built from
        ''' them and none is derived from another, so a reply under a level 1 post gets level 2 only
        ''' if the caller sets it.
        ''' </summary>
        Private parentIdField As Integer

        ''' <summary>
        ''' Author name as text beside UserId; the two are not linked here.
        ''' </summary>
        Private postAuthorField As String

        Private userIdField As System.Guid

        Private forumIdField As Integer

        Private postLevelField As Integer

        Private sortOrderField As Integer

        Private subjectField As String

        Private postDateField As Date

        Private isApprovedField As Boolean

        Private isLockedField As Boolean

        ''' <summary>
        ''' Stored and sent like the other flags; nothing in this class sets it.
        ''' </summary>
        Private isIndexedField As Boolean

        Private totalViewsField As Integer

        ''' <summary>
        ''' Post text of any length with no markup handling here. XmlSerializer escapes characters
        ''' such as &lt; and &amp; when writing it, and characters that XML does not permit make the
        ''' writer throw.
        ''' </summary>
        Private bodyField As String

        ''' <summary>
        ''' Address kept as free text; no format is parsed or checked.
        ''' </summary>
        Private iPAddressField As String

        ''' <summary>
        ''' Type number with no declared values in this class.
        ''' </summary>
        Private postTypeField As Integer

        Private emoticonIdField As Integer

        ''' <summary>
        ''' A single optional attachment Guid that sits beside ForumPostAttachmentsCollection;
        ''' nothing keeps the two in agreement.
        ''' </summary>
        Private attachmentIdField As System.Nullable(Of System.Guid)

        Private forumIdSourceField As Forums

        ''' <summary>
        ''' Thread object for the post, under the same cycle rule as ForumIdSource: do not also list
        ''' this post in that thread's ForumPostsCollection when serializing.
        ''' </summary>
        Private threadIdSourceField As ForumThreads

        ''' <summary>
        ''' Link entries to project files; each can refer back here through ForumPostIdSource.
        ''' </summary>
        Private forumPostAttachmentsCollectionField() As ForumPostAttachments

        Public Property PostId() As Integer
            Get
                Return Me.postIdField
            End Get
            Set(ByVal value As Integer)
                Me.postIdField = value
            End Set
        End Property

        Public Property ThreadId() As Integer
            Get
                Return Me.threadIdField
            End Get
            Set(ByVal value As Integer)
                Me.threadIdField = value
            End Set
        End Property

        Public Property ParentId() As Integer
            Get
                Return Me.parentIdField
            End Get
            Set(ByVal value As Integer)
                Me.parentIdField = value
            End Set
        End Property

        Public Property PostAuthor() As String
            Get
                Return Me.postAuthorField
            End Get
            Set(ByVal value As String)
                Me.postAuthorField = value
            End Set
        End Property

        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property

        Public Property ForumId() As Integer
            Get
                Return Me.forumIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumIdField = value
            End Set
        End Property

        Public Property PostLevel() As Integer
            Get
                Return Me.postLevelField
            End Get
            Set(ByVal value As Integer)
                Me.postLevelField = value
            End Set
        End Property

        Public Property SortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
            End Set
        End Property

        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set(ByVal value As String)
                Me.subjectField = value
            End Set
        End Property

        Public Property PostDate() As Date
            Get
                Return Me.postDateField
            End Get
            Set(ByVal value As Date)
                Me.postDateField = value
            End Set
        End Property

        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set(ByVal value As Boolean)
                Me.isApprovedField = value
            End Set
        End Property

        Public Property IsLocked() As Boolean
            Get
                Return Me.isLockedField
            End Get
            Set(ByVal value As Boolean)
                Me.isLockedField = value
            End Set
        End Property

        Public Property IsIndexed() As Boolean
            Get
                Return Me.isIndexedField
            End Get
            Set(ByVal value As Boolean)
                Me.isIndexedField = value
            End Set
        End Property

        Public Property TotalViews() As Integer
            Get
                Return Me.totalViewsField
            End Get
            Set(ByVal value As Integer)
                Me.totalViewsField = value
            End Set
        End Property

        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set(ByVal value As String)
                Me.bodyField = value
            End Set
        End Property

        Public Property IPAddress() As String
            Get
                Return Me.iPAddressField
            End Get
            Set(ByVal value As String)
                Me.iPAddressField = value
            End Set
        End Property

        Public Property PostType() As Integer
            Get
                Return Me.postTypeField
            End Get
            Set(ByVal value As Integer)
                Me.postTypeField = value
            End Set
        End Property

        Public Property EmoticonId() As Integer
            Get
                Return Me.emoticonIdField
            End Get
            Set(ByVal value As Integer)
                Me.emoticonIdField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable True, a post without an attachment id is written as an xsi:nil element
        ''' and read back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property AttachmentId() As System.Nullable(Of System.Guid)
            Get
                Return Me.attachmentIdField
            End Get
            Set(ByVal value As System.Nullable(Of System.Guid))
                Me.attachmentIdField = value
            End Set
        End Property

        Public Property ForumIdSource() As Forums
            Get
                Return Me.forumIdSourceField
            End Get
            Set(ByVal value As Forums)
                Me.forumIdSourceField = value
            End Set
        End Property

        Public Property ThreadIdSource() As ForumThreads
            Get
                Return Me.threadIdSourceField
            End Get
            Set(ByVal value As ForumThreads)
                Me.threadIdSourceField = value
            End Set
        End Property

        Public Property ForumPostAttachmentsCollection() As ForumPostAttachments()
            Get
                Return Me.forumPostAttachmentsCollectionField
            End Get
            Set(ByVal value As ForumPostAttachments())
                Me.forumPostAttachmentsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete link type joining a post to a project file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ForumPostAttachments
        Inherits ForumPostAttachmentsBase
    End Class

    ''' <summary>
    ''' Base for a link between a forum post and a project file: the post's integer key, the file's
    ''' integer key, a Guid id with a second Guid beside it, and both ends as objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments))>  _
    Public MustInherit Class ForumPostAttachmentsBase
        Inherits EntityBase

        Private forumPostIdField As Integer

        Private projectFileIdField As Integer

        ''' <summary>
        ''' PostAttachmentId and OriginalPostAttachmentId are two separately stored Guids with no
        ''' relation enforced in this code.
        ''' </summary>
        Private postAttachmentIdField As System.Guid

        Private originalPostAttachmentIdField As System.Guid

        ''' <summary>
        ''' Project file end of the link. That file's ForumPostAttachmentsCollection may list this
        ''' entry too, which forms a cycle if both are filled.
        ''' </summary>
        Private projectFileIdSourceField As ProjectFiles

        ''' <summary>
        ''' Post end of the link, under the same one-side rule against the post's
        ''' ForumPostAttachmentsCollection.
        ''' </summary>
        Private forumPostIdSourceField As ForumPosts

        Public Property ForumPostId() As Integer
            Get
                Return Me.forumPostIdField
            End Get
            Set(ByVal value As Integer)
                Me.forumPostIdField = value
            End Set
        End Property

        Public Property ProjectFileId() As Integer
            Get
                Return Me.projectFileIdField
            End Get
            Set(ByVal value As Integer)
                Me.projectFileIdField = value
            End Set
        End Property

        Public Property PostAttachmentId() As System.Guid
            Get
                Return Me.postAttachmentIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.postAttachmentIdField = value
            End Set
        End Property

        Public Property OriginalPostAttachmentId() As System.Guid
            Get
                Return Me.originalPostAttachmentIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.originalPostAttachmentIdField = value
            End Set
        End Property

        Public Property ProjectFileIdSource() As ProjectFiles
            Get
                Return Me.projectFileIdSourceField
            End Get
            Set(ByVal value As ProjectFiles)
                Me.projectFileIdSourceField = value
            End Set
        End Property

        Public Property ForumPostIdSource() As ForumPosts
            Get
                Return Me.forumPostIdSourceField
            End Get
            Set(ByVal value As ForumPosts)
                Me.forumPostIdSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete project file type referenced by post attachments and project groups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProjectFiles
        Inherits ProjectFilesBase
    End Class

    ''' <summary>
    ''' Base for an uploaded project file: portal, project and user keys, its integer id, creation
    ''' date, stored and display names, the raw bytes with their content type and size, a download
    ''' count, a type number, the related objects, and arrays of post attachments, release files and
    ''' work item attachments that point at it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles))>  _
    Public MustInherit Class ProjectFilesBase
        Inherits EntityBase

        Private portalIdField As System.Guid

        Private projectIdField As System.Guid

        Private projectFileIdField As Integer

        Private userIdField As System.Guid

        Private createdField As Date

        ''' <summary>
        ''' FileName and DisplayName are separate strings; neither is derived from the other.
        ''' </summary>
        Private fileNameField As String

        Private displayNameField As String

        ''' <summary>
        ''' The whole file is held in memory as one array, so a file of n bytes takes n bytes here
        ''' and more once it is encoded as text.
        ''' </summary>
        Private contentField() As Byte

        Private contentTypeField As String

        ''' <summary>
        ''' Stored separately from Content and not read from Content.Length, so a 300-byte Content
        ''' can carry whatever ContentSize the caller sets.
        ''' </summary>
        Private contentSizeField As Integer

        ''' <summary>
        ''' Stored count with no increment logic in this class.
        ''' </summary>
        Private totalDownloadsField As Integer

        Private fileTypeField As Integer

        Private userIdSourceField As Users

        Private projectIdSourceField As Projects

        Private portalIdSourceField As Portals

        Private forumPostAttachmentsCollectionField() As ForumPostAttachments

        Private releaseFilesCollectionField() As ReleaseFiles

        ''' <summary>
        ''' Like the other arrays here, this is Nothing until assigned and is handed out by
        ''' reference from its getter.
        ''' </summary>
        Private workItemAttachmentsCollectionField() As WorkItemAttachments

        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.portalIdField = value
            End Set
        End Property

        Public Property ProjectId() As System.Guid
            Get
                Return Me.projectIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.projectIdField = value
            End Set
        End Property

        Public Property ProjectFileId() As Integer
            Get
                Return Me.projectFileIdField
            End Get
            Set(ByVal value As Integer)
                Me.projectFileIdField = value
            End Set
        End Property

        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property

        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set(ByVal value As Date)
                Me.createdField = value
            End Set
        End Property

        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set(ByVal value As String)
                Me.fileNameField = value
            End Set
        End Property

        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set(ByVal value As String)
                Me.displayNameField = value
            End Set
        End Property

        ''' <summary>
        ''' base64Binary writes the bytes as base64 text, four characters for every three bytes, so
        ''' 300 bytes become 400 characters and 10 bytes become 16 with padding. A Nothing array
        ''' leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Content() As Byte()
            Get
                Return Me.contentField
            End Get
            Set(ByVal value() As Byte)
                Me.contentField = value
            End Set
        End Property

        Public Property ContentType() As String
            Get
                Return Me.contentTypeField
            End Get
            Set(ByVal value As String)
                Me.contentTypeField = value
            End Set
        End Property

        Public Property ContentSize() As Integer
            Get
                Return Me.contentSizeField
            End Get
            Set(ByVal value As Integer)
                Me.contentSizeField = value
            End Set
        End Property

        Public Property TotalDownloads() As Integer
            Get
                Return Me.totalDownloadsField
            End Get
            Set(ByVal value As Integer)
                Me.totalDownloadsField = value
            End Set
        End Property

        Public Property FileType() As Integer
            Get
                Return Me.fileTypeField
            End Get
            Set(ByVal value As Integer)
                Me.fileTypeField = value
            End Set
        End Property

        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set(ByVal value As Users)
                Me.userIdSourceField = value
            End Set
        End Property

        Public Property ProjectIdSource() As Projects
            Get
                Return Me.projectIdSourceField
            End Get
            Set(ByVal value As Projects)
                Me.projectIdSourceField = value
            End Set
        End Property

        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set(ByVal value As Portals)
                Me.portalIdSourceField = value
            End Set
        End Property

        Public Property ForumPostAttachmentsCollection() As ForumPostAttachments()
            Get
                Return Me.forumPostAttachmentsCollectionField
            End Get
            Set(ByVal value As ForumPostAttachments())
                Me.forumPostAttachmentsCollectionField = value
            End Set
        End Property

        Public Property ReleaseFilesCollection() As ReleaseFiles()
            Get
                Return Me.releaseFilesCollectionField
            End Get
            Set(ByVal value As ReleaseFiles())
                Me.releaseFilesCollectionField = value
            End Set
        End Property

        Public Property WorkItemAttachmentsCollection() As WorkItemAttachments()
            Get
                Return Me.workItemAttachmentsCollectionField
            End Get
            Set(ByVal value As WorkItemAttachments())
                Me.workItemAttachmentsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete release file type that adds no members, so all of its data comes from
    ''' ReleaseFilesBase; ProjectFiles holds it in ReleaseFilesCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReleaseFiles
        Inherits ReleaseFilesBase
    End Class

End Namespace
