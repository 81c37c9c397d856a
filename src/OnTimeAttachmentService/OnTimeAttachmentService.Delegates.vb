Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeAttachmentService
    
    ''' <summary>
    ''' The kind of item an attachment belongs to; SourceId holds that item's id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://axosoft.com/ontime/webservices/")>  _
    Public Enum AttachmentSourceTypes
        ''' <summary>
        ''' With no explicit values these members number 0 to 3 in declaration order. XmlSerializer
        ''' writes the member name, so renaming a member changes the XML text, and reordering
        ''' changes the integer each name maps to.
        ''' </summary>
        Defect
        
        Feature
        
        Task
        
        Incident
    End Enum
    
    ''' <summary>
    ''' Only the list, lookup and add operations get dedicated event-args types here. A handler must
    ''' match its delegate's exact args type to be attached to the matching completion event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetAttachmentsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAttachmentsListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub GetByAttachmentIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetByAttachmentIdCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AddAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As AddAttachmentCompletedEventArgs)
    
    ''' <summary>
    ''' Update and delete completions use the plain AsyncCompletedEventArgs, so their handlers see
    ''' only Error, Cancelled and UserState and no returned value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub UpdateAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub DeleteAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace
