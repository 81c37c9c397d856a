Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.Projects
<System.Xml.Serialization.XmlIncludeAttribute(GetType(WorkItemClassificationTypesForGroups)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public MustInherit Class WorkItemClassificationTypesForGroupsBase
    Inherits RallaLin.SharpForge.Projects.EntityBase
    
    Private workItemTypeForGroupIdField As System.Guid
    
    Private originalWorkItemTypeForGroupIdField As System.Guid
    
    Private workItemGroupIdField As Integer
    
    Private classificationTypeIdField As Integer
    
    Private workItemGroupIdSourceField As RallaLin.SharpForge.Projects.WorkItemGroups
    
    Private classificationTypeIdSourceField As RallaLin.SharpForge.Projects.WorkItemClassificationTypes
    
    Public Property WorkItemTypeForGroupId() As System.Guid
        Get
            Return Me.workItemTypeForGroupIdField
        End Get
        Set
            Me.workItemTypeForGroupIdField = value
        End Set
    End Property
    
    Public Property OriginalWorkItemTypeForGroupId() As System.Guid
        Get
            Return Me.originalWorkItemTypeForGroupIdField
        End Get
        Set
            Me.originalWorkItemTypeForGroupIdField = value
        End Set
    End Property
    
    Public Property WorkItemGroupId() As Integer
        Get
            Return Me.workItemGroupIdField
        End Get
        Set
            Me.workItemGroupIdField = value
        End Set
    End Property
    
    Public Property ClassificationTypeId() As Integer
        Get
            Return Me.classificationTypeIdField
        End Get
        Set
            Me.classificationTypeIdField = value
        End Set
    End Property
    
    Public Property WorkItemGroupIdSource() As RallaLin.SharpForge.Projects.WorkItemGroups
        Get
            Return Me.workItemGroupIdSourceField
        End Get
        Set
            Me.workItemGroupIdSourceField = value
        End Set
    End Property
    
    Public Property ClassificationTypeIdSource() As RallaLin.SharpForge.Projects.WorkItemClassificationTypes
        Get
            Return Me.classificationTypeIdSourceField
        End Get
        Set
            Me.classificationTypeIdSourceField = value
        End Set
    End Property
End Class

End Namespace
