' Wraps the remote SOAP operations of an issue-tracking web service so that callers can invoke
' them as ordinary methods on this SoapHttpClientProtocol proxy. Each operation follows one
' pattern. A blocking function passes its arguments to Invoke and casts the first returned value.
' A short async overload forwards a Nothing userState to a fuller overload, which caches a
' completion callback in a per-operation field and calls InvokeAsync. A private handler then turns
' InvokeCompletedEventArgs into a typed Completed event, so callers subscribe to that event before
' starting an async call. The operation-name strings must equal the attributed function names,
' because the base class looks up serialization metadata by that name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sends the five strings positionally as one RPC-style SOAP request and blocks until the
        ''' reply arrives. The empty first attribute argument sends an empty SOAPAction. The two
        ''' namespace arguments set how the request and response elements are qualified, so editing
        ''' either changes what the server and the reader see on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createUser(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3 As String, ByVal in4 As String) As <System.Xml.Serialization.SoapElementAttribute("createUserReturn")> RemoteUser
            ' Invoke returns the return value at index 0, followed by any ByRef values. Here every
            ' parameter is ByVal, so only index 0 matters. A SOAP fault comes back as a
            ' SoapException thrown from Invoke, so the cast below never runs on failure. The array
            ' order must follow the parameter list: swapping in1 and in2 in the array would send
            ' each value under the other's element name.
            Dim results() As Object = Me.Invoke("createUser", New Object() {in0, in1, in2, in3, in4})
            ' CType is a checked conversion. A nil return becomes Nothing, while an object of
            ' another type raises InvalidCastException.
            Return CType(results(0),RemoteUser)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Two pending calls started this way therefore cannot be told
        ''' apart in the Completed event, and neither can be cancelled on its own through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub createUserAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3 As String, ByVal in4 As String)
            Me.createUserAsync(in0, in1, in2, in3, in4, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once, and the result arrives later through the createUserCompleted event.
        ''' userState reaches the event args unchanged and is the key for CancelAsync. The base
        ''' class rejects a second pending call that reuses the same non-null userState.
        ''' </summary>
        Public Overloads Sub createUserAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3 As String, ByVal in4 As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and kept in its field, so
            ' later calls reuse that instance instead of allocating a new one.
            If (Me.createUserOperationCompleted Is Nothing) Then
                Me.createUserOperationCompleted = AddressOf Me.OncreateUserOperationCompleted
            End If
            ' InvokeAsync posts the callback through the synchronization context captured when the
            ' call starts. In a UI application the completion handler therefore runs on the UI
            ' thread, not on a worker thread.
            Me.InvokeAsync("createUser", New Object() {in0, in1, in2, in3, in4}, Me.createUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data typed as Object and re-raises it as the typed
        ''' createUserCompleted event.
        ''' </summary>
        Private Sub OncreateUserOperationCompleted(ByVal arg As Object)
            ' createUserCompletedEvent is the hidden field behind the createUserCompleted event.
            ' With no handler attached, the cast and allocation are skipped and the outcome,
            ' including any Error, is discarded.
            If (Not (Me.createUserCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast from
                ' Object matches what arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true, Results holds no usable return value, so handlers must
                ' inspect those flags first.
                RaiseEvent createUserCompleted(Me, New createUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings and reads the reply as a single RemoteIssue. The argument array built
        ''' below has length 2, in parameter order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssue(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssueReturn")> RemoteIssue
            Dim results() As Object = Me.Invoke("getIssue", New Object() {in0, in1})
            ' A nil issue in the reply yields Nothing rather than an exception, so callers must
            ' test the result before reading its members.
            Return CType(results(0),RemoteIssue)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload. Any third argument of any type would bind to
        ''' userState, since that parameter is typed Object.
        ''' </summary>
        Public Overloads Sub getIssueAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getIssueAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares getIssueOperationCompleted with every getIssueAsync call on this instance. Only
        ''' the delegate is shared; each call keeps its own userState.
        ''' </summary>
        Public Overloads Sub getIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getIssueOperationCompleted Is Nothing) Then
                Me.getIssueOperationCompleted = AddressOf Me.OngetIssueOperationCompleted
            End If
            ' The string "getIssue" must stay equal to the name of the synchronous function above.
            ' Renaming one without the other makes the base class fail to find the method
            ' metadata.
            Me.InvokeAsync("getIssue", New Object() {in0, in1}, Me.getIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssueOperationCompleted(ByVal arg As Object)
            ' An exception thrown by a getIssueCompleted handler propagates on the thread that
            ' runs this callback, not to the code that called getIssueAsync.
            If (Not (Me.getIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIssueCompleted(Me, New getIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' in1 is a RemoteIssue that the SOAP encoder writes member by member into the request. The
        ''' returned RemoteIssue is a newly deserialized object, not the instance that was passed
        ''' in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createIssue(ByVal in0 As String, ByVal in1 As RemoteIssue) As <System.Xml.Serialization.SoapElementAttribute("createIssueReturn")> RemoteIssue
            ' The proxy does no checks on in0 or in1, so a Nothing value goes to the serializer
            ' unchanged.
            Dim results() As Object = Me.Invoke("createIssue", New Object() {in0, in1})
            Return CType(results(0),RemoteIssue)
        End Function
        
        Public Overloads Sub createIssueAsync(ByVal in0 As String, ByVal in1 As RemoteIssue)
            Me.createIssueAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both the string and the RemoteIssue reference are captured in the argument array at this
        ''' moment, and that array is what InvokeAsync carries to the request.
        ''' </summary>
        Public Overloads Sub createIssueAsync(ByVal in0 As String, ByVal in1 As RemoteIssue, ByVal userState As Object)
            If (Me.createIssueOperationCompleted Is Nothing) Then
                Me.createIssueOperationCompleted = AddressOf Me.OncreateIssueOperationCompleted
            End If
            Me.InvokeAsync("createIssue", New Object() {in0, in1}, Me.createIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.createIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' createIssueCompletedEventArgs receives the raw Results array; extracting the
                ' RemoteIssue from index 0 is left to that args type.
                RaiseEvent createIssueCompleted(Me, New createIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of RemoteNamedObject rather than a single object; the array shape comes
        ''' from the function's return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getAvailableActions(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getAvailableActionsReturn")> RemoteNamedObject()
            Dim results() As Object = Me.Invoke("getAvailableActions", New Object() {in0, in1})
            ' The cast converts the deserialized array object as a whole. An empty list in the
            ' reply gives a zero-length array, and a nil reply gives Nothing, so callers must
            ' handle both.
            Return CType(results(0),RemoteNamedObject())
        End Function
        
        Public Overloads Sub getAvailableActionsAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getAvailableActionsAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getAvailableActionsAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getAvailableActionsOperationCompleted Is Nothing) Then
                Me.getAvailableActionsOperationCompleted = AddressOf Me.OngetAvailableActionsOperationCompleted
            End If
            ' This call uses its own cached callback field, separate from the ones for the other
            ' operations. Completions of different operations therefore never reach each other's
            ' events.
            Me.InvokeAsync("getAvailableActions", New Object() {in0, in1}, Me.getAvailableActionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAvailableActionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAvailableActionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAvailableActionsCompleted(Me, New getAvailableActionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' in2 is an array of RemoteFieldValue sent as one SOAP-encoded array parameter beside the
        ''' two strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function updateIssue(ByVal in0 As String, ByVal in1 As String, ByVal in2() As RemoteFieldValue) As <System.Xml.Serialization.SoapElementAttribute("updateIssueReturn")> RemoteIssue
            ' The array is nested, not flattened. New Object() {in0, in1, in2} always has length
            ' 3, with element 2 holding the whole RemoteFieldValue array, so two field values
            ' still give a three-element argument array.
            Dim results() As Object = Me.Invoke("updateIssue", New Object() {in0, in1, in2})
            Return CType(results(0),RemoteIssue)
        End Function
        
        Public Overloads Sub updateIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As RemoteFieldValue)
            Me.updateIssueAsync(in0, in1, in2, Nothing)
        End Sub
        
        Public Overloads Sub updateIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As RemoteFieldValue, ByVal userState As Object)
            If (Me.updateIssueOperationCompleted Is Nothing) Then
                Me.updateIssueOperationCompleted = AddressOf Me.OnupdateIssueOperationCompleted
            End If
            ' As in the synchronous form, in2 travels as a single element of the argument array,
            ' so its length does not change the argument count.
            Me.InvokeAsync("updateIssue", New Object() {in0, in1, in2}, Me.updateIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' updateIssueCompleted fires once per finished request, whether it succeeded,
                ' failed or was cancelled. Which of these happened is read from the args.
                RaiseEvent updateIssueCompleted(Me, New updateIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string and returns a single RemoteConfiguration object, not an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getConfiguration(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getConfigurationReturn")> RemoteConfiguration
            ' The argument array has exactly one element. Adding a parameter to the function means
            ' adding it here too, in the same position.
            Dim results() As Object = Me.Invoke("getConfiguration", New Object() {in0})
            Return CType(results(0),RemoteConfiguration)
        End Function
        
        ''' <summary>
        ''' The two overloads differ only in parameter count. Any second argument binds to userState
        ''' because that parameter is typed Object.
        ''' </summary>
        Public Overloads Sub getConfigurationAsync(ByVal in0 As String)
            Me.getConfigurationAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getConfigurationAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getConfigurationOperationCompleted Is Nothing) Then
                Me.getConfigurationOperationCompleted = AddressOf Me.OngetConfigurationOperationCompleted
            End If
            Me.InvokeAsync("getConfiguration", New Object() {in0}, Me.getConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OngetConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.getConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' getConfigurationCompletedEventArgs wraps the same four values as the other
                ' operations; only the result type it exposes differs.
                RaiseEvent getConfigurationCompleted(Me, New getConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of RemoteComponent, read from the reply element named
        ''' getComponentsReturn as the return attribute sets.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getComponents(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getComponentsReturn")> RemoteComponent()
            Dim results() As Object = Me.Invoke("getComponents", New Object() {in0, in1})
            ' As with the other array results, an empty reply yields a zero-length array and a nil
            ' reply yields Nothing.
            Return CType(results(0),RemoteComponent())
        End Function
        
        Public Overloads Sub getComponentsAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getComponentsAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getComponentsAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getComponentsOperationCompleted Is Nothing) Then
                Me.getComponentsOperationCompleted = AddressOf Me.OngetComponentsOperationCompleted
            End If
            ' A null userState from the short overload still lets several getComponents calls run
            ' at once, because the base class supplies its own distinct key for each.
            Me.InvokeAsync("getComponents", New Object() {in0, in1}, Me.getComponentsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetComponentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getComponentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getComponentsCompleted(Me, New getComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single RemoteSecurityLevel for two string arguments. A nil reply casts to
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getSecurityLevel(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getSecurityLevelReturn")> RemoteSecurityLevel
            Dim results() As Object = Me.Invoke("getSecurityLevel", New Object() {in0, in1})
            Return CType(results(0),RemoteSecurityLevel)
        End Function
        
        Public Overloads Sub getSecurityLevelAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getSecurityLevelAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getSecurityLevelAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getSecurityLevelOperationCompleted Is Nothing) Then
                Me.getSecurityLevelOperationCompleted = AddressOf Me.OngetSecurityLevelOperationCompleted
            End If
            ' The argument array mirrors the synchronous call exactly, so both paths send
            ' identical request bodies.
            Me.InvokeAsync("getSecurityLevel", New Object() {in0, in1}, Me.getSecurityLevelOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSecurityLevelOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSecurityLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSecurityLevelCompleted(Me, New getSecurityLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a RemoteProject and receives a RemoteProject back. The returned object is freshly
        ''' deserialized and is not the in1 instance, so changes made on the server are visible only
        ''' through the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function updateProject(ByVal in0 As String, ByVal in1 As RemoteProject) As <System.Xml.Serialization.SoapElementAttribute("updateProjectReturn")> RemoteProject
            Dim results() As Object = Me.Invoke("updateProject", New Object() {in0, in1})
            ' If the reply's return element has a type other than RemoteProject, CType throws
            ' InvalidCastException here, after the request has already completed on the server.
            Return CType(results(0),RemoteProject)
        End Function
        
        Public Overloads Sub updateProjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject)
            Me.updateProjectAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub updateProjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject, ByVal userState As Object)
            If (Me.updateProjectOperationCompleted Is Nothing) Then
                Me.updateProjectOperationCompleted = AddressOf Me.OnupdateProjectOperationCompleted
            End If
            ' The update is sent asynchronously. The outcome, including any SOAP fault, reaches
            ' the caller only through updateProjectCompleted's Error, never as a thrown exception.
            Me.InvokeAsync("updateProject", New Object() {in0, in1}, Me.updateProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateProjectCompleted(Me, New updateProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two strings and returns one RemoteProject. When the server returns nil, the result
        ''' is Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getProjectByKey(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getProjectByKeyReturn")> RemoteProject
            Dim results() As Object = Me.Invoke("getProjectByKey", New Object() {in0, in1})
            Return CType(results(0),RemoteProject)
        End Function
        
        Public Overloads Sub getProjectByKeyAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getProjectByKeyAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getProjectByKeyAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getProjectByKeyOperationCompleted Is Nothing) Then
                Me.getProjectByKeyOperationCompleted = AddressOf Me.OngetProjectByKeyOperationCompleted
            End If
            ' The callback field is assigned once and then reused, so
            ' OngetProjectByKeyOperationCompleted runs for every getProjectByKey async completion
            ' on this instance.
            Me.InvokeAsync("getProjectByKey", New Object() {in0, in1}, Me.getProjectByKeyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProjectByKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProjectByKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProjectByKeyCompleted(Me, New getProjectByKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument operation returning an array of RemotePriority from the element
        ''' getPrioritiesReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getPriorities(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getPrioritiesReturn")> RemotePriority()
            Dim results() As Object = Me.Invoke("getPriorities", New Object() {in0})
            Return CType(results(0),RemotePriority())
        End Function
        
        Public Overloads Sub getPrioritiesAsync(ByVal in0 As String)
            Me.getPrioritiesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getPrioritiesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getPrioritiesOperationCompleted Is Nothing) Then
                Me.getPrioritiesOperationCompleted = AddressOf Me.OngetPrioritiesOperationCompleted
            End If
            ' Passes a one-element argument array plus the cached callback. userState goes
            ' separately and is never sent to the server.
            Me.InvokeAsync("getPriorities", New Object() {in0}, Me.getPrioritiesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrioritiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPrioritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrioritiesCompleted(Me, New getPrioritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of RemoteResolution. Its shape and empty or nil handling match the
        ''' other array-returning calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getResolutions(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getResolutionsReturn")> RemoteResolution()
            Dim results() As Object = Me.Invoke("getResolutions", New Object() {in0})
            Return CType(results(0),RemoteResolution())
        End Function
        
        Public Overloads Sub getResolutionsAsync(ByVal in0 As String)
            Me.getResolutionsAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getResolutionsAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getResolutionsOperationCompleted Is Nothing) Then
                Me.getResolutionsOperationCompleted = AddressOf Me.OngetResolutionsOperationCompleted
            End If
            Me.InvokeAsync("getResolutions", New Object() {in0}, Me.getResolutionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetResolutionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getResolutionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Re-raises only when a handler is attached, so with no getResolutionsCompleted
                ' subscriber a failed call leaves no trace.
                RaiseEvent getResolutionsCompleted(Me, New getResolutionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns RemoteIssueType(), the same element type that getSubTaskIssueTypes returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssueTypes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssueTypesReturn")> RemoteIssueType()
            Dim results() As Object = Me.Invoke("getIssueTypes", New Object() {in0})
            Return CType(results(0),RemoteIssueType())
        End Function
        
        Public Overloads Sub getIssueTypesAsync(ByVal in0 As String)
            Me.getIssueTypesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getIssueTypesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getIssueTypesOperationCompleted Is Nothing) Then
                Me.getIssueTypesOperationCompleted = AddressOf Me.OngetIssueTypesOperationCompleted
            End If
            ' The string "getIssueTypes" selects this operation's metadata and request element.
            ' Passing "getSubTaskIssueTypes" here would call the other operation while still
            ' raising this event.
            Me.InvokeAsync("getIssueTypes", New Object() {in0}, Me.getIssueTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssueTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssueTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIssueTypesCompleted(Me, New getIssueTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of RemoteStatus for one string argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getStatuses(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getStatusesReturn")> RemoteStatus()
            Dim results() As Object = Me.Invoke("getStatuses", New Object() {in0})
            Return CType(results(0),RemoteStatus())
        End Function
        
        Public Overloads Sub getStatusesAsync(ByVal in0 As String)
            Me.getStatusesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getStatusesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getStatusesOperationCompleted Is Nothing) Then
                Me.getStatusesOperationCompleted = AddressOf Me.OngetStatusesOperationCompleted
            End If
            ' Each call raises getStatusesCompleted exactly once, on the context captured at this
            ' point.
            Me.InvokeAsync("getStatuses", New Object() {in0}, Me.getStatusesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStatusesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStatusesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStatusesCompleted(Me, New getStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate remote operation from getIssueTypes despite the shared return type. The only
        ''' thing that tells the two apart on the wire is the operation name passed to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getSubTaskIssueTypes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getSubTaskIssueTypesReturn")> RemoteIssueType()
            Dim results() As Object = Me.Invoke("getSubTaskIssueTypes", New Object() {in0})
            ' The cast target matches getIssueTypes, so both results can be handled by the same
            ' caller code.
            Return CType(results(0),RemoteIssueType())
        End Function
        
        Public Overloads Sub getSubTaskIssueTypesAsync(ByVal in0 As String)
            Me.getSubTaskIssueTypesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getSubTaskIssueTypesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getSubTaskIssueTypesOperationCompleted Is Nothing) Then
                Me.getSubTaskIssueTypesOperationCompleted = AddressOf Me.OngetSubTaskIssueTypesOperationCompleted
            End If
            Me.InvokeAsync("getSubTaskIssueTypes", New Object() {in0}, Me.getSubTaskIssueTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSubTaskIssueTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSubTaskIssueTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSubTaskIssueTypesCompleted(Me, New getSubTaskIssueTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of RemoteProjectRole for one string argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getProjectRoles(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getProjectRolesReturn")> RemoteProjectRole()
            Dim results() As Object = Me.Invoke("getProjectRoles", New Object() {in0})
            Return CType(results(0),RemoteProjectRole())
        End Function
        
        Public Overloads Sub getProjectRolesAsync(ByVal in0 As String)
            Me.getProjectRolesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getProjectRolesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getProjectRolesOperationCompleted Is Nothing) Then
                Me.getProjectRolesOperationCompleted = AddressOf Me.OngetProjectRolesOperationCompleted
            End If
            ' Uses getProjectRolesOperationCompleted, which follows the same lazy initialization
            ' as the other operations' callback fields.
            Me.InvokeAsync("getProjectRoles", New Object() {in0}, Me.getProjectRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProjectRolesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProjectRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values into getProjectRolesCompletedEventArgs,
                ' which handlers receive with this proxy as the sender.
                RaiseEvent getProjectRolesCompleted(Me, New getProjectRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
