Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getProjectRole(ByVal in0 As String, ByVal in1 As Long) As <System.Xml.Serialization.SoapElementAttribute("getProjectRoleReturn")> RemoteProjectRole
            ' Invoke finds the operation by this exact method name through reflection and
            ' serializes the array against the parameter list in order. It blocks until the reply
            ' arrives, and a SOAP fault from the service is thrown here as a SoapException. The
            ' name string and the order of the array must stay in step with the signature above.
            Dim results() As Object = Me.Invoke("getProjectRole", New Object() {in0, in1})
            ' Slot 0 of the results array holds the deserialized return element, and this
            ' operation returns nothing else. A nil reply element comes back as Nothing, and the
            ' cast passes it through unchanged.
            Return CType(results(0),RemoteProjectRole)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The base class keys pending async calls by userState, so
        ''' callers that may start overlapping calls use the longer overload with a distinct
        ''' userState. That lets each completion, and any CancelAsync, be matched to its own call.
        ''' </summary>
        Public Overloads Sub getProjectRoleAsync(ByVal in0 As String, ByVal in1 As Long)
            Me.getProjectRoleAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getProjectRoleAsync(ByVal in0 As String, ByVal in1 As Long, ByVal userState As Object)
            ' The completion delegate is created only on first use and then cached in a field.
            ' Every later async call of this operation on the same instance reuses that one
            ' SendOrPostCallback.
            If (Me.getProjectRoleOperationCompleted Is Nothing) Then
                Me.getProjectRoleOperationCompleted = AddressOf Me.OngetProjectRoleOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later posts the cached callback through
            ' the synchronization context that was current here, so with a UI context the
            ' completion runs back on the calling thread.
            Me.InvokeAsync("getProjectRole", New Object() {in0, in1}, Me.getProjectRoleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the callback that the base class posts when the call ends, whether it
        ''' succeeded, faulted or was cancelled. It turns that outcome into the public
        ''' getProjectRoleCompleted event.
        ''' </summary>
        Private Sub OngetProjectRoleOperationCompleted(ByVal arg As Object)
            ' The hidden event backing field is Nothing while no handler is attached. In that case
            ' the cast and the args allocation are skipped, and the finished call's result or
            ' error is dropped unseen.
            If (Not (Me.getProjectRoleCompletedEvent) Is Nothing) Then
                ' The framework hands this callback an InvokeCompletedEventArgs. That object
                ' carries the results array together with Error, Cancelled and the userState given
                ' to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array the synchronous Invoke would return, with the
                ' reply in slot 0. When Error is set or Cancelled is True, handlers look at those
                ' first rather than at the results.
                RaiseEvent getProjectRoleCompleted(Me, New getProjectRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two complex arguments travel here as SOAP-encoded structs in the order in0, in1, in2. A
        ''' Nothing argument is written as a nil element and is not checked on the client side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getProjectRoleActors(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As RemoteProject) As <System.Xml.Serialization.SoapElementAttribute("getProjectRoleActorsReturn")> RemoteProjectRoleActors
            ' The three-element array must keep the order in0, in1, in2, because the serializer
            ' matches it against the parameter list by position.
            Dim results() As Object = Me.Invoke("getProjectRoleActors", New Object() {in0, in1, in2})
            ' The reply element named getProjectRoleActorsReturn is deserialized into a
            ' RemoteProjectRoleActors and read from slot 0.
            Return CType(results(0),RemoteProjectRoleActors)
        End Function
        
        Public Overloads Sub getProjectRoleActorsAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As RemoteProject)
            ' Forwards with Nothing as userState. The same keying rule applies as for the other
            ' short async overloads.
            Me.getProjectRoleActorsAsync(in0, in1, in2, Nothing)
        End Sub
        
        Public Overloads Sub getProjectRoleActorsAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As RemoteProject, ByVal userState As Object)
            ' Caches the completion delegate for this operation the first time it is needed, so
            ' later calls reuse it.
            If (Me.getProjectRoleActorsOperationCompleted Is Nothing) Then
                Me.getProjectRoleActorsOperationCompleted = AddressOf Me.OngetProjectRoleActorsOperationCompleted
            End If
            ' Starts the call without blocking. The completion is later routed to
            ' OngetProjectRoleActorsOperationCompleted through the delegate cached above.
            Me.InvokeAsync("getProjectRoleActors", New Object() {in0, in1, in2}, Me.getProjectRoleActorsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProjectRoleActorsOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the completed call is discarded without building any
            ' event args.
            If (Not (Me.getProjectRoleActorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array goes to the operation's own args type, and slot 0 holds
                ' the RemoteProjectRoleActors.
                RaiseEvent getProjectRoleActorsCompleted(Me, New getProjectRoleActorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call returns a RemoteRoleActors, a different type from the RemoteProjectRoleActors
        ''' of getProjectRoleActors. The reply element getDefaultRoleActorsReturn must name that
        ''' type for the cast below to succeed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getDefaultRoleActors(ByVal in0 As String, ByVal in1 As RemoteProjectRole) As <System.Xml.Serialization.SoapElementAttribute("getDefaultRoleActorsReturn")> RemoteRoleActors
            ' Two arguments are sent in the order in0, in1. The call blocks, and it throws on a
            ' fault just like the other synchronous calls in this class.
            Dim results() As Object = Me.Invoke("getDefaultRoleActors", New Object() {in0, in1})
            ' Casts slot 0 to RemoteRoleActors; a nil reply element yields Nothing.
            Return CType(results(0),RemoteRoleActors)
        End Function
        
        Public Overloads Sub getDefaultRoleActorsAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole)
            ' Forwards with Nothing as userState.
            Me.getDefaultRoleActorsAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getDefaultRoleActorsAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal userState As Object)
            ' Caches the delegate lazily, once per instance.
            If (Me.getDefaultRoleActorsOperationCompleted Is Nothing) Then
                Me.getDefaultRoleActorsOperationCompleted = AddressOf Me.OngetDefaultRoleActorsOperationCompleted
            End If
            ' Returns immediately, and the outcome arrives later at
            ' OngetDefaultRoleActorsOperationCompleted.
            Me.InvokeAsync("getDefaultRoleActors", New Object() {in0, in1}, Me.getDefaultRoleActorsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDefaultRoleActorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDefaultRoleActorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slot 0 of Results carries the RemoteRoleActors for the operation's args type.
                RaiseEvent getDefaultRoleActorsCompleted(Me, New getDefaultRoleActorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has no return value, so there is no SoapElement on a return type. The
        ''' call still waits for the reply, which means a fault is still thrown to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub removeAllRoleActorsByNameAndType(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' The array Invoke returns is ignored because the reply carries no value. The three
            ' strings go out in the order in0, in1, in2.
            Me.Invoke("removeAllRoleActorsByNameAndType", New Object() {in0, in1, in2})
        End Sub
        
        Public Overloads Sub removeAllRoleActorsByNameAndTypeAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' Forwards with Nothing as userState.
            Me.removeAllRoleActorsByNameAndTypeAsync(in0, in1, in2, Nothing)
        End Sub
        
        Public Overloads Sub removeAllRoleActorsByNameAndTypeAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal userState As Object)
            ' Builds the completion delegate only once and caches it.
            If (Me.removeAllRoleActorsByNameAndTypeOperationCompleted Is Nothing) Then
                Me.removeAllRoleActorsByNameAndTypeOperationCompleted = AddressOf Me.OnremoveAllRoleActorsByNameAndTypeOperationCompleted
            End If
            ' Starts the call without blocking, and completion is routed to
            ' OnremoveAllRoleActorsByNameAndTypeOperationCompleted.
            Me.InvokeAsync("removeAllRoleActorsByNameAndType", New Object() {in0, in1, in2}, Me.removeAllRoleActorsByNameAndTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveAllRoleActorsByNameAndTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeAllRoleActorsByNameAndTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result here, so a plain AsyncCompletedEventArgs is raised. Handlers
                ' learn of success only by finding Error to be Nothing and Cancelled to be False.
                RaiseEvent removeAllRoleActorsByNameAndTypeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a void operation taking in0 and a RemoteProject. The caller's RemoteProject is
        ''' only serialized, and nothing from the reply is written back into it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub removeAllRoleActorsByProject(ByVal in0 As String, ByVal in1 As RemoteProject)
            ' Sends the two arguments in order and discards the empty results array.
            Me.Invoke("removeAllRoleActorsByProject", New Object() {in0, in1})
        End Sub
        
        Public Overloads Sub removeAllRoleActorsByProjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject)
            ' Forwards with Nothing as userState.
            Me.removeAllRoleActorsByProjectAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub removeAllRoleActorsByProjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.removeAllRoleActorsByProjectOperationCompleted Is Nothing) Then
                Me.removeAllRoleActorsByProjectOperationCompleted = AddressOf Me.OnremoveAllRoleActorsByProjectOperationCompleted
            End If
            ' Returns at once, and the outcome later reaches
            ' OnremoveAllRoleActorsByProjectOperationCompleted.
            Me.InvokeAsync("removeAllRoleActorsByProject", New Object() {in0, in1}, Me.removeAllRoleActorsByProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveAllRoleActorsByProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeAllRoleActorsByProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises a result-less AsyncCompletedEventArgs, so Error is the only signal that
                ' the removal failed.
                RaiseEvent removeAllRoleActorsByProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Boolean in2 is serialized as an encoded boolean part alongside in0 and in1. This
        ''' code attaches no meaning to it beyond passing it through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteProjectRole(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As Boolean)
            ' Argument order in0, in1, in2 must match the signature, and any fault is thrown from
            ' here.
            Me.Invoke("deleteProjectRole", New Object() {in0, in1, in2})
        End Sub
        
        Public Overloads Sub deleteProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As Boolean)
            ' Forwards with Nothing as userState.
            Me.deleteProjectRoleAsync(in0, in1, in2, Nothing)
        End Sub
        
        Public Overloads Sub deleteProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal in2 As Boolean, ByVal userState As Object)
            ' Lazily caches the delegate for this operation.
            If (Me.deleteProjectRoleOperationCompleted Is Nothing) Then
                Me.deleteProjectRoleOperationCompleted = AddressOf Me.OndeleteProjectRoleOperationCompleted
            End If
            ' Starts the call without blocking, and its completion goes to
            ' OndeleteProjectRoleOperationCompleted.
            Me.InvokeAsync("deleteProjectRole", New Object() {in0, in1, in2}, Me.deleteProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result exists, so only the error, the cancelled flag and userState reach the
                ' handler.
                RaiseEvent deleteProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the RemoteProjectRole as the service should store it. Nothing comes back, so the
        ''' local object is left exactly as it was passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub updateProjectRole(ByVal in0 As String, ByVal in1 As RemoteProjectRole)
            ' Any results are ignored, and a fault surfaces as an exception from this line.
            Me.Invoke("updateProjectRole", New Object() {in0, in1})
        End Sub
        
        Public Overloads Sub updateProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole)
            ' Forwards with Nothing as userState.
            Me.updateProjectRoleAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub updateProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal userState As Object)
            ' Caches the completion delegate once per instance.
            If (Me.updateProjectRoleOperationCompleted Is Nothing) Then
                Me.updateProjectRoleOperationCompleted = AddressOf Me.OnupdateProjectRoleOperationCompleted
            End If
            ' Returns immediately, and the outcome goes to OnupdateProjectRoleOperationCompleted.
            Me.InvokeAsync("updateProjectRole", New Object() {in0, in1}, Me.updateProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs is raised because this operation returns
                ' nothing.
                RaiseEvent updateProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The role returned here is a new object deserialized from the reply, not the in1 instance
        ''' that was sent. Callers must use the return value to see anything the service filled in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createProjectRole(ByVal in0 As String, ByVal in1 As RemoteProjectRole) As <System.Xml.Serialization.SoapElementAttribute("createProjectRoleReturn")> RemoteProjectRole
            ' Sends in0 and in1 in that order and blocks until the reply arrives.
            Dim results() As Object = Me.Invoke("createProjectRole", New Object() {in0, in1})
            ' Slot 0 holds the deserialized RemoteProjectRole from the element
            ' createProjectRoleReturn.
            Return CType(results(0),RemoteProjectRole)
        End Function
        
        Public Overloads Sub createProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole)
            ' Forwards with Nothing as userState.
            Me.createProjectRoleAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub createProjectRoleAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal userState As Object)
            ' Builds the delegate on first use and keeps it for later calls.
            If (Me.createProjectRoleOperationCompleted Is Nothing) Then
                Me.createProjectRoleOperationCompleted = AddressOf Me.OncreateProjectRoleOperationCompleted
            End If
            ' Starts the call without blocking, and the created role arrives later in the
            ' completion args.
            Me.InvokeAsync("createProjectRole", New Object() {in0, in1}, Me.createProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.createProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results to the operation's own args type, so the newly created role is in
                ' slot 0.
                RaiseEvent createProjectRoleCompleted(Me, New createProjectRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are strings, and the reply is a single encoded boolean named
        ''' isProjectRoleNameUniqueReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function isProjectRoleNameUnique(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("isProjectRoleNameUniqueReturn")> Boolean
            ' Blocks for the reply and throws a SoapException if the service returns a fault.
            Dim results() As Object = Me.Invoke("isProjectRoleNameUnique", New Object() {in0, in1})
            ' Uses VB's conversion to Boolean, under which a Nothing in slot 0 becomes False
            ' rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub isProjectRoleNameUniqueAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with Nothing as userState.
            Me.isProjectRoleNameUniqueAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub isProjectRoleNameUniqueAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Lazily caches the completion delegate.
            If (Me.isProjectRoleNameUniqueOperationCompleted Is Nothing) Then
                Me.isProjectRoleNameUniqueOperationCompleted = AddressOf Me.OnisProjectRoleNameUniqueOperationCompleted
            End If
            ' Returns at once, and the answer arrives later through
            ' OnisProjectRoleNameUniqueOperationCompleted.
            Me.InvokeAsync("isProjectRoleNameUnique", New Object() {in0, in1}, Me.isProjectRoleNameUniqueOperationCompleted, userState)
        End Sub
        
        Private Sub OnisProjectRoleNameUniqueOperationCompleted(ByVal arg As Object)
            If (Not (Me.isProjectRoleNameUniqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boolean answer travels boxed in slot 0 of Results to the operation's args
                ' type.
                RaiseEvent isProjectRoleNameUniqueCompleted(Me, New isProjectRoleNameUniqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' in1 is a string array sent as a SOAP-encoded array, so an empty array goes out with zero
        ''' items. It sits between in0 and the role, project and in4 arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub addActorsToProjectRole(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String)
            ' The five-element array must keep the exact positional order of the signature, since
            ' the serializer pairs values with parameters by position.
            Me.Invoke("addActorsToProjectRole", New Object() {in0, in1, in2, in3, in4})
        End Sub
        
        Public Overloads Sub addActorsToProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String)
            ' Forwards with Nothing as userState.
            Me.addActorsToProjectRoleAsync(in0, in1, in2, in3, in4, Nothing)
        End Sub
        
        Public Overloads Sub addActorsToProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String, ByVal userState As Object)
            ' Creates and caches the completion delegate once.
            If (Me.addActorsToProjectRoleOperationCompleted Is Nothing) Then
                Me.addActorsToProjectRoleOperationCompleted = AddressOf Me.OnaddActorsToProjectRoleOperationCompleted
            End If
            ' Starts the call without blocking, and completion goes to
            ' OnaddActorsToProjectRoleOperationCompleted.
            Me.InvokeAsync("addActorsToProjectRole", New Object() {in0, in1, in2, in3, in4}, Me.addActorsToProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddActorsToProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.addActorsToProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no return value, so a failed addition is visible only through Error.
                RaiseEvent addActorsToProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument shape as addActorsToProjectRole: in0, a string array, a role, a project
        ''' and in4. Only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub removeActorsFromProjectRole(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String)
            ' The operation name string is what separates this call from the addition above.
            ' Swapping it would send the same arguments to the other operation.
            Me.Invoke("removeActorsFromProjectRole", New Object() {in0, in1, in2, in3, in4})
        End Sub
        
        Public Overloads Sub removeActorsFromProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String)
            ' Forwards with Nothing as userState.
            Me.removeActorsFromProjectRoleAsync(in0, in1, in2, in3, in4, Nothing)
        End Sub
        
        Public Overloads Sub removeActorsFromProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As RemoteProject, ByVal in4 As String, ByVal userState As Object)
            ' Caches the delegate lazily.
            If (Me.removeActorsFromProjectRoleOperationCompleted Is Nothing) Then
                Me.removeActorsFromProjectRoleOperationCompleted = AddressOf Me.OnremoveActorsFromProjectRoleOperationCompleted
            End If
            ' Returns immediately, and the outcome arrives at
            ' OnremoveActorsFromProjectRoleOperationCompleted.
            Me.InvokeAsync("removeActorsFromProjectRole", New Object() {in0, in1, in2, in3, in4}, Me.removeActorsFromProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveActorsFromProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeActorsFromProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises a result-less AsyncCompletedEventArgs carrying the error, cancellation
                ' and userState.
                RaiseEvent removeActorsFromProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike addActorsToProjectRole, this takes no RemoteProject. It sends four parts: in0,
        ''' the string array, the role and in3.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub addDefaultActorsToProjectRole(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String)
            ' Four arguments go out in signature order, and the empty reply is discarded.
            Me.Invoke("addDefaultActorsToProjectRole", New Object() {in0, in1, in2, in3})
        End Sub
        
        Public Overloads Sub addDefaultActorsToProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String)
            ' Forwards with Nothing as userState.
            Me.addDefaultActorsToProjectRoleAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        Public Overloads Sub addDefaultActorsToProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String, ByVal userState As Object)
            ' Builds the completion delegate on first use.
            If (Me.addDefaultActorsToProjectRoleOperationCompleted Is Nothing) Then
                Me.addDefaultActorsToProjectRoleOperationCompleted = AddressOf Me.OnaddDefaultActorsToProjectRoleOperationCompleted
            End If
            ' Starts the call without blocking, and completion goes to
            ' OnaddDefaultActorsToProjectRoleOperationCompleted.
            Me.InvokeAsync("addDefaultActorsToProjectRole", New Object() {in0, in1, in2, in3}, Me.addDefaultActorsToProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddDefaultActorsToProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.addDefaultActorsToProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers check Error, because no result comes back to confirm the change.
                RaiseEvent addDefaultActorsToProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors addDefaultActorsToProjectRole argument for argument, and only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub removeDefaultActorsFromProjectRole(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String)
            ' Any fault from the service is thrown here, since the call blocks until the reply
            ' arrives.
            Me.Invoke("removeDefaultActorsFromProjectRole", New Object() {in0, in1, in2, in3})
        End Sub
        
        Public Overloads Sub removeDefaultActorsFromProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String)
            ' Forwards with Nothing as userState.
            Me.removeDefaultActorsFromProjectRoleAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        Public Overloads Sub removeDefaultActorsFromProjectRoleAsync(ByVal in0 As String, ByVal in1 As String(), ByVal in2 As RemoteProjectRole, ByVal in3 As String, ByVal userState As Object)
            ' Caches the delegate once per instance.
            If (Me.removeDefaultActorsFromProjectRoleOperationCompleted Is Nothing) Then
                Me.removeDefaultActorsFromProjectRoleOperationCompleted = AddressOf Me.OnremoveDefaultActorsFromProjectRoleOperationCompleted
            End If
            ' Returns at once, and the outcome later reaches
            ' OnremoveDefaultActorsFromProjectRoleOperationCompleted.
            Me.InvokeAsync("removeDefaultActorsFromProjectRole", New Object() {in0, in1, in2, in3}, Me.removeDefaultActorsFromProjectRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveDefaultActorsFromProjectRoleOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeDefaultActorsFromProjectRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancelled flag and userState are passed on, because there is
                ' no result.
                RaiseEvent removeDefaultActorsFromProjectRoleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only call in this class whose return is an array. The reply element
        ''' getAssociatedNotificationSchemesReturn is read as an encoded array of RemoteScheme.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getAssociatedNotificationSchemes(ByVal in0 As String, ByVal in1 As RemoteProjectRole) As <System.Xml.Serialization.SoapElementAttribute("getAssociatedNotificationSchemesReturn")> RemoteScheme()
            ' Sends in0 and the role, then blocks until the reply arrives.
            Dim results() As Object = Me.Invoke("getAssociatedNotificationSchemes", New Object() {in0, in1})
            ' The array cast keeps whatever the deserializer produced, so callers may receive an
            ' empty array or Nothing and check for both before indexing.
            Return CType(results(0),RemoteScheme())
        End Function
        
        Public Overloads Sub getAssociatedNotificationSchemesAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole)
            ' Forwards with Nothing as userState.
            Me.getAssociatedNotificationSchemesAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getAssociatedNotificationSchemesAsync(ByVal in0 As String, ByVal in1 As RemoteProjectRole, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.getAssociatedNotificationSchemesOperationCompleted Is Nothing) Then
                Me.getAssociatedNotificationSchemesOperationCompleted = AddressOf Me.OngetAssociatedNotificationSchemesOperationCompleted
            End If
            ' Starts the call without blocking, and the schemes arrive later through
            ' OngetAssociatedNotificationSchemesOperationCompleted.
            Me.InvokeAsync("getAssociatedNotificationSchemes", New Object() {in0, in1}, Me.getAssociatedNotificationSchemesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAssociatedNotificationSchemesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAssociatedNotificationSchemesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slot 0 of Results holds the RemoteScheme array and goes to the operation's own
                ' args type. The args are built only when a handler is attached.
                RaiseEvent getAssociatedNotificationSchemesCompleted(Me, New getAssociatedNotificationSchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
