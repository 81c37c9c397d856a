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
Partial Public Class ReleaseFiles
    Inherits RallaLin.SharpForge.Projects.ReleaseFilesBase
End Class

<System.Xml.Serialization.XmlIncludeAttribute(GetType(ReleaseFiles)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class ReleaseFilesBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private releaseIdField As Integer
    
    Private projectFileIdField As Integer
    
    Private releaseFileIdField As System.Guid
    
    Private originalReleaseFileIdField As System.Guid
    
    Private releaseIdSourceField As RallaLin.SharpForge.Projects.Releases
    
    Private projectFileIdSourceField As RallaLin.SharpForge.Projects.ProjectFiles
    
    Public Property ReleaseId() As Integer
        Get
            Return Me.releaseIdField
        End Get
        Set
            Me.releaseIdField = value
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
    
    Public Property ReleaseFileId() As System.Guid
        Get
            Return Me.releaseFileIdField
        End Get
        Set
            Me.releaseFileIdField = value
        End Set
    End Property
    
    Public Property OriginalReleaseFileId() As System.Guid
        Get
            Return Me.originalReleaseFileIdField
        End Get
        Set
            Me.originalReleaseFileIdField = value
        End Set
    End Property
    
    Public Property ReleaseIdSource() As RallaLin.SharpForge.Projects.Releases
        Get
            Return Me.releaseIdSourceField
        End Get
        Set
            Me.releaseIdSourceField = value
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
End Class

End Namespace
