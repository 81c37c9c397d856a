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
Partial Public Class Releases
    Inherits RallaLin.SharpForge.Projects.ReleasesBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(Releases)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ReleasesBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private portalIdField As System.Guid
    
    Private projectIdField As System.Guid
    
    Private releaseIdField As Integer
    
    Private createdDateField As Date
    
    Private createdByField As System.Guid
    
    Private releasedDateField As Date
    
    Private numberField As String
    
    Private qualityField As Integer
    
    Private statusField As Integer
    
    Private descriptionField As String
    
    Private totalDownloadsField As Integer
    
    Private releaseClassificationIdField As Integer
    
    Private discussionThreadIdField As Integer
    
    Private createdBySourceField As RallaLin.SharpForge.Projects.Users
    
    Private projectIdSourceField As RallaLin.SharpForge.Projects.Projects
    
    Private portalIdSourceField As RallaLin.SharpForge.Projects.Portals
    
    Private releaseFilesCollectionField() As RallaLin.SharpForge.Projects.ReleaseFiles
    
    Private releaseTrackedCollectionField() As RallaLin.SharpForge.Projects.ReleaseTracked
    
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
    
    Public Property ReleaseId() As Integer
        Get
            Return Me.releaseIdField
        End Get
        Set
            Me.releaseIdField = value
        End Set
    End Property
    
    Public Property CreatedDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    Public Property CreatedBy() As System.Guid
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    Public Property ReleasedDate() As Date
        Get
            Return Me.releasedDateField
        End Get
        Set
            Me.releasedDateField = value
        End Set
    End Property
    
    Public Property Number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property
    
    Public Property Quality() As Integer
        Get
            Return Me.qualityField
        End Get
        Set
            Me.qualityField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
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
    
    Public Property TotalDownloads() As Integer
        Get
            Return Me.totalDownloadsField
        End Get
        Set
            Me.totalDownloadsField = value
        End Set
    End Property
    
    Public Property ReleaseClassificationId() As Integer
        Get
            Return Me.releaseClassificationIdField
        End Get
        Set
            Me.releaseClassificationIdField = value
        End Set
    End Property
    
    Public Property DiscussionThreadId() As Integer
        Get
            Return Me.discussionThreadIdField
        End Get
        Set
            Me.discussionThreadIdField = value
        End Set
    End Property
    
    Public Property CreatedBySource() As RallaLin.SharpForge.Projects.Users
        Get
            Return Me.createdBySourceField
        End Get
        Set
            Me.createdBySourceField = value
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
    
    Public Property ReleaseFilesCollection() As RallaLin.SharpForge.Projects.ReleaseFiles()
        Get
            Return Me.releaseFilesCollectionField
        End Get
        Set
            Me.releaseFilesCollectionField = value
        End Set
    End Property
    
    Public Property ReleaseTrackedCollection() As RallaLin.SharpForge.Projects.ReleaseTracked()
        Get
            Return Me.releaseTrackedCollectionField
        End Get
        Set
            Me.releaseTrackedCollectionField = value
        End Set
    End Property
End Class

End Namespace
