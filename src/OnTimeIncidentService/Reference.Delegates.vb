Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeIncidentService
    
    ''' <summary>
    ''' Each member owns one bit, so ReportedBy Or LastModifiedBy is 2 + 8 = 10, and testing (filter
    ''' And ReportedBy) &lt;&gt; 0 picks out one role. Serialized, that value reads ReportedBy
    ''' LastModifiedBy.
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
        ''' All four bits together make 15. A member added later should take 16 so that no existing
        ''' combination changes meaning.
        ''' </summary>
        LastModifiedBy = 8
    End Enum
    
    ''' <summary>
    ''' This is a separate type from the same-named enum in the feature and task namespaces. Values
    ''' move between them as integers, so the member orders must stay aligned for a conversion to
    ''' keep its meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum CustomFieldTypes
        ''' <summary>
        ''' Numbered from 0 in declaration order, so Checkbox is 3 and PickList is 4.
        ''' </summary>
        Text
        
        Numeric
        
        ''' <summary>
        ''' Bracketed because Date is reserved in Visual Basic. The member is named Date and
        ''' serializes under that name.
        ''' </summary>
        [Date]
        
        Checkbox
        
        PickList
    End Enum
    
    ''' <summary>
    ''' There are eight kinds of record, 0 for Defects to 7 for Users. The XML carries the names,
    ''' but any code that keeps the integers depends on this order.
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
    ''' Adding an incident, with or without notification, completes through handlers whose args
    ''' types are specific to each operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddIncidentCompletedEventHandler(ByVal sender As Object, ByVal e As AddIncidentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddIncidentWithNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As AddIncidentWithNotificationCompletedEventArgs)
    
    ''' <summary>
    ''' These handlers get AsyncCompletedEventArgs itself, which has no Result, so a caller can only
    ''' check Error and Cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateIncidentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The lock-taking update and delete report through their own args types, unlike the plain
    ''' forms just above and below them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateIncidentWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateIncidentWithLockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteIncidentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteIncidentWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteIncidentWithLockCompletedEventArgs)
    
    ''' <summary>
    ''' From here the query handlers follow the filters: all, project, customer, customer and
    ''' project, contact, contact and project, user, and user and project. Each has a dedicated args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAllIncidentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllIncidentsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByCustomerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByCustomerAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByCustomerAndProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByCustomerContactCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByCustomerContactAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByCustomerContactAndProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetIncidentsByUserAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetIncidentsByUserAndProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Lookup by a single incident id completes through its own delegate, separate from the list
    ''' queries above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetByIncidentIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetByIncidentIdCompletedEventArgs)
    
    ''' <summary>
    ''' These have the same names as the custom-field delegates in the feature and task namespaces,
    ''' but each namespace declares its own type. An instance of one cannot be assigned to a
    ''' variable of another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldValuesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldValuesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldsListCompletedEventArgs)
    
    ''' <summary>
    ''' Change notifications for users, customer contacts and email addresses finish without a
    ''' value, so their handlers take the base AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationEmailAddressCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace
