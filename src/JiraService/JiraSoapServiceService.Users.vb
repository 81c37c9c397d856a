' Wraps remote SOAP operations as methods of a client proxy, each offered both as a blocking call
' and as an event-based asynchronous call. A blocking method packs its arguments into an object
' array, passes it to the inherited Invoke, and casts the first returned element to the declared
' result type. An asynchronous method lazily creates a callback delegate, keeps it in a
' per-operation field, and hands it to InvokeAsync together with the caller's userState. That
' callback turns the InvokeCompletedEventArgs into a typed event-args object and raises the
' matching Completed event. The class also declares completion events for worklog, permission,
' search and administration operations.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event deleteWorklogAndRetainRemainingEstimateCompleted As deleteWorklogAndRetainRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event updateWorklogWithNewRemainingEstimateCompleted As updateWorklogWithNewRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event updateWorklogAndAutoAdjustRemainingEstimateCompleted As updateWorklogAndAutoAdjustRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event updateWorklogAndRetainRemainingEstimateCompleted As updateWorklogAndRetainRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event getWorklogsCompleted As getWorklogsCompletedEventHandler
        
        '''<remarks/>
        Public Event hasPermissionToCreateWorklogCompleted As hasPermissionToCreateWorklogCompletedEventHandler
        
        '''<remarks/>
        Public Event hasPermissionToDeleteWorklogCompleted As hasPermissionToDeleteWorklogCompletedEventHandler
        
        '''<remarks/>
        Public Event hasPermissionToUpdateWorklogCompleted As hasPermissionToUpdateWorklogCompletedEventHandler
        
        '''<remarks/>
        Public Event getNotificationSchemesCompleted As getNotificationSchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event getPermissionSchemesCompleted As getPermissionSchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event createPermissionSchemeCompleted As createPermissionSchemeCompletedEventHandler
        
        '''<remarks/>
        Public Event deletePermissionSchemeCompleted As deletePermissionSchemeCompletedEventHandler
        
        '''<remarks/>
        Public Event addPermissionToCompleted As addPermissionToCompletedEventHandler
        
        '''<remarks/>
        Public Event deletePermissionFromCompleted As deletePermissionFromCompletedEventHandler
        
        '''<remarks/>
        Public Event getAllPermissionsCompleted As getAllPermissionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssueCountForFilterCompleted As getIssueCountForFilterCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssuesFromTextSearchCompleted As getIssuesFromTextSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssuesFromTextSearchWithProjectCompleted As getIssuesFromTextSearchWithProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteUserCompleted As deleteUserCompletedEventHandler
        
        '''<remarks/>
        Public Event updateGroupCompleted As updateGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteGroupCompleted As deleteGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event refreshCustomFieldsCompleted As refreshCustomFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectsNoSchemesCompleted As getProjectsNoSchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event addVersionCompleted As addVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event getSavedFiltersCompleted As getSavedFiltersCompletedEventHandler
        
        '''<remarks/>
        Public Event addBase64EncodedAttachmentsToIssueCompleted As addBase64EncodedAttachmentsToIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event createProjectFromObjectCompleted As createProjectFromObjectCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecuritySchemesCompleted As getSecuritySchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssuesFromFilterCompleted As getIssuesFromFilterCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssuesFromFilterWithLimitCompleted As getIssuesFromFilterWithLimitCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssuesFromTextSearchWithLimitCompleted As getIssuesFromTextSearchWithLimitCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getComment(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String, <System.Xml.Serialization.SoapElementAttribute("in1")> ByVal in1 As Long) As <System.Xml.Serialization.SoapElementAttribute("getCommentReturn")> RemoteComment
            ' Invoke serializes the array items as the RPC parameters in0 and in1, in array order,
            ' as named by the SoapElement attributes. It then blocks until the response arrives,
            ' and a SOAP fault is thrown as a SoapException instead of being returned.
            Dim results() As Object = Me.Invoke("getComment", New Object() {in0, in1})
            ' The return value is element 0 of the results. CType throws InvalidCastException if
            ' the deserialized object is not a RemoteComment, and yields Nothing when the response
            ' carried no value.
            Return CType(results(0),RemoteComment)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCommentAsync(ByVal in0 As String, ByVal in1 As Long)
            ' Passing Nothing as userState means handlers cannot use UserState to tell this call
            ' apart from other getComment calls that are running at the same time.
            Me.getCommentAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCommentAsync(ByVal in0 As String, ByVal in1 As Long, ByVal userState As Object)
            ' The callback delegate is built only on first use and cached in the field, so later
            ' calls reuse the same instance instead of allocating a new one.
            If (Me.getCommentOperationCompleted Is Nothing) Then
                Me.getCommentOperationCompleted = AddressOf Me.OngetCommentOperationCompleted
            End If
            ' InvokeAsync returns at once, and the outcome arrives later through
            ' OngetCommentOperationCompleted. The array order must match the synchronous
            ' getComment, because both calls target the same RPC operation.
            Me.InvokeAsync("getComment", New Object() {in0, in1}, Me.getCommentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because InvokeAsync expects a SendOrPostCallback delegate,
        ''' whose signature takes a single Object.
        ''' </summary>
        Private Sub OngetCommentOperationCompleted(ByVal arg As Object)
            ' getCommentCompletedEvent is the hidden delegate field that VB generates for the
            ' getCommentCompleted event. When no handler is attached, the outcome is dropped
            ' silently, including any error.
            If (Not (Me.getCommentCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers an InvokeCompletedEventArgs, so this cast succeeds for
                ' callbacks started by getCommentAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged, so handlers should check
                ' Error before reading the result.
                RaiseEvent getCommentCompleted(Me, New getCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createGroup(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String, <System.Xml.Serialization.SoapElementAttribute("in1")> ByVal in1 As String, <System.Xml.Serialization.SoapElementAttribute("in2")> ByVal in2 As RemoteUser) As <System.Xml.Serialization.SoapElementAttribute("createGroupReturn")> RemoteGroup
            ' The RemoteUser in in2 is serialized as a SOAP-encoded object after the two strings.
            ' The array order is the parameter order the service sees.
            Dim results() As Object = Me.Invoke("createGroup", New Object() {in0, in1, in2})
            ' The same cast rule as the other blocking calls applies: a RemoteGroup or Nothing
            ' comes back, and any other type throws.
            Return CType(results(0),RemoteGroup)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createGroupAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteUser)
            ' Delegates to the four-argument overload with a Nothing userState.
            Me.createGroupAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createGroupAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteUser, ByVal userState As Object)
            ' This field is separate from the other operations' fields, so each operation caches
            ' its own callback delegate.
            If (Me.createGroupOperationCompleted Is Nothing) Then
                Me.createGroupOperationCompleted = AddressOf Me.OncreateGroupOperationCompleted
            End If
            ' The request carries the same three values in the same order as createGroup, and
            ' completion is routed to OncreateGroupOperationCompleted.
            Me.InvokeAsync("createGroup", New Object() {in0, in1, in2}, Me.createGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateGroupOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when nothing is subscribed to createGroupCompleted.
            If (Not (Me.createGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises createGroupCompleted with the sender set to this proxy, so one handler
                ' can serve several proxy instances.
                RaiseEvent createGroupCompleted(Me, New createGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getServerInfo(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getServerInfoReturn")> RemoteServerInfo
            ' Only one argument is sent, as in0. The reply is deserialized into RemoteServerInfo
            ' through the type mapping that the service attributes declare.
            Dim results() As Object = Me.Invoke("getServerInfo", New Object() {in0})
            ' Casts element 0 of the results. A mismatched type raises InvalidCastException here,
            ' after the network call has already finished.
            Return CType(results(0),RemoteServerInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getServerInfoAsync(ByVal in0 As String)
            Me.getServerInfoAsync(in0, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getServerInfoAsync(ByVal in0 As String, ByVal userState As Object)
            ' Same lazy caching as the other operations: the first getServerInfoAsync call creates
            ' the delegate, and later calls reuse it.
            If (Me.getServerInfoOperationCompleted Is Nothing) Then
                Me.getServerInfoOperationCompleted = AddressOf Me.OngetServerInfoOperationCompleted
            End If
            ' A one-element array is sent, matching the single in0 parameter of the synchronous
            ' call.
            Me.InvokeAsync("getServerInfo", New Object() {in0}, Me.getServerInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OngetServerInfoOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completed result is discarded, so failures of
            ' getServerInfoAsync go unnoticed.
            If (Not (Me.getServerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on, and getServerInfoCompletedEventArgs decides
                ' how to expose the value.
                RaiseEvent getServerInfoCompleted(Me, New getServerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getGroup(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String, <System.Xml.Serialization.SoapElementAttribute("in1")> ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getGroupReturn")> RemoteGroup
            ' Both strings go out as in0 and in1, and the reply is read as a RemoteGroup.
            Dim results() As Object = Me.Invoke("getGroup", New Object() {in0, in1})
            ' Nothing is returned when the response holds no group object.
            Return CType(results(0),RemoteGroup)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getGroupAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getGroupAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getGroupAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Creates the callback delegate on the first asynchronous getGroup call only.
            If (Me.getGroupOperationCompleted Is Nothing) Then
                Me.getGroupOperationCompleted = AddressOf Me.OngetGroupOperationCompleted
            End If
            ' The userState passed here comes back unchanged in the event args, which lets a
            ' handler match the response to its request.
            Me.InvokeAsync("getGroup", New Object() {in0, in1}, Me.getGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OngetGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.getGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the protocol's completion data in the getGroup-specific args type before
                ' raising the event.
                RaiseEvent getGroupCompleted(Me, New getGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function login(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String, <System.Xml.Serialization.SoapElementAttribute("in1")> ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("loginReturn")> String
            ' login also sends two strings, but its result is a plain String, not a remote object.
            Dim results() As Object = Me.Invoke("login", New Object() {in0, in1})
            ' A Nothing result stays Nothing. Any non-string value throws InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub loginAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards to the overload that takes a userState, passing Nothing.
            Me.loginAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub loginAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Caches the callback delegate in loginOperationCompleted the first time an
            ' asynchronous login starts.
            If (Me.loginOperationCompleted Is Nothing) Then
                Me.loginOperationCompleted = AddressOf Me.OnloginOperationCompleted
            End If
            ' The argument order must match login so the service reads in0 and in1 the same way in
            ' both paths.
            Me.InvokeAsync("login", New Object() {in0, in1}, Me.loginOperationCompleted, userState)
        End Sub
        
        Private Sub OnloginOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when no loginCompleted handler is attached.
            If (Not (Me.loginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the forwarded Error and Cancelled flags, and should read the
                ' String result only when both show success.
                RaiseEvent loginCompleted(Me, New loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getUser(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As String, <System.Xml.Serialization.SoapElementAttribute("in1")> ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getUserReturn")> RemoteUser
            ' Sends in0 and in1 and blocks for a RemoteUser reply. Transport failures surface as
            ' exceptions from Invoke.
            Dim results() As Object = Me.Invoke("getUser", New Object() {in0, in1})
            ' Element 0 is cast to RemoteUser, and a mismatched type throws.
            Return CType(results(0),RemoteUser)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal in0 As String, ByVal in1 As String)
            ' The two-argument form gives up the userState correlation that the three-argument
            ' form offers.
            Me.getUserAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' The delegate is created once and then reused for every later getUserAsync call.
            If (Me.getUserOperationCompleted Is Nothing) Then
                Me.getUserOperationCompleted = AddressOf Me.OngetUserOperationCompleted
            End If
            ' Queues the request and returns immediately, and OngetUserOperationCompleted receives
            ' the outcome.
            Me.InvokeAsync("getUser", New Object() {in0, in1}, Me.getUserOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserOperationCompleted(ByVal arg As Object)
            ' getUserCompletedEvent is the generated backing field of getUserCompleted, and it is
            ' Nothing when no handler is attached.
            If (Not (Me.getUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getUserCompleted with the completion data copied from the protocol's
                ' args.
                RaiseEvent getUserCompleted(Me, New getUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
