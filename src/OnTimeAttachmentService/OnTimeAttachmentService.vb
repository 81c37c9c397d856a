' Calls a remote SOAP service to list, fetch, add, update and delete file attachments, and defines
' the Attachment record and the typed completion arguments those calls return. Each operation has
' a blocking method that sends the request through the base client's Invoke and casts element zero
' of the reply. It also has a pair of async overloads that start InvokeAsync with a lazily cached
' callback. That callback wraps the raw completion data in an event-args object and raises the
' matching Completed event. The endpoint comes from application settings. Url and
' UseDefaultCredentials are shadowed so that default credentials follow a local endpoint until the
' caller chooses credentials itself.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeAttachmentService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AttachmentHandlerSoap", [Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AttachmentHandler
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached callback per operation, created the first time its Async method runs and
        ''' reused for every later call; each points at the matching completion handler below.
        ''' </summary>
        Private GetAttachmentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetByAttachmentIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor finds a
        ''' non-local endpoint. While it is False, moving Url from a local address to a non-local
        ''' one switches default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint address comes from the application settings and is assigned through the
            ' shadowed Url property, so the setter's credential rule runs here too.
            Me.Url = My.MySettings.Default.RallaLin_OnTimeAttachmentService_AttachmentHandler
            ' A local endpoint starts with default credentials on, but they are not counted as the
            ' caller's own choice.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the assignment above, because the shadowed setter just set the flag
                ' to True. Clearing it lets a later change of Url to a non-local address turn
                ' default credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Non-local endpoint: marking credentials as explicit stops the Url setter from
                ' ever changing them, so whatever the caller configures stays in force.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can adjust credentials before the new
        ''' address is stored.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are switched off only when all three conditions hold: the
                ' current address is local, the caller never set credentials, and the new address
                ' is not local. For example, moving from localhost on port 8080 to a remote host
                ' turns them off, while moving between two local ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit-choice flag stays False;
                    ' going through the shadowed setter would mark the change as the caller's own.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment by the caller, True or False, is remembered as explicit
        ''' and is never overridden by a later Url change.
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
        Public Event GetAttachmentsListCompleted As GetAttachmentsListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetByAttachmentIdCompleted As GetByAttachmentIdCompletedEventHandler
        
        '''<remarks/>
        Public Event AddAttachmentCompleted As AddAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAttachmentCompleted As UpdateAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteAttachmentCompleted As DeleteAttachmentCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAttachmentsList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAttachmentsList(ByVal securityToken As System.Guid, ByVal sourceType As AttachmentSourceTypes, ByVal sourceId As Integer) As System.Data.DataSet
            ' Invoke serializes the argument array in the order of this method's parameters,
            ' blocks until the reply arrives and throws on a SOAP fault. The method-name string
            ' must match this method's name, because the base class looks up the SOAP metadata by
            ' that name.
            Dim results() As Object = Me.Invoke("GetAttachmentsList", New Object() {securityToken, sourceType, sourceId})
            ' Element zero of the reply is the operation's return value, here cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAttachmentsListAsync(ByVal securityToken As System.Guid, ByVal sourceType As AttachmentSourceTypes, ByVal sourceId As Integer)
            ' Passes Nothing as the user state, so calls started through this overload cannot be
            ' told apart by UserState in the completed event.
            Me.GetAttachmentsListAsync(securityToken, sourceType, sourceId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAttachmentsListAsync(ByVal securityToken As System.Guid, ByVal sourceType As AttachmentSourceTypes, ByVal sourceId As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, rather than a
            ' new delegate being allocated for every request.
            If (Me.GetAttachmentsListOperationCompleted Is Nothing) Then
                Me.GetAttachmentsListOperationCompleted = AddressOf Me.OnGetAttachmentsListOperationCompleted
            End If
            ' Returns at once. The base class sends the request in the background and later calls
            ' the cached callback with an InvokeCompletedEventArgs, posted through an
            ' AsyncOperation, so the callback runs on the synchronization context that was current
            ' when the call began.
            Me.InvokeAsync("GetAttachmentsList", New Object() {securityToken, sourceType, sourceId}, Me.GetAttachmentsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async GetAttachmentsList call ends. If no handler is subscribed, the
        ''' completion data, including any error, is dropped.
        ''' </summary>
        Private Sub OnGetAttachmentsListOperationCompleted(ByVal arg As Object)
            ' GetAttachmentsListCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the event; testing it avoids building event args when nobody is listening.
            If (Not (Me.GetAttachmentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array through unchanged; the typed Result property casts
                ' element zero only when it is read, after Error and Cancelled have been checked.
                RaiseEvent GetAttachmentsListCompleted(Me, New GetAttachmentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetByAttachmentId", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetByAttachmentId(ByVal securityToken As System.Guid, ByVal attachmentId As Integer) As Attachment
            ' Same blocking pattern as GetAttachmentsList: the two arguments are sent in parameter
            ' order and element zero of the reply is cast to Attachment.
            Dim results() As Object = Me.Invoke("GetByAttachmentId", New Object() {securityToken, attachmentId})
            Return CType(results(0),Attachment)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetByAttachmentIdAsync(ByVal securityToken As System.Guid, ByVal attachmentId As Integer)
            ' Like the other short overloads, this fixes the user state at Nothing.
            Me.GetByAttachmentIdAsync(securityToken, attachmentId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetByAttachmentIdAsync(ByVal securityToken As System.Guid, ByVal attachmentId As Integer, ByVal userState As Object)
            If (Me.GetByAttachmentIdOperationCompleted Is Nothing) Then
                Me.GetByAttachmentIdOperationCompleted = AddressOf Me.OnGetByAttachmentIdOperationCompleted
            End If
            ' Each operation has its own cached callback, so completions reach the right event
            ' even when several kinds of call are running at once.
            Me.InvokeAsync("GetByAttachmentId", New Object() {securityToken, attachmentId}, Me.GetByAttachmentIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetByAttachmentIdOperationCompleted(ByVal arg As Object)
            ' As in the list handler, nothing is raised when no handler is attached.
            If (Not (Me.GetByAttachmentIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetByAttachmentIdCompleted(Me, New GetByAttachmentIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddAttachment", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAttachment(ByVal securityToken As System.Guid, ByVal attachment As Attachment) As Integer
            ' The whole Attachment, including its FileData bytes, goes into the request body, so
            ' the request grows with the file. The integer return value is cast from element zero.
            Dim results() As Object = Me.Invoke("AddAttachment", New Object() {securityToken, attachment})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachment As Attachment)
            Me.AddAttachmentAsync(securityToken, attachment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachment As Attachment, ByVal userState As Object)
            If (Me.AddAttachmentOperationCompleted Is Nothing) Then
                Me.AddAttachmentOperationCompleted = AddressOf Me.OnAddAttachmentOperationCompleted
            End If
            ' Same start-and-return pattern; the integer result reaches the caller only through
            ' AddAttachmentCompletedEventArgs.Result.
            Me.InvokeAsync("AddAttachment", New Object() {securityToken, attachment}, Me.AddAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddAttachmentCompleted(Me, New AddAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateAttachment", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateAttachment(ByVal securityToken As System.Guid, ByVal attachment As Attachment)
            ' No return value: the reply array is discarded, and failure shows only as a thrown
            ' exception.
            Me.Invoke("UpdateAttachment", New Object() {securityToken, attachment})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachment As Attachment)
            Me.UpdateAttachmentAsync(securityToken, attachment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachment As Attachment, ByVal userState As Object)
            If (Me.UpdateAttachmentOperationCompleted Is Nothing) Then
                Me.UpdateAttachmentOperationCompleted = AddressOf Me.OnUpdateAttachmentOperationCompleted
            End If
            Me.InvokeAsync("UpdateAttachment", New Object() {securityToken, attachment}, Me.UpdateAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateAttachment has no return value, so the plain base AsyncCompletedEventArgs
                ' is used and handlers see only Error, Cancelled and UserState.
                RaiseEvent UpdateAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteAttachment", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteAttachment(ByVal securityToken As System.Guid, ByVal attachmentId As Integer)
            ' As with UpdateAttachment, success is indicated only by the absence of an exception.
            Me.Invoke("DeleteAttachment", New Object() {securityToken, attachmentId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachmentId As Integer)
            Me.DeleteAttachmentAsync(securityToken, attachmentId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteAttachmentAsync(ByVal securityToken As System.Guid, ByVal attachmentId As Integer, ByVal userState As Object)
            If (Me.DeleteAttachmentOperationCompleted Is Nothing) Then
                Me.DeleteAttachmentOperationCompleted = AddressOf Me.OnDeleteAttachmentOperationCompleted
            End If
            Me.InvokeAsync("DeleteAttachment", New Object() {securityToken, attachmentId}, Me.DeleteAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteAttachmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in the update handler, there is no typed result to carry, so the plain base
                ' arguments are raised.
                RaiseEvent DeleteAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows makes the base class's protected CancelAsync callable from outside; it
            ' targets the pending async call that was started with the same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as local for the credential rules. The result is True
        ''' only for the host localhost, compared case-insensitively, on port 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty value is treated as not local instead of being parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw
            ' UriFormatException, which reaches the constructor or the Url setter that asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, localhost on port 8080 gives True, while localhost on port 80, or
            ' another host name on port 8080, gives False. Only the host name is compared, so the
            ' loopback IP address is not treated as local.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class Attachment
        
        ''' <summary>
        ''' Serializable record exchanged with the service. The XML serializer maps each public
        ''' property to an element in the service namespace, and no setter validates or changes its
        ''' value. Unset fields keep their type defaults: zero, Nothing, False or Date's default
        ''' value.
        ''' </summary>
        Private attachmentIdField As Integer
        
        Private fileNameField As String
        
        ''' <summary>
        ''' A Date is a value type, so the XML serializer always writes it; an unset value goes out
        ''' as Date's default rather than being left out.
        ''' </summary>
        Private attachDateField As Date
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Sent as base64 text in the XML, as the attribute on FileData declares.
        ''' </summary>
        Private fileDataField() As Byte
        
        Private sourceTypeField As AttachmentSourceTypes
        
        Private sourceIdField As Integer
        
        Private storeInDBField As Boolean
        
        Private fullPathField As String
        
        Private createdByIdField As Integer
        
        Private emailMessageIdField As Integer
        
        '''<remarks/>
        Public Property AttachmentId() As Integer
            Get
                Return Me.attachmentIdField
            End Get
            Set
                Me.attachmentIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttachDate() As Date
            Get
                Return Me.attachDateField
            End Get
            Set
                Me.attachDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property FileData() As Byte()
            Get
                ' Returns the stored array itself, so changes a caller makes to its contents show
                ' up in this attachment.
                Return Me.fileDataField
            End Get
            Set
                Me.fileDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SourceType() As AttachmentSourceTypes
            Get
                Return Me.sourceTypeField
            End Get
            Set
                Me.sourceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SourceId() As Integer
            Get
                Return Me.sourceIdField
            End Get
            Set
                Me.sourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StoreInDB() As Boolean
            Get
                Return Me.storeInDBField
            End Get
            Set
                Me.storeInDBField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FullPath() As String
            Get
                Return Me.fullPathField
            End Get
            Set
                Me.fullPathField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedById() As Integer
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailMessageId() As Integer
            Get
                Return Me.emailMessageIdField
            End Get
            Set
                Me.emailMessageIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAttachmentsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed completion arguments for GetAttachmentsList; the handler in AttachmentHandler
        ''' passes the raw reply array here.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws if the call failed or was cancelled, before the array is touched;
                ' otherwise element zero is cast to a DataSet.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetByAttachmentIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for GetByAttachmentId, using the same check-then-cast pattern.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Attachment
            Get
                Me.RaiseExceptionIfNecessary
                ' Element zero cast to Attachment; a value of another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),Attachment)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddAttachmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for AddAttachment, the only place the async add's integer result
        ''' can be read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Element zero converted to Integer by CType's runtime conversion rules.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
End Namespace
