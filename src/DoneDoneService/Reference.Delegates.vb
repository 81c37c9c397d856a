Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DoneDoneService
    
    ''' <summary>
    ''' Handlers receive sender as Object, so code needing the raising instance must cast it, while
    ''' e arrives already typed and needs no cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)
    
    ''' <summary>
    ''' AddressOf binds any method whose parameters match this list, or one with no parameters at
    ''' all through relaxed delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CreateIssueForProjectCompletedEventHandler(ByVal sender As Object, ByVal e As CreateIssueForProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Changing these parameter types breaks every handler attached with AddressOf that declares
    ''' both arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddCommentToIssueCompletedEventHandler(ByVal sender As Object, ByVal e As AddCommentToIssueCompletedEventArgs)
    
    ''' <summary>
    ''' Same two-argument shape as the other handlers here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetProjectsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectsCompletedEventArgs)
    
    ''' <summary>
    ''' Same two-argument shape as the other handlers here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetPeopleInProjectCompletedEventHandler(ByVal sender As Object, ByVal e As GetPeopleInProjectCompletedEventArgs)
    
    ''' <summary>
    ''' Same two-argument shape as the other handlers here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetPriorityLevelsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPriorityLevelsCompletedEventArgs)
End Namespace
