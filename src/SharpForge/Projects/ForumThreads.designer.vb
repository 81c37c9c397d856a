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
Partial Public Class ForumThreads
    Inherits RallaLin.SharpForge.Projects.ForumThreadsBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreads)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ForumThreadsBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private threadIdField As Integer
    
    Private forumIdField As Integer
    
    Private threadPostDateField As Date
    
    Private threadPostAuthorIdField As System.Guid
    
    Private threadPostAuthorField As String
    
    Private lastViewedDateField As Date
    
    Private stickyDateField As Date
    
    Private subjectField As String
    
    Private totalViewsField As Integer
    
    Private totalRepliesField As Integer
    
    Private mostRecentPostDateField As Date
    
    Private mostRecentPostAuthorIdField As System.Guid
    
    Private mostRecentPostAuthorField As String
    
    Private mostRecentPostIdField As Integer
    
    Private isLockedField As Boolean
    
    Private isStickyField As Boolean
    
    Private isApprovedField As Boolean
    
    Private ratingSumField As Integer
    
    Private totalRatingsField As Integer
    
    Private threadEmoticonIdField As Integer
    
    Private threadStatusField As Integer
    
    Private forumIdSourceField As RallaLin.SharpForge.Projects.Forums
    
    Private forumThreadTrackedCollectionField() As RallaLin.SharpForge.Projects.ForumThreadTracked
    
    Private forumPostsCollectionField() As RallaLin.SharpForge.Projects.ForumPosts
    
    Public Property ThreadId() As Integer
        Get
            Return Me.threadIdField
        End Get
        Set
            Me.threadIdField = value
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
    
    Public Property ThreadPostDate() As Date
        Get
            Return Me.threadPostDateField
        End Get
        Set
            Me.threadPostDateField = value
        End Set
    End Property
    
    Public Property ThreadPostAuthorId() As System.Guid
        Get
            Return Me.threadPostAuthorIdField
        End Get
        Set
            Me.threadPostAuthorIdField = value
        End Set
    End Property
    
    Public Property ThreadPostAuthor() As String
        Get
            Return Me.threadPostAuthorField
        End Get
        Set
            Me.threadPostAuthorField = value
        End Set
    End Property
    
    Public Property LastViewedDate() As Date
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property
    
    Public Property StickyDate() As Date
        Get
            Return Me.stickyDateField
        End Get
        Set
            Me.stickyDateField = value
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
    
    Public Property TotalViews() As Integer
        Get
            Return Me.totalViewsField
        End Get
        Set
            Me.totalViewsField = value
        End Set
    End Property
    
    Public Property TotalReplies() As Integer
        Get
            Return Me.totalRepliesField
        End Get
        Set
            Me.totalRepliesField = value
        End Set
    End Property
    
    Public Property MostRecentPostDate() As Date
        Get
            Return Me.mostRecentPostDateField
        End Get
        Set
            Me.mostRecentPostDateField = value
        End Set
    End Property
    
    Public Property MostRecentPostAuthorId() As System.Guid
        Get
            Return Me.mostRecentPostAuthorIdField
        End Get
        Set
            Me.mostRecentPostAuthorIdField = value
        End Set
    End Property
    
    Public Property MostRecentPostAuthor() As String
        Get
            Return Me.mostRecentPostAuthorField
        End Get
        Set
            Me.mostRecentPostAuthorField = value
        End Set
    End Property
    
    Public Property MostRecentPostId() As Integer
        Get
            Return Me.mostRecentPostIdField
        End Get
        Set
            Me.mostRecentPostIdField = value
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
    
    Public Property IsSticky() As Boolean
        Get
            Return Me.isStickyField
        End Get
        Set
            Me.isStickyField = value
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
    
    Public Property RatingSum() As Integer
        Get
            Return Me.ratingSumField
        End Get
        Set
            Me.ratingSumField = value
        End Set
    End Property
    
    Public Property TotalRatings() As Integer
        Get
            Return Me.totalRatingsField
        End Get
        Set
            Me.totalRatingsField = value
        End Set
    End Property
    
    Public Property ThreadEmoticonId() As Integer
        Get
            Return Me.threadEmoticonIdField
        End Get
        Set
            Me.threadEmoticonIdField = value
        End Set
    End Property
    
    Public Property ThreadStatus() As Integer
        Get
            Return Me.threadStatusField
        End Get
        Set
            Me.threadStatusField = value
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
    
    Public Property ForumThreadTrackedCollection() As RallaLin.SharpForge.Projects.ForumThreadTracked()
        Get
            Return Me.forumThreadTrackedCollectionField
        End Get
        Set
            Me.forumThreadTrackedCollectionField = value
        End Set
    End Property
    
    Public Property ForumPostsCollection() As RallaLin.SharpForge.Projects.ForumPosts()
        Get
            Return Me.forumPostsCollectionField
        End Get
        Set
            Me.forumPostsCollectionField = value
        End Set
    End Property
End Class

End Namespace
