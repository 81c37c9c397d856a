Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.Projects
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class ProjectFiles
    Inherits RallaLin.SharpForge.Projects.ProjectFilesBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectFiles)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ProjectFilesBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private portalIdField As System.Guid
    
    Private projectIdField As System.Guid
    
    Private projectFileIdField As Integer
    
    Private userIdField As System.Guid
    
    Private createdField As Date
    
    Private fileNameField As String
    
    Private displayNameField As String
    
    Private contentField() As Byte
    
    Private contentTypeField As String
    
    Private contentSizeField As Integer
    
    Private totalDownloadsField As Integer
    
    Private fileTypeField As Integer
    
    Private userIdSourceField As RallaLin.SharpForge.Projects.Users
    
    Private projectIdSourceField As RallaLin.SharpForge.Projects.Projects
    
    Private portalIdSourceField As RallaLin.SharpForge.Projects.Portals
    
    Private forumPostAttachmentsCollectionField() As RallaLin.SharpForge.Projects.ForumPostAttachments
    
    Private releaseFilesCollectionField() As RallaLin.SharpForge.Projects.ReleaseFiles
    
    Private workItemAttachmentsCollectionField() As RallaLin.SharpForge.Projects.WorkItemAttachments
    
    Public Property PortalId() As System.Guid
        Get
            Return Me.portalIdField
        End Get
        Set
            Me.portalIdField = value
        End Set
    End Property
    
    Public Property ProjectId() As System.Guid
        Get
            Return Me.projectIdField
        End Get
        Set
            Me.projectIdField = value
        End Set
    End Property
    
    Public Property ProjectFileId() As Integer
        Get
            Return Me.projectFileIdField
        End Get
        Set
            Me.projectFileIdField = value
        End Set
    End Property
    
    Public Property UserId() As System.Guid
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
        End Set
    End Property
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
    Public Property Content() As Byte()
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = value
        End Set
    End Property
    
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    Public Property ContentSize() As Integer
        Get
            Return Me.contentSizeField
        End Get
        Set
            Me.contentSizeField = value
        End Set
    End Property
    
    Public Property TotalDownloads() As Integer
        Get
            Return Me.totalDownloadsField
        End Get
        Set
            Me.totalDownloadsField = value
        End Set
    End Property
    
    Public Property FileType() As Integer
        Get
            Return Me.fileTypeField
        End Get
        Set
            Me.fileTypeField = value
        End Set
    End Property
    
    Public Property UserIdSource() As RallaLin.SharpForge.Projects.Users
        Get
            Return Me.userIdSourceField
        End Get
        Set
            Me.userIdSourceField = value
        End Set
    End Property
    
    Public Property ProjectIdSource() As RallaLin.SharpForge.Projects.Projects
        Get
            Return Me.projectIdSourceField
        End Get
        Set
            Me.projectIdSourceField = value
        End Set
    End Property
    
    Public Property PortalIdSource() As RallaLin.SharpForge.Projects.Portals
        Get
            Return Me.portalIdSourceField
        End Get
        Set
            Me.portalIdSourceField = value
        End Set
    End Property
    
    Public Property ForumPostAttachmentsCollection() As RallaLin.SharpForge.Projects.ForumPostAttachments()
        Get
            Return Me.forumPostAttachmentsCollectionField
        End Get
        Set
            Me.forumPostAttachmentsCollectionField = value
        End Set
    End Property
    
    Public Property ReleaseFilesCollection() As RallaLin.SharpForge.Projects.ReleaseFiles()
        Get
            Return Me.releaseFilesCollectionField
        End Get
        Set
            Me.releaseFilesCollectionField = value
        End Set
    End Property
    
    Public Property WorkItemAttachmentsCollection() As RallaLin.SharpForge.Projects.WorkItemAttachments()
        Get
            Return Me.workItemAttachmentsCollectionField
        End Get
        Set
            Me.workItemAttachmentsCollectionField = value
        End Set
    End Property
End Class

End Namespace
