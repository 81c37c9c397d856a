Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    Partial Public Class JiraSoapServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event getSubTaskIssueTypesCompleted As getSubTaskIssueTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectRolesCompleted As getProjectRolesCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectRoleCompleted As getProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectRoleActorsCompleted As getProjectRoleActorsCompletedEventHandler
        
        '''<remarks/>
        Public Event getDefaultRoleActorsCompleted As getDefaultRoleActorsCompletedEventHandler
        
        '''<remarks/>
        Public Event removeAllRoleActorsByNameAndTypeCompleted As removeAllRoleActorsByNameAndTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event removeAllRoleActorsByProjectCompleted As removeAllRoleActorsByProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteProjectRoleCompleted As deleteProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event updateProjectRoleCompleted As updateProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event createProjectRoleCompleted As createProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event isProjectRoleNameUniqueCompleted As isProjectRoleNameUniqueCompletedEventHandler
        
        '''<remarks/>
        Public Event addActorsToProjectRoleCompleted As addActorsToProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event removeActorsFromProjectRoleCompleted As removeActorsFromProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event addDefaultActorsToProjectRoleCompleted As addDefaultActorsToProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event removeDefaultActorsFromProjectRoleCompleted As removeDefaultActorsFromProjectRoleCompletedEventHandler
        
        '''<remarks/>
        Public Event getAssociatedNotificationSchemesCompleted As getAssociatedNotificationSchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event getAssociatedPermissionSchemesCompleted As getAssociatedPermissionSchemesCompletedEventHandler
        
        '''<remarks/>
        Public Event getCustomFieldsCompleted As getCustomFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCommentsCompleted As getCommentsCompletedEventHandler
        
        '''<remarks/>
        Public Event getFavouriteFiltersCompleted As getFavouriteFiltersCompletedEventHandler
        
        '''<remarks/>
        Public Event archiveVersionCompleted As archiveVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event getVersionsCompleted As getVersionsCompletedEventHandler
        
        '''<remarks/>
        Public Event createProjectCompleted As createProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event addCommentCompleted As addCommentCompletedEventHandler
        
        '''<remarks/>
        Public Event getFieldsForEditCompleted As getFieldsForEditCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssueTypesForProjectCompleted As getIssueTypesForProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event getSubTaskIssueTypesForProjectCompleted As getSubTaskIssueTypesForProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event addUserToGroupCompleted As addUserToGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event removeUserFromGroupCompleted As removeUserFromGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event logoutCompleted As logoutCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectByIdCompleted As getProjectByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event getProjectWithSchemesByIdCompleted As getProjectWithSchemesByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteProjectCompleted As deleteProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event releaseVersionCompleted As releaseVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event getSecurityLevelsCompleted As getSecurityLevelsCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteIssueCompleted As deleteIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event createIssueWithSecurityLevelCompleted As createIssueWithSecurityLevelCompletedEventHandler
        
        '''<remarks/>
        Public Event addAttachmentsToIssueCompleted As addAttachmentsToIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event getAttachmentsFromIssueCompleted As getAttachmentsFromIssueCompletedEventHandler
        
        '''<remarks/>
        Public Event hasPermissionToEditCommentCompleted As hasPermissionToEditCommentCompletedEventHandler
        
        '''<remarks/>
        Public Event editCommentCompleted As editCommentCompletedEventHandler
        
        '''<remarks/>
        Public Event getFieldsForActionCompleted As getFieldsForActionCompletedEventHandler
        
        '''<remarks/>
        Public Event progressWorkflowActionCompleted As progressWorkflowActionCompletedEventHandler
        
        '''<remarks/>
        Public Event getIssueByIdCompleted As getIssueByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event addWorklogWithNewRemainingEstimateCompleted As addWorklogWithNewRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event addWorklogAndAutoAdjustRemainingEstimateCompleted As addWorklogAndAutoAdjustRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event addWorklogAndRetainRemainingEstimateCompleted As addWorklogAndRetainRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteWorklogWithNewRemainingEstimateCompleted As deleteWorklogWithNewRemainingEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteWorklogAndAutoAdjustRemainingEstimateCompleted As deleteWorklogAndAutoAdjustRemainingEstimateCompletedEventHandler
        
    End Class
    
End Namespace
