' Holds serializable data records for users, tracked work items, work items, work item groups,
' votes, projects, forum groups and forums. Each record is split into a MustInherit base that
' holds the data and an empty concrete subclass that the XmlSerializer can create. Every base
' keeps its values in private fields behind plain read/write properties, so XML serialization goes
' through the public properties and runtime serialization marked by Serializable works on the
' fields. A related record appears as a scalar key (an Integer or a Guid) and, in many cases, also
' as a matching ...Source object reference, while collections of related records appear as arrays
' of the concrete types. No code here keeps a key, its Source object and the arrays in step, so
' callers must do that themselves and must not fill references in both directions before XML
' serialization, because XmlSerializer refuses circular object graphs.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
    
    ''' <summary>
    ''' XmlInclude(GetType(Users)) lets a serializer built for UsersBase accept and write Users
    ''' instances, marking them with an xsi:type attribute. Without it, a Users object passed where
    ''' UsersBase is declared would make the serializer throw InvalidOperationException. Because the
    ''' class is MustInherit, deserialization and new code must create Users, which has the implicit
    ''' public parameterless constructor the serializer needs. All types here share the XML
    ''' namespace given in XmlType, so changing it stops existing documents from matching these
    ''' types.
    ''' </summary>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(Users))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class UsersBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Scalar key for the related Applications record. It is stored apart from
        ''' ApplicationIdSource, and setting either one leaves the other unchanged.
        ''' </summary>
        Private applicationIdField As System.Guid
        
        ''' <summary>
        ''' Key of this user. WorkItemTrackedBase and WorkItemVotesBase carry their own UserId
        ''' values, and nothing here checks that those match this one.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Independent of UserId: no code copies one into the other, so each must be assigned
        ''' explicitly.
        ''' </summary>
        Private originalUserIdField As System.Guid
        
        ''' <summary>
        ''' The Field suffix keeps the backing name distinct from the UserName property, since VB
        ''' names are case-insensitive and userName would clash with UserName.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' Not derived from UserName. Setting UserName to "ABC" leaves this at whatever it held
        ''' before until LoweredUserName is set to "abc" as well.
        ''' </summary>
        Private loweredUserNameField As String
        
        ''' <summary>
        ''' A string left as Nothing is omitted by XmlSerializer, while a zero-length string is
        ''' written as an empty element, so the two come back differently after a round trip.
        ''' </summary>
        Private mobileAliasField As String
        
        ''' <summary>
        ''' A value type is always written by XmlSerializer. An unset flag goes out as false, and a
        ''' document that omits the element deserializes to False.
        ''' </summary>
        Private isAnonymousField As Boolean
        
        ''' <summary>
        ''' An unset value is DateTime.MinValue and is still written. XmlSerializer writes an offset
        ''' or a Z suffix according to the value's Kind, so the Kind the caller assigns decides how
        ''' the time reads back.
        ''' </summary>
        Private lastActivityDateField As System.DateTime
        
        ''' <summary>
        ''' Object reference that is serialized as a nested Applications element when it is not
        ''' Nothing. It has no link to the ApplicationId key.
        ''' </summary>
        Private applicationIdSourceField As Applications
        
        ''' <summary>
        ''' The property of the same name returns this reference as stored, with no lazy loading. It
        ''' stays Nothing until a caller assigns it.
        ''' </summary>
        Private membershipField As Membership
        
        ''' <summary>
        ''' The getter returns this array itself, not a copy, so changing an element through the
        ''' returned array changes this object. Adding an item means assigning a new, longer array
        ''' through the setter. XmlSerializer omits a Nothing array but writes an empty wrapper for
        ''' a zero-length one, so deserialization gives back Nothing or an empty array accordingly.
        ''' </summary>
        Private workItemTrackedCollectionField() As WorkItemTracked
        
        ''' <summary>
        ''' WorkItemVotesBase.UserIdSource points back at a Users object. If a vote in this array
        ''' also references this same user, serializing to XML forms a cycle and XmlSerializer
        ''' throws InvalidOperationException.
        ''' </summary>
        Private workItemVotesCollectionField() As WorkItemVotes
        
        ''' <summary>
        ''' Single object, not an array, so at most one Profile is carried per user.
        ''' </summary>
        Private profileField As Profile
        
        ''' <summary>
        ''' Holds Roles objects directly, while UsersInRolesCollection holds UsersInRoles records.
        ''' The two arrays are independent, and filling one does not fill the other.
        ''' </summary>
        Private rolesCollection_From_UsersInRolesField() As Roles
        
        ''' <summary>
        ''' Stored as given. Nothing here relates the entries to ProjectsBase.ReleasesCollection,
        ''' which holds the same element type.
        ''' </summary>
        Private releasesCollectionField() As Releases
        
        ''' <summary>
        ''' Plain array of ReleaseTracked records with the same getter and setter semantics as the
        ''' other arrays in this class.
        ''' </summary>
        Private releaseTrackedCollectionField() As ReleaseTracked
        
        ''' <summary>
        ''' Left as Nothing until assigned. The serializer then omits it from the XML rather than
        ''' writing an empty list.
        ''' </summary>
        Private personalizationPerUserCollectionField() As PersonalizationPerUser
        
        ''' <summary>
        ''' ProjectsBase.ProjectFilesCollection uses the same element type. XmlSerializer keeps no
        ''' object identity, so an instance held by both arrays is written twice and comes back as
        ''' two separate objects.
        ''' </summary>
        Private projectFilesCollectionField() As ProjectFiles
        
        ''' <summary>
        ''' WorkItemsBase and WorkItemGroupsBase also hold WorkItemTimeRecords arrays, and no code
        ''' keeps the three consistent.
        ''' </summary>
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        ''' <summary>
        ''' Independent of ForumThreadTrackedCollection. A record in one array is not mirrored into
        ''' the other.
        ''' </summary>
        Private forumTrackedCollectionField() As ForumTracked
        
        ''' <summary>
        ''' Array of UsersInRoles records, kept separately from RolesCollection_From_UsersInRoles.
        ''' </summary>
        Private usersInRolesCollectionField() As UsersInRoles
        
        ''' <summary>
        ''' Same reference semantics as the other arrays here: the getter hands back this array and
        ''' the setter stores the caller's array without copying.
        ''' </summary>
        Private forumThreadTrackedCollectionField() As ForumThreadTracked
        
        '''<remarks/>
        Public Property ApplicationId() As System.Guid
            Get
                ' Returns the stored Guid unchanged. Guid is a value type, so callers receive a
                ' copy and cannot change this field through it.
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                ' Changing UserId does not update OriginalUserId, the Source references held by
                ' related records, or the UserId values inside any of the arrays.
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginalUserId() As System.Guid
            Get
                Return Me.originalUserIdField
            End Get
            Set
                Me.originalUserIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                ' No trimming, case folding or null check takes place, and LoweredUserName keeps
                ' its old value.
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LoweredUserName() As String
            Get
                Return Me.loweredUserNameField
            End Get
            Set
                Me.loweredUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MobileAlias() As String
            Get
                Return Me.mobileAliasField
            End Get
            Set
                Me.mobileAliasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsAnonymous() As Boolean
            Get
                Return Me.isAnonymousField
            End Get
            Set
                Me.isAnonymousField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastActivityDate() As System.DateTime
            Get
                Return Me.lastActivityDateField
            End Get
            Set
                ' Stores the value with its Kind as given; no conversion to UTC or local time
                ' happens here.
                Me.lastActivityDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationIdSource() As Applications
            Get
                Return Me.applicationIdSourceField
            End Get
            Set
                Me.applicationIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Membership() As Membership
            Get
                Return Me.membershipField
            End Get
            Set
                Me.membershipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTrackedCollection() As WorkItemTracked()
            Get
                ' Hands out the live array, so a caller that sorts or overwrites elements changes
                ' this object's contents.
                Return Me.workItemTrackedCollectionField
            End Get
            Set
                ' Keeps a reference to the caller's array, so later changes the caller makes to
                ' that array show up here.
                Me.workItemTrackedCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemVotesCollection() As WorkItemVotes()
            Get
                Return Me.workItemVotesCollectionField
            End Get
            Set
                Me.workItemVotesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Profile() As Profile
            Get
                Return Me.profileField
            End Get
            Set
                Me.profileField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RolesCollection_From_UsersInRoles() As Roles()
            Get
                Return Me.rolesCollection_From_UsersInRolesField
            End Get
            Set
                Me.rolesCollection_From_UsersInRolesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReleasesCollection() As Releases()
            Get
                Return Me.releasesCollectionField
            End Get
            Set
                Me.releasesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReleaseTrackedCollection() As ReleaseTracked()
            Get
                Return Me.releaseTrackedCollectionField
            End Get
            Set
                Me.releaseTrackedCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PersonalizationPerUserCollection() As PersonalizationPerUser()
            Get
                Return Me.personalizationPerUserCollectionField
            End Get
            Set
                Me.personalizationPerUserCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectFilesCollection() As ProjectFiles()
            Get
                Return Me.projectFilesCollectionField
            End Get
            Set
                Me.projectFilesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTimeRecordsCollection() As WorkItemTimeRecords()
            Get
                Return Me.workItemTimeRecordsCollectionField
            End Get
            Set
                Me.workItemTimeRecordsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumTrackedCollection() As ForumTracked()
            Get
                Return Me.forumTrackedCollectionField
            End Get
            Set
                Me.forumTrackedCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsersInRolesCollection() As UsersInRoles()
            Get
                Return Me.usersInRolesCollectionField
            End Get
            Set
                Me.usersInRolesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumThreadTrackedCollection() As ForumThreadTracked()
            Get
                Return Me.forumThreadTrackedCollectionField
            End Get
            Set
                Me.forumThreadTrackedCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class WorkItemTracked
        Inherits WorkItemTrackedBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(WorkItemTracked))> _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class WorkItemTrackedBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Integer key of the tracked work item. It corresponds to WorkItemIdSource only by
        ''' convention, and nothing compares it with WorkItemIdSource.WorkItemId.
        ''' </summary>
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' Guid key of the tracking user, stored independently of UserIdSource.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Own identifier of this record. An unset value is 0 and is still written to XML, so it
        ''' cannot be told apart from an explicit 0.
        ''' </summary>
        Private workItemTrackedIdField As Integer
        
        ''' <summary>
        ''' Plain Integer with no enumeration or range check, so any value, including a negative
        ''' one, is stored and serialized as given.
        ''' </summary>
        Private subscriptionTypeField As Integer
        
        ''' <summary>
        ''' Not set on construction. A new instance holds DateTime.MinValue until a caller assigns a
        ''' date.
        ''' </summary>
        Private createdDateField As System.DateTime
        
        ''' <summary>
        ''' Back-reference to a Users object whose WorkItemTrackedCollection may hold this record.
        ''' Setting both sides before XML serialization makes a cycle that XmlSerializer rejects.
        ''' </summary>
        Private userIdSourceField As Users
        
        ''' <summary>
        ''' Reference to the WorkItems object. Assigning it does not update the WorkItemId key.
        ''' </summary>
        Private workItemIdSourceField As WorkItems
        
        '''<remarks/>
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                ' No check ties this value to UserIdSource.UserId; a caller changing one must
                ' change the other.
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTrackedId() As Integer
            Get
                Return Me.workItemTrackedIdField
            End Get
            Set
                Me.workItemTrackedIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionType() As Integer
            Get
                Return Me.subscriptionTypeField
            End Get
            Set
                Me.subscriptionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedDate() As System.DateTime
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemIdSource() As WorkItems
            Get
                Return Me.workItemIdSourceField
            End Get
            Set
                ' Assigning a different WorkItems object does not remove this record from the old
                ' item's WorkItemTrackedCollection or add it to the new one.
                Me.workItemIdSourceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class WorkItems
        Inherits WorkItemsBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(WorkItems))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class WorkItemsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Key of this work item. Tracked, vote, history and other child records carry their own
        ''' WorkItemId copies, which are not updated when this value changes.
        ''' </summary>
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' Plain Integer with no lookup or Source object in this class.
        ''' </summary>
        Private workItemTypeIdField As Integer
        
        ''' <summary>
        ''' Group key, stored apart from WorkItemGroupIdSource. Either one can be set without
        ''' touching the other.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' Stored as given, with no length limit or trimming in this class.
        ''' </summary>
        Private summaryField As String
        
        ''' <summary>
        ''' A Nothing value is left out of the XML, while a zero-length value is written as an empty
        ''' element.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Only an Integer is kept for the release, and this class has no Releases reference, so
        ''' resolving the release is up to the caller.
        ''' </summary>
        Private releaseIdField As Integer
        
        ''' <summary>
        ''' Guid of the assigned user. No Users object is held for it, and nothing checks that it
        ''' names an existing user.
        ''' </summary>
        Private assignedToUserIdField As System.Guid
        
        ''' <summary>
        ''' Held only as a Guid, like AssignedToUserId, with no Source object in this class.
        ''' </summary>
        Private reportedByUserIdField As System.Guid
        
        ''' <summary>
        ''' PriorityId, StatusId, ResolutionId, RiskId and ComponentId are plain Integers with no
        ''' Source objects and no range checks.
        ''' </summary>
        Private priorityIdField As Integer
        
        Private statusIdField As Integer
        
        ''' <summary>
        ''' An unset value is 0 and is always serialized, like the other Integer keys here.
        ''' </summary>
        Private resolutionIdField As Integer
        
        Private riskIdField As Integer
        
        Private componentIdField As Integer
        
        ''' <summary>
        ''' A String, not a number, so no parsing or 0 to 100 range check happens. "75" and "75%"
        ''' are both stored exactly as given.
        ''' </summary>
        Private percentCompleteField As String
        
        ''' <summary>
        ''' Days, hours and minutes are three separate Integers that are never combined or carried.
        ''' Setting EstimatedEffortHours to 2 and EstimatedEffortMinutes to 90 stores exactly those
        ''' values, and nothing turns them into 3 hours and 30 minutes.
        ''' </summary>
        Private estimatedEffortDaysField As Integer
        
        ''' <summary>
        ''' Not bounded to a day. A value such as 30 is stored as is, and EstimatedEffortDays is not
        ''' increased.
        ''' </summary>
        Private estimatedEffortHoursField As Integer
        
        ''' <summary>
        ''' Not bounded to an hour, and negative values are accepted as well.
        ''' </summary>
        Private estimatedEffortMinutesField As Integer
        
        ''' <summary>
        ''' No ordering is enforced, so a StartDate later than DueDate is stored without complaint.
        ''' </summary>
        Private startDateField As System.DateTime
        
        ''' <summary>
        ''' Unset means DateTime.MinValue, which is serialized like any other date.
        ''' </summary>
        Private dueDateField As System.DateTime
        
        Private createdDateField As System.DateTime
        
        ''' <summary>
        ''' No setter in this class updates it. Changing Summary, for example, leaves LastUpdated at
        ''' its previous value.
        ''' </summary>
        Private lastUpdatedField As System.DateTime
        
        ''' <summary>
        ''' A stored number, not computed from WorkItemVotesCollection. An item can hold three votes
        ''' in that array while TotalVotes still reads 0.
        ''' </summary>
        Private totalVotesField As Integer
        
        ''' <summary>
        ''' Integer only, with no Source object, so the thread must be looked up by callers.
        ''' </summary>
        Private discussionThreadIdField As Integer
        
        ''' <summary>
        ''' Reference to the owning group object. Its WorkItemGroupId is not compared with this
        ''' item's WorkItemGroupId.
        ''' </summary>
        Private workItemGroupIdSourceField As WorkItemGroups
        
        ''' <summary>
        ''' Tracking records for this item. Their WorkItemIdSource may point back here, which forms
        ''' a cycle if both sides are filled before XML serialization.
        ''' </summary>
        Private workItemTrackedCollectionField() As WorkItemTracked
        
        ''' <summary>
        ''' Vote records. TotalVotes is not recalculated when this array changes.
        ''' </summary>
        Private workItemVotesCollectionField() As WorkItemVotes
        
        ''' <summary>
        ''' Shares the element type WorkItemLinks with WorkItemLinksCollectionByToWorkItemId. Only
        ''' the property that holds a link separates the two directions, and nothing checks which
        ''' side an element belongs on.
        ''' </summary>
        Private workItemLinksCollectionByFromWorkItemIdField() As WorkItemLinks
        
        ''' <summary>
        ''' History records as assigned. No code here appends an entry when other properties change.
        ''' </summary>
        Private workItemHistoryCollectionField() As WorkItemHistory
        
        ''' <summary>
        ''' Independent of WorkItemLinksCollectionByFromWorkItemId. Filling one does not fill the
        ''' other.
        ''' </summary>
        Private workItemLinksCollectionByToWorkItemIdField() As WorkItemLinks
        
        ''' <summary>
        ''' The same element type appears on UsersBase and WorkItemGroupsBase. A record placed in
        ''' several of these arrays is written once per place by XmlSerializer and comes back as
        ''' separate copies.
        ''' </summary>
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        ''' <summary>
        ''' Array of attachment records stored by reference, with the same null and empty behaviour
        ''' as the other arrays.
        ''' </summary>
        Private workItemAttachmentsCollectionField() As WorkItemAttachments
        
        ''' <summary>
        ''' WorkItemGroupsBase also holds a WorkItemCustomFieldData array, and nothing keeps the two
        ''' in agreement.
        ''' </summary>
        Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData
        
        '''<remarks/>
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                ' Assigning a new key leaves every child array and each child's own WorkItemId
                ' untouched.
                Me.workItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTypeId() As Integer
            Get
                Return Me.workItemTypeIdField
            End Get
            Set
                Me.workItemTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReleaseId() As Integer
            Get
                Return Me.releaseIdField
            End Get
            Set
                Me.releaseIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssignedToUserId() As System.Guid
            Get
                Return Me.assignedToUserIdField
            End Get
            Set
                Me.assignedToUserIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportedByUserId() As System.Guid
            Get
                Return Me.reportedByUserIdField
            End Get
            Set
                Me.reportedByUserIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityId() As Integer
            Get
                Return Me.priorityIdField
            End Get
            Set
                Me.priorityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StatusId() As Integer
            Get
                Return Me.statusIdField
            End Get
            Set
                Me.statusIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResolutionId() As Integer
            Get
                Return Me.resolutionIdField
            End Get
            Set
                Me.resolutionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RiskId() As Integer
            Get
                Return Me.riskIdField
            End Get
            Set
                Me.riskIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ComponentId() As Integer
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentComplete() As String
            Get
                Return Me.percentCompleteField
            End Get
            Set
                ' Accepts any text, including Nothing.
                Me.percentCompleteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EstimatedEffortDays() As Integer
            Get
                Return Me.estimatedEffortDaysField
            End Get
            Set
                Me.estimatedEffortDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EstimatedEffortHours() As Integer
            Get
                Return Me.estimatedEffortHoursField
            End Get
            Set
                Me.estimatedEffortHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EstimatedEffortMinutes() As Integer
            Get
                Return Me.estimatedEffortMinutesField
            End Get
            Set
                Me.estimatedEffortMinutesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As System.DateTime
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DueDate() As System.DateTime
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedDate() As System.DateTime
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdated() As System.DateTime
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalVotes() As Integer
            Get
                Return Me.totalVotesField
            End Get
            Set
                ' Overwrites the count directly, and the votes array is not consulted.
                Me.totalVotesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscussionThreadId() As Integer
            Get
                Return Me.discussionThreadIdField
            End Get
            Set
                Me.discussionThreadIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTrackedCollection() As WorkItemTracked()
            Get
                Return Me.workItemTrackedCollectionField
            End Get
            Set
                Me.workItemTrackedCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemVotesCollection() As WorkItemVotes()
            Get
                Return Me.workItemVotesCollectionField
            End Get
            Set
                Me.workItemVotesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemLinksCollectionByFromWorkItemId() As WorkItemLinks()
            Get
                Return Me.workItemLinksCollectionByFromWorkItemIdField
            End Get
            Set
                Me.workItemLinksCollectionByFromWorkItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemHistoryCollection() As WorkItemHistory()
            Get
                Return Me.workItemHistoryCollectionField
            End Get
            Set
                Me.workItemHistoryCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemLinksCollectionByToWorkItemId() As WorkItemLinks()
            Get
                Return Me.workItemLinksCollectionByToWorkItemIdField
            End Get
            Set
                Me.workItemLinksCollectionByToWorkItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTimeRecordsCollection() As WorkItemTimeRecords()
            Get
                Return Me.workItemTimeRecordsCollectionField
            End Get
            Set
                Me.workItemTimeRecordsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemAttachmentsCollection() As WorkItemAttachments()
            Get
                Return Me.workItemAttachmentsCollectionField
            End Get
            Set
                Me.workItemAttachmentsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
            Get
                Return Me.workItemCustomFieldDataCollectionField
            End Get
            Set
                Me.workItemCustomFieldDataCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class WorkItemGroups
        Inherits WorkItemGroupsBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(WorkItemGroups))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class WorkItemGroupsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Guid key of the portal, stored apart from PortalIdSource.
        ''' </summary>
        Private portalIdField As System.Guid
        
        ''' <summary>
        ''' Key that WorkItemsBase, ProjectsBase and WorkItemVotesBase refer to by value through
        ''' their own WorkItemGroupId fields.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' Stored without trimming or uniqueness checks.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Plain Integer. Duplicates and gaps are allowed, because no code here sorts or renumbers
        ''' groups.
        ''' </summary>
        Private displayOrderField As Integer
        
        ''' <summary>
        ''' This and the six ClassType...Id fields that follow are independent Integers with no
        ''' Source objects, and no code here validates them.
        ''' </summary>
        Private classTypeWorkItemTypeIdField As Integer
        
        Private classTypePriorityIdField As Integer
        
        Private classTypeStatusIdField As Integer
        
        Private classTypeResolutionIdField As Integer
        
        Private classTypeRiskIdField As Integer
        
        Private classTypeComponentsIdField As Integer
        
        Private classTypeReleasesIdField As Integer
        
        ''' <summary>
        ''' Portals reference that is serialized as a nested element when it is not Nothing.
        ''' </summary>
        Private portalIdSourceField As Portals
        
        ''' <summary>
        ''' Vote records for this group. Each vote also carries its own WorkItemGroupId and
        ''' WorkItemGroupIdSource, which are not updated from here.
        ''' </summary>
        Private workItemVotesCollectionField() As WorkItemVotes
        
        ''' <summary>
        ''' Work items in this group. Their WorkItemGroupIdSource may point back here, so filling
        ''' both sides creates a cycle for XmlSerializer.
        ''' </summary>
        Private workItemsCollectionField() As WorkItems
        
        ''' <summary>
        ''' Projects whose WorkItemGroupIdSource may reference this group, which carries the same
        ''' cycle risk during XML serialization.
        ''' </summary>
        Private projectsCollectionField() As Projects
        
        ''' <summary>
        ''' Holds WorkItemCustomFieldDefinitions directly, while
        ''' WorkItemCustomFieldDefinitionsForGroupsCollection holds per-group records. The two
        ''' arrays are separate.
        ''' </summary>
        Private workItemCustomFieldDefinitionsCollectionField() As WorkItemCustomFieldDefinitions
        
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData
        
        ''' <summary>
        ''' Array of WorkItemClassificationTypesForGroups records. Nothing here relates them to the
        ''' ClassType...Id integers.
        ''' </summary>
        Private workItemClassificationTypesForGroupsCollectionField() As WorkItemClassificationTypesForGroups
        
        ''' <summary>
        ''' Independent of WorkItemCustomFieldDefinitionsCollection, and neither array is derived
        ''' from the other.
        ''' </summary>
        Private workItemCustomFieldDefinitionsForGroupsCollectionField() As WorkItemCustomFieldDefinitionsForGroups
        
        '''<remarks/>
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayOrder() As Integer
            Get
                Return Me.displayOrderField
            End Get
            Set
                Me.displayOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeWorkItemTypeId() As Integer
            Get
                Return Me.classTypeWorkItemTypeIdField
            End Get
            Set
                Me.classTypeWorkItemTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypePriorityId() As Integer
            Get
                Return Me.classTypePriorityIdField
            End Get
            Set
                Me.classTypePriorityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeStatusId() As Integer
            Get
                Return Me.classTypeStatusIdField
            End Get
            Set
                Me.classTypeStatusIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeResolutionId() As Integer
            Get
                Return Me.classTypeResolutionIdField
            End Get
            Set
                Me.classTypeResolutionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeRiskId() As Integer
            Get
                Return Me.classTypeRiskIdField
            End Get
            Set
                Me.classTypeRiskIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeComponentsId() As Integer
            Get
                Return Me.classTypeComponentsIdField
            End Get
            Set
                Me.classTypeComponentsIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassTypeReleasesId() As Integer
            Get
                Return Me.classTypeReleasesIdField
            End Get
            Set
                Me.classTypeReleasesIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set
                Me.portalIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemVotesCollection() As WorkItemVotes()
            Get
                Return Me.workItemVotesCollectionField
            End Get
            Set
                Me.workItemVotesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemsCollection() As WorkItems()
            Get
                Return Me.workItemsCollectionField
            End Get
            Set
                Me.workItemsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set
                Me.projectsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemCustomFieldDefinitionsCollection() As WorkItemCustomFieldDefinitions()
            Get
                Return Me.workItemCustomFieldDefinitionsCollectionField
            End Get
            Set
                Me.workItemCustomFieldDefinitionsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemTimeRecordsCollection() As WorkItemTimeRecords()
            Get
                Return Me.workItemTimeRecordsCollectionField
            End Get
            Set
                Me.workItemTimeRecordsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
            Get
                Return Me.workItemCustomFieldDataCollectionField
            End Get
            Set
                Me.workItemCustomFieldDataCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemClassificationTypesForGroupsCollection() As WorkItemClassificationTypesForGroups()
            Get
                Return Me.workItemClassificationTypesForGroupsCollectionField
            End Get
            Set
                Me.workItemClassificationTypesForGroupsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemCustomFieldDefinitionsForGroupsCollection() As WorkItemCustomFieldDefinitionsForGroups()
            Get
                Return Me.workItemCustomFieldDefinitionsForGroupsCollectionField
            End Get
            Set
                Me.workItemCustomFieldDefinitionsForGroupsCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class WorkItemVotes
        Inherits WorkItemVotesBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(WorkItemVotes))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class WorkItemVotesBase
        Inherits EntityBase
        
        ''' <summary>
        ''' A vote carries both a work item key and a group key. Nothing checks that the item
        ''' belongs to that group.
        ''' </summary>
        Private workItemIdField As Integer
        
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' Own identifier of the vote. It defaults to 0 and is always serialized.
        ''' </summary>
        Private workItemVoteIdField As Integer
        
        ''' <summary>
        ''' Guid of the voting user. Duplicate votes by the same user for one item are not prevented
        ''' here.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Back-reference to the voting user. It forms a cycle with
        ''' UsersBase.WorkItemVotesCollection if both are set before XML serialization.
        ''' </summary>
        Private userIdSourceField As Users
        
        ''' <summary>
        ''' Reference to the voted item. It is not reconciled with WorkItemId.
        ''' </summary>
        Private workItemIdSourceField As WorkItems
        
        ''' <summary>
        ''' Third reference held by a vote. Like the other two, it is assigned separately from its
        ''' key.
        ''' </summary>
        Private workItemGroupIdSourceField As WorkItemGroups
        
        '''<remarks/>
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemVoteId() As Integer
            Get
                Return Me.workItemVoteIdField
            End Get
            Set
                Me.workItemVoteIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemIdSource() As WorkItems
            Get
                Return Me.workItemIdSourceField
            End Get
            Set
                Me.workItemIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class Projects
        Inherits ProjectsBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(Projects))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class ProjectsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Key of the project. Releases, permissions and files records are not updated when it
        ''' changes.
        ''' </summary>
        Private projectIdField As System.Guid
        
        ''' <summary>
        ''' Separate Guid, never copied from ProjectId by this class.
        ''' </summary>
        Private originalProjectIdField As System.Guid
        
        ''' <summary>
        ''' Portal key, stored apart from PortalIdSource.
        ''' </summary>
        Private portalIdField As System.Guid
        
        ''' <summary>
        ''' No format or uniqueness check, so two projects may hold the same code.
        ''' </summary>
        Private projectCodeField As String
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Stored exactly as given, with no path normalization or existence check.
        ''' </summary>
        Private svnWikiPathField As String
        
        ''' <summary>
        ''' Only a flag. No setter here consults it, so setting IsReadOnly to True does not stop
        ''' changes to Title or any other property.
        ''' </summary>
        Private isReadOnlyField As Boolean
        
        Private dateCreatedField As System.DateTime
        
        Private lastUpdatedField As System.DateTime
        
        ''' <summary>
        ''' Independent of IsReadOnly and of the review flags. Any combination can be stored.
        ''' </summary>
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' HasBeenReviewed and PassedReview are not tied together, so PassedReview True with
        ''' HasBeenReviewed False is a storable state.
        ''' </summary>
        Private hasBeenReviewedField As Boolean
        
        Private passedReviewField As Boolean
        
        ''' <summary>
        ''' Integer key paired by convention with ForumGroupIdSource, with no check between them.
        ''' </summary>
        Private forumGroupIdField As Integer
        
        ''' <summary>
        ''' Group key matching WorkItemGroupsBase.WorkItemGroupId only by value.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' ForumGroupsBase.ProjectsCollection may hold this project, which forms a cycle if both
        ''' sides are set before XML serialization.
        ''' </summary>
        Private forumGroupIdSourceField As ForumGroups
        
        ''' <summary>
        ''' Reference to the group object. WorkItemGroupsBase.ProjectsCollection may list this
        ''' project, with the same cycle risk.
        ''' </summary>
        Private workItemGroupIdSourceField As WorkItemGroups
        
        ''' <summary>
        ''' Portal reference, written as a nested element when present.
        ''' </summary>
        Private portalIdSourceField As Portals
        
        ''' <summary>
        ''' Release records for the project. They are separate from any ReleasesCollection held by a
        ''' Users object.
        ''' </summary>
        Private releasesCollectionField() As Releases
        
        ''' <summary>
        ''' Permission records stored by reference. No access rule here reads them.
        ''' </summary>
        Private projectPermissionsCollectionField() As ProjectPermissions
        
        ''' <summary>
        ''' Shares its element type with UsersBase.ProjectFilesCollection. An instance in both
        ''' arrays is serialized twice.
        ''' </summary>
        Private projectFilesCollectionField() As ProjectFiles
        
        '''<remarks/>
        Public Property ProjectId() As System.Guid
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginalProjectId() As System.Guid
            Get
                Return Me.originalProjectIdField
            End Get
            Set
                Me.originalProjectIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectCode() As String
            Get
                Return Me.projectCodeField
            End Get
            Set
                Me.projectCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SvnWikiPath() As String
            Get
                Return Me.svnWikiPathField
            End Get
            Set
                Me.svnWikiPathField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsReadOnly() As Boolean
            Get
                Return Me.isReadOnlyField
            End Get
            Set
                ' Stores the flag only, and other setters ignore it.
                Me.isReadOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateCreated() As System.DateTime
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdated() As System.DateTime
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasBeenReviewed() As Boolean
            Get
                Return Me.hasBeenReviewedField
            End Get
            Set
                Me.hasBeenReviewedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PassedReview() As Boolean
            Get
                Return Me.passedReviewField
            End Get
            Set
                Me.passedReviewField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumGroupId() As Integer
            Get
                Return Me.forumGroupIdField
            End Get
            Set
                Me.forumGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                Me.workItemGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumGroupIdSource() As ForumGroups
            Get
                Return Me.forumGroupIdSourceField
            End Get
            Set
                Me.forumGroupIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set
                Me.portalIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReleasesCollection() As Releases()
            Get
                Return Me.releasesCollectionField
            End Get
            Set
                Me.releasesCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectPermissionsCollection() As ProjectPermissions()
            Get
                Return Me.projectPermissionsCollectionField
            End Get
            Set
                Me.projectPermissionsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectFilesCollection() As ProjectFiles()
            Get
                Return Me.projectFilesCollectionField
            End Get
            Set
                Me.projectFilesCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class ForumGroups
        Inherits ForumGroupsBase

    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Xml.Serialization.XmlInclude(GetType(ForumGroups))>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public MustInherit Class ForumGroupsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Portal key, stored apart from PortalIdSource.
        ''' </summary>
        Private portalIdField As System.Guid
        
        ''' <summary>
        ''' Key that ProjectsBase.ForumGroupId refers to by value.
        ''' </summary>
        Private forumGroupIdField As Integer
        
        ''' <summary>
        ''' A Nothing name is omitted from the XML, while a zero-length one is written as an empty
        ''' element.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Plain Integer. Duplicate or negative values are allowed, because no code here orders
        ''' groups.
        ''' </summary>
        Private sortOrderField As Integer
        
        ''' <summary>
        ''' Portals reference that is not reconciled with PortalId.
        ''' </summary>
        Private portalIdSourceField As Portals
        
        ''' <summary>
        ''' Forums held by this group, stored and returned by reference without copying.
        ''' </summary>
        Private forumsCollectionField() As Forums
        
        ''' <summary>
        ''' Projects that may reference this group through ForumGroupIdSource. Filling both sides
        ''' produces a cycle that XmlSerializer rejects.
        ''' </summary>
        Private projectsCollectionField() As Projects
        
        '''<remarks/>
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumGroupId() As Integer
            Get
                Return Me.forumGroupIdField
            End Get
            Set
                Me.forumGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set
                Me.sortOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set
                Me.portalIdSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ForumsCollection() As Forums()
            Get
                Return Me.forumsCollectionField
            End Get
            Set
                Me.forumsCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set
                Me.projectsCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlType(Namespace:="http://tempuri.org/")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434")>  _
    <System.ComponentModel.DesignerCategory("code")>  _
    Public Class Forums
        Inherits ForumsBase

    End Class
    
End Namespace
