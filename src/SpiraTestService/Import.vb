' Wraps a remote SOAP service as a client proxy. Each remote operation gets a blocking method,
' which passes its arguments to the base class Invoke and converts the first element of the reply.
' It also gets two ...Async overloads that start the same call through InvokeAsync. Every
' asynchronous operation keeps one lazily created SendOrPostCallback field, which routes
' completion into a private On...OperationCompleted method; that method raises the matching public
' ...Completed event only when a handler is attached. The endpoint comes from application settings
' in the constructor. The shadowed Url and UseDefaultCredentials properties share one flag, so
' default credentials switched on for a localhost endpoint are dropped when the proxy moves to
' another host, unless the caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SpiraTestService
    
    ''' <summary>
    ''' Binds the proxy to the SOAP binding named ImportSoap; every SoapDocumentMethod attribute
    ''' below repeats the same namespace for request and response elements, so changing it here
    ''' without changing those would make the sent and expected element names disagree.
    ''' DebuggerStepThrough makes the debugger step over all members, and DesignerCategory "code"
    ''' opens the class in the code editor rather than a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ImportSoap", [Namespace]:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/")>  _
    Public Class Import
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for ConnectToProjectAsync; it stays Nothing until the first
        ''' asynchronous call, then the same delegate instance serves every later and overlapping
        ''' call of that operation.
        ''' </summary>
        Private ConnectToProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily filled callback pattern, used only by the CreateProjectAsync overloads; each
        ''' operation has its own field so one operation's completion never reaches another
        ''' operation's event.
        ''' </summary>
        Private CreateProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for AddUserAsync, created on the first asynchronous call and kept for the life
        ''' of the proxy instance.
        ''' </summary>
        Private AddUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRequirementTestCoverageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveRequirementTestCoverageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRequirementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveIncidentPrioritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveIncidentSeveritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveIncidentTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveIncidentStatusesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RetrieveNewIncidentsAsync; like the others it points at a private method of
        ''' this instance, so it keeps no state of its own beyond the target.
        ''' </summary>
        Private RetrieveNewIncidentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveIncidentByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateRequirementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTestCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRequirement2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateTestRunOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SaveTestRunAsync, filled in on first use.
        ''' </summary>
        Private SaveTestRunOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestSetFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestSetTestCaseMappingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestStepOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveDataMappingEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDataMappingEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveLastRunDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveRunFailureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveRunSuccessOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveRunWarningOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWebServerUrlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateTestCaseParameterTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestCaseParameterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SaveProjectCustomPropertiesPropertiesAsync; the doubled word in the name is
        ''' kept because the names of the field, the handler and the remote operation are all built
        ''' from it.
        ''' </summary>
        Private SaveProjectCustomPropertiesPropertiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTestStepLinkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveProjectCustomPropertiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveArtifactCustomPropertiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCustomListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCustomListValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateArtifactCustomPropertiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCustomPropertiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentSeverityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentPriorityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentResolutionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveServerDateTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DisconnectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback fields, used by RetrieveProjectListAsync.
        ''' </summary>
        Private RetrieveProjectListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller assigns UseDefaultCredentials through this class, or when the
        ''' constructor starts with a non-local address; while it is False, the Url setter may
        ''' switch default credentials back off when the proxy leaves a localhost endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from settings and decides the starting credential mode; the order of
        ''' the two assignments in the local branch matters, see below.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below rather than the base
            ' property, so even the first address passes through the credential rule.
            Me.Url = My.MySettings.Default.RallaLin_SpiraTestService_Import
            ' Example: a setting naming host localhost on port 8080 passes the test (port 8080 is
            ' at least 1024), so default credentials are turned on; localhost on the default HTTP
            ' port 80 fails it and takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed UseDefaultCredentials setter, which also sets the flag
                ' to True; the next line has to follow it to undo that.
                Me.UseDefaultCredentials = true
                ' Marks the automatic choice as implicit. If the two lines were swapped, the
                ' setter would leave the flag True and a later move to a remote Url could never
                ' drop the credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as a settled choice, so later Url changes
                ' never alter UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url rather than overriding it, so this logic runs only when the
        ''' proxy is reached through a variable typed as this class; a reference typed as
        ''' SoapHttpClientProtocol sets the base property directly and skips the credential rule.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the current address is local, the credentials were
                ' never chosen by the caller, and the new address is not local. Trace: constructed
                ' on localhost port 8080 (credentials on, flag False), then set to a remote host,
                ' which turns the credentials off. If the caller had assigned
                ' UseDefaultCredentials, the flag is True and the credentials stay as set.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays False; going through
                    ' Me.UseDefaultCredentials would mark the choice explicit and freeze it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the test, because the test reads the old
                ' address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller made a choice; reads pass
        ''' straight through.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, even one repeating the value already in
                ' effect, and from then on the Url setter never changes credentials for this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when a ConnectToProjectAsync call finishes; handlers attached after completion
        ''' miss it, because the completion method tests for handlers at that moment.
        ''' </summary>
        Public Event ConnectToProjectCompleted As ConnectToProjectCompletedEventHandler
        
        Public Event CreateProjectCompleted As CreateProjectCompletedEventHandler
        
        Public Event AddUserCompleted As AddUserCompletedEventHandler
        
        Public Event AddRequirementTestCoverageCompleted As AddRequirementTestCoverageCompletedEventHandler
        
        ''' <summary>
        ''' Operations whose blocking form returns nothing, like this one, raise their event with a
        ''' plain AsyncCompletedEventArgs that carries only the error, cancel flag and user state.
        ''' </summary>
        Public Event RemoveRequirementTestCoverageCompleted As RemoveRequirementTestCoverageCompletedEventHandler
        
        Public Event AddRequirementCompleted As AddRequirementCompletedEventHandler
        
        ''' <summary>
        ''' Raised for RetrieveIncidentPrioritiesAsync; its args type receives the raw results array
        ''' from which the IncidentData is read.
        ''' </summary>
        Public Event RetrieveIncidentPrioritiesCompleted As RetrieveIncidentPrioritiesCompletedEventHandler
        
        Public Event RetrieveIncidentSeveritiesCompleted As RetrieveIncidentSeveritiesCompletedEventHandler
        
        Public Event RetrieveIncidentTypesCompleted As RetrieveIncidentTypesCompletedEventHandler
        
        Public Event RetrieveIncidentStatusesCompleted As RetrieveIncidentStatusesCompletedEventHandler
        
        Public Event RetrieveNewIncidentsCompleted As RetrieveNewIncidentsCompletedEventHandler
        
        Public Event RetrieveIncidentByIdCompleted As RetrieveIncidentByIdCompletedEventHandler
        
        Public Event UpdateIncidentCompleted As UpdateIncidentCompletedEventHandler
        
        Public Event UpdateRequirementCompleted As UpdateRequirementCompletedEventHandler
        
        Public Event UpdateTestCaseCompleted As UpdateTestCaseCompletedEventHandler
        
        Public Event AddRequirement2Completed As AddRequirement2CompletedEventHandler
        
        Public Event AddTestFolderCompleted As AddTestFolderCompletedEventHandler
        
        Public Event CreateTestRunCompleted As CreateTestRunCompletedEventHandler
        
        Public Event SaveTestRunCompleted As SaveTestRunCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddAttachmentAsync; it reports completion of the whole upload, since the
        ''' request body, including the encoded bytes, is sent as one message.
        ''' </summary>
        Public Event AddAttachmentCompleted As AddAttachmentCompletedEventHandler
        
        Public Event AddTestSetFolderCompleted As AddTestSetFolderCompletedEventHandler
        
        Public Event AddTestSetCompleted As AddTestSetCompletedEventHandler
        
        Public Event AddTestSetTestCaseMappingCompleted As AddTestSetTestCaseMappingCompletedEventHandler
        
        Public Event AddTestCaseCompleted As AddTestCaseCompletedEventHandler
        
        Public Event AddTestStepCompleted As AddTestStepCompletedEventHandler
        
        Public Event RetrieveDataMappingEntriesCompleted As RetrieveDataMappingEntriesCompletedEventHandler
        
        Public Event SaveDataMappingEntriesCompleted As SaveDataMappingEntriesCompletedEventHandler
        
        Public Event RetrieveLastRunDateCompleted As RetrieveLastRunDateCompletedEventHandler
        
        Public Event SaveRunFailureCompleted As SaveRunFailureCompletedEventHandler
        
        Public Event SaveRunSuccessCompleted As SaveRunSuccessCompletedEventHandler
        
        Public Event SaveRunWarningCompleted As SaveRunWarningCompletedEventHandler
        
        Public Event GetWebServerUrlCompleted As GetWebServerUrlCompletedEventHandler
        
        Public Event CreateTestCaseParameterTokenCompleted As CreateTestCaseParameterTokenCompletedEventHandler
        
        Public Event AddTestCaseParameterCompleted As AddTestCaseParameterCompletedEventHandler
        
        Public Event SaveProjectCustomPropertiesPropertiesCompleted As SaveProjectCustomPropertiesPropertiesCompletedEventHandler
        
        Public Event AddTestStepLinkCompleted As AddTestStepLinkCompletedEventHandler
        
        Public Event RetrieveProjectCustomPropertiesCompleted As RetrieveProjectCustomPropertiesCompletedEventHandler
        
        Public Event RetrieveArtifactCustomPropertiesCompleted As RetrieveArtifactCustomPropertiesCompletedEventHandler
        
        Public Event AddCustomListCompleted As AddCustomListCompletedEventHandler
        
        Public Event AddCustomListValueCompleted As AddCustomListValueCompletedEventHandler
        
        Public Event UpdateArtifactCustomPropertiesCompleted As UpdateArtifactCustomPropertiesCompletedEventHandler
        
        Public Event AddCustomPropertiesCompleted As AddCustomPropertiesCompletedEventHandler
        
        Public Event AddIncidentSeverityCompleted As AddIncidentSeverityCompletedEventHandler
        
        Public Event AddIncidentTypeCompleted As AddIncidentTypeCompletedEventHandler
        
        Public Event AddIncidentStatusCompleted As AddIncidentStatusCompletedEventHandler
        
        Public Event AddIncidentPriorityCompleted As AddIncidentPriorityCompletedEventHandler
        
        Public Event AddIncidentResolutionCompleted As AddIncidentResolutionCompletedEventHandler
        
        Public Event AddIncidentCompleted As AddIncidentCompletedEventHandler
        
        Public Event AddTaskCompleted As AddTaskCompletedEventHandler
        
        Public Event RetrieveServerDateTimeCompleted As RetrieveServerDateTimeCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AuthenticateAsync; the args carry the reply as received, and Error is set
        ''' instead when the call failed.
        ''' </summary>
        Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler
        
        Public Event DisconnectCompleted As DisconnectCompletedEventHandler
        
        ''' <summary>
        ''' Last completion event, for RetrieveProjectListAsync.
        ''' </summary>
        Public Event RetrieveProjectListCompleted As RetrieveProjectListCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call: the base Invoke sends projectId as the single request element and waits
        ''' for the reply; a SOAP fault or transport failure comes out as an exception from Invoke,
        ''' not as a False result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/ConnectToProject", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectToProject(ByVal projectId As Integer) As Boolean
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly, and the array order must match the parameter list.
            Dim results() As Object = Me.Invoke("ConnectToProject", New Object() {projectId})
            ' Element 0 of the results array is the return value; under VB conversion rules a
            ' Nothing there becomes False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers of ConnectToProjectCompleted cannot tell
        ''' overlapping calls made through this overload apart.
        ''' </summary>
        Public Overloads Sub ConnectToProjectAsync(ByVal projectId As Integer)
            Me.ConnectToProjectAsync(projectId, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completed event args and is the key CancelAsync
        ''' uses to find this call; the base class rejects a state object that is still in use by a
        ''' pending call.
        ''' </summary>
        Public Overloads Sub ConnectToProjectAsync(ByVal projectId As Integer, ByVal userState As Object)
            ' The delegate is built on first use only. Two threads racing here would each build a
            ' delegate to the same method, so whichever is stored behaves the same.
            If (Me.ConnectToProjectOperationCompleted Is Nothing) Then
                Me.ConnectToProjectOperationCompleted = AddressOf Me.OnConnectToProjectOperationCompleted
            End If
            ' Returns at once. The base class captures the caller's synchronization context when
            ' the call starts, so the callback is posted back there, for example to a UI thread.
            Me.InvokeAsync("ConnectToProject", New Object() {projectId}, Me.ConnectToProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs boxed as Object and turns it into the
        ''' event's own argument type.
        ''' </summary>
        Private Sub OnConnectToProjectOperationCompleted(ByVal arg As Object)
            ' ConnectToProjectCompletedEvent is the hidden backing field VB creates for the event;
            ' with no handler attached, the reply is dropped and no args object is built.
            If (Not (Me.ConnectToProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands over the raw results array rather than a converted Boolean, and forwards
                ' Error and Cancelled, so a handler has to check those before trusting the result.
                RaiseEvent ConnectToProjectCompleted(Me, New ConnectToProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends name, description and url in that order and returns the Integer found in the first
        ''' element of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/CreateProject", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProject(ByVal name As String, ByVal description As String, ByVal url As String) As Integer
            ' The parameter called url is request data only; it does not change the endpoint this
            ' proxy talks to, which stays in Me.Url.
            Dim results() As Object = Me.Invoke("CreateProject", New Object() {name, description, url})
            ' A reply with no value converts to 0, which callers cannot tell from a genuine 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Convenience form with no state object; it forwards to the four-argument overload.
        ''' </summary>
        Public Overloads Sub CreateProjectAsync(ByVal name As String, ByVal description As String, ByVal url As String)
            Me.CreateProjectAsync(name, description, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order matches the blocking call, and the array built below is what gets
        ''' serialized, so an edit to one list must be made to the other as well.
        ''' </summary>
        Public Overloads Sub CreateProjectAsync(ByVal name As String, ByVal description As String, ByVal url As String, ByVal userState As Object)
            If (Me.CreateProjectOperationCompleted Is Nothing) Then
                Me.CreateProjectOperationCompleted = AddressOf Me.OnCreateProjectOperationCompleted
            End If
            ' The completion lands in OnCreateProjectOperationCompleted through the stored
            ' delegate.
            Me.InvokeAsync("CreateProject", New Object() {name, description, url}, Me.CreateProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProjectOperationCompleted(ByVal arg As Object)
            ' No handler attached means the finished call's Integer is discarded silently.
            If (Not (Me.CreateProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' CreateProjectCompletedEventArgs receives the whole results array; the Integer is
                ' in element 0.
                RaiseEvent CreateProjectCompleted(Me, New CreateProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine values go out in declaration order. The two Booleans and projectRoleId are boxed
        ''' into the Object array, and the password travels as an ordinary string element of the
        ''' request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddUser", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUser(ByVal firstName As String, ByVal middleInitial As String, ByVal lastName As String, ByVal userName As String, ByVal emailAddress As String, ByVal password As String, ByVal isAdmin As Boolean, ByVal isActive As Boolean, ByVal projectRoleId As Integer) As Integer
            ' The Object array must list the nine values in the same order as the SOAP parameters;
            ' a swapped pair of strings such as firstName and lastName would serialize without
            ' error under the wrong element names.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {firstName, middleInitial, lastName, userName, emailAddress, password, isAdmin, isActive, projectRoleId})
            ' The reply's first element becomes the Integer result, and 0 if it is absent.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state to the ten-argument overload.
        ''' </summary>
        Public Overloads Sub AddUserAsync(ByVal firstName As String, ByVal middleInitial As String, ByVal lastName As String, ByVal userName As String, ByVal emailAddress As String, ByVal password As String, ByVal isAdmin As Boolean, ByVal isActive As Boolean, ByVal projectRoleId As Integer)
            Me.AddUserAsync(firstName, middleInitial, lastName, userName, emailAddress, password, isAdmin, isActive, projectRoleId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same nine values plus userState; the state is not sent to the service and only comes
        ''' back in the completed event.
        ''' </summary>
        Public Overloads Sub AddUserAsync(ByVal firstName As String, ByVal middleInitial As String, ByVal lastName As String, ByVal userName As String, ByVal emailAddress As String, ByVal password As String, ByVal isAdmin As Boolean, ByVal isActive As Boolean, ByVal projectRoleId As Integer, ByVal userState As Object)
            If (Me.AddUserOperationCompleted Is Nothing) Then
                Me.AddUserOperationCompleted = AddressOf Me.OnAddUserOperationCompleted
            End If
            ' Starts the request and returns without waiting; exceptions from the service appear
            ' later as the event's Error, not as a throw here.
            Me.InvokeAsync("AddUser", New Object() {firstName, middleInitial, lastName, userName, emailAddress, password, isAdmin, isActive, projectRoleId}, Me.AddUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddUserOperationCompleted(ByVal arg As Object)
            ' Skips building args when nobody listens to AddUserCompleted.
            If (Not (Me.AddUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancel flag and state in AddUserCompletedEventArgs.
                RaiseEvent AddUserCompleted(Me, New AddUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no return value: Invoke's results array is ignored, so the only sign of success is
        ''' that Invoke returns without an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddRequirementTestCoverage", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddRequirementTestCoverage(ByVal requirementId As Integer, ByVal testCaseId As Integer)
            ' requirementId goes first and testCaseId second; both are Integers, so swapping them
            ' would still serialize and send the values under each other's element names.
            Me.Invoke("AddRequirementTestCoverage", New Object() {requirementId, testCaseId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddRequirementTestCoverageAsync(ByVal requirementId As Integer, ByVal testCaseId As Integer)
            Me.AddRequirementTestCoverageAsync(requirementId, testCaseId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event for this call carries no result, so userState is the only way for a handler to
        ''' link the completion to the ids that were sent.
        ''' </summary>
        Public Overloads Sub AddRequirementTestCoverageAsync(ByVal requirementId As Integer, ByVal testCaseId As Integer, ByVal userState As Object)
            If (Me.AddRequirementTestCoverageOperationCompleted Is Nothing) Then
                Me.AddRequirementTestCoverageOperationCompleted = AddressOf Me.OnAddRequirementTestCoverageOperationCompleted
            End If
            ' Same two-element array as the blocking call.
            Me.InvokeAsync("AddRequirementTestCoverage", New Object() {requirementId, testCaseId}, Me.AddRequirementTestCoverageOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRequirementTestCoverageOperationCompleted(ByVal arg As Object)
            ' Without a handler the completion, including any error, goes unnoticed.
            If (Not (Me.AddRequirementTestCoverageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the framework's AsyncCompletedEventArgs because there is no result;
                ' invokeArgs.Results is not passed on.
                RaiseEvent AddRequirementTestCoverageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of AddRequirementTestCoverage with the same two Integer parameters in the
        ''' same order; like it, it reports success only by not throwing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RemoveRequirementTestCoverage", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RemoveRequirementTestCoverage(ByVal requirementId As Integer, ByVal testCaseId As Integer)
            ' Any failure comes out of Invoke as an exception; nothing is returned.
            Me.Invoke("RemoveRequirementTestCoverage", New Object() {requirementId, testCaseId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RemoveRequirementTestCoverageAsync(ByVal requirementId As Integer, ByVal testCaseId As Integer)
            Me.RemoveRequirementTestCoverageAsync(requirementId, testCaseId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same pair plus a state object that is echoed back in the completed event.
        ''' </summary>
        Public Overloads Sub RemoveRequirementTestCoverageAsync(ByVal requirementId As Integer, ByVal testCaseId As Integer, ByVal userState As Object)
            If (Me.RemoveRequirementTestCoverageOperationCompleted Is Nothing) Then
                Me.RemoveRequirementTestCoverageOperationCompleted = AddressOf Me.OnRemoveRequirementTestCoverageOperationCompleted
            End If
            ' Returns immediately; the stored delegate receives the completion later.
            Me.InvokeAsync("RemoveRequirementTestCoverage", New Object() {requirementId, testCaseId}, Me.RemoveRequirementTestCoverageOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveRequirementTestCoverageOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field so no args object is created when nobody is
            ' subscribed.
            If (Not (Me.RemoveRequirementTestCoverageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes only error, cancellation and state, since the operation has no result.
                RaiseEvent RemoveRequirementTestCoverageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven arguments. It differs from AddRequirement2 only in the sixth element, called
        ''' indentPosition here and parentRequirementId there; both are Integers, so calling the
        ''' wrong operation with the right number would still succeed on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddRequirement", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRequirement(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal indentPosition As Integer, ByVal authorUserId As Integer) As Integer
            ' Array order follows the parameter list exactly, with the two strings in positions
            ' four and five.
            Dim results() As Object = Me.Invoke("AddRequirement", New Object() {releaseId, statusId, importanceId, requirementName, requirementDescription, indentPosition, authorUserId})
            ' The Integer result comes from element 0 of the reply, or 0 if that element is
            ' missing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddRequirementAsync(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal indentPosition As Integer, ByVal authorUserId As Integer)
            Me.AddRequirementAsync(releaseId, statusId, importanceId, requirementName, requirementDescription, indentPosition, authorUserId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven values plus userState.
        ''' </summary>
        Public Overloads Sub AddRequirementAsync(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal indentPosition As Integer, ByVal authorUserId As Integer, ByVal userState As Object)
            If (Me.AddRequirementOperationCompleted Is Nothing) Then
                Me.AddRequirementOperationCompleted = AddressOf Me.OnAddRequirementOperationCompleted
            End If
            ' Serializes the same seven-element array as the blocking form and returns without
            ' waiting.
            Me.InvokeAsync("AddRequirement", New Object() {releaseId, statusId, importanceId, requirementName, requirementDescription, indentPosition, authorUserId}, Me.AddRequirementOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRequirementOperationCompleted(ByVal arg As Object)
            ' No handler attached means the result is dropped.
            If (Not (Me.AddRequirementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type reads the Integer out of the results array passed here.
                RaiseEvent AddRequirementCompleted(Me, New AddRequirementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an IncidentData deserialized from the reply; a reply with
        ''' no element gives Nothing, which CType passes through unchanged for a reference type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveIncidentPriorities", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveIncidentPriorities() As IncidentData
            ' New Object(-1) {} is a zero-length array, since VB array bounds give the upper
            ' index, so the request body has no parameter elements.
            Dim results() As Object = Me.Invoke("RetrieveIncidentPriorities", New Object(-1) {})
            ' The cast fails with an exception only if element 0 holds some other type, which the
            ' serializer's metadata for this method rules out.
            Return CType(results(0),IncidentData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentPrioritiesAsync()
            Me.RetrieveIncidentPrioritiesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The only argument is the state object that comes back in the completed event.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentPrioritiesAsync(ByVal userState As Object)
            If (Me.RetrieveIncidentPrioritiesOperationCompleted Is Nothing) Then
                Me.RetrieveIncidentPrioritiesOperationCompleted = AddressOf Me.OnRetrieveIncidentPrioritiesOperationCompleted
            End If
            ' Sends the same empty parameter array as the blocking form.
            Me.InvokeAsync("RetrieveIncidentPriorities", New Object(-1) {}, Me.RetrieveIncidentPrioritiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveIncidentPrioritiesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the retrieved data is discarded.
            If (Not (Me.RetrieveIncidentPrioritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The IncidentData reaches the handler inside the results array given to the args
                ' object.
                RaiseEvent RetrieveIncidentPrioritiesCompleted(Me, New RetrieveIncidentPrioritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as RetrieveIncidentPriorities: no arguments, one IncidentData back, and
        ''' Nothing when the reply holds no element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveIncidentSeverities", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveIncidentSeverities() As IncidentData
            ' Zero-length argument array; the operation name alone selects what is requested.
            Dim results() As Object = Me.Invoke("RetrieveIncidentSeverities", New Object(-1) {})
            ' Reference-type cast, so an empty reply yields Nothing rather than an exception.
            Return CType(results(0),IncidentData)
        End Function
        
        Public Overloads Sub RetrieveIncidentSeveritiesAsync()
            Me.RetrieveIncidentSeveritiesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Echoes userState back in RetrieveIncidentSeveritiesCompleted.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentSeveritiesAsync(ByVal userState As Object)
            If (Me.RetrieveIncidentSeveritiesOperationCompleted Is Nothing) Then
                Me.RetrieveIncidentSeveritiesOperationCompleted = AddressOf Me.OnRetrieveIncidentSeveritiesOperationCompleted
            End If
            ' Asynchronous form of the same empty-argument request.
            Me.InvokeAsync("RetrieveIncidentSeverities", New Object(-1) {}, Me.RetrieveIncidentSeveritiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveIncidentSeveritiesOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.RetrieveIncidentSeveritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results array, error, cancel flag and state go to the dedicated args type.
                RaiseEvent RetrieveIncidentSeveritiesCompleted(Me, New RetrieveIncidentSeveritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves another IncidentData with no arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveIncidentTypes", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveIncidentTypes() As IncidentData
            ' Zero-length argument array.
            Dim results() As Object = Me.Invoke("RetrieveIncidentTypes", New Object(-1) {})
            ' Nothing passes through unchanged if the reply carries no element.
            Return CType(results(0),IncidentData)
        End Function
        
        Public Overloads Sub RetrieveIncidentTypesAsync()
            Me.RetrieveIncidentTypesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object is the only way to tell two overlapping calls apart in the event.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentTypesAsync(ByVal userState As Object)
            If (Me.RetrieveIncidentTypesOperationCompleted Is Nothing) Then
                Me.RetrieveIncidentTypesOperationCompleted = AddressOf Me.OnRetrieveIncidentTypesOperationCompleted
            End If
            ' Returns at once; the completion is routed through the stored delegate.
            Me.InvokeAsync("RetrieveIncidentTypes", New Object(-1) {}, Me.RetrieveIncidentTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveIncidentTypesOperationCompleted(ByVal arg As Object)
            ' Tests the backing field of RetrieveIncidentTypesCompleted.
            If (Not (Me.RetrieveIncidentTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results array rather than a converted IncidentData.
                RaiseEvent RetrieveIncidentTypesCompleted(Me, New RetrieveIncidentTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourth no-argument lookup returning IncidentData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveIncidentStatuses", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveIncidentStatuses() As IncidentData
            ' Empty request parameters.
            Dim results() As Object = Me.Invoke("RetrieveIncidentStatuses", New Object(-1) {})
            ' Reference-type cast; an empty reply gives Nothing.
            Return CType(results(0),IncidentData)
        End Function
        
        Public Overloads Sub RetrieveIncidentStatusesAsync()
            Me.RetrieveIncidentStatusesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the user state.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentStatusesAsync(ByVal userState As Object)
            If (Me.RetrieveIncidentStatusesOperationCompleted Is Nothing) Then
                Me.RetrieveIncidentStatusesOperationCompleted = AddressOf Me.OnRetrieveIncidentStatusesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("RetrieveIncidentStatuses", New Object(-1) {}, Me.RetrieveIncidentStatusesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveIncidentStatusesOperationCompleted(ByVal arg As Object)
            ' No handler means no args object is built.
            If (Not (Me.RetrieveIncidentStatusesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion details in RetrieveIncidentStatusesCompletedEventArgs.
                RaiseEvent RetrieveIncidentStatusesCompleted(Me, New RetrieveIncidentStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single Date and returns an IncidentData; Date is a value type, so a start date
        ''' always goes out and cannot be left empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveNewIncidents", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveNewIncidents(ByVal startDate As Date) As IncidentData
            ' startDate is boxed into the one-element argument array.
            Dim results() As Object = Me.Invoke("RetrieveNewIncidents", New Object() {startDate})
            ' The reply's first element is cast to IncidentData, and stays Nothing if absent.
            Return CType(results(0),IncidentData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveNewIncidentsAsync(ByVal startDate As Date)
            Me.RetrieveNewIncidentsAsync(startDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same date plus the state object for the completion event.
        ''' </summary>
        Public Overloads Sub RetrieveNewIncidentsAsync(ByVal startDate As Date, ByVal userState As Object)
            If (Me.RetrieveNewIncidentsOperationCompleted Is Nothing) Then
                Me.RetrieveNewIncidentsOperationCompleted = AddressOf Me.OnRetrieveNewIncidentsOperationCompleted
            End If
            ' The date is captured in the array now, so later changes to the caller's variable do
            ' not affect this request.
            Me.InvokeAsync("RetrieveNewIncidents", New Object() {startDate}, Me.RetrieveNewIncidentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveNewIncidentsOperationCompleted(ByVal arg As Object)
            ' Result dropped when nobody has subscribed.
            If (Not (Me.RetrieveNewIncidentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the IncidentData through the args built from the results array.
                RaiseEvent RetrieveNewIncidentsCompleted(Me, New RetrieveNewIncidentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by a single Integer and returns IncidentData; an unknown id produces whatever
        ''' the reply contains, Nothing included, or an exception if the service faults.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveIncidentById", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveIncidentById(ByVal incidentId As Integer) As IncidentData
            ' incidentId is the only element sent.
            Dim results() As Object = Me.Invoke("RetrieveIncidentById", New Object() {incidentId})
            ' Cast of element 0 to IncidentData.
            Return CType(results(0),IncidentData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentByIdAsync(ByVal incidentId As Integer)
            Me.RetrieveIncidentByIdAsync(incidentId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The id is echoed nowhere in the event, so userState is how a handler knows which id the
        ''' result belongs to.
        ''' </summary>
        Public Overloads Sub RetrieveIncidentByIdAsync(ByVal incidentId As Integer, ByVal userState As Object)
            If (Me.RetrieveIncidentByIdOperationCompleted Is Nothing) Then
                Me.RetrieveIncidentByIdOperationCompleted = AddressOf Me.OnRetrieveIncidentByIdOperationCompleted
            End If
            ' Asynchronous form of the same lookup.
            Me.InvokeAsync("RetrieveIncidentById", New Object() {incidentId}, Me.RetrieveIncidentByIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveIncidentByIdOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers first.
            If (Not (Me.RetrieveIncidentByIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state go to the args object.
                RaiseEvent RetrieveIncidentByIdCompleted(Me, New RetrieveIncidentByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole IncidentData object as the single argument; nothing comes back, so any
        ''' server-side change is not copied back into incidentDataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/UpdateIncident", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncident(ByVal incidentDataSet As IncidentData)
            ' The results array is ignored; only an exception signals failure.
            Me.Invoke("UpdateIncident", New Object() {incidentDataSet})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub UpdateIncidentAsync(ByVal incidentDataSet As IncidentData)
            Me.UpdateIncidentAsync(incidentDataSet, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object only serves to identify this call in UpdateIncidentCompleted.
        ''' </summary>
        Public Overloads Sub UpdateIncidentAsync(ByVal incidentDataSet As IncidentData, ByVal userState As Object)
            If (Me.UpdateIncidentOperationCompleted Is Nothing) Then
                Me.UpdateIncidentOperationCompleted = AddressOf Me.OnUpdateIncidentOperationCompleted
            End If
            ' Starts the update and returns without waiting.
            Me.InvokeAsync("UpdateIncident", New Object() {incidentDataSet}, Me.UpdateIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateIncidentOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed update goes unnoticed.
            If (Not (Me.UpdateIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to carry, so only error, cancel flag and state are passed.
                RaiseEvent UpdateIncidentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five values in the order id, statusId, importanceId, name, authorUserId; there is no
        ''' description parameter, unlike AddRequirement.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/UpdateRequirement", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateRequirement(ByVal requirementId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal authorUserId As Integer)
            ' The three leading Integers are positionally distinct only by order, so they must
            ' stay in this sequence to match the SOAP parameter list.
            Me.Invoke("UpdateRequirement", New Object() {requirementId, statusId, importanceId, requirementName, authorUserId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub UpdateRequirementAsync(ByVal requirementId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal authorUserId As Integer)
            Me.UpdateRequirementAsync(requirementId, statusId, importanceId, requirementName, authorUserId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five values plus userState.
        ''' </summary>
        Public Overloads Sub UpdateRequirementAsync(ByVal requirementId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal authorUserId As Integer, ByVal userState As Object)
            If (Me.UpdateRequirementOperationCompleted Is Nothing) Then
                Me.UpdateRequirementOperationCompleted = AddressOf Me.OnUpdateRequirementOperationCompleted
            End If
            ' Serializes the same five-element array asynchronously.
            Me.InvokeAsync("UpdateRequirement", New Object() {requirementId, statusId, importanceId, requirementName, authorUserId}, Me.UpdateRequirementOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateRequirementOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when nobody listens.
            If (Not (Me.UpdateRequirementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since the operation returns nothing.
                RaiseEvent UpdateRequirementCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends id, name, author and owner in that order; returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/UpdateTestCase", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTestCase(ByVal testCaseId As Integer, ByVal testCaseName As String, ByVal authorUserId As Integer, ByVal ownerUserId As Integer)
            ' Success is shown only by the absence of an exception.
            Me.Invoke("UpdateTestCase", New Object() {testCaseId, testCaseName, authorUserId, ownerUserId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub UpdateTestCaseAsync(ByVal testCaseId As Integer, ByVal testCaseName As String, ByVal authorUserId As Integer, ByVal ownerUserId As Integer)
            Me.UpdateTestCaseAsync(testCaseId, testCaseName, authorUserId, ownerUserId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object identifies this update in UpdateTestCaseCompleted.
        ''' </summary>
        Public Overloads Sub UpdateTestCaseAsync(ByVal testCaseId As Integer, ByVal testCaseName As String, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal userState As Object)
            If (Me.UpdateTestCaseOperationCompleted Is Nothing) Then
                Me.UpdateTestCaseOperationCompleted = AddressOf Me.OnUpdateTestCaseOperationCompleted
            End If
            ' Returns immediately after starting the request.
            Me.InvokeAsync("UpdateTestCase", New Object() {testCaseId, testCaseName, authorUserId, ownerUserId}, Me.UpdateTestCaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTestCaseOperationCompleted(ByVal arg As Object)
            ' Tests the backing field of the event.
            If (Not (Me.UpdateTestCaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancel flag and state only.
                RaiseEvent UpdateTestCaseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like AddRequirement, but the sixth Integer is parentRequirementId; returns the Integer
        ''' found in the first element of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddRequirement2", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRequirement2(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal parentRequirementId As Integer, ByVal authorUserId As Integer) As Integer
            ' The seven-element array must keep parentRequirementId in sixth place to match the
            ' parameter list.
            Dim results() As Object = Me.Invoke("AddRequirement2", New Object() {releaseId, statusId, importanceId, requirementName, requirementDescription, parentRequirementId, authorUserId})
            ' Nothing in the reply becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddRequirement2Async(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal parentRequirementId As Integer, ByVal authorUserId As Integer)
            Me.AddRequirement2Async(releaseId, statusId, importanceId, requirementName, requirementDescription, parentRequirementId, authorUserId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven values plus userState.
        ''' </summary>
        Public Overloads Sub AddRequirement2Async(ByVal releaseId As Integer, ByVal statusId As Integer, ByVal importanceId As Integer, ByVal requirementName As String, ByVal requirementDescription As String, ByVal parentRequirementId As Integer, ByVal authorUserId As Integer, ByVal userState As Object)
            If (Me.AddRequirement2OperationCompleted Is Nothing) Then
                Me.AddRequirement2OperationCompleted = AddressOf Me.OnAddRequirement2OperationCompleted
            End If
            ' Sent under the operation name AddRequirement2, so it never reaches the
            ' AddRequirement operation even though the argument counts match.
            Me.InvokeAsync("AddRequirement2", New Object() {releaseId, statusId, importanceId, requirementName, requirementDescription, parentRequirementId, authorUserId}, Me.AddRequirement2OperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRequirement2OperationCompleted(ByVal arg As Object)
            ' No subscriber, no args object.
            If (Not (Me.AddRequirement2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer is read later from the results array inside the args.
                RaiseEvent AddRequirement2Completed(Me, New AddRequirement2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six values: name, description, parent folder id, author, owner, priority; returns an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestFolder", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestFolder(ByVal folderName As String, ByVal folderDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal priorityId As Integer) As Integer
            ' Two strings first, then four Integers, in declaration order.
            Dim results() As Object = Me.Invoke("AddTestFolder", New Object() {folderName, folderDescription, parentTestFolderId, authorUserId, ownerUserId, priorityId})
            ' 0 when the reply carries no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestFolderAsync(ByVal folderName As String, ByVal folderDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal priorityId As Integer)
            Me.AddTestFolderAsync(folderName, folderDescription, parentTestFolderId, authorUserId, ownerUserId, priorityId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same six values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestFolderAsync(ByVal folderName As String, ByVal folderDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal priorityId As Integer, ByVal userState As Object)
            If (Me.AddTestFolderOperationCompleted Is Nothing) Then
                Me.AddTestFolderOperationCompleted = AddressOf Me.OnAddTestFolderOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddTestFolder", New Object() {folderName, folderDescription, parentTestFolderId, authorUserId, ownerUserId, priorityId}, Me.AddTestFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestFolderOperationCompleted(ByVal arg As Object)
            ' Dropped when nobody listens.
            If (Not (Me.AddTestFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args type built from the results array.
                RaiseEvent AddTestFolderCompleted(Me, New AddTestFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one Integer and returns a TestRunData object built from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/CreateTestRun", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateTestRun(ByVal testCaseId As Integer) As TestRunData
            ' testCaseId is the only argument.
            Dim results() As Object = Me.Invoke("CreateTestRun", New Object() {testCaseId})
            ' Reference-type cast; an empty reply yields Nothing.
            Return CType(results(0),TestRunData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub CreateTestRunAsync(ByVal testCaseId As Integer)
            Me.CreateTestRunAsync(testCaseId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object comes back with the TestRunData in the completion event.
        ''' </summary>
        Public Overloads Sub CreateTestRunAsync(ByVal testCaseId As Integer, ByVal userState As Object)
            If (Me.CreateTestRunOperationCompleted Is Nothing) Then
                Me.CreateTestRunOperationCompleted = AddressOf Me.OnCreateTestRunOperationCompleted
            End If
            ' Returns at once; the TestRunData arrives through CreateTestRunCompleted.
            Me.InvokeAsync("CreateTestRun", New Object() {testCaseId}, Me.CreateTestRunOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateTestRunOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody subscribed.
            If (Not (Me.CreateTestRunCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TestRunData travels inside the results array.
                RaiseEvent CreateTestRunCompleted(Me, New CreateTestRunCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a TestRunData and an end date and returns a TestRunData deserialized from the
        ''' reply as a separate object; the argument is not updated in place, so the returned
        ''' instance is the one reflecting the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveTestRun", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveTestRun(ByVal testRunDataSet As TestRunData, ByVal endDate As Date) As TestRunData
            ' The object and the boxed Date form the two-element argument array.
            Dim results() As Object = Me.Invoke("SaveTestRun", New Object() {testRunDataSet, endDate})
            ' Nothing passes through if the reply holds no element.
            Return CType(results(0),TestRunData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveTestRunAsync(ByVal testRunDataSet As TestRunData, ByVal endDate As Date)
            Me.SaveTestRunAsync(testRunDataSet, endDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub SaveTestRunAsync(ByVal testRunDataSet As TestRunData, ByVal endDate As Date, ByVal userState As Object)
            If (Me.SaveTestRunOperationCompleted Is Nothing) Then
                Me.SaveTestRunOperationCompleted = AddressOf Me.OnSaveTestRunOperationCompleted
            End If
            ' Starts the save and returns without waiting for the returned TestRunData.
            Me.InvokeAsync("SaveTestRun", New Object() {testRunDataSet, endDate}, Me.SaveTestRunOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveTestRunOperationCompleted(ByVal arg As Object)
            ' Result discarded if nobody listens.
            If (Not (Me.SaveTestRunCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned TestRunData is inside the results array passed to the args.
                RaiseEvent SaveTestRunCompleted(Me, New SaveTestRunCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute with DataType base64Binary makes the byte array travel as
        ''' base64 text, built in memory as part of one request body, so the payload grows by a
        ''' third: 3,000,000 bytes become 4,000,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddAttachment", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAttachment(ByVal filename As String, ByVal description As String, ByVal authorId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal binaryData() As Byte, ByVal artifactId As Integer, ByVal artifactTypeId As Integer) As Integer
            ' The byte array is the fourth element, between authorId and artifactId, matching the
            ' parameter order.
            Dim results() As Object = Me.Invoke("AddAttachment", New Object() {filename, description, authorId, binaryData, artifactId, artifactTypeId})
            ' The Integer reply, 0 if absent.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The parameter here has no base64 attribute, but the call is made under the name
        ''' AddAttachment, whose metadata carries it, so the encoding is the same.
        ''' </summary>
        Public Overloads Sub AddAttachmentAsync(ByVal filename As String, ByVal description As String, ByVal authorId As Integer, ByVal binaryData() As Byte, ByVal artifactId As Integer, ByVal artifactTypeId As Integer)
            ' Forwards with a Nothing state.
            Me.AddAttachmentAsync(filename, description, authorId, binaryData, artifactId, artifactTypeId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same six values plus userState; the byte array is referenced, not copied, when it goes
        ''' into the argument array.
        ''' </summary>
        Public Overloads Sub AddAttachmentAsync(ByVal filename As String, ByVal description As String, ByVal authorId As Integer, ByVal binaryData() As Byte, ByVal artifactId As Integer, ByVal artifactTypeId As Integer, ByVal userState As Object)
            If (Me.AddAttachmentOperationCompleted Is Nothing) Then
                Me.AddAttachmentOperationCompleted = AddressOf Me.OnAddAttachmentOperationCompleted
            End If
            ' Returns before the upload finishes.
            Me.InvokeAsync("AddAttachment", New Object() {filename, description, authorId, binaryData, artifactId, artifactTypeId}, Me.AddAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAttachmentOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed upload leaves no trace.
            If (Not (Me.AddAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AddAttachmentCompletedEventArgs gets the raw results, error, cancel flag and
                ' state.
                RaiseEvent AddAttachmentCompleted(Me, New AddAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parent folder id and creator id come first, then name and description; the order differs
        ''' from AddTestFolder, where the strings lead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestSetFolder", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestSetFolder(ByVal parentTestSetFolderId As Integer, ByVal creatorId As Integer, ByVal name As String, ByVal description As String) As Integer
            ' Array order must match this method's own parameter list, not AddTestFolder's.
            Dim results() As Object = Me.Invoke("AddTestSetFolder", New Object() {parentTestSetFolderId, creatorId, name, description})
            ' Element 0 converted to Integer, 0 if missing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestSetFolderAsync(ByVal parentTestSetFolderId As Integer, ByVal creatorId As Integer, ByVal name As String, ByVal description As String)
            Me.AddTestSetFolderAsync(parentTestSetFolderId, creatorId, name, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestSetFolderAsync(ByVal parentTestSetFolderId As Integer, ByVal creatorId As Integer, ByVal name As String, ByVal description As String, ByVal userState As Object)
            If (Me.AddTestSetFolderOperationCompleted Is Nothing) Then
                Me.AddTestSetFolderOperationCompleted = AddressOf Me.OnAddTestSetFolderOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddTestSetFolder", New Object() {parentTestSetFolderId, creatorId, name, description}, Me.AddTestSetFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestSetFolderOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field.
            If (Not (Me.AddTestSetFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the args from the results array.
                RaiseEvent AddTestSetFolderCompleted(Me, New AddTestSetFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' plannedDate is a Date value type and cannot be Nothing, so absence can only be expressed
        ''' through the separate isPlannedDateNull Boolean; plannedDate is serialized whatever the
        ''' flag says.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestSet", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestSet(ByVal parentTestSetFolderId As Integer, ByVal releaseId As Integer, ByVal creatorId As Integer, ByVal ownerId As Integer, ByVal testSetStatusId As Integer, ByVal name As String, ByVal description As String, ByVal plannedDate As Date, ByVal isPlannedDateNull As Boolean) As Integer
            ' Nine elements: five Integers, two strings, the date, then the flag.
            Dim results() As Object = Me.Invoke("AddTestSet", New Object() {parentTestSetFolderId, releaseId, creatorId, ownerId, testSetStatusId, name, description, plannedDate, isPlannedDateNull})
            ' Nothing in the reply becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestSetAsync(ByVal parentTestSetFolderId As Integer, ByVal releaseId As Integer, ByVal creatorId As Integer, ByVal ownerId As Integer, ByVal testSetStatusId As Integer, ByVal name As String, ByVal description As String, ByVal plannedDate As Date, ByVal isPlannedDateNull As Boolean)
            Me.AddTestSetAsync(parentTestSetFolderId, releaseId, creatorId, ownerId, testSetStatusId, name, description, plannedDate, isPlannedDateNull, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same nine values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestSetAsync(ByVal parentTestSetFolderId As Integer, ByVal releaseId As Integer, ByVal creatorId As Integer, ByVal ownerId As Integer, ByVal testSetStatusId As Integer, ByVal name As String, ByVal description As String, ByVal plannedDate As Date, ByVal isPlannedDateNull As Boolean, ByVal userState As Object)
            If (Me.AddTestSetOperationCompleted Is Nothing) Then
                Me.AddTestSetOperationCompleted = AddressOf Me.OnAddTestSetOperationCompleted
            End If
            ' Starts the request and returns.
            Me.InvokeAsync("AddTestSet", New Object() {parentTestSetFolderId, releaseId, creatorId, ownerId, testSetStatusId, name, description, plannedDate, isPlannedDateNull}, Me.AddTestSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestSetOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.AddTestSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer is carried in the results array.
                RaiseEvent AddTestSetCompleted(Me, New AddTestSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Links two Integers, the test set id first and the test case id second; returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestSetTestCaseMapping", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddTestSetTestCaseMapping(ByVal testSetId As Integer, ByVal testCaseId As Integer)
            ' Only an exception signals failure.
            Me.Invoke("AddTestSetTestCaseMapping", New Object() {testSetId, testCaseId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestSetTestCaseMappingAsync(ByVal testSetId As Integer, ByVal testCaseId As Integer)
            Me.AddTestSetTestCaseMappingAsync(testSetId, testCaseId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The event carries no ids, so userState is how a handler matches completions to pairs.
        ''' </summary>
        Public Overloads Sub AddTestSetTestCaseMappingAsync(ByVal testSetId As Integer, ByVal testCaseId As Integer, ByVal userState As Object)
            If (Me.AddTestSetTestCaseMappingOperationCompleted Is Nothing) Then
                Me.AddTestSetTestCaseMappingOperationCompleted = AddressOf Me.OnAddTestSetTestCaseMappingOperationCompleted
            End If
            ' Asynchronous form of the same pair.
            Me.InvokeAsync("AddTestSetTestCaseMapping", New Object() {testSetId, testCaseId}, Me.AddTestSetTestCaseMappingOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestSetTestCaseMappingOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.AddTestSetTestCaseMappingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since nothing is returned.
                RaiseEvent AddTestSetTestCaseMappingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight values, including the Boolean activeTestCase and the Integer estimatedDuration
        ''' last; returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestCase", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestCase(ByVal testCaseName As String, ByVal testCaseDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal activeTestCase As Boolean, ByVal priorityId As Integer, ByVal estimatedDuration As Integer) As Integer
            ' Two strings, three Integers, one Boolean, then two more Integers, in that order.
            Dim results() As Object = Me.Invoke("AddTestCase", New Object() {testCaseName, testCaseDescription, parentTestFolderId, authorUserId, ownerUserId, activeTestCase, priorityId, estimatedDuration})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestCaseAsync(ByVal testCaseName As String, ByVal testCaseDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal activeTestCase As Boolean, ByVal priorityId As Integer, ByVal estimatedDuration As Integer)
            Me.AddTestCaseAsync(testCaseName, testCaseDescription, parentTestFolderId, authorUserId, ownerUserId, activeTestCase, priorityId, estimatedDuration, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestCaseAsync(ByVal testCaseName As String, ByVal testCaseDescription As String, ByVal parentTestFolderId As Integer, ByVal authorUserId As Integer, ByVal ownerUserId As Integer, ByVal activeTestCase As Boolean, ByVal priorityId As Integer, ByVal estimatedDuration As Integer, ByVal userState As Object)
            If (Me.AddTestCaseOperationCompleted Is Nothing) Then
                Me.AddTestCaseOperationCompleted = AddressOf Me.OnAddTestCaseOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddTestCase", New Object() {testCaseName, testCaseDescription, parentTestFolderId, authorUserId, ownerUserId, activeTestCase, priorityId, estimatedDuration}, Me.AddTestCaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestCaseOperationCompleted(ByVal arg As Object)
            ' Result dropped when nobody listens.
            If (Not (Me.AddTestCaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddTestCaseCompleted(Me, New AddTestCaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Test case id, position, then three strings: description, expected result, sample data;
        ''' returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestStep", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestStep(ByVal testCaseId As Integer, ByVal position As Integer, ByVal description As String, ByVal expectedResult As String, ByVal sampleData As String) As Integer
            ' The three strings have to stay in this order, since any swap would still serialize
            ' without error.
            Dim results() As Object = Me.Invoke("AddTestStep", New Object() {testCaseId, position, description, expectedResult, sampleData})
            ' Element 0 converted to Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestStepAsync(ByVal testCaseId As Integer, ByVal position As Integer, ByVal description As String, ByVal expectedResult As String, ByVal sampleData As String)
            Me.AddTestStepAsync(testCaseId, position, description, expectedResult, sampleData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestStepAsync(ByVal testCaseId As Integer, ByVal position As Integer, ByVal description As String, ByVal expectedResult As String, ByVal sampleData As String, ByVal userState As Object)
            If (Me.AddTestStepOperationCompleted Is Nothing) Then
                Me.AddTestStepOperationCompleted = AddressOf Me.OnAddTestStepOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddTestStep", New Object() {testCaseId, position, description, expectedResult, sampleData}, Me.AddTestStepOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestStepOperationCompleted(ByVal arg As Object)
            ' Tests the backing field of AddTestStepCompleted.
            If (Not (Me.AddTestStepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state to the args.
                RaiseEvent AddTestStepCompleted(Me, New AddTestStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and returns a DataMappingData object, or Nothing if the reply holds no
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveDataMappingEntries", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveDataMappingEntries(ByVal collectionName As String) As DataMappingData
            ' collectionName is the only element.
            Dim results() As Object = Me.Invoke("RetrieveDataMappingEntries", New Object() {collectionName})
            ' Reference-type cast of element 0.
            Return CType(results(0),DataMappingData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveDataMappingEntriesAsync(ByVal collectionName As String)
            Me.RetrieveDataMappingEntriesAsync(collectionName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub RetrieveDataMappingEntriesAsync(ByVal collectionName As String, ByVal userState As Object)
            If (Me.RetrieveDataMappingEntriesOperationCompleted Is Nothing) Then
                Me.RetrieveDataMappingEntriesOperationCompleted = AddressOf Me.OnRetrieveDataMappingEntriesOperationCompleted
            End If
            ' Returns at once; the data arrives in the event.
            Me.InvokeAsync("RetrieveDataMappingEntries", New Object() {collectionName}, Me.RetrieveDataMappingEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveDataMappingEntriesOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.RetrieveDataMappingEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataMappingData travels inside the results array.
                RaiseEvent RetrieveDataMappingEntriesCompleted(Me, New RetrieveDataMappingEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a name with a DataMappingData object; the pair usually comes from a prior
        ''' RetrieveDataMappingEntries call with the same collection name, and nothing is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveDataMappingEntries", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveDataMappingEntries(ByVal collectionName As String, ByVal mappingDataSet As DataMappingData)
            ' Name first, then the object.
            Me.Invoke("SaveDataMappingEntries", New Object() {collectionName, mappingDataSet})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveDataMappingEntriesAsync(ByVal collectionName As String, ByVal mappingDataSet As DataMappingData)
            Me.SaveDataMappingEntriesAsync(collectionName, mappingDataSet, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub SaveDataMappingEntriesAsync(ByVal collectionName As String, ByVal mappingDataSet As DataMappingData, ByVal userState As Object)
            If (Me.SaveDataMappingEntriesOperationCompleted Is Nothing) Then
                Me.SaveDataMappingEntriesOperationCompleted = AddressOf Me.OnSaveDataMappingEntriesOperationCompleted
            End If
            ' Starts the save and returns.
            Me.InvokeAsync("SaveDataMappingEntries", New Object() {collectionName, mappingDataSet}, Me.SaveDataMappingEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDataMappingEntriesOperationCompleted(ByVal arg As Object)
            ' A failed save goes unnoticed without a handler.
            If (Not (Me.SaveDataMappingEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SaveDataMappingEntriesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and returns a Date; a missing value in the reply converts to
        ''' Date.MinValue rather than Nothing, since Date is a value type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveLastRunDate", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveLastRunDate(ByVal dataSyncName As String) As Date
            ' dataSyncName is the only argument.
            Dim results() As Object = Me.Invoke("RetrieveLastRunDate", New Object() {dataSyncName})
            ' The Date cast cannot yield Nothing, so callers cannot tell "no value" apart from
            ' Date.MinValue.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveLastRunDateAsync(ByVal dataSyncName As String)
            Me.RetrieveLastRunDateAsync(dataSyncName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub RetrieveLastRunDateAsync(ByVal dataSyncName As String, ByVal userState As Object)
            If (Me.RetrieveLastRunDateOperationCompleted Is Nothing) Then
                Me.RetrieveLastRunDateOperationCompleted = AddressOf Me.OnRetrieveLastRunDateOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("RetrieveLastRunDate", New Object() {dataSyncName}, Me.RetrieveLastRunDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveLastRunDateOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.RetrieveLastRunDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Date stays boxed in the results array until the args type reads it.
                RaiseEvent RetrieveLastRunDateCompleted(Me, New RetrieveLastRunDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the name; unlike SaveRunSuccess and SaveRunWarning it has no date argument,
        ''' and it returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveRunFailure", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveRunFailure(ByVal dataSyncName As String)
            ' Only an exception signals failure.
            Me.Invoke("SaveRunFailure", New Object() {dataSyncName})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveRunFailureAsync(ByVal dataSyncName As String)
            Me.SaveRunFailureAsync(dataSyncName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub SaveRunFailureAsync(ByVal dataSyncName As String, ByVal userState As Object)
            If (Me.SaveRunFailureOperationCompleted Is Nothing) Then
                Me.SaveRunFailureOperationCompleted = AddressOf Me.OnSaveRunFailureOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("SaveRunFailure", New Object() {dataSyncName}, Me.SaveRunFailureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveRunFailureOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.SaveRunFailureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SaveRunFailureCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Name plus a Date; the same pair of parameters as SaveRunWarning, but sent under a
        ''' different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveRunSuccess", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveRunSuccess(ByVal dataSyncName As String, ByVal lastRunDate As Date)
            ' Two-element array: the string, then the boxed Date.
            Me.Invoke("SaveRunSuccess", New Object() {dataSyncName, lastRunDate})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveRunSuccessAsync(ByVal dataSyncName As String, ByVal lastRunDate As Date)
            Me.SaveRunSuccessAsync(dataSyncName, lastRunDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub SaveRunSuccessAsync(ByVal dataSyncName As String, ByVal lastRunDate As Date, ByVal userState As Object)
            If (Me.SaveRunSuccessOperationCompleted Is Nothing) Then
                Me.SaveRunSuccessOperationCompleted = AddressOf Me.OnSaveRunSuccessOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("SaveRunSuccess", New Object() {dataSyncName, lastRunDate}, Me.SaveRunSuccessOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveRunSuccessOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.SaveRunSuccessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancel flag and state only.
                RaiseEvent SaveRunSuccessCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as SaveRunSuccess; only the operation name tells the two apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveRunWarning", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveRunWarning(ByVal dataSyncName As String, ByVal lastRunDate As Date)
            ' Name, then date.
            Me.Invoke("SaveRunWarning", New Object() {dataSyncName, lastRunDate})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveRunWarningAsync(ByVal dataSyncName As String, ByVal lastRunDate As Date)
            Me.SaveRunWarningAsync(dataSyncName, lastRunDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub SaveRunWarningAsync(ByVal dataSyncName As String, ByVal lastRunDate As Date, ByVal userState As Object)
            If (Me.SaveRunWarningOperationCompleted Is Nothing) Then
                Me.SaveRunWarningOperationCompleted = AddressOf Me.OnSaveRunWarningOperationCompleted
            End If
            ' Starts the request under the name SaveRunWarning.
            Me.InvokeAsync("SaveRunWarning", New Object() {dataSyncName, lastRunDate}, Me.SaveRunWarningOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveRunWarningOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.SaveRunWarningCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since nothing is returned.
                RaiseEvent SaveRunWarningCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments; returns a String from the reply. The value is data only and the proxy does
        ''' not apply it to Me.Url.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/GetWebServerUrl", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWebServerUrl() As String
            ' Zero-length argument array.
            Dim results() As Object = Me.Invoke("GetWebServerUrl", New Object(-1) {})
            ' String cast; an empty reply yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub GetWebServerUrlAsync()
            Me.GetWebServerUrlAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the user state.
        ''' </summary>
        Public Overloads Sub GetWebServerUrlAsync(ByVal userState As Object)
            If (Me.GetWebServerUrlOperationCompleted Is Nothing) Then
                Me.GetWebServerUrlOperationCompleted = AddressOf Me.OnGetWebServerUrlOperationCompleted
            End If
            ' Returns at once.
            Me.InvokeAsync("GetWebServerUrl", New Object(-1) {}, Me.GetWebServerUrlOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWebServerUrlOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.GetWebServerUrlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String travels inside the results array.
                RaiseEvent GetWebServerUrlCompleted(Me, New GetWebServerUrlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and returns a String built from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/CreateTestCaseParameterToken", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateTestCaseParameterToken(ByVal parameterName As String) As String
            ' parameterName is the only element.
            Dim results() As Object = Me.Invoke("CreateTestCaseParameterToken", New Object() {parameterName})
            ' Nothing passes through unchanged if the reply has no element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub CreateTestCaseParameterTokenAsync(ByVal parameterName As String)
            Me.CreateTestCaseParameterTokenAsync(parameterName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub CreateTestCaseParameterTokenAsync(ByVal parameterName As String, ByVal userState As Object)
            If (Me.CreateTestCaseParameterTokenOperationCompleted Is Nothing) Then
                Me.CreateTestCaseParameterTokenOperationCompleted = AddressOf Me.OnCreateTestCaseParameterTokenOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("CreateTestCaseParameterToken", New Object() {parameterName}, Me.CreateTestCaseParameterTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateTestCaseParameterTokenOperationCompleted(ByVal arg As Object)
            ' No subscriber, no args object.
            If (Not (Me.CreateTestCaseParameterTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent CreateTestCaseParameterTokenCompleted(Me, New CreateTestCaseParameterTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Test case id, name and default value in that order; returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestCaseParameter", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestCaseParameter(ByVal testCaseId As Integer, ByVal name As String, ByVal defaultValue As String) As Integer
            ' The two strings must keep their order to match the parameter list.
            Dim results() As Object = Me.Invoke("AddTestCaseParameter", New Object() {testCaseId, name, defaultValue})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestCaseParameterAsync(ByVal testCaseId As Integer, ByVal name As String, ByVal defaultValue As String)
            Me.AddTestCaseParameterAsync(testCaseId, name, defaultValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three values plus userState.
        ''' </summary>
        Public Overloads Sub AddTestCaseParameterAsync(ByVal testCaseId As Integer, ByVal name As String, ByVal defaultValue As String, ByVal userState As Object)
            If (Me.AddTestCaseParameterOperationCompleted Is Nothing) Then
                Me.AddTestCaseParameterOperationCompleted = AddressOf Me.OnAddTestCaseParameterOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddTestCaseParameter", New Object() {testCaseId, name, defaultValue}, Me.AddTestCaseParameterOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestCaseParameterOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.AddTestCaseParameterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state to the args.
                RaiseEvent AddTestCaseParameterCompleted(Me, New AddTestCaseParameterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one CustomPropertyData object and returns nothing; server-side changes are not
        ''' copied back into the argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/SaveProjectCustomPropertiesProperties", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveProjectCustomPropertiesProperties(ByVal customPropertyDataSet As CustomPropertyData)
            ' Only an exception signals failure.
            Me.Invoke("SaveProjectCustomPropertiesProperties", New Object() {customPropertyDataSet})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaveProjectCustomPropertiesPropertiesAsync(ByVal customPropertyDataSet As CustomPropertyData)
            Me.SaveProjectCustomPropertiesPropertiesAsync(customPropertyDataSet, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same object plus userState.
        ''' </summary>
        Public Overloads Sub SaveProjectCustomPropertiesPropertiesAsync(ByVal customPropertyDataSet As CustomPropertyData, ByVal userState As Object)
            If (Me.SaveProjectCustomPropertiesPropertiesOperationCompleted Is Nothing) Then
                Me.SaveProjectCustomPropertiesPropertiesOperationCompleted = AddressOf Me.OnSaveProjectCustomPropertiesPropertiesOperationCompleted
            End If
            ' Operation name and method name share the doubled word, which Invoke's lookup by name
            ' requires.
            Me.InvokeAsync("SaveProjectCustomPropertiesProperties", New Object() {customPropertyDataSet}, Me.SaveProjectCustomPropertiesPropertiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveProjectCustomPropertiesPropertiesOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.SaveProjectCustomPropertiesPropertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SaveProjectCustomPropertiesPropertiesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Test case id, position, linked test case id, then an array of SoapCollectionEntry items
        ''' serialized in array order; returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTestStepLink", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTestStepLink(ByVal testCaseId As Integer, ByVal position As Integer, ByVal linkedTestCaseId As Integer, ByVal parameters() As SoapCollectionEntry) As Integer
            ' The whole array is one element of the argument list, placed fourth.
            Dim results() As Object = Me.Invoke("AddTestStepLink", New Object() {testCaseId, position, linkedTestCaseId, parameters})
            ' Element 0 converted to Integer, 0 if missing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddTestStepLinkAsync(ByVal testCaseId As Integer, ByVal position As Integer, ByVal linkedTestCaseId As Integer, ByVal parameters() As SoapCollectionEntry)
            Me.AddTestStepLinkAsync(testCaseId, position, linkedTestCaseId, parameters, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values plus userState; the array is referenced, not copied, when it goes into
        ''' the argument array.
        ''' </summary>
        Public Overloads Sub AddTestStepLinkAsync(ByVal testCaseId As Integer, ByVal position As Integer, ByVal linkedTestCaseId As Integer, ByVal parameters() As SoapCollectionEntry, ByVal userState As Object)
            If (Me.AddTestStepLinkOperationCompleted Is Nothing) Then
                Me.AddTestStepLinkOperationCompleted = AddressOf Me.OnAddTestStepLinkOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddTestStepLink", New Object() {testCaseId, position, linkedTestCaseId, parameters}, Me.AddTestStepLinkOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTestStepLinkOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.AddTestStepLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddTestStepLinkCompleted(Me, New AddTestStepLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlSerializer writes an ArtifactType value as its member name, or a mapped name, not
        ''' as its number; returns a CustomPropertyData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveProjectCustomProperties", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveProjectCustomProperties(ByVal artifactType As ArtifactType, ByVal returnEmptyRows As Boolean) As CustomPropertyData
            ' Enum first, then the Boolean.
            Dim results() As Object = Me.Invoke("RetrieveProjectCustomProperties", New Object() {artifactType, returnEmptyRows})
            ' Reference-type cast; Nothing if the reply has no element.
            Return CType(results(0),CustomPropertyData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveProjectCustomPropertiesAsync(ByVal artifactType As ArtifactType, ByVal returnEmptyRows As Boolean)
            Me.RetrieveProjectCustomPropertiesAsync(artifactType, returnEmptyRows, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub RetrieveProjectCustomPropertiesAsync(ByVal artifactType As ArtifactType, ByVal returnEmptyRows As Boolean, ByVal userState As Object)
            If (Me.RetrieveProjectCustomPropertiesOperationCompleted Is Nothing) Then
                Me.RetrieveProjectCustomPropertiesOperationCompleted = AddressOf Me.OnRetrieveProjectCustomPropertiesOperationCompleted
            End If
            ' Returns at once.
            Me.InvokeAsync("RetrieveProjectCustomProperties", New Object() {artifactType, returnEmptyRows}, Me.RetrieveProjectCustomPropertiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveProjectCustomPropertiesOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.RetrieveProjectCustomPropertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' CustomPropertyData carried in the results array.
                RaiseEvent RetrieveProjectCustomPropertiesCompleted(Me, New RetrieveProjectCustomPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike RetrieveProjectCustomProperties, it takes the artifact type as a plain Integer
        ''' id, with the artifact id first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveArtifactCustomProperties", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveArtifactCustomProperties(ByVal artifactId As Integer, ByVal artifactTypeId As Integer) As CustomPropertyData
            ' Two Integers, artifactId first; swapping them would still serialize.
            Dim results() As Object = Me.Invoke("RetrieveArtifactCustomProperties", New Object() {artifactId, artifactTypeId})
            ' Reference-type cast of element 0.
            Return CType(results(0),CustomPropertyData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveArtifactCustomPropertiesAsync(ByVal artifactId As Integer, ByVal artifactTypeId As Integer)
            Me.RetrieveArtifactCustomPropertiesAsync(artifactId, artifactTypeId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub RetrieveArtifactCustomPropertiesAsync(ByVal artifactId As Integer, ByVal artifactTypeId As Integer, ByVal userState As Object)
            If (Me.RetrieveArtifactCustomPropertiesOperationCompleted Is Nothing) Then
                Me.RetrieveArtifactCustomPropertiesOperationCompleted = AddressOf Me.OnRetrieveArtifactCustomPropertiesOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("RetrieveArtifactCustomProperties", New Object() {artifactId, artifactTypeId}, Me.RetrieveArtifactCustomPropertiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveArtifactCustomPropertiesOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.RetrieveArtifactCustomPropertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent RetrieveArtifactCustomPropertiesCompleted(Me, New RetrieveArtifactCustomPropertiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Name and an active flag; returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddCustomList", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCustomList(ByVal name As String, ByVal active As Boolean) As Integer
            ' Two-element array: string, then boxed Boolean.
            Dim results() As Object = Me.Invoke("AddCustomList", New Object() {name, active})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddCustomListAsync(ByVal name As String, ByVal active As Boolean)
            Me.AddCustomListAsync(name, active, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values plus userState.
        ''' </summary>
        Public Overloads Sub AddCustomListAsync(ByVal name As String, ByVal active As Boolean, ByVal userState As Object)
            If (Me.AddCustomListOperationCompleted Is Nothing) Then
                Me.AddCustomListOperationCompleted = AddressOf Me.OnAddCustomListOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddCustomList", New Object() {name, active}, Me.AddCustomListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCustomListOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.AddCustomListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state to the args.
                RaiseEvent AddCustomListCompleted(Me, New AddCustomListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The list id comes first, then name and active flag; the Integer returned by
        ''' AddCustomList is the kind of value expected here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddCustomListValue", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCustomListValue(ByVal customPropertyListId As Integer, ByVal name As String, ByVal active As Boolean) As Integer
            ' Three elements in declaration order.
            Dim results() As Object = Me.Invoke("AddCustomListValue", New Object() {customPropertyListId, name, active})
            ' Element 0 converted to Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddCustomListValueAsync(ByVal customPropertyListId As Integer, ByVal name As String, ByVal active As Boolean)
            Me.AddCustomListValueAsync(customPropertyListId, name, active, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three values plus userState.
        ''' </summary>
        Public Overloads Sub AddCustomListValueAsync(ByVal customPropertyListId As Integer, ByVal name As String, ByVal active As Boolean, ByVal userState As Object)
            If (Me.AddCustomListValueOperationCompleted Is Nothing) Then
                Me.AddCustomListValueOperationCompleted = AddressOf Me.OnAddCustomListValueOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddCustomListValue", New Object() {customPropertyListId, name, active}, Me.AddCustomListValueOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCustomListValueOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.AddCustomListValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddCustomListValueCompleted(Me, New AddCustomListValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CustomPropertyData, an artifact type id and a changer id; returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/UpdateArtifactCustomProperties", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateArtifactCustomProperties(ByVal customPropertyDataSet As CustomPropertyData, ByVal artifactTypeId As Integer, ByVal changerId As Integer)
            ' Object first, then the two Integers.
            Me.Invoke("UpdateArtifactCustomProperties", New Object() {customPropertyDataSet, artifactTypeId, changerId})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub UpdateArtifactCustomPropertiesAsync(ByVal customPropertyDataSet As CustomPropertyData, ByVal artifactTypeId As Integer, ByVal changerId As Integer)
            Me.UpdateArtifactCustomPropertiesAsync(customPropertyDataSet, artifactTypeId, changerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three values plus userState.
        ''' </summary>
        Public Overloads Sub UpdateArtifactCustomPropertiesAsync(ByVal customPropertyDataSet As CustomPropertyData, ByVal artifactTypeId As Integer, ByVal changerId As Integer, ByVal userState As Object)
            If (Me.UpdateArtifactCustomPropertiesOperationCompleted Is Nothing) Then
                Me.UpdateArtifactCustomPropertiesOperationCompleted = AddressOf Me.OnUpdateArtifactCustomPropertiesOperationCompleted
            End If
            ' Starts the update and returns.
            Me.InvokeAsync("UpdateArtifactCustomProperties", New Object() {customPropertyDataSet, artifactTypeId, changerId}, Me.UpdateArtifactCustomPropertiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateArtifactCustomPropertiesOperationCompleted(ByVal arg As Object)
            ' A failed update goes unnoticed without a handler.
            If (Not (Me.UpdateArtifactCustomPropertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent UpdateArtifactCustomPropertiesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twenty-two positional values: two ids, ten strings text01 to text10, then ten Integers
        ''' list01 to list10. To set only list03, a caller still passes the other twenty-one, with
        ''' list03 as the fifteenth argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddCustomProperties", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddCustomProperties(ByVal artifactId As Integer, ByVal artifactTypeId As Integer, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal text04 As String, ByVal text05 As String, ByVal text06 As String, ByVal text07 As String, ByVal text08 As String, ByVal text09 As String, ByVal text10 As String, ByVal list01 As Integer, ByVal list02 As Integer, ByVal list03 As Integer, ByVal list04 As Integer, ByVal list05 As Integer, ByVal list06 As Integer, ByVal list07 As Integer, ByVal list08 As Integer, ByVal list09 As Integer, ByVal list10 As Integer)
            ' The array must list all twenty-two values in exactly this order; every string sits
            ' in positions 3 to 12 and every list value in 13 to 22.
            Me.Invoke("AddCustomProperties", New Object() {artifactId, artifactTypeId, text01, text02, text03, text04, text05, text06, text07, text08, text09, text10, list01, list02, list03, list04, list05, list06, list07, list08, list09, list10})
        End Sub
        
        ''' <summary>
        ''' Forwards all twenty-two values with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddCustomPropertiesAsync(ByVal artifactId As Integer, ByVal artifactTypeId As Integer, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal text04 As String, ByVal text05 As String, ByVal text06 As String, ByVal text07 As String, ByVal text08 As String, ByVal text09 As String, ByVal text10 As String, ByVal list01 As Integer, ByVal list02 As Integer, ByVal list03 As Integer, ByVal list04 As Integer, ByVal list05 As Integer, ByVal list06 As Integer, ByVal list07 As Integer, ByVal list08 As Integer, ByVal list09 As Integer, ByVal list10 As Integer)
            Me.AddCustomPropertiesAsync(artifactId, artifactTypeId, text01, text02, text03, text04, text05, text06, text07, text08, text09, text10, list01, list02, list03, list04, list05, list06, list07, list08, list09, list10, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same twenty-two values plus userState as the twenty-third argument.
        ''' </summary>
        Public Overloads Sub AddCustomPropertiesAsync(ByVal artifactId As Integer, ByVal artifactTypeId As Integer, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal text04 As String, ByVal text05 As String, ByVal text06 As String, ByVal text07 As String, ByVal text08 As String, ByVal text09 As String, ByVal text10 As String, ByVal list01 As Integer, ByVal list02 As Integer, ByVal list03 As Integer, ByVal list04 As Integer, ByVal list05 As Integer, ByVal list06 As Integer, ByVal list07 As Integer, ByVal list08 As Integer, ByVal list09 As Integer, ByVal list10 As Integer, ByVal userState As Object)
            If (Me.AddCustomPropertiesOperationCompleted Is Nothing) Then
                Me.AddCustomPropertiesOperationCompleted = AddressOf Me.OnAddCustomPropertiesOperationCompleted
            End If
            ' Asynchronous form of the same twenty-two-element array.
            Me.InvokeAsync("AddCustomProperties", New Object() {artifactId, artifactTypeId, text01, text02, text03, text04, text05, text06, text07, text08, text09, text10, list01, list02, list03, list04, list05, list06, list07, list08, list09, list10}, Me.AddCustomPropertiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCustomPropertiesOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.AddCustomPropertiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since nothing is returned.
                RaiseEvent AddCustomPropertiesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Name and color code strings; returns an Integer. Same parameter shape as
        ''' AddIncidentPriority, so only the operation name tells the two apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncidentSeverity", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentSeverity(ByVal name As String, ByVal colorCode As String) As Integer
            ' Name first, then color code.
            Dim results() As Object = Me.Invoke("AddIncidentSeverity", New Object() {name, colorCode})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentSeverityAsync(ByVal name As String, ByVal colorCode As String)
            Me.AddIncidentSeverityAsync(name, colorCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two strings plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentSeverityAsync(ByVal name As String, ByVal colorCode As String, ByVal userState As Object)
            If (Me.AddIncidentSeverityOperationCompleted Is Nothing) Then
                Me.AddIncidentSeverityOperationCompleted = AddressOf Me.OnAddIncidentSeverityOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddIncidentSeverity", New Object() {name, colorCode}, Me.AddIncidentSeverityOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentSeverityOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.AddIncidentSeverityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddIncidentSeverityCompleted(Me, New AddIncidentSeverityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single name string; returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncidentType", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentType(ByVal name As String) As Integer
            ' One-element argument array.
            Dim results() As Object = Me.Invoke("AddIncidentType", New Object() {name})
            ' Element 0 converted to Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentTypeAsync(ByVal name As String)
            Me.AddIncidentTypeAsync(name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentTypeAsync(ByVal name As String, ByVal userState As Object)
            If (Me.AddIncidentTypeOperationCompleted Is Nothing) Then
                Me.AddIncidentTypeOperationCompleted = AddressOf Me.OnAddIncidentTypeOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddIncidentType", New Object() {name}, Me.AddIncidentTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentTypeOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.AddIncidentTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state to the args.
                RaiseEvent AddIncidentTypeCompleted(Me, New AddIncidentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single-string shape as AddIncidentType, sent under its own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncidentStatus", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentStatus(ByVal name As String) As Integer
            ' One-element argument array.
            Dim results() As Object = Me.Invoke("AddIncidentStatus", New Object() {name})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentStatusAsync(ByVal name As String)
            Me.AddIncidentStatusAsync(name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same string plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentStatusAsync(ByVal name As String, ByVal userState As Object)
            If (Me.AddIncidentStatusOperationCompleted Is Nothing) Then
                Me.AddIncidentStatusOperationCompleted = AddressOf Me.OnAddIncidentStatusOperationCompleted
            End If
            ' Returns at once.
            Me.InvokeAsync("AddIncidentStatus", New Object() {name}, Me.AddIncidentStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentStatusOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.AddIncidentStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddIncidentStatusCompleted(Me, New AddIncidentStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Name and color code; the same two strings as AddIncidentSeverity, in the same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncidentPriority", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentPriority(ByVal name As String, ByVal colorCode As String) As Integer
            ' Two-element array.
            Dim results() As Object = Me.Invoke("AddIncidentPriority", New Object() {name, colorCode})
            ' Element 0 converted to Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentPriorityAsync(ByVal name As String, ByVal colorCode As String)
            Me.AddIncidentPriorityAsync(name, colorCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two strings plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentPriorityAsync(ByVal name As String, ByVal colorCode As String, ByVal userState As Object)
            If (Me.AddIncidentPriorityOperationCompleted Is Nothing) Then
                Me.AddIncidentPriorityOperationCompleted = AddressOf Me.OnAddIncidentPriorityOperationCompleted
            End If
            ' Asynchronous form of the same request.
            Me.InvokeAsync("AddIncidentPriority", New Object() {name, colorCode}, Me.AddIncidentPriorityOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentPriorityOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.AddIncidentPriorityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddIncidentPriorityCompleted(Me, New AddIncidentPriorityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Incident id, text, a creation Date and creator id; the Date is always sent because a
        ''' value type cannot be left empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncidentResolution", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncidentResolution(ByVal incidentId As Integer, ByVal resolution As String, ByVal creationDate As Date, ByVal creatorId As Integer) As Integer
            ' Four elements in declaration order.
            Dim results() As Object = Me.Invoke("AddIncidentResolution", New Object() {incidentId, resolution, creationDate, creatorId})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentResolutionAsync(ByVal incidentId As Integer, ByVal resolution As String, ByVal creationDate As Date, ByVal creatorId As Integer)
            Me.AddIncidentResolutionAsync(incidentId, resolution, creationDate, creatorId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentResolutionAsync(ByVal incidentId As Integer, ByVal resolution As String, ByVal creationDate As Date, ByVal creatorId As Integer, ByVal userState As Object)
            If (Me.AddIncidentResolutionOperationCompleted Is Nothing) Then
                Me.AddIncidentResolutionOperationCompleted = AddressOf Me.OnAddIncidentResolutionOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddIncidentResolution", New Object() {incidentId, resolution, creationDate, creatorId}, Me.AddIncidentResolutionOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentResolutionOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.AddIncidentResolutionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and state to the args.
                RaiseEvent AddIncidentResolutionCompleted(Me, New AddIncidentResolutionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eleven values; closedDate is a Date value type that always goes out, and the trailing
        ''' isClosed Boolean is the only separate indicator sent with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddIncident", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncident(ByVal typeId As Integer, ByVal priorityId As Integer, ByVal severityId As Integer, ByVal statusId As Integer, ByVal name As String, ByVal description As String, ByVal testRunStepId As Integer, ByVal detectedByUserId As Integer, ByVal ownerUserId As Integer, ByVal closedDate As Date, ByVal isClosed As Boolean) As Integer
            ' Four Integers, two strings, three Integers, the Date and the Boolean, in that order.
            Dim results() As Object = Me.Invoke("AddIncident", New Object() {typeId, priorityId, severityId, statusId, name, description, testRunStepId, detectedByUserId, ownerUserId, closedDate, isClosed})
            ' Element 0 converted to Integer, 0 if missing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven values with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddIncidentAsync(ByVal typeId As Integer, ByVal priorityId As Integer, ByVal severityId As Integer, ByVal statusId As Integer, ByVal name As String, ByVal description As String, ByVal testRunStepId As Integer, ByVal detectedByUserId As Integer, ByVal ownerUserId As Integer, ByVal closedDate As Date, ByVal isClosed As Boolean)
            Me.AddIncidentAsync(typeId, priorityId, severityId, statusId, name, description, testRunStepId, detectedByUserId, ownerUserId, closedDate, isClosed, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eleven values plus userState.
        ''' </summary>
        Public Overloads Sub AddIncidentAsync(ByVal typeId As Integer, ByVal priorityId As Integer, ByVal severityId As Integer, ByVal statusId As Integer, ByVal name As String, ByVal description As String, ByVal testRunStepId As Integer, ByVal detectedByUserId As Integer, ByVal ownerUserId As Integer, ByVal closedDate As Date, ByVal isClosed As Boolean, ByVal userState As Object)
            If (Me.AddIncidentOperationCompleted Is Nothing) Then
                Me.AddIncidentOperationCompleted = AddressOf Me.OnAddIncidentOperationCompleted
            End If
            ' Asynchronous form of the same eleven-element array.
            Me.InvokeAsync("AddIncident", New Object() {typeId, priorityId, severityId, statusId, name, description, testRunStepId, detectedByUserId, ownerUserId, closedDate, isClosed}, Me.AddIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.AddIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddIncidentCompleted(Me, New AddIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike AddIncident and AddTestSet, the two dates are Nullable(Of Date), and XmlElement
        ''' IsNullable True makes a Nothing date go out as an element marked xsi:nil instead of
        ''' being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/AddTask", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTask(ByVal name As String, ByVal description As String, ByVal taskStatusId As Integer, ByVal taskPriorityId As Integer, ByVal requirementId As Integer, ByVal releaseId As Integer, ByVal ownerId As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal startDate As System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal endDate As System.Nullable(Of Date), ByVal completionPercentage As Integer, ByVal estimatedEffort As Integer, ByVal actualEffort As Integer) As Integer
            ' Twelve elements; the Nullable dates are boxed, so a date without a value becomes
            ' Nothing in the array.
            Dim results() As Object = Me.Invoke("AddTask", New Object() {name, description, taskStatusId, taskPriorityId, requirementId, releaseId, ownerId, startDate, endDate, completionPercentage, estimatedEffort, actualEffort})
            ' 0 when the reply has no value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state; the nil handling still applies because the call uses the
        ''' AddTask metadata.
        ''' </summary>
        Public Overloads Sub AddTaskAsync(ByVal name As String, ByVal description As String, ByVal taskStatusId As Integer, ByVal taskPriorityId As Integer, ByVal requirementId As Integer, ByVal releaseId As Integer, ByVal ownerId As Integer, ByVal startDate As System.Nullable(Of Date), ByVal endDate As System.Nullable(Of Date), ByVal completionPercentage As Integer, ByVal estimatedEffort As Integer, ByVal actualEffort As Integer)
            Me.AddTaskAsync(name, description, taskStatusId, taskPriorityId, requirementId, releaseId, ownerId, startDate, endDate, completionPercentage, estimatedEffort, actualEffort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same twelve values plus userState.
        ''' </summary>
        Public Overloads Sub AddTaskAsync(ByVal name As String, ByVal description As String, ByVal taskStatusId As Integer, ByVal taskPriorityId As Integer, ByVal requirementId As Integer, ByVal releaseId As Integer, ByVal ownerId As Integer, ByVal startDate As System.Nullable(Of Date), ByVal endDate As System.Nullable(Of Date), ByVal completionPercentage As Integer, ByVal estimatedEffort As Integer, ByVal actualEffort As Integer, ByVal userState As Object)
            If (Me.AddTaskOperationCompleted Is Nothing) Then
                Me.AddTaskOperationCompleted = AddressOf Me.OnAddTaskOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("AddTask", New Object() {name, description, taskStatusId, taskPriorityId, requirementId, releaseId, ownerId, startDate, endDate, completionPercentage, estimatedEffort, actualEffort}, Me.AddTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTaskOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.AddTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array.
                RaiseEvent AddTaskCompleted(Me, New AddTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments; returns a Date, which becomes Date.MinValue if the reply carries no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveServerDateTime", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveServerDateTime() As Date
            ' Zero-length argument array.
            Dim results() As Object = Me.Invoke("RetrieveServerDateTime", New Object(-1) {})
            ' The Date cast cannot produce Nothing.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveServerDateTimeAsync()
            Me.RetrieveServerDateTimeAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the user state.
        ''' </summary>
        Public Overloads Sub RetrieveServerDateTimeAsync(ByVal userState As Object)
            If (Me.RetrieveServerDateTimeOperationCompleted Is Nothing) Then
                Me.RetrieveServerDateTimeOperationCompleted = AddressOf Me.OnRetrieveServerDateTimeOperationCompleted
            End If
            ' Asynchronous form of the same empty request.
            Me.InvokeAsync("RetrieveServerDateTime", New Object(-1) {}, Me.RetrieveServerDateTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveServerDateTimeOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.RetrieveServerDateTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boxed Date goes to the args inside the results array.
                RaiseEvent RetrieveServerDateTimeCompleted(Me, New RetrieveServerDateTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends user name and password and returns a Boolean; a fault during the call throws
        ''' instead of returning False, so callers have to handle both outcomes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/Authenticate", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Authenticate(ByVal userName As String, ByVal password As String) As Boolean
            ' Name first, then password, as plain string elements.
            Dim results() As Object = Me.Invoke("Authenticate", New Object() {userName, password})
            ' Nothing in the reply becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AuthenticateAsync(ByVal userName As String, ByVal password As String)
            Me.AuthenticateAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two strings plus userState.
        ''' </summary>
        Public Overloads Sub AuthenticateAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.AuthenticateOperationCompleted Is Nothing) Then
                Me.AuthenticateOperationCompleted = AddressOf Me.OnAuthenticateOperationCompleted
            End If
            ' Returns at once; the Boolean arrives in AuthenticateCompleted.
            Me.InvokeAsync("Authenticate", New Object() {userName, password}, Me.AuthenticateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateOperationCompleted(ByVal arg As Object)
            ' Tests the backing field.
            If (Not (Me.AuthenticateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args built from the results array; Error is set instead when the call failed.
                RaiseEvent AuthenticateCompleted(Me, New AuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments and no result; success is only the absence of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/Disconnect", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Disconnect()
            ' Zero-length argument array, results ignored.
            Me.Invoke("Disconnect", New Object(-1) {})
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub DisconnectAsync()
            Me.DisconnectAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the user state.
        ''' </summary>
        Public Overloads Sub DisconnectAsync(ByVal userState As Object)
            If (Me.DisconnectOperationCompleted Is Nothing) Then
                Me.DisconnectOperationCompleted = AddressOf Me.OnDisconnectOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("Disconnect", New Object(-1) {}, Me.DisconnectOperationCompleted, userState)
        End Sub
        
        Private Sub OnDisconnectOperationCompleted(ByVal arg As Object)
            ' Ignored without a handler.
            If (Not (Me.DisconnectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent DisconnectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments; returns a ProjectData object, or Nothing if the reply has no element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.inflectra.com/SpiraTest/Services/v1.5.2/RetrieveProjectList", RequestNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", ResponseNamespace:="http://www.inflectra.com/SpiraTest/Services/v1.5.2/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveProjectList() As ProjectData
            ' Zero-length argument array.
            Dim results() As Object = Me.Invoke("RetrieveProjectList", New Object(-1) {})
            ' Reference-type cast of element 0.
            Return CType(results(0),ProjectData)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub RetrieveProjectListAsync()
            Me.RetrieveProjectListAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the user state.
        ''' </summary>
        Public Overloads Sub RetrieveProjectListAsync(ByVal userState As Object)
            If (Me.RetrieveProjectListOperationCompleted Is Nothing) Then
                Me.RetrieveProjectListOperationCompleted = AddressOf Me.OnRetrieveProjectListOperationCompleted
            End If
            ' Asynchronous form of the same empty request.
            Me.InvokeAsync("RetrieveProjectList", New Object(-1) {}, Me.RetrieveProjectListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveProjectListOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers.
            If (Not (Me.RetrieveProjectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ProjectData carried in the results array.
                RaiseEvent RetrieveProjectListCompleted(Me, New RetrieveProjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base class, which finds the pending call by the userState given
        ''' to one of the ...Async overloads; because this is Shadows, a base-typed reference
        ''' reaches the same base method.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute address whose host is the literal name localhost,
        ''' compared ignoring case, on port 1024 or above. Both the constructor and the Url setter
        ''' use it.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing address counts as non-local and never reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException,
            ' which escapes through the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Namespace
