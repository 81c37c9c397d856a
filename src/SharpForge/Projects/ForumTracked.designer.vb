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
Partial Public Class ForumTracked
    Inherits RallaLin.SharpForge.Projects.ForumTrackedBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumTracked)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ForumTrackedBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private forumIdField As Integer
    
    Private userIdField As System.Guid
    
    Private forumTrackedIdField As Integer
    
    Private subscriptionTypeField As Integer
    
    Private createdDateField As Date
    
    Private userIdSourceField As RallaLin.SharpForge.Projects.Users
    
    Private forumIdSourceField As RallaLin.SharpForge.Projects.Forums
    
    Public Property ForumId() As Integer
        Get
            Return Me.forumIdField
        End Get
        Set
            Me.forumIdField = value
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
    
    Public Property ForumTrackedId() As Integer
        Get
            Return Me.forumTrackedIdField
        End Get
        Set
            Me.forumTrackedIdField = value
        End Set
    End Property
    
    Public Property SubscriptionType() As Integer
        Get
            Return Me.subscriptionTypeField
        End Get
        Set
            Me.subscriptionTypeField = value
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
    
    Public Property UserIdSource() As RallaLin.SharpForge.Projects.Users
        Get
            Return Me.userIdSourceField
        End Get
        Set
            Me.userIdSourceField = value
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
End Class

End Namespace
