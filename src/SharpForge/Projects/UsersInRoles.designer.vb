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
Partial Public Class UsersInRoles
    Inherits RallaLin.SharpForge.Projects.UsersInRolesBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(UsersInRoles)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class UsersInRolesBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private userIdField As System.Guid
    
    Private originalUserIdField As System.Guid
    
    Private roleIdField As System.Guid
    
    Private originalRoleIdField As System.Guid
    
    Private userIdSourceField As RallaLin.SharpForge.Projects.Users
    
    Private roleIdSourceField As RallaLin.SharpForge.Projects.Roles
    
    Public Property UserId() As System.Guid
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    Public Property OriginalUserId() As System.Guid
        Get
            Return Me.originalUserIdField
        End Get
        Set
            Me.originalUserIdField = value
        End Set
    End Property
    
    Public Property RoleId() As System.Guid
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
        End Set
    End Property
    
    Public Property OriginalRoleId() As System.Guid
        Get
            Return Me.originalRoleIdField
        End Get
        Set
            Me.originalRoleIdField = value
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
    
    Public Property RoleIdSource() As RallaLin.SharpForge.Projects.Roles
        Get
            Return Me.roleIdSourceField
        End Get
        Set
            Me.roleIdSourceField = value
        End Set
    End Property
End Class

End Namespace
