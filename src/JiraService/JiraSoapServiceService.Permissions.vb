' Wraps remote SOAP operations as methods on a SoapHttpClientProtocol proxy. The operations cover
' permission schemes and permissions, filters and text search, users and groups, custom fields,
' projects, versions and issue attachments. Most operations come in three forms: a blocking method
' that calls Invoke and casts the first result, a short Async overload that forwards Nothing as
' userState, and a long Async overload that starts InvokeAsync. For each operation, the long
' overload builds its completion delegate once, keeps it in a field, and passes it to InvokeAsync;
' the matching On...Completed handler then turns the base class's InvokeCompletedEventArgs into
' that operation's Completed event. Operations with a return value hand Results to a typed
' event-args class, while void operations raise plain AsyncCompletedEventArgs.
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
        ''' Returns at once without waiting for the server; the outcome arrives later through
        ''' createPermissionSchemeCompleted. in0, in1 and in2 are sent in that order to match the
        ''' remote operation's positional parameters. userState comes back unchanged in the event
        ''' args so a caller can match replies to requests. The base protocol tracks calls in
        ''' progress by this object, so two calls running at the same time need different userState
        ''' values.
        ''' </summary>
        Public Overloads Sub createPermissionSchemeAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal userState As Object)
            ' The completion delegate is created on first use and cached in the field, so later
            ' calls reuse the same delegate instead of allocating a new one.
            If (Me.createPermissionSchemeOperationCompleted Is Nothing) Then
                Me.createPermissionSchemeOperationCompleted = AddressOf Me.OncreatePermissionSchemeOperationCompleted
            End If
            ' InvokeAsync serializes the argument array, sends the request, and later calls the
            ' cached delegate with the outcome.
            Me.InvokeAsync("createPermissionScheme", New Object() {in0, in1, in2}, Me.createPermissionSchemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for createPermissionScheme; it only forwards the outcome and does no
        ''' work of its own.
        ''' </summary>
        Private Sub OncreatePermissionSchemeOperationCompleted(ByVal arg As Object)
            ' createPermissionSchemeCompletedEvent is the backing field Visual Basic generates for
            ' the createPermissionSchemeCompleted event; it stays Nothing until a handler is
            ' attached, and if it is Nothing the outcome, including any error, is ignored.
            If (Not (Me.createPermissionSchemeCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object, so the cast recovers Results, Error,
                ' Cancelled and UserState from the base class's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed along so the typed args can expose the returned value;
                ' subscribers check Error and Cancelled before relying on it.
                RaiseEvent createPermissionSchemeCompleted(Me, New createPermissionSchemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style SOAP with an empty action string; request elements are written under
        ''' RequestNamespace, and response elements are read under the different ResponseNamespace,
        ''' so editing either changes what is sent or expected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Sub deletePermissionScheme(ByVal in0 As String, ByVal in1 As String)
            ' deletePermissionScheme has no return value, so the results array from Invoke is
            ' discarded; a SOAP fault from the server comes back as an exception thrown from this
            ' call.
            Me.Invoke("deletePermissionScheme", New Object() {in0, in1})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see Nothing in UserState and cannot tell
        ''' overlapping calls made this way apart.
        ''' </summary>
        Public Overloads Sub deletePermissionSchemeAsync(ByVal in0 As String, ByVal in1 As String)
            Me.deletePermissionSchemeAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub deletePermissionSchemeAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Same one-time delegate caching as the other operations, keyed to this operation's
            ' own field so completions do not cross between operations.
            If (Me.deletePermissionSchemeOperationCompleted Is Nothing) Then
                Me.deletePermissionSchemeOperationCompleted = AddressOf Me.OndeletePermissionSchemeOperationCompleted
            End If
            Me.InvokeAsync("deletePermissionScheme", New Object() {in0, in1}, Me.deletePermissionSchemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the void deletePermissionScheme call; it skips the event when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OndeletePermissionSchemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.deletePermissionSchemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results is passed because the operation returns nothing;
                ' AsyncCompletedEventArgs carries only Error, Cancelled and UserState.
                RaiseEvent deletePermissionSchemeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SoapElementAttribute on the return type names the reply element addPermissionToReturn,
        ''' which tells the serializer where to find the returned value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function addPermissionTo(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity) As <System.Xml.Serialization.SoapElementAttribute("addPermissionToReturn")> RemotePermissionScheme
            ' The four arguments are sent in order; in1, in2 and in3 are complex objects
            ' serialized with SOAP encoding under the request namespace.
            Dim results() As Object = Me.Invoke("addPermissionTo", New Object() {in0, in1, in2, in3})
            ' results(0) holds the deserialized return element; CType succeeds when it is a
            ' RemotePermissionScheme or Nothing and throws InvalidCastException otherwise.
            Return CType(results(0),RemotePermissionScheme)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the overload that takes userState.
        ''' </summary>
        Public Overloads Sub addPermissionToAsync(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity)
            Me.addPermissionToAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts addPermissionTo without blocking; the returned scheme is delivered through
        ''' addPermissionToCompleted instead of a return value.
        ''' </summary>
        Public Overloads Sub addPermissionToAsync(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity, ByVal userState As Object)
            ' Builds the completion delegate only once per proxy instance.
            If (Me.addPermissionToOperationCompleted Is Nothing) Then
                Me.addPermissionToOperationCompleted = AddressOf Me.OnaddPermissionToOperationCompleted
            End If
            ' The argument array must keep the same order as the blocking addPermissionTo, because
            ' the call is matched by position.
            Me.InvokeAsync("addPermissionTo", New Object() {in0, in1, in2, in3}, Me.addPermissionToOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddPermissionToOperationCompleted(ByVal arg As Object)
            ' Nothing in addPermissionToCompletedEvent means no handler is attached, and the reply
            ' is dropped.
            If (Not (Me.addPermissionToCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed addPermissionToCompletedEventArgs receives Results so subscribers can
                ' read the scheme when Error is Nothing and Cancelled is False.
                RaiseEvent addPermissionToCompleted(Me, New addPermissionToCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same RPC binding and namespaces as the other operations; the reply element is named
        ''' deletePermissionFromReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function deletePermissionFrom(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity) As <System.Xml.Serialization.SoapElementAttribute("deletePermissionFromReturn")> RemotePermissionScheme
            ' Takes the same four argument types as addPermissionTo, sent in the same order.
            Dim results() As Object = Me.Invoke("deletePermissionFrom", New Object() {in0, in1, in2, in3})
            ' Casts the first result to RemotePermissionScheme; a reply element of another type
            ' raises InvalidCastException here.
            Return CType(results(0),RemotePermissionScheme)
        End Function
        
        Public Overloads Sub deletePermissionFromAsync(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity)
            Me.deletePermissionFromAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous deletePermissionFrom; userState is returned untouched in the completion
        ''' args.
        ''' </summary>
        Public Overloads Sub deletePermissionFromAsync(ByVal in0 As String, ByVal in1 As RemotePermissionScheme, ByVal in2 As RemotePermission, ByVal in3 As RemoteEntity, ByVal userState As Object)
            ' The delegate is cached in the operation's own field on the first call.
            If (Me.deletePermissionFromOperationCompleted Is Nothing) Then
                Me.deletePermissionFromOperationCompleted = AddressOf Me.OndeletePermissionFromOperationCompleted
            End If
            Me.InvokeAsync("deletePermissionFrom", New Object() {in0, in1, in2, in3}, Me.deletePermissionFromOperationCompleted, userState)
        End Sub
        
        Private Sub OndeletePermissionFromOperationCompleted(ByVal arg As Object)
            If (Not (Me.deletePermissionFromCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results in deletePermissionFromCompletedEventArgs so the returned scheme
                ' reaches the subscriber.
                RaiseEvent deletePermissionFromCompleted(Me, New deletePermissionFromCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getAllPermissions(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getAllPermissionsReturn")> RemotePermission()
            ' A single argument is sent, wrapped in a one-element array as Invoke expects.
            Dim results() As Object = Me.Invoke("getAllPermissions", New Object() {in0})
            ' Array result: when results(0) is Nothing, CType passes Nothing through, so callers
            ' may receive Nothing as well as an empty array.
            Return CType(results(0),RemotePermission())
        End Function
        
        Public Overloads Sub getAllPermissionsAsync(ByVal in0 As String)
            Me.getAllPermissionsAsync(in0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous getAllPermissions; the array arrives through getAllPermissionsCompleted.
        ''' </summary>
        Public Overloads Sub getAllPermissionsAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getAllPermissionsOperationCompleted Is Nothing) Then
                Me.getAllPermissionsOperationCompleted = AddressOf Me.OngetAllPermissionsOperationCompleted
            End If
            Me.InvokeAsync("getAllPermissions", New Object() {in0}, Me.getAllPermissionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAllPermissionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAllPermissionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' getAllPermissionsCompletedEventArgs receives Results, which holds the permission
                ' array when the call succeeds.
                RaiseEvent getAllPermissionsCompleted(Me, New getAllPermissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getIssueCountForFilter(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssueCountForFilterReturn")> Long
            ' Two strings are sent in order, and the reply element is
            ' getIssueCountForFilterReturn.
            Dim results() As Object = Me.Invoke("getIssueCountForFilter", New Object() {in0, in1})
            ' CType from Object to Long follows Visual Basic conversion rules: a boxed 42 comes
            ' back as 42, and a Nothing result becomes 0 rather than an error.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub getIssueCountForFilterAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getIssueCountForFilterAsync(in0, in1, Nothing)
        End Sub
        
        Public Overloads Sub getIssueCountForFilterAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Caches the completion delegate the first time this overload runs.
            If (Me.getIssueCountForFilterOperationCompleted Is Nothing) Then
                Me.getIssueCountForFilterOperationCompleted = AddressOf Me.OngetIssueCountForFilterOperationCompleted
            End If
            Me.InvokeAsync("getIssueCountForFilter", New Object() {in0, in1}, Me.getIssueCountForFilterOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssueCountForFilterOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssueCountForFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count stays boxed inside Results until the typed args class reads it.
                RaiseEvent getIssueCountForFilterCompleted(Me, New getIssueCountForFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getIssuesFromTextSearch(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssuesFromTextSearchReturn")> RemoteIssue()
            ' Both strings are sent in order; the reply is an array of RemoteIssue.
            Dim results() As Object = Me.Invoke("getIssuesFromTextSearch", New Object() {in0, in1})
            ' A Nothing reply passes through CType as Nothing, so callers must handle it before
            ' iterating.
            Return CType(results(0),RemoteIssue())
        End Function
        
        Public Overloads Sub getIssuesFromTextSearchAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getIssuesFromTextSearchAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of getIssuesFromTextSearch; pass a distinct userState when several
        ''' searches run at once.
        ''' </summary>
        Public Overloads Sub getIssuesFromTextSearchAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getIssuesFromTextSearchOperationCompleted Is Nothing) Then
                Me.getIssuesFromTextSearchOperationCompleted = AddressOf Me.OngetIssuesFromTextSearchOperationCompleted
            End If
            Me.InvokeAsync("getIssuesFromTextSearch", New Object() {in0, in1}, Me.getIssuesFromTextSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssuesFromTextSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssuesFromTextSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The issue array is delivered inside getIssuesFromTextSearchCompletedEventArgs
                ' through Results.
                RaiseEvent getIssuesFromTextSearchCompleted(Me, New getIssuesFromTextSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getIssuesFromTextSearchWithProject(ByVal in0 As String, ByVal in1() As String, ByVal in2 As String, ByVal in3 As Integer) As <System.Xml.Serialization.SoapElementAttribute("getIssuesFromTextSearchWithProjectReturn")> RemoteIssue()
            ' in1 is a String array and in3 an Integer; the array is serialized as a SOAP-encoded
            ' array, and all four values keep their positional order.
            Dim results() As Object = Me.Invoke("getIssuesFromTextSearchWithProject", New Object() {in0, in1, in2, in3})
            ' Returns the deserialized issue array, or Nothing when the reply carries none.
            Return CType(results(0),RemoteIssue())
        End Function
        
        Public Overloads Sub getIssuesFromTextSearchWithProjectAsync(ByVal in0 As String, ByVal in1() As String, ByVal in2 As String, ByVal in3 As Integer)
            Me.getIssuesFromTextSearchWithProjectAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking getIssuesFromTextSearchWithProject; its arguments are the same as the
        ''' blocking method's, plus userState.
        ''' </summary>
        Public Overloads Sub getIssuesFromTextSearchWithProjectAsync(ByVal in0 As String, ByVal in1() As String, ByVal in2 As String, ByVal in3 As Integer, ByVal userState As Object)
            If (Me.getIssuesFromTextSearchWithProjectOperationCompleted Is Nothing) Then
                Me.getIssuesFromTextSearchWithProjectOperationCompleted = AddressOf Me.OngetIssuesFromTextSearchWithProjectOperationCompleted
            End If
            Me.InvokeAsync("getIssuesFromTextSearchWithProject", New Object() {in0, in1, in2, in3}, Me.getIssuesFromTextSearchWithProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssuesFromTextSearchWithProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssuesFromTextSearchWithProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the issue array to the subscriber through the typed args.
                RaiseEvent getIssuesFromTextSearchWithProjectCompleted(Me, New getIssuesFromTextSearchWithProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Sub deleteUser(ByVal in0 As String, ByVal in1 As String)
            ' deleteUser has no return value, so only a thrown exception shows that the call
            ' failed.
            Me.Invoke("deleteUser", New Object() {in0, in1})
        End Sub
        
        Public Overloads Sub deleteUserAsync(ByVal in0 As String, ByVal in1 As String)
            Me.deleteUserAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking deleteUser; completion raises deleteUserCompleted with no result value.
        ''' </summary>
        Public Overloads Sub deleteUserAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.deleteUserOperationCompleted Is Nothing) Then
                Me.deleteUserOperationCompleted = AddressOf Me.OndeleteUserOperationCompleted
            End If
            Me.InvokeAsync("deleteUser", New Object() {in0, in1}, Me.deleteUserOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because a void operation has no Results to
                ' pass on.
                RaiseEvent deleteUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function updateGroup(ByVal in0 As String, ByVal in1 As RemoteGroup) As <System.Xml.Serialization.SoapElementAttribute("updateGroupReturn")> RemoteGroup
            ' in1 is a RemoteGroup serialized as a complex SOAP-encoded parameter.
            Dim results() As Object = Me.Invoke("updateGroup", New Object() {in0, in1})
            ' Returns the RemoteGroup from the reply element updateGroupReturn.
            Return CType(results(0),RemoteGroup)
        End Function
        
        Public Overloads Sub updateGroupAsync(ByVal in0 As String, ByVal in1 As RemoteGroup)
            Me.updateGroupAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous updateGroup; the group from the reply reaches subscribers through
        ''' updateGroupCompleted.
        ''' </summary>
        Public Overloads Sub updateGroupAsync(ByVal in0 As String, ByVal in1 As RemoteGroup, ByVal userState As Object)
            If (Me.updateGroupOperationCompleted Is Nothing) Then
                Me.updateGroupOperationCompleted = AddressOf Me.OnupdateGroupOperationCompleted
            End If
            Me.InvokeAsync("updateGroup", New Object() {in0, in1}, Me.updateGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' updateGroupCompletedEventArgs receives Results so the returned group can be read
                ' after completion.
                RaiseEvent updateGroupCompleted(Me, New updateGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Sub deleteGroup(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' Three strings are sent in order, and the result array is ignored because the
            ' operation is void.
            Me.Invoke("deleteGroup", New Object() {in0, in1, in2})
        End Sub
        
        Public Overloads Sub deleteGroupAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            Me.deleteGroupAsync(in0, in1, in2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking deleteGroup; success or failure is reported only through Error in
        ''' deleteGroupCompleted.
        ''' </summary>
        Public Overloads Sub deleteGroupAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal userState As Object)
            If (Me.deleteGroupOperationCompleted Is Nothing) Then
                Me.deleteGroupOperationCompleted = AddressOf Me.OndeleteGroupOperationCompleted
            End If
            Me.InvokeAsync("deleteGroup", New Object() {in0, in1, in2}, Me.deleteGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The void result means only Error, Cancelled and UserState reach the handler.
                RaiseEvent deleteGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Sub refreshCustomFields(ByVal in0 As String)
            ' One string is sent, and nothing is returned; failures surface as exceptions from
            ' Invoke.
            Me.Invoke("refreshCustomFields", New Object() {in0})
        End Sub
        
        Public Overloads Sub refreshCustomFieldsAsync(ByVal in0 As String)
            Me.refreshCustomFieldsAsync(in0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous refreshCustomFields; a Nothing userState from the short overload still
        ''' works for a single call in progress.
        ''' </summary>
        Public Overloads Sub refreshCustomFieldsAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.refreshCustomFieldsOperationCompleted Is Nothing) Then
                Me.refreshCustomFieldsOperationCompleted = AddressOf Me.OnrefreshCustomFieldsOperationCompleted
            End If
            Me.InvokeAsync("refreshCustomFields", New Object() {in0}, Me.refreshCustomFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnrefreshCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.refreshCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operation, so plain AsyncCompletedEventArgs is raised without Results.
                RaiseEvent refreshCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getProjectsNoSchemes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getProjectsNoSchemesReturn")> RemoteProject()
            ' Sends a single string and expects an array of RemoteProject in
            ' getProjectsNoSchemesReturn.
            Dim results() As Object = Me.Invoke("getProjectsNoSchemes", New Object() {in0})
            ' CType keeps a Nothing result as Nothing rather than an empty array.
            Return CType(results(0),RemoteProject())
        End Function
        
        Public Overloads Sub getProjectsNoSchemesAsync(ByVal in0 As String)
            Me.getProjectsNoSchemesAsync(in0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking getProjectsNoSchemes, with the same one-time delegate caching.
        ''' </summary>
        Public Overloads Sub getProjectsNoSchemesAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getProjectsNoSchemesOperationCompleted Is Nothing) Then
                Me.getProjectsNoSchemesOperationCompleted = AddressOf Me.OngetProjectsNoSchemesOperationCompleted
            End If
            Me.InvokeAsync("getProjectsNoSchemes", New Object() {in0}, Me.getProjectsNoSchemesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProjectsNoSchemesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProjectsNoSchemesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The project array travels in Results inside
                ' getProjectsNoSchemesCompletedEventArgs.
                RaiseEvent getProjectsNoSchemesCompleted(Me, New getProjectsNoSchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function addVersion(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion) As <System.Xml.Serialization.SoapElementAttribute("addVersionReturn")> RemoteVersion
            ' in2 is a RemoteVersion object sent after the two strings; the reply element is
            ' addVersionReturn.
            Dim results() As Object = Me.Invoke("addVersion", New Object() {in0, in1, in2})
            ' Casts the reply to RemoteVersion, which is a separate object from the in2 that was
            ' sent.
            Return CType(results(0),RemoteVersion)
        End Function
        
        Public Overloads Sub addVersionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion)
            Me.addVersionAsync(in0, in1, in2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous addVersion; the version from the reply arrives through addVersionCompleted.
        ''' </summary>
        Public Overloads Sub addVersionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion, ByVal userState As Object)
            If (Me.addVersionOperationCompleted Is Nothing) Then
                Me.addVersionOperationCompleted = AddressOf Me.OnaddVersionOperationCompleted
            End If
            Me.InvokeAsync("addVersion", New Object() {in0, in1, in2}, Me.addVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.addVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' addVersionCompletedEventArgs receives Results so the returned version is
                ' available to subscribers.
                RaiseEvent addVersionCompleted(Me, New addVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function getSavedFilters(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getSavedFiltersReturn")> RemoteFilter()
            ' Sends one string and reads back an array of RemoteFilter.
            Dim results() As Object = Me.Invoke("getSavedFilters", New Object() {in0})
            ' A missing array comes back as Nothing, not as an empty array.
            Return CType(results(0),RemoteFilter())
        End Function
        
        Public Overloads Sub getSavedFiltersAsync(ByVal in0 As String)
            Me.getSavedFiltersAsync(in0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking getSavedFilters; the filter array is delivered through
        ''' getSavedFiltersCompleted.
        ''' </summary>
        Public Overloads Sub getSavedFiltersAsync(ByVal in0 As String, ByVal userState As Object)
            If (Me.getSavedFiltersOperationCompleted Is Nothing) Then
                Me.getSavedFiltersOperationCompleted = AddressOf Me.OngetSavedFiltersOperationCompleted
            End If
            Me.InvokeAsync("getSavedFilters", New Object() {in0}, Me.getSavedFiltersOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSavedFiltersOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSavedFiltersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results goes to getSavedFiltersCompletedEventArgs for the subscriber to read.
                RaiseEvent getSavedFiltersCompleted(Me, New getSavedFiltersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Overloads Function addBase64EncodedAttachmentsToIssue(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As String) As <System.Xml.Serialization.SoapElementAttribute("addBase64EncodedAttachmentsToIssueReturn")> Boolean
            ' in2 and in3 are String arrays sent after the two strings, in this order.
            Dim results() As Object = Me.Invoke("addBase64EncodedAttachmentsToIssue", New Object() {in0, in1, in2, in3})
            ' CType to Boolean follows Visual Basic rules, so a Nothing result becomes False; a
            ' False return alone does not show whether the reply held an explicit value.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub addBase64EncodedAttachmentsToIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As String)
            ' Passes Nothing as userState, so the completion args carry Nothing in UserState.
            Me.addBase64EncodedAttachmentsToIssueAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
    End Class
    
End Namespace
