Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeIncidentService
    
    ''' <summary>
    ''' SOAP client for the incident service. Each operation comes as a blocking method, a pair of
    ''' Async overloads that raise a matching Completed event, and a private callback that builds
    ''' that event's arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IncidentHandlerSoap", [Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomFieldValue())),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OnTimeItem))>  _
    Public Class IncidentHandler
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one callback field per operation, each filled lazily by its Async method.
        ''' </summary>
        Private AddIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnAddIncidentWithNotificationOperationCompleted. Only
        ''' AddIncidentWithNotificationAsync assigns it, and the event it leads to carries the
        ''' integer result of that call.
        ''' </summary>
        Private AddIncidentWithNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnUpdateIncidentOperationCompleted. Its event carries no result,
        ''' only the error, the cancellation flag and the caller's state.
        ''' </summary>
        Private UpdateIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnUpdateIncidentWithLockOperationCompleted. Its event carries the
        ''' integer the reply returns in the newLockId element.
        ''' </summary>
        Private UpdateIncidentWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnDeleteIncidentOperationCompleted. Like the update field above,
        ''' the event it leads to reports no result.
        ''' </summary>
        Private DeleteIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnDeleteIncidentWithLockOperationCompleted. Its event carries the
        ''' integer result of DeleteIncidentWithLock.
        ''' </summary>
        Private DeleteIncidentWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnGetAllIncidentsOperationCompleted. The event raised from there
        ''' carries the reply's DataSet inside the Results array.
        ''' </summary>
        Private GetAllIncidentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the by-project query. Each query has its own field, so
        ''' completions of different queries are routed to different Completed events and never
        ''' mixed.
        ''' </summary>
        Private GetIncidentsByProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the by-customer query. It is filled on the first
        ''' GetIncidentsByCustomerAsync call.
        ''' </summary>
        Private GetIncidentsByCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the query that filters by both customer and project.
        ''' </summary>
        Private GetIncidentsByCustomerAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the by-customer-contact query.
        ''' </summary>
        Private GetIncidentsByCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the query that filters by customer contact and project together.
        ''' </summary>
        Private GetIncidentsByCustomerContactAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the by-user query, which also sends the user filter flags.
        ''' </summary>
        Private GetIncidentsByUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for the query that takes user, filter flags and project.
        ''' </summary>
        Private GetIncidentsByUserAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnGetByIncidentIdOperationCompleted. Unlike the list queries, its
        ''' event carries a single Incident rather than a DataSet.
        ''' </summary>
        Private GetByIncidentIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for GetCustomFieldValuesList, whose event carries a CustomFieldValue
        ''' array rather than a DataSet.
        ''' </summary>
        Private GetCustomFieldValuesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for GetCustomFieldsList, whose event carries a DataSet.
        ''' </summary>
        Private GetCustomFieldsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for adding a user to an incident's change notifications. That
        ''' operation has no result to report.
        ''' </summary>
        Private AddChangeNotificationUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for adding a customer contact to change notifications. It has no
        ''' result to report.
        ''' </summary>
        Private AddChangeNotificationCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for adding an email address to change notifications. It is the last
        ''' per-operation field and also reports no result.
        ''' </summary>
        Private AddChangeNotificationEmailAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while UseDefaultCredentials holds a value picked automatically, by the
        ''' constructor or by the Url setter. The Url setter relies on this flag to tell an
        ''' automatic choice from one the caller made.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the base class holds its own defaults for Url
            ' and UseDefaultCredentials before the shadowing properties below read and change
            ' them.
            MyBase.New
            ' The address comes from application settings. It is assigned through the shadowing
            ' property, so the setter's credential rule runs here too.
            Me.Url = My.MySettings.Default.RallaLin_OnTimeIncidentService_IncidentHandler
            ' When the configured address is a localhost service on port 1024 or above, the
            ' current user's default credentials are switched on automatically. A malformed or
            ' relative URL in the setting throws UriFormatException here, from the Uri constructor
            ' in IsLocalFileSystemWebService.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Example: a setting whose host is localhost and whose port is 8080 takes this
                ' branch. The same host with no port takes the Else branch, because the scheme's
                ' default port of 80 is below 1024.
                Me.UseDefaultCredentials = true
                ' This must follow the line above. Assigning Me.UseDefaultCredentials goes through
                ' the shadowing setter, which marks the choice as explicit. This line clears that
                ' mark, so a later Url change away from localhost can still turn default
                ' credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the base default is kept and marked explicit, so no
                ' later Url change will alter credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The base Url is shadowed so that changing the address can also adjust
        ''' UseDefaultCredentials.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The value comes straight from the base. It therefore also shows any address set
                ' through a base-typed reference, which bypasses the setter below.
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url still holds the old address here, because the assignment comes after
                ' this test. Credentials are reset only when all three hold: the old address was
                ' local, the caller never set UseDefaultCredentials, and the new address is not
                ' local. Moving from a localhost service on port 8080 to a remote address turns
                ' them off. Moving the other way leaves them unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This sets the base property directly so the explicit flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark it as the caller's choice, and
                    ' the flag must record only choices the caller made.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the test above, which needs MyBase.Url to
                ' still hold the old one. If this line came first, both
                ' IsLocalFileSystemWebService calls would see the new address, the condition could
                ' never be true, and credentials would never be reset. Shadows hides the base
                ' property rather than overriding it. Setting Url through a variable typed as a
                ' base protocol class therefore reaches the base property directly and skips this
                ' rule.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This base property is shadowed to record that the caller chose the value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reading leaves the explicit flag alone. Only the setter below marks the value as
                ' the caller's choice.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written first, then the flag is set. The constructor relies on
                ' this setter marking the flag, because it clears the flag straight afterwards for
                ' an automatic choice.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, including False, pins the value. From then on the Url setter
                ' never changes it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AddIncidentCompleted As AddIncidentCompletedEventHandler
        
        '''<remarks/>
        Public Event AddIncidentWithNotificationCompleted As AddIncidentWithNotificationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateIncidentCompleted As UpdateIncidentCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateIncidentWithLockCompleted As UpdateIncidentWithLockCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteIncidentCompleted As DeleteIncidentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteIncidentWithLockCompleted As DeleteIncidentWithLockCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllIncidentsCompleted As GetAllIncidentsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByProjectCompleted As GetIncidentsByProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByCustomerCompleted As GetIncidentsByCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByCustomerAndProjectCompleted As GetIncidentsByCustomerAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByCustomerContactCompleted As GetIncidentsByCustomerContactCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByCustomerContactAndProjectCompleted As GetIncidentsByCustomerContactAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByUserCompleted As GetIncidentsByUserCompletedEventHandler
        
        '''<remarks/>
        Public Event GetIncidentsByUserAndProjectCompleted As GetIncidentsByUserAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetByIncidentIdCompleted As GetByIncidentIdCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomFieldValuesListCompleted As GetCustomFieldValuesListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomFieldsListCompleted As GetCustomFieldsListCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationUserCompleted As AddChangeNotificationUserCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationCustomerContactCompleted As AddChangeNotificationCustomerContactCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationEmailAddressCompleted As AddChangeNotificationEmailAddressCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddIncident", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncident(ByVal securityToken As System.Guid, ByVal incident As Incident) As Integer
            ' Invoke serializes the arguments in parameter order, blocks until the response
            ' arrives, and throws SoapException when the service returns a fault. Element 0 of the
            ' returned array holds the integer result.
            Dim results() As Object = Me.Invoke("AddIncident", New Object() {securityToken, incident})
            ' When the service returns a fault, Invoke throws before this line, so the conversion
            ' runs only on a normal reply. Element 0 is the Integer the serializer read from the
            ' response.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIncidentAsync(ByVal securityToken As System.Guid, ByVal incident As Incident)
            ' This overload passes Nothing as userState, so a Completed handler gets no caller
            ' state with which to tell this call from other AddIncident calls.
            Me.AddIncidentAsync(securityToken, incident, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIncidentAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal userState As Object)
            ' Nothing here means no AddIncident async call has yet been started on this proxy
            ' instance.
            If (Me.AddIncidentOperationCompleted Is Nothing) Then
                ' The completion delegate is created on the first async call and reused for every
                ' later one.
                Me.AddIncidentOperationCompleted = AddressOf Me.OnAddIncidentOperationCompleted
            End If
            ' The method name selects the proxy method whose SOAP attribute and parameter list
            ' describe the message, so this call reuses AddIncident's mapping. The array must list
            ' values in that method's parameter order, and renaming AddIncident would break both
            ' the blocking and the async call. A non-Nothing userState identifies this call for
            ' CancelAsync, so it must differ between calls running at the same time.
            Me.InvokeAsync("AddIncident", New Object() {securityToken, incident}, Me.AddIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync delivers this callback through the asynchronous operation it created for the
        ''' call. Under Windows Forms the Completed handler therefore runs on the synchronization
        ''' context that started the call, usually the UI thread.
        ''' </summary>
        Private Sub OnAddIncidentOperationCompleted(ByVal arg As Object)
            ' This tests the hidden backing field that Visual Basic creates for the event. When no
            ' handler is attached, no event arguments are built and the call's result or error is
            ' not reported anywhere.
            If (Not (Me.AddIncidentCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which is why the
                ' cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and the caller's userState are passed on unchanged. A
                ' handler should check Error and Cancelled before reading the result.
                RaiseEvent AddIncidentCompleted(Me, New AddIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddIncidentWithNotification", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentWithNotification(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal processNotification As Boolean) As Integer
            ' processNotification is the third element, matching the parameter order. The integer
            ' result is read the same way as in AddIncident.
            Dim results() As Object = Me.Invoke("AddIncidentWithNotification", New Object() {securityToken, incident, processNotification})
            ' As with AddIncident, a fault has already thrown inside Invoke, so only a normal
            ' reply reaches this conversion.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIncidentWithNotificationAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal processNotification As Boolean)
            ' Forwards with Nothing as userState. The handler then sees no state identifying this
            ' particular call.
            Me.AddIncidentWithNotificationAsync(securityToken, incident, processNotification, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIncidentWithNotificationAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal processNotification As Boolean, ByVal userState As Object)
            ' The field is Nothing only until the first AddIncidentWithNotificationAsync call on
            ' this instance. After that the same delegate is reused.
            If (Me.AddIncidentWithNotificationOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so each call's completion runs
                ' OnAddIncidentWithNotificationOperationCompleted on the same proxy that started
                ' it.
                Me.AddIncidentWithNotificationOperationCompleted = AddressOf Me.OnAddIncidentWithNotificationOperationCompleted
            End If
            ' The array order must match AddIncidentWithNotification's parameters: token,
            ' incident, then processNotification.
            Me.InvokeAsync("AddIncidentWithNotification", New Object() {securityToken, incident, processNotification}, Me.AddIncidentWithNotificationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished AddIncidentWithNotification async call, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnAddIncidentWithNotificationOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the integer result and any error are dropped here and
            ' nothing is raised.
            If (Not (Me.AddIncidentWithNotificationCompletedEvent) Is Nothing) Then
                ' The argument is cast to the type InvokeAsync passes to its callbacks, so that
                ' Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array goes to AddIncidentWithNotificationCompletedEventArgs as it
                ' is. This callback never reads the integer itself.
                RaiseEvent AddIncidentWithNotificationCompleted(Me, New AddIncidentWithNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateIncident", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncident(ByVal securityToken As System.Guid, ByVal incident As Incident)
            ' The response carries no value. Failure shows only as an exception from Invoke.
            Me.Invoke("UpdateIncident", New Object() {securityToken, incident})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentAsync(ByVal securityToken As System.Guid, ByVal incident As Incident)
            ' Delegates to the three-argument overload with Nothing as userState. All the work
            ' happens there.
            Me.UpdateIncidentAsync(securityToken, incident, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal userState As Object)
            ' The first UpdateIncidentAsync call on this instance finds Nothing here and creates
            ' the delegate below.
            If (Me.UpdateIncidentOperationCompleted Is Nothing) Then
                ' Binding to OnUpdateIncidentOperationCompleted sends this operation's completions
                ' to UpdateIncidentCompleted and to no other event.
                Me.UpdateIncidentOperationCompleted = AddressOf Me.OnUpdateIncidentOperationCompleted
            End If
            ' The operation name must match the UpdateIncident method so that InvokeAsync uses its
            ' SOAP mapping. The array lists the token and then the incident, the same order as
            ' that method.
            Me.InvokeAsync("UpdateIncident", New Object() {securityToken, incident}, Me.UpdateIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each UpdateIncident async call that finishes, including failures and
        ''' cancellations.
        ''' </summary>
        Private Sub OnUpdateIncidentOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed update goes unreported, because only the event carries
            ' the Error.
            If (Not (Me.UpdateIncidentCompletedEvent) Is Nothing) Then
                ' This is the same cast as in every callback here. Its Results is never read for
                ' this operation, which returns nothing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateIncident returns nothing, so the event uses plain AsyncCompletedEventArgs,
                ' which carries only Error, Cancelled and userState.
                RaiseEvent UpdateIncidentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateIncidentWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateIncidentWithLock(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' The result is read from the response element named newLockId, as set by the
            ' attribute on the return type. Without that attribute the serializer would expect the
            ' default result element name and would not find this value.
            Dim results() As Object = Me.Invoke("UpdateIncidentWithLock", New Object() {securityToken, incident, lockId})
            ' A fault in the lock call throws from Invoke, so this line sees only a successful
            ' reply holding the newLockId value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentWithLockAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal lockId As Integer)
            ' This short overload passes Nothing for userState and forwards lockId unchanged.
            Me.UpdateIncidentWithLockAsync(securityToken, incident, lockId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentWithLockAsync(ByVal securityToken As System.Guid, ByVal incident As Incident, ByVal lockId As Integer, ByVal userState As Object)
            ' The delegate is created on the first UpdateIncidentWithLockAsync call and kept for
            ' later calls.
            If (Me.UpdateIncidentWithLockOperationCompleted Is Nothing) Then
                ' Ties the completion of this operation to
                ' OnUpdateIncidentWithLockOperationCompleted.
                Me.UpdateIncidentWithLockOperationCompleted = AddressOf Me.OnUpdateIncidentWithLockOperationCompleted
            End If
            ' lockId stays third, after the token and the incident, to match the parameters of
            ' UpdateIncidentWithLock. InvokeAsync reuses that method's mapping, found by name.
            Me.InvokeAsync("UpdateIncidentWithLock", New Object() {securityToken, incident, lockId}, Me.UpdateIncidentWithLockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs of one finished lock-based update.
        ''' </summary>
        Private Sub OnUpdateIncidentWithLockOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the new lock value from the reply is discarded.
            If (Not (Me.UpdateIncidentWithLockCompletedEvent) Is Nothing) Then
                ' The cast is needed to read Results, Error, Cancelled and UserState from the
                ' untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on unread, so the new lock integer reaches the handler only
                ' through UpdateIncidentWithLockCompletedEventArgs.
                RaiseEvent UpdateIncidentWithLockCompleted(Me, New UpdateIncidentWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteIncident", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteIncident(ByVal securityToken As System.Guid, ByVal incidentId As Integer)
            ' No return value is read. As with UpdateIncident, a failed delete shows up only as an
            ' exception thrown by Invoke.
            Me.Invoke("DeleteIncident", New Object() {securityToken, incidentId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer)
            ' Forwards with Nothing as userState, so the handler cannot tell this delete from
            ' others by state.
            Me.DeleteIncidentAsync(securityToken, incidentId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first DeleteIncidentAsync call on this instance.
            If (Me.DeleteIncidentOperationCompleted Is Nothing) Then
                ' This delegate is the only path from a finished delete to
                ' DeleteIncidentCompleted.
                Me.DeleteIncidentOperationCompleted = AddressOf Me.OnDeleteIncidentOperationCompleted
            End If
            ' The token goes first and then incidentId, matching DeleteIncident, whose SOAP
            ' mapping is found by this name.
            Me.InvokeAsync("DeleteIncident", New Object() {securityToken, incidentId}, Me.DeleteIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished DeleteIncident async call.
        ''' </summary>
        Private Sub OnDeleteIncidentOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, a failed delete is not reported anywhere.
            If (Not (Me.DeleteIncidentCompletedEvent) Is Nothing) Then
                ' The cast gives access to Error, Cancelled and UserState. Results is ignored
                ' because the operation returns nothing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with UpdateIncident, there is no result to pass on, only Error, Cancelled and
                ' userState.
                RaiseEvent DeleteIncidentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteIncidentWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteIncidentWithLock(ByVal securityToken As System.Guid, ByVal incidentId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal incidentLastUpdated() As Byte, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' incidentLastUpdated travels as base64Binary text, per the attribute on the
            ' parameter. The integer result comes from the newLockId response element, as in
            ' UpdateIncidentWithLock.
            Dim results() As Object = Me.Invoke("DeleteIncidentWithLock", New Object() {securityToken, incidentId, incidentLastUpdated, lockId})
            ' Reached only on a normal reply. Element 0 holds the integer read from the newLockId
            ' element.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentWithLockAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal incidentLastUpdated() As Byte, ByVal lockId As Integer)
            ' Passes Nothing for userState and forwards the byte array as it is.
            Me.DeleteIncidentWithLockAsync(securityToken, incidentId, incidentLastUpdated, lockId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIncidentWithLockAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal incidentLastUpdated() As Byte, ByVal lockId As Integer, ByVal userState As Object)
            ' The delegate is set on the first DeleteIncidentWithLockAsync call and reused after
            ' that.
            If (Me.DeleteIncidentWithLockOperationCompleted Is Nothing) Then
                ' Ties this operation's completion to OnDeleteIncidentWithLockOperationCompleted.
                Me.DeleteIncidentWithLockOperationCompleted = AddressOf Me.OnDeleteIncidentWithLockOperationCompleted
            End If
            ' The four values follow the order of DeleteIncidentWithLock. The byte array goes
            ' third so that it is serialized under that parameter's base64Binary attribute.
            Me.InvokeAsync("DeleteIncidentWithLock", New Object() {securityToken, incidentId, incidentLastUpdated, lockId}, Me.DeleteIncidentWithLockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of one DeleteIncidentWithLock async call.
        ''' </summary>
        Private Sub OnDeleteIncidentWithLockOperationCompleted(ByVal arg As Object)
            ' Without a handler, the new lock value and any error are dropped.
            If (Not (Me.DeleteIncidentWithLockCompletedEvent) Is Nothing) Then
                ' This is the same cast as in every callback in this class, needed to read the
                ' completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array goes to DeleteIncidentWithLockCompletedEventArgs unread,
                ' together with Error, Cancelled and UserState.
                RaiseEvent DeleteIncidentWithLockCompleted(Me, New DeleteIncidentWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAllIncidents", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllIncidents(ByVal securityToken As System.Guid) As System.Data.DataSet
            ' The service answers with a DataSet, deserialized with its schema, so column names
            ' are set by the service, not by this code.
            Dim results() As Object = Me.Invoke("GetAllIncidents", New Object() {securityToken})
            ' Invoke reads the reply using this method's declared return type, so element 0 is a
            ' DataSet and the cast holds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllIncidentsAsync(ByVal securityToken As System.Guid)
            ' This short form passes Nothing as userState.
            Me.GetAllIncidentsAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllIncidentsAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            ' The delegate is created on the first GetAllIncidentsAsync call on this instance.
            If (Me.GetAllIncidentsOperationCompleted Is Nothing) Then
                ' Bound to this instance's OnGetAllIncidentsOperationCompleted.
                Me.GetAllIncidentsOperationCompleted = AddressOf Me.OnGetAllIncidentsOperationCompleted
            End If
            ' Only the token is sent. The name selects the mapping of GetAllIncidents, including
            ' its DataSet return type.
            Me.InvokeAsync("GetAllIncidents", New Object() {securityToken}, Me.GetAllIncidentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished GetAllIncidents async call.
        ''' </summary>
        Private Sub OnGetAllIncidentsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the fetched DataSet is discarded.
            If (Not (Me.GetAllIncidentsCompletedEvent) Is Nothing) Then
                ' The cast reads the standard completion fields from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the DataSet unread. GetAllIncidentsCompletedEventArgs receives
                ' it along with the error and cancellation state.
                RaiseEvent GetAllIncidentsCompleted(Me, New GetAllIncidentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByProject(ByVal securityToken As System.Guid, ByVal projectId As Integer) As System.Data.DataSet
            ' Same reply shape as GetAllIncidents, with projectId sent after the token.
            Dim results() As Object = Me.Invoke("GetIncidentsByProject", New Object() {securityToken, projectId})
            ' Element 0 is the DataSet the service returned for the given projectId.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer)
            ' Forwards with Nothing as userState.
            Me.GetIncidentsByProjectAsync(securityToken, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first GetIncidentsByProjectAsync call.
            If (Me.GetIncidentsByProjectOperationCompleted Is Nothing) Then
                ' Routes completions of this query to OnGetIncidentsByProjectOperationCompleted.
                Me.GetIncidentsByProjectOperationCompleted = AddressOf Me.OnGetIncidentsByProjectOperationCompleted
            End If
            ' The token and then projectId, the same order as the blocking method, whose mapping
            ' is found by this name.
            Me.InvokeAsync("GetIncidentsByProject", New Object() {securityToken, projectId}, Me.GetIncidentsByProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished by-project query.
        ''' </summary>
        Private Sub OnGetIncidentsByProjectOperationCompleted(ByVal arg As Object)
            ' No handler means the DataSet and any error are dropped.
            If (Not (Me.GetIncidentsByProjectCompletedEvent) Is Nothing) Then
                ' The cast exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet travels to the handler inside Results, unread here.
                RaiseEvent GetIncidentsByProjectCompleted(Me, New GetIncidentsByProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByCustomer", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByCustomer(ByVal securityToken As System.Guid, ByVal customerId As Integer) As System.Data.DataSet
            ' customerId follows the token, matching the parameter list the SOAP mapping is built
            ' from.
            Dim results() As Object = Me.Invoke("GetIncidentsByCustomer", New Object() {securityToken, customerId})
            ' On a normal reply, element 0 is the DataSet for that customer. A fault would already
            ' have thrown.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer)
            ' Forwards with Nothing as userState.
            Me.GetIncidentsByCustomerAsync(securityToken, customerId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal userState As Object)
            ' The delegate is created only on the first GetIncidentsByCustomerAsync call.
            If (Me.GetIncidentsByCustomerOperationCompleted Is Nothing) Then
                ' Ties this query's completions to OnGetIncidentsByCustomerOperationCompleted.
                Me.GetIncidentsByCustomerOperationCompleted = AddressOf Me.OnGetIncidentsByCustomerOperationCompleted
            End If
            ' The array keeps the token before customerId, as the blocking method does.
            Me.InvokeAsync("GetIncidentsByCustomer", New Object() {securityToken, customerId}, Me.GetIncidentsByCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished by-customer query.
        ''' </summary>
        Private Sub OnGetIncidentsByCustomerOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply is dropped here.
            If (Not (Me.GetIncidentsByCustomerCompletedEvent) Is Nothing) Then
                ' Same cast as the other callbacks, to reach the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, holding the DataSet, is passed on unread with the error and
                ' cancellation state.
                RaiseEvent GetIncidentsByCustomerCompleted(Me, New GetIncidentsByCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByCustomerAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByCustomerAndProject(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer) As System.Data.DataSet
            ' customerId goes before projectId, and the async overloads keep the same order.
            Dim results() As Object = Me.Invoke("GetIncidentsByCustomerAndProject", New Object() {securityToken, customerId, projectId})
            ' On a normal reply, element 0 is the DataSet for the customer and project pair.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer)
            ' Forwards with Nothing as userState and keeps customerId before projectId.
            Me.GetIncidentsByCustomerAndProjectAsync(securityToken, customerId, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first call of this async query.
            If (Me.GetIncidentsByCustomerAndProjectOperationCompleted Is Nothing) Then
                ' Bound to OnGetIncidentsByCustomerAndProjectOperationCompleted on this instance.
                Me.GetIncidentsByCustomerAndProjectOperationCompleted = AddressOf Me.OnGetIncidentsByCustomerAndProjectOperationCompleted
            End If
            ' Swapping customerId and projectId here would send each value under the other's
            ' element, because the values are matched by position.
            Me.InvokeAsync("GetIncidentsByCustomerAndProject", New Object() {securityToken, customerId, projectId}, Me.GetIncidentsByCustomerAndProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished customer and project query.
        ''' </summary>
        Private Sub OnGetIncidentsByCustomerAndProjectOperationCompleted(ByVal arg As Object)
            ' Without a handler, the result and any error are dropped.
            If (Not (Me.GetIncidentsByCustomerAndProjectCompletedEvent) Is Nothing) Then
                ' The cast reads the completion fields from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet inside Results is handed on unread.
                RaiseEvent GetIncidentsByCustomerAndProjectCompleted(Me, New GetIncidentsByCustomerAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByCustomerContact", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByCustomerContact(ByVal securityToken As System.Guid, ByVal customerContactId As Integer) As System.Data.DataSet
            ' customerContactId follows the token, as in the parameter list.
            Dim results() As Object = Me.Invoke("GetIncidentsByCustomerContact", New Object() {securityToken, customerContactId})
            ' Element 0 is the DataSet returned for that contact.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerContactAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer)
            ' Forwards with Nothing as userState.
            Me.GetIncidentsByCustomerContactAsync(securityToken, customerContactId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerContactAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal userState As Object)
            ' The delegate is created on the first GetIncidentsByCustomerContactAsync call.
            If (Me.GetIncidentsByCustomerContactOperationCompleted Is Nothing) Then
                ' Ties completions of this query to
                ' OnGetIncidentsByCustomerContactOperationCompleted.
                Me.GetIncidentsByCustomerContactOperationCompleted = AddressOf Me.OnGetIncidentsByCustomerContactOperationCompleted
            End If
            ' The token and then customerContactId, matching the blocking method.
            Me.InvokeAsync("GetIncidentsByCustomerContact", New Object() {securityToken, customerContactId}, Me.GetIncidentsByCustomerContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished by-contact query.
        ''' </summary>
        Private Sub OnGetIncidentsByCustomerContactOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built and the DataSet is lost.
            If (Not (Me.GetIncidentsByCustomerContactCompletedEvent) Is Nothing) Then
                ' The cast exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on unread together with the other completion fields.
                RaiseEvent GetIncidentsByCustomerContactCompleted(Me, New GetIncidentsByCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByCustomerContactAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByCustomerContactAndProject(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer) As System.Data.DataSet
            ' customerContactId goes before projectId, matching the parameter list.
            Dim results() As Object = Me.Invoke("GetIncidentsByCustomerContactAndProject", New Object() {securityToken, customerContactId, projectId})
            ' Element 0 is the DataSet for the given contact and project.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerContactAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer)
            ' Forwards with Nothing as userState and the same id order.
            Me.GetIncidentsByCustomerContactAndProjectAsync(securityToken, customerContactId, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByCustomerContactAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first async call of this query.
            If (Me.GetIncidentsByCustomerContactAndProjectOperationCompleted Is Nothing) Then
                ' Bound to OnGetIncidentsByCustomerContactAndProjectOperationCompleted.
                Me.GetIncidentsByCustomerContactAndProjectOperationCompleted = AddressOf Me.OnGetIncidentsByCustomerContactAndProjectOperationCompleted
            End If
            ' The values are matched to parameters by position, so customerContactId must stay
            ' before projectId.
            Me.InvokeAsync("GetIncidentsByCustomerContactAndProject", New Object() {securityToken, customerContactId, projectId}, Me.GetIncidentsByCustomerContactAndProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished contact and project query.
        ''' </summary>
        Private Sub OnGetIncidentsByCustomerContactAndProjectOperationCompleted(ByVal arg As Object)
            ' Without a handler, the reply is discarded here.
            If (Not (Me.GetIncidentsByCustomerContactAndProjectCompletedEvent) Is Nothing) Then
                ' The same cast as the other callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is handed on inside Results, unread.
                RaiseEvent GetIncidentsByCustomerContactAndProjectCompleted(Me, New GetIncidentsByCustomerContactAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByUser(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags) As System.Data.DataSet
            ' userFilterFlags is sent as the XML form of its UsersTreeFilterFlags value, between
            ' userId and the reply's DataSet.
            Dim results() As Object = Me.Invoke("GetIncidentsByUser", New Object() {securityToken, userId, userFilterFlags})
            ' On a normal reply, element 0 is the DataSet for that user and filter.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags)
            ' Forwards with Nothing as userState and passes the filter flags unchanged.
            Me.GetIncidentsByUserAsync(securityToken, userId, userFilterFlags, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal userState As Object)
            ' The delegate is created on the first GetIncidentsByUserAsync call.
            If (Me.GetIncidentsByUserOperationCompleted Is Nothing) Then
                ' Routes this query's completions to OnGetIncidentsByUserOperationCompleted.
                Me.GetIncidentsByUserOperationCompleted = AddressOf Me.OnGetIncidentsByUserOperationCompleted
            End If
            ' The token, userId and then userFilterFlags, the positional order that the mapping of
            ' GetIncidentsByUser expects.
            Me.InvokeAsync("GetIncidentsByUser", New Object() {securityToken, userId, userFilterFlags}, Me.GetIncidentsByUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished by-user query.
        ''' </summary>
        Private Sub OnGetIncidentsByUserOperationCompleted(ByVal arg As Object)
            ' No handler means the DataSet and any error go unreported.
            If (Not (Me.GetIncidentsByUserCompletedEvent) Is Nothing) Then
                ' The cast reads the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, carrying the DataSet, is passed on unread.
                RaiseEvent GetIncidentsByUserCompleted(Me, New GetIncidentsByUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetIncidentsByUserAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIncidentsByUserAndProject(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer) As System.Data.DataSet
            ' The parameter order is userId, userFilterFlags, projectId. The array in the async
            ' overload below keeps the same order.
            Dim results() As Object = Me.Invoke("GetIncidentsByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId})
            ' Element 0 is the DataSet for that user, filter and project.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer)
            ' Forwards with Nothing as userState, with the four values in the same order.
            Me.GetIncidentsByUserAndProjectAsync(securityToken, userId, userFilterFlags, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetIncidentsByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first async call of this query.
            If (Me.GetIncidentsByUserAndProjectOperationCompleted Is Nothing) Then
                ' Bound to OnGetIncidentsByUserAndProjectOperationCompleted on this instance.
                Me.GetIncidentsByUserAndProjectOperationCompleted = AddressOf Me.OnGetIncidentsByUserAndProjectOperationCompleted
            End If
            ' projectId comes last, after the flags, as in the blocking method.
            Me.InvokeAsync("GetIncidentsByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId}, Me.GetIncidentsByUserAndProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished user and project query.
        ''' </summary>
        Private Sub OnGetIncidentsByUserAndProjectOperationCompleted(ByVal arg As Object)
            ' Without a handler, nothing is raised and the reply is dropped.
            If (Not (Me.GetIncidentsByUserAndProjectCompletedEvent) Is Nothing) Then
                ' The same cast as every callback here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet travels inside Results to the event arguments, unread.
                RaiseEvent GetIncidentsByUserAndProjectCompleted(Me, New GetIncidentsByUserAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetByIncidentId", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetByIncidentId(ByVal securityToken As System.Guid, ByVal incidentId As Integer) As Incident
            ' Invoke reads the reply as the Incident type declared on this method, so element 0
            ' converts directly.
            Dim results() As Object = Me.Invoke("GetByIncidentId", New Object() {securityToken, incidentId})
            ' This returns a single Incident object rather than a DataSet.
            Return CType(results(0),Incident)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetByIncidentIdAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer)
            ' Forwards with Nothing as userState.
            Me.GetByIncidentIdAsync(securityToken, incidentId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetByIncidentIdAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal userState As Object)
            ' The delegate is created on the first GetByIncidentIdAsync call.
            If (Me.GetByIncidentIdOperationCompleted Is Nothing) Then
                ' Ties completions to OnGetByIncidentIdOperationCompleted.
                Me.GetByIncidentIdOperationCompleted = AddressOf Me.OnGetByIncidentIdOperationCompleted
            End If
            ' The token and then incidentId, matching GetByIncidentId, whose mapping returns an
            ' Incident.
            Me.InvokeAsync("GetByIncidentId", New Object() {securityToken, incidentId}, Me.GetByIncidentIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished single-incident fetch.
        ''' </summary>
        Private Sub OnGetByIncidentIdOperationCompleted(ByVal arg As Object)
            ' No handler means the fetched Incident is discarded.
            If (Not (Me.GetByIncidentIdCompletedEvent) Is Nothing) Then
                ' The cast exposes the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Incident is passed on inside Results, unread.
                RaiseEvent GetByIncidentIdCompleted(Me, New GetByIncidentIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldValuesList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldValuesList(ByVal securityToken As System.Guid) As CustomFieldValue()
            ' Only the token is sent. The reply is read as the CustomFieldValue array declared on
            ' this method.
            Dim results() As Object = Me.Invoke("GetCustomFieldValuesList", New Object() {securityToken})
            ' This returns a typed CustomFieldValue array, unlike GetCustomFieldsList, which
            ' returns a DataSet. CustomFieldValue() is also listed in an XmlInclude on the class.
            Return CType(results(0),CustomFieldValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid)
            ' Forwards with Nothing as userState.
            Me.GetCustomFieldValuesListAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            ' The field is Nothing until the first GetCustomFieldValuesListAsync call.
            If (Me.GetCustomFieldValuesListOperationCompleted Is Nothing) Then
                ' Bound to OnGetCustomFieldValuesListOperationCompleted.
                Me.GetCustomFieldValuesListOperationCompleted = AddressOf Me.OnGetCustomFieldValuesListOperationCompleted
            End If
            ' The single token value matches the one-parameter blocking method.
            Me.InvokeAsync("GetCustomFieldValuesList", New Object() {securityToken}, Me.GetCustomFieldValuesListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished fetch of the value list.
        ''' </summary>
        Private Sub OnGetCustomFieldValuesListOperationCompleted(ByVal arg As Object)
            ' Without a handler, the array and any error are dropped.
            If (Not (Me.GetCustomFieldValuesListCompletedEvent) Is Nothing) Then
                ' The same cast as the other callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array travels inside Results to the event arguments, unread.
                RaiseEvent GetCustomFieldValuesListCompleted(Me, New GetCustomFieldValuesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldsList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldsList(ByVal securityToken As System.Guid) As System.Data.DataSet
            ' Only the token is sent, and element 0 is read as a DataSet on a normal reply.
            Dim results() As Object = Me.Invoke("GetCustomFieldsList", New Object() {securityToken})
            ' The field list comes back as a DataSet, while the values come back as a typed array
            ' from GetCustomFieldValuesList.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid)
            ' Forwards with Nothing as userState.
            Me.GetCustomFieldsListAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            ' The delegate is created on the first GetCustomFieldsListAsync call.
            If (Me.GetCustomFieldsListOperationCompleted Is Nothing) Then
                ' Routes completions to OnGetCustomFieldsListOperationCompleted.
                Me.GetCustomFieldsListOperationCompleted = AddressOf Me.OnGetCustomFieldsListOperationCompleted
            End If
            ' The token alone, as in the blocking method.
            Me.InvokeAsync("GetCustomFieldsList", New Object() {securityToken}, Me.GetCustomFieldsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished fetch of the field list.
        ''' </summary>
        Private Sub OnGetCustomFieldsListOperationCompleted(ByVal arg As Object)
            ' No handler means the DataSet is lost.
            If (Not (Me.GetCustomFieldsListCompletedEvent) Is Nothing) Then
                ' The cast reads Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is passed on inside Results, unread.
                RaiseEvent GetCustomFieldsListCompleted(Me, New GetCustomFieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationUser(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal userId As Integer)
            ' There is no return value. All three AddChangeNotification calls raise plain
            ' AsyncCompletedEventArgs.
            Me.Invoke("AddChangeNotificationUser", New Object() {securityToken, incidentId, userId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal userId As Integer)
            ' Forwards with Nothing as userState.
            Me.AddChangeNotificationUserAsync(securityToken, incidentId, userId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal userId As Integer, ByVal userState As Object)
            ' The field is Nothing until the first AddChangeNotificationUserAsync call.
            If (Me.AddChangeNotificationUserOperationCompleted Is Nothing) Then
                ' Bound to OnAddChangeNotificationUserOperationCompleted on this instance.
                Me.AddChangeNotificationUserOperationCompleted = AddressOf Me.OnAddChangeNotificationUserOperationCompleted
            End If
            ' The token, incidentId and then userId, by position, as in the blocking method.
            Me.InvokeAsync("AddChangeNotificationUser", New Object() {securityToken, incidentId, userId}, Me.AddChangeNotificationUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished request to add a user to notifications.
        ''' </summary>
        Private Sub OnAddChangeNotificationUserOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failure to add the user is not reported.
            If (Not (Me.AddChangeNotificationUserCompletedEvent) Is Nothing) Then
                ' The cast is needed only for Error, Cancelled and UserState, since there is no
                ' result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is built, so the handler sees no Results.
                RaiseEvent AddChangeNotificationUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationCustomerContact", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationCustomerContact(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal customerContactId As Integer)
            ' The incidentId comes before the customerContactId in the message.
            Me.Invoke("AddChangeNotificationCustomerContact", New Object() {securityToken, incidentId, customerContactId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal customerContactId As Integer)
            ' Forwards with Nothing as userState.
            Me.AddChangeNotificationCustomerContactAsync(securityToken, incidentId, customerContactId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal customerContactId As Integer, ByVal userState As Object)
            ' The delegate is created on the first call of this async operation.
            If (Me.AddChangeNotificationCustomerContactOperationCompleted Is Nothing) Then
                ' Ties completions to OnAddChangeNotificationCustomerContactOperationCompleted.
                Me.AddChangeNotificationCustomerContactOperationCompleted = AddressOf Me.OnAddChangeNotificationCustomerContactOperationCompleted
            End If
            ' incidentId stays before customerContactId, matching the blocking method's positions.
            Me.InvokeAsync("AddChangeNotificationCustomerContact", New Object() {securityToken, incidentId, customerContactId}, Me.AddChangeNotificationCustomerContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished request to add a contact to notifications.
        ''' </summary>
        Private Sub OnAddChangeNotificationCustomerContactOperationCompleted(ByVal arg As Object)
            ' No handler means any error is dropped.
            If (Not (Me.AddChangeNotificationCustomerContactCompletedEvent) Is Nothing) Then
                ' The same cast as the other callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result exists, so only the error, cancellation and state are passed on.
                RaiseEvent AddChangeNotificationCustomerContactCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationEmailAddress", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationEmailAddress(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal emailAddress As String)
            ' emailAddress is sent exactly as given. No check of its form happens here.
            Me.Invoke("AddChangeNotificationEmailAddress", New Object() {securityToken, incidentId, emailAddress})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal emailAddress As String)
            ' Forwards with Nothing as userState and passes the address string unchanged.
            Me.AddChangeNotificationEmailAddressAsync(securityToken, incidentId, emailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal incidentId As Integer, ByVal emailAddress As String, ByVal userState As Object)
            ' The field is Nothing until the first AddChangeNotificationEmailAddressAsync call.
            If (Me.AddChangeNotificationEmailAddressOperationCompleted Is Nothing) Then
                ' Bound to OnAddChangeNotificationEmailAddressOperationCompleted.
                Me.AddChangeNotificationEmailAddressOperationCompleted = AddressOf Me.OnAddChangeNotificationEmailAddressOperationCompleted
            End If
            ' The token, incidentId and then the address string, in the blocking method's order.
            Me.InvokeAsync("AddChangeNotificationEmailAddress", New Object() {securityToken, incidentId, emailAddress}, Me.AddChangeNotificationEmailAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished request to add an email address.
        ''' </summary>
        Private Sub OnAddChangeNotificationEmailAddressOperationCompleted(ByVal arg As Object)
            ' Without a handler, a rejected address goes unreported.
            If (Not (Me.AddChangeNotificationEmailAddressCompletedEvent) Is Nothing) Then
                ' The cast reads the completion fields from the untyped argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is raised, with no result to pass.
                RaiseEvent AddChangeNotificationEmailAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this userState. Its Completed event
            ' then reports Cancelled. This override only forwards to the base.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as local for the credential rule. It does so only when
        ''' the host name equals localhost, ignoring case, and the port is 1024 or above. The
        ''' constructor calls it once, and the Url setter calls it for the old address and, when
        ''' needed, for the new one.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False without building a Uri. Any other string must be an absolute
            ' URI, or the Uri constructor below throws.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An address of Nothing never counts as local. A proxy with no earlier address
                ' therefore never has its credentials reset by the Url setter.
                Return false
            End If
            ' A relative or malformed address makes this Uri constructor throw UriFormatException.
            ' In the Url setter that can happen for the new address only after the first two tests
            ' have passed, and it leaves the old address stored.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is either the explicit port or the scheme's default, so an http or https
            ' address with no port never counts as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Example: the host LOCALHOST with port 8080 is local. The host localhost with
                ' port 80 is not, and neither is the same port on the numeric loopback address,
                ' because only the host name is compared.
                Return true
            End If
            ' Every other address is treated as not local, including remote hosts on high ports.
            Return false
        End Function
    End Class
    
End Namespace
