' Holds the data types and asynchronous result types that a SOAP web service client uses to
' exchange incidents. XmlSerializer turns Incident, its abstract base OnTimeItem, CustomFieldValue
' and CustomField to and from XML in one shared XML namespace. Incident inherits every OnTimeItem
' member and adds its own. An OnTimeItem holds an array of CustomFieldValue, and each of those
' pairs a CustomField with an untyped value. Each *CompletedEventArgs class carries the outcome of
' one asynchronous call. Its Result reads slot 0 of the result array it was built with, after
' rethrowing any stored error or cancellation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeIncidentService
    
    ''' <summary>
    ''' Concrete item type exchanged with the service, serialized into the same XML namespace as
    ''' OnTimeItem. XmlSerializer only reads and writes public read/write properties, so every value
    ''' that must reach the wire needs a Get and a Set. Serializable also permits runtime
    ''' serialization, DebuggerStepThrough makes the debugger step over these trivial accessors, and
    ''' DesignerCategory("code") opens the file in the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class Incident
        Inherits OnTimeItem
        
        ''' <summary>
        ''' An Integer has no null, so an IncidentId element missing from the XML leaves 0 here, and
        ''' 0 is also what gets sent back out.
        ''' </summary>
        Private incidentIdField As Integer
        
        ''' <summary>
        ''' Date is a value type, so an unset timestamp holds Date.MinValue, not Nothing, and is
        ''' still written to the XML as that value.
        ''' </summary>
        Private createdDateTimeField As Date
        
        Private lastUpdatedDateTimeField As Date
        
        ''' <summary>
        ''' The string fields stay Nothing when their elements are absent, and XmlSerializer leaves
        ''' out elements whose string is Nothing when it writes.
        ''' </summary>
        Private incidentNumberField As String
        
        Private descriptionField As String
        
        Private replicationProceduresField As String
        
        Private resolutionField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' The status and severity ids, like the other *TypeId integers here, are sent as plain
        ''' numbers and are not checked against any list in this code.
        ''' </summary>
        Private statusTypeIdField As Integer
        
        Private severityTypeIdField As Integer
        
        ''' <summary>
        ''' The reported, start and completion dates have no ordering check between them, so a
        ''' completion date earlier than the start date is accepted and passed through.
        ''' </summary>
        Private reportedDateField As Date
        
        Private startDateField As Date
        
        Private completionDateField As Date
        
        ''' <summary>
        ''' A Byte holds only 0 through 255, so values up to 255 are accepted here even though the
        ''' member name suggests a percentage.
        ''' </summary>
        Private percentCompleteField As Byte
        
        Private escalationLevelIdField As Integer
        
        ''' <summary>
        ''' The element name in the XML comes from the property name. Renaming any property in these
        ''' classes changes the XML, and the service will no longer match it.
        ''' </summary>
        Public Property IncidentId() As Integer
            Get
                Return Me.incidentIdField
            End Get
            Set
                Me.incidentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as xs:dateTime. The Kind of the assigned Date decides whether a time-zone
        ''' offset is written.
        ''' </summary>
        Public Property CreatedDateTime() As Date
            Get
                Return Me.createdDateTimeField
            End Get
            Set
                Me.createdDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here changes this timestamp when other properties change. It is only as current
        ''' as the value last assigned or deserialized.
        ''' </summary>
        Public Property LastUpdatedDateTime() As Date
            Get
                Return Me.lastUpdatedDateTimeField
            End Get
            Set
                Me.lastUpdatedDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text kept next to the numeric IncidentId. Neither one is derived from the other in this
        ''' class.
        ''' </summary>
        Public Property IncidentNumber() As String
            Get
                Return Me.incidentNumberField
            End Get
            Set
                Me.incidentNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no length limit in this class, so any limit comes from the receiving
        ''' side.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string property, empty or Nothing allowed, as for the other text members.
        ''' </summary>
        Public Property ReplicationProcedures() As String
            Get
                Return Me.replicationProceduresField
            End Get
            Set
                Me.replicationProceduresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, not linked to StatusTypeId or CompletionDate by any logic here.
        ''' </summary>
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status id with no validation, default 0 when not supplied.
        ''' </summary>
        Public Property StatusTypeId() As Integer
            Get
                Return Me.statusTypeIdField
            End Get
            Set
                Me.statusTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Severity id, like StatusTypeId a bare Integer that defaults to 0.
        ''' </summary>
        Public Property SeverityTypeId() As Integer
            Get
                Return Me.severityTypeIdField
            End Get
            Set
                Me.severityTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When no value is assigned, the MinValue default is what gets serialized.
        ''' </summary>
        Public Property ReportedDate() As Date
            Get
                Return Me.reportedDateField
            End Get
            Set
                Me.reportedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start date, stored as given with no range check.
        ''' </summary>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Completion date, independent of PercentComplete. Setting one does not update the other.
        ''' </summary>
        Public Property CompletionDate() As Date
            Get
                Return Me.completionDateField
            End Get
            Set
                Me.completionDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer above 255 passed to this setter fails in the Byte conversion rather than
        ''' being clamped.
        ''' </summary>
        Public Property PercentComplete() As Byte
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Escalation level id, defaulting to 0 like the other ids.
        ''' </summary>
        Public Property EscalationLevelId() As Integer
            Get
                Return Me.escalationLevelIdField
            End Get
            Set
                Me.escalationLevelIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract base for serialized items. XmlInclude(GetType(Incident)) registers the derived type
    ''' with XmlSerializer, so a member declared as OnTimeItem can carry an Incident with an
    ''' xsi:type attribute. MustInherit means the serializer cannot create a bare OnTimeItem, so
    ''' incoming XML must name a concrete type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Incident))>  _
    Public MustInherit Class OnTimeItem
        
        ''' <summary>
        ''' The Has* flags are independent Booleans. Nothing here ties them to the contents of
        ''' CustomFieldValues or other data, so their meaning depends entirely on what the sender
        ''' put in them.
        ''' </summary>
        Private hasAttachmentsField As Boolean
        
        Private hasNotificationsField As Boolean
        
        Private hasRelatedItemsField As Boolean
        
        Private hasSCMFilesField As Boolean
        
        Private hasEmailsField As Boolean
        
        Private hasWorkLogField As Boolean
        
        Private hasAlertsField As Boolean
        
        ''' <summary>
        ''' Shared display name, separate from the numeric ids. Nothing here checks it for null or
        ''' empty.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Array of custom field values. When it is Nothing the element is omitted. An empty array
        ''' is written as an empty wrapper element, so Nothing and empty are not the same on the
        ''' wire.
        ''' </summary>
        Private customFieldValuesField() As CustomFieldValue
        
        ''' <summary>
        ''' The project, user and contact ids below are plain Integers that default to 0. No lookup
        ''' or validation is done in this class.
        ''' </summary>
        Private projectIdField As Integer
        
        Private lastUpdatedByIdField As Integer
        
        ''' <summary>
        ''' Archived defaults to False when the element is missing from incoming XML.
        ''' </summary>
        Private archivedField As Boolean
        
        Private workflowStepIdField As Integer
        
        Private reportedByIdField As Integer
        
        Private assignedToIdField As Integer
        
        Private createdByIdField As Integer
        
        Private reportedByCustomerContactIdField As Integer
        
        ''' <summary>
        ''' The estimate is a Single, so it has about seven significant digits. It pairs with
        ''' durationUnitTypeIdField, which names the unit the number is measured in.
        ''' </summary>
        Private estimatedDurationField As Single
        
        Private durationUnitTypeIdField As Integer
        
        ''' <summary>
        ''' The actual duration likewise pairs with actualUnitTypeIdField, so comparing it with
        ''' EstimatedDuration is only meaningful when the two unit ids match.
        ''' </summary>
        Private actualDurationField As Single
        
        Private actualUnitTypeIdField As Integer
        
        Private publiclyViewableField As Boolean
        
        ''' <summary>
        ''' Due date, defaulting to Date.MinValue when unset, like the Incident dates.
        ''' </summary>
        Private dueDateField As Date
        
        Private priorityTypeIdField As Integer
        
        ''' <summary>
        ''' Raw bytes with no structure defined here. They are held and returned unchanged.
        ''' </summary>
        Private lastUpdatedField() As Byte
        
        Private itemIdField As Integer
        
        ''' <summary>
        ''' The Has* properties simply store and return the Boolean flags, with no side effects.
        ''' </summary>
        Public Property HasAttachments() As Boolean
            Get
                Return Me.hasAttachmentsField
            End Get
            Set
                Me.hasAttachmentsField = value
            End Set
        End Property
        
        Public Property HasNotifications() As Boolean
            Get
                Return Me.hasNotificationsField
            End Get
            Set
                Me.hasNotificationsField = value
            End Set
        End Property
        
        Public Property HasRelatedItems() As Boolean
            Get
                Return Me.hasRelatedItemsField
            End Get
            Set
                Me.hasRelatedItemsField = value
            End Set
        End Property
        
        Public Property HasSCMFiles() As Boolean
            Get
                Return Me.hasSCMFilesField
            End Get
            Set
                Me.hasSCMFilesField = value
            End Set
        End Property
        
        Public Property HasEmails() As Boolean
            Get
                Return Me.hasEmailsField
            End Get
            Set
                Me.hasEmailsField = value
            End Set
        End Property
        
        Public Property HasWorkLog() As Boolean
            Get
                Return Me.hasWorkLogField
            End Get
            Set
                Me.hasWorkLogField = value
            End Set
        End Property
        
        Public Property HasAlerts() As Boolean
            Get
                Return Me.hasAlertsField
            End Get
            Set
                Me.hasAlertsField = value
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
        
        ''' <summary>
        ''' The getter returns the stored array itself, so changing its elements changes this
        ''' object's data, and the setter keeps the caller's array in the same way.
        ''' </summary>
        Public Property CustomFieldValues() As CustomFieldValue()
            Get
                Return Me.customFieldValuesField
            End Get
            Set
                Me.customFieldValuesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Project id, passed through unchanged.
        ''' </summary>
        Public Property ProjectId() As Integer
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Id of whoever last updated the item, stored as received.
        ''' </summary>
        Public Property LastUpdatedById() As Integer
            Get
                Return Me.lastUpdatedByIdField
            End Get
            Set
                Me.lastUpdatedByIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Archived flag, stored as given.
        ''' </summary>
        Public Property Archived() As Boolean
            Get
                Return Me.archivedField
            End Get
            Set
                Me.archivedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Workflow step id, an Integer with no range check.
        ''' </summary>
        Public Property WorkflowStepId() As Integer
            Get
                Return Me.workflowStepIdField
            End Get
            Set
                Me.workflowStepIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The reporter, assignee, creator and customer contact ids are independent. None is
        ''' derived from another.
        ''' </summary>
        Public Property ReportedById() As Integer
            Get
                Return Me.reportedByIdField
            End Get
            Set
                Me.reportedByIdField = value
            End Set
        End Property
        
        Public Property AssignedToId() As Integer
            Get
                Return Me.assignedToIdField
            End Get
            Set
                Me.assignedToIdField = value
            End Set
        End Property
        
        Public Property CreatedById() As Integer
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
            End Set
        End Property
        
        Public Property ReportedByCustomerContactId() As Integer
            Get
                Return Me.reportedByCustomerContactIdField
            End Get
            Set
                Me.reportedByCustomerContactIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Estimated duration in units given by DurationUnitTypeId.
        ''' </summary>
        Public Property EstimatedDuration() As Single
            Get
                Return Me.estimatedDurationField
            End Get
            Set
                Me.estimatedDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unit id for EstimatedDuration. Changing it without converting the number changes what
        ''' the number means.
        ''' </summary>
        Public Property DurationUnitTypeId() As Integer
            Get
                Return Me.durationUnitTypeIdField
            End Get
            Set
                Me.durationUnitTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Actual duration in units given by ActualUnitTypeId.
        ''' </summary>
        Public Property ActualDuration() As Single
            Get
                Return Me.actualDurationField
            End Get
            Set
                Me.actualDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unit id for ActualDuration, separate from DurationUnitTypeId.
        ''' </summary>
        Public Property ActualUnitTypeId() As Integer
            Get
                Return Me.actualUnitTypeIdField
            End Get
            Set
                Me.actualUnitTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Visibility flag, defaulting to False.
        ''' </summary>
        Public Property PubliclyViewable() As Boolean
            Get
                Return Me.publiclyViewableField
            End Get
            Set
                Me.publiclyViewableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Due date, with no check against the other dates.
        ''' </summary>
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Priority id, an Integer that defaults to 0.
        ''' </summary>
        Public Property PriorityTypeId() As Integer
            Get
                Return Me.priorityTypeIdField
            End Get
            Set
                Me.priorityTypeIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text and decode them
        ''' on read. Without it, the XML type and its encoding would not match the service schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property LastUpdated() As Byte()
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Generic item id kept beside the Incident-specific IncidentId. This class does not keep
        ''' the two in sync.
        ''' </summary>
        Public Property ItemId() As Integer
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a custom field definition with one value, serialized into the same namespace as the
    ''' item types so it can nest inside OnTimeItem.CustomFieldValues.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class CustomFieldValue
        
        ''' <summary>
        ''' The full field definition travels with each value, not just its id, so each entry
        ''' repeats the CustomField data.
        ''' </summary>
        Private customFieldField As CustomField
        
        ''' <summary>
        ''' Declared as Object. When writing, XmlSerializer adds an xsi:type for the runtime type
        ''' and fails on types it does not know. When reading, a value with no xsi:type arrives as
        ''' an XmlNode array, not a typed value.
        ''' </summary>
        Private valueField As Object
        
        Public Property CustomField() As CustomField
            Get
                Return Me.customFieldField
            End Get
            Set
                Me.customFieldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers must test the runtime type of Value before casting, because it depends on what
        ''' was serialized.
        ''' </summary>
        Public Property Value() As Object
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one field definition, serialized with the item types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class CustomField
        
        ''' <summary>
        ''' Numeric id of the field definition, not checked for uniqueness here.
        ''' </summary>
        Private customFieldIdField As Integer
        
        Private tableFieldNameField As String
        
        ''' <summary>
        ''' Both enum members are written as enum member names. Incoming XML with a name that the
        ''' enum does not contain fails during deserialization.
        ''' </summary>
        Private fieldTypeField As CustomFieldTypes
        
        Private recordTypeField As CustomRecordTypes
        
        ''' <summary>
        ''' Display label text, stored as given.
        ''' </summary>
        Private fieldLabelField As String
        
        ''' <summary>
        ''' Pick list id and string size are plain Integers that default to 0. This class applies
        ''' neither one to CustomFieldValue.Value.
        ''' </summary>
        Private pickListIdField As Integer
        
        Private stringSizeField As Integer
        
        Private formatField As String
        
        ''' <summary>
        ''' Display order is only stored here. No sorting is done in this class.
        ''' </summary>
        Private displayOrderField As Integer
        
        ''' <summary>
        ''' The Is* flags are independent Booleans. None of them is enforced by these classes.
        ''' </summary>
        Private isMultiSelectField As Boolean
        
        Private isEditableField As Boolean
        
        Private isCustomFieldField As Boolean
        
        Private isGroupableField As Boolean
        
        Private isSearchableField As Boolean
        
        ''' <summary>
        ''' Sort and select expressions are opaque strings. This class never parses or runs them.
        ''' </summary>
        Private sortExpressionField As String
        
        Private selectExpressionField As String
        
        ''' <summary>
        ''' Id of the field definition, passed through unchanged.
        ''' </summary>
        Public Property CustomFieldId() As Integer
            Get
                Return Me.customFieldIdField
            End Get
            Set
                Me.customFieldIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Field name string, stored as given.
        ''' </summary>
        Public Property TableFieldName() As String
            Get
                Return Me.tableFieldNameField
            End Get
            Set
                Me.tableFieldNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Field type enum, used only as stored data here.
        ''' </summary>
        Public Property FieldType() As CustomFieldTypes
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Record type enum, stored independently of FieldType.
        ''' </summary>
        Public Property RecordType() As CustomRecordTypes
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Label text, independent of TableFieldName.
        ''' </summary>
        Public Property FieldLabel() As String
            Get
                Return Me.fieldLabelField
            End Get
            Set
                Me.fieldLabelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pick list id, not resolved to a list in this code.
        ''' </summary>
        Public Property PickListId() As Integer
            Get
                Return Me.pickListIdField
            End Get
            Set
                Me.pickListIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String size. Values assigned to CustomFieldValue.Value are not checked against it.
        ''' </summary>
        Public Property StringSize() As Integer
            Get
                Return Me.stringSizeField
            End Get
            Set
                Me.stringSizeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Format string, stored but not applied to Value here.
        ''' </summary>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Display order, a bare Integer.
        ''' </summary>
        Public Property DisplayOrder() As Integer
            Get
                Return Me.displayOrderField
            End Get
            Set
                Me.displayOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Multi-select flag, with no effect on how Value is typed in this code.
        ''' </summary>
        Public Property IsMultiSelect() As Boolean
            Get
                Return Me.isMultiSelectField
            End Get
            Set
                Me.isMultiSelectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Editable flag. No setter here refuses changes based on it.
        ''' </summary>
        Public Property IsEditable() As Boolean
            Get
                Return Me.isEditableField
            End Get
            Set
                Me.isEditableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag stored as given.
        ''' </summary>
        Public Property IsCustomField() As Boolean
            Get
                Return Me.isCustomFieldField
            End Get
            Set
                Me.isCustomFieldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Grouping flag, stored as given.
        ''' </summary>
        Public Property IsGroupable() As Boolean
            Get
                Return Me.isGroupableField
            End Get
            Set
                Me.isGroupableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Search flag, stored as given.
        ''' </summary>
        Public Property IsSearchable() As Boolean
            Get
                Return Me.isSearchableField
            End Get
            Set
                Me.isSearchableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sort expression text, returned unchanged.
        ''' </summary>
        Public Property SortExpression() As String
            Get
                Return Me.sortExpressionField
            End Get
            Set
                Me.sortExpressionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Select expression text, returned unchanged.
        ''' </summary>
        Public Property SelectExpression() As String
            Get
                Return Me.selectExpressionField
            End Get
            Set
                Me.selectExpressionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of an asynchronous add-incident call. The base class keeps Error, Cancelled and
    ''' UserState, and this class adds the typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddIncidentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values in order. Only slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these. The array reference is kept as
        ''' passed, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read this only from the completion handler. If Error is set, reading it throws a
        ''' TargetInvocationException that wraps the error, and if Cancelled is True it throws an
        ''' InvalidOperationException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Must run before results is touched, because after a failure or cancellation the
                ' array may not hold a reply.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType of Nothing to Integer gives 0, so a missing reply
                ' reads as 0 rather than failing.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as AddIncidentCompletedEventArgs, for the add-with-notification call, with an
    ''' Integer in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddIncidentWithNotificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before the Integer is read.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of the update-with-lock call. Result is an Integer read from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateIncidentWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Raises any stored error first, so a failed update surfaces here rather than as a bogus
        ''' number.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of the delete-with-lock call, with the same Integer-in-slot-0 shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteIncidentWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before the Integer is read.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of the get-all-incidents call. Result is a DataSet rather than Incident objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllIncidentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' CType to DataSet passes Nothing through unchanged, so callers must handle a Nothing
        ''' Result even on success. A non-DataSet value in slot 0 throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the by-project query, with the same checks as
    ''' GetAllIncidentsCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Raises any stored error first, then casts slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the by-customer query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before slot 0 is cast to DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the query by customer and project.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByCustomerAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Raises any stored error first, then casts slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the by-customer-contact query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByCustomerContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before slot 0 is cast to DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the query by customer contact and project.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByCustomerContactAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Raises any stored error first, then casts slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the by-user query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation before slot 0 is cast to DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DataSet result for the query by user and project.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIncidentsByUserAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Raises any stored error first, then casts slot 0.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of a single-incident lookup. Unlike the list queries, it yields a typed Incident.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetByIncidentIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Nothing reply comes back as Nothing, and a value of another type in slot 0 throws
        ''' InvalidCastException. Callers must check for Nothing before using the Incident.
        ''' </summary>
        Public ReadOnly Property Result() As Incident
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Incident)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of the custom-field-values call, typed as a CustomFieldValue array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomFieldValuesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array stored in slot 0 as is, which may be Nothing. Each element's Value
        ''' still needs the runtime-type check described on CustomFieldValue.
        ''' </summary>
        Public ReadOnly Property Result() As CustomFieldValue()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustomFieldValue())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of the custom-fields list call. It returns a DataSet rather than CustomField
    ''' objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomFieldsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on error or cancellation, then casts slot 0 to DataSet, passing Nothing through.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
