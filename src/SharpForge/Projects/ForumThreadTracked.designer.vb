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
Partial Public Class ForumThreadTracked
    Inherits RallaLin.SharpForge.Projects.ForumThreadTrackedBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ForumThreadTracked)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ForumThreadTrackedBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private threadIdField As Integer
    
    Private userIdField As System.Guid
    
    Private threadTrackedIdField As Integer
    
    Private subscriptionTypeField As Integer
    
    Private createdDateField As Date
    
    Private userIdSourceField As RallaLin.SharpForge.Projects.Users
    
    Private threadIdSourceField As RallaLin.SharpForge.Projects.ForumThreads
    
    Public Property ThreadId() As Integer
        Get
            Return Me.threadIdField
        End Get
        Set
            Me.threadIdField = value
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
    
    Public Property ThreadTrackedId() As Integer
        Get
            Return Me.threadTrackedIdField
        End Get
        Set
            Me.threadTrackedIdField = value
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
    
    Public Property ThreadIdSource() As RallaLin.SharpForge.Projects.ForumThreads
        Get
            Return Me.threadIdSourceField
        End Get
        Set
            Me.threadIdSourceField = value
        End Set
    End Property
End Class

End Namespace
