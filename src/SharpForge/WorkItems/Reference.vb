' Acts as a SOAP client for a work-item service: V1WorkItems offers three operations (attach a
' file to a new work item, attach a file to an existing one, check the user). Each operation has a
' blocking form built on Invoke and an asynchronous form built on InvokeAsync that reports through
' a completion event. Before any call, the caller fills an Access header with user name, password
' and portal URL and assigns it to AccessValue, and each operation serializes it as a SOAP header.
' The constructor reads the endpoint from application settings and turns on default credentials
' for a localhost endpoint on a high port; the shadowed Url and UseDefaultCredentials properties
' keep that choice consistent. EntityBaseCore and EntityBase are abstract roots whose include
' lists let the XML serializer handle the derived entity types.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.WorkItems
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="V1WorkItemsSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks())),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityBaseCore))>  _
    Partial Public Class V1WorkItems
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for AccessValue. The SoapHeader attributes on the operations name the
        ''' AccessValue member, so whatever it holds at the moment of a call is what travels in the
        ''' header.
        ''' </summary>
        Private accessValueField As Access
        
        ''' <summary>
        ''' Completion callbacks, one per operation. Each is created on the first async call of its
        ''' operation and reused on later calls, so no new delegate is built each time.
        ''' </summary>
        Private AttachFileToNewWorkItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AttachFileToExistingWorkItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller sets UseDefaultCredentials through this class, or when the
        ''' constructor saw a non-local URL. While it is False, the Url setter may switch default
        ''' credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base protocol is set up first, because the next line goes through the shadowed
            ' Url setter, which reads MyBase.Url.
            MyBase.New
            ' The endpoint comes from application settings. At this point MyBase.Url still has its
            ' initial value, which IsLocalFileSystemWebService treats as not local, so the
            ' setter's local-to-remote check cannot fire here.
            Me.Url = My.MySettings.Default.RallaLin_SharpForge_WorkItems_V1WorkItems
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, which marks the choice explicit. The
                ' next line resets the flag, so the Url setter can still undo this automatic
                ' choice later.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as explicitly configured, so later Url changes never
                ' touch the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Header object sent with every operation. Assign it before calling, since each operation
        ''' reads it when the request is built.
        ''' </summary>
        Public Property AccessValue() As Access
            Get
                Return Me.accessValueField
            End Get
            Set
                ' Only the reference is stored, so changes made to the Access object afterwards
                ' are seen by later calls.
                Me.accessValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows hides the base Url rather than overriding it, so code that holds this object
        ''' typed as SoapHttpClientProtocol bypasses the logic below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the constructor picked a localhost endpoint on port 8080 and set
                ' default credentials without the flag. Assigning a remote URL on port 80 then
                ' finds the old URL local, the flag False and the new URL not local, so default
                ' credentials are turned off before the switch. Moving from one local port to
                ' another leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays False; going through the shadowed
                    ' setter would mark the choice explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the test needs the old value still in
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even of the current value, stops the Url setter
        ''' from changing credentials afterwards.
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
        
        '''<remarks/>
        Public Event AttachFileToNewWorkItemCompleted As AttachFileToNewWorkItemCompletedEventHandler
        
        '''<remarks/>
        Public Event AttachFileToExistingWorkItemCompleted As AttachFileToExistingWorkItemCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateUserCompleted As ValidateUserCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AttachFileToNewWorkItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttachFileToNewWorkItem(ByVal projectCode As String, ByRef workItem As WorkItems, ByVal file As ProjectFiles, ByRef saveFileMessage As String) As <System.Xml.Serialization.XmlElementAttribute("saveFileStatus")> SaveFileStatus
            ' The request array holds only the three values the service receives. The incoming
            ' value of saveFileMessage is never sent, so it works purely as an output. Invoke
            ' blocks until the response arrives and throws on a SOAP fault or transport error, in
            ' which case none of the ByRef parameters is changed.
            Dim results() As Object = Me.Invoke("AttachFileToNewWorkItem", New Object() {projectCode, workItem, file})
            ' Slot 1 replaces the caller's workItem variable with the object read from the
            ' response, so any other reference still pointing at the old object is not updated.
            workItem = CType(results(1),WorkItems)
            saveFileMessage = CType(results(2),String)
            ' Slot 0 is the operation's return value, read from the saveFileStatus element. The
            ' outputs follow it in the order of the ByRef parameters.
            Return CType(results(0),SaveFileStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AttachFileToNewWorkItemAsync(ByVal projectCode As String, ByVal workItem As WorkItems, ByVal file As ProjectFiles)
            ' Passing Nothing as user state makes the completion event's UserState Nothing, so
            ' overlapping calls cannot be told apart by it.
            Me.AttachFileToNewWorkItemAsync(projectCode, workItem, file, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AttachFileToNewWorkItemAsync(ByVal projectCode As String, ByVal workItem As WorkItems, ByVal file As ProjectFiles, ByVal userState As Object)
            ' Lazy creation: the delegate is built on the first async call, and the field keeps it
            ' for the life of the proxy.
            If (Me.AttachFileToNewWorkItemOperationCompleted Is Nothing) Then
                Me.AttachFileToNewWorkItemOperationCompleted = AddressOf Me.OnAttachFileToNewWorkItemOperationCompleted
            End If
            ' Returns at once. Unlike the blocking form, the updated work item and the message
            ' come back only inside the Results array handed to the completion event.
            Me.InvokeAsync("AttachFileToNewWorkItem", New Object() {projectCode, workItem, file}, Me.AttachFileToNewWorkItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg is the InvokeCompletedEventArgs built by the base
        ''' class, and its Results, Error, Cancelled and UserState are copied into the event
        ''' arguments.
        ''' </summary>
        Private Sub OnAttachFileToNewWorkItemOperationCompleted(ByVal arg As Object)
            ' AttachFileToNewWorkItemCompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. Nothing means no handler is attached, so the result is
            ' dropped without building any arguments.
            If (Not (Me.AttachFileToNewWorkItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results may hold no usable values when Error is set or the call was cancelled;
                ' it is passed on unchanged together with those flags.
                RaiseEvent AttachFileToNewWorkItemCompleted(Me, New AttachFileToNewWorkItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AttachFileToExistingWorkItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttachFileToExistingWorkItem(ByVal workItemId As Integer, ByVal file As ProjectFiles, ByRef saveFileMessage As String, ByRef projectCode As String) As <System.Xml.Serialization.XmlElementAttribute("saveFileStatus")> SaveFileStatus
            ' Only the id and the file are sent. Both ByRef strings are outputs, and their
            ' incoming values are ignored.
            Dim results() As Object = Me.Invoke("AttachFileToExistingWorkItem", New Object() {workItemId, file})
            saveFileMessage = CType(results(1),String)
            ' Slots 1 and 2 fill saveFileMessage and projectCode in that order. Reordering the
            ' ByRef parameters would not change which slot each one reads.
            projectCode = CType(results(2),String)
            ' Slot 0 holds the status returned by the operation.
            Return CType(results(0),SaveFileStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AttachFileToExistingWorkItemAsync(ByVal workItemId As Integer, ByVal file As ProjectFiles)
            ' Delegates with a Nothing user state, as the other parameterless overloads do.
            Me.AttachFileToExistingWorkItemAsync(workItemId, file, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AttachFileToExistingWorkItemAsync(ByVal workItemId As Integer, ByVal file As ProjectFiles, ByVal userState As Object)
            If (Me.AttachFileToExistingWorkItemOperationCompleted Is Nothing) Then
                ' Built once and cached in the field, the same way as for the new-work-item path.
                Me.AttachFileToExistingWorkItemOperationCompleted = AddressOf Me.OnAttachFileToExistingWorkItemOperationCompleted
            End If
            ' The integer id is boxed into the request array, and both output strings arrive only
            ' through the completion event's Results.
            Me.InvokeAsync("AttachFileToExistingWorkItem", New Object() {workItemId, file}, Me.AttachFileToExistingWorkItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttachFileToExistingWorkItemOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so no arguments are built when nothing listens.
            If (Not (Me.AttachFileToExistingWorkItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AttachFileToExistingWorkItemCompleted(Me, New AttachFileToExistingWorkItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue")>  _
        Public Function ValidateUser() As Boolean
            ' The argument array has zero length: the operation takes no body parameters and
            ' relies on the AccessValue header alone for its input.
            Dim results() As Object = Me.Invoke("ValidateUser", New Object(-1) {})
            ' With Option Strict Off, a Nothing slot would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync()
            ' Passes Nothing as user state, so the completion event cannot tell overlapping calls
            ' apart.
            Me.ValidateUserAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync(ByVal userState As Object)
            If (Me.ValidateUserOperationCompleted Is Nothing) Then
                ' Cached after the first async call so that later calls reuse the same delegate.
                Me.ValidateUserOperationCompleted = AddressOf Me.OnValidateUserOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking form; the Boolean answer arrives
            ' in the completion event's Results.
            Me.InvokeAsync("ValidateUser", New Object(-1) {}, Me.ValidateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateUserOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached to ValidateUserCompleted, so the outcome
            ' is discarded.
            If (Not (Me.ValidateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateUserCompleted(Me, New ValidateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which cancels the pending call started with a matching
            ' userState; that call's completion event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local development server: the host must equal
        ''' localhost in any letter case, and the port must be 1024 or more.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before the Uri constructor can reject it, which is what keeps
            ' the first Url assignment in the constructor from throwing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes this constructor throw UriFormatException,
            ' which surfaces from the Url setter or from the class constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: host LocalHost on port 8080 passes. Plain localhost without a port gets the
            ' scheme default, 80 for http, and fails. A named server on 8080 also fails. A numeric
            ' loopback address is not matched either, since only the host name is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://tempuri.org/", IsNullable:=false)>  _
    Partial Public Class Access
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' SOAP header carrying the caller's user name, password and portal URL. Because the class
        ''' derives from SoapHeader, an instance assigned to AccessValue is written into the
        ''' envelope header of each operation that names that member.
        ''' </summary>
        Private usernameField As String
        
        Private passwordField As String
        
        Private portalUrlField As String
        
        ''' <summary>
        ''' Collects XML attributes on the header element that match no declared property and writes
        ''' them back out on serialization, so extra attributes survive a round trip.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                ' Stored exactly as given; nothing here trims or validates the value.
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property portalUrl() As String
            Get
                Return Me.portalUrlField
            End Get
            Set
                ' Any string is accepted; it only takes effect as part of the header sent with a
                ' call.
                Me.portalUrlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                ' Nothing means no extra attributes are written when the header is serialized.
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItems)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MembershipBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Users)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RolesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachmentsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFilesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFilesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleasesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachmentsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRolesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUserBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PathsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsersBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecordsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettingsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDataBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinksBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistoryBase))>  _
    Partial Public MustInherit Class EntityBaseCore
        
        ''' <summary>
        ''' Abstract root of the entity types. Its XmlInclude list names the derived types, so a
        ''' member declared as this class or as Object can hold any of them and round-trips through
        ''' an xsi:type attribute. A type missing from the list makes XmlSerializer reject instances
        ''' of it when writing.
        ''' </summary>
        Private tagField As Object
        
        '''<remarks/>
        Public Property Tag() As Object
            Get
                Return Me.tagField
            End Get
            Set
                ' Tag is typed Object, so whatever is stored must be a type the serializer knows,
                ' or writing the entity fails. EntityBase derives from this class, adds no members
                ' and repeats the include list of derived types, so both roots accept the same
                ' entity subtypes.
                Me.tagField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItems)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemHistoryBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Portals)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Applications)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Membership)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MembershipBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Users)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemVotesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Roles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RolesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Forums)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachmentsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFilesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFilesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleasesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTracked)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseTrackedBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachments)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemAttachmentsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationPermissionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassifications)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRolesBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUser)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationPerUserBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Paths)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PathsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsers)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonalizationAllUsersBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecords)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemTimeRecordsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettings)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PortalSettingsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldData)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDataBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroups)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemCustomFieldDefinitionsForGroupsBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinks)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinksBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemLinkTypesBase))>  _
    Partial Public MustInherit Class EntityBase
        Inherits EntityBaseCore
    End Class
    
End Namespace
