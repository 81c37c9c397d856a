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
Partial Public Class ForumPosts
    Inherits RallaLin.SharpForge.Projects.ForumPostsBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumPosts)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ForumPostsBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private postIdField As Integer
    
    Private threadIdField As Integer
    
    Private parentIdField As Integer
    
    Private postAuthorField As String
    
    Private userIdField As System.Guid
    
    Private forumIdField As Integer
    
    Private postLevelField As Integer
    
    Private sortOrderField As Integer
    
    Private subjectField As String
    
    Private postDateField As Date
    
    Private isApprovedField As Boolean
    
    Private isLockedField As Boolean
    
    Private isIndexedField As Boolean
    
    Private totalViewsField As Integer
    
    Private bodyField As String
    
    Private iPAddressField As String
    
    Private postTypeField As Integer
    
    Private emoticonIdField As Integer
    
    Private attachmentIdField? As System.Guid
    
    Private forumIdSourceField As RallaLin.SharpForge.Projects.Forums
    
    Private threadIdSourceField As RallaLin.SharpForge.Projects.ForumThreads
    
    Private forumPostAttachmentsCollectionField() As RallaLin.SharpForge.Projects.ForumPostAttachments
    
    Public Property PostId() As Integer
        Get
            Return Me.postIdField
        End Get
        Set
            Me.postIdField = value
        End Set
    End Property
    
    Public Property ThreadId() As Integer
        Get
            Return Me.threadIdField
        End Get
        Set
            Me.threadIdField = value
        End Set
    End Property
    
    Public Property ParentId() As Integer
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
    
    Public Property PostAuthor() As String
        Get
            Return Me.postAuthorField
        End Get
        Set
            Me.postAuthorField = value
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
    
    Public Property ForumId() As Integer
        Get
            Return Me.forumIdField
        End Get
        Set
            Me.forumIdField = value
        End Set
    End Property
    
    Public Property PostLevel() As Integer
        Get
            Return Me.postLevelField
        End Get
        Set
            Me.postLevelField = value
        End Set
    End Property
    
    Public Property SortOrder() As Integer
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
        End Set
    End Property
    
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    Public Property PostDate() As Date
        Get
            Return Me.postDateField
        End Get
        Set
            Me.postDateField = value
        End Set
    End Property
    
    Public Property IsApproved() As Boolean
        Get
            Return Me.isApprovedField
        End Get
        Set
            Me.isApprovedField = value
        End Set
    End Property
    
    Public Property IsLocked() As Boolean
        Get
            Return Me.isLockedField
        End Get
        Set
            Me.isLockedField = value
        End Set
    End Property
    
    Public Property IsIndexed() As Boolean
        Get
            Return Me.isIndexedField
        End Get
        Set
            Me.isIndexedField = value
        End Set
    End Property
    
    Public Property TotalViews() As Integer
        Get
            Return Me.totalViewsField
        End Get
        Set
            Me.totalViewsField = value
        End Set
    End Property
    
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
        End Set
    End Property
    
    Public Property IPAddress() As String
        Get
            Return Me.iPAddressField
        End Get
        Set
            Me.iPAddressField = value
        End Set
    End Property
    
    Public Property PostType() As Integer
        Get
            Return Me.postTypeField
        End Get
        Set
            Me.postTypeField = value
        End Set
    End Property
    
    Public Property EmoticonId() As Integer
        Get
            Return Me.emoticonIdField
        End Get
        Set
            Me.emoticonIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property AttachmentId() As System.Nullable(Of System.Guid)
        Get
            Return Me.attachmentIdField
        End Get
        Set
            Me.attachmentIdField = value
        End Set
    End Property
    
    Public Property ForumIdSource() As RallaLin.SharpForge.Projects.Forums
        Get
            Return Me.forumIdSourceField
        End Get
        Set
            Me.forumIdSourceField = value
        End Set
    End Property
    
    Public Property ThreadIdSource() As RallaLin.SharpForge.Projects.ForumThreads
        Get
            Return Me.threadIdSourceField
        End Get
        Set
            Me.threadIdSourceField = value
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
End Class

End Namespace
