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
Partial Public Class ForumPostAttachments
    Inherits RallaLin.SharpForge.Projects.ForumPostAttachmentsBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPostAttachments)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ForumPostAttachmentsBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private forumPostIdField As Integer
    
    Private projectFileIdField As Integer
    
    Private postAttachmentIdField As System.Guid
    
    Private originalPostAttachmentIdField As System.Guid
    
    Private projectFileIdSourceField As RallaLin.SharpForge.Projects.ProjectFiles
    
    Private forumPostIdSourceField As RallaLin.SharpForge.Projects.ForumPosts
    
    Public Property ForumPostId() As Integer
        Get
            Return Me.forumPostIdField
        End Get
        Set
            Me.forumPostIdField = value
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
    
    Public Property PostAttachmentId() As System.Guid
        Get
            Return Me.postAttachmentIdField
        End Get
        Set
            Me.postAttachmentIdField = value
        End Set
    End Property
    
    Public Property OriginalPostAttachmentId() As System.Guid
        Get
            Return Me.originalPostAttachmentIdField
        End Get
        Set
            Me.originalPostAttachmentIdField = value
        End Set
    End Property
    
    Public Property ProjectFileIdSource() As RallaLin.SharpForge.Projects.ProjectFiles
        Get
            Return Me.projectFileIdSourceField
        End Get
        Set
            Me.projectFileIdSourceField = value
        End Set
    End Property
    
    Public Property ForumPostIdSource() As RallaLin.SharpForge.Projects.ForumPosts
        Get
            Return Me.forumPostIdSourceField
        End Get
        Set
            Me.forumPostIdSourceField = value
        End Set
    End Property
End Class

End Namespace
