Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeTaskService
    
    ''' <summary>
    ''' Members are powers of two, so roles combine: CreatedBy Or LastModifiedBy is 4 + 8 = 12. For
    ''' a filter of 12, (12 And AssignedTo) is 0, so that role is not selected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.FlagsAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum UsersTreeFilterFlags
        AssignedTo = 1
        
        ReportedBy = 2
        
        CreatedBy = 4
        
        ''' <summary>
        ''' Setting every bit gives 1 + 2 + 4 + 8 = 15, the largest value these members can express
        ''' together. A new member would take 16.
        ''' </summary>
        LastModifiedBy = 8
    End Enum
    
    ''' <summary>
    ''' Five field kinds, Text at 0 to PickList at 4, by declaration order. The XML uses the names
    ''' instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum CustomFieldTypes
        Text
        
        Numeric
        
        ''' <summary>
        ''' The brackets only escape the keyword; the member's name is Date.
        ''' </summary>
        [Date]
        
        Checkbox
        
        PickList
    End Enum
    
    ''' <summary>
    ''' Values 0 to 7 follow declaration order, with Tasks at 2. Inserting a member would renumber
    ''' every member that follows it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum CustomRecordTypes
        Defects
        
        Features
        
        Tasks
        
        Incidents
        
        Customers
        
        Contacts
        
        Projects
        
        Users
    End Enum
    
    ''' <summary>
    ''' Task creation, with or without notification, completes through handlers with
    ''' operation-specific args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddTaskCompletedEventHandler(ByVal sender As Object, ByVal e As AddTaskCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddTaskWithNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As AddTaskWithNotificationCompletedEventArgs)
    
    ''' <summary>
    ''' Update and delete complete with the base AsyncCompletedEventArgs, so no result value reaches
    ''' the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateTaskCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The WithLock forms take dedicated args types instead, so their handlers cannot be swapped
    ''' with those of the plain forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateTaskWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTaskWithLockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteTaskCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteTaskWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTaskWithLockCompletedEventArgs)
    
    ''' <summary>
    ''' Task queries cover fewer filters than the feature and incident ones: all, by project, by
    ''' user, and by user and project. Each is prefixed Public and has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAllPublicTasksCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllPublicTasksCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAllPublicTasksWithNamesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllPublicTasksWithNamesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetPublicTasksByProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetPublicTasksByProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetPublicTasksByUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetPublicTasksByUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetPublicTasksByUserAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetPublicTasksByUserAndProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Fetching a single task by id has its own completion delegate, distinct from the list
    ''' queries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetByTaskIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetByTaskIdCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate is declared again in each service namespace. This type differs from the
    ''' feature and incident delegates of the same name, so handlers must be typed per namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldValuesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldValuesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldsListCompletedEventArgs)
    
    ''' <summary>
    ''' The three change-notification completions report only error, cancellation and user state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationEmailAddressCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace
