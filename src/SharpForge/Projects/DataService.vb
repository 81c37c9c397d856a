' Holds the data objects that an XML web service exchanges for portals, applications, portal
' settings and membership records. Each is a set of public read/write properties over private
' fields, with no logic of its own. Every entity descends through EntityBaseCore and EntityBase to
' a MustInherit ...Base class that holds the fields, and then to a concrete class, which is the
' type actually created. XmlSerializer turns each property into an element, and the XmlInclude
' lists let it write and read a derived type wherever a base type is declared. Entities point at
' each other through single ...Source references and through ...Collection arrays, so the object
' graph handed to the serializer must contain no loops. Option Strict Off lets this file narrow
' values implicitly, and those conversions are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Web.HttpUtility
Imports System.IO.Compression


Namespace SharpForge.Projects
    ''' <summary>
    ''' The XmlInclude entries register each derived entity type with XmlSerializer. A value typed
    ''' as EntityBaseCore, or held as Object in Tag, can then be written with an xsi:type naming its
    ''' concrete class and read back into that class. A type left off this list cannot pass through
    ''' a base-typed member; the serializer throws InvalidOperationException saying the type was not
    ''' expected. A new entity needs its concrete and base types added here and on EntityBase. The
    ''' class is MustInherit, so the deserializer can only create one of the listed concrete types,
    ''' never this class itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MembershipBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Users)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItems)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDataBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecordsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RolesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRolesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachmentsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFilesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFilesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleasesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachmentsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinksBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistoryBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUserBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PathsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsersBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettingsBase))> _
    Public MustInherit Class EntityBaseCore

        ''' <summary>
        ''' Backing store for Tag. It starts as Nothing and is the only state every entity inherits
        ''' from this class. Serializable makes binary serialization copy this field too, so an
        ''' object stored here must itself be serializable for that path to succeed.
        ''' </summary>
        Private tagField As Object

        ''' <summary>
        ''' Tag is public and read/write, so XmlSerializer includes it in every entity's XML. The
        ''' object placed here must be a primitive or one of the included entity types, or
        ''' serializing the whole entity fails. When Tag is Nothing, its element is left out of the
        ''' output.
        ''' </summary>
        Public Property Tag() As Object
            Get
                ' Returns the stored reference itself, not a copy.
                Return Me.tagField
            End Get
            Set(ByVal value As Object)
                ' Stores the reference as given with no clone, so later changes to that object
                ' show through Tag and through every entity sharing it.
                Me.tagField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EntityBase repeats the full XmlInclude list so the serializer can resolve derived types when
    ''' a member is declared as EntityBase rather than EntityBaseCore. It adds no members. Each
    ''' ...Base class in this file inherits from it, which is how Tag reaches all of them. Its list
    ''' must change together with EntityBaseCore's whenever entity types are added or removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MembershipBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Users)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItems)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDataBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecordsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroupsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RolesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRolesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissionsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachmentsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFilesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFilesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleasesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTrackedBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachmentsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinksBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypesBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistoryBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUserBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PathsBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsersBase)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettingsBase))> _
    Public MustInherit Class EntityBase
        Inherits EntityBaseCore

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings))> _
    Public MustInherit Partial Class PortalSettingsBase
        Inherits EntityBase

        ''' <summary>
        ''' Starts at 0 and is written as 0 if never assigned, because an Integer property is always
        ''' serialized and cannot be Nothing.
        ''' </summary>
        Private portalSettingsIdField As Integer

        ''' <summary>
        ''' Guid of the owning portal, Guid.Empty until set. Nothing ties it to PortalsIdSource, so
        ''' the caller must keep this value equal to PortalsIdSource.PortalId when both are filled.
        ''' </summary>
        Private portalsIdField As System.Guid

        ''' <summary>
        ''' The key text is stored exactly as given, with no trimming or case change. " Theme" and
        ''' "theme" are therefore two different keys as far as this class is concerned.
        ''' </summary>
        Private settingKeyField As String

        ''' <summary>
        ''' The value is kept as a string whatever it represents, so callers convert it themselves;
        ''' for example, a numeric setting of 30 comes back as "30".
        ''' </summary>
        Private settingValueField As String

        ''' <summary>
        ''' A full Portals object, serialized as a nested element rather than by key. If the
        ''' referenced portal also lists this setting in its PortalSettingsCollection, the graph
        ''' loops and XmlSerializer throws InvalidOperationException reporting a circular reference.
        ''' Only one direction should be filled before serializing.
        ''' </summary>
        Private portalsIdSourceField As Portals

        Public Property PortalSettingsId() As Integer
            Get
                Return Me.portalSettingsIdField
            End Get
            Set(ByVal value As Integer)
                Me.portalSettingsIdField = value
            End Set
        End Property

        Public Property PortalsId() As System.Guid
            Get
                Return Me.portalsIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.portalsIdField = value
            End Set
        End Property

        Public Property SettingKey() As String
            Get
                Return Me.settingKeyField
            End Get
            Set(ByVal value As String)
                Me.settingKeyField = value
            End Set
        End Property

        Public Property SettingValue() As String
            Get
                Return Me.settingValueField
            End Get
            Set(ByVal value As String)
                Me.settingValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this reference leaves PortalsId unchanged, and setting PortalsId leaves this
        ''' reference unchanged; the class never synchronises them.
        ''' </summary>
        Public Property PortalsIdSource() As Portals
            Get
                Return Me.portalsIdSourceField
            End Get
            Set(ByVal value As Portals)
                Me.portalsIdSourceField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Portals
        Inherits PortalsBase

        ''' <summary>
        ''' Portals adds this string to the four byte octets it inherits from PortalsBase. They are
        ''' separate fields, so setting one never updates the others. For example, after
        ''' SvnIPAddress1 to SvnIPAddress4 are set to 10, 0, 0 and 5, this property is still Nothing
        ''' until it is assigned itself.
        ''' </summary>
        Private svnIPAddressField As String

        ''' <summary>
        ''' XmlSerializer writes base-class members before derived ones, so this element comes after
        ''' every PortalsBase element in a serialized portal.
        ''' </summary>
        Public Property SvnIPAddress() As String
            Get
                Return Me.svnIPAddressField
            End Get
            Set(ByVal value As String)
                Me.svnIPAddressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' PortalsBase holds every field a portal carries. Because it is MustInherit, callers and the
    ''' serializer work with Portals instances, and its XmlInclude of Portals lets a member typed
    ''' PortalsBase carry one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals))> _
    Public MustInherit Class PortalsBase
        Inherits EntityBase

        ''' <summary>
        ''' Guid.Empty until assigned. Guid is a value type, so this element is always written, even
        ''' when unset.
        ''' </summary>
        Private portalIdField As System.Guid

        ''' <summary>
        ''' Kept apart from PortalId; assigning either one leaves the other as it was.
        ''' </summary>
        Private originalPortalIdField As System.Guid

        ''' <summary>
        ''' Must be set together with ApplicationIdSource by the caller; the class compares neither
        ''' with the other.
        ''' </summary>
        Private applicationIdField As System.Guid

        ''' <summary>
        ''' Name, DisplayName, Title and Description are four independent strings. None is derived
        ''' from another, so changing Name leaves DisplayName as it was.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' The host text is stored as given, with no parsing or lower-casing.
        ''' </summary>
        Private urlHostField As String

        ''' <summary>
        ''' Together with SvnPort and the address octets, this describes the server endpoint; each
        ''' value is stored without validation.
        ''' </summary>
        Private svnServerNameField As String

        ''' <summary>
        ''' Any Integer is accepted, so values outside 0 to 65535, such as -1 or 70000, are stored
        ''' as given.
        ''' </summary>
        Private svnPortField As Integer

        ''' <summary>
        ''' First of four Byte octets, each limited to 0 to 255. With Option Strict Off, assigning
        ''' an Integer such as 256 compiles, but the narrowing conversion throws OverflowException
        ''' at run time.
        ''' </summary>
        Private svnIPAddress1Field As Byte

        ''' <summary>
        ''' Second octet, with the same 0 to 255 range as the first.
        ''' </summary>
        Private svnIPAddress2Field As Byte

        ''' <summary>
        ''' Third octet, with the same 0 to 255 range.
        ''' </summary>
        Private svnIPAddress3Field As Byte

        ''' <summary>
        ''' Fourth octet, with the same 0 to 255 range. The four octets are read in order 1 to 4, so
        ''' 192, 168, 0 and 10 go in SvnIPAddress1 through SvnIPAddress4 respectively.
        ''' </summary>
        Private svnIPAddress4Field As Byte

        Private displayNameField As String

        Private titleField As String

        Private descriptionField As String

        ''' <summary>
        ''' Guid.Empty until set. It is stored with no comparison to PortalId, so the class itself
        ''' does not stop a portal from naming itself as its parent.
        ''' </summary>
        Private parentPortalIdField As System.Guid

        ''' <summary>
        ''' Pairs with Applications.PortalsCollection. Filling both this reference and that array
        ''' with the same objects creates a loop that makes XmlSerializer fail, so only one side
        ''' should be populated for serialization.
        ''' </summary>
        Private applicationIdSourceField As Applications

        ''' <summary>
        ''' Each ...Collection field is a plain array. When it is Nothing its element is omitted,
        ''' and reading that XML back leaves the field Nothing. An empty array is written as an
        ''' empty element and read back as an empty array, so callers must handle both Nothing and
        ''' zero length.
        ''' </summary>
        Private portalPermissionsCollectionField() As PortalPermissions

        ''' <summary>
        ''' The array is handed out by reference, so replacing an element through the getter changes
        ''' this portal's collection directly.
        ''' </summary>
        Private releasesCollectionField() As Releases

        ''' <summary>
        ''' Arrays have a fixed length, so adding a group means building a new array and assigning
        ''' it through the setter.
        ''' </summary>
        Private workItemGroupsCollectionField() As WorkItemGroups

        ''' <summary>
        ''' Each ForumGroups element is serialized in full inside this portal, so any back-reference
        ''' from an element to this portal makes the graph loop.
        ''' </summary>
        Private forumGroupsCollectionField() As ForumGroups

        ''' <summary>
        ''' The opposite direction of PortalSettingsBase.PortalsIdSource; filling both for the same
        ''' objects makes the graph loop.
        ''' </summary>
        Private portalSettingsCollectionField() As PortalSettings

        ''' <summary>
        ''' Duplicates are allowed: the same ProjectFiles object can appear twice, and it is then
        ''' written twice.
        ''' </summary>
        Private projectFilesCollectionField() As ProjectFiles

        ''' <summary>
        ''' Deserialization produces a new array of new Projects objects each time, so references
        ''' taken from an earlier graph do not point into it.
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

        Public Property OriginalPortalId() As System.Guid
            Get
                Return Me.originalPortalIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.originalPortalIdField = value
            End Set
        End Property

        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.applicationIdField = value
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

        Public Property UrlHost() As String
            Get
                Return Me.urlHostField
            End Get
            Set(ByVal value As String)
                Me.urlHostField = value
            End Set
        End Property

        Public Property SvnServerName() As String
            Get
                Return Me.svnServerNameField
            End Get
            Set(ByVal value As String)
                Me.svnServerNameField = value
            End Set
        End Property

        Public Property SvnPort() As Integer
            Get
                Return Me.svnPortField
            End Get
            Set(ByVal value As Integer)
                Me.svnPortField = value
            End Set
        End Property

        Public Property SvnIPAddress1() As Byte
            Get
                Return Me.svnIPAddress1Field
            End Get
            Set(ByVal value As Byte)
                Me.svnIPAddress1Field = value
            End Set
        End Property

        Public Property SvnIPAddress2() As Byte
            Get
                Return Me.svnIPAddress2Field
            End Get
            Set(ByVal value As Byte)
                Me.svnIPAddress2Field = value
            End Set
        End Property

        Public Property SvnIPAddress3() As Byte
            Get
                Return Me.svnIPAddress3Field
            End Get
            Set(ByVal value As Byte)
                Me.svnIPAddress3Field = value
            End Set
        End Property

        Public Property SvnIPAddress4() As Byte
            Get
                Return Me.svnIPAddress4Field
            End Get
            Set(ByVal value As Byte)
                Me.svnIPAddress4Field = value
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

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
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

        Public Property ParentPortalId() As System.Guid
            Get
                Return Me.parentPortalIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.parentPortalIdField = value
            End Set
        End Property

        Public Property ApplicationIdSource() As Applications
            Get
                Return Me.applicationIdSourceField
            End Get
            Set(ByVal value As Applications)
                Me.applicationIdSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array itself, not a copy, so changes made through it stay with this
        ''' portal.
        ''' </summary>
        Public Property PortalPermissionsCollection() As PortalPermissions()
            Get
                Return Me.portalPermissionsCollectionField
            End Get
            Set(ByVal value() As PortalPermissions)
                ' Stores the caller's array without copying, so the caller and this portal share
                ' one array afterwards.
                Me.portalPermissionsCollectionField = value
            End Set
        End Property

        Public Property ReleasesCollection() As Releases()
            Get
                Return Me.releasesCollectionField
            End Get
            Set(ByVal value() As Releases)
                Me.releasesCollectionField = value
            End Set
        End Property

        Public Property WorkItemGroupsCollection() As WorkItemGroups()
            Get
                Return Me.workItemGroupsCollectionField
            End Get
            Set(ByVal value() As WorkItemGroups)
                Me.workItemGroupsCollectionField = value
            End Set
        End Property

        Public Property ForumGroupsCollection() As ForumGroups()
            Get
                Return Me.forumGroupsCollectionField
            End Get
            Set(ByVal value() As ForumGroups)
                Me.forumGroupsCollectionField = value
            End Set
        End Property

        Public Property PortalSettingsCollection() As PortalSettings()
            Get
                Return Me.portalSettingsCollectionField
            End Get
            Set(ByVal value() As PortalSettings)
                Me.portalSettingsCollectionField = value
            End Set
        End Property

        Public Property ProjectFilesCollection() As ProjectFiles()
            Get
                Return Me.projectFilesCollectionField
            End Get
            Set(ByVal value() As ProjectFiles)
                Me.projectFilesCollectionField = value
            End Set
        End Property

        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set(ByVal value() As Projects)
                Me.projectsCollectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Applications
        Inherits ApplicationsBase

    End Class

    ''' <summary>
    ''' ApplicationsBase holds the fields of an application record and its arrays of related
    ''' members, users, roles, paths and portals. Only the concrete Applications class can be
    ''' created, which its XmlInclude makes visible to the serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications))> _
    Public MustInherit Class ApplicationsBase
        Inherits EntityBase

        ''' <summary>
        ''' The name is stored exactly as given, with no case change or trimming.
        ''' </summary>
        Private applicationNameField As String

        ''' <summary>
        ''' Filled separately from ApplicationName; nothing here lowers the name. Setting
        ''' ApplicationName to "MyApp" leaves this field unchanged until the caller also assigns
        ''' "myapp".
        ''' </summary>
        Private loweredApplicationNameField As String

        ''' <summary>
        ''' Guid.Empty until set, and always serialized because Guid is a value type.
        ''' </summary>
        Private applicationIdField As System.Guid

        ''' <summary>
        ''' Independent of ApplicationId; assigning one never changes the other.
        ''' </summary>
        Private originalApplicationIdField As System.Guid

        ''' <summary>
        ''' Free text with no length limit in this class.
        ''' </summary>
        Private descriptionField As String

        ''' <summary>
        ''' When a Membership element's ApplicationIdSource points back to this application, the
        ''' graph loops and XmlSerializer throws.
        ''' </summary>
        Private membershipCollectionField() As Membership

        ''' <summary>
        ''' Each Users object is nested in full. The same user placed in two applications' arrays is
        ''' written twice and read back as two separate objects.
        ''' </summary>
        Private usersCollectionField() As Users

        ''' <summary>
        ''' The same Nothing and empty-array handling applies as for the other collections in this
        ''' file.
        ''' </summary>
        Private rolesCollectionField() As Roles

        ''' <summary>
        ''' A fixed-length array, so growing it means building a new array and assigning it through
        ''' the setter.
        ''' </summary>
        Private pathsCollectionField() As Paths

        ''' <summary>
        ''' Pairs with PortalsBase.ApplicationIdSource; only one direction should be filled when
        ''' serializing.
        ''' </summary>
        Private portalsCollectionField() As Portals

        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set(ByVal value As String)
                Me.applicationNameField = value
            End Set
        End Property

        Public Property LoweredApplicationName() As String
            Get
                Return Me.loweredApplicationNameField
            End Get
            Set(ByVal value As String)
                Me.loweredApplicationNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter pass the value straight through; no event or check runs when the
        ''' application id changes.
        ''' </summary>
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.applicationIdField = value
            End Set
        End Property

        Public Property OriginalApplicationId() As System.Guid
            Get
                Return Me.originalApplicationIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.originalApplicationIdField = value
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

        Public Property MembershipCollection() As Membership()
            Get
                Return Me.membershipCollectionField
            End Get
            Set(ByVal value() As Membership)
                Me.membershipCollectionField = value
            End Set
        End Property

        Public Property UsersCollection() As Users()
            Get
                Return Me.usersCollectionField
            End Get
            Set(ByVal value() As Users)
                Me.usersCollectionField = value
            End Set
        End Property

        Public Property RolesCollection() As Roles()
            Get
                Return Me.rolesCollectionField
            End Get
            Set(ByVal value() As Roles)
                Me.rolesCollectionField = value
            End Set
        End Property

        Public Property PathsCollection() As Paths()
            Get
                Return Me.pathsCollectionField
            End Get
            Set(ByVal value() As Paths)
                Me.pathsCollectionField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array as is; a Nothing result means no portals were supplied, not
        ''' that loading failed.
        ''' </summary>
        Public Property PortalsCollection() As Portals()
            Get
                Return Me.portalsCollectionField
            End Get
            Set(ByVal value() As Portals)
                Me.portalsCollectionField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Membership
        Inherits MembershipBase

    End Class

    ''' <summary>
    ''' MembershipBase holds the account fields for one user within one application. The concrete
    ''' Membership class is the only creatable form, and its XmlInclude lets the serializer read it
    ''' back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership))> _
    Public MustInherit Class MembershipBase
        Inherits EntityBase

        ''' <summary>
        ''' Guid.Empty until set. It must be kept equal to ApplicationIdSource.ApplicationId by the
        ''' caller when both are filled.
        ''' </summary>
        Private applicationIdField As System.Guid

        ''' <summary>
        ''' The user's Guid; the same pairing rule applies with UserIdSource.UserId.
        ''' </summary>
        Private userIdField As System.Guid

        ''' <summary>
        ''' Held apart from UserId, and never updated by UserId's setter.
        ''' </summary>
        Private originalUserIdField As System.Guid

        ''' <summary>
        ''' This class stores the password, salt and answer strings and returns them unchanged; it
        ''' transforms none of them.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' Any Integer is accepted. This class gives no meaning to particular values and does not
        ''' check them.
        ''' </summary>
        Private passwordFormatField As Integer

        ''' <summary>
        ''' Stored independently of Password; the class never reads or combines the two.
        ''' </summary>
        Private passwordSaltField As String

        ''' <summary>
        ''' Stored as given, with no format or length check.
        ''' </summary>
        Private mobilePINField As String

        Private emailField As String

        Private loweredEmailField As String

        Private passwordQuestionField As String

        Private passwordAnswerField As String

        ''' <summary>
        ''' False until set, since Boolean cannot be Nothing; an unset record is therefore written
        ''' as not approved.
        ''' </summary>
        Private isApprovedField As Boolean

        ''' <summary>
        ''' False until set and always serialized. This class never changes it in response to the
        ''' failure counts.
        ''' </summary>
        Private isLockedOutField As Boolean

        ''' <summary>
        ''' Date is a value type, so an unset date holds Date.MinValue and is written as
        ''' 0001-01-01T00:00:00, not omitted.
        ''' </summary>
        Private createDateField As Date

        ''' <summary>
        ''' The same Date.MinValue default applies; callers should treat that value as never set.
        ''' </summary>
        Private lastLoginDateField As Date

        ''' <summary>
        ''' Set only by the caller; changing Password does not update it.
        ''' </summary>
        Private lastPasswordChangedDateField As Date

        ''' <summary>
        ''' Set only by the caller; setting IsLockedOut does not update it.
        ''' </summary>
        Private lastLockoutDateField As Date

        ''' <summary>
        ''' Starts at 0. It is a plain counter with no link to FailedPasswordAttemptWindowStart, so
        ''' the caller updates both together.
        ''' </summary>
        Private failedPasswordAttemptCountField As Integer

        ''' <summary>
        ''' Date.MinValue until set, and always serialized.
        ''' </summary>
        Private failedPasswordAttemptWindowStartField As Date

        ''' <summary>
        ''' Starts at 0 and, like the password counter, is changed only by the caller.
        ''' </summary>
        Private failedPasswordAnswerAttemptCountField As Integer

        ''' <summary>
        ''' Date.MinValue until set, and kept in step with the answer-attempt count by the caller.
        ''' </summary>
        Private failedPasswordAnswerAttemptWindowStartField As Date

        ''' <summary>
        ''' Free text, omitted from the XML when Nothing.
        ''' </summary>
        Private commentField As String

        ''' <summary>
        ''' If this user's object graph also lists this membership, setting this reference closes a
        ''' loop that XmlSerializer rejects.
        ''' </summary>
        Private userIdSourceField As Users

        ''' <summary>
        ''' With ApplicationsBase.MembershipCollection, this forms the same two-way link; populate
        ''' one side before serializing.
        ''' </summary>
        Private applicationIdSourceField As Applications

        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.applicationIdField = value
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

        Public Property OriginalUserId() As System.Guid
            Get
                Return Me.originalUserIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.originalUserIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Passes the string through unchanged in both directions.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property

        Public Property PasswordFormat() As Integer
            Get
                Return Me.passwordFormatField
            End Get
            Set(ByVal value As Integer)
                Me.passwordFormatField = value
            End Set
        End Property

        Public Property PasswordSalt() As String
            Get
                Return Me.passwordSaltField
            End Get
            Set(ByVal value As String)
                Me.passwordSaltField = value
            End Set
        End Property

        Public Property MobilePIN() As String
            Get
                Return Me.mobilePINField
            End Get
            Set(ByVal value As String)
                Me.mobilePINField = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(ByVal value As String)
                Me.emailField = value
            End Set
        End Property

        Public Property LoweredEmail() As String
            Get
                Return Me.loweredEmailField
            End Get
            Set(ByVal value As String)
                Me.loweredEmailField = value
            End Set
        End Property

        Public Property PasswordQuestion() As String
            Get
                Return Me.passwordQuestionField
            End Get
            Set(ByVal value As String)
                Me.passwordQuestionField = value
            End Set
        End Property

        Public Property PasswordAnswer() As String
            Get
                Return Me.passwordAnswerField
            End Get
            Set(ByVal value As String)
                Me.passwordAnswerField = value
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

        ''' <summary>
        ''' Getter and setter pass the flag straight through, with no side effects on the dates or
        ''' counts.
        ''' </summary>
        Public Property IsLockedOut() As Boolean
            Get
                Return Me.isLockedOutField
            End Get
            Set(ByVal value As Boolean)
                Me.isLockedOutField = value
            End Set
        End Property

        Public Property CreateDate() As Date
            Get
                Return Me.createDateField
            End Get
            Set(ByVal value As Date)
                Me.createDateField = value
            End Set
        End Property

        Public Property LastLoginDate() As Date
            Get
                Return Me.lastLoginDateField
            End Get
            Set(ByVal value As Date)
                Me.lastLoginDateField = value
            End Set
        End Property

        Public Property LastPasswordChangedDate() As Date
            Get
                Return Me.lastPasswordChangedDateField
            End Get
            Set(ByVal value As Date)
                Me.lastPasswordChangedDateField = value
            End Set
        End Property

        Public Property LastLockoutDate() As Date
            Get
                Return Me.lastLockoutDateField
            End Get
            Set(ByVal value As Date)
                Me.lastLockoutDateField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts negative numbers; no range is enforced here.
        ''' </summary>
        Public Property FailedPasswordAttemptCount() As Integer
            Get
                Return Me.failedPasswordAttemptCountField
            End Get
            Set(ByVal value As Integer)
                Me.failedPasswordAttemptCountField = value
            End Set
        End Property

        Public Property FailedPasswordAttemptWindowStart() As Date
            Get
                Return Me.failedPasswordAttemptWindowStartField
            End Get
            Set(ByVal value As Date)
                Me.failedPasswordAttemptWindowStartField = value
            End Set
        End Property

        Public Property FailedPasswordAnswerAttemptCount() As Integer
            Get
                Return Me.failedPasswordAnswerAttemptCountField
            End Get
            Set(ByVal value As Integer)
                Me.failedPasswordAnswerAttemptCountField = value
            End Set
        End Property

        Public Property FailedPasswordAnswerAttemptWindowStart() As Date
            Get
                Return Me.failedPasswordAnswerAttemptWindowStartField
            End Get
            Set(ByVal value As Date)
                Me.failedPasswordAnswerAttemptWindowStartField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(ByVal value As String)
                Me.commentField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored reference; Nothing means no user object was supplied, even when
        ''' UserId holds a Guid.
        ''' </summary>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set(ByVal value As Users)
                Me.userIdSourceField = value
            End Set
        End Property

        Public Property ApplicationIdSource() As Applications
            Get
                Return Me.applicationIdSourceField
            End Get
            Set(ByVal value As Applications)
                Me.applicationIdSourceField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class Users
        Inherits UsersBase

    End Class

End Namespace
