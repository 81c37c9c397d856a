' Provides client proxy operations for a remote SOAP service: adding, updating and deleting
' worklogs, listing them, checking worklog permissions, and querying notification and permission
' schemes. Each synchronous method packs its arguments, in declared order, into an object array
' and passes it with the operation name to the inherited Invoke. Where the operation returns a
' value, the method casts element 0 of the reply. Each async overload without userState forwards
' Nothing to the overload that takes it. That overload caches a callback delegate in a
' per-operation field and hands it to InvokeAsync. On completion, a private
' On...OperationCompleted handler turns the library's completion arguments into the operation's
' own event arguments and raises its Completed event when a handler is attached.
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
        
        ''' <summary>
        ''' Runs as the InvokeAsync callback once the add-with-auto-adjust call ends, on the
        ''' synchronization context captured when that call started, so UI handlers can touch
        ''' controls directly.
        ''' </summary>
        Private Sub OnaddWorklogAndAutoAdjustRemainingEstimateOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached, so this
            ' test skips the cast and the allocation of event arguments in that case.
            If (Not (Me.addWorklogAndAutoAdjustRemainingEstimateCompletedEvent) Is Nothing) Then
                ' The base class delivers its completion data through this Object parameter, so
                ' the narrowing cast is required before Results, Error, Cancelled or UserState can
                ' be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values pass through unchanged: Results holds the deserialized reply
                ' array, Error holds any fault or transport exception, and Cancelled reports
                ' whether the call was stopped, so handlers must check Error before reading the
                ' result.
                RaiseEvent addWorklogAndAutoAdjustRemainingEstimateCompleted(Me, New addWorklogAndAutoAdjustRemainingEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function addWorklogAndRetainRemainingEstimate(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog) As <System.Xml.Serialization.SoapElementAttribute("addWorklogAndRetainRemainingEstimateReturn")> RemoteWorklog
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the function name exactly. The array is serialized positionally against in0,
            ' in1 and in2, and in RPC style those parameter names become the request element
            ' names, so renaming or reordering them changes the message sent. A service fault is
            ' thrown here as a SoapException rather than returned.
            Dim results() As Object = Me.Invoke("addWorklogAndRetainRemainingEstimate", New Object() {in0, in1, in2})
            ' Element 0 of the reply array is the return value named by the SoapElement attribute.
            ' A nil return element arrives as Nothing, so callers must allow for an absent
            ' worklog.
            Return CType(results(0),RemoteWorklog)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog)
            ' Passing Nothing as userState means handlers cannot tell apart several of these calls
            ' running at once by their UserState.
            Me.addWorklogAndRetainRemainingEstimateAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog, ByVal userState As Object)
            ' The callback delegate is created on first use and stored in the field, so later
            ' async calls reuse the same delegate instead of allocating a new one each time.
            If (Me.addWorklogAndRetainRemainingEstimateOperationCompleted Is Nothing) Then
                Me.addWorklogAndRetainRemainingEstimateOperationCompleted = AddressOf Me.OnaddWorklogAndRetainRemainingEstimateOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply or the failure arrives later through the
            ' cached callback, so exceptions are not thrown here but reported through the
            ' Completed event's Error.
            Me.InvokeAsync("addWorklogAndRetainRemainingEstimate", New Object() {in0, in1, in2}, Me.addWorklogAndRetainRemainingEstimateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the handler pattern above, but passes Results into the add-with-retain event
        ''' arguments so the returned worklog travels with the completion notice.
        ''' </summary>
        Private Sub OnaddWorklogAndRetainRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.addWorklogAndRetainRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addWorklogAndRetainRemainingEstimateCompleted(Me, New addWorklogAndRetainRemainingEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteWorklogWithNewRemainingEstimate(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' The reply array is ignored because this operation declares no return value.
            ' Returning without an exception is the only sign that the delete was accepted.
            Me.Invoke("deleteWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            Me.deleteWorklogWithNewRemainingEstimateAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal userState As Object)
            ' The stored delegate is per operation, so each operation's callback routes only to
            ' its own completion handler and event.
            If (Me.deleteWorklogWithNewRemainingEstimateOperationCompleted Is Nothing) Then
                Me.deleteWorklogWithNewRemainingEstimateOperationCompleted = AddressOf Me.OndeleteWorklogWithNewRemainingEstimateOperationCompleted
            End If
            Me.InvokeAsync("deleteWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2}, Me.deleteWorklogWithNewRemainingEstimateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the delete-with-new-estimate call. The call produced no value, so
        ''' there is nothing to extract beyond status.
        ''' </summary>
        Private Sub OndeleteWorklogWithNewRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteWorklogWithNewRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is dropped and the plain AsyncCompletedEventArgs is used,
                ' because a void operation has no result to expose. Only error, cancellation and
                ' user state reach handlers.
                RaiseEvent deleteWorklogWithNewRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteWorklogAndAutoAdjustRemainingEstimate(ByVal in0 As String, ByVal in1 As String)
            ' This operation takes two parameters, so the array has two elements. Its length and
            ' order must match the method's declared parameters that the SOAP metadata describes.
            Me.Invoke("deleteWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with Nothing as userState. Use the three-argument overload when handlers
            ' need to match completions to specific requests.
            Me.deleteWorklogAndAutoAdjustRemainingEstimateAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.deleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted Is Nothing) Then
                Me.deleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted = AddressOf Me.OndeleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted
            End If
            ' The same two-element array used by the synchronous version is passed, and the cached
            ' callback is passed as the completion route.
            Me.InvokeAsync("deleteWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1}, Me.deleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteWorklogAndAutoAdjustRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The auto-adjust delete has no return value, so its completion event carries only
                ' status fields, like the other void operations here.
                RaiseEvent deleteWorklogAndAutoAdjustRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteWorklogAndRetainRemainingEstimate(ByVal in0 As String, ByVal in1 As String)
            ' This operation is otherwise identical on the wire to the auto-adjust delete. Only
            ' the operation name string differs, so mixing up the two strings would silently
            ' change the server-side behavior invoked.
            Me.Invoke("deleteWorklogAndRetainRemainingEstimate", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String)
            Me.deleteWorklogAndRetainRemainingEstimateAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.deleteWorklogAndRetainRemainingEstimateOperationCompleted Is Nothing) Then
                Me.deleteWorklogAndRetainRemainingEstimateOperationCompleted = AddressOf Me.OndeleteWorklogAndRetainRemainingEstimateOperationCompleted
            End If
            ' The userState given by the caller is handed back unchanged in the completion event's
            ' UserState, so it can be any object the caller needs for correlation.
            Me.InvokeAsync("deleteWorklogAndRetainRemainingEstimate", New Object() {in0, in1}, Me.deleteWorklogAndRetainRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteWorklogAndRetainRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteWorklogAndRetainRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event raised is the retain-estimate delete's own event, so handlers attached
                ' to the auto-adjust delete never see this completion.
                RaiseEvent deleteWorklogAndRetainRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub updateWorklogWithNewRemainingEstimate(ByVal in0 As String, ByVal in1 As RemoteWorklog, ByVal in2 As String)
            ' A RemoteWorklog sits at position 1, between two strings, and is serialized as a
            ' SOAP-encoded structure. Swapping in1 and in2 would send values of the wrong types
            ' for the declared parts.
            Me.Invoke("updateWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog, ByVal in2 As String)
            Me.updateWorklogWithNewRemainingEstimateAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog, ByVal in2 As String, ByVal userState As Object)
            ' The lazy check runs on every async call, but assignment happens only the first time,
            ' while the field is still Nothing.
            If (Me.updateWorklogWithNewRemainingEstimateOperationCompleted Is Nothing) Then
                Me.updateWorklogWithNewRemainingEstimateOperationCompleted = AddressOf Me.OnupdateWorklogWithNewRemainingEstimateOperationCompleted
            End If
            Me.InvokeAsync("updateWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2}, Me.updateWorklogWithNewRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateWorklogWithNewRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateWorklogWithNewRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update variants also return nothing, so Results from the library is not
                ' forwarded.
                RaiseEvent updateWorklogWithNewRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub updateWorklogAndAutoAdjustRemainingEstimate(ByVal in0 As String, ByVal in1 As RemoteWorklog)
            ' Takes only the session argument and the worklog. No estimate string is sent, unlike
            ' the new-estimate variant.
            Me.Invoke("updateWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog)
            Me.updateWorklogAndAutoAdjustRemainingEstimateAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog, ByVal userState As Object)
            If (Me.updateWorklogAndAutoAdjustRemainingEstimateOperationCompleted Is Nothing) Then
                Me.updateWorklogAndAutoAdjustRemainingEstimateOperationCompleted = AddressOf Me.OnupdateWorklogAndAutoAdjustRemainingEstimateOperationCompleted
            End If
            ' The argument array is rebuilt for each call, so later changes to the caller's
            ' variables cannot alter a request already queued.
            Me.InvokeAsync("updateWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1}, Me.updateWorklogAndAutoAdjustRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateWorklogAndAutoAdjustRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateWorklogAndAutoAdjustRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateWorklogAndAutoAdjustRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub updateWorklogAndRetainRemainingEstimate(ByVal in0 As String, ByVal in1 As RemoteWorklog)
            ' The update-with-retain operation carries the same two arguments as the auto-adjust
            ' update. Only the name string selects which server operation runs.
            Me.Invoke("updateWorklogAndRetainRemainingEstimate", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog)
            Me.updateWorklogAndRetainRemainingEstimateAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updateWorklogAndRetainRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As RemoteWorklog, ByVal userState As Object)
            If (Me.updateWorklogAndRetainRemainingEstimateOperationCompleted Is Nothing) Then
                Me.updateWorklogAndRetainRemainingEstimateOperationCompleted = AddressOf Me.OnupdateWorklogAndRetainRemainingEstimateOperationCompleted
            End If
            ' If the caller later changes the RemoteWorklog passed here, the change may still be
            ' sent if serialization has not yet happened, so avoid mutating it until completion.
            Me.InvokeAsync("updateWorklogAndRetainRemainingEstimate", New Object() {in0, in1}, Me.updateWorklogAndRetainRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateWorklogAndRetainRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateWorklogAndRetainRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateWorklogAndRetainRemainingEstimateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getWorklogs(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getWorklogsReturn")> RemoteWorklog()
            ' Invoke decodes the response using the return type declared on this function, which
            ' is an array of RemoteWorklog. Changing that declaration changes how the reply is
            ' deserialized.
            Dim results() As Object = Me.Invoke("getWorklogs", New Object() {in0, in1})
            ' An empty list in the reply yields a zero-length array, but a nil reply yields
            ' Nothing, so callers should check for Nothing before iterating.
            Return CType(results(0),RemoteWorklog())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getWorklogsAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getWorklogsAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getWorklogsAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getWorklogsOperationCompleted Is Nothing) Then
                Me.getWorklogsOperationCompleted = AddressOf Me.OngetWorklogsOperationCompleted
            End If
            ' Same two-argument shape as the synchronous getWorklogs. The list comes back inside
            ' the event arguments rather than from this Sub.
            Me.InvokeAsync("getWorklogs", New Object() {in0, in1}, Me.getWorklogsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWorklogsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWorklogsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed into getWorklogsCompletedEventArgs so handlers can reach the
                ' worklog array. Its element 0 corresponds to the value the synchronous version
                ' returns.
                RaiseEvent getWorklogsCompleted(Me, New getWorklogsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function hasPermissionToCreateWorklog(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("hasPermissionToCreateWorklogReturn")> Boolean
            ' The permission checks share one shape: two string arguments in, one Boolean out.
            Dim results() As Object = Me.Invoke("hasPermissionToCreateWorklog", New Object() {in0, in1})
            ' CType of Nothing to Boolean gives False in Visual Basic. For example, a reply whose
            ' return element is nil reads as "no permission" instead of raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToCreateWorklogAsync(ByVal in0 As String, ByVal in1 As String)
            Me.hasPermissionToCreateWorklogAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToCreateWorklogAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.hasPermissionToCreateWorklogOperationCompleted Is Nothing) Then
                Me.hasPermissionToCreateWorklogOperationCompleted = AddressOf Me.OnhasPermissionToCreateWorklogOperationCompleted
            End If
            ' The Boolean answer arrives only through hasPermissionToCreateWorklogCompleted. This
            ' Sub returns before the server has replied.
            Me.InvokeAsync("hasPermissionToCreateWorklog", New Object() {in0, in1}, Me.hasPermissionToCreateWorklogOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasPermissionToCreateWorklogOperationCompleted(ByVal arg As Object)
            If (Not (Me.hasPermissionToCreateWorklogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive Results, so handlers get the Boolean rather
                ' than the raw object array.
                RaiseEvent hasPermissionToCreateWorklogCompleted(Me, New hasPermissionToCreateWorklogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function hasPermissionToDeleteWorklog(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("hasPermissionToDeleteWorklogReturn")> Boolean
            Dim results() As Object = Me.Invoke("hasPermissionToDeleteWorklog", New Object() {in0, in1})
            ' Like the create check, a nil return element reads as False rather than failing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToDeleteWorklogAsync(ByVal in0 As String, ByVal in1 As String)
            Me.hasPermissionToDeleteWorklogAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToDeleteWorklogAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.hasPermissionToDeleteWorklogOperationCompleted Is Nothing) Then
                Me.hasPermissionToDeleteWorklogOperationCompleted = AddressOf Me.OnhasPermissionToDeleteWorklogOperationCompleted
            End If
            ' Calls to the create, delete and update permission checks each use their own cached
            ' delegate and event, so their completions never cross.
            Me.InvokeAsync("hasPermissionToDeleteWorklog", New Object() {in0, in1}, Me.hasPermissionToDeleteWorklogOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasPermissionToDeleteWorklogOperationCompleted(ByVal arg As Object)
            If (Not (Me.hasPermissionToDeleteWorklogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent hasPermissionToDeleteWorklogCompleted(Me, New hasPermissionToDeleteWorklogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function hasPermissionToUpdateWorklog(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("hasPermissionToUpdateWorklogReturn")> Boolean
            Dim results() As Object = Me.Invoke("hasPermissionToUpdateWorklog", New Object() {in0, in1})
            ' The cast is the same as in the other checks, so the same False-on-nil behavior holds
            ' for update permission.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToUpdateWorklogAsync(ByVal in0 As String, ByVal in1 As String)
            Me.hasPermissionToUpdateWorklogAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToUpdateWorklogAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.hasPermissionToUpdateWorklogOperationCompleted Is Nothing) Then
                Me.hasPermissionToUpdateWorklogOperationCompleted = AddressOf Me.OnhasPermissionToUpdateWorklogOperationCompleted
            End If
            Me.InvokeAsync("hasPermissionToUpdateWorklog", New Object() {in0, in1}, Me.hasPermissionToUpdateWorklogOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasPermissionToUpdateWorklogOperationCompleted(ByVal arg As Object)
            If (Not (Me.hasPermissionToUpdateWorklogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Without one, the Boolean result of the
                ' update check is discarded.
                RaiseEvent hasPermissionToUpdateWorklogCompleted(Me, New hasPermissionToUpdateWorklogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getNotificationSchemes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationSchemesReturn")> RemoteScheme()
            ' Only one argument is sent, so the array has a single element. A two-element array
            ' would not match the declared parameter list.
            Dim results() As Object = Me.Invoke("getNotificationSchemes", New Object() {in0})
            ' A nil reply gives Nothing and an empty one gives a zero-length array, as with the
            ' worklog list.
            Return CType(results(0),RemoteScheme())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNotificationSchemesAsync(ByVal in0 As String)
            Me.getNotificationSchemesAsync(in0, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNotificationSchemesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getNotificationSchemesOperationCompleted Is Nothing) Then
                Me.getNotificationSchemesOperationCompleted = AddressOf Me.OngetNotificationSchemesOperationCompleted
            End If
            ' The single-argument array mirrors the synchronous call. The scheme array is
            ' delivered later in getNotificationSchemesCompletedEventArgs.
            Me.InvokeAsync("getNotificationSchemes", New Object() {in0}, Me.getNotificationSchemesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationSchemesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationSchemesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationSchemesCompleted(Me, New getNotificationSchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getPermissionSchemes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getPermissionSchemesReturn")> RemotePermissionScheme()
            Dim results() As Object = Me.Invoke("getPermissionSchemes", New Object() {in0})
            ' The cast targets RemotePermissionScheme rather than RemoteScheme, matching the
            ' return type declared on this function that Invoke uses to decode the reply.
            Return CType(results(0),RemotePermissionScheme())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPermissionSchemesAsync(ByVal in0 As String)
            Me.getPermissionSchemesAsync(in0, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPermissionSchemesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getPermissionSchemesOperationCompleted Is Nothing) Then
                Me.getPermissionSchemesOperationCompleted = AddressOf Me.OngetPermissionSchemesOperationCompleted
            End If
            ' Follows the same lazy-callback pattern. The caller's userState comes back unchanged
            ' in the completion event.
            Me.InvokeAsync("getPermissionSchemes", New Object() {in0}, Me.getPermissionSchemesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPermissionSchemesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPermissionSchemesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is wrapped in getPermissionSchemesCompletedEventArgs so handlers receive
                ' the permission scheme array.
                RaiseEvent getPermissionSchemesCompleted(Me, New getPermissionSchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createPermissionScheme(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.Xml.Serialization.SoapElementAttribute("createPermissionSchemeReturn")> RemotePermissionScheme
            ' Three string arguments are sent in declared order. The created scheme comes back as
            ' the single return element named createPermissionSchemeReturn.
            Dim results() As Object = Me.Invoke("createPermissionScheme", New Object() {in0, in1, in2})
            ' Element 0 is cast to a single RemotePermissionScheme. A nil return element gives
            ' Nothing rather than an exception.
            Return CType(results(0),RemotePermissionScheme)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createPermissionSchemeAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' Forwards to the overload that takes userState, passing Nothing so completion
            ' handlers receive no caller token.
            Me.createPermissionSchemeAsync(in0, in1, in2, Nothing)
        End Sub
        
    End Class
    
End Namespace
