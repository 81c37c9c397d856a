' Client proxy for a remote SOAP task service: each operation has a blocking method that packs its
' arguments into an object array for Invoke and casts the first returned element, plus two Async
' overloads that go through InvokeAsync instead. Async completions reach a private per-operation
' handler, cached in a SendOrPostCallback field on first use, which wraps the base class's
' InvokeCompletedEventArgs in an event-args object and raises the matching public event only when
' it has subscribers. The constructor reads the endpoint from application settings and turns on
' default credentials for a localhost endpoint on a port of 1024 or above. The shadowed Url and
' UseDefaultCredentials properties share one flag, so that moving from such an endpoint to any
' other switches those automatic credentials off again. Every operation sends a Guid security
' token as its first argument.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeTaskService
    
    ''' <summary>
    ''' XmlInclude registers the two listed types with the XML serializer so they are recognised
    ''' when they appear in requests or responses, and the binding attribute names the SOAP binding
    ''' and namespace that every SoapDocumentMethod below relies on. DebuggerStepThrough makes the
    ''' debugger step over these members. DesignerCategory("code") makes the IDE open the file as
    ''' code instead of in a component designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomFieldValue())),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OnTimeItem)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TaskHandlerSoap", [Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TaskHandler
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate passed to InvokeAsync for AddTask. It is Nothing until the first
        ''' AddTaskAsync call creates it, and that one instance is reused for every later call. The
        ''' fields that follow apply the same rule, one per operation.
        ''' </summary>
        Private AddTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTaskWithNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for UpdateTask. Its event carries only error, cancellation and user
        ''' state, because the operation returns nothing.
        ''' </summary>
        Private UpdateTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTaskWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for DeleteTask, which, like UpdateTask, has no result to pass on.
        ''' </summary>
        Private DeleteTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteTaskWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetAllPublicTasks, whose event passes a DataSet result along
        ''' through the Results array.
        ''' </summary>
        Private GetAllPublicTasksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllPublicTasksWithNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPublicTasksByProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPublicTasksByUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPublicTasksByUserAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetByTaskIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomFieldValuesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomFieldsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for AddChangeNotificationUser. This operation and the two
        ''' AddChangeNotification operations after it all raise result-less events.
        ''' </summary>
        Private AddChangeNotificationUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChangeNotificationCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChangeNotificationEmailAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically by the constructor
        ''' for a local endpoint. It becomes true when the constructor sees a non-local endpoint and
        ''' after any assignment through the shadowed UseDefaultCredentials property. The Url setter
        ''' reads it to decide whether it may undo the automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Creates the proxy against the configured endpoint and picks credentials from where that
        ''' endpoint lives. A malformed configured URL makes IsLocalFileSystemWebService throw, so
        ''' construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter. The base Url is still Nothing
            ' here, so the setter's local-endpoint test is false and it only stores the value.
            Me.Url = My.MySettings.Default.RallaLin_OnTimeTaskService_TaskHandler
            ' For example, host "LOCALHOST" with port 8080 passes, because the port is at least
            ' 1024 and the host is compared without regard to case. Port 80 on the same host
            ' fails.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The assignment uses the shadowed property, which also sets the explicit flag to
                ' true. That is why the flag has to be reset on the next line, and swapping the
                ' two lines would leave it true.
                Me.UseDefaultCredentials = true
                ' Records that default credentials were chosen automatically, which lets a later
                ' Url change to a non-local endpoint turn them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, marking the choice as explicit means later Url changes
                ' never alter credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url, so this logic runs only when the proxy is reached through a
        ''' TaskHandler reference. Setting Url through a base-class reference skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credentials were
                ' set automatically, and the new URL is not local. For example, if the proxy was
                ' built for localhost:8080 and is then pointed at a remote host, default
                ' credentials are cleared before the new URL is stored. If the caller had assigned
                ' UseDefaultCredentials itself, the flag is true and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag is not marked explicit by this
                    ' automatic change.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored after the credential check, because the check has to compare the old URL
                ' in MyBase.Url with the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment, even of False, is recorded as the
        ''' caller's own choice and stops the Url setter from overriding it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnAddTaskOperationCompleted when an AddTaskAsync call finishes. Each event
        ''' below pairs with one Async operation the same way.
        ''' </summary>
        Public Event AddTaskCompleted As AddTaskCompletedEventHandler
        
        Public Event AddTaskWithNotificationCompleted As AddTaskWithNotificationCompletedEventHandler
        
        ''' <summary>
        ''' This event and the DeleteTask and AddChangeNotification events use handler types whose
        ''' arguments are plain AsyncCompletedEventArgs from the completion handlers, so subscribers
        ''' can read error, cancellation and user state but no result.
        ''' </summary>
        Public Event UpdateTaskCompleted As UpdateTaskCompletedEventHandler
        
        Public Event UpdateTaskWithLockCompleted As UpdateTaskWithLockCompletedEventHandler
        
        Public Event DeleteTaskCompleted As DeleteTaskCompletedEventHandler
        
        Public Event DeleteTaskWithLockCompleted As DeleteTaskWithLockCompletedEventHandler
        
        Public Event GetAllPublicTasksCompleted As GetAllPublicTasksCompletedEventHandler
        
        Public Event GetAllPublicTasksWithNamesCompleted As GetAllPublicTasksWithNamesCompletedEventHandler
        
        Public Event GetPublicTasksByProjectCompleted As GetPublicTasksByProjectCompletedEventHandler
        
        Public Event GetPublicTasksByUserCompleted As GetPublicTasksByUserCompletedEventHandler
        
        Public Event GetPublicTasksByUserAndProjectCompleted As GetPublicTasksByUserAndProjectCompletedEventHandler
        
        Public Event GetByTaskIdCompleted As GetByTaskIdCompletedEventHandler
        
        Public Event GetCustomFieldValuesListCompleted As GetCustomFieldValuesListCompletedEventHandler
        
        Public Event GetCustomFieldsListCompleted As GetCustomFieldsListCompletedEventHandler
        
        Public Event AddChangeNotificationUserCompleted As AddChangeNotificationUserCompletedEventHandler
        
        Public Event AddChangeNotificationCustomerContactCompleted As AddChangeNotificationCustomerContactCompletedEventHandler
        
        Public Event AddChangeNotificationEmailAddressCompleted As AddChangeNotificationEmailAddressCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped: the arguments travel inside one element named after the
        ''' operation in the service namespace, and the first string is sent as the SOAPAction
        ''' header. The action, request namespace and Invoke name must all agree with the service,
        ''' or the call is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddTask", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTask(ByVal securityToken As System.Guid, ByVal task As Task) As Integer
            ' Invoke serialises the array in parameter order, posts it synchronously and blocks
            ' until the reply. A SOAP fault or transport failure surfaces here as an exception,
            ' not as a return value.
            Dim results() As Object = Me.Invoke("AddTask", New Object() {securityToken, task})
            ' The service's single integer result comes back as element 0 of the deserialised
            ' results.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state. It passes Nothing, so completions of
        ''' overlapping calls cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub AddTaskAsync(ByVal securityToken As System.Guid, ByVal task As Task)
            Me.AddTaskAsync(securityToken, task, Nothing)
        End Sub
        
        Public Overloads Sub AddTaskAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal userState As Object)
            ' Creates the delegate lazily once and keeps it in the field, so repeated async calls
            ' do not allocate a new one.
            If (Me.AddTaskOperationCompleted Is Nothing) Then
                Me.AddTaskOperationCompleted = AddressOf Me.OnAddTaskOperationCompleted
            End If
            ' Starts the request without blocking. When it finishes, the base class invokes the
            ' cached callback with an InvokeCompletedEventArgs, which is what the handler below
            ' casts its argument to.
            Me.InvokeAsync("AddTask", New Object() {securityToken, task}, Me.AddTaskOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class's untyped completion into the public AddTaskCompleted event.
        ''' </summary>
        Private Sub OnAddTaskOperationCompleted(ByVal arg As Object)
            ' AddTaskCompletedEvent is the hidden delegate field behind the event. Checking it
            ' skips building event args when nobody has subscribed.
            If (Not (Me.AddTaskCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs to this
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array along with Error, Cancelled and UserState. When
                ' Error is set or the call was cancelled, subscribers should check those before
                ' using any result.
                RaiseEvent AddTaskCompleted(Me, New AddTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal form as AddTask, with a third Boolean argument that is
        ''' serialised after the task.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddTaskWithNotification", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTaskWithNotification(ByVal securityToken As System.Guid, ByVal task As Task, ByVal processNotification As Boolean) As Integer
            ' The array order (token, task, processNotification) has to match the parameter order
            ' declared by the service.
            Dim results() As Object = Me.Invoke("AddTaskWithNotification", New Object() {securityToken, task, processNotification})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state and delegates to the full overload.
        ''' </summary>
        Public Overloads Sub AddTaskWithNotificationAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal processNotification As Boolean)
            Me.AddTaskWithNotificationAsync(securityToken, task, processNotification, Nothing)
        End Sub
        
        Public Overloads Sub AddTaskWithNotificationAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal processNotification As Boolean, ByVal userState As Object)
            ' Lazily caches the completion delegate for this operation, following the AddTask
            ' pattern.
            If (Me.AddTaskWithNotificationOperationCompleted Is Nothing) Then
                Me.AddTaskWithNotificationOperationCompleted = AddressOf Me.OnAddTaskWithNotificationOperationCompleted
            End If
            Me.InvokeAsync("AddTaskWithNotification", New Object() {securityToken, task, processNotification}, Me.AddTaskWithNotificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTaskWithNotificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTaskWithNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the integer result array and completion details to
                ' AddTaskWithNotificationCompleted subscribers.
                RaiseEvent AddTaskWithNotificationCompleted(Me, New AddTaskWithNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A one-way update with no return value. The response is still awaited, so faults still
        ''' raise exceptions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateTask", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTask(ByVal securityToken As System.Guid, ByVal task As Task)
            ' The results array from Invoke is discarded because the operation returns nothing.
            Me.Invoke("UpdateTask", New Object() {securityToken, task})
        End Sub
        
        Public Overloads Sub UpdateTaskAsync(ByVal securityToken As System.Guid, ByVal task As Task)
            Me.UpdateTaskAsync(securityToken, task, Nothing)
        End Sub
        
        Public Overloads Sub UpdateTaskAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal userState As Object)
            If (Me.UpdateTaskOperationCompleted Is Nothing) Then
                Me.UpdateTaskOperationCompleted = AddressOf Me.OnUpdateTaskOperationCompleted
            End If
            Me.InvokeAsync("UpdateTask", New Object() {securityToken, task}, Me.UpdateTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds a plain AsyncCompletedEventArgs, because there is no result to carry.
                RaiseEvent UpdateTaskCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is read from a response element named newLockId, set by the XmlElement
        ''' attribute on the return type, not from the default result element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateTaskWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTaskWithLock(ByVal securityToken As System.Guid, ByVal task As Task, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' The lock id supplied by the caller goes third, and the newLockId integer comes back
            ' as element 0.
            Dim results() As Object = Me.Invoke("UpdateTaskWithLock", New Object() {securityToken, task, lockId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateTaskWithLockAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal lockId As Integer)
            Me.UpdateTaskWithLockAsync(securityToken, task, lockId, Nothing)
        End Sub
        
        Public Overloads Sub UpdateTaskWithLockAsync(ByVal securityToken As System.Guid, ByVal task As Task, ByVal lockId As Integer, ByVal userState As Object)
            If (Me.UpdateTaskWithLockOperationCompleted Is Nothing) Then
                Me.UpdateTaskWithLockOperationCompleted = AddressOf Me.OnUpdateTaskWithLockOperationCompleted
            End If
            ' Sends the same three arguments as the blocking version, through the cached callback.
            Me.InvokeAsync("UpdateTaskWithLock", New Object() {securityToken, task, lockId}, Me.UpdateTaskWithLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTaskWithLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTaskWithLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Results array, which holds the newLockId value when the
                ' call succeeded.
                RaiseEvent UpdateTaskWithLockCompleted(Me, New UpdateTaskWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the task only by its integer id and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteTask", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteTask(ByVal securityToken As System.Guid, ByVal taskId As Integer)
            ' Any error reported by the service arrives as an exception from Invoke.
            Me.Invoke("DeleteTask", New Object() {securityToken, taskId})
        End Sub
        
        Public Overloads Sub DeleteTaskAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer)
            Me.DeleteTaskAsync(securityToken, taskId, Nothing)
        End Sub
        
        Public Overloads Sub DeleteTaskAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal userState As Object)
            If (Me.DeleteTaskOperationCompleted Is Nothing) Then
                Me.DeleteTaskOperationCompleted = AddressOf Me.OnDeleteTaskOperationCompleted
            End If
            Me.InvokeAsync("DeleteTask", New Object() {securityToken, taskId}, Me.DeleteTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is a result-less event, so only error, cancellation and user state are
                ' forwarded.
                RaiseEvent DeleteTaskCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The byte array is sent as base64 text because of the base64Binary data type on the
        ''' parameter. The reply's newLockId element becomes the integer return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteTaskWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTaskWithLock(ByVal securityToken As System.Guid, ByVal taskId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal taskLastUpdated() As Byte, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' The four arguments go in declared order: token, task id, the byte array, then the
            ' lock id.
            Dim results() As Object = Me.Invoke("DeleteTaskWithLock", New Object() {securityToken, taskId, taskLastUpdated, lockId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteTaskWithLockAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal taskLastUpdated() As Byte, ByVal lockId As Integer)
            Me.DeleteTaskWithLockAsync(securityToken, taskId, taskLastUpdated, lockId, Nothing)
        End Sub
        
        Public Overloads Sub DeleteTaskWithLockAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal taskLastUpdated() As Byte, ByVal lockId As Integer, ByVal userState As Object)
            If (Me.DeleteTaskWithLockOperationCompleted Is Nothing) Then
                Me.DeleteTaskWithLockOperationCompleted = AddressOf Me.OnDeleteTaskWithLockOperationCompleted
            End If
            ' The byte array reference is held in the argument array until InvokeAsync serialises
            ' it, so the caller should not change its contents while the call is pending.
            Me.InvokeAsync("DeleteTaskWithLock", New Object() {securityToken, taskId, taskLastUpdated, lockId}, Me.DeleteTaskWithLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTaskWithLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTaskWithLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteTaskWithLockCompleted(Me, New DeleteTaskWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a whole DataSet, which the serializer rebuilds from the schema and data in the
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAllPublicTasks", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllPublicTasks(ByVal securityToken As System.Guid) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllPublicTasks", New Object() {securityToken})
            ' The cast expects element 0 to be a DataSet. A response element holding nothing
            ' leaves Nothing, which CType passes through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllPublicTasksAsync(ByVal securityToken As System.Guid)
            Me.GetAllPublicTasksAsync(securityToken, Nothing)
        End Sub
        
        Public Overloads Sub GetAllPublicTasksAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetAllPublicTasksOperationCompleted Is Nothing) Then
                Me.GetAllPublicTasksOperationCompleted = AddressOf Me.OnGetAllPublicTasksOperationCompleted
            End If
            ' Only the token is sent, inside a one-element argument array.
            Me.InvokeAsync("GetAllPublicTasks", New Object() {securityToken}, Me.GetAllPublicTasksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllPublicTasksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllPublicTasksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllPublicTasksCompleted(Me, New GetAllPublicTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as GetAllPublicTasks but a separate service action, so its DataSet may differ
        ''' in layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAllPublicTasksWithNames", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllPublicTasksWithNames(ByVal securityToken As System.Guid) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllPublicTasksWithNames", New Object() {securityToken})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllPublicTasksWithNamesAsync(ByVal securityToken As System.Guid)
            Me.GetAllPublicTasksWithNamesAsync(securityToken, Nothing)
        End Sub
        
        Public Overloads Sub GetAllPublicTasksWithNamesAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetAllPublicTasksWithNamesOperationCompleted Is Nothing) Then
                Me.GetAllPublicTasksWithNamesOperationCompleted = AddressOf Me.OnGetAllPublicTasksWithNamesOperationCompleted
            End If
            ' Uses its own cached callback, so its completions never reach
            ' GetAllPublicTasksCompleted.
            Me.InvokeAsync("GetAllPublicTasksWithNames", New Object() {securityToken}, Me.GetAllPublicTasksWithNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllPublicTasksWithNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllPublicTasksWithNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllPublicTasksWithNamesCompleted(Me, New GetAllPublicTasksWithNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a project id after the token and gets a DataSet back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetPublicTasksByProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPublicTasksByProject(ByVal securityToken As System.Guid, ByVal projectId As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetPublicTasksByProject", New Object() {securityToken, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPublicTasksByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer)
            Me.GetPublicTasksByProjectAsync(securityToken, projectId, Nothing)
        End Sub
        
        Public Overloads Sub GetPublicTasksByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetPublicTasksByProjectOperationCompleted Is Nothing) Then
                Me.GetPublicTasksByProjectOperationCompleted = AddressOf Me.OnGetPublicTasksByProjectOperationCompleted
            End If
            ' The project id is boxed into the argument array in the position the service expects.
            Me.InvokeAsync("GetPublicTasksByProject", New Object() {securityToken, projectId}, Me.GetPublicTasksByProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPublicTasksByProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPublicTasksByProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPublicTasksByProjectCompleted(Me, New GetPublicTasksByProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The UsersTreeFilterFlags value is written as enum text by the XML serializer, so its
        ''' member names have to match those the service defines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetPublicTasksByUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPublicTasksByUser(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags) As System.Data.DataSet
            ' Argument order is token, user id, then filter flags.
            Dim results() As Object = Me.Invoke("GetPublicTasksByUser", New Object() {securityToken, userId, userFilterFlags})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPublicTasksByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags)
            Me.GetPublicTasksByUserAsync(securityToken, userId, userFilterFlags, Nothing)
        End Sub
        
        Public Overloads Sub GetPublicTasksByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal userState As Object)
            If (Me.GetPublicTasksByUserOperationCompleted Is Nothing) Then
                Me.GetPublicTasksByUserOperationCompleted = AddressOf Me.OnGetPublicTasksByUserOperationCompleted
            End If
            ' Sends the same three arguments asynchronously, through the cached completion
            ' delegate.
            Me.InvokeAsync("GetPublicTasksByUser", New Object() {securityToken, userId, userFilterFlags}, Me.GetPublicTasksByUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPublicTasksByUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPublicTasksByUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPublicTasksByUserCompleted(Me, New GetPublicTasksByUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Combines the user and project filters in one call. The project id comes last, after the
        ''' filter flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetPublicTasksByUserAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPublicTasksByUserAndProject(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer) As System.Data.DataSet
            ' The four-element array has to keep this order, because serialisation follows array
            ' position.
            Dim results() As Object = Me.Invoke("GetPublicTasksByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPublicTasksByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer)
            Me.GetPublicTasksByUserAndProjectAsync(securityToken, userId, userFilterFlags, projectId, Nothing)
        End Sub
        
        Public Overloads Sub GetPublicTasksByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetPublicTasksByUserAndProjectOperationCompleted Is Nothing) Then
                Me.GetPublicTasksByUserAndProjectOperationCompleted = AddressOf Me.OnGetPublicTasksByUserAndProjectOperationCompleted
            End If
            Me.InvokeAsync("GetPublicTasksByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId}, Me.GetPublicTasksByUserAndProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPublicTasksByUserAndProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPublicTasksByUserAndProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPublicTasksByUserAndProjectCompleted(Me, New GetPublicTasksByUserAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Task object that the XML serializer rebuilds from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetByTaskId", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetByTaskId(ByVal securityToken As System.Guid, ByVal taskId As Integer) As Task
            Dim results() As Object = Me.Invoke("GetByTaskId", New Object() {securityToken, taskId})
            ' If the service sends no task element, element 0 is Nothing and so is the result.
            ' Callers should test for that before using it.
            Return CType(results(0),Task)
        End Function
        
        Public Overloads Sub GetByTaskIdAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer)
            Me.GetByTaskIdAsync(securityToken, taskId, Nothing)
        End Sub
        
        Public Overloads Sub GetByTaskIdAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal userState As Object)
            If (Me.GetByTaskIdOperationCompleted Is Nothing) Then
                Me.GetByTaskIdOperationCompleted = AddressOf Me.OnGetByTaskIdOperationCompleted
            End If
            ' The task id is sent after the token and the Task comes back through
            ' GetByTaskIdCompleted.
            Me.InvokeAsync("GetByTaskId", New Object() {securityToken, taskId}, Me.GetByTaskIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetByTaskIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetByTaskIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetByTaskIdCompleted(Me, New GetByTaskIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of CustomFieldValue. The class-level XmlInclude for that array type
        ''' lets the serializer handle it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldValuesList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldValuesList(ByVal securityToken As System.Guid) As CustomFieldValue()
            Dim results() As Object = Me.Invoke("GetCustomFieldValuesList", New Object() {securityToken})
            ' The cast is to an array type, so a response with no values gives whatever element 0
            ' holds, possibly Nothing, not necessarily an empty array.
            Return CType(results(0),CustomFieldValue())
        End Function
        
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid)
            Me.GetCustomFieldValuesListAsync(securityToken, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetCustomFieldValuesListOperationCompleted Is Nothing) Then
                Me.GetCustomFieldValuesListOperationCompleted = AddressOf Me.OnGetCustomFieldValuesListOperationCompleted
            End If
            Me.InvokeAsync("GetCustomFieldValuesList", New Object() {securityToken}, Me.GetCustomFieldValuesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomFieldValuesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomFieldValuesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomFieldValuesListCompleted(Me, New GetCustomFieldValuesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetCustomFieldValuesList, this returns a DataSet rather than a typed array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldsList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldsList(ByVal securityToken As System.Guid) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCustomFieldsList", New Object() {securityToken})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid)
            Me.GetCustomFieldsListAsync(securityToken, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetCustomFieldsListOperationCompleted Is Nothing) Then
                Me.GetCustomFieldsListOperationCompleted = AddressOf Me.OnGetCustomFieldsListOperationCompleted
            End If
            ' Starts the request and routes the completion to
            ' OnGetCustomFieldsListOperationCompleted.
            Me.InvokeAsync("GetCustomFieldsList", New Object() {securityToken}, Me.GetCustomFieldsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomFieldsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomFieldsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomFieldsListCompleted(Me, New GetCustomFieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a task id and a user id and returns nothing. Failures appear only as exceptions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationUser(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal userId As Integer)
            Me.Invoke("AddChangeNotificationUser", New Object() {securityToken, taskId, userId})
        End Sub
        
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal userId As Integer)
            Me.AddChangeNotificationUserAsync(securityToken, taskId, userId, Nothing)
        End Sub
        
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal userId As Integer, ByVal userState As Object)
            If (Me.AddChangeNotificationUserOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationUserOperationCompleted = AddressOf Me.OnAddChangeNotificationUserOperationCompleted
            End If
            ' The completion raises a result-less event, so success is indicated only by Error
            ' being Nothing and Cancelled being False.
            Me.InvokeAsync("AddChangeNotificationUser", New Object() {securityToken, taskId, userId}, Me.AddChangeNotificationUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddChangeNotificationUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as AddChangeNotificationUser, but the second id is sent as customerContactId.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationCustomerContact", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationCustomerContact(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal customerContactId As Integer)
            Me.Invoke("AddChangeNotificationCustomerContact", New Object() {securityToken, taskId, customerContactId})
        End Sub
        
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal customerContactId As Integer)
            Me.AddChangeNotificationCustomerContactAsync(securityToken, taskId, customerContactId, Nothing)
        End Sub
        
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal customerContactId As Integer, ByVal userState As Object)
            If (Me.AddChangeNotificationCustomerContactOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationCustomerContactOperationCompleted = AddressOf Me.OnAddChangeNotificationCustomerContactOperationCompleted
            End If
            ' Keeps the argument order token, task id, contact id.
            Me.InvokeAsync("AddChangeNotificationCustomerContact", New Object() {securityToken, taskId, customerContactId}, Me.AddChangeNotificationCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationCustomerContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddChangeNotificationCustomerContactCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The address string is sent as given; no formatting or validation happens in this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationEmailAddress", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationEmailAddress(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal emailAddress As String)
            ' A Nothing address is serialised as a missing or nil element, and the service decides
            ' how to treat it.
            Me.Invoke("AddChangeNotificationEmailAddress", New Object() {securityToken, taskId, emailAddress})
        End Sub
        
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal emailAddress As String)
            Me.AddChangeNotificationEmailAddressAsync(securityToken, taskId, emailAddress, Nothing)
        End Sub
        
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal taskId As Integer, ByVal emailAddress As String, ByVal userState As Object)
            If (Me.AddChangeNotificationEmailAddressOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationEmailAddressOperationCompleted = AddressOf Me.OnAddChangeNotificationEmailAddressOperationCompleted
            End If
            ' Starts the call and reports completion through
            ' AddChangeNotificationEmailAddressCompleted.
            Me.InvokeAsync("AddChangeNotificationEmailAddress", New Object() {securityToken, taskId, emailAddress}, Me.AddChangeNotificationEmailAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationEmailAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationEmailAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddChangeNotificationEmailAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base implementation, which cancels the pending call started with the
        ''' same userState object. That call's completion event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the credential logic. Both the
        ''' constructor and the Url setter depend on it.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL returns false before a System.Uri is built, since the Uri constructor
            ' throws on Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string throws UriFormatException here. The exception goes to
            ' whichever caller passed the URL: the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
