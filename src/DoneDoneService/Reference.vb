' Defines a SOAP client for an issue-tracking web service, along with the request, result and
' event-argument types it exchanges. Each remote operation has a blocking method that calls Invoke
' and casts element 0 of the returned array. Each also has a pair of Async overloads that start
' InvokeAsync and route completion through a private handler into a public Completed event, whose
' args class exposes the same element 0 as a typed Result. The request classes are written by
' XmlSerializer, so the client binding lists both base request types with XmlInclude. The
' constructor reads the endpoint from application settings. The shadowed Url and
' UseDefaultCredentials properties share one flag that decides whether default credentials are
' switched off when the endpoint leaves a local host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DoneDoneService
    
    ''' <summary>
    ''' The XmlInclude entries for the two base request classes let the serializer built for this
    ''' binding handle the derived request types, whose own XmlInclude attributes point back at
    ''' their subclasses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DoneDoneSoap", [Namespace]:="http://www.donedone.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseProjectRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseIssueRequest))>  _
    Public Class DoneDone
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds a callback delegate that is created on the first
        ''' Async call of its operation and reused by every later call of that operation.
        ''' </summary>
        Private LoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateIssueForProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCommentToIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPeopleInProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPriorityLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint. Once any code assigns UseDefaultCredentials, or the starting endpoint is not
        ''' local, it stays true and Url changes no longer touch credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here: Url is assigned first, and the endpoint's locality then decides both
        ''' the credential setting and the explicit flag.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The address comes from the application settings entry, and the assignment runs
            ' through the shadowed Url setter below rather than straight into the base property.
            Me.Url = My.MySettings.Default.RallaLin_DoneDoneService_DoneDone
            ' A local-host endpoint on port 1024 or above turns default credentials on but leaves
            ' the flag false, so a later move to a remote address can turn them back off. Any
            ' other endpoint marks the setting as explicit.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving from an automatically credentialed local endpoint to
        ''' a non-local one clears UseDefaultCredentials. Example: built with a localhost address on
        ''' port 8080, the flag is false. Setting Url to a remote host on port 80 makes all three
        ''' tests true, so credentials become false before the new address is stored.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The first test reads MyBase.Url, which is still the old address, so this check
                ' must run before the assignment below. Moving between two local addresses, or
                ' from a remote one, changes nothing.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly instead of going through the shadowed
                    ' setter, so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one that repeats the current value, marks the choice as explicit,
        ''' and from then on Url changes leave credentials alone.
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
        ''' Each Completed event is raised from its private OnXxxOperationCompleted handler after
        ''' the matching Async call finishes. Handlers should check Error and Cancelled before
        ''' reading Result.
        ''' </summary>
        Public Event LoginCompleted As LoginCompletedEventHandler
        
        Public Event CreateIssueForProjectCompleted As CreateIssueForProjectCompletedEventHandler
        
        Public Event AddCommentToIssueCompleted As AddCommentToIssueCompletedEventHandler
        
        Public Event GetProjectsCompleted As GetProjectsCompletedEventHandler
        
        Public Event GetPeopleInProjectCompleted As GetPeopleInProjectCompletedEventHandler
        
        Public Event GetPriorityLevelsCompleted As GetPriorityLevelsCompletedEventHandler
        
        ''' <summary>
        ''' Sends both strings as wrapped literal SOAP elements. Invoke returns the response parts
        ''' in order, so element 0 is the Boolean reply. Transport errors and SOAP faults come back
        ''' as exceptions from Invoke, not as False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/Login", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login(ByVal username_or_email As String, ByVal password As String) As Boolean
            Dim results() As Object = Me.Invoke("Login", New Object() {username_or_email, password})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal username_or_email As String, ByVal password As String)
            Me.LoginAsync(username_or_email, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array is packed in the same order as the synchronous method's parameters.
        ''' The cached callback is reused for every Login call made through this instance.
        ''' </summary>
        Public Overloads Sub LoginAsync(ByVal username_or_email As String, ByVal password As String, ByVal userState As Object)
            If (Me.LoginOperationCompleted Is Nothing) Then
                Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
            End If
            Me.InvokeAsync("Login", New Object() {username_or_email, password}, Me.LoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. If no handler is attached to LoginCompleted, the outcome
        ''' is discarded. Otherwise the base protocol's InvokeCompletedEventArgs is unpacked into
        ''' the typed LoginCompletedEventArgs.
        ''' </summary>
        Private Sub OnLoginOperationCompleted(ByVal arg As Object)
            ' LoginCompletedEvent is the backing delegate field Visual Basic creates for the
            ' event, so this tests whether anyone has subscribed.
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole request object is serialized as one wrapped parameter, including ProjectID
        ''' from BaseProjectRequest. The service's string reply is returned after only a cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/CreateIssueForProject", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateIssueForProject(ByVal cbr As CreateIssueRequest) As String
            Dim results() As Object = Me.Invoke("CreateIssueForProject", New Object() {cbr})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub CreateIssueForProjectAsync(ByVal cbr As CreateIssueRequest)
            Me.CreateIssueForProjectAsync(cbr, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is created on first use and then shared by every
        ''' CreateIssueForProject call made through this instance.
        ''' </summary>
        Public Overloads Sub CreateIssueForProjectAsync(ByVal cbr As CreateIssueRequest, ByVal userState As Object)
            If (Me.CreateIssueForProjectOperationCompleted Is Nothing) Then
                Me.CreateIssueForProjectOperationCompleted = AddressOf Me.OnCreateIssueForProjectOperationCompleted
            End If
            Me.InvokeAsync("CreateIssueForProject", New Object() {cbr}, Me.CreateIssueForProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when CreateIssueForProjectCompleted has no subscribers. Otherwise it wraps
        ''' results, error, cancel state and user state for the handlers.
        ''' </summary>
        Private Sub OnCreateIssueForProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateIssueForProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateIssueForProjectCompleted(Me, New CreateIssueForProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the comment request as one wrapped element, with IssueID written from
        ''' BaseIssueRequest, and returns element 0 of the reply cast to String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/AddCommentToIssue", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCommentToIssue(ByVal actbr As AddCommentToIssueRequest) As String
            Dim results() As Object = Me.Invoke("AddCommentToIssue", New Object() {actbr})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub AddCommentToIssueAsync(ByVal actbr As AddCommentToIssueRequest)
            Me.AddCommentToIssueAsync(actbr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy callback pattern as the other Async overloads, with a single request
        ''' object as the only argument.
        ''' </summary>
        Public Overloads Sub AddCommentToIssueAsync(ByVal actbr As AddCommentToIssueRequest, ByVal userState As Object)
            If (Me.AddCommentToIssueOperationCompleted Is Nothing) Then
                Me.AddCommentToIssueOperationCompleted = AddressOf Me.OnAddCommentToIssueOperationCompleted
            End If
            Me.InvokeAsync("AddCommentToIssue", New Object() {actbr}, Me.AddCommentToIssueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddCommentToIssueCompleted only when it has subscribers, handing them the base
        ''' protocol's results and status.
        ''' </summary>
        Private Sub OnAddCommentToIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCommentToIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddCommentToIssueCompleted(Me, New AddCommentToIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation takes no arguments, so an array with upper bound -1 (length zero) is
        ''' passed. Element 0 of the reply is cast to a ProjectInfo array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/GetProjects", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjects() As ProjectInfo()
            Dim results() As Object = Me.Invoke("GetProjects", New Object(-1) {})
            Return CType(results(0),ProjectInfo())
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub GetProjectsAsync()
            Me.GetProjectsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the same empty argument array as the synchronous call.
        ''' </summary>
        Public Overloads Sub GetProjectsAsync(ByVal userState As Object)
            If (Me.GetProjectsOperationCompleted Is Nothing) Then
                Me.GetProjectsOperationCompleted = AddressOf Me.OnGetProjectsOperationCompleted
            End If
            Me.InvokeAsync("GetProjects", New Object(-1) {}, Me.GetProjectsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to GetProjectsCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnGetProjectsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectsCompleted(Me, New GetProjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' project_id is boxed into the argument array and sent as an integer element. The reply's
        ''' element 0 is cast to a PersonInfo array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/GetPeopleInProject", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPeopleInProject(ByVal project_id As Integer) As PersonInfo()
            Dim results() As Object = Me.Invoke("GetPeopleInProject", New Object() {project_id})
            Return CType(results(0),PersonInfo())
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub GetPeopleInProjectAsync(ByVal project_id As Integer)
            Me.GetPeopleInProjectAsync(project_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use and sends project_id as the only argument.
        ''' </summary>
        Public Overloads Sub GetPeopleInProjectAsync(ByVal project_id As Integer, ByVal userState As Object)
            If (Me.GetPeopleInProjectOperationCompleted Is Nothing) Then
                Me.GetPeopleInProjectOperationCompleted = AddressOf Me.OnGetPeopleInProjectOperationCompleted
            End If
            Me.InvokeAsync("GetPeopleInProject", New Object() {project_id}, Me.GetPeopleInProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to GetPeopleInProjectCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnGetPeopleInProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPeopleInProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPeopleInProjectCompleted(Me, New GetPeopleInProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, like GetProjects, and casts element 0 of the reply to a
        ''' PriorityLevelInfo array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.donedone.com/GetPriorityLevels", RequestNamespace:="http://www.donedone.com/", ResponseNamespace:="http://www.donedone.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriorityLevels() As PriorityLevelInfo()
            Dim results() As Object = Me.Invoke("GetPriorityLevels", New Object(-1) {})
            Return CType(results(0),PriorityLevelInfo())
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as its user state.
        ''' </summary>
        Public Overloads Sub GetPriorityLevelsAsync()
            Me.GetPriorityLevelsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use and passes an empty argument array.
        ''' </summary>
        Public Overloads Sub GetPriorityLevelsAsync(ByVal userState As Object)
            If (Me.GetPriorityLevelsOperationCompleted Is Nothing) Then
                Me.GetPriorityLevelsOperationCompleted = AddressOf Me.OnGetPriorityLevelsOperationCompleted
            End If
            Me.InvokeAsync("GetPriorityLevels", New Object(-1) {}, Me.GetPriorityLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to GetPriorityLevelsCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnGetPriorityLevelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPriorityLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPriorityLevelsCompleted(Me, New GetPriorityLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the base protocol, which matches the pending call by the userState object
        ''' given to the Async overload. Calls started with the one-argument overloads passed
        ''' Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns true only for an address whose host name equals localhost, compared without
        ''' regard to case, on port 1024 or above. Nothing returns false before parsing. Any other
        ''' string that is not an absolute URI makes the Uri constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri supplies the scheme's default port when none is written. So an http address to
            ' localhost with no port counts as port 80 and fails, while localhost on port 8080
            ' passes. A numeric loopback address fails because only the host text is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for CreateIssueForProject. XmlSerializer writes each public property as an element
    ''' in the service namespace, after ProjectID inherited from BaseProjectRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/")>  _
    Public Class CreateIssueRequest
        Inherits BaseProjectRequest
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' A plain Integer, so a resolver that is never set is sent as 0.
        ''' </summary>
        Private resolverIDField As Integer
        
        ''' <summary>
        ''' Nullable, so the priority can be left unset. Because the property is marked IsNullable,
        ''' an unset value is written as an explicit nil element rather than being left out.
        ''' </summary>
        Private priorityLevelIDField As System.Nullable(Of Integer)
        
        Private relatedFileNameField As String
        
        ''' <summary>
        ''' Raw attachment bytes, sent together with RelatedFileName.
        ''' </summary>
        Private relatedFileField() As Byte
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ResolverID() As Integer
            Get
                Return Me.resolverIDField
            End Get
            Set
                Me.resolverIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable true, the element is always present in the request, either with a number
        ''' or marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PriorityLevelID() As System.Nullable(Of Integer)
            Get
                Return Me.priorityLevelIDField
            End Get
            Set
                Me.priorityLevelIDField = value
            End Set
        End Property
        
        Public Property RelatedFileName() As String
            Get
                Return Me.relatedFileNameField
            End Get
            Set
                Me.relatedFileNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as base64 text, which grows the payload by about a third: every 3 bytes of file
        ''' become 4 characters, so a 3000-byte file is sent as 4000 characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property RelatedFile() As Byte()
            Get
                Return Me.relatedFileField
            End Get
            Set
                Me.relatedFileField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base for requests tied to a project. Its XmlInclude lets the serializer recognize a
    ''' CreateIssueRequest wherever this base type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateIssueRequest))>  _
    Public Class BaseProjectRequest
        
        ''' <summary>
        ''' Plain Integer, so an unassigned project is serialized as 0.
        ''' </summary>
        Private projectIDField As Integer
        
        Public Property ProjectID() As Integer
            Get
                Return Me.projectIDField
            End Get
            Set
                Me.projectIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name and ID pair read from the array that GetPriorityLevels returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/")>  _
    Public Class PriorityLevelInfo
        
        Private nameField As String
        
        Private idField As Integer
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One element of the array that GetPeopleInProject returns, deserialized from the service
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/")>  _
    Public Class PersonInfo
        
        Private nameField As String
        
        Private idField As Integer
        
        ''' <summary>
        ''' Deserialized like the other string fields. An element that is absent from the reply
        ''' leaves it Nothing.
        ''' </summary>
        Private companyNameField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One element of the array that GetProjects returns. Its ID is an Integer, like the project_id
    ''' parameter of GetPeopleInProject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/")>  _
    Public Class ProjectInfo
        
        Private nameField As String
        
        Private idField As Integer
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base for requests tied to an issue. Its XmlInclude lets the serializer recognize an
    ''' AddCommentToIssueRequest wherever this base type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddCommentToIssueRequest))>  _
    Public Class BaseIssueRequest
        
        Private issueIDField As Integer
        
        Public Property IssueID() As Integer
            Get
                Return Me.issueIDField
            End Get
            Set
                Me.issueIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Payload for AddCommentToIssue. It derives from BaseIssueRequest, so IssueID comes from the
    ''' base and is written before the members declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.donedone.com/")>  _
    Public Class AddCommentToIssueRequest
        Inherits BaseIssueRequest
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Declared here rather than inherited, because this class derives from BaseIssueRequest,
        ''' not BaseProjectRequest.
        ''' </summary>
        Private projectIDField As Integer
        
        Private relatedFileNameField As String
        
        Private relatedFileField() As Byte
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property ProjectID() As Integer
            Get
                Return Me.projectIDField
            End Get
            Set
                Me.projectIDField = value
            End Set
        End Property
        
        Public Property RelatedFileName() As String
            Get
                Return Me.relatedFileNameField
            End Get
            Set
                Me.relatedFileNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as base64 text, so 3 bytes of attachment become 4 characters in the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property RelatedFile() As Byte()
            Get
                Return Me.relatedFileField
            End Get
            Set
                Me.relatedFileField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for LoginAsync. It keeps the raw results array and reads element 0
    ''' only after checking for failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response parts as the base protocol returned them. This array may hold nothing
        ''' useful when the call failed or was cancelled.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws if the call failed, wrapping Error, or if it was
        ''' cancelled. Element 0 is cast to Boolean only when neither happened.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for CreateIssueForProjectAsync, with the same guarded access pattern
    ''' as LoginCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateIssueForProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation before element 0 is cast to String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for AddCommentToIssueAsync.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddCommentToIssueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation. Otherwise it returns the service's string reply.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for GetProjectsAsync.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProjectsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation. Otherwise it returns element 0 cast to a ProjectInfo
        ''' array.
        ''' </summary>
        Public ReadOnly Property Result() As ProjectInfo()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProjectInfo())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for GetPeopleInProjectAsync.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPeopleInProjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation. Otherwise it returns element 0 cast to a PersonInfo
        ''' array.
        ''' </summary>
        Public ReadOnly Property Result() As PersonInfo()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PersonInfo())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for GetPriorityLevelsAsync.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPriorityLevelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on failure or cancellation. Otherwise it returns element 0 cast to a
        ''' PriorityLevelInfo array.
        ''' </summary>
        Public ReadOnly Property Result() As PriorityLevelInfo()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PriorityLevelInfo())
            End Get
        End Property
    End Class
End Namespace
