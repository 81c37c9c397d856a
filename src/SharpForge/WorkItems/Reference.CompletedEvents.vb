Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SharpForge.WorkItems
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AttachFileToNewWorkItemCompletedEventHandler(ByVal sender As Object, ByVal e As AttachFileToNewWorkItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AttachFileToNewWorkItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's outputs by position. Index 0 is the returned value, and the following
        ''' indexes hold the further values the properties below read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these args. The array reference is kept as
        ''' given, not copied, and its length is not checked, so a shorter array makes a property
        ''' throw IndexOutOfRangeException on read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SaveFileStatus
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error if
                ' the call failed, or an InvalidOperationException if it was cancelled. Check
                ' Error and Cancelled before reading any property.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveFileStatus)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property workItem() As WorkItems
            Get
                Me.RaiseExceptionIfNecessary
                ' The work item sits at index 1 here, ahead of saveFileMessage at 2.
                Return CType(Me.results(1),WorkItems)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property saveFileMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType of a Nothing slot to String gives Nothing rather
                ' than an error.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub AttachFileToExistingWorkItemCompletedEventHandler(ByVal sender As Object, ByVal e As AttachFileToExistingWorkItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AttachFileToExistingWorkItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SaveFileStatus
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveFileStatus)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property saveFileMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' saveFileMessage is at index 1 in this class but at 2 in
                ' AttachFileToNewWorkItemCompletedEventArgs, because this class has no work item
                ' slot. The indexes are not interchangeable between the two classes.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property projectCode() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434")>  _
    Public Delegate Sub ValidateUserCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ValidateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class has the same layout as the other args classes: the array is stored here and
        ''' read by index only after the error check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 converts to False under CType, so a missing value reads the
                ' same as a negative answer instead of throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
