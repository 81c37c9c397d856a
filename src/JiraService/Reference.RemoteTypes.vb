Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JiraService
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteAttachment)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteIssue)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AbstractNamedRemoteEntity)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteFilter)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteField)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteSecurityLevel)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteNamedObject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteComponent)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteVersion)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteProject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AbstractRemoteConstant)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteIssueType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteStatus)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteResolution)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemotePriority))>  _
    Public MustInherit Class AbstractRemoteEntity
        Inherits Object
        
        ''' <summary>
        ''' AbstractRemoteEntity is the MustInherit root of the entity classes named in its
        ''' SoapInclude attributes. Those attributes let the SOAP serializer turn an xsi:type on the
        ''' wire into the matching derived class when a member is declared with this base type. A
        ''' class left off the list cannot be read polymorphically through it. This field backs the
        ''' id that every derived entity inherits, and it is a String, so ids should be compared as
        ''' text and not parsed as numbers.
        ''' </summary>
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                ' Plain pass-through with no parsing, trimming or defaulting, so an id that
                ' arrived as nil reads back as Nothing.
                Return Me.idField
            End Get
            Set
                ' The serializer assigns through this setter while it reads a response, so any
                ' check added here would also run for every deserialized entity, not just for
                ' caller code.
                Me.idField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteAttachment
        Inherits AbstractRemoteEntity
        
        ''' <summary>
        ''' RemoteAttachment holds metadata about one attached file: author, creation time, name,
        ''' size and MIME type. None of its members holds the file's content. author is kept exactly
        ''' as received, with no lookup behind it.
        ''' </summary>
        Private authorField As String
        
        ''' <summary>
        ''' Nullable(Of Date) lets a nil created element become Nothing instead of a made-up default
        ''' date. Check HasValue before reading Value, because Value throws
        ''' InvalidOperationException when HasValue is False.
        ''' </summary>
        Private createdField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The file name is stored as sent, with no validation or normalisation, so callers that
        ''' build paths from it must check it themselves.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Nullable(Of Long) keeps a nil size apart from a genuine zero-byte file. Long leaves room
        ''' for sizes past the roughly 2 GB limit of Integer.
        ''' </summary>
        Private filesizeField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' MIME type text is kept unparsed, so comparisons such as a case-insensitive match on the
        ''' type are up to the caller.
        ''' </summary>
        Private mimetypeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property author() As String
            Get
                ' Returns the stored String reference; Nothing if the response carried a nil
                ' author.
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property created() As System.Nullable(Of Date)
            Get
                Return Me.createdField
            End Get
            Set
                ' Assigning Nothing clears HasValue. Because of IsNullable:=true, serializing the
                ' object afterwards writes a nil created element instead of leaving the element
                ' out.
                Me.createdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property filesize() As System.Nullable(Of Long)
            Get
                ' Returns the Nullable as is; reading .Value on a nil size throws, so use
                ' GetValueOrDefault when zero is an acceptable fallback.
                Return Me.filesizeField
            End Get
            Set
                Me.filesizeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property mimetype() As String
            Get
                Return Me.mimetypeField
            End Get
            Set
                Me.mimetypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteIssue
        Inherits AbstractRemoteEntity
        
        ''' <summary>
        ''' RemoteIssue carries one issue's fields, keyed both by the inherited id and by key. Its
        ''' arrays, Strings and Nullable members all start as Nothing, so a freshly created instance
        ''' serializes each of them as nil until set. affectsVersions holds whole RemoteVersion
        ''' objects, not just version names.
        ''' </summary>
        Private affectsVersionsField() As RemoteVersion
        
        ''' <summary>
        ''' The assignee is a bare String; no user object hangs off this class.
        ''' </summary>
        Private assigneeField As String
        
        ''' <summary>
        ''' Only the attachment names are kept here; size, author and MIME type live on
        ''' RemoteAttachment.
        ''' </summary>
        Private attachmentNamesField() As String
        
        ''' <summary>
        ''' An empty array and Nothing are different states: Nothing serializes as nil, while an
        ''' empty array is written as an array with zero items.
        ''' </summary>
        Private componentsField() As RemoteComponent
        
        ''' <summary>
        ''' Nil stays Nothing here instead of becoming Date.MinValue, so test HasValue before
        ''' formatting the date.
        ''' </summary>
        Private createdField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Each RemoteCustomFieldValue pairs a custom field id with its string values; the order of
        ''' the array is kept as received.
        ''' </summary>
        Private customFieldValuesField() As RemoteCustomFieldValue
        
        Private descriptionField As String
        
        ''' <summary>
        ''' An issue with no due date keeps this as Nothing, and it is written back as nil, not as a
        ''' zero date.
        ''' </summary>
        Private duedateField As System.Nullable(Of Date)
        
        Private environmentField As String
        
        ''' <summary>
        ''' Same element type as affectsVersions, so one RemoteVersion instance can sit in both
        ''' arrays, and a change to its fields then shows through both.
        ''' </summary>
        Private fixVersionsField() As RemoteVersion
        
        ''' <summary>
        ''' key is separate from the inherited id; both are Strings, and nothing here keeps them
        ''' consistent with each other.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' priority, resolution, status and type are held as plain Strings, not as the
        ''' RemotePriority, RemoteResolution, RemoteStatus and RemoteIssueType classes in this file;
        ''' matching them to those objects is left to the caller.
        ''' </summary>
        Private priorityField As String
        
        Private projectField As String
        
        Private reporterField As String
        
        Private resolutionField As String
        
        Private statusField As String
        
        Private summaryField As String
        
        Private typeField As String
        
        Private updatedField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nullable(Of Long) so a nil vote count reads as Nothing, distinct from a real count of 0.
        ''' </summary>
        Private votesField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property affectsVersions() As RemoteVersion()
            Get
                ' Returns the array itself, not a copy, so changing its elements changes this
                ' issue's data directly.
                Return Me.affectsVersionsField
            End Get
            Set
                ' Stores the caller's array reference; later edits to that array by the caller
                ' show up here too.
                Me.affectsVersionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property assignee() As String
            Get
                Return Me.assigneeField
            End Get
            Set
                Me.assigneeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property attachmentNames() As String()
            Get
                Return Me.attachmentNamesField
            End Get
            Set
                Me.attachmentNamesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property components() As RemoteComponent()
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property created() As System.Nullable(Of Date)
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property customFieldValues() As RemoteCustomFieldValue()
            Get
                ' Same sharing as the other array properties: the returned array is the one held
                ' by this issue.
                Return Me.customFieldValuesField
            End Get
            Set
                Me.customFieldValuesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property duedate() As System.Nullable(Of Date)
            Get
                Return Me.duedateField
            End Get
            Set
                Me.duedateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property environment() As String
            Get
                Return Me.environmentField
            End Get
            Set
                Me.environmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property fixVersions() As RemoteVersion()
            Get
                Return Me.fixVersionsField
            End Get
            Set
                Me.fixVersionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property key() As String
            Get
                ' Returns the key exactly as stored; any case normalisation for lookups has to
                ' happen outside this class.
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property reporter() As String
            Get
                Return Me.reporterField
            End Get
            Set
                Me.reporterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property updated() As System.Nullable(Of Date)
            Get
                Return Me.updatedField
            End Get
            Set
                Me.updatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property votes() As System.Nullable(Of Long)
            Get
                Return Me.votesField
            End Get
            Set
                ' A Long assigned here widens implicitly to Nullable(Of Long); assigning Nothing
                ' clears it so it is written as nil.
                Me.votesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteFilter)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteField)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteSecurityLevel)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteNamedObject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteComponent)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteVersion)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteProject)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(AbstractRemoteConstant)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteIssueType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteStatus)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteResolution)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemotePriority))>  _
    Public MustInherit Class AbstractNamedRemoteEntity
        Inherits AbstractRemoteEntity
        
        ''' <summary>
        ''' AbstractNamedRemoteEntity adds a name to the inherited id. Its SoapInclude list repeats
        ''' the named subclasses, so a member typed as this class can also be read into any of them.
        ''' This field backs name, which is all this level adds.
        ''' </summary>
        Private nameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                ' Returns the stored name unchanged; Nothing when the element was nil.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteFilter
        Inherits AbstractNamedRemoteEntity
        
        ''' <summary>
        ''' RemoteFilter adds author, description, project and an xml string to the inherited id and
        ''' name. All four are plain Strings with no cross-checking among them.
        ''' </summary>
        Private authorField As String
        
        Private descriptionField As String
        
        Private projectField As String
        
        ''' <summary>
        ''' The filter definition travels as a single String. It is not loaded into an XML document
        ''' here, so callers must parse it themselves, and a malformed value is only found at that
        ''' point.
        ''' </summary>
        Private xmlField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property xml() As String
            Get
                ' Returns the raw text; no escaping or unescaping is applied beyond what the SOAP
                ' serializer did on the wire.
                Return Me.xmlField
            End Get
            Set
                Me.xmlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteField
        Inherits AbstractNamedRemoteEntity
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteSecurityLevel
        Inherits AbstractNamedRemoteEntity
        
        ''' <summary>
        ''' RemoteSecurityLevel adds only a description to the inherited id and name.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteNamedObject
        Inherits AbstractNamedRemoteEntity
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteComponent
        Inherits AbstractNamedRemoteEntity
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteVersion
        Inherits AbstractNamedRemoteEntity
        
        ''' <summary>
        ''' archived and released are plain Booleans with no SoapElement attribute, so they can
        ''' never be nil: they read False until set and are always written out. As a result, "false"
        ''' cannot be told apart from "not sent".
        ''' </summary>
        Private archivedField As Boolean
        
        Private releasedField As Boolean
        
        ''' <summary>
        ''' Nullable so a version without a release date keeps Nothing instead of a placeholder
        ''' date.
        ''' </summary>
        Private releaseDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nil stays Nothing, distinct from a sequence of 0; sort code should decide where Nothing
        ''' entries go, since HasValue is False for them.
        ''' </summary>
        Private sequenceField As System.Nullable(Of Long)
        
        '''<remarks/>
        Public Property archived() As Boolean
            Get
                ' Returns the Boolean directly; for a version read from a response that omitted
                ' the element, this is False.
                Return Me.archivedField
            End Get
            Set
                Me.archivedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property released() As Boolean
            Get
                Return Me.releasedField
            End Get
            Set
                Me.releasedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property releaseDate() As System.Nullable(Of Date)
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property sequence() As System.Nullable(Of Long)
            Get
                ' Returns the Nullable unchanged; comparing two of them with < yields Nothing in
                ' Visual Basic when either side has no value.
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteIssueType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteStatus)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemoteResolution)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(RemotePriority))>  _
    Public MustInherit Class AbstractRemoteConstant
        Inherits AbstractNamedRemoteEntity
        
        ''' <summary>
        ''' AbstractRemoteConstant is the MustInherit base for issue type, status, resolution and
        ''' priority, which share description and icon on top of id and name. Its SoapInclude list
        ''' names just those four, so only they can be read through a member typed as this class.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' icon is a String reference kept as received; no image data is held or fetched by this
        ''' class.
        ''' </summary>
        Private iconField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property icon() As String
            Get
                Return Me.iconField
            End Get
            Set
                Me.iconField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteIssueType
        Inherits AbstractRemoteConstant
        
        ''' <summary>
        ''' RemoteIssueType adds subTask, a plain Boolean with no nullable attribute, so it reads
        ''' False unless the response sets it to true.
        ''' </summary>
        Private subTaskField As Boolean
        
        '''<remarks/>
        Public Property subTask() As Boolean
            Get
                Return Me.subTaskField
            End Get
            Set
                Me.subTaskField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteStatus
        Inherits AbstractRemoteConstant
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteResolution
        Inherits AbstractRemoteConstant
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemotePriority
        Inherits AbstractRemoteConstant
        
        ''' <summary>
        ''' RemotePriority adds color, a String stored unparsed; turning it into a drawing colour is
        ''' left to the caller.
        ''' </summary>
        Private colorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemotePermission
        Inherits Object
        
        ''' <summary>
        ''' RemotePermission inherits straight from Object, not from AbstractRemoteEntity, so it has
        ''' no id. It is identified by its name and its numeric permission value.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Nullable(Of Long) so a nil permission value reads as Nothing, not as 0, which could
        ''' otherwise be mistaken for a real code.
        ''' </summary>
        Private permissionField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property permission() As System.Nullable(Of Long)
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteFieldValue
        Inherits Object
        
        ''' <summary>
        ''' RemoteFieldValue pairs a field id with an array of values. Every value travels as a
        ''' String whatever the field's type, so numbers and dates must be formatted to text by the
        ''' caller.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Nothing and an empty array serialize differently, as nil and as a zero-length array, so
        ''' pick deliberately when clearing a field.
        ''' </summary>
        Private valuesField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property values() As String()
            Get
                ' Returns the held array reference; mutating it edits this object's values in
                ' place.
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteCustomFieldValue
        Inherits Object
        
        ''' <summary>
        ''' RemoteCustomFieldValue holds a custom field id, a separate key and an array of string
        ''' values. Nothing in this class ties the key to the id.
        ''' </summary>
        Private customfieldIdField As String
        
        Private keyField As String
        
        ''' <summary>
        ''' Like RemoteFieldValue.values, every entry is text regardless of the field's real type.
        ''' </summary>
        Private valuesField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property customfieldId() As String
            Get
                Return Me.customfieldIdField
            End Get
            Set
                Me.customfieldIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property values() As String()
            Get
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteServerInfo
        Inherits Object
        
        ''' <summary>
        ''' RemoteServerInfo holds descriptive details: base URL, build date, build number, edition
        ''' and version. Only buildDate is not a String.
        ''' </summary>
        Private baseUrlField As String
        
        Private buildDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The build number is text, not a number, so order it with a numeric parse rather than a
        ''' string comparison.
        ''' </summary>
        Private buildNumberField As String
        
        Private editionField As String
        
        ''' <summary>
        ''' Compared as plain text, "10.0" sorts before "9.0" because "1" precedes "9", so split and
        ''' parse the version parts before ordering them.
        ''' </summary>
        Private versionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property baseUrl() As String
            Get
                Return Me.baseUrlField
            End Get
            Set
                Me.baseUrlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property buildDate() As System.Nullable(Of Date)
            Get
                Return Me.buildDateField
            End Get
            Set
                Me.buildDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property buildNumber() As String
            Get
                Return Me.buildNumberField
            End Get
            Set
                Me.buildNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property edition() As String
            Get
                Return Me.editionField
            End Get
            Set
                Me.editionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://beans.soap.rpc.jira.atlassian.com")>  _
    Public Class RemoteConfiguration
        Inherits Object
        
        ''' <summary>
        ''' RemoteConfiguration holds settings flags and two time-tracking figures, all non-nullable
        ''' value types with no SoapElement attribute. None can be nil, and any element the response
        ''' omits leaves False or 0.
        ''' </summary>
        Private allowAttachmentsField As Boolean
        
        ''' <summary>
        ''' The serializer uses each property name as the wire element name, so this spelling must
        ''' stay as it is; renaming the property would stop the value from being read or written.
        ''' </summary>
        Private allowExternalUserManagmentField As Boolean
        
        Private allowIssueLinkingField As Boolean
        
        Private allowSubTasksField As Boolean
        
        Private allowTimeTrackingField As Boolean
        
        Private allowUnassignedIssuesField As Boolean
        
        Private allowVotingField As Boolean
        
        Private allowWatchingField As Boolean
        
        ''' <summary>
        ''' Reads 0 if the response omits it, so any division by this value or by
        ''' timeTrackingHoursPerDay needs a zero check.
        ''' </summary>
        Private timeTrackingDaysPerWeekField As Integer
        
        ''' <summary>
        ''' Integer, not Nullable, so a missing value cannot be told apart from a real 0.
        ''' </summary>
        Private timeTrackingHoursPerDayField As Integer
        
        '''<remarks/>
        Public Property allowAttachments() As Boolean
            Get
                Return Me.allowAttachmentsField
            End Get
            Set
                Me.allowAttachmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowExternalUserManagment() As Boolean
            Get
                Return Me.allowExternalUserManagmentField
            End Get
            Set
                Me.allowExternalUserManagmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowIssueLinking() As Boolean
            Get
                Return Me.allowIssueLinkingField
            End Get
            Set
                Me.allowIssueLinkingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowSubTasks() As Boolean
            Get
                Return Me.allowSubTasksField
            End Get
            Set
                Me.allowSubTasksField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowTimeTracking() As Boolean
            Get
                Return Me.allowTimeTrackingField
            End Get
            Set
                Me.allowTimeTrackingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowUnassignedIssues() As Boolean
            Get
                Return Me.allowUnassignedIssuesField
            End Get
            Set
                Me.allowUnassignedIssuesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowVoting() As Boolean
            Get
                Return Me.allowVotingField
            End Get
            Set
                Me.allowVotingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowWatching() As Boolean
            Get
                Return Me.allowWatchingField
            End Get
            Set
                Me.allowWatchingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeTrackingDaysPerWeek() As Integer
            Get
                Return Me.timeTrackingDaysPerWeekField
            End Get
            Set
                Me.timeTrackingDaysPerWeekField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeTrackingHoursPerDay() As Integer
            Get
                Return Me.timeTrackingHoursPerDayField
            End Get
            Set
                Me.timeTrackingHoursPerDayField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class getCommentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' getCommentCompletedEventArgs reports the outcome of an asynchronous call through the
        ''' AsyncCompletedEventArgs members Error, Cancelled and UserState. It adds Result typed as
        ''' RemoteComment. The results array comes from the constructor, and only slot 0 is ever
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these. exception, cancelled and
        ''' userState go to the base class, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first, so Error and Cancelled are already set before the
            ' results are stored.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself; whoever built the array still shares it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteComment
            Get
                ' Throws before any cast: a TargetInvocationException wrapping Error when Error is
                ' set, or an InvalidOperationException when Cancelled is True. Checking those two
                ' first avoids handling the exceptions.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing; an object of another type raises
                ' InvalidCastException; an empty or Nothing results array fails on the index.
                Return CType(Me.results(0),RemoteComment)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class createGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' createGroupCompletedEventArgs follows the same pattern, with Result typed as
        ''' RemoteGroup, taken from slot 0 of the stored array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the base class keeps the error, the cancellation flag and the
        ''' caller's state object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteGroup
            Get
                ' Error and Cancelled are checked before the array is touched, so a failed call
                ' never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' CType to RemoteGroup; Nothing passes through unchanged, and a mismatched object
                ' raises InvalidCastException.
                Return CType(Me.results(0),RemoteGroup)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class getServerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' getServerInfoCompletedEventArgs exposes a RemoteServerInfo from slot 0, in the same way
        ''' as the other completion classes here.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteServerInfo
            Get
                ' Rethrows the recorded failure wrapped in TargetInvocationException, or raises
                ' InvalidOperationException for a cancelled call, before any result is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the same RemoteServerInfo instance each time Result is read, because the
                ' array slot is not replaced.
                Return CType(Me.results(0),RemoteServerInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class getGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' getGroupCompletedEventArgs mirrors createGroupCompletedEventArgs exactly, both yielding
        ''' a RemoteGroup from slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteGroup
            Get
                ' Result is unusable on failure: read Error first to get the exception without a
                ' throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RemoteGroup)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class loginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' loginCompletedEventArgs returns a String from slot 0 instead of an entity object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled call throws here, so a handler that reads Result unguarded
                ' turns a failure into an exception on the completion thread.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to String yields Nothing, so an empty result reads as Nothing,
                ' not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class getUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' getUserCompletedEventArgs yields a RemoteUser from slot 0 of the stored array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteUser
            Get
                ' Same guard as the other Result properties: it throws on Error or Cancelled
                ' before casting.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 is returned as Nothing, so callers should check for it before
                ' using the user.
                Return CType(Me.results(0),RemoteUser)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Partial Class createUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' createUserCompletedEventArgs has the same shape as getUserCompletedEventArgs, also
        ''' returning a RemoteUser.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoteUser
            Get
                ' Throws when the call failed or was cancelled, so no partial result is exposed.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to RemoteUser; a Nothing entry comes back as Nothing and a wrong
                ' type raises InvalidCastException.
                Return CType(Me.results(0),RemoteUser)
            End Get
        End Property
    End Class
End Namespace
