' Holds plain data records that the System.Xml.Serialization attributes map to XML types qualified
' by the tempuri.org namespace, so whole object graphs can be sent and received as nested XML.
' Each record is split in two: a MustInherit base class that holds every private backing field and
' a get/set property for it, and an empty public class that inherits it and is the type that gets
' instantiated. Records refer to one another two ways: through Integer or Guid key properties, and
' through object-typed "Source" properties and array-typed "Collection" properties. No setter
' validates, converts or synchronizes anything, so properties can be set in any order and the
' caller keeps keys and object references consistent.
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
    ''' Base for ReleaseFiles, which adds nothing, so all serialized state lives here. The
    ''' XmlInclude of ReleaseFiles tells the serializer about the derived type when it meets a
    ''' member typed as this base, and the XML then carries an xsi:type naming the concrete class.
    ''' Since the class is MustInherit, every live instance is a ReleaseFiles or another subclass.
    ''' Serializable also lets the fields, including referenced objects and arrays, be copied by
    ''' runtime binary serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class ReleaseFilesBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Integer key held beside ReleaseIdSource; the two are stored independently, so ReleaseId
        ''' = 7 with a ReleaseIdSource whose own ReleaseId is 9 is accepted as is.
        ''' </summary>
        Private releaseIdField As Integer
        
        Private projectFileIdField As Integer
        
        ''' <summary>
        ''' Guid identifier for this record, unlike the Integer ReleaseId and ProjectFileId beside
        ''' it. Being a value type, it appears in the XML even when it was never assigned.
        ''' </summary>
        Private releaseFileIdField As System.Guid
        
        ''' <summary>
        ''' Separate Guid slot. Setting ReleaseFileId never copies into it and setting it never
        ''' changes ReleaseFileId, so any relation between the two must be kept by the caller.
        ''' </summary>
        Private originalReleaseFileIdField As System.Guid
        
        ''' <summary>
        ''' Object reference that stays Nothing until assigned. A Nothing reference is left out of
        ''' the XML, while the Integer ReleaseId is always written.
        ''' </summary>
        Private releaseIdSourceField As Releases
        
        ''' <summary>
        ''' Paired with ProjectFileId in the same unsynchronized way as the release pair above.
        ''' </summary>
        Private projectFileIdSourceField As ProjectFiles
        
        Public Property ReleaseId() As Integer
            Get
                Return Me.releaseIdField
            End Get
            Set
                Me.releaseIdField = value
            End Set
        End Property
        
        Public Property ProjectFileId() As Integer
            Get
                Return Me.projectFileIdField
            End Get
            Set
                Me.projectFileIdField = value
            End Set
        End Property
        
        Public Property ReleaseFileId() As System.Guid
            Get
                Return Me.releaseFileIdField
            End Get
            Set
                Me.releaseFileIdField = value
            End Set
        End Property
        
        Public Property OriginalReleaseFileId() As System.Guid
            Get
                Return Me.originalReleaseFileIdField
            End Get
            Set
                Me.originalReleaseFileIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the Releases assigned here also lists this object in its ReleaseFilesCollection, the
        ''' graph is circular, and XmlSerializer stops with an InvalidOperationException on a
        ''' circular reference. For XML, fill only one direction.
        ''' </summary>
        Public Property ReleaseIdSource() As Releases
            Get
                Return Me.releaseIdSourceField
            End Get
            Set
                Me.releaseIdSourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain reference store, with no check that the object's own key matches ProjectFileId.
        ''' </summary>
        Public Property ProjectFileIdSource() As ProjectFiles
            Get
                Return Me.projectFileIdSourceField
            End Get
            Set
                Me.projectFileIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete type for the fields in ReleasesBase; it declares no members, so any change to the
    ''' data shape belongs in the base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Releases
        Inherits ReleasesBase
    End Class
    
    ''' <summary>
    ''' Base holding the fields of a Releases record, which refers upward through PortalId,
    ''' ProjectId and CreatedBy (Guids, each with a matching Source object) and downward through two
    ''' arrays of child records. The XmlInclude works as described for the release-file base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class ReleasesBase
        Inherits EntityBase
        
        Private portalIdField As System.Guid
        
        Private projectIdField As System.Guid
        
        ''' <summary>
        ''' Integer key of this record. Child records such as ReleaseFiles and ReleaseTracked carry
        ''' an Integer ReleaseId of their own, and nothing here compares them with this value.
        ''' </summary>
        Private releaseIdField As Integer
        
        ''' <summary>
        ''' Date defaults to DateTime.MinValue, so a record whose dates were never set still
        ''' serializes them, as midnight of year 1.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdByField As System.Guid
        
        ''' <summary>
        ''' Independent of CreatedDate; no rule stops ReleasedDate from being earlier than
        ''' CreatedDate.
        ''' </summary>
        Private releasedDateField As Date
        
        ''' <summary>
        ''' Kept as a String, so comparisons are textual: ordinal comparison puts "1.10" before
        ''' "1.9" because '1' sorts before '9' at the third character. Parse it before comparing
        ''' numerically. Nothing stops it from being Nothing, and the element is then left out of
        ''' the XML.
        ''' </summary>
        Private numberField As String
        
        ''' <summary>
        ''' Plain Integer with no range or enumeration attached. Any value, negative included, is
        ''' stored and serialized unchanged.
        ''' </summary>
        Private qualityField As Integer
        
        ''' <summary>
        ''' Like Quality, an unchecked Integer; this code attaches no meaning to any particular
        ''' value.
        ''' </summary>
        Private statusField As Integer
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Integer count capped at Integer.MaxValue (2,147,483,647). Under Visual Basic's default
        ''' integer overflow checking, TotalDownloads += 1 at that value throws OverflowException
        ''' instead of wrapping.
        ''' </summary>
        Private totalDownloadsField As Integer
        
        ''' <summary>
        ''' Integer with the same name as the key used by WorkItemClassifications-style records,
        ''' though no property here holds the referenced object.
        ''' </summary>
        Private releaseClassificationIdField As Integer
        
        Private discussionThreadIdField As Integer
        
        ''' <summary>
        ''' Object counterpart of the Guid CreatedBy; assigning one does not update the other.
        ''' </summary>
        Private createdBySourceField As Users
        
        Private projectIdSourceField As Projects
        
        Private portalIdSourceField As Portals
        
        ''' <summary>
        ''' Array field, Nothing until a caller or the deserializer assigns it. Code reading
        ''' ReleaseFilesCollection must allow for Nothing as well as for an empty array.
        ''' </summary>
        Private releaseFilesCollectionField() As ReleaseFiles
        
        ''' <summary>
        ''' Same pattern as the release-file array: Nothing by default and replaced whole, never
        ''' appended to, by the setter.
        ''' </summary>
        Private releaseTrackedCollectionField() As ReleaseTracked
        
        ''' <summary>
        ''' Guid key of the owning portal record, mirrored by the object in PortalIdSource.
        ''' </summary>
        Public Property PortalId() As System.Guid
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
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
        
        Public Property ReleaseId() As Integer
            Get
                Return Me.releaseIdField
            End Get
            Set
                Me.releaseIdField = value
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
        
        Public Property CreatedBy() As System.Guid
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        Public Property ReleasedDate() As Date
            Get
                Return Me.releasedDateField
            End Get
            Set
                Me.releasedDateField = value
            End Set
        End Property
        
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        Public Property Quality() As Integer
            Get
                Return Me.qualityField
            End Get
            Set
                Me.qualityField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
        
        Public Property TotalDownloads() As Integer
            Get
                Return Me.totalDownloadsField
            End Get
            Set
                Me.totalDownloadsField = value
            End Set
        End Property
        
        Public Property ReleaseClassificationId() As Integer
            Get
                Return Me.releaseClassificationIdField
            End Get
            Set
                Me.releaseClassificationIdField = value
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
        
        Public Property CreatedBySource() As Users
            Get
                Return Me.createdBySourceField
            End Get
            Set
                Me.createdBySourceField = value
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
        
        Public Property PortalIdSource() As Portals
            Get
                Return Me.portalIdSourceField
            End Get
            Set
                Me.portalIdSourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get hands back the stored array itself, so changing an element through the result
        ''' changes this record. Arrays cannot grow, so adding a file means building a larger array
        ''' (for example with ReDim Preserve) and assigning it back through Set.
        ''' </summary>
        Public Property ReleaseFilesCollection() As ReleaseFiles()
            Get
                Return Me.releaseFilesCollectionField
            End Get
            Set
                Me.releaseFilesCollectionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same array semantics as ReleaseFilesCollection. Each element's ReleaseIdSource pointing
        ''' back at this object would make the graph circular for XML.
        ''' </summary>
        Public Property ReleaseTrackedCollection() As ReleaseTracked()
            Get
                Return Me.releaseTrackedCollectionField
            End Get
            Set
                Me.releaseTrackedCollectionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in ReleaseTrackedBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ReleaseTracked
        Inherits ReleaseTrackedBase
    End Class
    
    ''' <summary>
    ''' Base for records linking a user Guid to a release Integer, each key paired with an object
    ''' reference. The XmlInclude of ReleaseTracked follows the same rule as the other bases.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class ReleaseTrackedBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Integer link to a release, held apart from ReleaseIdSource.
        ''' </summary>
        Private releaseIdField As Integer
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' This record's own Integer key, unrelated by code to ReleaseId or UserId.
        ''' </summary>
        Private releaseTrackedIdField As Integer
        
        ''' <summary>
        ''' Unchecked Integer; no value set is defined here.
        ''' </summary>
        Private subscriptionTypeField As Integer
        
        ''' <summary>
        ''' Defaults to DateTime.MinValue and is written to XML whether or not it was set.
        ''' </summary>
        Private createdDateField As Date
        
        Private userIdSourceField As Users
        
        ''' <summary>
        ''' Referencing a Releases whose ReleaseTrackedCollection also contains this object creates
        ''' a cycle that XML serialization cannot write.
        ''' </summary>
        Private releaseIdSourceField As Releases
        
        Public Property ReleaseId() As Integer
            Get
                Return Me.releaseIdField
            End Get
            Set
                Me.releaseIdField = value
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
        
        Public Property ReleaseTrackedId() As Integer
            Get
                Return Me.releaseTrackedIdField
            End Get
            Set
                Me.releaseTrackedIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setter stores any Integer, 0 and negatives included.
        ''' </summary>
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
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in WorkItemAttachmentsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemAttachments
        Inherits WorkItemAttachmentsBase
    End Class
    
    ''' <summary>
    ''' Base joining a WorkItems record and a ProjectFiles record through Integer keys, plus its own
    ''' Integer key. The XmlInclude of WorkItemAttachments lets base-typed members carry it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemAttachmentsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Integer key of the work item, kept apart from WorkItemIdSource.
        ''' </summary>
        Private workItemIdField As Integer
        
        ''' <summary>
        ''' Same Integer key type that ReleaseFilesBase uses for ProjectFileId, so the same
        ''' ProjectFiles record can be reached from both kinds of record.
        ''' </summary>
        Private projectFileIdField As Integer
        
        ''' <summary>
        ''' This record's own key; an unset value serializes as 0.
        ''' </summary>
        Private workItemAttachmentIdField As Integer
        
        ''' <summary>
        ''' Nothing until assigned, and then omitted from the XML; no check links it to WorkItemId.
        ''' </summary>
        Private workItemIdSourceField As WorkItems
        
        Private projectFileIdSourceField As ProjectFiles
        
        Public Property WorkItemId() As Integer
            Get
                Return Me.workItemIdField
            End Get
            Set
                Me.workItemIdField = value
            End Set
        End Property
        
        Public Property ProjectFileId() As Integer
            Get
                Return Me.projectFileIdField
            End Get
            Set
                Me.projectFileIdField = value
            End Set
        End Property
        
        Public Property WorkItemAttachmentId() As Integer
            Get
                Return Me.workItemAttachmentIdField
            End Get
            Set
                Me.workItemAttachmentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain reference store; the getter returns whatever was last assigned.
        ''' </summary>
        Public Property WorkItemIdSource() As WorkItems
            Get
                Return Me.workItemIdSourceField
            End Get
            Set
                Me.workItemIdSourceField = value
            End Set
        End Property
        
        Public Property ProjectFileIdSource() As ProjectFiles
            Get
                Return Me.projectFileIdSourceField
            End Get
            Set
                Me.projectFileIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in WorkItemClassificationPermissionsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemClassificationPermissions
        Inherits WorkItemClassificationPermissionsBase
    End Class
    
    ''' <summary>
    ''' Base linking a role (Guid key and Roles object) to a classification (Integer key and
    ''' WorkItemClassifications object), with a Guid key of its own. The XmlInclude follows the
    ''' shared pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemClassificationPermissionsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Guid key of this record. The Integer ClassificationId and the Guid RoleId below use
        ''' different key types, so they cannot be compared with each other.
        ''' </summary>
        Private permissionIdField As System.Guid
        
        ''' <summary>
        ''' Independent Guid, not copied from PermissionId by either setter.
        ''' </summary>
        Private originalPermissionIdField As System.Guid
        
        Private classificationIdField As Integer
        
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' Object form of RoleId, stored without comparing it to RoleId.
        ''' </summary>
        Private roleIdSourceField As Roles
        
        ''' <summary>
        ''' A WorkItemClassifications object whose WorkItemClassificationPermissionsCollection also
        ''' holds this record forms a cycle for XML.
        ''' </summary>
        Private classificationIdSourceField As WorkItemClassifications
        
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
        
        Public Property ClassificationId() As Integer
            Get
                Return Me.classificationIdField
            End Get
            Set
                Me.classificationIdField = value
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
    ''' Concrete, member-less type for the fields in WorkItemClassificationsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemClassifications
        Inherits WorkItemClassificationsBase
    End Class
    
    ''' <summary>
    ''' Base for classification records: an Integer key, an Integer ParentId, a type key with its
    ''' object, display data, two flags and an array of permission records. The XmlInclude follows
    ''' the shared pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemClassificationsBase
        Inherits EntityBase
        
        Private classificationIdField As Integer
        
        ''' <summary>
        ''' Integer that may hold another record's ClassificationId. Nothing checks that such a
        ''' record exists or that the value differs from this record's own ClassificationId, and an
        ''' unset value is 0.
        ''' </summary>
        Private parentIdField As Integer
        
        ''' <summary>
        ''' Integer key matched by ClassificationTypeIdSource, with no synchronization.
        ''' </summary>
        Private classificationTypeIdField As Integer
        
        ''' <summary>
        ''' Plain Integer with no uniqueness rule: two records with DisplayOrder 3 tie, and their
        ''' relative order depends on whatever sort the caller applies.
        ''' </summary>
        Private displayOrderField As Integer
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Both flags default to False and are independent of each other, so all four combinations
        ''' of IsActive and IsClosedState are accepted.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private isClosedStateField As Boolean
        
        Private classificationTypeIdSourceField As WorkItemClassificationTypes
        
        ''' <summary>
        ''' Nothing until assigned; see the cycle rule noted on ClassificationIdSource in the
        ''' permissions base.
        ''' </summary>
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
        ''' Boolean store with no side effects; clearing it does not touch IsClosedState or the
        ''' permission array.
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
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in WorkItemClassificationTypesBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemClassificationTypes
        Inherits WorkItemClassificationTypesBase
    End Class
    
    ''' <summary>
    ''' Base for classification-type records: an Integer key, two strings and two child arrays.
    ''' Child records point back through their own ClassificationTypeId and
    ''' ClassificationTypeIdSource.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemClassificationTypesBase
        Inherits EntityBase
        
        Private classificationTypeIdField As Integer
        
        ''' <summary>
        ''' Nothing until set and then omitted from the XML; no length or content check is made.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Array that is Nothing by default. Elements whose ClassificationTypeIdSource points back
        ''' here make the graph circular for XML.
        ''' </summary>
        Private workItemClassificationTypesForGroupsCollectionField() As WorkItemClassificationTypesForGroups
        
        ''' <summary>
        ''' Same array rules. Each element's ClassificationTypeId is kept apart from this record's
        ''' key and is never compared with it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns the stored array itself; to add an entry, build a larger array and assign it.
        ''' </summary>
        Public Property WorkItemClassificationTypesForGroupsCollection() As WorkItemClassificationTypesForGroups()
            Get
                Return Me.workItemClassificationTypesForGroupsCollectionField
            End Get
            Set
                Me.workItemClassificationTypesForGroupsCollectionField = value
            End Set
        End Property
        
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
    ''' Concrete, member-less type for the fields in WorkItemClassificationTypesForGroupsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemClassificationTypesForGroups
        Inherits WorkItemClassificationTypesForGroupsBase
    End Class
    
    ''' <summary>
    ''' Base joining a WorkItemGroups record (Integer key) to a classification type (Integer key),
    ''' identified by a Guid key plus a second Guid slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemClassificationTypesForGroupsBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Guid key of the record. Like all value types here it is always written to XML.
        ''' </summary>
        Private workItemTypeForGroupIdField As System.Guid
        
        ''' <summary>
        ''' Separate Guid that WorkItemTypeForGroupId never updates.
        ''' </summary>
        Private originalWorkItemTypeForGroupIdField As System.Guid
        
        ''' <summary>
        ''' Integer group key, held apart from WorkItemGroupIdSource.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        Private classificationTypeIdField As Integer
        
        Private workItemGroupIdSourceField As WorkItemGroups
        
        ''' <summary>
        ''' Same cycle rule as the other back-references: do not serialize this record from inside
        ''' its own type's collection while this is set.
        ''' </summary>
        Private classificationTypeIdSourceField As WorkItemClassificationTypes
        
        Public Property WorkItemTypeForGroupId() As System.Guid
            Get
                Return Me.workItemTypeForGroupIdField
            End Get
            Set
                Me.workItemTypeForGroupIdField = value
            End Set
        End Property
        
        Public Property OriginalWorkItemTypeForGroupId() As System.Guid
            Get
                Return Me.originalWorkItemTypeForGroupIdField
            End Get
            Set
                Me.originalWorkItemTypeForGroupIdField = value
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
        
        Public Property ClassificationTypeId() As Integer
            Get
                Return Me.classificationTypeIdField
            End Get
            Set
                Me.classificationTypeIdField = value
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
        
        Public Property ClassificationTypeIdSource() As WorkItemClassificationTypes
            Get
                Return Me.classificationTypeIdSourceField
            End Get
            Set
                Me.classificationTypeIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in UsersInRolesBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UsersInRoles
        Inherits UsersInRolesBase
    End Class
    
    ''' <summary>
    ''' Base for user-to-role links with no separate key of their own: the pair UserId and RoleId
    ''' identifies the record. Each Guid has an Original twin and an object counterpart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class UsersInRolesBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Guid user key, independent of OriginalUserId and UserIdSource.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Changing UserId never copies into this field, so a caller that needs the earlier value
        ''' must set it explicitly.
        ''' </summary>
        Private originalUserIdField As System.Guid
        
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' Paired with RoleId the same way OriginalUserId is paired with UserId.
        ''' </summary>
        Private originalRoleIdField As System.Guid
        
        Private userIdSourceField As Users
        
        Private roleIdSourceField As Roles
        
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
        
        ''' <summary>
        ''' Stores the Guid as given, with no check against RoleIdSource.
        ''' </summary>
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
        
        Public Property UserIdSource() As Users
            Get
                Return Me.userIdSourceField
            End Get
            Set
                Me.userIdSourceField = value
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
    End Class
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in PersonalizationPerUserBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PersonalizationPerUser
        Inherits PersonalizationPerUserBase
    End Class
    
    ''' <summary>
    ''' Base for per-user settings records. Unlike most records here, its user and path keys are
    ''' Nullable(Of Guid), so they can be truly absent, and the settings are an opaque byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class PersonalizationPerUserBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Guid key of this record, with OriginalId as an independent companion.
        ''' </summary>
        Private idField As System.Guid
        
        Private originalIdField As System.Guid
        
        ''' <summary>
        ''' Nullable Guid. HasValue is False until a value is assigned, and reading .Value then
        ''' throws InvalidOperationException.
        ''' </summary>
        Private pathIdField As System.Nullable(Of System.Guid)
        
        ''' <summary>
        ''' Nullable like PathId, while UserIdSource is an ordinary reference, so either can be set
        ''' without the other.
        ''' </summary>
        Private userIdField As System.Nullable(Of System.Guid)
        
        ''' <summary>
        ''' Byte array, Nothing until assigned. The Get returns the same array instance, so changing
        ''' its bytes changes this record.
        ''' </summary>
        Private pageSettingsField() As Byte
        
        Private lastUpdatedDateField As Date
        
        Private userIdSourceField As Users
        
        Private pathIdSourceField As Paths
        
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property OriginalId() As System.Guid
            Get
                Return Me.originalIdField
            End Get
            Set
                Me.originalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing PathId appear as an element marked xsi:nil="true"
        ''' instead of being left out, so the receiver can tell "no path" apart from a missing
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PathId() As System.Nullable(Of System.Guid)
            Get
                Return Me.pathIdField
            End Get
            Set
                Me.pathIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as PathId.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UserId() As System.Nullable(Of System.Guid)
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as base64 text: three bytes become four characters, so a 30-byte array becomes
        ''' 40 characters. A Nothing array is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property PageSettings() As Byte()
            Get
                Return Me.pageSettingsField
            End Get
            Set
                Me.pageSettingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to DateTime.MinValue and is never updated automatically when PageSettings
        ''' changes.
        ''' </summary>
        Public Property LastUpdatedDate() As Date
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
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in PathsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Paths
        Inherits PathsBase
    End Class
    
    ''' <summary>
    ''' Base for path records: Guid keys, two path strings, an application reference, and two kinds
    ''' of settings children. One PersonalizationAllUsers object sits beside an array of
    ''' PersonalizationPerUser objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class PathsBase
        Inherits EntityBase
        
        Private applicationIdField As System.Guid
        
        Private pathIdField As System.Guid
        
        Private originalPathIdField As System.Guid
        
        ''' <summary>
        ''' Free text stored as given; assigning it does not touch LoweredPath.
        ''' </summary>
        Private pathField As String
        
        ''' <summary>
        ''' Not derived from Path by any code here. Setting Path = "/Home/Default.aspx" leaves this
        ''' field unchanged until "/home/default.aspx" is assigned explicitly.
        ''' </summary>
        Private loweredPathField As String
        
        Private applicationIdSourceField As Applications
        
        ''' <summary>
        ''' A single object, not an array, so each Paths record holds at most one all-users settings
        ''' record. If that object's PathIdSource points back here, the graph is circular for XML.
        ''' </summary>
        Private personalizationAllUsersField As PersonalizationAllUsers
        
        ''' <summary>
        ''' Nothing by default, and replaced whole through its setter like the other arrays.
        ''' </summary>
        Private personalizationPerUserCollectionField() As PersonalizationPerUser
        
        Public Property ApplicationId() As System.Guid
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
        
        Public Property PathId() As System.Guid
            Get
                Return Me.pathIdField
            End Get
            Set
                Me.pathIdField = value
            End Set
        End Property
        
        Public Property OriginalPathId() As System.Guid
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
        ''' Property and type share the name PersonalizationAllUsers. Inside this class the bare
        ''' name refers to the property, so code here must qualify the type name to reach the type.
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
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in PersonalizationAllUsersBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PersonalizationAllUsers
        Inherits PersonalizationAllUsersBase
    End Class
    
    ''' <summary>
    ''' Base for shared settings records, keyed by a plain Guid PathId (not Nullable, unlike the
    ''' per-user record), with a byte-array payload and a back-reference to Paths.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class PersonalizationAllUsersBase
        Inherits EntityBase
        
        ''' <summary>
        ''' Plain Guid, so it can never be absent and always appears in XML.
        ''' </summary>
        Private pathIdField As System.Guid
        
        Private originalPathIdField As System.Guid
        
        ''' <summary>
        ''' Same base64 encoding and shared-array behaviour as the per-user PageSettings.
        ''' </summary>
        Private pageSettingsField() As Byte
        
        Private lastUpdatedDateField As Date
        
        Private pathIdSourceField As Paths
        
        Public Property PathId() As System.Guid
            Get
                Return Me.pathIdField
            End Get
            Set
                Me.pathIdField = value
            End Set
        End Property
        
        Public Property OriginalPathId() As System.Guid
            Get
                Return Me.originalPathIdField
            End Get
            Set
                Me.originalPathIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary: a 6-byte array is written as 8 characters and read back into a
        ''' new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property PageSettings() As Byte()
            Get
                Return Me.pageSettingsField
            End Get
            Set
                Me.pageSettingsField = value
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
        
        Public Property PathIdSource() As Paths
            Get
                Return Me.pathIdSourceField
            End Get
            Set
                Me.pathIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete, member-less type for the fields in WorkItemTimeRecordsBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class WorkItemTimeRecords
        Inherits WorkItemTimeRecordsBase
    End Class
    
    ''' <summary>
    ''' Base for time entries that refer to a user (Guid), a work item (Integer) and a work-item
    ''' group (Integer), each paired with an object reference, plus an Integer key, a duration split
    ''' into two Integers, a comment and two dates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords)),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class WorkItemTimeRecordsBase
        Inherits EntityBase
        
        Private timeRecordIdField As Integer
        
        ''' <summary>
        ''' Stored independently of WorkItemId; no check makes the group match the one the work item
        ''' belongs to.
        ''' </summary>
        Private workItemGroupIdField As Integer
        
        Private workItemIdField As Integer
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Hours and Minutes are separate Integers that are never normalized. Minutes = 90 stays 90
        ''' rather than becoming 1 hour 30, and a caller totaling time must compute Hours * 60 +
        ''' Minutes, so 2 and 30 give 150.
        ''' </summary>
        Private hoursField As Integer
        
        ''' <summary>
        ''' No 0–59 range is enforced; negatives are stored too.
        ''' </summary>
        Private minutesField As Integer
        
        Private commentField As String
        
        ''' <summary>
        ''' Separate from CreatedDate, so an entry dated one day can be created on another. Both
        ''' default to DateTime.MinValue.
        ''' </summary>
        Private timeEntryDateField As Date
        
        Private createdDateField As Date
        
        Private userIdSourceField As Users
        
        Private workItemIdSourceField As WorkItems
        
        Private workItemGroupIdSourceField As WorkItemGroups
        
        Public Property TimeRecordId() As Integer
            Get
                Return Me.timeRecordIdField
            End Get
            Set
                Me.timeRecordIdField = value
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
        
        ''' <summary>
        ''' Accepts any Integer as is.
        ''' </summary>
        Public Property Hours() As Integer
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored exactly as given; see the normalization note on the Hours field.
        ''' </summary>
        Public Property Minutes() As Integer
            Get
                Return Me.minutesField
            End Get
            Set
                Me.minutesField = value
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
        
        Public Property TimeEntryDate() As Date
            Get
                Return Me.timeEntryDateField
            End Get
            Set
                Me.timeEntryDateField = value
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
        
        ''' <summary>
        ''' Reference store only; assigning it leaves WorkItemGroupId unchanged.
        ''' </summary>
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property
    End Class
    
End Namespace
