' Client proxy for an RPC-encoded SOAP web service, plus the serializable data types that travel
' in its messages. JiraSoapServiceService derives from SoapHttpClientProtocol. Every operation
' except addBase64EncodedAttachmentsToIssue has a blocking method that calls Invoke and reads the
' return value from the first slot of the result array. For the event-based style, an ...Async
' method calls InvokeAsync, and a private completion handler raises a typed ...Completed event;
' the handler delegates are kept in per-operation fields that are filled on the first asynchronous
' call and reused after that. The Remote* classes are property bags whose attributes steer the
' XmlSerializer's SOAP encoding, and SoapInclude attributes on base types let derived instances
' travel wherever the base type is declared.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate that InvokeAsync calls back when an
        ''' addBase64EncodedAttachmentsToIssue call finishes. It stays Nothing until the first
        ''' asynchronous call, which fills it, and later calls reuse it, so no new delegate is
        ''' allocated per call.
        ''' </summary>
        Private addBase64EncodedAttachmentsToIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for createProjectFromObjectAsync, created lazily in the same way as
        ''' the field above and shared by all of that operation's asynchronous calls on this
        ''' instance.
        ''' </summary>
        Private createProjectFromObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecuritySchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getIssuesFromFilter and getIssuesFromFilterWithLimit keep separate completion delegates,
        ''' so each routes to its own handler and raises its own event with its own argument type.
        ''' </summary>
        Private getIssuesFromFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssuesFromFilterWithLimitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssuesFromTextSearchWithLimitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts the upload call and returns at once; the outcome arrives only through the
        ''' addBase64EncodedAttachmentsToIssueCompleted event. This operation has no blocking method
        ''' and no overload without userState, so callers always pass a state object, and
        ''' CancelAsync uses it to find the call.
        ''' </summary>
        Public Overloads Sub addBase64EncodedAttachmentsToIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As String, ByVal userState As Object)
            ' Binds the handler on the first call only; every later call on this instance reuses
            ' the same delegate.
            If (Me.addBase64EncodedAttachmentsToIssueOperationCompleted Is Nothing) Then
                Me.addBase64EncodedAttachmentsToIssueOperationCompleted = AddressOf Me.OnaddBase64EncodedAttachmentsToIssueOperationCompleted
            End If
            ' The four arguments are boxed into an Object array in the order in0..in3, and that
            ' order must match the remote operation's parameter order, since the RPC encoding maps
            ' them by position. The two string arrays are passed by reference, not copied.
            Me.InvokeAsync("addBase64EncodedAttachmentsToIssue", New Object() {in0, in1, in2, in3}, Me.addBase64EncodedAttachmentsToIssueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class posts the finished call. arg is always the
        ''' InvokeCompletedEventArgs that InvokeAsync built, which carries the raw result array, any
        ''' error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnaddBase64EncodedAttachmentsToIssueOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is subscribed. In that case the
            ' outcome, including any error, is dropped without building an argument object.
            If (Not (Me.addBase64EncodedAttachmentsToIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped results in the operation-specific args class; the error,
                ' cancel flag and userState are passed through unchanged, so subscribers can tell
                ' apart several calls that are in flight.
                RaiseEvent addBase64EncodedAttachmentsToIssueCompleted(Me, New addBase64EncodedAttachmentsToIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marks the method as an RPC-style SOAP call: the request and response wrapper elements
        ''' use the two given namespaces, and the parameters are encoded under their names in0 and
        ''' in1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createProjectFromObject(ByVal in0 As String, ByVal in1 As RemoteProject) As <System.Xml.Serialization.SoapElementAttribute("createProjectFromObjectReturn")> RemoteProject
            ' Blocks until the response is parsed. A SOAP fault from the server surfaces as a
            ' SoapException thrown here, not as a return value.
            Dim results() As Object = Me.Invoke("createProjectFromObject", New Object() {in0, in1})
            ' Index 0 holds the operation's single return value. If the response carries a nil
            ' return, the cast yields Nothing, so callers must check for it before they read the
            ' project's properties.
            Return CType(results(0),RemoteProject)
        End Function
        
        ''' <summary>
        ''' Convenience overload; passing Nothing as userState means all calls started this way
        ''' share the same state object, so they cannot be told apart in the completed event.
        ''' </summary>
        Public Overloads Sub createProjectFromObjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject)
            Me.createProjectFromObjectAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as addBase64EncodedAttachmentsToIssueAsync: the RemoteProject in1 is
        ''' serialized when the request is written, so changes made to it after this call returns
        ''' may or may not be sent.
        ''' </summary>
        Public Overloads Sub createProjectFromObjectAsync(ByVal in0 As String, ByVal in1 As RemoteProject, ByVal userState As Object)
            If (Me.createProjectFromObjectOperationCompleted Is Nothing) Then
                Me.createProjectFromObjectOperationCompleted = AddressOf Me.OncreateProjectFromObjectOperationCompleted
            End If
            Me.InvokeAsync("createProjectFromObject", New Object() {in0, in1}, Me.createProjectFromObjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into a createProjectFromObjectCompleted event; the typed
        ''' args receive the whole result array, and the created project is its first element.
        ''' </summary>
        Private Sub OncreateProjectFromObjectOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the event when nobody listens, as in the other completion
            ' handlers.
            If (Not (Me.createProjectFromObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createProjectFromObjectCompleted(Me, New createProjectFromObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the schemes as RemoteScheme(). Because RemoteScheme carries a SoapInclude for
        ''' RemotePermissionScheme, elements may be of that subtype, so use TypeOf before you cast
        ''' down.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getSecuritySchemes(ByVal in0 As String) As <System.Xml.Serialization.SoapElementAttribute("getSecuritySchemesReturn")> RemoteScheme()
            ' The single String argument is wrapped in a one-element array; Invoke needs an array
            ' even for one parameter.
            Dim results() As Object = Me.Invoke("getSecuritySchemes", New Object() {in0})
            ' An empty list comes back as a zero-length array, while a nil return comes back as
            ' Nothing; callers that loop over the result should handle both.
            Return CType(results(0),RemoteScheme())
        End Function
        
        ''' <summary>
        ''' Overload without state: it forwards Nothing, so such calls can only be cancelled by
        ''' calling CancelAsync with Nothing.
        ''' </summary>
        Public Overloads Sub getSecuritySchemesAsync(ByVal in0 As String)
            Me.getSecuritySchemesAsync(in0, Nothing)
        End Sub
        
        Public Overloads Sub getSecuritySchemesAsync(ByVal in0 As String, ByVal userState As Object)
            ' Lazy binding as in the other operations; the check runs on every call, but the
            ' AddressOf only runs once per instance.
            If (Me.getSecuritySchemesOperationCompleted Is Nothing) Then
                Me.getSecuritySchemesOperationCompleted = AddressOf Me.OngetSecuritySchemesOperationCompleted
            End If
            Me.InvokeAsync("getSecuritySchemes", New Object() {in0}, Me.getSecuritySchemesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for getSecuritySchemes; the typed args take the full result array, whose
        ''' first element is the RemoteScheme array.
        ''' </summary>
        Private Sub OngetSecuritySchemesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSecuritySchemesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSecuritySchemesCompleted(Me, New getSecuritySchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are strings encoded as in0 and in1; the response is an array of
        ''' RemoteIssue decoded with RPC encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssuesFromFilter(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssuesFromFilterReturn")> RemoteIssue()
            ' Blocks the calling thread for the whole round trip; on a UI thread, use
            ' getIssuesFromFilterAsync to keep the interface responsive.
            Dim results() As Object = Me.Invoke("getIssuesFromFilter", New Object() {in0, in1})
            Return CType(results(0),RemoteIssue())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getIssuesFromFilterAsync(ByVal in0 As String, ByVal in1 As String)
            Me.getIssuesFromFilterAsync(in0, in1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds a new argument array, so calls running at the same time do not share
        ''' parameter storage.
        ''' </summary>
        Public Overloads Sub getIssuesFromFilterAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            If (Me.getIssuesFromFilterOperationCompleted Is Nothing) Then
                Me.getIssuesFromFilterOperationCompleted = AddressOf Me.OngetIssuesFromFilterOperationCompleted
            End If
            Me.InvokeAsync("getIssuesFromFilter", New Object() {in0, in1}, Me.getIssuesFromFilterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getIssuesFromFilterCompleted only when it has subscribers; the Cancelled and
        ''' Error values from the base class reach the handler unchanged.
        ''' </summary>
        Private Sub OngetIssuesFromFilterOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssuesFromFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIssuesFromFilterCompleted(Me, New getIssuesFromFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call as getIssuesFromFilter with two extra Integer parameters, in2 and in3, which
        ''' are encoded as integers after the two strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssuesFromFilterWithLimit(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer) As <System.Xml.Serialization.SoapElementAttribute("getIssuesFromFilterWithLimitReturn")> RemoteIssue()
            ' The order in0, in1, in2, in3 in the array is the order on the wire; swapping the two
            ' Integers would not fail to compile but would send them in each other's places.
            Dim results() As Object = Me.Invoke("getIssuesFromFilterWithLimit", New Object() {in0, in1, in2, in3})
            Return CType(results(0),RemoteIssue())
        End Function
        
        ''' <summary>
        ''' Overload without state; it passes Nothing through to the five-argument form.
        ''' </summary>
        Public Overloads Sub getIssuesFromFilterWithLimitAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer)
            Me.getIssuesFromFilterWithLimitAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes the two Integers into the Object array alongside the strings; the completion
        ''' delegate is bound lazily, as elsewhere.
        ''' </summary>
        Public Overloads Sub getIssuesFromFilterWithLimitAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer, ByVal userState As Object)
            If (Me.getIssuesFromFilterWithLimitOperationCompleted Is Nothing) Then
                Me.getIssuesFromFilterWithLimitOperationCompleted = AddressOf Me.OngetIssuesFromFilterWithLimitOperationCompleted
            End If
            Me.InvokeAsync("getIssuesFromFilterWithLimit", New Object() {in0, in1, in2, in3}, Me.getIssuesFromFilterWithLimitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the limited filter query; it is separate from
        ''' OngetIssuesFromFilterOperationCompleted so that each event receives only its own
        ''' results.
        ''' </summary>
        Private Sub OngetIssuesFromFilterWithLimitOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssuesFromFilterWithLimitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIssuesFromFilterWithLimitCompleted(Me, New getIssuesFromFilterWithLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text search with the same shape as getIssuesFromFilterWithLimit: two strings followed by
        ''' two Integers, returning a RemoteIssue array read from result index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com", ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssuesFromTextSearchWithLimit(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer) As <System.Xml.Serialization.SoapElementAttribute("getIssuesFromTextSearchWithLimitReturn")> RemoteIssue()
            ' Invoke serializes the arguments, posts the request to the proxy's Url and parses the
            ' response before returning.
            Dim results() As Object = Me.Invoke("getIssuesFromTextSearchWithLimit", New Object() {in0, in1, in2, in3})
            Return CType(results(0),RemoteIssue())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub getIssuesFromTextSearchWithLimitAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer)
            Me.getIssuesFromTextSearchWithLimitAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares no state with the filter operations except the base class's list of pending
        ''' calls, which is keyed by userState.
        ''' </summary>
        Public Overloads Sub getIssuesFromTextSearchWithLimitAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As Integer, ByVal in3 As Integer, ByVal userState As Object)
            If (Me.getIssuesFromTextSearchWithLimitOperationCompleted Is Nothing) Then
                Me.getIssuesFromTextSearchWithLimitOperationCompleted = AddressOf Me.OngetIssuesFromTextSearchWithLimitOperationCompleted
            End If
            Me.InvokeAsync("getIssuesFromTextSearchWithLimit", New Object() {in0, in1, in2, in3}, Me.getIssuesFromTextSearchWithLimitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getIssuesFromTextSearchWithLimitCompleted with the result array, any error, the
        ''' cancel flag and the caller's state.
        ''' </summary>
        Private Sub OngetIssuesFromTextSearchWithLimitOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssuesFromTextSearchWithLimitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIssuesFromTextSearchWithLimitCompleted(Me, New getIssuesFromTextSearchWithLimitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base method with the same signature and just forwards to it. The base class
        ''' cancels the pending asynchronous call whose userState matches the argument, so a call
        ''' can only be cancelled when its state object is known.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local server on an unprivileged port. It is declared
        ''' Private, and no method in this class calls it.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url, or one that is the String.Empty instance itself, returns False before
            ' any parsing; the second test compares references, not contents.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for a relative or malformed
            ' string; there is no Try here, so the exception reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. Host localhost (in any letter case) on port 8080 gives
            ' True; the same host with no port given parses as port 80, which is below 1024, so it
            ' gives False; a port of 1024 or more on any other host also gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Data bean for a comment. The SoapType namespace names the XML type used in SOAP encoding,
    ''' and DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteComment
        Inherits Object
        
        Private authorField As String
        
        Private bodyField As String
        
        ''' <summary>
        ''' Nullable Date, so a missing or nil timestamp stays Nothing instead of turning into
        ''' Date.MinValue.
        ''' </summary>
        Private createdField As System.Nullable(Of Date)
        
        Private groupLevelField As String
        
        Private idField As String
        
        Private roleLevelField As String
        
        Private updateAuthorField As String
        
        ''' <summary>
        ''' Nullable for the same reason as created; check HasValue before you read Value.
        ''' </summary>
        Private updatedField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' With IsNullable True, a Nothing value is written as an element flagged nil rather than
        ''' being left out; the same setting is used on every reference-typed property in these
        ''' beans.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property created() As System.Nullable(Of Date)
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property groupLevel() As String
            Get
                Return Me.groupLevelField
            End Get
            Set
                Me.groupLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property roleLevel() As String
            Get
                Return Me.roleLevelField
            End Get
            Set
                Me.roleLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property updateAuthor() As String
            Get
                Return Me.updateAuthorField
            End Get
            Set
                Me.updateAuthorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property updated() As System.Nullable(Of Date)
            Get
                Return Me.updatedField
            End Get
            Set
                Me.updatedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data bean for one worklog entry. Most members are nullable strings or dates, and the one
    ''' value type has no nullable wrapper.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteWorklog
        Inherits Object
        
        Private authorField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' Nothing means the service sent no creation time; a real value is kept as given, without
        ''' time-zone conversion in this class.
        ''' </summary>
        Private createdField As System.Nullable(Of Date)
        
        Private groupLevelField As String
        
        Private idField As String
        
        Private roleLevelIdField As String
        
        ''' <summary>
        ''' Nullable Date; a worklog created on the client without a start date is sent with this
        ''' element flagged nil.
        ''' </summary>
        Private startDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Kept as free text exactly as the service sends it; nothing in this class ties it to
        ''' timeSpentInSeconds.
        ''' </summary>
        Private timeSpentField As String
        
        ''' <summary>
        ''' Plain Long with no nullable wrapper, so it is always serialized and reads 0 when never
        ''' set.
        ''' </summary>
        Private timeSpentInSecondsField As Long
        
        Private updateAuthorField As String
        
        Private updatedField As System.Nullable(Of Date)
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property created() As System.Nullable(Of Date)
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property groupLevel() As String
            Get
                Return Me.groupLevelField
            End Get
            Set
                Me.groupLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property roleLevelId() As String
            Get
                Return Me.roleLevelIdField
            End Get
            Set
                Me.roleLevelIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property startDate() As System.Nullable(Of Date)
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property timeSpent() As String
            Get
                Return Me.timeSpentField
            End Get
            Set
                Me.timeSpentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lacks the IsNullable attribute that the other properties carry, since a Long cannot be
        ''' Nothing; a new RemoteWorklog therefore sends 0 unless a caller sets it.
        ''' </summary>
        Public Property timeSpentInSeconds() As Long
            Get
                Return Me.timeSpentInSecondsField
            End Get
            Set
                Me.timeSpentInSecondsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property updateAuthor() As String
            Get
                Return Me.updateAuthorField
            End Get
            Set
                Me.updateAuthorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property updated() As System.Nullable(Of Date)
            Get
                Return Me.updatedField
            End Get
            Set
                Me.updatedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data bean for a role actor; it links a RemoteProjectRole to a set of RemoteUser objects.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteRoleActor
        Inherits Object
        
        Private descriptorField As String
        
        Private parameterField As String
        
        ''' <summary>
        ''' Nested bean, serialized as a separate encoded object; Nothing is sent as nil.
        ''' </summary>
        Private projectRoleField As RemoteProjectRole
        
        Private typeField As String
        
        ''' <summary>
        ''' Array of users; an empty list and a nil element arrive as a zero-length array and
        ''' Nothing respectively, so check for both.
        ''' </summary>
        Private usersField() As RemoteUser
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property descriptor() As String
            Get
                Return Me.descriptorField
            End Get
            Set
                Me.descriptorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property parameter() As String
            Get
                Return Me.parameterField
            End Get
            Set
                Me.parameterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property projectRole() As RemoteProjectRole
            Get
                Return Me.projectRoleField
            End Get
            Set
                Me.projectRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the caller's array reference, not a copy, so later edits to that array
        ''' show through this property.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property users() As RemoteUser()
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data bean for a project role. Its id is a nullable Long, so an unsaved role can carry no id
    ''' at all.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteProjectRole
        Inherits Object
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Nothing means no id was sent; 0 is a distinct, real value.
        ''' </summary>
        Private idField As System.Nullable(Of Long)
        
        Private nameField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As System.Nullable(Of Long)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Derives from RemoteEntity, so a RemoteUser can sit in any RemoteEntity-typed slot, for
    ''' example RemotePermissionMapping.remoteEntities.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteUser
        Inherits RemoteEntity
        
        ''' <summary>
        ''' Stored and sent as given; this class does no format check on any of its strings.
        ''' </summary>
        Private emailField As String
        
        Private fullnameField As String
        
        Private nameField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property fullname() As String
            Get
                Return Me.fullnameField
            End Get
            Set
                Me.fullnameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty base type. Its SoapInclude attributes register RemoteGroup and RemoteUser with the
    ''' serializer, so that a member declared as RemoteEntity can carry either one; without them,
    ''' serializing such an instance would fail.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteGroup)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteUser))>  _
    Public Class RemoteEntity
        Inherits Object
    End Class
    
    ''' <summary>
    ''' Derives from RemoteEntity like RemoteUser; readers of a RemoteEntity array use TypeOf to
    ''' tell the two apart.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteGroup
        Inherits RemoteEntity
        
        Private nameField As String
        
        ''' <summary>
        ''' Member list of the group; the array elements are decoded as RemoteUser objects.
        ''' </summary>
        Private usersField() As RemoteUser
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property users() As RemoteUser()
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base bean for a role and its actors. The SoapInclude lets a RemoteProjectRoleActors be sent
    ''' or received wherever RemoteRoleActors is declared.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteProjectRoleActors))>  _
    Public Class RemoteRoleActors
        Inherits Object
        
        Private projectRoleField As RemoteProjectRole
        
        ''' <summary>
        ''' Array of RemoteRoleActor, each of which has its own projectRole and users, so the same
        ''' role may appear both here and inside each actor.
        ''' </summary>
        Private roleActorsField() As RemoteRoleActor
        
        Private usersField() As RemoteUser
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property projectRole() As RemoteProjectRole
            Get
                Return Me.projectRoleField
            End Get
            Set
                Me.projectRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property roleActors() As RemoteRoleActor()
            Get
                Return Me.roleActorsField
            End Get
            Set
                Me.roleActorsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property users() As RemoteUser()
            Get
                Return Me.usersField
            End Get
            Set
                Me.usersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds a project to RemoteRoleActors; the inherited projectRole, roleActors and users are
    ''' serialized along with it.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteProjectRoleActors
        Inherits RemoteRoleActors
        
        ''' <summary>
        ''' Nested RemoteProject, carried as a separate encoded object; Nothing becomes nil.
        ''' </summary>
        Private projectField As RemoteProject
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property project() As RemoteProject
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Data bean for a project; createProjectFromObject takes one as in1 and returns the project it
    ''' created. It inherits from AbstractNamedRemoteEntity as well.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteProject
        Inherits AbstractNamedRemoteEntity
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Declared as RemoteScheme; through that type's SoapInclude it may hold a
        ''' RemotePermissionScheme at run time.
        ''' </summary>
        Private issueSecuritySchemeField As RemoteScheme
        
        Private keyField As String
        
        Private leadField As String
        
        Private notificationSchemeField As RemoteScheme
        
        ''' <summary>
        ''' Declared directly as the subtype, so reading it yields permissionMappings without a
        ''' down-cast.
        ''' </summary>
        Private permissionSchemeField As RemotePermissionScheme
        
        ''' <summary>
        ''' projectUrl and url are separate strings, each passed through exactly as received;
        ''' neither is parsed here.
        ''' </summary>
        Private projectUrlField As String
        
        Private urlField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property issueSecurityScheme() As RemoteScheme
            Get
                Return Me.issueSecuritySchemeField
            End Get
            Set
                Me.issueSecuritySchemeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property lead() As String
            Get
                Return Me.leadField
            End Get
            Set
                Me.leadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property notificationScheme() As RemoteScheme
            Get
                Return Me.notificationSchemeField
            End Get
            Set
                Me.notificationSchemeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property permissionScheme() As RemotePermissionScheme
            Get
                Return Me.permissionSchemeField
            End Get
            Set
                Me.permissionSchemeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property projectUrl() As String
            Get
                Return Me.projectUrlField
            End Get
            Set
                Me.projectUrlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base scheme bean. Its SoapInclude registers RemotePermissionScheme, so scheme arrays and the
    ''' scheme properties of RemoteProject may contain that subtype.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemotePermissionScheme))>  _
    Public Class RemoteScheme
        Inherits Object
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Nullable Long; a scheme the client builds without an id is sent with a nil id.
        ''' </summary>
        Private idField As System.Nullable(Of Long)
        
        Private nameField As String
        
        ''' <summary>
        ''' Free-form type string taken as it stands; the class does not restrict its values.
        ''' </summary>
        Private typeField As String
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As System.Nullable(Of Long)
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Permission scheme; it inherits id, name, description and type from RemoteScheme and adds the
    ''' mappings array.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemotePermissionScheme
        Inherits RemoteScheme
        
        ''' <summary>
        ''' Array of mappings; each one pairs a permission with the entities that hold it.
        ''' </summary>
        Private permissionMappingsField() As RemotePermissionMapping
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property permissionMappings() As RemotePermissionMapping()
            Get
                Return Me.permissionMappingsField
            End Get
            Set
                Me.permissionMappingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links one permission to the users and groups that hold it.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemotePermissionMapping
        Inherits Object
        
        Private permissionField As RemotePermission
        
        ''' <summary>
        ''' Declared as RemoteEntity(), but the elements are RemoteUser or RemoteGroup instances
        ''' decoded from their SOAP type, since RemoteEntity itself has no members.
        ''' </summary>
        Private remoteEntitiesField() As RemoteEntity
        
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property permission() As RemotePermission
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers must test each element with TypeOf before they cast, because users and groups
        ''' can appear in the same array.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property remoteEntities() As RemoteEntity()
            Get
                Return Me.remoteEntitiesField
            End Get
            Set
                Me.remoteEntitiesField = value
            End Set
        End Property
    End Class
    
End Namespace
