' These classes carry work-item and portal data as plain objects for XML serialization. Each
' entity is split in two: a MustInherit base class holding private fields behind read/write
' properties, and a concrete subclass that adds only a public parameterless constructor, which is
' the class XmlSerializer can instantiate. Related records refer to each other in two ways: by an
' Integer or Guid id property, and by a matching Source object or child array. No setter validates
' its value or updates another member. The id and its object can therefore disagree, and callers
' must keep them consistent.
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
    ''' XmlSerializer can create only a class with a public parameterless constructor, and it cannot
    ''' instantiate a MustInherit class. PortalSettings therefore exists so that deserialized data
    ''' has a concrete type to be built as; all of its state lives in PortalSettingsBase.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class PortalSettings
        Inherits PortalSettingsBase

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this constructor as non-user code, and
        ''' DebuggerStepThrough on the class makes it step over the class's members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Only runs the base constructors. Every field keeps its type default until a setter
            ' or the serializer assigns it.
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept a PortalSettings wherever PortalSettingsBase is the
    ''' declared type, and it records the derived type in the XML. A new subclass needs its own
    ''' XmlInclude here, or serializing it fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings))> _
    Public MustInherit Class PortalSettingsBase
        Inherits EntityBase

        ''' <summary>
        ''' Holds 0 until assigned. Nothing here checks the value for uniqueness.
        ''' </summary>
        Private portalSettingsIdField As Integer

        ''' <summary>
        ''' Holds Guid.Empty until assigned, so an unset owner cannot be told apart from an
        ''' all-empty Guid.
        ''' </summary>
        Private portalsIdField As System.Guid

        ''' <summary>
        ''' SettingKey and SettingValue are free strings and may be Nothing. Nothing in this class
        ''' checks whether a key repeats within one portal.
        ''' </summary>
        Private settingKeyField As String

        Private settingValueField As String

        ''' <summary>
        ''' This object reference is separate from portalsIdField. Setting either one leaves the
        ''' other unchanged.
        ''' </summary>
        Private portalsIdSourceField As Portals

        ''' <summary>
        ''' XmlSerializer reads and writes public read/write properties like this one, and skips the
        ''' private backing fields. Renaming a property therefore changes the XML element name.
        ''' </summary>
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
        ''' Nothing until assigned. XmlSerializer omits a Nothing reference by default, so a round
        ''' trip keeps the id but may drop the linked object.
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
    
    ''' <summary>
    ''' This is the concrete form of WorkItemCustomFieldDefinitionsBase, and the type the serializer
    ''' builds when it reads a definition.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemCustomFieldDefinitions
        Inherits WorkItemCustomFieldDefinitionsBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one custom field of a work item group: its name, whether it is active, and how it
    ''' is shown. Two arrays refer back to it: the values stored for work items, and its group
    ''' assignments.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions))>  _
    Public MustInherit Class WorkItemCustomFieldDefinitionsBase
        Inherits EntityBase

        Private workItemGroupIdField As Integer

        Private definitionIdField As Integer

        ''' <summary>
        ''' Kept apart from definitionIdField. No setter copies one into the other, so a caller that
        ''' needs both must set both.
        ''' </summary>
        Private originalDefinitionIdField As Integer

        Private nameField As String

        ''' <summary>
        ''' False until set, so a newly built definition counts as inactive.
        ''' </summary>
        Private isActiveField As Boolean

        ''' <summary>
        ''' Defaults to 0. Nothing here keeps orders distinct or sorts by them.
        ''' </summary>
        Private displayOrderField As Integer

        Private displayLabelField As String

        Private displayDescriptionField As String

        Private displayTooltipField As String

        Private workItemGroupIdSourceField As WorkItemGroups

        ''' <summary>
        ''' Nothing until assigned. Nothing and a zero-length array are different states, and code
        ''' that loops over this array must check for Nothing first.
        ''' </summary>
        Private workItemCustomFieldDataCollectionField() As WorkItemCustomFieldData

        Private workItemCustomFieldDefinitionsForGroupsCollectionField() As WorkItemCustomFieldDefinitionsForGroups

        ''' <summary>
        ''' The base constructor is public, but VB still forbids New on a MustInherit class, so only
        ''' subclasses can run it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub

        Public Property WorkItemGroupId() As Integer
            Get
                Return Me.workItemGroupIdField
            End Get
            Set
                ' A Set without a parameter list gets an implicit parameter named value of the
                ' property's type, here Integer.
                Me.workItemGroupIdField = value
            End Set
        End Property

        Public Property DefinitionId() As Integer
            Get
                Return Me.definitionIdField
            End Get
            Set
                Me.definitionIdField = value
            End Set
        End Property

        Public Property OriginalDefinitionId() As Integer
            Get
                Return Me.originalDefinitionIdField
            End Get
            Set
                Me.originalDefinitionIdField = value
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

        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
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

        Public Property DisplayLabel() As String
            Get
                Return Me.displayLabelField
            End Get
            Set
                Me.displayLabelField = value
            End Set
        End Property

        Public Property DisplayDescription() As String
            Get
                Return Me.displayDescriptionField
            End Get
            Set
                Me.displayDescriptionField = value
            End Set
        End Property

        Public Property DisplayTooltip() As String
            Get
                Return Me.displayTooltipField
            End Get
            Set
                Me.displayTooltipField = value
            End Set
        End Property

        ''' <summary>
        ''' This is an object reference, not kept in step with WorkItemGroupId. Setting one does not
        ''' change the other.
        ''' </summary>
        Public Property WorkItemGroupIdSource() As WorkItemGroups
            Get
                Return Me.workItemGroupIdSourceField
            End Get
            Set
                Me.workItemGroupIdSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself and the setter stores the caller's array
        ''' without copying. Changing an element through either reference changes what this object
        ''' holds.
        ''' </summary>
        Public Property WorkItemCustomFieldDataCollection() As WorkItemCustomFieldData()
            Get
                Return Me.workItemCustomFieldDataCollectionField
            End Get
            Set
                Me.workItemCustomFieldDataCollectionField = value
            End Set
        End Property

        ''' <summary>
        ''' Each element links this definition to a group. If an element's DefinitionIdSource points
        ''' back to this same object, the graph becomes circular, and XmlSerializer then fails when
        ''' it writes the object.
        ''' </summary>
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
    ''' This is the concrete form of WorkItemCustomFieldDataBase, used when the serializer creates
    ''' one custom field value.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemCustomFieldData
        Inherits WorkItemCustomFieldDataBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the value of one custom field for one work item. It names the definition, group and
    ''' work item by id and also holds the matching object references.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData))>  _
    Public MustInherit Class WorkItemCustomFieldDataBase
        Inherits EntityBase

        Private customFieldDataIdField As Integer

        Private definitionIdField As Integer

        Private workItemGroupIdField As Integer

        Private workItemIdField As Integer

        ''' <summary>
        ''' The value is stored as text whatever the field is meant to hold. Converting it to and
        ''' from other types is left to the caller.
        ''' </summary>
        Private fieldDataField As String

        Private workItemIdSourceField As WorkItems

        ''' <summary>
        ''' If this object's WorkItemCustomFieldDataCollection also contains this record, each one
        ''' refers to the other, and XmlSerializer fails on that cycle.
        ''' </summary>
        Private definitionIdSourceField As WorkItemCustomFieldDefinitions

        Private workItemGroupIdSourceField As WorkItemGroups

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Defaults to 0, the value a record has before an id is assigned.
        ''' </summary>
        Public Property CustomFieldDataId() As Integer
            Get
                Return Me.customFieldDataIdField
            End Get
            Set
                Me.customFieldDataIdField = value
            End Set
        End Property

        Public Property DefinitionId() As Integer
            Get
                Return Me.definitionIdField
            End Get
            Set
                Me.definitionIdField = value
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

        Public Property FieldData() As String
            Get
                Return Me.fieldDataField
            End Get
            Set
                Me.fieldDataField = value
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

        Public Property DefinitionIdSource() As WorkItemCustomFieldDefinitions
            Get
                Return Me.definitionIdSourceField
            End Get
            Set
                Me.definitionIdSourceField = value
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
    ''' This is the concrete form of WorkItemCustomFieldDefinitionsForGroupsBase.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemCustomFieldDefinitionsForGroups
        Inherits WorkItemCustomFieldDefinitionsForGroupsBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Links one custom field definition to a group. The link is identified by a Guid, and the Guid
    ''' it had before is kept beside it.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups))>  _
    Public MustInherit Class WorkItemCustomFieldDefinitionsForGroupsBase
        Inherits EntityBase

        ''' <summary>
        ''' Guid.Empty until assigned, like every Guid field here.
        ''' </summary>
        Private workItemTypeForgeGroupIdField As Guid

        ''' <summary>
        ''' A separate value; no setter copies the current Guid into it. A caller that changes
        ''' WorkItemTypeForgeGroupId must also set this field if it needs both.
        ''' </summary>
        Private originalWorkItemTypeForgeGroupIdField As Guid

        Private workItemGroupIdField As Integer

        Private definitionIdField As Integer

        Private definitionIdSourceField As WorkItemCustomFieldDefinitions

        Private workItemGroupIdSourceField As WorkItemGroups

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Returns the stored Guid. Guid is a value type, so a caller gets its own copy.
        ''' </summary>
        Public Property WorkItemTypeForgeGroupId() As Guid
            Get
                Return Me.workItemTypeForgeGroupIdField
            End Get
            Set
                Me.workItemTypeForgeGroupIdField = value
            End Set
        End Property

        Public Property OriginalWorkItemTypeForgeGroupId() As Guid
            Get
                Return Me.originalWorkItemTypeForgeGroupIdField
            End Get
            Set
                Me.originalWorkItemTypeForgeGroupIdField = value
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

        Public Property DefinitionId() As Integer
            Get
                Return Me.definitionIdField
            End Get
            Set
                Me.definitionIdField = value
            End Set
        End Property

        Public Property DefinitionIdSource() As WorkItemCustomFieldDefinitions
            Get
                Return Me.definitionIdSourceField
            End Get
            Set
                Me.definitionIdSourceField = value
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
    ''' This is the concrete form of WorkItemLinksBase, built when a link is deserialized.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemLinks
        Inherits WorkItemLinksBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes a link between two work items and its type. From and To give its direction, so
    ''' swapping them gives a different link. Nothing here stops a work item from linking to itself.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks))>  _
    Public MustInherit Class WorkItemLinksBase
        Inherits EntityBase

        ''' <summary>
        ''' Defaults to 0 until a value is assigned.
        ''' </summary>
        Private workItemLinkIdField As Integer

        Private workItemLinkTypeIdField As Integer

        ''' <summary>
        ''' fromWorkItemIdField and toWorkItemIdField can hold the same number, since no setter
        ''' compares them.
        ''' </summary>
        Private fromWorkItemIdField As Integer

        Private toWorkItemIdField As Integer

        ''' <summary>
        ''' The two WorkItems references are set separately from the ids, and they may point to the
        ''' same object.
        ''' </summary>
        Private fromWorkItemIdSourceField As WorkItems

        Private toWorkItemIdSourceField As WorkItems

        ''' <summary>
        ''' If this type object lists this link in its WorkItemLinksCollection, each refers to the
        ''' other, and XmlSerializer then fails on the circular reference.
        ''' </summary>
        Private workItemLinkTypeIdSourceField As WorkItemLinkTypes

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' A plain stored Integer; the setter accepts any value, including 0 and negative numbers.
        ''' </summary>
        Public Property WorkItemLinkId() As Integer
            Get
                Return Me.workItemLinkIdField
            End Get
            Set
                Me.workItemLinkIdField = value
            End Set
        End Property

        Public Property WorkItemLinkTypeId() As Integer
            Get
                Return Me.workItemLinkTypeIdField
            End Get
            Set
                Me.workItemLinkTypeIdField = value
            End Set
        End Property

        Public Property FromWorkItemId() As Integer
            Get
                Return Me.fromWorkItemIdField
            End Get
            Set
                Me.fromWorkItemIdField = value
            End Set
        End Property

        Public Property ToWorkItemId() As Integer
            Get
                Return Me.toWorkItemIdField
            End Get
            Set
                Me.toWorkItemIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns only what was assigned. Nothing here looks up the work item from FromWorkItemId.
        ''' </summary>
        Public Property FromWorkItemIdSource() As WorkItems
            Get
                Return Me.fromWorkItemIdSourceField
            End Get
            Set
                Me.fromWorkItemIdSourceField = value
            End Set
        End Property

        Public Property ToWorkItemIdSource() As WorkItems
            Get
                Return Me.toWorkItemIdSourceField
            End Get
            Set
                Me.toWorkItemIdSourceField = value
            End Set
        End Property

        Public Property WorkItemLinkTypeIdSource() As WorkItemLinkTypes
            Get
                Return Me.workItemLinkTypeIdSourceField
            End Get
            Set
                Me.workItemLinkTypeIdSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the concrete form of WorkItemLinkTypesBase.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemLinkTypes
        Inherits WorkItemLinkTypesBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Names one kind of link between work items and holds the links that use it.
    ''' </summary>
    <Serializable()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes))>  _
    Public MustInherit Class WorkItemLinkTypesBase
        Inherits EntityBase

        Private workItemLinkTypeIdField As Integer

        ''' <summary>
        ''' Name and Description may be Nothing. Nothing here requires them or checks them for
        ''' duplicates.
        ''' </summary>
        Private nameField As String

        Private descriptionField As String

        ''' <summary>
        ''' Nothing until assigned. Like the other arrays here, it is stored and returned by
        ''' reference, not copied.
        ''' </summary>
        Private workItemLinksCollectionField() As WorkItemLinks

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub

        Public Property WorkItemLinkTypeId() As Integer
            Get
                Return Me.workItemLinkTypeIdField
            End Get
            Set
                Me.workItemLinkTypeIdField = value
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
        ''' Filling this array while each link's WorkItemLinkTypeIdSource points back here makes a
        ''' cycle, and XmlSerializer cannot write one. Fill one direction only before serializing.
        ''' </summary>
        Public Property WorkItemLinksCollection() As WorkItemLinks()
            Get
                Return Me.workItemLinksCollectionField
            End Get
            Set
                Me.workItemLinksCollectionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the concrete history type. Its data and serialization attributes come from
    ''' WorkItemHistoryBase.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemHistory
        Inherits WorkItemHistoryBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum SaveFileStatus
        
        '''<remarks/>
        Success
        
        '''<remarks/>
        InvalidCredentials
    End Enum
End Namespace
