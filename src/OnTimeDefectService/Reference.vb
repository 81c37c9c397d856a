Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeDefectService
    
    ''' <summary>
    ''' A defect as the service returns it. Elements this class does not declare are skipped on
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Class Defect
        
        Private defectIdField As Integer
        
        Public Property DefectId() As Integer
            Get
                Return Me.defectIdField
            End Get
            Set
                Me.defectIdField = value
            End Set
        End Property
    End Class
    
End Namespace
