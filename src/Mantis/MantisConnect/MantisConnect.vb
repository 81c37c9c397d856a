Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Mantis.MantisConnect
    
    ''' <summary>
    ''' The client sends RPC-style SOAP calls. Each operation comes as a blocking function, two
    ''' Async overloads and a Completed event. The SoapInclude list lets the XML serializer map
    ''' these data types in encoded messages, so removing an entry can break messages that carry
    ''' that type. DesignerCategory("code") opens this class in the code editor rather than a
    ''' component designer. DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AttachmentData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CustomFieldValueForIssueData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(IssueHeaderData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ProjectAttachmentData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CustomFieldDefinitionData)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(FilterData)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MantisConnectBinding", [Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class MantisConnect
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one SendOrPostCallback. It is created on the first asynchronous call
        ''' of that operation and reused for every later call on this instance.
        ''' </summary>
        Private mc_versionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The callback fields follow the same order as the operations below. The first thirteen,
        ''' through mc_enum_getOperationCompleted, serve the enumeration lookups. Twelve of those
        ''' belong to operations that send only the two credentials; the thirteenth belongs to
        ''' mc_enum_get, which also sends a name.
        ''' </summary>
        Private mc_enum_statusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_prioritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_severitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_reproducibilitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_projectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_etasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_resolutionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_access_levelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_project_statusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_project_view_statesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_view_statesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_custom_field_typesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_enum_getOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fourteen fields, through mc_issue_attachment_getOperationCompleted, serve the
        ''' operations on single issues. The field for mc_issue_checkin belongs with them by
        ''' subject, but it is declared last, where that operation sits in the class.
        ''' </summary>
        Private mc_issue_existsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_getOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_get_biggest_idOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_get_id_from_summaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_updateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_note_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_note_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_relationship_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_relationship_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_attachment_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_attachment_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_issue_attachment_getOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here through mc_project_attachment_deleteOperationCompleted, eighteen fields serve
        ''' the project operations. That run includes mc_projects_get_user_accessible, whose name
        ''' begins with projects rather than project.
        ''' </summary>
        Private mc_project_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_issuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_issue_headersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_usersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_projects_get_user_accessibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_categoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_versionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_version_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_version_updateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_version_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_released_versionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_unreleased_versionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_attachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_get_custom_fieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_attachment_getOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_attachment_addOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_project_attachment_deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three filter fields come next. mc_filter_get_issues and mc_filter_get_issue_headers
        ''' send the same six values and differ only in their result type.
        ''' </summary>
        Private mc_filter_getOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_filter_get_issuesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mc_filter_get_issue_headersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every callback field, this one is assigned only in the Async overload that takes
        ''' userState. On an instance used only through blocking calls it stays Nothing.
        ''' </summary>
        Private mc_config_get_stringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' No code in the class sets any of these fields back to Nothing. Once built, a delegate
        ''' lives as long as the client instance.
        ''' </summary>
        Private mc_issue_checkinOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is true once a caller has assigned UseDefaultCredentials, or when the settings
        ''' address was not local. It is false only while the value was set automatically for a
        ''' local address.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' This is the only constructor, and it takes no arguments, so every instance starts at the
        ''' address stored in the application settings. To reach another server, assign Url
        ''' afterwards; that assignment runs the credential logic in the Url setter.
        ''' </summary>
        Public Sub New()
            ' The base protocol object has to be fully set up before its Url and
            ' UseDefaultCredentials are written below. Visual Basic also requires the base
            ' constructor call to be the first statement.
            MyBase.New
            ' The endpoint is read from application settings and parsed at once by
            ' IsLocalFileSystemWebService. A relative or malformed address in the settings
            ' therefore makes this constructor throw UriFormatException.
            Me.Url = Global.RallaLin.My.MySettings.Default.RallaLin_Mantis_MantisConnect_MantisConnect
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the Shadows setter below, which marks the
                ' credentials as chosen by a caller. The next line has to come after it and clear
                ' that mark again. Without that, the Url setter would treat the automatic value as
                ' a deliberate one and would never turn it off when the address later moves to a
                ' remote host.
                Me.UseDefaultCredentials = true
                ' The flag stays false only here, where default credentials were switched on
                ' because the settings address is local. The Url setter depends on this false
                ' value to tell an automatic choice from one a caller made.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' When the settings address is not local, the credential choice counts as the
                ' caller's from the start. The Url setter then never changes UseDefaultCredentials
                ' on this instance, even if Url is later pointed at a local address.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property is Shadows, not Overrides. Code that holds this client through a
        ''' SoapHttpClientProtocol reference sets the base Url directly and skips the credential
        ''' handling in the setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter keeps no copy of its own. A read through this class and a read
                ' through a base-typed reference return the same address, even after the base
                ' setter was used directly.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three conditions hold: the current
                ' address is local, no caller has assigned UseDefaultCredentials, and the new
                ' address is not local. Moving from localhost on port 8080 to a remote host turns
                ' them off. Moving between two local ports, or from remote to local, leaves them
                ' unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes through MyBase so the explicit flag stays false. Going through
                    ' the Shadows property here would record the automatic change as a caller's
                    ' choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment has to stay last. The check above reads the previous address from
                ' MyBase.Url, and assigning first would compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Shadows rule applies here. Only assignments made through a MantisConnect-typed
        ''' reference are recorded as explicit; assignments through a base-typed reference leave the
        ''' flag untouched.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This getter also returns only the base value. The explicit flag is the only
                ' state this Shadows property adds.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment marks the choice as explicit, even one that sets the value it
                ' already has. From then on the Url setter never changes it on this instance.
                MyBase.UseDefaultCredentials = value
                ' Once true, the flag is never set back to false anywhere in the class. The single
                ' false assignment is in the constructor's local-address branch, which runs before
                ' any caller can reach the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completed events are raised only through the callbacks below, and only after a call made
        ''' with the matching Async method; a blocking call never raises them. InvokeAsync posts
        ''' completion to the SynchronizationContext that was current when the call started. A call
        ''' started on a Windows Forms UI thread therefore raises its event on that thread.
        ''' </summary>
        Public Event mc_versionCompleted As mc_versionCompletedEventHandler
        
        ''' <summary>
        ''' The class never removes handlers. A handler added to mc_enum_statusCompleted stays
        ''' attached for the life of this instance and sees every later asynchronous completion of
        ''' that operation.
        ''' </summary>
        Public Event mc_enum_statusCompleted As mc_enum_statusCompletedEventHandler
        
        Public Event mc_enum_prioritiesCompleted As mc_enum_prioritiesCompletedEventHandler
        
        Public Event mc_enum_severitiesCompleted As mc_enum_severitiesCompletedEventHandler
        
        Public Event mc_enum_reproducibilitiesCompleted As mc_enum_reproducibilitiesCompletedEventHandler
        
        Public Event mc_enum_projectionsCompleted As mc_enum_projectionsCompletedEventHandler
        
        Public Event mc_enum_etasCompleted As mc_enum_etasCompletedEventHandler
        
        Public Event mc_enum_resolutionsCompleted As mc_enum_resolutionsCompletedEventHandler
        
        Public Event mc_enum_access_levelsCompleted As mc_enum_access_levelsCompletedEventHandler
        
        Public Event mc_enum_project_statusCompleted As mc_enum_project_statusCompletedEventHandler
        
        Public Event mc_enum_project_view_statesCompleted As mc_enum_project_view_statesCompletedEventHandler
        
        Public Event mc_enum_view_statesCompleted As mc_enum_view_statesCompletedEventHandler
        
        Public Event mc_enum_custom_field_typesCompleted As mc_enum_custom_field_typesCompletedEventHandler
        
        Public Event mc_enum_getCompleted As mc_enum_getCompletedEventHandler
        
        ''' <summary>
        ''' The events for single issues start here. Each completed call gets a new args object
        ''' built from that operation's own Results, so handlers of different operations never share
        ''' an args instance.
        ''' </summary>
        Public Event mc_issue_existsCompleted As mc_issue_existsCompletedEventHandler
        
        Public Event mc_issue_getCompleted As mc_issue_getCompletedEventHandler
        
        Public Event mc_issue_get_biggest_idCompleted As mc_issue_get_biggest_idCompletedEventHandler
        
        Public Event mc_issue_get_id_from_summaryCompleted As mc_issue_get_id_from_summaryCompletedEventHandler
        
        Public Event mc_issue_addCompleted As mc_issue_addCompletedEventHandler
        
        Public Event mc_issue_updateCompleted As mc_issue_updateCompletedEventHandler
        
        Public Event mc_issue_deleteCompleted As mc_issue_deleteCompletedEventHandler
        
        Public Event mc_issue_note_addCompleted As mc_issue_note_addCompletedEventHandler
        
        Public Event mc_issue_note_deleteCompleted As mc_issue_note_deleteCompletedEventHandler
        
        Public Event mc_issue_relationship_addCompleted As mc_issue_relationship_addCompletedEventHandler
        
        Public Event mc_issue_relationship_deleteCompleted As mc_issue_relationship_deleteCompletedEventHandler
        
        Public Event mc_issue_attachment_addCompleted As mc_issue_attachment_addCompletedEventHandler
        
        Public Event mc_issue_attachment_deleteCompleted As mc_issue_attachment_deleteCompletedEventHandler
        
        Public Event mc_issue_attachment_getCompleted As mc_issue_attachment_getCompletedEventHandler
        
        ''' <summary>
        ''' The project events run from here through mc_project_attachment_deleteCompleted. Each has
        ''' its own handler type and its own args type, matching the callback that raises it.
        ''' </summary>
        Public Event mc_project_addCompleted As mc_project_addCompletedEventHandler
        
        Public Event mc_project_deleteCompleted As mc_project_deleteCompletedEventHandler
        
        Public Event mc_project_get_issuesCompleted As mc_project_get_issuesCompletedEventHandler
        
        Public Event mc_project_get_issue_headersCompleted As mc_project_get_issue_headersCompletedEventHandler
        
        Public Event mc_project_get_usersCompleted As mc_project_get_usersCompletedEventHandler
        
        Public Event mc_projects_get_user_accessibleCompleted As mc_projects_get_user_accessibleCompletedEventHandler
        
        Public Event mc_project_get_categoriesCompleted As mc_project_get_categoriesCompletedEventHandler
        
        Public Event mc_project_get_versionsCompleted As mc_project_get_versionsCompletedEventHandler
        
        Public Event mc_project_version_addCompleted As mc_project_version_addCompletedEventHandler
        
        Public Event mc_project_version_updateCompleted As mc_project_version_updateCompletedEventHandler
        
        Public Event mc_project_version_deleteCompleted As mc_project_version_deleteCompletedEventHandler
        
        Public Event mc_project_get_released_versionsCompleted As mc_project_get_released_versionsCompletedEventHandler
        
        Public Event mc_project_get_unreleased_versionsCompleted As mc_project_get_unreleased_versionsCompletedEventHandler
        
        Public Event mc_project_get_attachmentsCompleted As mc_project_get_attachmentsCompletedEventHandler
        
        Public Event mc_project_get_custom_fieldsCompleted As mc_project_get_custom_fieldsCompletedEventHandler
        
        Public Event mc_project_attachment_getCompleted As mc_project_attachment_getCompletedEventHandler
        
        Public Event mc_project_attachment_addCompleted As mc_project_attachment_addCompletedEventHandler
        
        Public Event mc_project_attachment_deleteCompleted As mc_project_attachment_deleteCompletedEventHandler
        
        ''' <summary>
        ''' The filter events follow. Each is raised by its matching callback and by no other
        ''' member, the same as every event in the class.
        ''' </summary>
        Public Event mc_filter_getCompleted As mc_filter_getCompletedEventHandler
        
        Public Event mc_filter_get_issuesCompleted As mc_filter_get_issuesCompletedEventHandler
        
        Public Event mc_filter_get_issue_headersCompleted As mc_filter_get_issue_headersCompletedEventHandler
        
        Public Event mc_config_get_stringCompleted As mc_config_get_stringCompletedEventHandler
        
        ''' <summary>
        ''' mc_issue_checkinCompleted is raised only in Onmc_issue_checkinOperationCompleted, near
        ''' the end of the class. Each event here is raised only by its own callback.
        ''' </summary>
        Public Event mc_issue_checkinCompleted As mc_issue_checkinCompletedEventHandler
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction value sent with the request. Its last
        ''' segment matches the operation name passed to Invoke, so the two change together. The
        ''' request and response namespaces must match the ones the service uses.
        ''' SoapElement("return") binds the result to the response part named return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_version", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_version() As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Invoke finds this method's SOAP metadata by the name given as a string, so renaming
            ' the function means changing the string as well. New Object(-1) {} is an empty
            ' argument array: an upper bound of -1 gives zero elements, because mc_version takes
            ' no parameters.
            Dim results() As Object = Me.Invoke("mc_version", New Object(-1) {})
            ' Element 0 of results holds the decoded return part. Its runtime type has to fit the
            ' declared return type, or CType throws InvalidCastException. A missing value comes
            ' back as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Every call started this way reports Nothing
        ''' in its Completed event, so such calls cannot be told apart from each other.
        ''' </summary>
        Public Overloads Sub mc_versionAsync()
            ' Forwarding keeps one code path. The delegate setup and the InvokeAsync call live
            ' only in the userState overload, so a change there covers both ways of starting
            ' mc_version.
            Me.mc_versionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event args. That is how a handler
        ''' matches a reply to its request when several calls of the same operation overlap.
        ''' </summary>
        Public Overloads Sub mc_versionAsync(ByVal userState As Object)
            ' The delegate is built on first use and kept in the field. All calls of this
            ' operation share it and are told apart only by userState.
            If (Me.mc_versionOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance. The completion therefore runs on
                ' the same client that started the call, and raises that client's event.
                Me.mc_versionOperationCompleted = AddressOf Me.Onmc_versionOperationCompleted
            End If
            ' This returns at once. The result, a failure in Error, or the cancelled flag reach
            ' the caller through mc_versionCompleted.
            Me.InvokeAsync("mc_version", New Object(-1) {}, Me.mc_versionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync hands this method one argument per finished call, on the context captured
        ''' when mc_versionAsync ran. An exception thrown from a handler leaves through this method
        ''' on that context, not in the code that started the call.
        ''' </summary>
        Private Sub Onmc_versionOperationCompleted(ByVal arg As Object)
            ' This tests the hidden mc_versionCompletedEvent field that Visual Basic declares for
            ' the event. With no handler attached, the reply is dropped and no event args object
            ' is built.
            If (Not (Me.mc_versionCompletedEvent) Is Nothing) Then
                ' The only thing handed to this private callback is the InvokeCompletedEventArgs
                ' from InvokeAsync. The cast depends on the callback never being registered
                ' anywhere else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completed call, carrying the raw Results
                ' array along with Error, Cancelled and UserState. Handlers check Error and
                ' Cancelled before they use the result.
                RaiseEvent mc_versionCompleted(Me, New mc_versionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Every operation except mc_version takes username and password as its first two
        ''' parameters. The client keeps no login state, so every call sends both again.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_status", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_status(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' Values go into the array in the order the function declares them, and the request is
            ' built from the array by position. Reordering the array while keeping the parameters
            ' would send the password in the username part.
            Dim results() As Object = Me.Invoke("mc_enum_status", New Object() {username, password})
            ' Element 0 is the only part read, because the operation returns one value and has no
            ' out parameters. The ObjectRef entries come back in the order the serializer built
            ' them; this side does no sorting or filtering.
            Return CType(results(0),ObjectRef())
        End Function
        
        ''' <summary>
        ''' The same ordering rule holds here. Both credentials are String, so swapping them
        ''' compiles and only shows up at run time.
        ''' </summary>
        Public Overloads Sub mc_enum_statusAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_statusAsync(username, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState goes to InvokeAsync untouched. That same object is what CancelAsync needs in
        ''' order to stop this call before it completes.
        ''' </summary>
        Public Overloads Sub mc_enum_statusAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' The check and the assignment are not locked. If two threads start the first call
            ' together, each may build a delegate. Both point at the same instance method, so
            ' whichever one stays in the field behaves the same.
            If (Me.mc_enum_statusOperationCompleted Is Nothing) Then
                Me.mc_enum_statusOperationCompleted = AddressOf Me.Onmc_enum_statusOperationCompleted
            End If
            ' This argument array must match the one in mc_enum_status exactly. The blocking and
            ' asynchronous paths each build their own array, so a change to one has to be made to
            ' the other.
            Me.InvokeAsync("mc_enum_status", New Object() {username, password}, Me.mc_enum_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback only checks for listeners and raises the event. Any handling of the
        ''' returned ObjectRef array happens in the handler.
        ''' </summary>
        Private Sub Onmc_enum_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed, not element 0. Unpacking the ObjectRef array
                ' is left to the event args type, not done here.
                RaiseEvent mc_enum_statusCompleted(Me, New mc_enum_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' mc_enum_priorities through mc_enum_custom_field_types all follow the mc_enum_status
        ''' shape: two credentials in, an ObjectRef array out. Each has its own callback field and
        ''' its own Completed event, so a handler on one never sees replies for another.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_priorities", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_priorities(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            Dim results() As Object = Me.Invoke("mc_enum_priorities", New Object() {username, password})
            ' A Nothing result passes this cast and comes back as Nothing. Callers that loop over
            ' the array have to check for that first.
            Return CType(results(0),ObjectRef())
        End Function
        
        ''' <summary>
        ''' This shorter overload exists only to supply Nothing for userState. It adds no behaviour
        ''' of its own.
        ''' </summary>
        Public Overloads Sub mc_enum_prioritiesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_prioritiesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_prioritiesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_prioritiesOperationCompleted Is Nothing) Then
                Me.mc_enum_prioritiesOperationCompleted = AddressOf Me.Onmc_enum_prioritiesOperationCompleted
            End If
            ' Each Async overload passes its own callback field. Handing this call another
            ' operation's callback would raise the wrong event with an args type built for a
            ' different result.
            Me.InvokeAsync("mc_enum_priorities", New Object() {username, password}, Me.mc_enum_prioritiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_prioritiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_prioritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed to handlers is this client. A handler attached to several
                ' clients can tell them apart by sender.
                RaiseEvent mc_enum_prioritiesCompleted(Me, New mc_enum_prioritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_severities", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_severities(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' This call blocks the calling thread until the whole reply has been read and decoded.
            ' On a UI thread the window stops responding for that time.
            Dim results() As Object = Me.Invoke("mc_enum_severities", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_severitiesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_severitiesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_severitiesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_severitiesOperationCompleted Is Nothing) Then
                Me.mc_enum_severitiesOperationCompleted = AddressOf Me.Onmc_enum_severitiesOperationCompleted
            End If
            ' A new argument array is built on every call. No asynchronous request shares its
            ' array with another.
            Me.InvokeAsync("mc_enum_severities", New Object() {username, password}, Me.mc_enum_severitiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_severitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_severitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are copied from InvokeAsync's args without inspection. The
                ' event is raised the same way for a success, a failure and a cancellation.
                RaiseEvent mc_enum_severitiesCompleted(Me, New mc_enum_severitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_reproducibilities", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_reproducibilities(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' The base Timeout property bounds this blocking call; its well-known default is
            ' 100,000 milliseconds, that is 100 seconds. When it runs out, Invoke throws a
            ' WebException instead of returning.
            Dim results() As Object = Me.Invoke("mc_enum_reproducibilities", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_reproducibilitiesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_reproducibilitiesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_reproducibilitiesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_reproducibilitiesOperationCompleted Is Nothing) Then
                Me.mc_enum_reproducibilitiesOperationCompleted = AddressOf Me.Onmc_enum_reproducibilitiesOperationCompleted
            End If
            ' The same two credentials go out again on every asynchronous call, exactly as on the
            ' blocking path.
            Me.InvokeAsync("mc_enum_reproducibilities", New Object() {username, password}, Me.mc_enum_reproducibilitiesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_reproducibilitiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_reproducibilitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object the caller gave to mc_enum_reproducibilitiesAsync, or
                ' Nothing when the shorter overload started the call.
                RaiseEvent mc_enum_reproducibilitiesCompleted(Me, New mc_enum_reproducibilitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_projections", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_projections(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' A transport failure, such as a refused connection, comes out of Invoke as a
            ' WebException rather than a SoapException. A caller that catches only SoapException
            ' does not catch it.
            Dim results() As Object = Me.Invoke("mc_enum_projections", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_projectionsAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_projectionsAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_projectionsAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_projectionsOperationCompleted Is Nothing) Then
                Me.mc_enum_projectionsOperationCompleted = AddressOf Me.Onmc_enum_projectionsOperationCompleted
            End If
            ' InvokeAsync returns before the request is sent. A failure to reach the server shows
            ' up later in the Error of the Completed args, not as an exception from this line.
            Me.InvokeAsync("mc_enum_projections", New Object() {username, password}, Me.mc_enum_projectionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_projectionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_projectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds the exception that the blocking call would have thrown for the same
                ' failure, for example a SoapException when the service answers with a fault.
                RaiseEvent mc_enum_projectionsCompleted(Me, New mc_enum_projectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_etas", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_etas(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' Nothing here caches the reply. Two calls in a row send two requests and may return
            ' different arrays if the server's lists changed in between.
            Dim results() As Object = Me.Invoke("mc_enum_etas", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_etasAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_etasAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_etasAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_etasOperationCompleted Is Nothing) Then
                Me.mc_enum_etasOperationCompleted = AddressOf Me.Onmc_enum_etasOperationCompleted
            End If
            Me.InvokeAsync("mc_enum_etas", New Object() {username, password}, Me.mc_enum_etasOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_etasOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_etasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that reads a result while Error is set acts on a call that failed. The
                ' args carry both values side by side.
                RaiseEvent mc_enum_etasCompleted(Me, New mc_enum_etasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_resolutions", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_resolutions(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' Each enumeration lookup builds its request and decodes its reply on its own. There
            ' is no batching across these operations.
            Dim results() As Object = Me.Invoke("mc_enum_resolutions", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_resolutionsAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_resolutionsAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_resolutionsAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_resolutionsOperationCompleted Is Nothing) Then
                Me.mc_enum_resolutionsOperationCompleted = AddressOf Me.Onmc_enum_resolutionsOperationCompleted
            End If
            ' Several mc_enum_resolutionsAsync calls may be pending at once. Only their userState
            ' objects tell the replies apart in the event.
            Me.InvokeAsync("mc_enum_resolutions", New Object() {username, password}, Me.mc_enum_resolutionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_resolutionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_resolutionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_enum_resolutionsCompleted(Me, New mc_enum_resolutionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_access_levels", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_access_levels(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' The base Credentials and UseDefaultCredentials settings govern HTTP-level
            ' authentication. The username and password parts here travel inside the SOAP body and
            ' are a separate mechanism.
            Dim results() As Object = Me.Invoke("mc_enum_access_levels", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_access_levelsAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_access_levelsAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_access_levelsAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_access_levelsOperationCompleted Is Nothing) Then
                Me.mc_enum_access_levelsOperationCompleted = AddressOf Me.Onmc_enum_access_levelsOperationCompleted
            End If
            Me.InvokeAsync("mc_enum_access_levels", New Object() {username, password}, Me.mc_enum_access_levelsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_access_levelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_access_levelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event goes out on the same thread this callback runs on. Handlers attached
                ' to a client created on a UI thread can therefore touch controls directly,
                ' provided the call was started from that thread.
                RaiseEvent mc_enum_access_levelsCompleted(Me, New mc_enum_access_levelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_project_status", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_project_status(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' The operation name in the Invoke string is the part the base class uses to look up
            ' this method's SOAP settings. The function name and the string have to match.
            Dim results() As Object = Me.Invoke("mc_enum_project_status", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_project_statusAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_project_statusAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_project_statusAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_project_statusOperationCompleted Is Nothing) Then
                Me.mc_enum_project_statusOperationCompleted = AddressOf Me.Onmc_enum_project_statusOperationCompleted
            End If
            ' The asynchronous path repeats the blocking path's argument list, so both must be
            ' kept in step when parameters change.
            Me.InvokeAsync("mc_enum_project_status", New Object() {username, password}, Me.mc_enum_project_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_project_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_project_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_enum_project_statusCompleted(Me, New mc_enum_project_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_project_view_states", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_project_view_states(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' A reply of Nothing is possible here as in every array-returning call. A loop over
            ' the result needs a Nothing check first.
            Dim results() As Object = Me.Invoke("mc_enum_project_view_states", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_project_view_statesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_project_view_statesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_project_view_statesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_project_view_statesOperationCompleted Is Nothing) Then
                Me.mc_enum_project_view_statesOperationCompleted = AddressOf Me.Onmc_enum_project_view_statesOperationCompleted
            End If
            Me.InvokeAsync("mc_enum_project_view_states", New Object() {username, password}, Me.mc_enum_project_view_statesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_project_view_statesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_project_view_statesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to mc_enum_project_view_states. Sharing one handler
                ' across enum events would need handlers that accept each args type separately.
                RaiseEvent mc_enum_project_view_statesCompleted(Me, New mc_enum_project_view_statesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_view_states", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_view_states(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' This operation and mc_enum_project_view_states send identical argument lists. Only
            ' the operation name tells the service which list to send back.
            Dim results() As Object = Me.Invoke("mc_enum_view_states", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_view_statesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_view_statesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_view_statesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_view_statesOperationCompleted Is Nothing) Then
                Me.mc_enum_view_statesOperationCompleted = AddressOf Me.Onmc_enum_view_statesOperationCompleted
            End If
            Me.InvokeAsync("mc_enum_view_states", New Object() {username, password}, Me.mc_enum_view_statesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_view_statesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_view_statesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers are called in the order they were added, because RaiseEvent invokes the
                ' event's delegate list in that order.
                RaiseEvent mc_enum_view_statesCompleted(Me, New mc_enum_view_statesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_custom_field_types", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_custom_field_types(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ObjectRef()
            ' As with every enum lookup, both credentials go out in plain form inside the SOAP
            ' body. Only the transport of the chosen Url decides whether they are encrypted on the
            ' way.
            Dim results() As Object = Me.Invoke("mc_enum_custom_field_types", New Object() {username, password})
            Return CType(results(0),ObjectRef())
        End Function
        
        Public Overloads Sub mc_enum_custom_field_typesAsync(ByVal username As String, ByVal password As String)
            Me.mc_enum_custom_field_typesAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_custom_field_typesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_enum_custom_field_typesOperationCompleted Is Nothing) Then
                Me.mc_enum_custom_field_typesOperationCompleted = AddressOf Me.Onmc_enum_custom_field_typesOperationCompleted
            End If
            Me.InvokeAsync("mc_enum_custom_field_types", New Object() {username, password}, Me.mc_enum_custom_field_typesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_custom_field_typesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_custom_field_typesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This callback is the last of the credential-only enum group. The lookup that
                ' follows takes one more part.
                RaiseEvent mc_enum_custom_field_typesCompleted(Me, New mc_enum_custom_field_typesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' mc_enum_get takes the enumeration name as free text and returns one String instead of an
        ''' ObjectRef array. Splitting that string into entries is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_enum_get", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_enum_get(ByVal username As String, ByVal password As String, ByVal enumeration As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Three parts go out: the two credentials, then the enumeration name. The name is sent
            ' as given, and nothing here checks it against a known list, so an unknown name is for
            ' the service to answer or to reject with a fault.
            Dim results() As Object = Me.Invoke("mc_enum_get", New Object() {username, password, enumeration})
            ' When the service sends no value, this returns Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_enum_getAsync(ByVal username As String, ByVal password As String, ByVal enumeration As String)
            Me.mc_enum_getAsync(username, password, enumeration, Nothing)
        End Sub
        
        Public Overloads Sub mc_enum_getAsync(ByVal username As String, ByVal password As String, ByVal enumeration As String, ByVal userState As Object)
            If (Me.mc_enum_getOperationCompleted Is Nothing) Then
                Me.mc_enum_getOperationCompleted = AddressOf Me.Onmc_enum_getOperationCompleted
            End If
            ' enumeration travels in third position here too. The array must list it after the
            ' credentials, just as the blocking call does.
            Me.InvokeAsync("mc_enum_get", New Object() {username, password, enumeration}, Me.mc_enum_getOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_enum_getOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_enum_getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the raw reply String through the args. Splitting it into
                ' entries is still the handler's job, as it is for a blocking caller.
                RaiseEvent mc_enum_getCompleted(Me, New mc_enum_getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' issue_id is typed String because its part is xsd:integer, which has no fixed range. Pass
        ''' plain digits. For example, 1234.ToString(CultureInfo.InvariantCulture) gives "1234",
        ''' while ToString("N0") in many cultures gives "1,234", which is not integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_exists", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_exists(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' The request carries username, password and issue_id in that order. A fault from the
            ' service is thrown by Invoke; it is never turned into False.
            Dim results() As Object = Me.Invoke("mc_issue_exists", New Object() {username, password, issue_id})
            ' A Nothing result converts to False. A reply without a value therefore reads the same
            ' as an issue that does not exist.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_existsAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String)
            Me.mc_issue_existsAsync(username, password, issue_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_existsAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal userState As Object)
            If (Me.mc_issue_existsOperationCompleted Is Nothing) Then
                Me.mc_issue_existsOperationCompleted = AddressOf Me.Onmc_issue_existsOperationCompleted
            End If
            ' A True or False answer reaches the handler only when Error is Nothing. With an error
            ' set, the stored result says nothing about whether the issue exists.
            Me.InvokeAsync("mc_issue_exists", New Object() {username, password, issue_id}, Me.mc_issue_existsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_existsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_existsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each completed existence check raises mc_issue_existsCompleted once. There is no
                ' retry inside this class.
                RaiseEvent mc_issue_existsCompleted(Me, New mc_issue_existsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns the full IssueData for one issue. The integer-text rule for issue_id is the
        ''' same as in mc_issue_exists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_get", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_get(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> IssueData
            ' The IssueData in element 0 is a new object that the serializer built from the reply.
            ' Changing it alters nothing on the server unless it is sent back through
            ' mc_issue_update.
            Dim results() As Object = Me.Invoke("mc_issue_get", New Object() {username, password, issue_id})
            Return CType(results(0),IssueData)
        End Function
        
        Public Overloads Sub mc_issue_getAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String)
            Me.mc_issue_getAsync(username, password, issue_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_getAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal userState As Object)
            If (Me.mc_issue_getOperationCompleted Is Nothing) Then
                Me.mc_issue_getOperationCompleted = AddressOf Me.Onmc_issue_getOperationCompleted
            End If
            ' The asynchronous request uses the same three-part array as mc_issue_get and differs
            ' only in how the result arrives.
            Me.InvokeAsync("mc_issue_get", New Object() {username, password, issue_id}, Me.mc_issue_getOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_getOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The IssueData reaches handlers inside the Results array held by the args. It is
                ' not a shared object, and a later call builds a new one.
                RaiseEvent mc_issue_getCompleted(Me, New mc_issue_getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result is integer text too. Parse it with a type wide enough for the ids in use:
        ''' Integer.Parse throws OverflowException above 2,147,483,647, and Long.Parse above
        ''' 9,223,372,036,854,775,807.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_get_biggest_id", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_get_biggest_id(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' project_id goes out as integer text in the third part, so both the argument and the
            ' result of this call are strings rather than numbers.
            Dim results() As Object = Me.Invoke("mc_issue_get_biggest_id", New Object() {username, password, project_id})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_get_biggest_idAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_issue_get_biggest_idAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_get_biggest_idAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_issue_get_biggest_idOperationCompleted Is Nothing) Then
                Me.mc_issue_get_biggest_idOperationCompleted = AddressOf Me.Onmc_issue_get_biggest_idOperationCompleted
            End If
            ' The project id travels as text on the asynchronous path too. A handler gets the
            ' biggest id back as text and parses it with the same range limits as a blocking
            ' caller.
            Me.InvokeAsync("mc_issue_get_biggest_id", New Object() {username, password, project_id}, Me.mc_issue_get_biggest_idOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_get_biggest_idOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_get_biggest_idCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_get_biggest_idCompleted(Me, New mc_issue_get_biggest_idCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The summary text is sent exactly as given. The code does no trimming and no escaping
        ''' beyond what XML serialization adds. The id comes back as integer text, the same as in
        ''' mc_issue_get_biggest_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_get_id_from_summary", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_get_id_from_summary(ByVal username As String, ByVal password As String, ByVal summary As String) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' The summary is the third part. Characters such as < and & are escaped by XML
            ' serialization on the way out and restored by the XML parser on the other side.
            Dim results() As Object = Me.Invoke("mc_issue_get_id_from_summary", New Object() {username, password, summary})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_get_id_from_summaryAsync(ByVal username As String, ByVal password As String, ByVal summary As String)
            Me.mc_issue_get_id_from_summaryAsync(username, password, summary, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_get_id_from_summaryAsync(ByVal username As String, ByVal password As String, ByVal summary As String, ByVal userState As Object)
            If (Me.mc_issue_get_id_from_summaryOperationCompleted Is Nothing) Then
                Me.mc_issue_get_id_from_summaryOperationCompleted = AddressOf Me.Onmc_issue_get_id_from_summaryOperationCompleted
            End If
            ' A long summary is sent in full on every call. This class applies no length limit.
            Me.InvokeAsync("mc_issue_get_id_from_summary", New Object() {username, password, summary}, Me.mc_issue_get_id_from_summaryOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_get_id_from_summaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_get_id_from_summaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_get_id_from_summaryCompleted(Me, New mc_issue_get_id_from_summaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result is integer text in a String, like every id in this client. Convert it with
        ''' the same overflow limits in mind as for mc_issue_get_biggest_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_add(ByVal username As String, ByVal password As String, ByVal issue As IssueData) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' The IssueData is serialized into the request as it stands during this call. For a
            ' blocking call, changes made to it afterwards do not affect what was sent.
            Dim results() As Object = Me.Invoke("mc_issue_add", New Object() {username, password, issue})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_addAsync(ByVal username As String, ByVal password As String, ByVal issue As IssueData)
            Me.mc_issue_addAsync(username, password, issue, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_addAsync(ByVal username As String, ByVal password As String, ByVal issue As IssueData, ByVal userState As Object)
            If (Me.mc_issue_addOperationCompleted Is Nothing) Then
                Me.mc_issue_addOperationCompleted = AddressOf Me.Onmc_issue_addOperationCompleted
            End If
            ' The issue object is passed by reference in the array, not copied here. It is read
            ' when the request is written.
            Me.InvokeAsync("mc_issue_add", New Object() {username, password, issue}, Me.mc_issue_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success the handler receives the new issue's id as integer text. On failure
                ' Error is set, and the id should not be read.
                RaiseEvent mc_issue_addCompleted(Me, New mc_issue_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This parameter is named issueId, while other operations use issue_id. In RPC style the
        ''' parameter name becomes the element name in the request, so it has to stay spelled as the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_update", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_update(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issueId As String, ByVal issue As IssueData) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' issueId names the issue to change and travels beside the IssueData. This code does
            ' not read an id out of the IssueData itself.
            Dim results() As Object = Me.Invoke("mc_issue_update", New Object() {username, password, issueId, issue})
            ' The Boolean is the service's answer. A SOAP fault does not come back as False;
            ' Invoke throws it as a SoapException.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_updateAsync(ByVal username As String, ByVal password As String, ByVal issueId As String, ByVal issue As IssueData)
            Me.mc_issue_updateAsync(username, password, issueId, issue, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_updateAsync(ByVal username As String, ByVal password As String, ByVal issueId As String, ByVal issue As IssueData, ByVal userState As Object)
            If (Me.mc_issue_updateOperationCompleted Is Nothing) Then
                Me.mc_issue_updateOperationCompleted = AddressOf Me.Onmc_issue_updateOperationCompleted
            End If
            ' The four values must stay in the order username, password, issueId, issue in both
            ' this array and the blocking one.
            Me.InvokeAsync("mc_issue_update", New Object() {username, password, issueId, issue}, Me.mc_issue_updateOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_updateOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_updateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_updateCompleted(Me, New mc_issue_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with mc_issue_update, the outcome is the returned Boolean. A fault surfaces as a
        ''' SoapException from Invoke, not as a return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Deleting sends only the id. Nothing in this class checks first that the issue
            ' exists.
            Dim results() As Object = Me.Invoke("mc_issue_delete", New Object() {username, password, issue_id})
            ' A reply that carries no value converts to False, which cannot be told apart from a
            ' service answer of False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String)
            Me.mc_issue_deleteAsync(username, password, issue_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal userState As Object)
            If (Me.mc_issue_deleteOperationCompleted Is Nothing) Then
                Me.mc_issue_deleteOperationCompleted = AddressOf Me.Onmc_issue_deleteOperationCompleted
            End If
            ' A pending delete can be stopped only through CancelAsync with the same userState.
            ' Once the service has processed the request, cancelling on this side does not undo
            ' it.
            Me.InvokeAsync("mc_issue_delete", New Object() {username, password, issue_id}, Me.mc_issue_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_deleteCompleted(Me, New mc_issue_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' issue_id and the IssueNoteData go in that order. The id of the new note comes back as
        ''' integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_note_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_note_add(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String, ByVal note As IssueNoteData) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' The note goes as the fourth part, after the issue id. The IssueNoteData object is
            ' serialized as it is at the moment of the call.
            Dim results() As Object = Me.Invoke("mc_issue_note_add", New Object() {username, password, issue_id, note})
            ' The new note's id comes back as text. That id is the value mc_issue_note_delete
            ' later takes as issue_note_id.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_note_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal note As IssueNoteData)
            Me.mc_issue_note_addAsync(username, password, issue_id, note, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_note_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal note As IssueNoteData, ByVal userState As Object)
            If (Me.mc_issue_note_addOperationCompleted Is Nothing) Then
                Me.mc_issue_note_addOperationCompleted = AddressOf Me.Onmc_issue_note_addOperationCompleted
            End If
            Me.InvokeAsync("mc_issue_note_add", New Object() {username, password, issue_id, note}, Me.mc_issue_note_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_note_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_note_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_note_addCompleted(Me, New mc_issue_note_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is issue_note_id, not issue_id. That name is the element name on the wire,
        ''' so it must not be aligned with the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_note_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_note_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_note_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Only the note id travels. The issue the note belongs to is not sent, so the id alone
            ' has to identify the note.
            Dim results() As Object = Me.Invoke("mc_issue_note_delete", New Object() {username, password, issue_note_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_note_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_note_id As String)
            Me.mc_issue_note_deleteAsync(username, password, issue_note_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_note_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_note_id As String, ByVal userState As Object)
            If (Me.mc_issue_note_deleteOperationCompleted Is Nothing) Then
                Me.mc_issue_note_deleteOperationCompleted = AddressOf Me.Onmc_issue_note_deleteOperationCompleted
            End If
            Me.InvokeAsync("mc_issue_note_delete", New Object() {username, password, issue_note_id}, Me.mc_issue_note_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_note_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_note_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_note_deleteCompleted(Me, New mc_issue_note_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The RelationshipData goes after issue_id, and the id of the new relationship comes back
        ''' as integer text. That id is what mc_issue_relationship_delete takes as relationship_id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_relationship_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_relationship_add(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String, ByVal relationship As RelationshipData) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("mc_issue_relationship_add", New Object() {username, password, issue_id, relationship})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_relationship_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal relationship As RelationshipData)
            Me.mc_issue_relationship_addAsync(username, password, issue_id, relationship, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_relationship_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal relationship As RelationshipData, ByVal userState As Object)
            If (Me.mc_issue_relationship_addOperationCompleted Is Nothing) Then
                Me.mc_issue_relationship_addOperationCompleted = AddressOf Me.Onmc_issue_relationship_addOperationCompleted
            End If
            Me.InvokeAsync("mc_issue_relationship_add", New Object() {username, password, issue_id, relationship}, Me.mc_issue_relationship_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_relationship_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_relationship_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_relationship_addCompleted(Me, New mc_issue_relationship_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two integer-text ids of the same String type sit side by side. Swapping issue_id and
        ''' relationship_id compiles and sends each value in the other's part.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_relationship_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_relationship_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal relationship_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Four parts go out, the two ids last, in the order username, password, issue_id,
            ' relationship_id.
            Dim results() As Object = Me.Invoke("mc_issue_relationship_delete", New Object() {username, password, issue_id, relationship_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_relationship_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal relationship_id As String)
            Me.mc_issue_relationship_deleteAsync(username, password, issue_id, relationship_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_relationship_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal relationship_id As String, ByVal userState As Object)
            If (Me.mc_issue_relationship_deleteOperationCompleted Is Nothing) Then
                Me.mc_issue_relationship_deleteOperationCompleted = AddressOf Me.Onmc_issue_relationship_deleteOperationCompleted
            End If
            ' The asynchronous array repeats the same four values in the same order. A swap here
            ' would differ from the blocking call without any compile error.
            Me.InvokeAsync("mc_issue_relationship_delete", New Object() {username, password, issue_id, relationship_id}, Me.mc_issue_relationship_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_relationship_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_relationship_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_relationship_deleteCompleted(Me, New mc_issue_relationship_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The file bytes go inline as base64Binary, four characters for every three bytes. A
        ''' 3,000,000-byte screenshot becomes 4,000,000 characters in the request body. name and
        ''' file_type are both String and adjacent, so swapping them compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_attachment_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_attachment_add(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String, ByVal name As String, ByVal file_type As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal content() As Byte) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' Base64 pads the last group. A 10-byte file fills three full groups of three bytes
            ' plus one leftover byte, and all four groups take four characters each, so it becomes
            ' 16 characters.
            Dim results() As Object = Me.Invoke("mc_issue_attachment_add", New Object() {username, password, issue_id, name, file_type, content})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_issue_attachment_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal name As String, ByVal file_type As String, ByVal content() As Byte)
            Me.mc_issue_attachment_addAsync(username, password, issue_id, name, file_type, content, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_attachment_addAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal name As String, ByVal file_type As String, ByVal content() As Byte, ByVal userState As Object)
            If (Me.mc_issue_attachment_addOperationCompleted Is Nothing) Then
                Me.mc_issue_attachment_addOperationCompleted = AddressOf Me.Onmc_issue_attachment_addOperationCompleted
            End If
            ' The asynchronous path builds the same six-value array as mc_issue_attachment_add, in
            ' the same order. Its base64 request body grows by the same four-thirds.
            Me.InvokeAsync("mc_issue_attachment_add", New Object() {username, password, issue_id, name, file_type, content}, Me.mc_issue_attachment_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_attachment_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_attachment_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success the handler receives the new attachment's id as integer text.
                ' mc_issue_attachment_get and mc_issue_attachment_delete take that id later.
                RaiseEvent mc_issue_attachment_addCompleted(Me, New mc_issue_attachment_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_attachment_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_attachment_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_attachment_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Only the attachment id is sent. The issue it belongs to is not named in this
            ' request.
            Dim results() As Object = Me.Invoke("mc_issue_attachment_delete", New Object() {username, password, issue_attachment_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_attachment_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_attachment_id As String)
            Me.mc_issue_attachment_deleteAsync(username, password, issue_attachment_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_attachment_deleteAsync(ByVal username As String, ByVal password As String, ByVal issue_attachment_id As String, ByVal userState As Object)
            If (Me.mc_issue_attachment_deleteOperationCompleted Is Nothing) Then
                Me.mc_issue_attachment_deleteOperationCompleted = AddressOf Me.Onmc_issue_attachment_deleteOperationCompleted
            End If
            Me.InvokeAsync("mc_issue_attachment_delete", New Object() {username, password, issue_attachment_id}, Me.mc_issue_attachment_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_attachment_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_attachment_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_attachment_deleteCompleted(Me, New mc_issue_attachment_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attachment comes back whole as one decoded Byte array. The full file is in memory by
        ''' the time this returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_attachment_get", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_attachment_get(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_attachment_id As String) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="base64Binary")> Byte()
            ' The base64 reply is decoded into bytes before this returns, so the response text is
            ' larger than the array handed back: 16 characters decode to at most 12 bytes.
            Dim results() As Object = Me.Invoke("mc_issue_attachment_get", New Object() {username, password, issue_attachment_id})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub mc_issue_attachment_getAsync(ByVal username As String, ByVal password As String, ByVal issue_attachment_id As String)
            Me.mc_issue_attachment_getAsync(username, password, issue_attachment_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_attachment_getAsync(ByVal username As String, ByVal password As String, ByVal issue_attachment_id As String, ByVal userState As Object)
            If (Me.mc_issue_attachment_getOperationCompleted Is Nothing) Then
                Me.mc_issue_attachment_getOperationCompleted = AddressOf Me.Onmc_issue_attachment_getOperationCompleted
            End If
            ' The asynchronous path holds the decoded bytes in the args until the handler reads
            ' them. A large attachment stays in memory for as long as the args object is
            ' referenced.
            Me.InvokeAsync("mc_issue_attachment_get", New Object() {username, password, issue_attachment_id}, Me.mc_issue_attachment_getOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_attachment_getOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_attachment_getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_attachment_getCompleted(Me, New mc_issue_attachment_getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ProjectData object goes as the only parameter after the credentials. The id of the
        ''' new project comes back as integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_add(ByVal username As String, ByVal password As String, ByVal project As ProjectData) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' The ProjectData is serialized as it stands during the call. The returned id is the
            ' value later passed as project_id to the other project operations.
            Dim results() As Object = Me.Invoke("mc_project_add", New Object() {username, password, project})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_project_addAsync(ByVal username As String, ByVal password As String, ByVal project As ProjectData)
            Me.mc_project_addAsync(username, password, project, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_addAsync(ByVal username As String, ByVal password As String, ByVal project As ProjectData, ByVal userState As Object)
            If (Me.mc_project_addOperationCompleted Is Nothing) Then
                Me.mc_project_addOperationCompleted = AddressOf Me.Onmc_project_addOperationCompleted
            End If
            Me.InvokeAsync("mc_project_add", New Object() {username, password, project}, Me.mc_project_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_addCompleted(Me, New mc_project_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The outcome is the returned Boolean. A fault surfaces as a SoapException, as with the
        ''' other delete operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Only the project id is sent. The returned Boolean is the whole outcome; a reply with
            ' no value reads as False.
            Dim results() As Object = Me.Invoke("mc_project_delete", New Object() {username, password, project_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_project_deleteAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_deleteAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_deleteAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_deleteOperationCompleted Is Nothing) Then
                Me.mc_project_deleteOperationCompleted = AddressOf Me.Onmc_project_deleteOperationCompleted
            End If
            ' The asynchronous delete sends the same single id. Its outcome reaches the handler
            ' only through the args.
            Me.InvokeAsync("mc_project_delete", New Object() {username, password, project_id}, Me.mc_project_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_deleteCompleted(Me, New mc_project_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' page_number and per_page are integer text like the ids. All three are String, so the
        ''' compiler does not check their order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_issues", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_issues(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal page_number As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal per_page As String) As <System.Xml.Serialization.SoapElementAttribute("return")> IssueData()
            ' The five values go out in declaration order. page_number and per_page are passed
            ' through exactly as given; this code neither checks nor clamps them.
            Dim results() As Object = Me.Invoke("mc_project_get_issues", New Object() {username, password, project_id, page_number, per_page})
            ' Each element is a full IssueData decoded from the reply. A larger per_page value
            ' makes both the response and this array larger.
            Return CType(results(0),IssueData())
        End Function
        
        Public Overloads Sub mc_project_get_issuesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal page_number As String, ByVal per_page As String)
            Me.mc_project_get_issuesAsync(username, password, project_id, page_number, per_page, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_issuesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal page_number As String, ByVal per_page As String, ByVal userState As Object)
            If (Me.mc_project_get_issuesOperationCompleted Is Nothing) Then
                Me.mc_project_get_issuesOperationCompleted = AddressOf Me.Onmc_project_get_issuesOperationCompleted
            End If
            ' This sends the same five values in the same order as mc_project_get_issues. Both
            ' argument arrays have to change together.
            Me.InvokeAsync("mc_project_get_issues", New Object() {username, password, project_id, page_number, per_page}, Me.mc_project_get_issuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_issuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_issuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_issuesCompleted(Me, New mc_project_get_issuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter rules are the same as for mc_project_get_issues; only the element type of
        ''' the returned array differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_issue_headers", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_issue_headers(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal page_number As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal per_page As String) As <System.Xml.Serialization.SoapElementAttribute("return")> IssueHeaderData()
            ' The arguments are identical to those of mc_project_get_issues. Only the operation
            ' name decides that the reply holds IssueHeaderData entries.
            Dim results() As Object = Me.Invoke("mc_project_get_issue_headers", New Object() {username, password, project_id, page_number, per_page})
            Return CType(results(0),IssueHeaderData())
        End Function
        
        Public Overloads Sub mc_project_get_issue_headersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal page_number As String, ByVal per_page As String)
            Me.mc_project_get_issue_headersAsync(username, password, project_id, page_number, per_page, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_issue_headersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal page_number As String, ByVal per_page As String, ByVal userState As Object)
            If (Me.mc_project_get_issue_headersOperationCompleted Is Nothing) Then
                Me.mc_project_get_issue_headersOperationCompleted = AddressOf Me.Onmc_project_get_issue_headersOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_issue_headers", New Object() {username, password, project_id, page_number, per_page}, Me.mc_project_get_issue_headersOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_issue_headersOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_issue_headersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_issue_headersCompleted(Me, New mc_project_get_issue_headersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' access is integer text, not an access level name. It sits next to project_id, and both
        ''' are String, so a swap compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_users", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_users(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal access As String) As <System.Xml.Serialization.SoapElementAttribute("return")> AccountData()
            ' access is the fourth part and project_id the third. The reply becomes an AccountData
            ' array in element 0.
            Dim results() As Object = Me.Invoke("mc_project_get_users", New Object() {username, password, project_id, access})
            Return CType(results(0),AccountData())
        End Function
        
        Public Overloads Sub mc_project_get_usersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal access As String)
            Me.mc_project_get_usersAsync(username, password, project_id, access, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_usersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal access As String, ByVal userState As Object)
            If (Me.mc_project_get_usersOperationCompleted Is Nothing) Then
                Me.mc_project_get_usersOperationCompleted = AddressOf Me.Onmc_project_get_usersOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_users", New Object() {username, password, project_id, access}, Me.mc_project_get_usersOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_usersOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_usersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_usersCompleted(Me, New mc_project_get_usersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes no project id. The list it returns depends only on the credentials
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_projects_get_user_accessible", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_projects_get_user_accessible(ByVal username As String, ByVal password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ProjectData()
            ' Only the two credentials are sent. The same call made with different credentials can
            ' return a different ProjectData array.
            Dim results() As Object = Me.Invoke("mc_projects_get_user_accessible", New Object() {username, password})
            Return CType(results(0),ProjectData())
        End Function
        
        Public Overloads Sub mc_projects_get_user_accessibleAsync(ByVal username As String, ByVal password As String)
            Me.mc_projects_get_user_accessibleAsync(username, password, Nothing)
        End Sub
        
        Public Overloads Sub mc_projects_get_user_accessibleAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.mc_projects_get_user_accessibleOperationCompleted Is Nothing) Then
                Me.mc_projects_get_user_accessibleOperationCompleted = AddressOf Me.Onmc_projects_get_user_accessibleOperationCompleted
            End If
            Me.InvokeAsync("mc_projects_get_user_accessible", New Object() {username, password}, Me.mc_projects_get_user_accessibleOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_projects_get_user_accessibleOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_projects_get_user_accessibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_projects_get_user_accessibleCompleted(Me, New mc_projects_get_user_accessibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Categories come back as a plain String array, not as ObjectRef entries, so there are no
        ''' ids to pair with the names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_categories", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_categories(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            ' The result is a String array, so a caller that needs to pick a category sends back
            ' one of these names as text.
            Dim results() As Object = Me.Invoke("mc_project_get_categories", New Object() {username, password, project_id})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub mc_project_get_categoriesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_categoriesAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_categoriesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_categoriesOperationCompleted Is Nothing) Then
                Me.mc_project_get_categoriesOperationCompleted = AddressOf Me.Onmc_project_get_categoriesOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_categories", New Object() {username, password, project_id}, Me.mc_project_get_categoriesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_categoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_categoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_categoriesCompleted(Me, New mc_project_get_categoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_versions", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_versions(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ProjectVersionData()
            ' The full version list comes back as ProjectVersionData entries. The released and
            ' unreleased variants further down take the same single project_id.
            Dim results() As Object = Me.Invoke("mc_project_get_versions", New Object() {username, password, project_id})
            Return CType(results(0),ProjectVersionData())
        End Function
        
        Public Overloads Sub mc_project_get_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_versionsAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_versionsOperationCompleted Is Nothing) Then
                Me.mc_project_get_versionsOperationCompleted = AddressOf Me.Onmc_project_get_versionsOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_versions", New Object() {username, password, project_id}, Me.mc_project_get_versionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_versionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_versionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_versionsCompleted(Me, New mc_project_get_versionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ProjectVersionData goes without a separate project id. The id of the new version
        ''' comes back as integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_version_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_version_add(ByVal username As String, ByVal password As String, ByVal version As ProjectVersionData) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' The ProjectVersionData is the third part and carries everything the service gets
            ' about the new version. No separate project id is sent.
            Dim results() As Object = Me.Invoke("mc_project_version_add", New Object() {username, password, version})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_project_version_addAsync(ByVal username As String, ByVal password As String, ByVal version As ProjectVersionData)
            Me.mc_project_version_addAsync(username, password, version, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_version_addAsync(ByVal username As String, ByVal password As String, ByVal version As ProjectVersionData, ByVal userState As Object)
            If (Me.mc_project_version_addOperationCompleted Is Nothing) Then
                Me.mc_project_version_addOperationCompleted = AddressOf Me.Onmc_project_version_addOperationCompleted
            End If
            Me.InvokeAsync("mc_project_version_add", New Object() {username, password, version}, Me.mc_project_version_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_version_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_version_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_version_addCompleted(Me, New mc_project_version_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' version_id selects the version to change and is sent apart from the ProjectVersionData,
        ''' as in mc_issue_update.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_version_update", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_version_update(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal version_id As String, ByVal version As ProjectVersionData) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' version_id travels beside the ProjectVersionData, in the same way mc_issue_update
            ' sends issueId beside the IssueData.
            Dim results() As Object = Me.Invoke("mc_project_version_update", New Object() {username, password, version_id, version})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_project_version_updateAsync(ByVal username As String, ByVal password As String, ByVal version_id As String, ByVal version As ProjectVersionData)
            Me.mc_project_version_updateAsync(username, password, version_id, version, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_version_updateAsync(ByVal username As String, ByVal password As String, ByVal version_id As String, ByVal version As ProjectVersionData, ByVal userState As Object)
            If (Me.mc_project_version_updateOperationCompleted Is Nothing) Then
                Me.mc_project_version_updateOperationCompleted = AddressOf Me.Onmc_project_version_updateOperationCompleted
            End If
            Me.InvokeAsync("mc_project_version_update", New Object() {username, password, version_id, version}, Me.mc_project_version_updateOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_version_updateOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_version_updateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_version_updateCompleted(Me, New mc_project_version_updateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_version_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_version_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal version_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Only the version id is sent. The returned Boolean is the outcome, with the same
            ' Nothing-reads-as-False conversion as the other deletes.
            Dim results() As Object = Me.Invoke("mc_project_version_delete", New Object() {username, password, version_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_project_version_deleteAsync(ByVal username As String, ByVal password As String, ByVal version_id As String)
            Me.mc_project_version_deleteAsync(username, password, version_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_version_deleteAsync(ByVal username As String, ByVal password As String, ByVal version_id As String, ByVal userState As Object)
            If (Me.mc_project_version_deleteOperationCompleted Is Nothing) Then
                Me.mc_project_version_deleteOperationCompleted = AddressOf Me.Onmc_project_version_deleteOperationCompleted
            End If
            Me.InvokeAsync("mc_project_version_delete", New Object() {username, password, version_id}, Me.mc_project_version_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_version_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_version_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_version_deleteCompleted(Me, New mc_project_version_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' mc_project_get_versions, mc_project_get_released_versions and
        ''' mc_project_get_unreleased_versions take the same parameters. Only the operation name
        ''' chooses which list comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_released_versions", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_released_versions(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ProjectVersionData()
            ' The same three parts as mc_project_get_versions are sent; the operation name alone
            ' picks the released list.
            Dim results() As Object = Me.Invoke("mc_project_get_released_versions", New Object() {username, password, project_id})
            Return CType(results(0),ProjectVersionData())
        End Function
        
        Public Overloads Sub mc_project_get_released_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_released_versionsAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_released_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_released_versionsOperationCompleted Is Nothing) Then
                Me.mc_project_get_released_versionsOperationCompleted = AddressOf Me.Onmc_project_get_released_versionsOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_released_versions", New Object() {username, password, project_id}, Me.mc_project_get_released_versionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_released_versionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_released_versionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_released_versionsCompleted(Me, New mc_project_get_released_versionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_unreleased_versions", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_unreleased_versions(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ProjectVersionData()
            ' This is the third operation with exactly the same argument array as
            ' mc_project_get_versions. Mixing up the Invoke strings would return the wrong list
            ' with no type error.
            Dim results() As Object = Me.Invoke("mc_project_get_unreleased_versions", New Object() {username, password, project_id})
            Return CType(results(0),ProjectVersionData())
        End Function
        
        Public Overloads Sub mc_project_get_unreleased_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_unreleased_versionsAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_unreleased_versionsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_unreleased_versionsOperationCompleted Is Nothing) Then
                Me.mc_project_get_unreleased_versionsOperationCompleted = AddressOf Me.Onmc_project_get_unreleased_versionsOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_unreleased_versions", New Object() {username, password, project_id}, Me.mc_project_get_unreleased_versionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_unreleased_versionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_unreleased_versionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_unreleased_versionsCompleted(Me, New mc_project_get_unreleased_versionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_attachments", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_attachments(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ProjectAttachmentData()
            ' The result is ProjectAttachmentData entries, one of the types named in the class's
            ' SoapInclude list so the encoded reply can be mapped.
            Dim results() As Object = Me.Invoke("mc_project_get_attachments", New Object() {username, password, project_id})
            Return CType(results(0),ProjectAttachmentData())
        End Function
        
        Public Overloads Sub mc_project_get_attachmentsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_attachmentsAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_attachmentsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_attachmentsOperationCompleted Is Nothing) Then
                Me.mc_project_get_attachmentsOperationCompleted = AddressOf Me.Onmc_project_get_attachmentsOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_attachments", New Object() {username, password, project_id}, Me.mc_project_get_attachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_attachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_attachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_attachmentsCompleted(Me, New mc_project_get_attachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_get_custom_fields", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_get_custom_fields(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> CustomFieldDefinitionData()
            ' CustomFieldDefinitionData also appears in the SoapInclude list. Without that entry,
            ' mapping this encoded reply could fail.
            Dim results() As Object = Me.Invoke("mc_project_get_custom_fields", New Object() {username, password, project_id})
            Return CType(results(0),CustomFieldDefinitionData())
        End Function
        
        Public Overloads Sub mc_project_get_custom_fieldsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_project_get_custom_fieldsAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_get_custom_fieldsAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_project_get_custom_fieldsOperationCompleted Is Nothing) Then
                Me.mc_project_get_custom_fieldsOperationCompleted = AddressOf Me.Onmc_project_get_custom_fieldsOperationCompleted
            End If
            Me.InvokeAsync("mc_project_get_custom_fields", New Object() {username, password, project_id}, Me.mc_project_get_custom_fieldsOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_get_custom_fieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_get_custom_fieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_get_custom_fieldsCompleted(Me, New mc_project_get_custom_fieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like mc_issue_attachment_get, this returns the whole file as one decoded Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_attachment_get", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_attachment_get(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_attachment_id As String) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="base64Binary")> Byte()
            ' The project attachment comes back whole and decoded, as with issue attachments.
            ' project_attachment_id is the value that mc_project_attachment_add returns.
            Dim results() As Object = Me.Invoke("mc_project_attachment_get", New Object() {username, password, project_attachment_id})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub mc_project_attachment_getAsync(ByVal username As String, ByVal password As String, ByVal project_attachment_id As String)
            Me.mc_project_attachment_getAsync(username, password, project_attachment_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_attachment_getAsync(ByVal username As String, ByVal password As String, ByVal project_attachment_id As String, ByVal userState As Object)
            If (Me.mc_project_attachment_getOperationCompleted Is Nothing) Then
                Me.mc_project_attachment_getOperationCompleted = AddressOf Me.Onmc_project_attachment_getOperationCompleted
            End If
            Me.InvokeAsync("mc_project_attachment_get", New Object() {username, password, project_attachment_id}, Me.mc_project_attachment_getOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_attachment_getOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_attachment_getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_attachment_getCompleted(Me, New mc_project_attachment_getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There are seven String parameters in a row, from username to file_type, before content.
        ''' A swap among name, title, description and file_type compiles and only shows in what gets
        ''' stored. The file content grows by four-thirds as base64, as in mc_issue_attachment_add.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_attachment_add", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_attachment_add(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, ByVal name As String, ByVal title As String, ByVal description As String, ByVal file_type As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal content() As Byte) As <System.Xml.Serialization.SoapElementAttribute("return", DataType:="integer")> String
            ' Eight parts go out in declaration order. content is last, after the five text parts
            ' that follow the credentials, so most of the request body is the base64 file.
            Dim results() As Object = Me.Invoke("mc_project_attachment_add", New Object() {username, password, project_id, name, title, description, file_type, content})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_project_attachment_addAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal name As String, ByVal title As String, ByVal description As String, ByVal file_type As String, ByVal content() As Byte)
            Me.mc_project_attachment_addAsync(username, password, project_id, name, title, description, file_type, content, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_attachment_addAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal name As String, ByVal title As String, ByVal description As String, ByVal file_type As String, ByVal content() As Byte, ByVal userState As Object)
            If (Me.mc_project_attachment_addOperationCompleted Is Nothing) Then
                Me.mc_project_attachment_addOperationCompleted = AddressOf Me.Onmc_project_attachment_addOperationCompleted
            End If
            ' The asynchronous array lists the same eight values in the same order as the blocking
            ' call. Any reordering must be made in both.
            Me.InvokeAsync("mc_project_attachment_add", New Object() {username, password, project_id, name, title, description, file_type, content}, Me.mc_project_attachment_addOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_attachment_addOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_attachment_addCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_attachment_addCompleted(Me, New mc_project_attachment_addCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_project_attachment_delete", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_project_attachment_delete(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_attachment_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' Only the project attachment id is sent, with the Boolean outcome converted the same
            ' way as in the other deletes.
            Dim results() As Object = Me.Invoke("mc_project_attachment_delete", New Object() {username, password, project_attachment_id})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_project_attachment_deleteAsync(ByVal username As String, ByVal password As String, ByVal project_attachment_id As String)
            Me.mc_project_attachment_deleteAsync(username, password, project_attachment_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_project_attachment_deleteAsync(ByVal username As String, ByVal password As String, ByVal project_attachment_id As String, ByVal userState As Object)
            If (Me.mc_project_attachment_deleteOperationCompleted Is Nothing) Then
                Me.mc_project_attachment_deleteOperationCompleted = AddressOf Me.Onmc_project_attachment_deleteOperationCompleted
            End If
            Me.InvokeAsync("mc_project_attachment_delete", New Object() {username, password, project_attachment_id}, Me.mc_project_attachment_deleteOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_project_attachment_deleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_project_attachment_deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_project_attachment_deleteCompleted(Me, New mc_project_attachment_deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns an array of FilterData for one project. FilterData is in the SoapInclude
        ''' list on the class, which the serializer needs for mapping it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_filter_get", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_filter_get(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> FilterData()
            ' Only the project id is sent. The FilterData entries that come back supply the
            ' filter_id values that the two filter queries below take.
            Dim results() As Object = Me.Invoke("mc_filter_get", New Object() {username, password, project_id})
            Return CType(results(0),FilterData())
        End Function
        
        Public Overloads Sub mc_filter_getAsync(ByVal username As String, ByVal password As String, ByVal project_id As String)
            Me.mc_filter_getAsync(username, password, project_id, Nothing)
        End Sub
        
        Public Overloads Sub mc_filter_getAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal userState As Object)
            If (Me.mc_filter_getOperationCompleted Is Nothing) Then
                Me.mc_filter_getOperationCompleted = AddressOf Me.Onmc_filter_getOperationCompleted
            End If
            Me.InvokeAsync("mc_filter_get", New Object() {username, password, project_id}, Me.mc_filter_getOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_filter_getOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_filter_getCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_filter_getCompleted(Me, New mc_filter_getCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four integer-text parameters sit in a row: project_id, filter_id, page_number and
        ''' per_page. Their order in the array must follow the declaration exactly, because none of
        ''' them is checked by type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_filter_get_issues", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_filter_get_issues(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal filter_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal page_number As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal per_page As String) As <System.Xml.Serialization.SoapElementAttribute("return")> IssueData()
            ' Six values go out, in the order username, password, project_id, filter_id,
            ' page_number, per_page. The filter and paging values are passed through unchecked.
            Dim results() As Object = Me.Invoke("mc_filter_get_issues", New Object() {username, password, project_id, filter_id, page_number, per_page})
            Return CType(results(0),IssueData())
        End Function
        
        Public Overloads Sub mc_filter_get_issuesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal filter_id As String, ByVal page_number As String, ByVal per_page As String)
            Me.mc_filter_get_issuesAsync(username, password, project_id, filter_id, page_number, per_page, Nothing)
        End Sub
        
        Public Overloads Sub mc_filter_get_issuesAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal filter_id As String, ByVal page_number As String, ByVal per_page As String, ByVal userState As Object)
            If (Me.mc_filter_get_issuesOperationCompleted Is Nothing) Then
                Me.mc_filter_get_issuesOperationCompleted = AddressOf Me.Onmc_filter_get_issuesOperationCompleted
            End If
            Me.InvokeAsync("mc_filter_get_issues", New Object() {username, password, project_id, filter_id, page_number, per_page}, Me.mc_filter_get_issuesOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_filter_get_issuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_filter_get_issuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_filter_get_issuesCompleted(Me, New mc_filter_get_issuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter rules are the same as for mc_filter_get_issues; only the element type of
        ''' the returned array differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_filter_get_issue_headers", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_filter_get_issue_headers(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal project_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal filter_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal page_number As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal per_page As String) As <System.Xml.Serialization.SoapElementAttribute("return")> IssueHeaderData()
            ' The same six values as mc_filter_get_issues are sent; only the operation name makes
            ' the reply IssueHeaderData entries.
            Dim results() As Object = Me.Invoke("mc_filter_get_issue_headers", New Object() {username, password, project_id, filter_id, page_number, per_page})
            Return CType(results(0),IssueHeaderData())
        End Function
        
        Public Overloads Sub mc_filter_get_issue_headersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal filter_id As String, ByVal page_number As String, ByVal per_page As String)
            Me.mc_filter_get_issue_headersAsync(username, password, project_id, filter_id, page_number, per_page, Nothing)
        End Sub
        
        Public Overloads Sub mc_filter_get_issue_headersAsync(ByVal username As String, ByVal password As String, ByVal project_id As String, ByVal filter_id As String, ByVal page_number As String, ByVal per_page As String, ByVal userState As Object)
            If (Me.mc_filter_get_issue_headersOperationCompleted Is Nothing) Then
                Me.mc_filter_get_issue_headersOperationCompleted = AddressOf Me.Onmc_filter_get_issue_headersOperationCompleted
            End If
            Me.InvokeAsync("mc_filter_get_issue_headers", New Object() {username, password, project_id, filter_id, page_number, per_page}, Me.mc_filter_get_issue_headersOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_filter_get_issue_headersOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_filter_get_issue_headersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_filter_get_issue_headersCompleted(Me, New mc_filter_get_issue_headersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' config_var is the name of the setting to read. The reply is one String, or Nothing when
        ''' the service sends no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_config_get_string", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_config_get_string(ByVal username As String, ByVal password As String, ByVal config_var As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' config_var is sent as given. A name the service does not know is for the service to
            ' answer or to reject with a fault.
            Dim results() As Object = Me.Invoke("mc_config_get_string", New Object() {username, password, config_var})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mc_config_get_stringAsync(ByVal username As String, ByVal password As String, ByVal config_var As String)
            Me.mc_config_get_stringAsync(username, password, config_var, Nothing)
        End Sub
        
        Public Overloads Sub mc_config_get_stringAsync(ByVal username As String, ByVal password As String, ByVal config_var As String, ByVal userState As Object)
            If (Me.mc_config_get_stringOperationCompleted Is Nothing) Then
                Me.mc_config_get_stringOperationCompleted = AddressOf Me.Onmc_config_get_stringOperationCompleted
            End If
            Me.InvokeAsync("mc_config_get_string", New Object() {username, password, config_var}, Me.mc_config_get_stringOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_config_get_stringOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_config_get_stringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_config_get_stringCompleted(Me, New mc_config_get_stringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fixed is the only Boolean parameter in this client and goes out as an XML boolean.
        ''' issue_id stays integer text, as everywhere else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_issue_checkin", RequestNamespace:="http://futureware.biz/mantisconnect", ResponseNamespace:="http://futureware.biz/mantisconnect")>  _
        Public Function mc_issue_checkin(ByVal username As String, ByVal password As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal issue_id As String, ByVal comment As String, ByVal fixed As Boolean) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' fixed is boxed into the Object array beside the four strings. The serializer writes
            ' it as an XML boolean in the fifth part.
            Dim results() As Object = Me.Invoke("mc_issue_checkin", New Object() {username, password, issue_id, comment, fixed})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub mc_issue_checkinAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal comment As String, ByVal fixed As Boolean)
            Me.mc_issue_checkinAsync(username, password, issue_id, comment, fixed, Nothing)
        End Sub
        
        Public Overloads Sub mc_issue_checkinAsync(ByVal username As String, ByVal password As String, ByVal issue_id As String, ByVal comment As String, ByVal fixed As Boolean, ByVal userState As Object)
            If (Me.mc_issue_checkinOperationCompleted Is Nothing) Then
                Me.mc_issue_checkinOperationCompleted = AddressOf Me.Onmc_issue_checkinOperationCompleted
            End If
            ' The array carries fixed as a boxed Boolean in the fifth position, matching the
            ' blocking call.
            Me.InvokeAsync("mc_issue_checkin", New Object() {username, password, issue_id, comment, fixed}, Me.mc_issue_checkinOperationCompleted, userState)
        End Sub
        
        Private Sub Onmc_issue_checkinOperationCompleted(ByVal arg As Object)
            If (Not (Me.mc_issue_checkinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mc_issue_checkinCompleted(Me, New mc_issue_checkinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This forwards unchanged to the base method, which cancels the pending asynchronous call
        ''' started with the same userState. Concurrent calls that may need cancelling therefore
        ''' need distinct userState objects.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows means a call through a base-typed reference reaches MyBase.CancelAsync
            ' directly. Both paths end in the same base method, so the effect is the same either
            ' way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Only a localhost host name on a port of 1024 or above counts as local here. A Nothing
        ''' url returns False before any parsing takes place.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' This early exit lets the Url setter test an unset base Url safely: the first branch
            ' of its condition then comes out False instead of reaching the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here. That happens both
            ' from the constructor and from the Url setter, because both call this function.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both tests have to pass: the host name must be localhost and the port must be
                ' 1024 or above.
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
