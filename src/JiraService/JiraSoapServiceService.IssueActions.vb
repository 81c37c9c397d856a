' Exposes a set of remote SOAP RPC operations on projects, versions, issues, attachments,
' comments, workflow actions and worklogs as methods of JiraSoapServiceService, which derives from
' SoapHttpClientProtocol. Most operations come as three entry points: a blocking method that
' passes the operation name and an Object array of arguments to Invoke and casts element 0 of the
' reply, an Async overload that forwards Nothing as userState, and an Async overload that lazily
' stores a completion callback in an instance field before starting InvokeAsync. When a background
' call finishes, the matching private On...OperationCompleted method casts its argument back to
' InvokeCompletedEventArgs and raises that operation's Completed event only when a handler is
' attached. The cached callback fields and the event delegates are per-instance state shared by
' every call made through the same proxy object.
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
        
        '''<remarks/>
        Public Overloads Sub getProjectWithSchemesByIdAsync(ByVal in0 As String, ByVal in1 As Long)
            ' Passing Nothing as userState means the completion event reports UserState as
            ' Nothing, so callers that start several getProjectWithSchemesById calls at once
            ' cannot tell their completions apart through this overload.
            Me.getProjectWithSchemesByIdAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProjectWithSchemesByIdAsync(ByVal in0 As String, ByVal in1 As Long, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the
            ' instance field, so later calls reuse it instead of allocating a new
            ' SendOrPostCallback each time.
            If (Me.getProjectWithSchemesByIdOperationCompleted Is Nothing) Then
                Me.getProjectWithSchemesByIdOperationCompleted = AddressOf Me.OngetProjectWithSchemesByIdOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply comes back through the cached callback;
            ' in1 is a Long and is boxed into the argument array, whose order in0 then in1 must
            ' match the remote operation's parameter order.
            Me.InvokeAsync("getProjectWithSchemesById", New Object() {in0, in1}, Me.getProjectWithSchemesByIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion as a plain Object because that is the callback's signature, so
        ''' the first step is casting it back to InvokeCompletedEventArgs, which carries Results,
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OngetProjectWithSchemesByIdOperationCompleted(ByVal arg As Object)
            ' getProjectWithSchemesByIdCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event; testing it first skips the cast and the event-args allocation
            ' when nobody listens, in which case the reply is simply dropped.
            If (Not (Me.getProjectWithSchemesByIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to the operation-specific event args together with
                ' Error, so a failed call still raises the event and the handler must look at
                ' Error before using any result.
                RaiseEvent getProjectWithSchemesByIdCompleted(Me, New getProjectWithSchemesByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteProject(ByVal in0 As String, ByVal in1 As String)
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport
            ' failure; the base class finds this method by the name string to read its
            ' SoapRpcMethodAttribute, so renaming the method without changing the string breaks
            ' the call. No result is read because the method returns nothing.
            Me.Invoke("deleteProject", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteProjectAsync(ByVal in0 As String, ByVal in1 As String)
            ' Same forwarding as the other short overloads: the completion for this deleteProject
            ' call will carry UserState Nothing.
            Me.deleteProjectAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteProjectAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Built once per proxy instance and reused for every later deleteProjectAsync call.
            If (Me.deleteProjectOperationCompleted Is Nothing) Then
                Me.deleteProjectOperationCompleted = AddressOf Me.OndeleteProjectOperationCompleted
            End If
            ' The two string arguments go in the same positions as in the blocking deleteProject
            ' call, so both paths send an identical request.
            Me.InvokeAsync("deleteProject", New Object() {in0, in1}, Me.deleteProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteProjectOperationCompleted(ByVal arg As Object)
            ' No handler attached means the outcome of the background deletion, including any
            ' Error, is never reported anywhere.
            If (Not (Me.deleteProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' deleteProject has no return value, so the plain AsyncCompletedEventArgs is
                ' enough and invokeArgs.Results is left unused; handlers learn whether the
                ' deletion went through only from Error and Cancelled.
                RaiseEvent deleteProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub releaseVersion(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion)
            ' The RemoteVersion in2 travels as the third positional argument; the position in the
            ' Object array, not the parameter name, decides which parameter of the RPC request
            ' each value fills.
            Me.Invoke("releaseVersion", New Object() {in0, in1, in2})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub releaseVersionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion)
            ' Forwards with userState Nothing, so the releaseVersionCompleted event cannot be
            ' matched to a particular call by its state.
            Me.releaseVersionAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub releaseVersionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteVersion, ByVal userState As Object)
            ' Lazily creates the releaseVersion callback the first time any caller starts this
            ' operation asynchronously.
            If (Me.releaseVersionOperationCompleted Is Nothing) Then
                Me.releaseVersionOperationCompleted = AddressOf Me.OnreleaseVersionOperationCompleted
            End If
            ' Passes the same three arguments in the same order as the blocking releaseVersion,
            ' with userState returned untouched in the completion.
            Me.InvokeAsync("releaseVersion", New Object() {in0, in1, in2}, Me.releaseVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnreleaseVersionOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to releaseVersionCompleted.
            If (Not (Me.releaseVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like deleteProject, releaseVersion yields no result, so only Error, Cancelled
                ' and UserState are passed on.
                RaiseEvent releaseVersionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getSecurityLevels(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getSecurityLevelsReturn")> RemoteSecurityLevel()
            ' The reply is deserialized into an Object array in which element 0 holds the
            ' getSecurityLevelsReturn element named in the return attribute.
            Dim results() As Object = Me.Invoke("getSecurityLevels", New Object() {in0, in1})
            ' CType passes a Nothing element through as Nothing rather than an empty array, so
            ' callers should handle both Nothing and a zero-length RemoteSecurityLevel array.
            Return CType(results(0),RemoteSecurityLevel())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSecurityLevelsAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with userState Nothing to the full getSecurityLevelsAsync overload.
            Me.getSecurityLevelsAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSecurityLevelsAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' The getSecurityLevels callback field is filled on first use and reused afterwards.
            If (Me.getSecurityLevelsOperationCompleted Is Nothing) Then
                Me.getSecurityLevelsOperationCompleted = AddressOf Me.OngetSecurityLevelsOperationCompleted
            End If
            ' Starts the request in the background; the array of security levels reaches the
            ' caller only through getSecurityLevelsCompleted.
            Me.InvokeAsync("getSecurityLevels", New Object() {in0, in1}, Me.getSecurityLevelsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSecurityLevelsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the deserialized security levels are discarded.
            If (Not (Me.getSecurityLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the untyped reply here; the
                ' getSecurityLevelsCompletedEventArgs object receives it whole, together with
                ' Error and Cancelled.
                RaiseEvent getSecurityLevelsCompleted(Me, New getSecurityLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Sub deleteIssue(ByVal in0 As String, ByVal in1 As String)
            ' Like deleteProject, the call blocks and throws on failure, and a normal return is
            ' the only sign the issue was deleted.
            Me.Invoke("deleteIssue", New Object() {in0, in1})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteIssueAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with userState Nothing.
            Me.deleteIssueAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Lazily creates the deleteIssue completion callback.
            If (Me.deleteIssueOperationCompleted Is Nothing) Then
                Me.deleteIssueOperationCompleted = AddressOf Me.OndeleteIssueOperationCompleted
            End If
            ' Background version of deleteIssue with the same argument order; success or failure
            ' arrives later through deleteIssueCompleted.
            Me.InvokeAsync("deleteIssue", New Object() {in0, in1}, Me.deleteIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' deleteIssue returns nothing, so Results is ignored and plain
                ' AsyncCompletedEventArgs is raised.
                RaiseEvent deleteIssueCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function createIssueWithSecurityLevel(ByVal in0 As String, ByVal in1 As RemoteIssue, ByVal in2 As Long) As <System.Xml.Serialization.SoapElementAttribute("createIssueWithSecurityLevelReturn")> RemoteIssue
            ' in2 is a Long and is boxed as the third argument; the reply's element 0 is the issue
            ' as the service returns it.
            Dim results() As Object = Me.Invoke("createIssueWithSecurityLevel", New Object() {in0, in1, in2})
            ' The returned RemoteIssue is a new object built from the reply, separate from the in1
            ' that was sent, so values the service fills in appear only on the returned object.
            Return CType(results(0),RemoteIssue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createIssueWithSecurityLevelAsync(ByVal in0 As String, ByVal in1 As RemoteIssue, ByVal in2 As Long)
            ' Forwards with userState Nothing.
            Me.createIssueWithSecurityLevelAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createIssueWithSecurityLevelAsync(ByVal in0 As String, ByVal in1 As RemoteIssue, ByVal in2 As Long, ByVal userState As Object)
            ' Lazily creates the createIssueWithSecurityLevel callback.
            If (Me.createIssueWithSecurityLevelOperationCompleted Is Nothing) Then
                Me.createIssueWithSecurityLevelOperationCompleted = AddressOf Me.OncreateIssueWithSecurityLevelOperationCompleted
            End If
            ' Same three-argument order as the blocking call, with the created issue arriving
            ' through createIssueWithSecurityLevelCompleted.
            Me.InvokeAsync("createIssueWithSecurityLevel", New Object() {in0, in1, in2}, Me.createIssueWithSecurityLevelOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateIssueWithSecurityLevelOperationCompleted(ByVal arg As Object)
            If (Not (Me.createIssueWithSecurityLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the untyped Results on so the event args can expose the created issue.
                RaiseEvent createIssueWithSecurityLevelCompleted(Me, New createIssueWithSecurityLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function addAttachmentsToIssue(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As Byte) As <System.Xml.Serialization.SoapElementAttribute("addAttachmentsToIssueReturn")> Boolean
            ' in2 is an array of strings and in3 a single Byte array, both sent as the third and
            ' fourth positional arguments.
            Dim results() As Object = Me.Invoke("addAttachmentsToIssue", New Object() {in0, in1, in2, in3})
            ' With Option Strict Off, CType turns a Nothing element into False, so a reply without
            ' a value reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addAttachmentsToIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As SByte)
            ' This overload takes in3 as SByte(), unlike the blocking method's Byte(), and
            ' forwards with userState Nothing.
            Me.addAttachmentsToIssueAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addAttachmentsToIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2() As String, ByVal in3() As SByte, ByVal userState As Object)
            ' Lazily creates the addAttachmentsToIssue callback.
            If (Me.addAttachmentsToIssueOperationCompleted Is Nothing) Then
                Me.addAttachmentsToIssueOperationCompleted = AddressOf Me.OnaddAttachmentsToIssueOperationCompleted
            End If
            ' A Nothing in3 leaves data as Nothing, so the request then carries no byte array.
            Dim data() As Byte = Nothing
            If (Not (in3) Is Nothing) Then
                ' New Byte(in3.Length - 1) sizes the copy to exactly in3.Length elements; for an
                ' empty in3 this is New Byte(-1) {}, a zero-length array, not Nothing.
                data = New Byte(in3.Length - 1) {}
                ' BlockCopy counts in bytes and each SByte is one byte, so it copies in3.Length
                ' bytes bit for bit: SByte values {-1, 5} become Byte values {255, 5}.
                System.Buffer.BlockCopy(in3, 0, data, 0, in3.Length)
            End If
            ' data replaces in3 in the argument array, so the asynchronous request carries the
            ' same Byte() type that the blocking addAttachmentsToIssue sends.
            Me.InvokeAsync("addAttachmentsToIssue", New Object() {in0, in1, in2, data}, Me.addAttachmentsToIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddAttachmentsToIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.addAttachmentsToIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply reaches handlers inside the untyped Results array.
                RaiseEvent addAttachmentsToIssueCompleted(Me, New addAttachmentsToIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getAttachmentsFromIssue(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getAttachmentsFromIssueReturn")> RemoteAttachment()
            ' The attachment list comes back as element 0 of the reply.
            Dim results() As Object = Me.Invoke("getAttachmentsFromIssue", New Object() {in0, in1})
            ' A Nothing element stays Nothing after CType, so callers should not assume an empty
            ' RemoteAttachment array.
            Return CType(results(0),RemoteAttachment())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAttachmentsFromIssueAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with userState Nothing.
            Me.getAttachmentsFromIssueAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAttachmentsFromIssueAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Lazily creates the getAttachmentsFromIssue callback.
            If (Me.getAttachmentsFromIssueOperationCompleted Is Nothing) Then
                Me.getAttachmentsFromIssueOperationCompleted = AddressOf Me.OngetAttachmentsFromIssueOperationCompleted
            End If
            ' Same two arguments as the blocking call; the list arrives through
            ' getAttachmentsFromIssueCompleted.
            Me.InvokeAsync("getAttachmentsFromIssue", New Object() {in0, in1}, Me.getAttachmentsFromIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAttachmentsFromIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAttachmentsFromIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState to
                ' getAttachmentsFromIssueCompletedEventArgs.
                RaiseEvent getAttachmentsFromIssueCompleted(Me, New getAttachmentsFromIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function hasPermissionToEditComment(ByVal in0 As String, ByVal in1 As RemoteComment) As <System.Xml.Serialization.SoapElementAttribute("hasPermissionToEditCommentReturn")> Boolean
            ' The RemoteComment in1 is sent as a whole object as the second argument.
            Dim results() As Object = Me.Invoke("hasPermissionToEditComment", New Object() {in0, in1})
            ' As with addAttachmentsToIssue, a missing value converts to False, so False cannot be
            ' told apart from an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToEditCommentAsync(ByVal in0 As String, ByVal in1 As RemoteComment)
            ' Forwards with userState Nothing.
            Me.hasPermissionToEditCommentAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub hasPermissionToEditCommentAsync(ByVal in0 As String, ByVal in1 As RemoteComment, ByVal userState As Object)
            ' Lazily creates the hasPermissionToEditComment callback.
            If (Me.hasPermissionToEditCommentOperationCompleted Is Nothing) Then
                Me.hasPermissionToEditCommentOperationCompleted = AddressOf Me.OnhasPermissionToEditCommentOperationCompleted
            End If
            ' Starts the permission check in the background with the same argument order as the
            ' blocking method.
            Me.InvokeAsync("hasPermissionToEditComment", New Object() {in0, in1}, Me.hasPermissionToEditCommentOperationCompleted, userState)
        End Sub
        
        Private Sub OnhasPermissionToEditCommentOperationCompleted(ByVal arg As Object)
            If (Not (Me.hasPermissionToEditCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer stays inside Results until the event args expose it.
                RaiseEvent hasPermissionToEditCommentCompleted(Me, New hasPermissionToEditCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function editComment(ByVal in0 As String, ByVal in1 As RemoteComment) As <System.Xml.Serialization.SoapElementAttribute("editCommentReturn")> RemoteComment
            ' Sends the edited comment and reads back element 0 of the reply.
            Dim results() As Object = Me.Invoke("editComment", New Object() {in0, in1})
            ' The returned RemoteComment is deserialized anew, so it is a different object from
            ' in1 even when their contents match.
            Return CType(results(0),RemoteComment)
        End Function
        
        '''<remarks/>
        Public Overloads Sub editCommentAsync(ByVal in0 As String, ByVal in1 As RemoteComment)
            ' Forwards with userState Nothing.
            Me.editCommentAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub editCommentAsync(ByVal in0 As String, ByVal in1 As RemoteComment, ByVal userState As Object)
            ' Lazily creates the editComment callback.
            If (Me.editCommentOperationCompleted Is Nothing) Then
                Me.editCommentOperationCompleted = AddressOf Me.OneditCommentOperationCompleted
            End If
            ' Same two arguments as the blocking editComment.
            Me.InvokeAsync("editComment", New Object() {in0, in1}, Me.editCommentOperationCompleted, userState)
        End Sub
        
        Private Sub OneditCommentOperationCompleted(ByVal arg As Object)
            If (Not (Me.editCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The updated comment travels inside Results to editCommentCompletedEventArgs.
                RaiseEvent editCommentCompleted(Me, New editCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getFieldsForAction(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String) As <System.Xml.Serialization.SoapElementAttribute("getFieldsForActionReturn")> RemoteField()
            ' All three arguments are strings, and their order in the array fixes which RPC
            ' parameter each one fills.
            Dim results() As Object = Me.Invoke("getFieldsForAction", New Object() {in0, in1, in2})
            ' A Nothing element passes through CType as Nothing, so callers should handle it as
            ' well as an empty RemoteField array.
            Return CType(results(0),RemoteField())
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFieldsForActionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String)
            ' Forwards with userState Nothing.
            Me.getFieldsForActionAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFieldsForActionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal userState As Object)
            ' Lazily creates the getFieldsForAction callback.
            If (Me.getFieldsForActionOperationCompleted Is Nothing) Then
                Me.getFieldsForActionOperationCompleted = AddressOf Me.OngetFieldsForActionOperationCompleted
            End If
            ' Background form of getFieldsForAction with the same three strings in the same order.
            Me.InvokeAsync("getFieldsForAction", New Object() {in0, in1, in2}, Me.getFieldsForActionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFieldsForActionOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFieldsForActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The field list reaches handlers through the untyped Results array.
                RaiseEvent getFieldsForActionCompleted(Me, New getFieldsForActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function progressWorkflowAction(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3() As RemoteFieldValue) As <System.Xml.Serialization.SoapElementAttribute("progressWorkflowActionReturn")> RemoteIssue
            ' in3 is an array of RemoteFieldValue objects sent as the fourth argument; the reply's
            ' element 0 is the issue after the action.
            Dim results() As Object = Me.Invoke("progressWorkflowAction", New Object() {in0, in1, in2, in3})
            ' The RemoteIssue returned is built from the reply, so it reflects the issue as the
            ' service reports it after the action.
            Return CType(results(0),RemoteIssue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub progressWorkflowActionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3() As RemoteFieldValue)
            ' Forwards with userState Nothing.
            Me.progressWorkflowActionAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub progressWorkflowActionAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As String, ByVal in3() As RemoteFieldValue, ByVal userState As Object)
            ' Lazily creates the progressWorkflowAction callback.
            If (Me.progressWorkflowActionOperationCompleted Is Nothing) Then
                Me.progressWorkflowActionOperationCompleted = AddressOf Me.OnprogressWorkflowActionOperationCompleted
            End If
            ' Sends the same four arguments as the blocking call, including the field-value array.
            Me.InvokeAsync("progressWorkflowAction", New Object() {in0, in1, in2, in3}, Me.progressWorkflowActionOperationCompleted, userState)
        End Sub
        
        Private Sub OnprogressWorkflowActionOperationCompleted(ByVal arg As Object)
            If (Not (Me.progressWorkflowActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the resulting issue to progressWorkflowActionCompletedEventArgs.
                RaiseEvent progressWorkflowActionCompleted(Me, New progressWorkflowActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function getIssueById(ByVal in0 As String, ByVal in1 As String) As <System.Xml.Serialization.SoapElementAttribute("getIssueByIdReturn")> RemoteIssue
            ' Two string arguments; the reply's element 0 is the requested issue.
            Dim results() As Object = Me.Invoke("getIssueById", New Object() {in0, in1})
            ' If the reply element is Nothing, CType returns Nothing rather than throwing, so
            ' callers must check for Nothing.
            Return CType(results(0),RemoteIssue)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getIssueByIdAsync(ByVal in0 As String, ByVal in1 As String)
            ' Forwards with userState Nothing.
            Me.getIssueByIdAsync(in0, in1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getIssueByIdAsync(ByVal in0 As String, ByVal in1 As String, ByVal userState As Object)
            ' Lazily creates the getIssueById callback.
            If (Me.getIssueByIdOperationCompleted Is Nothing) Then
                Me.getIssueByIdOperationCompleted = AddressOf Me.OngetIssueByIdOperationCompleted
            End If
            ' The issue arrives later through getIssueByIdCompleted.
            Me.InvokeAsync("getIssueById", New Object() {in0, in1}, Me.getIssueByIdOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIssueByIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIssueByIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the untyped reply to getIssueByIdCompletedEventArgs.
                RaiseEvent getIssueByIdCompleted(Me, New getIssueByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function addWorklogWithNewRemainingEstimate(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog, ByVal in3 As String) As <System.Xml.Serialization.SoapElementAttribute("addWorklogWithNewRemainingEstimateReturn")> RemoteWorklog
            ' Four arguments: two strings, the RemoteWorklog in2 and the string in3, in that fixed
            ' order.
            Dim results() As Object = Me.Invoke("addWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2, in3})
            ' The worklog returned is a new object from the reply, so values the service assigns
            ' appear only on it and not on in2.
            Return CType(results(0),RemoteWorklog)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog, ByVal in3 As String)
            ' Forwards with userState Nothing.
            Me.addWorklogWithNewRemainingEstimateAsync(in0, in1, in2, in3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addWorklogWithNewRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog, ByVal in3 As String, ByVal userState As Object)
            ' Lazily creates the addWorklogWithNewRemainingEstimate callback.
            If (Me.addWorklogWithNewRemainingEstimateOperationCompleted Is Nothing) Then
                Me.addWorklogWithNewRemainingEstimateOperationCompleted = AddressOf Me.OnaddWorklogWithNewRemainingEstimateOperationCompleted
            End If
            ' Same four arguments as the blocking call, so both forms send identical requests.
            Me.InvokeAsync("addWorklogWithNewRemainingEstimate", New Object() {in0, in1, in2, in3}, Me.addWorklogWithNewRemainingEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddWorklogWithNewRemainingEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.addWorklogWithNewRemainingEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the stored worklog to
                ' addWorklogWithNewRemainingEstimateCompletedEventArgs.
                RaiseEvent addWorklogWithNewRemainingEstimateCompleted(Me, New addWorklogWithNewRemainingEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://soap.rpc.jira.atlassian.com",  _
         ResponseNamespace:="http://localhost:8080/rpc/soap/jirasoapservice-v2")>  _
        Public Function addWorklogAndAutoAdjustRemainingEstimate(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog) As <System.Xml.Serialization.SoapElementAttribute("addWorklogAndAutoAdjustRemainingEstimateReturn")> RemoteWorklog
            ' Unlike addWorklogWithNewRemainingEstimate, this call takes no fourth argument, so
            ' only three values go into the array.
            Dim results() As Object = Me.Invoke("addWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1, in2})
            ' CType passes a Nothing element through unchanged, so a missing worklog in the reply
            ' comes back as Nothing.
            Return CType(results(0),RemoteWorklog)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog)
            ' Forwards with userState Nothing.
            Me.addWorklogAndAutoAdjustRemainingEstimateAsync(in0, in1, in2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addWorklogAndAutoAdjustRemainingEstimateAsync(ByVal in0 As String, ByVal in1 As String, ByVal in2 As RemoteWorklog, ByVal userState As Object)
            ' Lazily creates the callback field for this operation on its first asynchronous use.
            If (Me.addWorklogAndAutoAdjustRemainingEstimateOperationCompleted Is Nothing) Then
                Me.addWorklogAndAutoAdjustRemainingEstimateOperationCompleted = AddressOf Me.OnaddWorklogAndAutoAdjustRemainingEstimateOperationCompleted
            End If
            ' Sends the same three arguments as the blocking
            ' addWorklogAndAutoAdjustRemainingEstimate and returns at once.
            Me.InvokeAsync("addWorklogAndAutoAdjustRemainingEstimate", New Object() {in0, in1, in2}, Me.addWorklogAndAutoAdjustRemainingEstimateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
