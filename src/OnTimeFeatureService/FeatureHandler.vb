' Client proxy for a remote SOAP service that adds, updates, deletes and queries features, reads
' custom field data and registers change notifications. Each remote operation has a blocking
' method that passes its arguments to the base class's Invoke and casts the first returned value.
' It also has a pair of Async overloads whose calls go through InvokeAsync and return through a
' private callback that raises a typed Completed event. The constructor reads the endpoint from
' application settings. The shadowed Url and UseDefaultCredentials properties share one flag, so
' credentials switched on automatically for a localhost endpoint are switched off when the
' endpoint moves elsewhere, unless a caller set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeFeatureService
    
    ''' <summary>
    ''' The XmlInclude entries register OnTimeItem and arrays of CustomFieldValue with the XML
    ''' serializer in advance, so values of those types can be written and read where a more general
    ''' type is declared. The binding attribute ties every SOAP method below to the named binding
    ''' and namespace. DebuggerStepThrough makes the debugger step over this class's code, so set
    ''' breakpoints inside it when a call must be traced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FeatureHandlerSoap", [Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OnTimeItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomFieldValue()))>  _
    Public Class FeatureHandler
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion callbacks, one per remote operation. Each starts as Nothing and is
        ''' bound by its Async overload on first use, so repeated asynchronous calls of one
        ''' operation reuse a single delegate instead of allocating a new one each time.
        ''' </summary>
        Private AddFeatureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddFeatureWithNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateFeatureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateFeatureWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFeatureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFeatureWithLockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllFeaturesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllFeaturesWithNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByCustomerAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByCustomerContactAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFeaturesByUserAndProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetByFeatureIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomFieldValuesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomFieldsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChangeNotificationUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChangeNotificationCustomerContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChangeNotificationEmailAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has assigned the shadowed UseDefaultCredentials property, or when the
        ''' constructor found a non-local endpoint. False only while default credentials are the
        ''' ones the constructor switched on for a localhost endpoint. The Url setter reads it to
        ''' decide whether it may undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from the application's settings and is assigned through the
            ' shadowed Url property, so the credential rule in its setter applies to this first
            ' assignment too.
            Me.Url = Global.RallaLin.My.MySettings.Default.RallaLin_ontime_FeatureHandler
            ' A settings URL whose host is localhost and whose port is 8080 makes the check True,
            ' so default credentials are switched on. The same host with no port uses port 80,
            ' fails the check and takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, which also sets the flag to True. That
                ' is why the next line must follow it and reset the flag, recording the choice as
                ' automatic rather than the caller's.
                Me.UseDefaultCredentials = true
                ' Leaving the flag False is what later lets the Url setter switch default
                ' credentials off when the endpoint moves away from localhost.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint, the credentials setting is treated as the caller's, so
                ' later Url assignments never change it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that assignments can adjust credentials. Shadows hides rather than
        ''' overrides, so code that sets Url through a variable typed as the base class bypasses
        ''' this setter and its rule.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are removed only when all three conditions hold: the current
                ' endpoint is local, the flag says they were set automatically, and the new
                ' endpoint is not local. For example, after construction with localhost on port
                ' 8080, moving to another host turns them off, while moving to localhost on port
                ' 9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the flag stays False. A later
                    ' move back to a local endpoint does not switch default credentials on again,
                    ' because only the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored after the check because the check must compare the old
                ' value, still held in MyBase.Url, with the incoming one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller, True or False, is
        ''' remembered as explicit. Like Url, this is bypassed when the property is set through a
        ''' base-typed reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' No code in this class sets the flag back to False after this point, so from here
                ' on the Url setter leaves credentials alone for the life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AddFeatureCompleted As AddFeatureCompletedEventHandler
        
        '''<remarks/>
        Public Event AddFeatureWithNotificationCompleted As AddFeatureWithNotificationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateFeatureCompleted As UpdateFeatureCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateFeatureWithLockCompleted As UpdateFeatureWithLockCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteFeatureCompleted As DeleteFeatureCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteFeatureWithLockCompleted As DeleteFeatureWithLockCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllFeaturesCompleted As GetAllFeaturesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllFeaturesWithNamesCompleted As GetAllFeaturesWithNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByProjectCompleted As GetFeaturesByProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByCustomerCompleted As GetFeaturesByCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByCustomerAndProjectCompleted As GetFeaturesByCustomerAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByCustomerContactCompleted As GetFeaturesByCustomerContactCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByCustomerContactAndProjectCompleted As GetFeaturesByCustomerContactAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByUserCompleted As GetFeaturesByUserCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFeaturesByUserAndProjectCompleted As GetFeaturesByUserAndProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetByFeatureIdCompleted As GetByFeatureIdCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomFieldValuesListCompleted As GetCustomFieldValuesListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomFieldsListCompleted As GetCustomFieldsListCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationUserCompleted As AddChangeNotificationUserCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationCustomerContactCompleted As AddChangeNotificationCustomerContactCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChangeNotificationEmailAddressCompleted As AddChangeNotificationEmailAddressCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddFeature", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddFeature(ByVal securityToken As System.Guid, ByVal feature As Feature) As Integer
            ' Invoke serializes the token and the feature as wrapped request elements in this
            ' array order, sends the request synchronously, and returns the response values in
            ' order. The first value is this operation's result. The name string must match this
            ' method's own name, because Invoke looks up the SOAP metadata of the method with that
            ' name on this class; renaming one without the other breaks the call.
            Dim results() As Object = Me.Invoke("AddFeature", New Object() {securityToken, feature})
            ' The boxed result is converted to Integer. A SOAP fault from the server surfaces from
            ' Invoke as an exception before this line, so no sentinel value is ever returned on
            ' failure.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddFeatureAsync(ByVal securityToken As System.Guid, ByVal feature As Feature)
            ' The short overload supplies Nothing as the user state, so completion handlers see
            ' Nothing in UserState and cannot tell such calls apart.
            Me.AddFeatureAsync(securityToken, feature, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddFeatureAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal userState As Object)
            ' The delegate is bound on first asynchronous use and kept in the field for every
            ' later call of this operation.
            If (Me.AddFeatureOperationCompleted Is Nothing) Then
                Me.AddFeatureOperationCompleted = AddressOf Me.OnAddFeatureOperationCompleted
            End If
            ' This returns at once. The base class sends the request in the background and later
            ' invokes the cached callback with an InvokeCompletedEventArgs, through the
            ' synchronization context that was current when this call was made, so a caller on a
            ' UI thread receives the event on that thread.
            Me.InvokeAsync("AddFeature", New Object() {securityToken, feature}, Me.AddFeatureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for each asynchronous AddFeature call on this instance. It turns the base
        ''' class's completion data into the typed args that subscribers receive.
        ''' </summary>
        Private Sub OnAddFeatureOperationCompleted(ByVal arg As Object)
            ' AddFeatureCompletedEvent is the hidden delegate field that VB creates for the
            ' AddFeatureCompleted event. When nobody has subscribed, the outcome is dropped
            ' without building any args, and errors from the call go unseen.
            If (Not (Me.AddFeatureCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes this callback an
                ' InvokeCompletedEventArgs. Its Results, Error, Cancelled and UserState are handed
                ' on unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call failed or was cancelled, Error or Cancelled is set. Subscribers
                ' must check both before reading the result.
                RaiseEvent AddFeatureCompleted(Me, New AddFeatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddFeatureWithNotification", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddFeatureWithNotification(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal processNotification As Boolean) As Integer
            ' The request matches AddFeature plus processNotification as a third wrapped element.
            ' The Boolean is sent as given, and its effect is decided by the server.
            Dim results() As Object = Me.Invoke("AddFeatureWithNotification", New Object() {securityToken, feature, processNotification})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddFeatureWithNotificationAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal processNotification As Boolean)
            ' Forwards the three values with a Nothing user state.
            Me.AddFeatureWithNotificationAsync(securityToken, feature, processNotification, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddFeatureWithNotificationAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal processNotification As Boolean, ByVal userState As Object)
            If (Me.AddFeatureWithNotificationOperationCompleted Is Nothing) Then
                Me.AddFeatureWithNotificationOperationCompleted = AddressOf Me.OnAddFeatureWithNotificationOperationCompleted
            End If
            ' The argument array must list the same three values in the same order as the
            ' synchronous method, because both calls share the one SOAP description found by the
            ' operation name.
            Me.InvokeAsync("AddFeatureWithNotification", New Object() {securityToken, feature, processNotification}, Me.AddFeatureWithNotificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddFeatureWithNotificationOperationCompleted(ByVal arg As Object)
            ' Skips all work when AddFeatureWithNotificationCompleted has no handlers. Subscribe
            ' before starting the call so that its result is not lost.
            If (Not (Me.AddFeatureWithNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole Results array, which holds the Integer the
                ' server returned.
                RaiseEvent AddFeatureWithNotificationCompleted(Me, New AddFeatureWithNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateFeature", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateFeature(ByVal securityToken As System.Guid, ByVal feature As Feature)
            ' No return value is read. Invoke's result array is discarded, and success is
            ' signalled only by the absence of an exception.
            Me.Invoke("UpdateFeature", New Object() {securityToken, feature})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureAsync(ByVal securityToken As System.Guid, ByVal feature As Feature)
            ' Short form with no user state. The call cannot be singled out later by a distinct
            ' state object.
            Me.UpdateFeatureAsync(securityToken, feature, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal userState As Object)
            If (Me.UpdateFeatureOperationCompleted Is Nothing) Then
                Me.UpdateFeatureOperationCompleted = AddressOf Me.OnUpdateFeatureOperationCompleted
            End If
            ' Completion of this void operation still reaches the callback as an
            ' InvokeCompletedEventArgs. Its results are ignored below.
            Me.InvokeAsync("UpdateFeature", New Object() {securityToken, feature}, Me.UpdateFeatureOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateFeatureOperationCompleted(ByVal arg As Object)
            ' With no UpdateFeatureCompleted handler attached, errors from asynchronous updates
            ' are silently lost.
            If (Not (Me.UpdateFeatureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs is used because the operation returns nothing.
                ' Subscribers learn only whether it failed, whether it was cancelled, and which
                ' call it was through UserState.
                RaiseEvent UpdateFeatureCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/UpdateFeatureWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFeatureWithLock(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' The caller's lockId is sent after the feature. The Integer read back comes from the
            ' response element named newLockId, a name fixed by the XmlElement attribute on the
            ' return type; changing that attribute changes which element is read.
            Dim results() As Object = Me.Invoke("UpdateFeatureWithLock", New Object() {securityToken, feature, lockId})
            ' results(0) holds a boxed Integer, which CType unboxes at run time; Option Strict Off
            ' allows the late conversion.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureWithLockAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal lockId As Integer)
            ' Forwards the token, feature and lock id with a Nothing user state.
            Me.UpdateFeatureWithLockAsync(securityToken, feature, lockId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureWithLockAsync(ByVal securityToken As System.Guid, ByVal feature As Feature, ByVal lockId As Integer, ByVal userState As Object)
            If (Me.UpdateFeatureWithLockOperationCompleted Is Nothing) Then
                Me.UpdateFeatureWithLockOperationCompleted = AddressOf Me.OnUpdateFeatureWithLockOperationCompleted
            End If
            ' lockId travels in third position for asynchronous calls too. The value returned by
            ' the server reaches subscribers inside invokeArgs.Results.
            Me.InvokeAsync("UpdateFeatureWithLock", New Object() {securityToken, feature, lockId}, Me.UpdateFeatureWithLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateFeatureWithLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateFeatureWithLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike UpdateFeature, this operation has a return value, so Results is passed on
                ' and a typed args class is used instead of AsyncCompletedEventArgs.
                RaiseEvent UpdateFeatureWithLockCompleted(Me, New UpdateFeatureWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteFeature", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteFeature(ByVal securityToken As System.Guid, ByVal featureId As Integer)
            ' Sends only the token and the numeric id. Nothing is checked on the client, so a zero
            ' or negative id is sent as it is, and any rejection by the server comes back as an
            ' exception from Invoke.
            Me.Invoke("DeleteFeature", New Object() {securityToken, featureId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFeatureAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer)
            ' Short form of the asynchronous delete, with Nothing as the user state.
            Me.DeleteFeatureAsync(securityToken, featureId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFeatureAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal userState As Object)
            If (Me.DeleteFeatureOperationCompleted Is Nothing) Then
                Me.DeleteFeatureOperationCompleted = AddressOf Me.OnDeleteFeatureOperationCompleted
            End If
            ' The id is boxed into the argument array here, so later changes to the caller's
            ' variable do not affect this request.
            Me.InvokeAsync("DeleteFeature", New Object() {securityToken, featureId}, Me.DeleteFeatureOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFeatureOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFeatureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other void operations, only the error, the cancellation and the user
                ' state are reported.
                RaiseEvent DeleteFeatureCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/DeleteFeatureWithLock", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFeatureWithLock(ByVal securityToken As System.Guid, ByVal featureId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal featureLastUpdated() As Byte, ByVal lockId As Integer) As <System.Xml.Serialization.XmlElementAttribute("newLockId")> Integer
            ' featureLastUpdated is written into the request as base64Binary text because of the
            ' XmlElement DataType on the parameter; its bytes are never inspected here. The values
            ' go in the order token, id, bytes, lock id, and the Integer read back comes from the
            ' newLockId element.
            Dim results() As Object = Me.Invoke("DeleteFeatureWithLock", New Object() {securityToken, featureId, featureLastUpdated, lockId})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteFeatureWithLockAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal featureLastUpdated() As Byte, ByVal lockId As Integer)
            ' Forwards all four values plus a Nothing user state.
            Me.DeleteFeatureWithLockAsync(securityToken, featureId, featureLastUpdated, lockId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFeatureWithLockAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal featureLastUpdated() As Byte, ByVal lockId As Integer, ByVal userState As Object)
            If (Me.DeleteFeatureWithLockOperationCompleted Is Nothing) Then
                Me.DeleteFeatureWithLockOperationCompleted = AddressOf Me.OnDeleteFeatureWithLockOperationCompleted
            End If
            ' Same four-element array as the synchronous call. Keeping its order identical is
            ' required, because both calls are described by the one method's metadata.
            Me.InvokeAsync("DeleteFeatureWithLock", New Object() {securityToken, featureId, featureLastUpdated, lockId}, Me.DeleteFeatureWithLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFeatureWithLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFeatureWithLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, so the returned lock value is available to
                ' subscribers once Error is confirmed to be Nothing.
                RaiseEvent DeleteFeatureWithLockCompleted(Me, New DeleteFeatureWithLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAllFeatures", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllFeatures(ByVal securityToken As System.Guid) As System.Data.DataSet
            ' Only the token is sent. The reply is deserialized into a DataSet, and no table
            ' layout is declared in this class, so callers get whatever tables and columns the
            ' reply contains.
            Dim results() As Object = Me.Invoke("GetAllFeatures", New Object() {securityToken})
            ' If results(0) is Nothing, CType returns Nothing rather than throwing, so callers
            ' must allow for a missing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllFeaturesAsync(ByVal securityToken As System.Guid)
            ' Short form with Nothing as the user state.
            Me.GetAllFeaturesAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllFeaturesAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetAllFeaturesOperationCompleted Is Nothing) Then
                Me.GetAllFeaturesOperationCompleted = AddressOf Me.OnGetAllFeaturesOperationCompleted
            End If
            ' Passing a distinct userState object lets CancelAsync target this particular call
            ' when several are pending.
            Me.InvokeAsync("GetAllFeatures", New Object() {securityToken}, Me.GetAllFeaturesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllFeaturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllFeaturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches subscribers inside Results. Reading it is meaningful only
                ' when the call neither failed nor was cancelled.
                RaiseEvent GetAllFeaturesCompleted(Me, New GetAllFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetAllFeaturesWithNames", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllFeaturesWithNames(ByVal securityToken As System.Guid) As System.Data.DataSet
            ' The request shape is the same as GetAllFeatures. The two differ only in the
            ' operation name, so this string is what selects the server operation.
            Dim results() As Object = Me.Invoke("GetAllFeaturesWithNames", New Object() {securityToken})
            ' A Nothing result passes through as Nothing, as in GetAllFeatures.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllFeaturesWithNamesAsync(ByVal securityToken As System.Guid)
            Me.GetAllFeaturesWithNamesAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllFeaturesWithNamesAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetAllFeaturesWithNamesOperationCompleted Is Nothing) Then
                Me.GetAllFeaturesWithNamesOperationCompleted = AddressOf Me.OnGetAllFeaturesWithNamesOperationCompleted
            End If
            ' Uses the same operation name string as the synchronous method. A mismatch between
            ' the two would make InvokeAsync fail to find the method's metadata.
            Me.InvokeAsync("GetAllFeaturesWithNames", New Object() {securityToken}, Me.GetAllFeaturesWithNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllFeaturesWithNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllFeaturesWithNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllFeaturesWithNamesCompleted(Me, New GetAllFeaturesWithNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByProject(ByVal securityToken As System.Guid, ByVal projectId As Integer) As System.Data.DataSet
            ' projectId is the only filter sent with the token. Any id, including zero, goes to
            ' the server unchecked.
            Dim results() As Object = Me.Invoke("GetFeaturesByProject", New Object() {securityToken, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer)
            Me.GetFeaturesByProjectAsync(securityToken, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByProjectAsync(ByVal securityToken As System.Guid, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByProjectOperationCompleted Is Nothing) Then
                Me.GetFeaturesByProjectOperationCompleted = AddressOf Me.OnGetFeaturesByProjectOperationCompleted
            End If
            ' The project id is boxed into position two of the argument array, after the token.
            Me.InvokeAsync("GetFeaturesByProject", New Object() {securityToken, projectId}, Me.GetFeaturesByProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByProjectCompleted(Me, New GetFeaturesByProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByCustomer", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByCustomer(ByVal securityToken As System.Guid, ByVal customerId As Integer) As System.Data.DataSet
            ' customerId is the only filter sent with the token. Results come back as a DataSet,
            ' just as for the project filter.
            Dim results() As Object = Me.Invoke("GetFeaturesByCustomer", New Object() {securityToken, customerId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer)
            Me.GetFeaturesByCustomerAsync(securityToken, customerId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByCustomerOperationCompleted Is Nothing) Then
                Me.GetFeaturesByCustomerOperationCompleted = AddressOf Me.OnGetFeaturesByCustomerOperationCompleted
            End If
            ' The argument order of token then customer id matches the synchronous call, so both
            ' produce the same wrapped request.
            Me.InvokeAsync("GetFeaturesByCustomer", New Object() {securityToken, customerId}, Me.GetFeaturesByCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByCustomerCompleted(Me, New GetFeaturesByCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByCustomerAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByCustomerAndProject(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer) As System.Data.DataSet
            ' customerId comes before projectId in both the argument array and the wrapped
            ' request. Swapping them still compiles, because both are Integer, but it filters by
            ' the wrong ids.
            Dim results() As Object = Me.Invoke("GetFeaturesByCustomerAndProject", New Object() {securityToken, customerId, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer)
            Me.GetFeaturesByCustomerAndProjectAsync(securityToken, customerId, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerId As Integer, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByCustomerAndProjectOperationCompleted Is Nothing) Then
                Me.GetFeaturesByCustomerAndProjectOperationCompleted = AddressOf Me.OnGetFeaturesByCustomerAndProjectOperationCompleted
            End If
            ' Keep the same customer-then-project order here as in the synchronous method.
            Me.InvokeAsync("GetFeaturesByCustomerAndProject", New Object() {securityToken, customerId, projectId}, Me.GetFeaturesByCustomerAndProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByCustomerAndProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByCustomerAndProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByCustomerAndProjectCompleted(Me, New GetFeaturesByCustomerAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByCustomerContact", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByCustomerContact(ByVal securityToken As System.Guid, ByVal customerContactId As Integer) As System.Data.DataSet
            ' customerContactId is sent as the only filter. It is distinct from the customer id
            ' used by GetFeaturesByCustomer, even though both are Integer.
            Dim results() As Object = Me.Invoke("GetFeaturesByCustomerContact", New Object() {securityToken, customerContactId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerContactAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer)
            Me.GetFeaturesByCustomerContactAsync(securityToken, customerContactId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerContactAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByCustomerContactOperationCompleted Is Nothing) Then
                Me.GetFeaturesByCustomerContactOperationCompleted = AddressOf Me.OnGetFeaturesByCustomerContactOperationCompleted
            End If
            ' Two-element request of token and contact id, started in the background.
            Me.InvokeAsync("GetFeaturesByCustomerContact", New Object() {securityToken, customerContactId}, Me.GetFeaturesByCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByCustomerContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByCustomerContactCompleted(Me, New GetFeaturesByCustomerContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByCustomerContactAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByCustomerContactAndProject(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer) As System.Data.DataSet
            ' customerContactId precedes projectId. As with the customer variant, swapping these
            ' two Integers compiles but sends the wrong filter.
            Dim results() As Object = Me.Invoke("GetFeaturesByCustomerContactAndProject", New Object() {securityToken, customerContactId, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerContactAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer)
            Me.GetFeaturesByCustomerContactAndProjectAsync(securityToken, customerContactId, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByCustomerContactAndProjectAsync(ByVal securityToken As System.Guid, ByVal customerContactId As Integer, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByCustomerContactAndProjectOperationCompleted Is Nothing) Then
                Me.GetFeaturesByCustomerContactAndProjectOperationCompleted = AddressOf Me.OnGetFeaturesByCustomerContactAndProjectOperationCompleted
            End If
            ' Same contact-then-project order as the synchronous call.
            Me.InvokeAsync("GetFeaturesByCustomerContactAndProject", New Object() {securityToken, customerContactId, projectId}, Me.GetFeaturesByCustomerContactAndProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByCustomerContactAndProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByCustomerContactAndProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByCustomerContactAndProjectCompleted(Me, New GetFeaturesByCustomerContactAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByUser(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags) As System.Data.DataSet
            ' userFilterFlags is an enum value that the XML serializer writes by member name. A
            ' numeric value the enum cannot express through its members makes serialization fail,
            ' and the exception comes out of Invoke.
            Dim results() As Object = Me.Invoke("GetFeaturesByUser", New Object() {securityToken, userId, userFilterFlags})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags)
            ' Forwards the user id and filter flags with a Nothing user state.
            Me.GetFeaturesByUserAsync(securityToken, userId, userFilterFlags, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByUserAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal userState As Object)
            If (Me.GetFeaturesByUserOperationCompleted Is Nothing) Then
                Me.GetFeaturesByUserOperationCompleted = AddressOf Me.OnGetFeaturesByUserOperationCompleted
            End If
            ' The enum is boxed into the argument array and serialized only when the background
            ' request is built. An invalid value then surfaces through Error in the completion
            ' event rather than as an exception here.
            Me.InvokeAsync("GetFeaturesByUser", New Object() {securityToken, userId, userFilterFlags}, Me.GetFeaturesByUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByUserCompleted(Me, New GetFeaturesByUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetFeaturesByUserAndProject", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFeaturesByUserAndProject(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer) As System.Data.DataSet
            ' projectId is appended after the flags, so the wrapped request has four elements in
            ' the order token, user, flags, project.
            Dim results() As Object = Me.Invoke("GetFeaturesByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer)
            ' Short form; the four filter values are forwarded unchanged.
            Me.GetFeaturesByUserAndProjectAsync(securityToken, userId, userFilterFlags, projectId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFeaturesByUserAndProjectAsync(ByVal securityToken As System.Guid, ByVal userId As Integer, ByVal userFilterFlags As UsersTreeFilterFlags, ByVal projectId As Integer, ByVal userState As Object)
            If (Me.GetFeaturesByUserAndProjectOperationCompleted Is Nothing) Then
                Me.GetFeaturesByUserAndProjectOperationCompleted = AddressOf Me.OnGetFeaturesByUserAndProjectOperationCompleted
            End If
            ' Argument order must stay identical to the synchronous method's, with projectId last.
            Me.InvokeAsync("GetFeaturesByUserAndProject", New Object() {securityToken, userId, userFilterFlags, projectId}, Me.GetFeaturesByUserAndProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFeaturesByUserAndProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFeaturesByUserAndProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFeaturesByUserAndProjectCompleted(Me, New GetFeaturesByUserAndProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetByFeatureId", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetByFeatureId(ByVal securityToken As System.Guid, ByVal featureId As Integer) As Feature
            ' Returns a single Feature object rather than a DataSet. The serializer builds the
            ' object from the response, and if results(0) is Nothing, so is the return value.
            Dim results() As Object = Me.Invoke("GetByFeatureId", New Object() {securityToken, featureId})
            Return CType(results(0),Feature)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetByFeatureIdAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer)
            ' Short form with Nothing as the user state.
            Me.GetByFeatureIdAsync(securityToken, featureId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetByFeatureIdAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal userState As Object)
            If (Me.GetByFeatureIdOperationCompleted Is Nothing) Then
                Me.GetByFeatureIdOperationCompleted = AddressOf Me.OnGetByFeatureIdOperationCompleted
            End If
            ' Fetches one feature by id in the background. The object arrives in the completion
            ' event's Results.
            Me.InvokeAsync("GetByFeatureId", New Object() {securityToken, featureId}, Me.GetByFeatureIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetByFeatureIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetByFeatureIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Feature inside Results. Check Error first, because a
                ' failed call has no usable result.
                RaiseEvent GetByFeatureIdCompleted(Me, New GetByFeatureIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldValuesList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldValuesList(ByVal securityToken As System.Guid) As CustomFieldValue()
            ' The result is declared as an array of CustomFieldValue, the array type that the
            ' class-level XmlInclude registers. The CType conversion succeeds only if the
            ' deserialized value is that exact array type or Nothing.
            Dim results() As Object = Me.Invoke("GetCustomFieldValuesList", New Object() {securityToken})
            Return CType(results(0),CustomFieldValue())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid)
            ' Short form; only the token is sent.
            Me.GetCustomFieldValuesListAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldValuesListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetCustomFieldValuesListOperationCompleted Is Nothing) Then
                Me.GetCustomFieldValuesListOperationCompleted = AddressOf Me.OnGetCustomFieldValuesListOperationCompleted
            End If
            ' Same single-token request as the synchronous call, started in the background.
            Me.InvokeAsync("GetCustomFieldValuesList", New Object() {securityToken}, Me.GetCustomFieldValuesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomFieldValuesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomFieldValuesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the array inside Results, and it may be Nothing.
                RaiseEvent GetCustomFieldValuesListCompleted(Me, New GetCustomFieldValuesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetCustomFieldsList", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomFieldsList(ByVal securityToken As System.Guid) As System.Data.DataSet
            ' Returns the custom field definitions as a DataSet, unlike GetCustomFieldValuesList,
            ' which returns a typed array.
            Dim results() As Object = Me.Invoke("GetCustomFieldsList", New Object() {securityToken})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid)
            ' Forwards the token with a Nothing user state.
            Me.GetCustomFieldsListAsync(securityToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomFieldsListAsync(ByVal securityToken As System.Guid, ByVal userState As Object)
            If (Me.GetCustomFieldsListOperationCompleted Is Nothing) Then
                Me.GetCustomFieldsListOperationCompleted = AddressOf Me.OnGetCustomFieldsListOperationCompleted
            End If
            ' Single-element request started in the background; the DataSet reaches the completion
            ' event.
            Me.InvokeAsync("GetCustomFieldsList", New Object() {securityToken}, Me.GetCustomFieldsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomFieldsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomFieldsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomFieldsListCompleted(Me, New GetCustomFieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationUser", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationUser(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal userId As Integer)
            ' Pairs a feature id with a user id. Both are Integer, so their order in the array
            ' must stay matched with the signature, or the server receives them swapped.
            Me.Invoke("AddChangeNotificationUser", New Object() {securityToken, featureId, userId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal userId As Integer)
            ' Short form; feature id then user id, with no user state.
            Me.AddChangeNotificationUserAsync(securityToken, featureId, userId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationUserAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal userId As Integer, ByVal userState As Object)
            If (Me.AddChangeNotificationUserOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationUserOperationCompleted = AddressOf Me.OnAddChangeNotificationUserOperationCompleted
            End If
            ' Same feature-then-user order as the synchronous call.
            Me.InvokeAsync("AddChangeNotificationUser", New Object() {securityToken, featureId, userId}, Me.AddChangeNotificationUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation, so only the error, the cancellation and the user state reach
                ' subscribers.
                RaiseEvent AddChangeNotificationUserCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationCustomerContact", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationCustomerContact(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal customerContactId As Integer)
            ' Pairs a feature id with a customer contact id, in that order, with no return value
            ' read.
            Me.Invoke("AddChangeNotificationCustomerContact", New Object() {securityToken, featureId, customerContactId})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal customerContactId As Integer)
            ' Forwards the feature and contact ids with a Nothing user state.
            Me.AddChangeNotificationCustomerContactAsync(securityToken, featureId, customerContactId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationCustomerContactAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal customerContactId As Integer, ByVal userState As Object)
            If (Me.AddChangeNotificationCustomerContactOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationCustomerContactOperationCompleted = AddressOf Me.OnAddChangeNotificationCustomerContactOperationCompleted
            End If
            ' Argument order of feature then contact matches the synchronous method.
            Me.InvokeAsync("AddChangeNotificationCustomerContact", New Object() {securityToken, featureId, customerContactId}, Me.AddChangeNotificationCustomerContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationCustomerContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationCustomerContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports completion without results, like the other notification registrations.
                RaiseEvent AddChangeNotificationCustomerContactCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/AddChangeNotificationEmailAddress", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddChangeNotificationEmailAddress(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal emailAddress As String)
            ' emailAddress is sent exactly as the caller gave it. This side applies no format
            ' check, and a Nothing string is handed to the serializer unchanged.
            Me.Invoke("AddChangeNotificationEmailAddress", New Object() {securityToken, featureId, emailAddress})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal emailAddress As String)
            ' Short form; the address string is forwarded untouched.
            Me.AddChangeNotificationEmailAddressAsync(securityToken, featureId, emailAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChangeNotificationEmailAddressAsync(ByVal securityToken As System.Guid, ByVal featureId As Integer, ByVal emailAddress As String, ByVal userState As Object)
            If (Me.AddChangeNotificationEmailAddressOperationCompleted Is Nothing) Then
                Me.AddChangeNotificationEmailAddressOperationCompleted = AddressOf Me.OnAddChangeNotificationEmailAddressOperationCompleted
            End If
            ' The string is placed third in the argument array, after the token and the feature
            ' id.
            Me.InvokeAsync("AddChangeNotificationEmailAddress", New Object() {securityToken, featureId, emailAddress}, Me.AddChangeNotificationEmailAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChangeNotificationEmailAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddChangeNotificationEmailAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other void operations, subscribers see only the error, the
                ' cancellation and the user state.
                RaiseEvent AddChangeNotificationEmailAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base CancelAsync is protected, so this public Shadows method exposes it.
            ' Cancellation finds the pending call by the same userState object that was given to
            ' an Async overload, and that call's Completed event then reports Cancelled as True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as a local endpoint. It returns True only when the host is
        ''' localhost, compared without regard to case, and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL that is Nothing or the empty string is treated as non-local, so it never
            ' triggers the credential switches in the constructor or the Url setter.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for text that is not an absolute URI. That
            ' exception leaves through the constructor or the Url setter before any URL is stored.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port, or the scheme's default when none is written. So
            ' localhost over http with no port gives 80 and returns False, while localhost on port
            ' 1024 or 8080 returns True. A loopback address written as digits, or a machine name,
            ' fails the host comparison and returns False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
