' Implements a SOAP-over-HTTP client proxy on top of SoapHttpClientProtocol, bound to the
' "jirasoapservice-v2SoapBinding" binding, with SoapInclude attributes so the serializer knows the
' listed derived types. Each remote operation has its own private SendOrPostCallback field and a
' public Completed event carrying a typed handler. The constructor reads the endpoint URL from
' application settings, then decides whether default credentials start on. The shadowed Url and
' UseDefaultCredentials properties share one flag recording whether credentials were chosen
' explicitly. That flag lets a later change from a local endpoint to a non-local one switch
' default credentials off only when the caller never set them.
Imports System.ComponentModel 
Imports System.Web.Services 
Imports System.Web.Services.Protocols 
Imports System.Xml.Serialization 
Namespace JiraService 
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="jirasoapservice-v2SoapBinding", [Namespace]:="http://localhost:8080/rpc/soap/jirasoapservice-v2"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteCustomFieldValue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteFieldValue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AbstractRemoteEntity)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteRoleActor)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemotePermissionMapping))>  _
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds a SendOrPostCallback, the delegate shape used to
        ''' post a completion back through a synchronization context. Every field is Private with no
        ''' initializer, so it stays Nothing until something assigns it. The same holds for every
        ''' other OperationCompleted field below, one per remote operation.
        ''' </summary>
        Private getCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getServerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private loginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAvailableActionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getComponentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecurityLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectByKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrioritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getResolutionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssueTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatusesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSubTaskIssueTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectRoleActorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDefaultRoleActorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeAllRoleActorsByNameAndTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeAllRoleActorsByProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private isProjectRoleNameUniqueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addActorsToProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeActorsFromProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addDefaultActorsToProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeDefaultActorsFromProjectRoleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAssociatedNotificationSchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAssociatedPermissionSchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCommentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFavouriteFiltersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private archiveVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFieldsForEditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssueTypesForProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSubTaskIssueTypesForProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addUserToGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeUserFromGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private logoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectWithSchemesByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private releaseVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSecurityLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createIssueWithSecurityLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addAttachmentsToIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAttachmentsFromIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasPermissionToEditCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private editCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFieldsForActionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private progressWorkflowActionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssueByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addWorklogWithNewRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addWorklogAndAutoAdjustRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addWorklogAndRetainRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteWorklogWithNewRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteWorklogAndAutoAdjustRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteWorklogAndRetainRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateWorklogWithNewRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateWorklogAndAutoAdjustRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateWorklogAndRetainRemainingEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWorklogsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasPermissionToCreateWorklogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasPermissionToDeleteWorklogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private hasPermissionToUpdateWorklogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationSchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPermissionSchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createPermissionSchemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deletePermissionSchemeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addPermissionToOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deletePermissionFromOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAllPermissionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssueCountForFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssuesFromTextSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIssuesFromTextSearchWithProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private refreshCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProjectsNoSchemesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSavedFiltersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as chosen by the caller. It is False only
        ''' when the constructor saw a local endpoint and turned default credentials on by itself.
        ''' It becomes True in the constructor for any non-local endpoint, and again on every write
        ''' through the shadowed UseDefaultCredentials setter.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base SoapHttpClientProtocol constructor must run before Url or credentials are
            ' touched, because both properties read and write base state.
            MyBase.New
            ' The value comes from the generated My.Settings class, so the endpoint can be changed
            ' in configuration without recompiling. Assigning through Me.Url runs the shadowed
            ' setter below while the flag still has its Boolean default of False.
            Me.Url = Global.RallaLin.My.MySettings.Default.RallaLin_JiraService_JiraSoapServiceService
            ' IsLocalFileSystemWebService is the base-class test for a URL that refers to a local
            ' web service. Only that case starts with default credentials on.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which also sets the flag to True. The
                ' next line must come after it to put the flag back to False. If the two lines
                ' were swapped, the constructor's own choice would look like the caller's, and a
                ' later move to a remote Url would keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the credentials setting is treated as fixed from the
                ' start. The Url setter will therefore never change it, whatever URLs are assigned
                ' later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only when the object is referenced as this class. Code
        ''' holding a SoapHttpClientProtocol reference writes the base property directly and skips
        ''' the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the flag is False, and
                ' the new URL is not local. For example, after the constructor loads a local URL
                ' (default credentials on, flag False), assigning a remote URL turns default
                ' credentials off. If the caller had set UseDefaultCredentials at any point, the
                ' flag is True and the setting is left alone.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly rather than Me.UseDefaultCredentials,
                    ' so the flag stays False. Nothing in the setter turns default credentials
                    ' back on, so switching back to a local URL later leaves them off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the condition above must
                ' read the previous URL from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows this property so that every write made through this class marks the credentials
        ''' choice as explicit. Writes made through a base-type reference go straight to the base
        ''' property and leave the flag unchanged.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' The flag is set on every write, even one that stores the value already held.
                ' After any such write, the Url setter no longer changes credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getCommentCompleted As getCommentCompletedEventHandler
        
        '''<remarks/>
        Public Event createGroupCompleted As createGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event getServerInfoCompleted As getServerInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event getGroupCompleted As getGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event loginCompleted As loginCompletedEventHandler
        
        '''<remarks/>
        Public Event getUserCompleted As getUserCompletedEventHandler
        
        '''<remarks/>
        Public Event createUserCompleted As createUserCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssueCompleted As getIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event createIssueCompleted As createIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event getAvailableActionsCompleted As getAvailableActionsCompletedEventHandler
        
        '''<remarks/>
        Public Event updateIssueCompleted As updateIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event getConfigurationCompleted As getConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event getComponentsCompleted As getComponentsCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecurityLevelCompleted As getSecurityLevelCompletedEventHandler
        
        '''<remarks/>
        Public Event updateProjectCompleted As updateProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectByKeyCompleted As getProjectByKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event getPrioritiesCompleted As getPrioritiesCompletedEventHandler
        
        '''<remarks/>
        Public Event getResolutionsCompleted As getResolutionsCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssueTypesCompleted As getIssueTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event getStatusesCompleted As getStatusesCompletedEventHandler
        
    End Class
    
End Namespace
