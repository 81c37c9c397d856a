Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Mantis.MantisConnect
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_versionCompletedEventHandler(ByVal sender As Object, ByVal e As mc_versionCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_versionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values in the order the call produced them. Result reads only element 0,
        ''' so any later elements are kept but never exposed by this class. The field keeps the
        ''' array reference that was passed in, not a copy.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args; handlers of
        ''' mc_versionCompletedEventHandler only receive them. The results array, error, cancel flag
        ''' and user state all come from whoever raises the event, and nothing here checks them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancelled flag and the user state. These back
            ' the inherited Error, Cancelled and UserState properties and the check that Result
            ' runs before it reads the array.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array by reference. If the raiser changes its contents later,
            ' Result returns the changed element 0.
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs before the array is touched. After a failed call it throws a
                ' TargetInvocationException wrapping Error, and after a cancelled call it throws
                ' InvalidOperationException. A handler that must not throw should test Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 with VB conversion rules, since Option Strict is off. A
                ' Nothing element gives Nothing. A Nothing array raises NullReferenceException,
                ' and an empty array raises IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_statusCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_statusCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_statusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as in mc_versionCompletedEventArgs: the raiser's reply values, of which only
        ''' element 0 is surfaced. Here that element is expected to be an ObjectRef array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so consumers outside the assembly can read these args but not create
        ''' them. All four arguments are passed in unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState come from the base class. Result depends on the first
            ' two through RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference itself, so the array is shared with the code that raised the
            ' event.
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' Guards the read. An error or a cancellation surfaces as an exception here
                ' instead of as a possibly meaningless element 0.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to ObjectRef(). If element 0 holds some other kind of object,
                ' InvalidCastException is raised. A Nothing element yields Nothing, so callers
                ' should check for it before looping over id/name pairs.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_prioritiesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_prioritiesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_prioritiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values from the raiser. Element 0 alone is read, as an array of ObjectRef id/name
        ''' pairs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only creatable inside this assembly. The exception, cancel flag and user state go
        ''' straight to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the completion state that Result checks before returning
            ' anything.
            MyBase.New(exception, cancelled, userState)
            ' The array is shared by reference, not copied.
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' Throws instead of returning when the call failed or was cancelled. Reading
                ' Result in a handler without checking Error first can therefore raise an
                ' exception.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be an ObjectRef() or Nothing; anything else fails the cast. An
                ' empty results array fails with IndexOutOfRangeException before the cast is
                ' reached.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_severitiesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_severitiesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_severitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raiser's reply values. As in the other enum args above, Result reads element 0 as
        ''' ObjectRef pairs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking the four values every completion carries: results, error,
        ''' cancelled flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor records the completion state used by Error, Cancelled,
            ' UserState and the guard in Result.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, so this object and the raiser see the same elements.
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' This is the only check in the getter. A successful call with a Nothing or empty
                ' results array still fails on the next line.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to ObjectRef(). Each entry pairs an integer-typed id string with
                ' a name, and Nothing passes through unchanged.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_reproducibilitiesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_reproducibilitiesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_projectionsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_projectionsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_etasCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_etasCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_resolutionsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_resolutionsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_access_levelsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_access_levelsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_project_statusCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_project_statusCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_project_view_statesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_project_view_statesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_view_statesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_view_statesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_custom_field_typesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_custom_field_typesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_enum_getCompletedEventHandler(ByVal sender As Object, ByVal e As mc_enum_getCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_existsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_existsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_getCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_getCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_get_biggest_idCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_get_biggest_idCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_get_id_from_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_get_id_from_summaryCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_updateCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_updateCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_note_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_note_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_note_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_note_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_relationship_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_relationship_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_relationship_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_relationship_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_attachment_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_attachment_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_attachment_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_attachment_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_attachment_getCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_attachment_getCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_issuesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_issuesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_issue_headersCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_issue_headersCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_usersCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_usersCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_projects_get_user_accessibleCompletedEventHandler(ByVal sender As Object, ByVal e As mc_projects_get_user_accessibleCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_categoriesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_categoriesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_versionsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_versionsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_version_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_version_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_version_updateCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_version_updateCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_version_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_version_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_released_versionsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_released_versionsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_unreleased_versionsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_unreleased_versionsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_attachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_attachmentsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_get_custom_fieldsCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_get_custom_fieldsCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_attachment_getCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_attachment_getCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_attachment_addCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_attachment_addCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_project_attachment_deleteCompletedEventHandler(ByVal sender As Object, ByVal e As mc_project_attachment_deleteCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_filter_getCompletedEventHandler(ByVal sender As Object, ByVal e As mc_filter_getCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_filter_get_issuesCompletedEventHandler(ByVal sender As Object, ByVal e As mc_filter_get_issuesCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_filter_get_issue_headersCompletedEventHandler(ByVal sender As Object, ByVal e As mc_filter_get_issue_headersCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_config_get_stringCompletedEventHandler(ByVal sender As Object, ByVal e As mc_config_get_stringCompletedEventArgs)
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub mc_issue_checkinCompletedEventHandler(ByVal sender As Object, ByVal e As mc_issue_checkinCompletedEventArgs)
End Namespace
