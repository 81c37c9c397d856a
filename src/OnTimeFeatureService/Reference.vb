' Defines the data shapes exchanged with a SOAP feature web service by XML serialization, plus the
' event-argument classes that carry the results of its asynchronous calls. Feature extends the
' abstract OnTimeItem, which holds fields common to items and an array of CustomFieldValue, each
' pairing CustomField metadata with an untyped value. Every read-write property only stores and
' returns its backing field, so no validation, defaulting or copying happens in these classes.
' Each completed-event-args class keeps the raw results array and exposes its first element
' through Result, after rethrowing any stored error or cancellation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeFeatureService

    ''' <summary>
    ''' The XmlType namespace must match the namespace the service uses for this type, or elements
    ''' will not bind when the XML is read. Because Feature inherits OnTimeItem, its XML carries the
    ''' base-class fields as well, written before the fields declared here. Serializable allows
    ''' runtime serialization separately from XML, DebuggerStepThrough makes the debugger step over
    ''' these members, and DesignerCategory("code") keeps design tools from opening the class in a
    ''' designer.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class Feature
        Inherits OnTimeItem

        ''' <summary>
        ''' An Integer id defaults to 0 when it is never set or its element is absent, so here 0
        ''' cannot be told apart from an unset id.
        ''' </summary>
        Private featureIdField As Integer

        ''' <summary>
        ''' Date is a value type with no companion Specified flag, so XmlSerializer always writes
        ''' it; a Date that was never set goes out as the minimum Date value rather than being
        ''' omitted.
        ''' </summary>
        Private createdDateTimeField As Date

        Private lastUpdatedDateTimeField As Date

        ''' <summary>
        ''' This is held as String, so build labels pass through as text with no numeric parsing; if
        ''' it is Nothing, XmlSerializer omits the element instead of writing an empty one.
        ''' </summary>
        Private plannedBuildNumberField As String

        Private descriptionField As String

        ''' <summary>
        ''' Like the other Date fields, this has no way to mark itself as absent, so an unfinished
        ''' item still carries the minimum Date value.
        ''' </summary>
        Private completionDateField As Date

        Private statusTypeIdField As Integer

        ''' <summary>
        ''' Byte limits the stored value to 0–255, and no check ties it to a 0–100 percentage. With
        ''' Option Strict Off, assigning an Integer compiles without a cast, but a value such as 300
        ''' throws OverflowException at run time.
        ''' </summary>
        Private percentCompleteField As Byte

        Private startDateField As Date

        ''' <summary>
        ''' A long free-text field; Nothing omits the element, while an empty string writes an empty
        ''' element, so the two differ on the wire.
        ''' </summary>
        Private notesField As String

        Private requestedByIdField As Integer

        ''' <summary>
        ''' This is stored separately from RequestedById; the class does not require that only one
        ''' of the two is set, and both default to 0.
        ''' </summary>
        Private requestedByCustomerContactIdField As Integer

        ''' <summary>
        ''' This is independent of the inherited CreatedById; nothing keeps the two in step, so code
        ''' that sets one must decide whether to set the other.
        ''' </summary>
        Private creatorIdField As Integer

        ''' <summary>
        ''' The setter stores any Integer, including 0 or a negative number; whether an id exists is
        ''' not checked here.
        ''' </summary>
        Public Property FeatureId() As Integer
            Get
                Return Me.featureIdField
            End Get
            Set
                Me.featureIdField = value
            End Set
        End Property

        Public Property CreatedDateTime() As Date
            Get
                Return Me.createdDateTimeField
            End Get
            Set
                Me.createdDateTimeField = value
            End Set
        End Property

        Public Property LastUpdatedDateTime() As Date
            Get
                Return Me.lastUpdatedDateTimeField
            End Get
            Set
                Me.lastUpdatedDateTimeField = value
            End Set
        End Property

        Public Property PlannedBuildNumber() As String
            Get
                Return Me.plannedBuildNumberField
            End Get
            Set
                Me.plannedBuildNumberField = value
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

        Public Property CompletionDate() As Date
            Get
                Return Me.completionDateField
            End Get
            Set
                Me.completionDateField = value
            End Set
        End Property

        Public Property StatusTypeId() As Integer
            Get
                Return Me.statusTypeIdField
            End Get
            Set
                Me.statusTypeIdField = value
            End Set
        End Property

        ''' <summary>
        ''' This returns the Byte as stored; callers that format it as a percentage get the raw
        ''' 0–255 value with no scaling.
        ''' </summary>
        Public Property PercentComplete() As Byte
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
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

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property

        Public Property RequestedById() As Integer
            Get
                Return Me.requestedByIdField
            End Get
            Set
                Me.requestedByIdField = value
            End Set
        End Property

        Public Property RequestedByCustomerContactId() As Integer
            Get
                Return Me.requestedByCustomerContactIdField
            End Get
            Set
                Me.requestedByCustomerContactIdField = value
            End Set
        End Property

        Public Property CreatorId() As Integer
            Get
                Return Me.creatorIdField
            End Get
            Set
                Me.creatorIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' MustInherit means only a subclass can be instantiated. XmlInclude(Feature) tells
    ''' XmlSerializer about the derived type, so a member or parameter typed as OnTimeItem can carry
    ''' a Feature, written with an xsi:type attribute. Another subclass would need its own
    ''' XmlInclude here to serialize the same way.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Feature)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class OnTimeItem

        ''' <summary>
        ''' These Has... flags are plain booleans set by whoever fills the object; none of them is
        ''' computed from any collection or count in this class.
        ''' </summary>
        Private hasAttachmentsField As Boolean

        Private hasNotificationsField As Boolean

        Private hasRelatedItemsField As Boolean

        Private hasSCMFilesField As Boolean

        Private hasEmailsField As Boolean

        Private hasWorkLogField As Boolean

        Private hasAlertsField As Boolean

        ''' <summary>
        ''' Name is the item's only text field at this level; Nothing omits the element, and no
        ''' length limit is applied here.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' The array may be Nothing, meaning the element is omitted, or empty, so code that loops
        ''' over it must check for Nothing first. XmlSerializer writes it as a wrapper element
        ''' containing one CustomFieldValue element per entry.
        ''' </summary>
        Private customFieldValuesField() As CustomFieldValue

        Private projectIdField As Integer

        Private lastUpdatedByIdField As Integer

        ''' <summary>
        ''' Archived is a plain flag; setting it here changes only this object, not any stored
        ''' record.
        ''' </summary>
        Private archivedField As Boolean

        Private workflowStepIdField As Integer

        Private reportedByIdField As Integer

        Private assignedToIdField As Integer

        Private createdByIdField As Integer

        Private reportedByCustomerContactIdField As Integer

        ''' <summary>
        ''' The duration number carries no unit of its own; DurationUnitTypeId supplies it, so an
        ''' EstimatedDuration of 2.5 means nothing without that id. Single keeps about seven
        ''' significant digits.
        ''' </summary>
        Private estimatedDurationField As Single

        Private durationUnitTypeIdField As Integer

        ''' <summary>
        ''' ActualDuration has its own unit id, separate from the estimate's, so the estimate and
        ''' the actual may be in different units and cannot be compared directly without both ids.
        ''' </summary>
        Private actualDurationField As Single

        Private actualUnitTypeIdField As Integer

        Private publiclyViewableField As Boolean

        ''' <summary>
        ''' DueDate has the same always-written behaviour as the other Date fields, so a missing due
        ''' date shows up as the minimum Date value.
        ''' </summary>
        Private dueDateField As Date

        Private priorityTypeIdField As Integer

        ''' <summary>
        ''' The raw bytes are never read or altered by this class. The setter keeps the array
        ''' reference as given, so changing the array after assigning it also changes what the
        ''' object holds.
        ''' </summary>
        Private lastUpdatedField() As Byte

        ''' <summary>
        ''' ItemId lives on the base class while Feature has its own FeatureId; the two are stored
        ''' independently and nothing here copies one into the other.
        ''' </summary>
        Private itemIdField As Integer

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
        ''' The getter returns the stored array itself, not a copy, so replacing an element through
        ''' the returned array changes this item's custom values directly.
        ''' </summary>
        Public Property CustomFieldValues() As CustomFieldValue()
            Get
                Return Me.customFieldValuesField
            End Get
            Set
                Me.customFieldValuesField = value
            End Set
        End Property

        Public Property ProjectId() As Integer
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property

        Public Property LastUpdatedById() As Integer
            Get
                Return Me.lastUpdatedByIdField
            End Get
            Set
                Me.lastUpdatedByIdField = value
            End Set
        End Property

        Public Property Archived() As Boolean
            Get
                Return Me.archivedField
            End Get
            Set
                Me.archivedField = value
            End Set
        End Property

        Public Property WorkflowStepId() As Integer
            Get
                Return Me.workflowStepIdField
            End Get
            Set
                Me.workflowStepIdField = value
            End Set
        End Property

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
        ''' Setting this does not touch DurationUnitTypeId; a caller changing units must set both
        ''' properties.
        ''' </summary>
        Public Property EstimatedDuration() As Single
            Get
                Return Me.estimatedDurationField
            End Get
            Set
                Me.estimatedDurationField = value
            End Set
        End Property

        Public Property DurationUnitTypeId() As Integer
            Get
                Return Me.durationUnitTypeIdField
            End Get
            Set
                Me.durationUnitTypeIdField = value
            End Set
        End Property

        Public Property ActualDuration() As Single
            Get
                Return Me.actualDurationField
            End Get
            Set
                Me.actualDurationField = value
            End Set
        End Property

        Public Property ActualUnitTypeId() As Integer
            Get
                Return Me.actualUnitTypeIdField
            End Get
            Set
                Me.actualUnitTypeIdField = value
            End Set
        End Property

        Public Property PubliclyViewable() As Boolean
            Get
                Return Me.publiclyViewableField
            End Get
            Set
                Me.publiclyViewableField = value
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

        Public Property PriorityTypeId() As Integer
            Get
                Return Me.priorityTypeIdField
            End Get
            Set
                Me.priorityTypeIdField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text, so the three
        ''' bytes 1, 2 and 3 become "AQID"; a Nothing array omits the element.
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
    ''' This pairs one field's metadata with its value. The value is typed Object, so XmlSerializer
    ''' writes it with an xsi:type attribute naming its runtime type and restores known simple types
    ''' by that name when reading.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomFieldValue

        Private customFieldField As CustomField

        ''' <summary>
        ''' The runtime type of the value is never checked against CustomField.FieldType, so a cast
        ''' on read can fail with InvalidCastException. A value whose xsi:type XmlSerializer cannot
        ''' map comes back as an XmlNode array rather than a typed value.
        ''' </summary>
        Private valueField As Object

        ''' <summary>
        ''' Each value carries a full CustomField object rather than only an id, and that object may
        ''' be Nothing when the element is absent.
        ''' </summary>
        Public Property CustomField() As CustomField
            Get
                Return Me.customFieldField
            End Get
            Set
                Me.customFieldField = value
            End Set
        End Property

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
    ''' This holds the descriptive settings of one custom field. None of its settings is enforced by
    ''' CustomFieldValue or by any other class in this file.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomField

        Private customFieldIdField As Integer

        Private tableFieldNameField As String

        Private fieldTypeField As CustomFieldTypes

        Private recordTypeField As CustomRecordTypes

        Private fieldLabelField As String

        ''' <summary>
        ''' PickListId defaults to 0 when it is not set; nothing here checks whether a pick list
        ''' applies to the field's type.
        ''' </summary>
        Private pickListIdField As Integer

        ''' <summary>
        ''' StringSize is informational only here: Value strings are neither truncated nor checked
        ''' against it when they are assigned or serialized.
        ''' </summary>
        Private stringSizeField As Integer

        Private formatField As String

        ''' <summary>
        ''' DisplayOrder is a plain Integer key; sorting by it is left to callers, and duplicate or
        ''' negative orders are not prevented.
        ''' </summary>
        Private displayOrderField As Integer

        Private isMultiSelectField As Boolean

        ''' <summary>
        ''' The setters in CustomFieldValue do not consult IsEditable, so a Value can be assigned
        ''' whatever this flag says.
        ''' </summary>
        Private isEditableField As Boolean

        Private isCustomFieldField As Boolean

        Private isGroupableField As Boolean

        Private isSearchableField As Boolean

        ''' <summary>
        ''' Both expression strings are passed through as stored; nothing in this file parses,
        ''' validates or runs them.
        ''' </summary>
        Private sortExpressionField As String

        Private selectExpressionField As String

        Public Property CustomFieldId() As Integer
            Get
                Return Me.customFieldIdField
            End Get
            Set
                Me.customFieldIdField = value
            End Set
        End Property

        Public Property TableFieldName() As String
            Get
                Return Me.tableFieldNameField
            End Get
            Set
                Me.tableFieldNameField = value
            End Set
        End Property

        Public Property FieldType() As CustomFieldTypes
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property

        Public Property RecordType() As CustomRecordTypes
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property

        Public Property FieldLabel() As String
            Get
                Return Me.fieldLabelField
            End Get
            Set
                Me.fieldLabelField = value
            End Set
        End Property

        Public Property PickListId() As Integer
            Get
                Return Me.pickListIdField
            End Get
            Set
                Me.pickListIdField = value
            End Set
        End Property

        Public Property StringSize() As Integer
            Get
                Return Me.stringSizeField
            End Get
            Set
                Me.stringSizeField = value
            End Set
        End Property

        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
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

        Public Property IsMultiSelect() As Boolean
            Get
                Return Me.isMultiSelectField
            End Get
            Set
                Me.isMultiSelectField = value
            End Set
        End Property

        Public Property IsEditable() As Boolean
            Get
                Return Me.isEditableField
            End Get
            Set
                Me.isEditableField = value
            End Set
        End Property

        Public Property IsCustomField() As Boolean
            Get
                Return Me.isCustomFieldField
            End Get
            Set
                Me.isCustomFieldField = value
            End Set
        End Property

        Public Property IsGroupable() As Boolean
            Get
                Return Me.isGroupableField
            End Get
            Set
                Me.isGroupableField = value
            End Set
        End Property

        Public Property IsSearchable() As Boolean
            Get
                Return Me.isSearchableField
            End Get
            Set
                Me.isSearchableField = value
            End Set
        End Property

        Public Property SortExpression() As String
            Get
                Return Me.sortExpressionField
            End Get
            Set
                Me.sortExpressionField = value
            End Set
        End Property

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
    ''' This carries the outcome of an asynchronous add call. The base class records the error, the
    ''' cancelled flag and the user state, and this class adds only the results array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class AddFeatureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the raw objects returned by the call; only index 0 is ever read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend restricts construction to this assembly, so outside code only receives instances
        ''' from completion events. The results array is kept by reference, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Integer
            Get
                ' RaiseExceptionIfNecessary runs first: if Error is set it throws a
                ' TargetInvocationException wrapping that error, and if the call was cancelled it
                ' throws InvalidOperationException. Because of this, results is never read for a
                ' failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType from Object goes through the Visual Basic runtime conversion, so a boxed 7
                ' returns 7 and a Nothing element returns 0. A results array that is Nothing or
                ' empty throws when index 0 is read.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddFeatureWithNotificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This follows the same rethrow-then-convert sequence as the plain add result; a value of
        ''' 0 can come from a Nothing element as well as from a real 0.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateFeatureWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned Integer is not interpreted here, so callers must apply their own meaning to
        ''' it; reading Result again converts results(0) again.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DeleteFeatureWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' If the delete call failed, the stored Error is rethrown wrapped before the Integer is
        ''' read, so callers should catch TargetInvocationException around this property.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetAllFeaturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' CType to DataSet is a reference cast: Nothing stays Nothing rather than becoming an
        ''' empty DataSet, and an element of any other type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read returns the same DataSet instance, so changes made through one read of
                ' Result are visible through the next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetAllFeaturesWithNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFeaturesByProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The returned DataSet is passed through as received; no filtering by project happens in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetFeaturesByCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' As with the other DataSet results, a cancelled call throws here rather than returning
        ''' Nothing, so callers should check Cancelled before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetFeaturesByCustomerAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This uses the same index-0 cast as the single-key DataSet results; the event args hold
        ''' no record of which customer or project was requested.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFeaturesByCustomerContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The DataSet keeps whatever tables and columns arrived; this class makes no assumptions
        ''' about their layout.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetFeaturesByCustomerContactAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The user state passed to the call is available from the base class's UserState, which is
        ''' the only way to match this result to its request.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFeaturesByUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' An error stored by the base class surfaces only when Result is read; just constructing
        ''' or raising these args does not throw.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetFeaturesByUserAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This follows the same checks as the other user-query result; an empty DataSet and
        ''' Nothing are distinct outcomes for callers to handle.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetByFeatureIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The result can be Nothing when results(0) is Nothing, so callers must test it before
        ''' reading FeatureId. An element that is not a Feature throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Feature
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Feature)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetCustomFieldValuesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' An empty array and Nothing are distinct results: an empty array converts unchanged,
        ''' while a Nothing element stays Nothing and must be checked before looping.
        ''' </summary>
        Public ReadOnly Property Result() As CustomFieldValue()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustomFieldValue())
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Class GetCustomFieldsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The custom field list arrives as a DataSet, not as CustomField objects, so the typed
        ''' CustomField class is not filled from this result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
