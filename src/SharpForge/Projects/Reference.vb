' Client proxy for a SOAP projects service, together with the header type it sends. V1Projects
' reads its endpoint from application settings. It shadows Url and UseDefaultCredentials so that
' default credentials switched on automatically for a localhost endpoint are switched off again
' when the endpoint moves elsewhere, unless the caller chose them explicitly. Each operation has a
' blocking method and an Async pair: the async form caches a completion callback once, and that
' callback raises the matching event only when a handler is attached. Calls marked with
' SoapHeader("AccessValue") send the Access object held in AccessValue as a SOAP header.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.Projects
    
    ''' <summary>
    ''' The XmlInclude attributes let XmlSerializer handle Projects arrays and EntityBaseCore
    ''' objects in this binding's messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Projects())),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityBaseCore)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="V1ProjectsSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class V1Projects
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Referenced by name through SoapHeaderAttribute("AccessValue") on the operations.
        ''' Renaming the AccessValue property stops the header from being found.
        ''' </summary>
        Private accessValueField As Access
        
        ''' <summary>
        ''' The completion delegates are created on the first async call of each operation and
        ''' reused afterwards.
        ''' </summary>
        Private GetPagedForUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned default credentials on by itself for a local
        ''' endpoint. Any explicit assignment, or a non-local starting URL, sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter. MyBase.Url is still unset at
            ' this point, so the local check on the old value is false and only the assignment
            ' happens.
            Me.Url = My.MySettings.Default.RallaLin_SharpForge_Projects_V1Projects
            ' A URL whose host is localhost and whose port is at least 1024, for example port
            ' 8080, turns on default credentials. The flag records that this was not the caller's
            ' choice.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Property AccessValue() As Access
            Get
                Return Me.accessValueField
            End Get
            Set
                Me.accessValueField = value
            End Set
        End Property
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Fires only when moving from a local endpoint to a non-local one while the
                ' credentials were auto-enabled. For example, going from localhost on port 8080 to
                ' a remote host turns default credentials off. New Uri throws on a relative or
                ' malformed value before anything is assigned.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Marking the choice as explicit means later Url changes leave it untouched.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetPagedForUserCompleted As GetPagedForUserCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectsCompleted As GetProjectsCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateUserCompleted As ValidateUserCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPagedForUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPagedForUser(ByVal orderBy As String, ByVal start As Integer, ByVal pageLength As Integer, ByRef count As Integer) As Projects()
            ' Invoke returns the response parts in order: index 0 is the return value and index 1
            ' is the count output parameter copied into the ByRef argument.
            Dim results() As Object = Me.Invoke("GetPagedForUser", New Object() {orderBy, start, pageLength})
            count = CType(results(1),Integer)
            Return CType(results(0),Projects())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPagedForUserAsync(ByVal orderBy As String, ByVal start As Integer, ByVal pageLength As Integer)
            Me.GetPagedForUserAsync(orderBy, start, pageLength, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPagedForUserAsync(ByVal orderBy As String, ByVal start As Integer, ByVal pageLength As Integer, ByVal userState As Object)
            ' Lazy initialisation, so one delegate instance serves every GetPagedForUser async
            ' call on this proxy.
            If (Me.GetPagedForUserOperationCompleted Is Nothing) Then
                Me.GetPagedForUserOperationCompleted = AddressOf Me.OnGetPagedForUserOperationCompleted
            End If
            Me.InvokeAsync("GetPagedForUser", New Object() {orderBy, start, pageLength}, Me.GetPagedForUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPagedForUserOperationCompleted(ByVal arg As Object)
            ' Checks the event's implicit backing delegate, so no argument object is built when
            ' nothing is subscribed.
            If (Not (Me.GetPagedForUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole results array, which holds the count as well as the projects,
                ' along with the error, cancellation state and caller's user state.
                RaiseEvent GetPagedForUserCompleted(Me, New GetPagedForUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProjects", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjects() As Projects()
            ' An empty argument array, because this operation takes no parameters; only the header
            ' carries data.
            Dim results() As Object = Me.Invoke("GetProjects", New Object(-1) {})
            Return CType(results(0),Projects())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectsAsync()
            Me.GetProjectsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectsAsync(ByVal userState As Object)
            If (Me.GetProjectsOperationCompleted Is Nothing) Then
                Me.GetProjectsOperationCompleted = AddressOf Me.OnGetProjectsOperationCompleted
            End If
            ' Runs on the base protocol's asynchronous machinery. The result arrives later through
            ' GetProjectsCompleted, not as a return value.
            Me.InvokeAsync("GetProjects", New Object(-1) {}, Me.GetProjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectsCompleted(Me, New GetProjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("AccessValue")>  _
        Public Function ValidateUser() As Boolean
            ' Sends no body parameters; the Access header supplied through AccessValue is the only
            ' input.
            Dim results() As Object = Me.Invoke("ValidateUser", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync()
            Me.ValidateUserAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidateUserAsync(ByVal userState As Object)
            If (Me.ValidateUserOperationCompleted Is Nothing) Then
                Me.ValidateUserOperationCompleted = AddressOf Me.OnValidateUserOperationCompleted
            End If
            ' As with the other async calls, the cached callback turns the raw results into
            ' ValidateUserCompletedEventArgs.
            Me.InvokeAsync("ValidateUser", New Object(-1) {}, Me.ValidateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateUserCompleted(Me, New ValidateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which cancels the pending call that was started with
            ' this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a URL whose host equals localhost, ignoring case, and whose port
        ''' is 1024 or higher. Nothing gives False, and a URL on port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Constructing the Uri throws UriFormatException for a relative or malformed string,
            ' so that error reaches whoever set Url.
            Dim wsUri As System.Uri = New System.Uri(url)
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
    Public Class Access
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Header sent with the operations. The lower-case property names become the XML element
        ''' names username, password and portalUrl, so renaming them changes the wire format.
        ''' </summary>
        Private usernameField As String
        
        Private passwordField As String
        
        Private portalUrlField As String
        
        ''' <summary>
        ''' Through XmlAnyAttribute, collects any attributes on the header element that no property
        ''' maps, so they survive a read and write round trip.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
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
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
End Namespace
