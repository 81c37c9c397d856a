' Each class here carries the outcome of one asynchronous web-service call to the code that
' handles its completion. The constructor passes the error, the cancellation flag and the caller's
' token up to AsyncCompletedEventArgs and keeps the raw result array as it is. Result first calls
' RaiseExceptionIfNecessary, so reading it after a failed or cancelled call throws instead of
' returning a value. Otherwise it converts element 0 of the array to the call's return type. The
' classes differ only in that type: ObjectRef arrays, String, Boolean, IssueData, Byte arrays and
' arrays of other data records.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_reproducibilitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's raw return values. Only element 0 is read, by Result. The array
        ''' reference is stored as given and not copied, so it stays shared with whoever built it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. results may be Nothing when exception is
        ''' set or cancelled is True, because Result throws before it ever indexes the array in
        ''' those cases.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the token. Error,
            ' Cancelled and UserState read them back, and RaiseExceptionIfNecessary tests the
            ' first two.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, so no value from an
                ' unsuccessful call is ever returned.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0 to ObjectRef(). A stored Nothing comes back as
                ' Nothing, an element of another type raises InvalidCastException, and an empty
                ' array raises IndexOutOfRangeException.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_projectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the class above: a single slot whose element 0 is expected to be an
        ''' ObjectRef array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to be the first statement, so the
            ' error and cancellation state exist before the field is set.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' The check runs on every read of Result, not once at construction. A handler can
                ' therefore look at Error or Cancelled first without triggering the throw.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, not a copy. A caller that edits an element
                ' changes what later reads of Result see.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_etasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result slots for this call; element 0 should hold an ObjectRef array when the call
        ''' succeeds.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' There is no validation here. A Nothing or empty results array on a successful call is
        ''' only discovered when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing, Result returns Nothing rather than an empty array, so
                ' callers iterating it need a Nothing check.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_resolutionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept exactly as received. Any later change to the array by its creator is visible
        ''' through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments go straight through: three to the base class and one to the field.
        ''' The order of the base call and the field assignment does not affect what Result returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' A cancelled call raises InvalidOperationException here even if results happens
                ' to hold data.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must already be an ObjectRef array. CType performs no
                ' element-by-element conversion for arrays.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_access_levelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the ObjectRef array for this call. Any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched, so a handler can match this completion to the
        ''' request that started it via UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' A failed call surfaces here as TargetInvocationException, whose InnerException
                ' is the original error passed to the constructor.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the sibling ObjectRef classes. A mismatched element type fails with
                ' InvalidCastException at read time, not at construction.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_project_statusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values; element 0 is the ObjectRef array this class exposes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction never throws on bad results; the base constructor only records its three
        ''' arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the call produced Nothing in element 0. A successful call
                ' does not guarantee a non-Nothing array.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_project_view_statesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shared reference to the result array; element 0 should be an ObjectRef array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' When cancelled is True, the contents of results do not matter, because Result throws
        ''' before reading them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' Guards the index below: after a failure results may be Nothing, and this call
                ' stops execution before it is touched.
                Me.RaiseExceptionIfNecessary
                ' Reference cast only. For example, an element 0 of type String() raises
                ' InvalidCastException rather than being converted.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_view_statesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One slot per returned value; this call returns one ObjectRef array, read from index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only code in this assembly can produce these arguments with
        ''' arbitrary results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same array instance on every read, so two reads of Result give the
                ' identical object.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_custom_field_typesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds this call's ObjectRef array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go to the base class, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ObjectRef()
            Get
                ' Must precede the index below. Removing it would let a failed call return
                ' whatever element 0 held, or crash on a Nothing array.
                Me.RaiseExceptionIfNecessary
                ' Nothing in element 0 yields Nothing. Anything other than an ObjectRef array
                ' raises InvalidCastException.
                Return CType(Me.results(0),ObjectRef())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_enum_getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's single return value, converted to String by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy of results is made; the field aliases the caller's array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for failed or cancelled calls before any conversion, so conversion errors
                ' only appear for successful calls.
                Me.RaiseExceptionIfNecessary
                ' CType to String uses the Visual Basic runtime conversion. Nothing stays Nothing,
                ' a String is returned as is, and a number such as Integer 5 would become "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_existsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's return value, read as a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The stored array is not inspected here, so a missing element 0 surfaces only when Result
        ''' is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A cancelled existence check throws InvalidOperationException here instead of
                ' reporting False.
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean uses the Visual Basic runtime conversion. Nothing becomes
                ' False, so an absent value reads the same as a negative answer. A string "True"
                ' would become True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should hold a single IssueData record, not an array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state is set first; the field is only assigned after MyBase.New returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As IssueData
            Get
                ' Error takes precedence: when both an exception and cancellation are recorded,
                ' the base check reports the error.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to IssueData. Nothing is returned unchanged, and any other type
                ' raises InvalidCastException.
                Return CType(Me.results(0),IssueData)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_get_biggest_idCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's value, exposed by Result as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction accepts any array, including Nothing, without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Raises the recorded failure on read, so a handler that ignores Error still sees
                ' it when it touches Result.
                Me.RaiseExceptionIfNecessary
                ' Runtime string conversion: a numeric element such as Integer 42 comes back as
                ' "42", and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_get_id_from_summaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the value this call returned, read as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments are stored without inspection; the base class keeps three and the
        ''' field keeps results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Stops here when the call failed or was cancelled, so no partial value is
                ' returned.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when element 0 is Nothing, so callers must tell that case apart
                ' from an empty string themselves.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's return value; Result exposes it as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is aliased, not copied, so it must not be reused for another call's
        ''' results while this object is still read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On failure the exception is raised each time Result is read, not just the first
                ' time.
                Me.RaiseExceptionIfNecessary
                ' Conversion through the Visual Basic runtime: a number becomes its decimal text,
                ' and Nothing passes through.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_updateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; callers outside this assembly only receive instances, they never
        ''' build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Separates a failed update, which throws here, from one that completed and
                ' reported False.
                Me.RaiseExceptionIfNecessary
                ' Nothing in element 0 converts to False, so a missing value reads the same as a
                ' reported False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is read as the Boolean result of this call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing cancelled as True makes every later read of Result throw, whatever results
        ''' contains.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A cancelled delete throws InvalidOperationException rather than returning False.
                Me.RaiseExceptionIfNecessary
                ' Runtime Boolean conversion: Nothing gives False, and a numeric 0 would give
                ' False while other numbers give True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_note_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the String return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps userState as an Object, so any token type the caller chose comes
        ''' back unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check comes before the index, so results may be Nothing when the call did
                ' not succeed.
                Me.RaiseExceptionIfNecessary
                ' A String element is returned as is; Nothing is returned as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_note_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No defensive copy: the field and the constructor argument refer to the same array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Wraps a recorded error in TargetInvocationException; the original is found in
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Runtime Boolean conversion, so Nothing in element 0 yields False instead of an
                ' exception.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_relationship_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the call's value, exposed as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction records state only. Every check is deferred to the Result getter.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result is the point where a failed call turns into an exception for the
                ' handler.
                Me.RaiseExceptionIfNecessary
                ' Runtime string conversion: a non-string primitive becomes text, and Nothing is
                ' returned unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_relationship_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor's cancelled flag decides whether Result can ever return normally.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure or cancellation throws here, so a returned False always comes from a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                ' False can also mean element 0 was Nothing, because the runtime conversion maps
                ' Nothing to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_attachment_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the String return value of the call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored by reference exactly as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guard against returning data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the converted text of element 0. Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_attachment_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class owns the error and cancellation state; this class adds only the results
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before conversion when the call did not complete successfully.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False under the runtime Boolean conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_issue_attachment_getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should hold the raw bytes as a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A large byte payload is not duplicated here, because only the array reference is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A failed transfer throws here, so a returned array always comes from a completed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to Byte(). The bytes are the same instance as in results, so
                ' edits to them are shared, and Nothing is returned as Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the String value returned by this call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state first, then the field. Visual Basic requires that order for the MyBase.New
        ''' call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled calls throw InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Runtime string conversion: for example, a Long 12 in element 0 would be returned
                ' as "12".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array is accepted without checking its length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Distinguishes an error, which throws, from a completed call that reported False.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False rather than failing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_issuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be an array of IssueData records.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The stored array is shared with its creator; no copy is taken.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As IssueData()
            Get
                ' The error recorded at construction is raised on every read.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of the whole array. It is not rebuilt element by element, so
                ' Nothing stays Nothing.
                Return CType(Me.results(0),IssueData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_issue_headersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds an IssueHeaderData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is kept by the base class for matching this completion to its request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As IssueHeaderData()
            Get
                ' No value escapes from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' An element 0 of IssueData() instead of IssueHeaderData() raises
                ' InvalidCastException.
                Return CType(Me.results(0),IssueHeaderData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_usersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should hold an AccountData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; construction performs no checks on results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As AccountData()
            Get
                ' Raises the recorded failure before the index below can fail on a Nothing array.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; the caller receives the same AccountData array instance on each
                ' read.
                Return CType(Me.results(0),AccountData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_projects_get_user_accessibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ProjectData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three base arguments decide whether Result throws; results decides what it returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ProjectData()
            Get
                ' Errors take precedence over returning data.
                Me.RaiseExceptionIfNecessary
                ' Nothing comes back as Nothing; callers cannot assume an empty array for "no
                ' projects".
                Return CType(Me.results(0),ProjectData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_categoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a String array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The reference to results is kept as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' A cancelled call throws here instead of returning an empty list.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to String(). No per-element string conversion happens, so element
                ' 0 must already be a String array.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_versionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ProjectVersionData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction records state only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ProjectVersionData()
            Get
                ' Throws for failures before the cast runs.
                Me.RaiseExceptionIfNecessary
                ' The shared array is returned; edits by the handler are visible on later reads.
                Return CType(Me.results(0),ProjectVersionData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_version_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the String return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy is made of results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Only a successful completion reaches the conversion below.
                Me.RaiseExceptionIfNecessary
                ' Runtime string conversion; Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_version_updateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag passed here makes Result throw on every read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Separates failure, which throws, from a completed call returning False.
                Me.RaiseExceptionIfNecessary
                ' Nothing maps to False under the runtime conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_version_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' An exception recorded at construction is rethrown wrapped on each read.
                Me.RaiseExceptionIfNecessary
                ' False here may mean either a reported False or a Nothing element.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_released_versionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ProjectVersionData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class holds the error, cancellation and token state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ProjectVersionData()
            Get
                ' Guards the cast below against Nothing results after a failure.
                Me.RaiseExceptionIfNecessary
                ' Same record type as the sibling version lists; Nothing is returned unchanged.
                Return CType(Me.results(0),ProjectVersionData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_unreleased_versionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ProjectVersionData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results is aliased rather than copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ProjectVersionData()
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Reference cast only; an element of another type raises InvalidCastException.
                Return CType(Me.results(0),ProjectVersionData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_attachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a ProjectAttachmentData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction never throws for a bad or missing results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As ProjectAttachmentData()
            Get
                ' Failure is reported only when Result is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared array instance, or Nothing if element 0 was Nothing.
                Return CType(Me.results(0),ProjectAttachmentData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_get_custom_fieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a CustomFieldDefinitionData array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores the error, the flag and the token before the field is set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As CustomFieldDefinitionData()
            Get
                ' Errors and cancellation throw before the index below is evaluated.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0; Nothing passes through.
                Return CType(Me.results(0),CustomFieldDefinitionData())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_attachment_getCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds raw bytes as a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The byte array is kept by reference, so a large payload is not duplicated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A failed download throws here rather than returning partial bytes.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Byte array itself, or Nothing if element 0 was Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_attachment_addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the String return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before conversion for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Runtime string conversion: numbers become their text, and Nothing is returned
                ' unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mc_project_attachment_deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results reference is kept as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Cancellation and errors surface here instead of as a False result.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False, so a missing value reads the same as a reported
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
