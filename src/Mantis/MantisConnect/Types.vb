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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class ObjectRef
        
        ''' <summary>
        ''' Backs id. The id travels as an integer type on the wire but is held as a String here.
        ''' Parse it before comparing numerically, because as strings "10" sorts before "9".
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Backs name, which is Nothing until set. With idField it forms the id/name pair used for
        ''' enumerated values throughout these types and returned as arrays by the enum completion
        ''' args.
        ''' </summary>
        Private nameField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                ' Returns the stored string unchanged. No parsing or trimming happens in this
                ' property.
                Return Me.idField
            End Get
            Set
                ' No validation happens here. An empty or non-numeric string is accepted by this
                ' setter even though the property is declared as an integer for serialization.
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property name() As String
            Get
                ' Property names carry no explicit element name, so renaming a property here
                ' changes the name used in the serialized SOAP message.
                Return Me.nameField
            End Get
            Set
                ' Stores the given reference, so assigning Nothing clears the name.
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class ProjectData
        
        ''' <summary>
        ''' Project id, held as a string but typed as integer on the wire, following the same
        ''' convention as ObjectRef.id.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Free-text project name. Nothing here enforces uniqueness or length.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' status, view_state and access_min are ObjectRef pairs, so each carries both a numeric id
        ''' and a display name. Each is Nothing until assigned.
        ''' </summary>
        Private statusField As ObjectRef
        
        ''' <summary>
        ''' A Boolean value field, so a new ProjectData reads enabled as False until it is set. This
        ''' object cannot tell "never set" apart from "disabled".
        ''' </summary>
        Private enabledField As Boolean
        
        Private view_stateField As ObjectRef
        
        Private access_minField As ObjectRef
        
        ''' <summary>
        ''' Plain text. This class performs no path checking or normalisation.
        ''' </summary>
        Private file_pathField As String
        
        ''' <summary>
        ''' Free-text description; Nothing until set.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Nests ProjectData inside ProjectData, so projects form a tree of any depth. A project
        ''' with no children may hold Nothing or an empty array, so a recursive walk has to handle
        ''' both.
        ''' </summary>
        Private subprojectsField As ProjectData()
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                ' Pass-through getter. Like every property in this file it does no conversion, so
                ' the wire string is exactly what callers see.
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property status() As ObjectRef
            Get
                ' Returns the shared ObjectRef instance, not a copy. Changing its name through the
                ' result changes this project too.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property enabled() As Boolean
            Get
                ' Always returns a value, False by default, never Nothing.
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property view_state() As ObjectRef
            Get
                Return Me.view_stateField
            End Get
            Set
                Me.view_stateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property access_min() As ObjectRef
            Get
                Return Me.access_minField
            End Get
            Set
                Me.access_minField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property file_path() As String
            Get
                Return Me.file_pathField
            End Get
            Set
                Me.file_pathField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property subprojects() As ProjectData()
            Get
                ' Returns the array itself, so replacing an element through the result changes
                ' this project's children.
                Return Me.subprojectsField
            End Get
            Set
                ' Keeps the caller's array. Later edits to that array show up here, and the same
                ' child array can end up shared by two projects.
                Me.subprojectsField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class IssueData
        
        ''' <summary>
        ''' Issue id as a string, though typed as integer on the wire. It stays Nothing until set,
        ''' for example on an IssueData built locally before it is sent.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Visibility of the issue as an ObjectRef id/name pair.
        ''' </summary>
        Private view_stateField As ObjectRef
        
        ''' <summary>
        ''' A Date value field, so it holds Date.MinValue until assigned and, unlike the ObjectRef
        ''' fields, can never be Nothing.
        ''' </summary>
        Private last_updatedField As Date
        
        ''' <summary>
        ''' project, priority, severity and status are ObjectRef pairs. category below is a plain
        ''' string, so a category is identified by its text, not by an id.
        ''' </summary>
        Private projectField As ObjectRef
        
        ''' <summary>
        ''' Category as free text; nothing here checks it against a project's categories.
        ''' </summary>
        Private categoryField As String
        
        ''' <summary>
        ''' Priority as an id/name pair; the name is carried only for display, and both parts are
        ''' set independently.
        ''' </summary>
        Private priorityField As ObjectRef
        
        Private severityField As ObjectRef
        
        Private statusField As ObjectRef
        
        ''' <summary>
        ''' The reporter is a full AccountData with id, name, real name and email, unlike
        ''' IssueHeaderData.reporter, which is only an id string.
        ''' </summary>
        Private reporterField As AccountData
        
        ''' <summary>
        ''' One-line summary text; this class imposes no limit on it.
        ''' </summary>
        Private summaryField As String
        
        ''' <summary>
        ''' version, build, platform, os and os_build are free strings. version has no integer data
        ''' type declared, unlike ProjectVersionData.id, so it carries text, not a numeric version
        ''' id.
        ''' </summary>
        Private versionField As String
        
        Private buildField As String
        
        Private platformField As String
        
        Private osField As String
        
        Private os_buildField As String
        
        ''' <summary>
        ''' Reproducibility as an ObjectRef pair, Nothing until assigned.
        ''' </summary>
        Private reproducibilityField As ObjectRef
        
        ''' <summary>
        ''' Holds Date.MinValue until set, like last_updated. Neither date is checked against the
        ''' other.
        ''' </summary>
        Private date_submittedField As Date
        
        ''' <summary>
        ''' Declared as an integer on the wire but held as a string, so totals must be parsed before
        ''' arithmetic. Joining "15" and "10" with + gives "1510", because both operands are
        ''' strings.
        ''' </summary>
        Private sponsorship_totalField As String
        
        ''' <summary>
        ''' Handler account, same shape as reporter and Nothing until assigned.
        ''' </summary>
        Private handlerField As AccountData
        
        ''' <summary>
        ''' projection, eta and resolution are ObjectRef id/name pairs like priority and severity.
        ''' </summary>
        Private projectionField As ObjectRef
        
        Private etaField As ObjectRef
        
        Private resolutionField As ObjectRef
        
        ''' <summary>
        ''' Kept as text like version, not as an ObjectRef or a numeric id.
        ''' </summary>
        Private fixed_in_versionField As String
        
        ''' <summary>
        ''' description, steps_to_reproduce and additional_information are three independent
        ''' free-text fields; Nothing until set.
        ''' </summary>
        Private descriptionField As String
        
        Private steps_to_reproduceField As String
        
        Private additional_informationField As String
        
        ''' <summary>
        ''' The four arrays hold child records: attachments, relationships, notes and custom field
        ''' values. Each is Nothing until assigned and is stored and returned by reference.
        ''' </summary>
        Private attachmentsField As AttachmentData()
        
        ''' <summary>
        ''' Each RelationshipData names only the other issue. This issue is implied by the array
        ''' that holds the record.
        ''' </summary>
        Private relationshipsField As RelationshipData()
        
        ''' <summary>
        ''' Notes as IssueNoteData entries, each with its own reporter, view state and dates.
        ''' </summary>
        Private notesField As IssueNoteData()
        
        ''' <summary>
        ''' Each entry pairs a custom field reference with its value as text; see
        ''' CustomFieldValueForIssueData.
        ''' </summary>
        Private custom_fieldsField As CustomFieldValueForIssueData()
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                ' Pass-through. The IssueData properties do no checks, so keeping fields
                ' consistent with each other is left to callers and the service.
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property view_state() As ObjectRef
            Get
                Return Me.view_stateField
            End Get
            Set
                ' Assigning shares the ObjectRef. If one instance is put on two issues, changing
                ' its id through either one changes what both serialize.
                Me.view_stateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property last_updated() As Date
            Get
                ' Always returns a Date. Date.MinValue means no value was assigned on this object.
                Return Me.last_updatedField
            End Get
            Set
                Me.last_updatedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property project() As ObjectRef
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property priority() As ObjectRef
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property severity() As ObjectRef
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property status() As ObjectRef
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property reporter() As AccountData
            Get
                Return Me.reporterField
            End Get
            Set
                ' Stores the AccountData reference; editing that account object later also changes
                ' this issue's reporter.
                Me.reporterField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property build() As String
            Get
                Return Me.buildField
            End Get
            Set
                Me.buildField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property platform() As String
            Get
                Return Me.platformField
            End Get
            Set
                Me.platformField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property os() As String
            Get
                Return Me.osField
            End Get
            Set
                Me.osField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property os_build() As String
            Get
                Return Me.os_buildField
            End Get
            Set
                Me.os_buildField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property reproducibility() As ObjectRef
            Get
                Return Me.reproducibilityField
            End Get
            Set
                Me.reproducibilityField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property date_submitted() As Date
            Get
                Return Me.date_submittedField
            End Get
            Set
                Me.date_submittedField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property sponsorship_total() As String
            Get
                Return Me.sponsorship_totalField
            End Get
            Set
                ' Accepts any string; this setter does not check that it is numeric.
                Me.sponsorship_totalField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property handler() As AccountData
            Get
                Return Me.handlerField
            End Get
            Set
                Me.handlerField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property projection() As ObjectRef
            Get
                Return Me.projectionField
            End Get
            Set
                Me.projectionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property eta() As ObjectRef
            Get
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property resolution() As ObjectRef
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property fixed_in_version() As String
            Get
                Return Me.fixed_in_versionField
            End Get
            Set
                Me.fixed_in_versionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property steps_to_reproduce() As String
            Get
                Return Me.steps_to_reproduceField
            End Get
            Set
                Me.steps_to_reproduceField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property additional_information() As String
            Get
                Return Me.additional_informationField
            End Get
            Set
                Me.additional_informationField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property attachments() As AttachmentData()
            Get
                ' Returns the live array, not a copy.
                Return Me.attachmentsField
            End Get
            Set
                ' Keeps the given array reference; Nothing removes all attachments from this
                ' object.
                Me.attachmentsField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property relationships() As RelationshipData()
            Get
                Return Me.relationshipsField
            End Get
            Set
                Me.relationshipsField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property notes() As IssueNoteData()
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property custom_fields() As CustomFieldValueForIssueData()
            Get
                ' Returns the stored array of field/value pairs as is.
                Return Me.custom_fieldsField
            End Get
            Set
                ' Replaces the whole array. Individual values are changed by editing its elements.
                Me.custom_fieldsField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class AccountData
        
        ''' <summary>
        ''' Account id held as a string but typed as integer on the wire.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Account name as free text. Comparisons and uniqueness are not handled in this class.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Display name; it may be Nothing independently of name.
        ''' </summary>
        Private real_nameField As String
        
        ''' <summary>
        ''' Plain string; this class does no format check on the address.
        ''' </summary>
        Private emailField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                ' Pass-through getter; returns Nothing if the id was never set.
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property real_name() As String
            Get
                Return Me.real_nameField
            End Get
            Set
                Me.real_nameField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class AttachmentData
        
        ''' <summary>
        ''' Attachment id, integer-typed on the wire and kept as a string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' File name as given. This class applies no path or character checks.
        ''' </summary>
        Private filenameField As String
        
        ''' <summary>
        ''' Size is integer-typed on the wire but a string here. Parse it, for example with
        ''' Long.Parse("2048"), before doing arithmetic or comparisons.
        ''' </summary>
        Private sizeField As String
        
        ''' <summary>
        ''' Content type text as given; not checked here.
        ''' </summary>
        Private content_typeField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until set.
        ''' </summary>
        Private date_submittedField As Date
        
        ''' <summary>
        ''' Typed anyURI on the wire but held as a plain string; this class does not check that it
        ''' is a well-formed URI.
        ''' </summary>
        Private download_urlField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property size() As String
            Get
                ' Returns the size text unchanged; callers parse it.
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property content_type() As String
            Get
                Return Me.content_typeField
            End Get
            Set
                Me.content_typeField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property date_submitted() As Date
            Get
                Return Me.date_submittedField
            End Get
            Set
                Me.date_submittedField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="anyURI")>  _
        Public Property download_url() As String
            Get
                Return Me.download_urlField
            End Get
            Set
                Me.download_urlField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class CustomFieldDefinitionData
        
        ''' <summary>
        ''' Both this class and CustomFieldValueForIssueData carry a field ObjectRef, which is the
        ''' shared key for pairing a value with its definition.
        ''' </summary>
        Private fieldField As ObjectRef
        
        ''' <summary>
        ''' Type code as an integer-typed string. No meaning for the codes is defined in this class.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' Possible values held as one string. Nothing here splits or validates it.
        ''' </summary>
        Private possible_valuesField As String
        
        ''' <summary>
        ''' Default as text, whatever the field type; not checked against possible_values.
        ''' </summary>
        Private default_valueField As String
        
        ''' <summary>
        ''' The pattern is kept as raw text and nothing here compiles it, so an invalid pattern only
        ''' fails when some caller tries to use it.
        ''' </summary>
        Private valid_regexpField As String
        
        ''' <summary>
        ''' access_level_r and access_level_rw are integer-typed strings. Parse them before
        ''' comparing levels numerically.
        ''' </summary>
        Private access_level_rField As String
        
        Private access_level_rwField As String
        
        ''' <summary>
        ''' Length bounds as integer-typed strings. For example "0" and "255" parse to 0 and 255,
        ''' while comparing the raw strings would put "255" before "3".
        ''' </summary>
        Private length_minField As String
        
        ''' <summary>
        ''' Nothing here enforces that length_min does not exceed length_max.
        ''' </summary>
        Private length_maxField As String
        
        ''' <summary>
        ''' advanced and the eight display_ and require_ flags are Boolean value fields. A new
        ''' definition reads all nine as False until they are assigned.
        ''' </summary>
        Private advancedField As Boolean
        
        ''' <summary>
        ''' display_ and require_ flags come in matching pairs for report, update, resolved and
        ''' closed. Nothing in this class keeps each pair consistent.
        ''' </summary>
        Private display_reportField As Boolean
        
        Private display_updateField As Boolean
        
        Private display_resolvedField As Boolean
        
        Private display_closedField As Boolean
        
        Private require_reportField As Boolean
        
        Private require_updateField As Boolean
        
        Private require_resolvedField As Boolean
        
        Private require_closedField As Boolean
        
        '<remarks/>
        Public Property field() As ObjectRef
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property type() As String
            Get
                ' Returns the type code as text; callers convert it.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property possible_values() As String
            Get
                Return Me.possible_valuesField
            End Get
            Set
                Me.possible_valuesField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property default_value() As String
            Get
                Return Me.default_valueField
            End Get
            Set
                Me.default_valueField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property valid_regexp() As String
            Get
                Return Me.valid_regexpField
            End Get
            Set
                Me.valid_regexpField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property access_level_r() As String
            Get
                Return Me.access_level_rField
            End Get
            Set
                Me.access_level_rField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property access_level_rw() As String
            Get
                Return Me.access_level_rwField
            End Get
            Set
                Me.access_level_rwField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property length_min() As String
            Get
                Return Me.length_minField
            End Get
            Set
                Me.length_minField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property length_max() As String
            Get
                Return Me.length_maxField
            End Get
            Set
                Me.length_maxField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property advanced() As Boolean
            Get
                Return Me.advancedField
            End Get
            Set
                Me.advancedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property display_report() As Boolean
            Get
                Return Me.display_reportField
            End Get
            Set
                Me.display_reportField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property display_update() As Boolean
            Get
                Return Me.display_updateField
            End Get
            Set
                Me.display_updateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property display_resolved() As Boolean
            Get
                Return Me.display_resolvedField
            End Get
            Set
                Me.display_resolvedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property display_closed() As Boolean
            Get
                Return Me.display_closedField
            End Get
            Set
                Me.display_closedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property require_report() As Boolean
            Get
                Return Me.require_reportField
            End Get
            Set
                Me.require_reportField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property require_update() As Boolean
            Get
                Return Me.require_updateField
            End Get
            Set
                Me.require_updateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property require_resolved() As Boolean
            Get
                Return Me.require_resolvedField
            End Get
            Set
                Me.require_resolvedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property require_closed() As Boolean
            Get
                Return Me.require_closedField
            End Get
            Set
                Me.require_closedField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class CustomFieldValueForIssueData
        
        ''' <summary>
        ''' Reference to the field by id and name. It may be Nothing until assigned.
        ''' </summary>
        Private fieldField As ObjectRef
        
        ''' <summary>
        ''' The value is always a string, whatever the field's type code, so numbers and dates must
        ''' be parsed by the caller.
        ''' </summary>
        Private valueField As String
        
        '<remarks/>
        Public Property field() As ObjectRef
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property value() As String
            Get
                ' Returns the stored text; Nothing until set.
                Return Me.valueField
            End Get
            Set
                ' The property is itself named value, but inside Set the name means the implicit
                ' parameter, so this stores the incoming string and does not call the property
                ' recursively.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class FilterData
        
        ''' <summary>
        ''' Filter id as an integer-typed string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Owner as a full AccountData, Nothing until assigned.
        ''' </summary>
        Private ownerField As AccountData
        
        ''' <summary>
        ''' Project as a bare integer-typed id string, unlike IssueData.project, which is an
        ''' ObjectRef.
        ''' </summary>
        Private project_idField As String
        
        ''' <summary>
        ''' A Boolean value field: a new FilterData reads as not public until this is set.
        ''' </summary>
        Private is_publicField As Boolean
        
        ''' <summary>
        ''' Filter name as free text.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' An opaque string. This class neither parses nor builds it.
        ''' </summary>
        Private filter_stringField As String
        
        ''' <summary>
        ''' A plain string with no anyURI data type, unlike download_url elsewhere, so it is
        ''' serialized as an ordinary string.
        ''' </summary>
        Private urlField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property owner() As AccountData
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property project_id() As String
            Get
                Return Me.project_idField
            End Get
            Set
                Me.project_idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property is_public() As Boolean
            Get
                Return Me.is_publicField
            End Get
            Set
                Me.is_publicField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property filter_string() As String
            Get
                Return Me.filter_stringField
            End Get
            Set
                Me.filter_stringField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class IssueHeaderData
        
        ''' <summary>
        ''' Compact form of an issue. Each reference that IssueData carries as an ObjectRef or
        ''' AccountData is here only an integer-typed id string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Id only, with no name. Showing a name means looking up an ObjectRef whose id matches
        ''' this string.
        ''' </summary>
        Private view_stateField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until set, as in IssueData.
        ''' </summary>
        Private last_updatedField As Date
        
        ''' <summary>
        ''' Project id only, where IssueData has an ObjectRef.
        ''' </summary>
        Private projectField As String
        
        ''' <summary>
        ''' Category stays free text, exactly as in IssueData.
        ''' </summary>
        Private categoryField As String
        
        ''' <summary>
        ''' priority, severity and status are id strings. The matching names are not carried here.
        ''' </summary>
        Private priorityField As String
        
        Private severityField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Reporter is an account id string, not an AccountData.
        ''' </summary>
        Private reporterField As String
        
        ''' <summary>
        ''' Summary text, the one descriptive field the header keeps.
        ''' </summary>
        Private summaryField As String
        
        ''' <summary>
        ''' handler and resolution are id strings as well.
        ''' </summary>
        Private handlerField As String
        
        Private resolutionField As String
        
        ''' <summary>
        ''' The header has no attachment or note arrays, only counts. A value such as "3" is
        ''' integer-typed text that must be parsed to use as a number.
        ''' </summary>
        Private attachments_countField As String
        
        ''' <summary>
        ''' Note count as text, parsed like attachments_count.
        ''' </summary>
        Private notes_countField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property view_state() As String
            Get
                ' Returns the id string; no lookup happens here.
                Return Me.view_stateField
            End Get
            Set
                Me.view_stateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property last_updated() As Date
            Get
                Return Me.last_updatedField
            End Get
            Set
                Me.last_updatedField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property severity() As String
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property reporter() As String
            Get
                Return Me.reporterField
            End Get
            Set
                Me.reporterField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property handler() As String
            Get
                Return Me.handlerField
            End Get
            Set
                Me.handlerField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property attachments_count() As String
            Get
                Return Me.attachments_countField
            End Get
            Set
                Me.attachments_countField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property notes_count() As String
            Get
                Return Me.notes_countField
            End Get
            Set
                Me.notes_countField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class IssueNoteData
        
        ''' <summary>
        ''' Note id as an integer-typed string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Note author as a full AccountData.
        ''' </summary>
        Private reporterField As AccountData
        
        ''' <summary>
        ''' Note body as free text; Nothing until set.
        ''' </summary>
        Private textField As String
        
        ''' <summary>
        ''' Visibility as an ObjectRef pair, the same shape as the issue's own view_state.
        ''' </summary>
        Private view_stateField As ObjectRef
        
        ''' <summary>
        ''' date_submitted and last_modified each hold Date.MinValue until assigned, and no order
        ''' between them is enforced here.
        ''' </summary>
        Private date_submittedField As Date
        
        Private last_modifiedField As Date
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property reporter() As AccountData
            Get
                Return Me.reporterField
            End Get
            Set
                Me.reporterField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property view_state() As ObjectRef
            Get
                Return Me.view_stateField
            End Get
            Set
                Me.view_stateField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property date_submitted() As Date
            Get
                Return Me.date_submittedField
            End Get
            Set
                Me.date_submittedField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property last_modified() As Date
            Get
                Return Me.last_modifiedField
            End Get
            Set
                Me.last_modifiedField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class ProjectAttachmentData
        
        ''' <summary>
        ''' Same shape as AttachmentData plus title and description. The two are separate types, so
        ''' converting between them means copying fields.
        ''' </summary>
        Private idField As String
        
        Private filenameField As String
        
        ''' <summary>
        ''' title and description are free text; Nothing until set.
        ''' </summary>
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Integer-typed on the wire, held as a string; parse it before doing arithmetic.
        ''' </summary>
        Private sizeField As String
        
        Private content_typeField As String
        
        ''' <summary>
        ''' Date.MinValue until assigned.
        ''' </summary>
        Private date_submittedField As Date
        
        ''' <summary>
        ''' Typed anyURI on the wire but stored as an unchecked string.
        ''' </summary>
        Private download_urlField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property size() As String
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property content_type() As String
            Get
                Return Me.content_typeField
            End Get
            Set
                Me.content_typeField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property date_submitted() As Date
            Get
                Return Me.date_submittedField
            End Get
            Set
                Me.date_submittedField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="anyURI")>  _
        Public Property download_url() As String
            Get
                Return Me.download_urlField
            End Get
            Set
                Me.download_urlField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class ProjectVersionData
        
        ''' <summary>
        ''' Version id as an integer-typed string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Version name as free text; this class does not check it for uniqueness.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Integer-typed string holding a project id, in the same form as ProjectData.id.
        ''' </summary>
        Private project_idField As String
        
        ''' <summary>
        ''' A Date value field, Date.MinValue until set, so an unordered version cannot be marked as
        ''' Nothing.
        ''' </summary>
        Private date_orderField As Date
        
        Private descriptionField As String
        
        ''' <summary>
        ''' False until set, so a new ProjectVersionData reads as not released.
        ''' </summary>
        Private releasedField As Boolean
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property project_id() As String
            Get
                Return Me.project_idField
            End Get
            Set
                Me.project_idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property date_order() As Date
            Get
                Return Me.date_orderField
            End Get
            Set
                Me.date_orderField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property released() As Boolean
            Get
                Return Me.releasedField
            End Get
            Set
                Me.releasedField = value
            End Set
        End Property
    End Class
    
    '<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://futureware.biz/mantisconnect")>  _
    Public Class RelationshipData
        
        ''' <summary>
        ''' Relationship id as an integer-typed string.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Kind of relationship as an ObjectRef id/name pair.
        ''' </summary>
        Private typeField As ObjectRef
        
        ''' <summary>
        ''' Id of the other issue, as an integer-typed string comparable to IssueData.id after
        ''' parsing. The source issue is not stored in this record.
        ''' </summary>
        Private target_idField As String
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '<remarks/>
        Public Property type() As ObjectRef
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property target_id() As String
            Get
                ' Returns the target id text unchanged.
                Return Me.target_idField
            End Get
            Set
                Me.target_idField = value
            End Set
        End Property
    End Class
End Namespace
