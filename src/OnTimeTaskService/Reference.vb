' Defines the data shapes exchanged with a SOAP task service, plus the argument objects handed to
' callers when an asynchronous service call finishes. Task extends the MustInherit OnTimeItem, and
' the XmlInclude on OnTimeItem lets XmlSerializer read and write a Task wherever an OnTimeItem is
' declared. Each item carries an array of CustomFieldValue, and each of those pairs a CustomField
' description with an untyped value. Every *CompletedEventArgs class keeps the raw results array
' of one call and exposes element 0 through Result. Result first calls RaiseExceptionIfNecessary,
' so a failed or cancelled call throws instead of returning data.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeTaskService
    
    ''' <summary>
    ''' Holds the task-specific fields on top of those inherited from OnTimeItem. The XmlType
    ''' namespace must match the service's schema namespace: XmlSerializer matches elements by name
    ''' and namespace, so changing it would leave every property at its default on deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class Task
        Inherits OnTimeItem
        
        ''' <summary>
        ''' An Integer backing field starts at 0, so a Task built locally reports TaskId 0 until it
        ''' is set or deserialized.
        ''' </summary>
        Private taskIdField As Integer
        
        ''' <summary>
        ''' Date is a non-nullable value type, so an unset or absent timestamp reads as
        ''' Date.MinValue, never Nothing.
        ''' </summary>
        Private createdDateTimeField As Date
        
        Private lastUpdatedDateTimeField As Date
        
        ''' <summary>
        ''' TaskNumber is a String kept separately from the Integer TaskId, and nothing here links
        ''' the two.
        ''' </summary>
        Private taskNumberField As String
        
        Private notesField As String
        
        Private categoryTypeIdField As Integer
        
        ''' <summary>
        ''' StartDate and CompletionDate default to Date.MinValue when not supplied, and callers
        ''' cannot tell that from a real value of the same date.
        ''' </summary>
        Private startDateField As Date
        
        Private completionDateField As Date
        
        ''' <summary>
        ''' IsCompleted is stored independently of CompletionDate. No code here keeps the flag and
        ''' the date consistent, so a task can be marked complete with CompletionDate still at
        ''' Date.MinValue.
        ''' </summary>
        Private isCompletedField As Boolean
        
        ''' <summary>
        ''' IsPublic is separate from the inherited PubliclyViewable flag, and the two are not
        ''' synchronised here.
        ''' </summary>
        Private isPublicField As Boolean
        
        '''<remarks/>
        Public Property TaskId() As Integer
            Get
                Return Me.taskIdField
            End Get
            Set
                ' Like every setter in these classes, it stores the value as given, with no
                ' validation, range check or change notification.
                Me.taskIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedDateTime() As Date
            Get
                Return Me.createdDateTimeField
            End Get
            Set
                Me.createdDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedDateTime() As Date
            Get
                Return Me.lastUpdatedDateTimeField
            End Get
            Set
                Me.lastUpdatedDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaskNumber() As String
            Get
                Return Me.taskNumberField
            End Get
            Set
                ' Nothing, an empty string and any other text are all stored unchanged.
                Me.taskNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                ' Notes is stored verbatim. Any markup or line breaks pass through to and from the
                ' XML as ordinary string content.
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CategoryTypeId() As Integer
            Get
                Return Me.categoryTypeIdField
            End Get
            Set
                Me.categoryTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletionDate() As Date
            Get
                Return Me.completionDateField
            End Get
            Set
                Me.completionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCompleted() As Boolean
            Get
                Return Me.isCompletedField
            End Get
            Set
                Me.isCompletedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsPublic() As Boolean
            Get
                Return Me.isPublicField
            End Get
            Set
                Me.isPublicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Task))>  _
    Public MustInherit Class OnTimeItem
        
        ''' <summary>
        ''' Base for items of the service. It cannot be instantiated, so deserialized data always
        ''' arrives as a derived type such as Task. The Has* flags are plain Booleans reported by
        ''' the service, and setting one locally does not create or remove anything.
        ''' </summary>
        Private hasAttachmentsField As Boolean
        
        Private hasNotificationsField As Boolean
        
        Private hasRelatedItemsField As Boolean
        
        Private hasSCMFilesField As Boolean
        
        Private hasEmailsField As Boolean
        
        Private hasWorkLogField As Boolean
        
        Private hasAlertsField As Boolean
        
        ''' <summary>
        ''' Name defaults to Nothing when the element is absent from the XML, not to an empty
        ''' string.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Stays Nothing when the response has no custom field values, so check it before
        ''' iterating.
        ''' </summary>
        Private customFieldValuesField() As CustomFieldValue
        
        ''' <summary>
        ''' The Id fields below are plain Integers defaulting to 0. No code here checks them against
        ''' each other or against the service.
        ''' </summary>
        Private projectIdField As Integer
        
        Private lastUpdatedByIdField As Integer
        
        Private archivedField As Boolean
        
        Private workflowStepIdField As Integer
        
        Private reportedByIdField As Integer
        
        Private assignedToIdField As Integer
        
        Private createdByIdField As Integer
        
        Private reportedByCustomerContactIdField As Integer
        
        ''' <summary>
        ''' EstimatedDuration is a bare Single and only means something together with
        ''' DurationUnitTypeId. Two estimates can be compared only when their unit type ids are
        ''' equal.
        ''' </summary>
        Private estimatedDurationField As Single
        
        Private durationUnitTypeIdField As Integer
        
        ''' <summary>
        ''' ActualDuration pairs with ActualUnitTypeId, a separate unit id from the estimate's, so
        ''' the estimate and the actual figure may be in different units.
        ''' </summary>
        Private actualDurationField As Single
        
        Private actualUnitTypeIdField As Integer
        
        Private publiclyViewableField As Boolean
        
        ''' <summary>
        ''' A non-nullable Date, so "no due date" shows up as Date.MinValue.
        ''' </summary>
        Private dueDateField As Date
        
        Private priorityTypeIdField As Integer
        
        ''' <summary>
        ''' Opaque bytes that travel as base64 text, per the XmlElement DataType on the LastUpdated
        ''' property. No code here reads or builds them.
        ''' </summary>
        Private lastUpdatedField() As Byte
        
        ''' <summary>
        ''' ItemId is kept separately from Task.TaskId, and the two are not tied together here.
        ''' </summary>
        Private itemIdField As Integer
        
        '''<remarks/>
        Public Property HasAttachments() As Boolean
            Get
                Return Me.hasAttachmentsField
            End Get
            Set
                Me.hasAttachmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasNotifications() As Boolean
            Get
                Return Me.hasNotificationsField
            End Get
            Set
                Me.hasNotificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasRelatedItems() As Boolean
            Get
                Return Me.hasRelatedItemsField
            End Get
            Set
                Me.hasRelatedItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasSCMFiles() As Boolean
            Get
                Return Me.hasSCMFilesField
            End Get
            Set
                Me.hasSCMFilesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasEmails() As Boolean
            Get
                Return Me.hasEmailsField
            End Get
            Set
                Me.hasEmailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasWorkLog() As Boolean
            Get
                Return Me.hasWorkLogField
            End Get
            Set
                Me.hasWorkLogField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasAlerts() As Boolean
            Get
                Return Me.hasAlertsField
            End Get
            Set
                Me.hasAlertsField = value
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
        Public Property CustomFieldValues() As CustomFieldValue()
            Get
                ' Returns the stored array itself, so changes a caller makes to its elements
                ' change this item's data.
                Return Me.customFieldValuesField
            End Get
            Set
                ' Stores the caller's array reference, not a copy, so later changes to that array
                ' show through this property.
                Me.customFieldValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectId() As Integer
            Get
                Return Me.projectIdField
            End Get
            Set
                Me.projectIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedById() As Integer
            Get
                Return Me.lastUpdatedByIdField
            End Get
            Set
                Me.lastUpdatedByIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Archived() As Boolean
            Get
                Return Me.archivedField
            End Get
            Set
                Me.archivedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkflowStepId() As Integer
            Get
                Return Me.workflowStepIdField
            End Get
            Set
                Me.workflowStepIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportedById() As Integer
            Get
                Return Me.reportedByIdField
            End Get
            Set
                Me.reportedByIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssignedToId() As Integer
            Get
                Return Me.assignedToIdField
            End Get
            Set
                Me.assignedToIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedById() As Integer
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportedByCustomerContactId() As Integer
            Get
                Return Me.reportedByCustomerContactIdField
            End Get
            Set
                Me.reportedByCustomerContactIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EstimatedDuration() As Single
            Get
                Return Me.estimatedDurationField
            End Get
            Set
                Me.estimatedDurationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DurationUnitTypeId() As Integer
            Get
                Return Me.durationUnitTypeIdField
            End Get
            Set
                Me.durationUnitTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualDuration() As Single
            Get
                Return Me.actualDurationField
            End Get
            Set
                Me.actualDurationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualUnitTypeId() As Integer
            Get
                Return Me.actualUnitTypeIdField
            End Get
            Set
                Me.actualUnitTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PubliclyViewable() As Boolean
            Get
                Return Me.publiclyViewableField
            End Get
            Set
                Me.publiclyViewableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityTypeId() As Integer
            Get
                Return Me.priorityTypeIdField
            End Get
            Set
                Me.priorityTypeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property LastUpdated() As Byte()
            Get
                ' Returns the same array instance that is stored. Modifying the returned bytes
                ' modifies this item's LastUpdated value.
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemId() As Integer
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class CustomFieldValue
        
        ''' <summary>
        ''' One entry of OnTimeItem.CustomFieldValues: the field's definition travels alongside its
        ''' value.
        ''' </summary>
        Private customFieldField As CustomField
        
        ''' <summary>
        ''' Typed as Object, so XmlSerializer records the runtime type of the value in the XML.
        ''' Callers must cast it, for example by checking CustomField.FieldType first. A Nothing
        ''' value stays Nothing.
        ''' </summary>
        Private valueField As Object
        
        '''<remarks/>
        Public Property CustomField() As CustomField
            Get
                Return Me.customFieldField
            End Get
            Set
                ' Stores a reference, so several CustomFieldValue instances can share one
                ' CustomField object.
                Me.customFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As Object
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class CustomField
        
        ''' <summary>
        ''' Describes one field definition: its identity, its type, which record type it belongs to,
        ''' and how it is labelled, sized, ordered and queried.
        ''' </summary>
        Private customFieldIdField As Integer
        
        Private tableFieldNameField As String
        
        ''' <summary>
        ''' Enum-typed. XmlSerializer maps enum member names, so a name from the service that is
        ''' missing from CustomFieldTypes makes deserialization fail rather than default.
        ''' </summary>
        Private fieldTypeField As CustomFieldTypes
        
        ''' <summary>
        ''' Same enum mapping rule as FieldType, applied to CustomRecordTypes.
        ''' </summary>
        Private recordTypeField As CustomRecordTypes
        
        Private fieldLabelField As String
        
        ''' <summary>
        ''' An Integer id, 0 when not supplied. No code here looks the pick list up.
        ''' </summary>
        Private pickListIdField As Integer
        
        ''' <summary>
        ''' Stored as received. Nothing here enforces this size on string values in
        ''' CustomFieldValue.Value.
        ''' </summary>
        Private stringSizeField As Integer
        
        Private formatField As String
        
        ''' <summary>
        ''' An Integer used as an ordering key. Sorting fields by it is left to callers, and equal
        ''' values have no tie-break here.
        ''' </summary>
        Private displayOrderField As Integer
        
        ''' <summary>
        ''' The multi-select flag is not checked against the shape of CustomFieldValue.Value
        ''' anywhere in this code.
        ''' </summary>
        Private isMultiSelectField As Boolean
        
        Private isEditableField As Boolean
        
        Private isCustomFieldField As Boolean
        
        Private isGroupableField As Boolean
        
        Private isSearchableField As Boolean
        
        ''' <summary>
        ''' SortExpression and SelectExpression are stored as opaque strings and never parsed or
        ''' checked here.
        ''' </summary>
        Private sortExpressionField As String
        
        Private selectExpressionField As String
        
        '''<remarks/>
        Public Property CustomFieldId() As Integer
            Get
                Return Me.customFieldIdField
            End Get
            Set
                Me.customFieldIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TableFieldName() As String
            Get
                Return Me.tableFieldNameField
            End Get
            Set
                Me.tableFieldNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FieldType() As CustomFieldTypes
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordType() As CustomRecordTypes
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FieldLabel() As String
            Get
                Return Me.fieldLabelField
            End Get
            Set
                Me.fieldLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickListId() As Integer
            Get
                Return Me.pickListIdField
            End Get
            Set
                Me.pickListIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StringSize() As Integer
            Get
                Return Me.stringSizeField
            End Get
            Set
                Me.stringSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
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
        Public Property IsMultiSelect() As Boolean
            Get
                Return Me.isMultiSelectField
            End Get
            Set
                Me.isMultiSelectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsEditable() As Boolean
            Get
                Return Me.isEditableField
            End Get
            Set
                Me.isEditableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCustomField() As Boolean
            Get
                Return Me.isCustomFieldField
            End Get
            Set
                Me.isCustomFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsGroupable() As Boolean
            Get
                Return Me.isGroupableField
            End Get
            Set
                Me.isGroupableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsSearchable() As Boolean
            Get
                Return Me.isSearchableField
            End Get
            Set
                Me.isSearchableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SortExpression() As String
            Get
                Return Me.sortExpressionField
            End Get
            Set
                Me.sortExpressionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SelectExpression() As String
            Get
                Return Me.selectExpressionField
            End Get
            Set
                Me.selectExpressionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTaskCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The values the service returned for one asynchronous call, with the operation's return
        ''' value at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these arguments. Error, cancellation
        ''' and user state go to the AsyncCompletedEventArgs base, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException wrapping Error if it failed, before results is read.
                ' On those paths results may hold nothing usable.
                Me.RaiseExceptionIfNecessary
                ' Unboxes element 0. For example, a boxed 42 gives 42, and an element holding
                ' Nothing converts to 0 under Visual Basic conversion rules.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTaskWithNotificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the AddTask arguments: the Integer return value sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A cancelled or failed call throws here, so handlers should read Result only
                ' after checking Cancelled and Error, or catch the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTaskWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results of the update call, with the Integer return value first.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Checks cancellation and error before any access to the results array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteTaskWithLockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results of the delete call, with the Integer return value first.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws on cancellation or error. Otherwise element 0 is unboxed, and Nothing
                ' becomes 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllPublicTasksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet returned by the call at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The throw check comes first, so a failed call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' A reference cast: an element that is Nothing yields Nothing rather than an empty
                ' DataSet, and a value of another type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllPublicTasksWithNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same pattern as the other DataSet results, with its own results array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error and cancellation are surfaced as exceptions before the DataSet is
                ' returned.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPublicTasksByProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for the project-filtered call sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Read Result only from a completed call; cancellation throws here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPublicTasksByUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for the user-filtered call sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checks the base state first, then returns element 0 cast to DataSet.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPublicTasksByUserAndProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for the call filtered by both user and project sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as the other Result properties: throw first, cast second.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetByTaskIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The deserialized Task is held at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Task
            Get
                ' Throws before the cast if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Gives Nothing if the service returned no task, so check the result before use.
                Return CType(Me.results(0),Task)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomFieldValuesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the custom field value array at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CustomFieldValue()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the array instance from the results without copying it, and it may be
                ' Nothing.
                Return CType(Me.results(0),CustomFieldValue())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomFieldsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet listing custom fields at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to DataSet after the error and cancellation check, so a null
                ' element gives Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
