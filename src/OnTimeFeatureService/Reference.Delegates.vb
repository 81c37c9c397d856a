Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeFeatureService
    
    ''' <summary>
    ''' Members are distinct powers of two, so they can be combined with Or and tested with And. For
    ''' example, AssignedTo Or CreatedBy is 1 + 4 = 5, and XmlSerializer writes that combination as
    ''' the space-separated names AssignedTo CreatedBy.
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
        ''' A new member needs the next unused bit, 16. Reusing a value such as 3 would make it
        ''' indistinguishable from AssignedTo Or ReportedBy. No member is 0, so an empty filter has
        ''' no name of its own.
        ''' </summary>
        LastModifiedBy = 8
    End Enum
    
    ''' <summary>
    ''' With no explicit values, Text is 0 through PickList at 4 in declaration order, while the XML
    ''' form is the member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum CustomFieldTypes
        Text
        
        Numeric
        
        ''' <summary>
        ''' Date is a Visual Basic keyword, so the member is bracketed. The brackets are not part of
        ''' the name, which is Date both in code and in XML.
        ''' </summary>
        [Date]
        
        Checkbox
        
        PickList
    End Enum
    
    ''' <summary>
    ''' Numbered 0 to 7 in declaration order, with Defects at 0 and Users at 7. Inserting a member
    ''' shifts the integer of every member after it.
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
    ''' The add handlers, with and without notification, each receive their own event-args type
    ''' rather than the plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As AddFeatureCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddFeatureWithNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As AddFeatureWithNotificationCompletedEventArgs)
    
    ''' <summary>
    ''' Plain update and delete finish with AsyncCompletedEventArgs only, so a handler learns of
    ''' success, failure or cancellation but gets no value back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The WithLock variants differ from the plain update and delete by taking a dedicated
    ''' event-args type, so the two kinds of handler are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateFeatureWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFeatureWithLockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteFeatureWithLockCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFeatureWithLockCompletedEventArgs)
    
    ''' <summary>
    ''' Each query filter has its own delegate bound to its own args type. The filters are all, by
    ''' project, by customer, by contact, by user, or their pairings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAllFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllFeaturesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAllFeaturesWithNamesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllFeaturesWithNamesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByCustomerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByCustomerAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByCustomerAndProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByCustomerContactCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByCustomerContactAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByCustomerContactAndProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetFeaturesByUserAndProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeaturesByUserAndProjectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetByFeatureIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetByFeatureIdCompletedEventArgs)
    
    ''' <summary>
    ''' These custom-field delegates share names with those in the incident and task namespaces but
    ''' are separate types. A delegate instance of one namespace's type cannot be stored in a
    ''' variable of another's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldValuesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldValuesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetCustomFieldsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomFieldsListCompletedEventArgs)
    
    ''' <summary>
    ''' The three change-notification completions carry no result, only the AsyncCompletedEventArgs
    ''' state. This holds whether the notified party is a user, a customer contact or an email
    ''' address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationUserCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationCustomerContactCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddChangeNotificationEmailAddressCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace
