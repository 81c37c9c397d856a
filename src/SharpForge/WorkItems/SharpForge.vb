' Defines serializable data classes for work items, their history and groups, portals,
' applications, membership rows and users. Each class is a set of private fields exposed through
' plain read/write properties, with no validation and no derived values. Most entities come as a
' MustInherit ...Base class that holds the members, plus an empty or nearly empty concrete class
' that inherits it. Each base names its subclass with XmlInclude so XmlSerializer accepts the
' subclass wherever the base is expected. Integer or Guid key properties sit beside properties
' typed as the matching class or as arrays of related classes, so instances form an object graph.
' Nothing here keeps a key and its object in step, recomputes a total from a collection, or breaks
' cycles; callers own all of that before serializing.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.WorkItems
    
    ''' <summary>
    ''' Every type here carries the same class-level attributes. DebuggerStepThrough makes the
    ''' debugger step over all property bodies, and Serializable opts the fields into runtime
    ''' serialization, which also needs EntityBase to be serializable. XmlType puts the type in one
    ''' XML namespace shared by all its peers, and DesignerCategory("code") keeps the designer from
    ''' opening the class as a component. XmlInclude(GetType(WorkItemHistory)) lets a serializer
    ''' built for this base write or read a WorkItemHistory instance, tagging it with xsi:type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory))>  _
    Public MustInherit Class WorkItemHistoryBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Key of one history entry; it reads 0 until set, and 0 is serialized like any other value
        ''' because an Integer cannot be Nothing.
        ''' </summary>
        Private workItemHistoryIdField As Integer
        
        ''' <summary>
        ''' Key of the work item this entry belongs to, stored apart from WorkItemIdSource. Setting
        ''' one never updates the other, so a history entry can hold WorkItemId 7 while its
        ''' WorkItemIdSource reports 9 unless the caller sets both.
        ''' </summary>
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' Free text of the change, stored exactly as given; left as Nothing it is omitted from
        ''' XmlSerializer output rather than written as an empty element.
        ''' </summary>
        Private changeLogField As String
        
        ''' <summary>
        ''' Guid is a value type, so this property always holds a value and is always written by
        ''' XmlSerializer, unlike a string left as Nothing.
        ''' </summary>
        Private changeUserIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer does not track references. If the parent's WorkItemHistoryCollection also
        ''' contains this entry, serializing either object loops back and throws
        ''' InvalidOperationException for a circular reference, so only one side of the pair may be
        ''' filled at serialization time.
        ''' </summary>
        Private workItemIdSourceField As WorkItems
        
        ''' <summary>
        ''' Every property in these classes passes straight through to its backing field: the getter
        ''' returns the field and the setter stores value unchanged. There are no range checks,
        ''' change notification or copying, so arrays and other reference values are shared with the
        ''' caller.
        ''' </summary>
        Public Property WorkItemHistoryId() As Integer
            Get
                Return Me.workItemHistoryIdField
            End Get
            Set
                Me.workItemHistoryIdField = value
            End Set
        End Property
        
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        Public Property ChangeLog() As String
            Get
                Return Me.changeLogField
            End Get
            Set
                Me.changeLogField = value
            End Set
        End Property
        
        Public Property ChangeUserId() As System.Guid
            Get
                Return Me.changeUserIdField
            End Get
            Set
                Me.changeUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as the concrete WorkItems rather than its base, so deserialization creates a
        ''' WorkItems directly through its parameterless constructor without needing xsi:type.
        ''' </summary>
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
    ''' WorkItems adds no members of its own and serves as the instantiable type for WorkItemsBase.
    ''' It declares no constructor, so VB supplies the public parameterless one that XmlSerializer
    ''' needs; adding only a parameterized constructor would break deserialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WorkItems
        Inherits WorkItemsBase
        
    End Class

    ''' <summary>
    ''' Carries a work item's classification keys, text, people, effort estimate, dates, vote total
    ''' and arrays of related rows. XmlInclude(GetType(WorkItems)) lets a base-typed reference carry
    ''' a WorkItems instance through XmlSerializer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItems))>  _
    Public MustInherit Class WorkItemsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' WorkItemHistoryBase.WorkItemId refers to a work item by this same Integer, but nothing
        ''' links the two values, so renumbering here does not reach entries already in
        ''' WorkItemHistoryCollection.
        ''' </summary>
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' This key and PriorityId, StatusId, ResolutionId, RiskId and ComponentId are bare
        ''' Integers with no lookup or range check; any value, including 0 or a negative number, is
        ''' accepted and serialized.
        ''' </summary>
        Private workItemTypeIdField As Integer
        
        ''' <summary>
        ''' Kept apart from WorkItemGroupIdSource. Assigning a group whose WorkItemGroupId is 4
        ''' leaves this field at 0 until the caller also sets it.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        ''' <summary>
        ''' Summary and Description are stored as given, with no trimming or length limit.
        ''' </summary>
        Private summaryField As String
        
        Private descriptionField As String
        
        Private releaseIdField As Integer
        
        ''' <summary>
        ''' The assignee and reporter are plain Guid keys with no Users object held beside them, so
        ''' resolving either to a user is left to the caller.
        ''' </summary>
        Private assignedToUserIdField As System.Guid
        
        Private reportedByUserIdField As System.Guid
        
        Private priorityIdField As Integer
        
        Private statusIdField As Integer
        
        Private resolutionIdField As Integer
        
        Private riskIdField As Integer
        
        Private componentIdField As Integer
        
        ''' <summary>
        ''' Progress is kept as a String, not a number, so nothing parses or bounds it; "50", "50%"
        ''' and "half" are all accepted. Any arithmetic needs an explicit parse that can fail on
        ''' such text.
        ''' </summary>
        Private percentCompleteField As String
        
        ''' <summary>
        ''' Effort is split over three Integers that are never normalized or combined. For example,
        ''' 1 day, 0 hours, 90 minutes stays exactly that rather than becoming 1 day 1 hour 30
        ''' minutes, and a total must be computed by the caller using its own hours-per-day rule.
        ''' </summary>
        Private estimatedEffortDaysField As Integer
        
        Private estimatedEffortHoursField As Integer
        
        Private estimatedEffortMinutesField As Integer
        
        ''' <summary>
        ''' StartDate, DueDate, CreatedDate and LastUpdated are Date values, so they always hold
        ''' something (Date.MinValue when unset) and are always written. Nothing checks that DueDate
        ''' falls on or after StartDate.
        ''' </summary>
        Private startDateField As Date
        
        Private dueDateField As Date
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' No setter in this class refreshes LastUpdated; changing Summary or StatusId leaves it
        ''' untouched.
        ''' </summary>
        Private lastUpdatedField As Date
        
        ''' <summary>
        ''' The vote total is stored, not counted. With three entries in WorkItemVotesCollection it
        ''' still reads whatever was last assigned, for example 0, until the caller updates it.
        ''' </summary>
        Private totalVotesField As Integer
        
        ''' <summary>
        ''' A bare Integer key with no thread object beside it.
        ''' </summary>
        Private discussionThreadIdField As Integer
        
        ''' <summary>
        ''' If this group's WorkItemsCollection also includes this work item, the two objects point
        ''' at each other and XmlSerializer throws on the cycle.
        ''' </summary>
        Private workItemGroupIdSourceField As WorkItemGroups
        
        ''' <summary>
        ''' Each related-row array starts as Nothing, which XmlSerializer omits. An assigned empty
        ''' array is written as an empty element instead, so the output distinguishes the two cases.
        ''' </summary>
        Private workItemTrackedCollectionField() As WorkItemTracked
        
        Private workItemVotesCollectionField() As WorkItemVotes
        
        ''' <summary>
        ''' The ByFromWorkItemId and ByToWorkItemId arrays are independent. A single WorkItemLinks
        ''' object placed in both, or under two work items, is written once per placement and comes
        ''' back as separate objects.
        ''' </summary>
        Private workItemLinksCollectionByFromWorkItemIdField() As WorkItemLinks
        
        ''' <summary>
        ''' These WorkItemHistory entries can point back to this object through WorkItemIdSource;
        ''' keep at most one side of that pair filled before serializing.
        ''' </summary>
        Private workItemHistoryCollectionField() As WorkItemHistory
        
        Private workItemLinksCollectionByToWorkItemIdField() As WorkItemLinks
        
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        Private workItemAttachmentsCollectionField() As WorkItemAttachments
        
        ''' <summary>
        ''' WorkItemGroupsBase has an array of the same element type. One object placed in both
        ''' arrays is serialized as two independent copies.
        ''' </summary>
        Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData
        
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        Public Property WorkItemTypeId() As Integer
            Get
                Return Me.workItemTypeIdField
            End Get
            Set
                Me.workItemTypeIdField = value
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
        
        Public Property Summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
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
        
        Public Property ReleaseId() As Integer
            Get
                Return Me.releaseIdField
            End Get
            Set
                Me.releaseIdField = value
            End Set
        End Property
        
        Public Property AssignedToUserId() As System.Guid
            Get
                Return Me.assignedToUserIdField
            End Get
            Set
                Me.assignedToUserIdField = value
            End Set
        End Property
        
        Public Property ReportedByUserId() As System.Guid
            Get
                Return Me.reportedByUserIdField
            End Get
            Set
                Me.reportedByUserIdField = value
            End Set
        End Property
        
        Public Property PriorityId() As Integer
            Get
                Return Me.priorityIdField
            End Get
            Set
                Me.priorityIdField = value
            End Set
        End Property
        
        Public Property StatusId() As Integer
            Get
                Return Me.statusIdField
            End Get
            Set
                Me.statusIdField = value
            End Set
        End Property
        
        Public Property ResolutionId() As Integer
            Get
                Return Me.resolutionIdField
            End Get
            Set
                Me.resolutionIdField = value
            End Set
        End Property
        
        Public Property RiskId() As Integer
            Get
                Return Me.riskIdField
            End Get
            Set
                Me.riskIdField = value
            End Set
        End Property
        
        Public Property ComponentId() As Integer
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
            End Set
        End Property
        
        Public Property PercentComplete() As String
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
            End Set
        End Property
        
        Public Property EstimatedEffortDays() As Integer
            Get
                Return Me.estimatedEffortDaysField
            End Get
            Set
                Me.estimatedEffortDaysField = value
            End Set
        End Property
        
        Public Property EstimatedEffortHours() As Integer
            Get
                Return Me.estimatedEffortHoursField
            End Get
            Set
                Me.estimatedEffortHoursField = value
            End Set
        End Property
        
        Public Property EstimatedEffortMinutes() As Integer
            Get
                Return Me.estimatedEffortMinutesField
            End Get
            Set
                Me.estimatedEffortMinutesField = value
            End Set
        End Property
        
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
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
        
        Public Property LastUpdated() As Date
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        Public Property TotalVotes() As Integer
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        Public Property DiscussionThreadId() As Integer
            Get
                Return Me.discussionThreadIdField
            End Get
            Set
                Me.discussionThreadIdField = value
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
        
        ''' <summary>
        ''' The getter hands back the stored array itself, so writing into an element of the
        ''' returned array changes this object without going through the setter.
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
        
        Public Property WorkItemLinksCollectionByFromWorkItemId() As WorkItemLinks()
            Get
                Return Me.workItemLinksCollectionByFromWorkItemIdField
            End Get
            Set
                Me.workItemLinksCollectionByFromWorkItemIdField = value
            End Set
        End Property
        
        Public Property WorkItemHistoryCollection() As WorkItemHistory()
            Get
                Return Me.workItemHistoryCollectionField
            End Get
            Set
                Me.workItemHistoryCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemLinksCollectionByToWorkItemId() As WorkItemLinks()
            Get
                Return Me.workItemLinksCollectionByToWorkItemIdField
            End Get
            Set
                Me.workItemLinksCollectionByToWorkItemIdField = value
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
        
        Public Property WorkItemAttachmentsCollection() As WorkItemAttachments()
            Get
                Return Me.workItemAttachmentsCollectionField
            End Get
            Set
                Me.workItemAttachmentsCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
            Get
                Return Me.workItemCustomFieldDataCollectionField
            End Get
            Set
                Me.workItemCustomFieldDataCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' WorkItemGroups adds nothing. It relies on WorkItemGroupsBase for all members and on its
    ''' implicit public parameterless constructor for XmlSerializer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WorkItemGroups
        Inherits WorkItemGroupsBase
        
    End Class

    ''' <summary>
    ''' Holds a group's portal key and object, its name and ordering, a set of ClassType Integer
    ''' keys, and arrays of rows tied to the group. XmlInclude(GetType(WorkItemGroups)) registers
    ''' the concrete subclass with XmlSerializer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroups))>  _
    Public MustInherit Class WorkItemGroupsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Set independently of PortalIdSource, so a group can carry a PortalId that differs from
        ''' PortalIdSource.PortalId.
        ''' </summary>
        Private portalIdField As System.Guid
        
        Private workItemGroupIdField As Integer
        
        Private nameField As String
        
        ''' <summary>
        ''' Only stored. Nothing here sorts PortalsBase.WorkItemGroupsCollection by it, and
        ''' duplicate or gapped values are accepted.
        ''' </summary>
        Private displayOrderField As Integer
        
        ''' <summary>
        ''' The ClassType keys are unchecked Integers. Nothing compares them with the matching keys
        ''' on the group's work items, such as WorkItemsBase.PriorityId.
        ''' </summary>
        Private classTypeWorkItemTypeIdField As Integer
        
        Private classTypePriorityIdField As Integer
        
        Private classTypeStatusIdField As Integer
        
        Private classTypeResolutionIdField As Integer
        
        Private classTypeRiskIdField As Integer
        
        ''' <summary>
        ''' XmlSerializer names each element after its property, so these plural names appear
        ''' verbatim in the XML. Renaming this or any other property changes the serialized form.
        ''' </summary>
        Private classTypeComponentsIdField As Integer
        
        Private classTypeReleasesIdField As Integer
        
        ''' <summary>
        ''' PortalsBase.WorkItemGroupsCollection can hold this group in turn. With both sides
        ''' filled, the two form a cycle that XmlSerializer rejects.
        ''' </summary>
        Private portalIdSourceField As Portals
        
        Private workItemVotesCollectionField() As WorkItemVotes
        
        ''' <summary>
        ''' Each work item here may carry this group in its WorkItemGroupIdSource, so fill only one
        ''' direction when the graph is to be serialized.
        ''' </summary>
        Private workItemsCollectionField() As WorkItems
        
        ''' <summary>
        ''' PortalsBase has a ProjectsCollection too. A Projects object placed in both is written
        ''' twice and read back as two distinct objects.
        ''' </summary>
        Private projectsCollectionField() As Projects
        
        Private workItemCustomFieldDefinitionsCollectionField() As WorkItemCustomFieldDefinitions
        
        Private workItemTimeRecordsCollectionField() As WorkItemTimeRecords
        
        Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData
        
        ''' <summary>
        ''' The ForGroups arrays are separate from WorkItemCustomFieldDefinitionsCollection, and
        ''' nothing merges or deduplicates entries between them.
        ''' </summary>
        Private workItemClassificationTypesForGroupsCollectionField() As WorkItemClassificationTypesForGroups
        
        Private workItemCustomFieldDefinitionsForGroupsCollectionField() As WorkItemCustomFieldDefinitionsForGroups
        
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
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
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property ClassTypeWorkItemTypeId() As Integer
            Get
                Return Me.classTypeWorkItemTypeIdField
            End Get
            Set
                Me.classTypeWorkItemTypeIdField = value
            End Set
        End Property
        
        Public Property ClassTypePriorityId() As Integer
            Get
                Return Me.classTypePriorityIdField
            End Get
            Set
                Me.classTypePriorityIdField = value
            End Set
        End Property
        
        Public Property ClassTypeStatusId() As Integer
            Get
                Return Me.classTypeStatusIdField
            End Get
            Set
                Me.classTypeStatusIdField = value
            End Set
        End Property
        
        Public Property ClassTypeResolutionId() As Integer
            Get
                Return Me.classTypeResolutionIdField
            End Get
            Set
                Me.classTypeResolutionIdField = value
            End Set
        End Property
        
        Public Property ClassTypeRiskId() As Integer
            Get
                Return Me.classTypeRiskIdField
            End Get
            Set
                Me.classTypeRiskIdField = value
            End Set
        End Property
        
        Public Property ClassTypeComponentsId() As Integer
            Get
                Return Me.classTypeComponentsIdField
            End Get
            Set
                Me.classTypeComponentsIdField = value
            End Set
        End Property
        
        Public Property ClassTypeReleasesId() As Integer
            Get
                Return Me.classTypeReleasesIdField
            End Get
            Set
                Me.classTypeReleasesIdField = value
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
        
        Public Property WorkItemVotesCollection() As WorkItemVotes()
            Get
                Return Me.workItemVotesCollectionField
            End Get
            Set
                Me.workItemVotesCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemsCollection() As WorkItems()
            Get
                Return Me.workItemsCollectionField
            End Get
            Set
                Me.workItemsCollectionField = value
            End Set
        End Property
        
        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set
                Me.projectsCollectionField = value
            End Set
        End Property
        
        Public Property WorkItemCustomFieldDefinitionsCollection() As WorkItemCustomFieldDefinitions()
            Get
                Return Me.workItemCustomFieldDefinitionsCollectionField
            End Get
            Set
                Me.workItemCustomFieldDefinitionsCollectionField = value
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
        
        Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
            Get
                Return Me.workItemCustomFieldDataCollectionField
            End Get
            Set
                Me.workItemCustomFieldDataCollectionField = value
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
        
        Public Property WorkItemCustomFieldDefinitionsForGroupsCollection() As WorkItemCustomFieldDefinitionsForGroups()
            Get
                Return Me.workItemCustomFieldDefinitionsForGroupsCollectionField
            End Get
            Set
                Me.workItemCustomFieldDefinitionsForGroupsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Portals extends PortalsBase with one extra string. XmlSerializer writes the inherited
    ''' members before this one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Portals
        Inherits PortalsBase
        
        ''' <summary>
        ''' Held alongside the four Byte parts on PortalsBase, but nothing builds one from the
        ''' other. Changing SvnIPAddress1 leaves this string as it was, and the string accepts any
        ''' text without a format check.
        ''' </summary>
        Private svnIPAddressField As String
        
        Public Property SvnIPAddress() As String
            Get
                Return Me.svnIPAddressField
            End Get
            Set
                Me.svnIPAddressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a portal's keys, host and Svn connection settings, display text, parent key and
    ''' related-row arrays. XmlInclude(GetType(Portals)) lets base-typed references carry the
    ''' concrete Portals.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals))>  _
    Public MustInherit Class PortalsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' PortalId and OriginalPortalId are separate fields, and nothing copies one into the
        ''' other, so code comparing them must set both itself.
        ''' </summary>
        Private portalIdField As System.Guid
        
        Private originalPortalIdField As System.Guid
        
        ''' <summary>
        ''' Not kept in step with ApplicationIdSource. ApplicationsBase.PortalsCollection can hold
        ''' this portal, so filling both that array and ApplicationIdSource creates a cycle that
        ''' XmlSerializer throws on.
        ''' </summary>
        Private applicationIdField As System.Guid
        
        Private nameField As String
        
        Private urlHostField As String
        
        Private svnServerNameField As String
        
        ''' <summary>
        ''' Any Integer is stored and serialized as given, including negative values. Keeping it
        ''' within the 0 to 65535 port range is up to the caller.
        ''' </summary>
        Private svnPortField As Integer
        
        ''' <summary>
        ''' Each of the four parts is a Byte, so it holds 0 to 255. Under Option Strict an Integer
        ''' must be converted explicitly: CByte(255) succeeds, while CByte(256) throws
        ''' OverflowException before the setter runs.
        ''' </summary>
        Private svnIPAddress1Field As Byte
        
        Private svnIPAddress2Field As Byte
        
        Private svnIPAddress3Field As Byte
        
        Private svnIPAddress4Field As Byte
        
        ''' <summary>
        ''' DisplayName, Title, Name and Description are independent strings, and none falls back to
        ''' another when left as Nothing.
        ''' </summary>
        Private displayNameField As String
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Only a Guid key is kept, with no parent Portals object, so walking up the hierarchy
        ''' requires the caller to look the key up.
        ''' </summary>
        Private parentPortalIdField As System.Guid
        
        Private applicationIdSourceField As Applications
        
        ''' <summary>
        ''' Arrays are stored by reference. Replacing one through its setter drops the old array
        ''' from this object, but not from any other object that still holds it.
        ''' </summary>
        Private portalPermissionsCollectionField() As PortalPermissions
        
        Private releasesCollectionField() As Releases
        
        ''' <summary>
        ''' Pairs with WorkItemGroupsBase.PortalIdSource; with both filled, serialization runs into
        ''' a cycle.
        ''' </summary>
        Private workItemGroupsCollectionField() As WorkItemGroups
        
        Private forumGroupsCollectionField() As ForumGroups
        
        Private portalSettingsCollectionField() As PortalSettings
        
        Private projectFilesCollectionField() As ProjectFiles
        
        Private projectsCollectionField() As Projects
        
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
            End Set
        End Property
        
        Public Property OriginalPortalId() As System.Guid
            Get
                Return Me.originalPortalIdField
            End Get
            Set
                Me.originalPortalIdField = value
            End Set
        End Property
        
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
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
        
        Public Property UrlHost() As String
            Get
                Return Me.urlHostField
            End Get
            Set
                Me.urlHostField = value
            End Set
        End Property
        
        Public Property SvnServerName() As String
            Get
                Return Me.svnServerNameField
            End Get
            Set
                Me.svnServerNameField = value
            End Set
        End Property
        
        Public Property SvnPort() As Integer
            Get
                Return Me.svnPortField
            End Get
            Set
                Me.svnPortField = value
            End Set
        End Property
        
        Public Property SvnIPAddress1() As Byte
            Get
                Return Me.svnIPAddress1Field
            End Get
            Set
                Me.svnIPAddress1Field = value
            End Set
        End Property
        
        Public Property SvnIPAddress2() As Byte
            Get
                Return Me.svnIPAddress2Field
            End Get
            Set
                Me.svnIPAddress2Field = value
            End Set
        End Property
        
        Public Property SvnIPAddress3() As Byte
            Get
                Return Me.svnIPAddress3Field
            End Get
            Set
                Me.svnIPAddress3Field = value
            End Set
        End Property
        
        Public Property SvnIPAddress4() As Byte
            Get
                Return Me.svnIPAddress4Field
            End Get
            Set
                Me.svnIPAddress4Field = value
            End Set
        End Property
        
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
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
        
        Public Property ParentPortalId() As System.Guid
            Get
                Return Me.parentPortalIdField
            End Get
            Set
                Me.parentPortalIdField = value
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
        
        Public Property PortalPermissionsCollection() As PortalPermissions()
            Get
                Return Me.portalPermissionsCollectionField
            End Get
            Set
                Me.portalPermissionsCollectionField = value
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
        
        Public Property WorkItemGroupsCollection() As WorkItemGroups()
            Get
                Return Me.workItemGroupsCollectionField
            End Get
            Set
                Me.workItemGroupsCollectionField = value
            End Set
        End Property
        
        Public Property ForumGroupsCollection() As ForumGroups()
            Get
                Return Me.forumGroupsCollectionField
            End Get
            Set
                Me.forumGroupsCollectionField = value
            End Set
        End Property
        
        Public Property PortalSettingsCollection() As PortalSettings()
            Get
                Return Me.portalSettingsCollectionField
            End Get
            Set
                Me.portalSettingsCollectionField = value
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
        
        Public Property ProjectsCollection() As Projects()
            Get
                Return Me.projectsCollectionField
            End Get
            Set
                Me.projectsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Applications adds no members. ApplicationsBase holds them all and registers this type
    ''' through XmlInclude.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Applications
        Inherits ApplicationsBase
        
    End Class

    ''' <summary>
    ''' Holds an application's name in two forms, its two Guid keys, a description, and arrays of
    ''' the membership rows, users, roles, paths and portals under it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications))>  _
    Public MustInherit Class ApplicationsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Set separately from LoweredApplicationName. Assigning ApplicationName "Main" leaves the
        ''' lowered field at whatever it held before, such as Nothing, until the caller sets it too.
        ''' </summary>
        Private applicationNameField As String
        
        Private loweredApplicationNameField As String
        
        Private applicationIdField As System.Guid
        
        ''' <summary>
        ''' Never derived from ApplicationId; both are assigned by the caller.
        ''' </summary>
        Private originalApplicationIdField As System.Guid
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Entries can point back here through MembershipBase.ApplicationIdSource. As with the
        ''' other back references, fill only one side before serializing.
        ''' </summary>
        Private membershipCollectionField() As Membership
        
        ''' <summary>
        ''' UsersCollection and MembershipCollection are independent arrays, and nothing checks that
        ''' they cover the same users.
        ''' </summary>
        Private usersCollectionField() As Users
        
        Private rolesCollectionField() As Roles
        
        Private pathsCollectionField() As Paths
        
        Private portalsCollectionField() As Portals
        
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        Public Property LoweredApplicationName() As String
            Get
                Return Me.loweredApplicationNameField
            End Get
            Set
                Me.loweredApplicationNameField = value
            End Set
        End Property
        
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
        
        Public Property OriginalApplicationId() As System.Guid
            Get
                Return Me.originalApplicationIdField
            End Get
            Set
                Me.originalApplicationIdField = value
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
        
        Public Property MembershipCollection() As Membership()
            Get
                Return Me.membershipCollectionField
            End Get
            Set
                Me.membershipCollectionField = value
            End Set
        End Property
        
        Public Property UsersCollection() As Users()
            Get
                Return Me.usersCollectionField
            End Get
            Set
                Me.usersCollectionField = value
            End Set
        End Property
        
        Public Property RolesCollection() As Roles()
            Get
                Return Me.rolesCollectionField
            End Get
            Set
                Me.rolesCollectionField = value
            End Set
        End Property
        
        Public Property PathsCollection() As Paths()
            Get
                Return Me.pathsCollectionField
            End Get
            Set
                Me.pathsCollectionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with PortalsBase.ApplicationIdSource; filling both sides gives XmlSerializer a
        ''' cycle.
        ''' </summary>
        Public Property PortalsCollection() As Portals()
            Get
                Return Me.portalsCollectionField
            End Get
            Set
                Me.portalsCollectionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Membership adds no members; MembershipBase holds them all and names this type with
    ''' XmlInclude.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Membership
        Inherits MembershipBase
        
    End Class

    ''' <summary>
    ''' Holds one membership row. It covers credential strings, contact fields, approval and lockout
    ''' flags, activity dates and failure counters, plus the user and application objects beside
    ''' their Guid keys.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership))>  _
    Public MustInherit Class MembershipBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Nothing checks that the ApplicationId and UserId pair is unique, so an array can hold
        ''' two rows with the same pair.
        ''' </summary>
        Private applicationIdField As System.Guid
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Stored apart from UserId and never copied from it.
        ''' </summary>
        Private originalUserIdField As System.Guid
        
        ''' <summary>
        ''' Password, PasswordSalt, PasswordQuestion, PasswordAnswer and MobilePIN are held exactly
        ''' as given. This class neither transforms nor checks them, and XmlSerializer writes them
        ''' out like any other string.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' An Integer stored unchanged; the class does not interpret it or tie it to the content of
        ''' Password.
        ''' </summary>
        Private passwordFormatField As Integer
        
        Private passwordSaltField As String
        
        Private mobilePINField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' Not derived from Email. Setting Email alone leaves LoweredEmail at its previous value
        ''' until the caller sets both.
        ''' </summary>
        Private loweredEmailField As String
        
        Private passwordQuestionField As String
        
        Private passwordAnswerField As String
        
        ''' <summary>
        ''' IsApproved and IsLockedOut are plain flags. Setting IsLockedOut does not stamp
        ''' LastLockoutDate, and clearing it does not reset the failure counters.
        ''' </summary>
        Private isApprovedField As Boolean
        
        Private isLockedOutField As Boolean
        
        ''' <summary>
        ''' Each Date here defaults to Date.MinValue and is always serialized. A LastLoginDate that
        ''' was never set looks in the XML exactly like one set to that value.
        ''' </summary>
        Private createDateField As Date
        
        Private lastLoginDateField As Date
        
        Private lastPasswordChangedDateField As Date
        
        Private lastLockoutDateField As Date
        
        ''' <summary>
        ''' The failure counters are plain Integers with no increment, reset or limit logic here.
        ''' After three failed logins the count reads 3 only if the caller stored 3.
        ''' </summary>
        Private failedPasswordAttemptCountField As Integer
        
        ''' <summary>
        ''' Each window-start Date is independent of its counter, and nothing resets a counter when
        ''' its window moves.
        ''' </summary>
        Private failedPasswordAttemptWindowStartField As Date
        
        Private failedPasswordAnswerAttemptCountField As Integer
        
        Private failedPasswordAnswerAttemptWindowStartField As Date
        
        Private commentField As String
        
        ''' <summary>
        ''' UserIdSource and ApplicationIdSource sit next to the UserId and ApplicationId keys with
        ''' no synchronisation. ApplicationsBase.MembershipCollection can hold this row, which
        ''' together with ApplicationIdSource forms a cycle under XmlSerializer.
        ''' </summary>
        Private userIdSourceField As Users
        
        Private applicationIdSourceField As Applications
        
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
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property PasswordFormat() As Integer
            Get
                Return Me.passwordFormatField
            End Get
            Set
                Me.passwordFormatField = value
            End Set
        End Property
        
        Public Property PasswordSalt() As String
            Get
                Return Me.passwordSaltField
            End Get
            Set
                Me.passwordSaltField = value
            End Set
        End Property
        
        Public Property MobilePIN() As String
            Get
                Return Me.mobilePINField
            End Get
            Set
                Me.mobilePINField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property LoweredEmail() As String
            Get
                Return Me.loweredEmailField
            End Get
            Set
                Me.loweredEmailField = value
            End Set
        End Property
        
        Public Property PasswordQuestion() As String
            Get
                Return Me.passwordQuestionField
            End Get
            Set
                Me.passwordQuestionField = value
            End Set
        End Property
        
        Public Property PasswordAnswer() As String
            Get
                Return Me.passwordAnswerField
            End Get
            Set
                Me.passwordAnswerField = value
            End Set
        End Property
        
        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set
                Me.isApprovedField = value
            End Set
        End Property
        
        Public Property IsLockedOut() As Boolean
            Get
                Return Me.isLockedOutField
            End Get
            Set
                Me.isLockedOutField = value
            End Set
        End Property
        
        Public Property CreateDate() As Date
            Get
                Return Me.createDateField
            End Get
            Set
                Me.createDateField = value
            End Set
        End Property
        
        Public Property LastLoginDate() As Date
            Get
                Return Me.lastLoginDateField
            End Get
            Set
                Me.lastLoginDateField = value
            End Set
        End Property
        
        Public Property LastPasswordChangedDate() As Date
            Get
                Return Me.lastPasswordChangedDateField
            End Get
            Set
                Me.lastPasswordChangedDateField = value
            End Set
        End Property
        
        Public Property LastLockoutDate() As Date
            Get
                Return Me.lastLockoutDateField
            End Get
            Set
                Me.lastLockoutDateField = value
            End Set
        End Property
        
        Public Property FailedPasswordAttemptCount() As Integer
            Get
                Return Me.failedPasswordAttemptCountField
            End Get
            Set
                Me.failedPasswordAttemptCountField = value
            End Set
        End Property
        
        Public Property FailedPasswordAttemptWindowStart() As Date
            Get
                Return Me.failedPasswordAttemptWindowStartField
            End Get
            Set
                Me.failedPasswordAttemptWindowStartField = value
            End Set
        End Property
        
        Public Property FailedPasswordAnswerAttemptCount() As Integer
            Get
                Return Me.failedPasswordAnswerAttemptCountField
            End Get
            Set
                Me.failedPasswordAnswerAttemptCountField = value
            End Set
        End Property
        
        Public Property FailedPasswordAnswerAttemptWindowStart() As Date
            Get
                Return Me.failedPasswordAnswerAttemptWindowStartField
            End Get
            Set
                Me.failedPasswordAnswerAttemptWindowStartField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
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
        
        Public Property ApplicationIdSource() As Applications
            Get
                Return Me.applicationIdSourceField
            End Get
            Set
                Me.applicationIdSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Users declares no members of its own. It is the type used by UsersCollection and
    ''' UserIdSource, and with no constructor declared it keeps the implicit parameterless one that
    ''' XmlSerializer requires.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Users
        Inherits UsersBase
        
    End Class
End Namespace
