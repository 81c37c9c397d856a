' Typed row and event-argument classes nested in the IncidentData DataSet give strongly typed
' access to incident-related tables. Each row class casts its owning DataTable once in its
' constructor, then reads and writes cells through that cached table's column objects, converting
' each boxed value with CType. IncidentRow follows named relations from an incident to resolution,
' priority, severity, status, type, release and user rows. Each of those classes reads back to the
' incident through a relation looked up by the same name, so the string literals on both sides
' must match exactly. Nullable columns pair an IsXNull test with a SetXNull writer that stores
' DBNull, and callers must test before reading because a typed getter cannot return DBNull. The
' RowChangeEvent classes pair a row with the DataRowAction that affected it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SpiraTestService
    
    Partial Public Class IncidentData
        Inherits DataSet
        
        Partial Public Class IncidentRow
            Inherits DataRow
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsList09Null() As Boolean
                ' Tests the List09 cell of the current row version for DBNull; call this before
                ' reading the column through a typed accessor, since casting DBNull to a value
                ' type fails.
                Return Me.IsNull(Me.tableIncident.List09Column)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList09Null()
                ' System.Convert.DBNull is the same object as DBNull.Value, so IsList09Null
                ' returns True afterwards. The write goes through the DataRow indexer, so
                ' column-change events fire and a column with AllowDBNull False throws
                ' NoNullAllowedException.
                Me(Me.tableIncident.List09Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsList10Null() As Boolean
                ' Same DBNull test as IsList09Null, applied to the List10 column.
                Return Me.IsNull(Me.tableIncident.List10Column)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList10Null()
                ' Stores DBNull in List10 through the indexer, under the same AllowDBNull and
                ' event rules as SetList09Null.
                Me(Me.tableIncident.List10Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetIncidentResolutionRows() As IncidentResolutionRow()
                ' ChildRelations is searched by name on every call, and the indexer returns
                ' Nothing when the incident table has no relation of that name. This check turns
                ' that case into an empty result instead of a NullReferenceException inside
                ' GetChildRows.
                If (Me.Table.ChildRelations("fkIncidentIncidentResolution") Is Nothing) Then
                    ' An upper bound of -1 declares a zero-element array: Length is 0 and a For
                    ' Each over it runs no iterations, so callers never need a Nothing check on
                    ' the result.
                    Return New IncidentResolutionRow(-1) {}
                Else
                    ' GetChildRows returns a DataRow() holding every row of the related table
                    ' whose key values match this incident through fkIncidentIncidentResolution.
                    ' The CType to IncidentResolutionRow() succeeds only when that table builds
                    ' its row arrays as the typed row type.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentIncidentResolution")),IncidentResolutionRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetIncidentPriorityRows() As IncidentPriorityRow()
                ' Same guard-then-fetch pattern, keyed on fkIncidentPriority;
                ' IncidentPriorityRow.IncidentRow reads the same relation from the other side, so
                ' both literals have to name it identically.
                If (Me.Table.ChildRelations("fkIncidentPriority") Is Nothing) Then
                    Return New IncidentPriorityRow(-1) {}
                Else
                    ' The returned array is fresh on each call, so adding or removing rows
                    ' afterwards does not change an array a caller already holds.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentPriority")),IncidentPriorityRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetIncidentSeverityRows() As IncidentSeverityRow()
                ' Severity lookup through fkIncidentSeverity; an absent relation gives an empty
                ' array, a present relation with no matching rows gives an empty array too, so the
                ' two cases cannot be told apart from the result.
                If (Me.Table.ChildRelations("fkIncidentSeverity") Is Nothing) Then
                    Return New IncidentSeverityRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentSeverity")),IncidentSeverityRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetIncidentStatusRows() As IncidentStatusRow()
                ' Status lookup through fkIncidentIncidentStatus, with the same empty-array guard.
                If (Me.Table.ChildRelations("fkIncidentIncidentStatus") Is Nothing) Then
                    Return New IncidentStatusRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentIncidentStatus")),IncidentStatusRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetIncidentTypeRows() As IncidentTypeRow()
                ' Type lookup through fkIncidentIncidentType, with the same empty-array guard.
                If (Me.Table.ChildRelations("fkIncidentIncidentType") Is Nothing) Then
                    Return New IncidentTypeRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentIncidentType")),IncidentTypeRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetReleaseRowsByfkIncidentDetectedRelease() As ReleaseRow()
                ' Three separate relations link incidents to release rows, so each lookup carries
                ' its relation name in the method name. One release row may be returned by more
                ' than one of the three methods when it matches under several relations.
                If (Me.Table.ChildRelations("fkIncidentDetectedRelease") Is Nothing) Then
                    Return New ReleaseRow(-1) {}
                Else
                    ' Only rows matched through fkIncidentDetectedRelease are returned; the
                    ' resolved and verified relations are not consulted here.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentDetectedRelease")),ReleaseRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetReleaseRowsByfkIncidentResolvedRelease() As ReleaseRow()
                ' Resolved-release lookup; independent of the detected and verified lookups even
                ' though all three return ReleaseRow arrays from the same table.
                If (Me.Table.ChildRelations("fkIncidentResolvedRelease") Is Nothing) Then
                    Return New ReleaseRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentResolvedRelease")),ReleaseRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetReleaseRowsByfkIncidentVerifiedRelease() As ReleaseRow()
                ' Verified-release lookup through fkIncidentVerifiedRelease with the same
                ' empty-array guard.
                If (Me.Table.ChildRelations("fkIncidentVerifiedRelease") Is Nothing) Then
                    Return New ReleaseRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentVerifiedRelease")),ReleaseRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetUserRowsByfkIncidentOpener() As UserRow()
                ' Opener and owner are distinct relations to the user table; a user row can match
                ' one incident as opener and another as owner, and each method sees only its own
                ' relation.
                If (Me.Table.ChildRelations("fkIncidentOpener") Is Nothing) Then
                    Return New UserRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentOpener")),UserRow())
                End If
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetUserRowsByfkIncidentOwner() As UserRow()
                ' Owner lookup through fkIncidentOwner; returns an empty array both when the
                ' relation is absent and when no user row matches.
                If (Me.Table.ChildRelations("fkIncidentOwner") Is Nothing) Then
                    Return New UserRow(-1) {}
                Else
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fkIncidentOwner")),UserRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentResolutionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table that owns this row, cached once by the constructor so each property
            ''' reaches its column objects without recasting Me.Table; a DataRow stays attached to
            ''' the table that created it, so the cached reference does not go stale.
            ''' </summary>
            Private tableIncidentResolution As IncidentResolutionDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The DataRowBuilder comes from the owning table when it creates rows, and the
                ' base constructor attaches the row to that table; Me.Table is only usable after
                ' this call, which is why the cast comes second.
                MyBase.New(rb)
                ' If the owning table were not an IncidentResolutionDataTable this cast would
                ' throw, so this row type can only be created through that table; Friend access on
                ' the constructor keeps creation inside the assembly.
                Me.tableIncidentResolution = CType(Me.Table,IncidentResolutionDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentResolutionId() As Integer
                Get
                    ' CType unboxes the stored Integer; this column has no IsNull helper, so the
                    ' getter relies on the cell always holding a value, and a DBNull cell makes
                    ' the cast throw.
                    Return CType(Me(Me.tableIncidentResolution.IncidentResolutionIdColumn),Integer)
                End Get
                Set
                    ' The Integer is boxed and handed to the DataRow indexer, which converts it to
                    ' the column's DataType and raises ColumnChanging and ColumnChanged before
                    ' storing it.
                    Me(Me.tableIncidentResolution.IncidentResolutionIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentId() As Integer
                Get
                    ' Holds the incident's key value for this resolution; changing it directly can
                    ' detach the row from the incident that IncidentRow returns, because
                    ' GetParentRow matches on key values.
                    Return CType(Me(Me.tableIncidentResolution.IncidentIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentResolution.IncidentIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property CreatorId() As Integer
                Get
                    ' Integer read with no null helper, so the cell is expected to be filled
                    ' whenever the row is read.
                    Return CType(Me(Me.tableIncidentResolution.CreatorIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentResolution.CreatorIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Resolution() As String
                Get
                    ' Resolution has no DBNull guard or IsNull helper, unlike CreatorName, so a
                    ' DBNull cell surfaces as the cast's own exception rather than a
                    ' StrongTypingException.
                    Return CType(Me(Me.tableIncidentResolution.ResolutionColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentResolution.ResolutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property CreationDate() As Date
                Get
                    ' The stored value is unboxed to Date as-is; no time-zone or format conversion
                    ' happens here.
                    Return CType(Me(Me.tableIncidentResolution.CreationDateColumn),Date)
                End Get
                Set
                    Me(Me.tableIncidentResolution.CreationDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property CreatorName() As String
                Get
                    ' CreatorName is the only column in this class whose getter guards against
                    ' DBNull. The cast fails with InvalidCastException on a DBNull cell, and the
                    ' catch rethrows it as a StrongTypingException that names the column and
                    ' table.
                    Try 
                        Return CType(Me(Me.tableIncidentResolution.CreatorNameColumn),String)
                    Catch e As InvalidCastException
                        ' The message text, in German, says the CreatorName value in
                        ' IncidentResolution is DBNull; the original InvalidCastException is kept
                        ' as the inner exception, and any other exception type passes through
                        ' untouched.
                        Throw New StrongTypingException("Der Wert für Spalte CreatorName in Tabelle IncidentResolution ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncidentResolution.CreatorNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRow() As IncidentRow
                Get
                    ' GetParentRow finds the incident whose key matches this row's values for
                    ' fkIncidentIncidentResolution and returns Nothing when none matches; CType
                    ' passes Nothing through, so callers must check for it.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentIncidentResolution")),IncidentRow)
                End Get
                Set
                    ' SetParentRow copies the given incident's key values into this row's columns
                    ' for that relation; passing Nothing clears the link instead of pointing it at
                    ' another row.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentIncidentResolution"))
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsCreatorNameNull() As Boolean
                ' Use this before reading CreatorName; True means the getter would raise
                ' StrongTypingException.
                Return Me.IsNull(Me.tableIncidentResolution.CreatorNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCreatorNameNull()
                ' After this, IsCreatorNameNull returns True; the write still obeys the column's
                ' AllowDBNull setting and raises column-change events.
                Me(Me.tableIncidentResolution.CreatorNameColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentPriorityRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for this priority row, set once in the constructor and used by
            ''' every column accessor below.
            ''' </summary>
            Private tableIncidentPriority As IncidentPriorityDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Base constructor attaches the row to the table that supplied the builder;
                ' Me.Table is valid only after it runs.
                MyBase.New(rb)
                ' The cast ties this row type to IncidentPriorityDataTable; a row built by another
                ' table type would fail here.
                Me.tableIncidentPriority = CType(Me.Table,IncidentPriorityDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PriorityId() As Integer
                Get
                    ' Unboxes the key column; there is no null helper, so the value is expected to
                    ' be set before it is read.
                    Return CType(Me(Me.tableIncidentPriority.PriorityIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentPriority.PriorityIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    ' Integer project key; reading a DBNull cell throws from the cast because no
                    ' IsNull guard exists for this column.
                    Return CType(Me(Me.tableIncidentPriority.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentPriority.ProjectIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableIncidentPriority.NameColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentPriority.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Color() As String
                Get
                    ' Color is kept as a plain String; the row neither validates nor parses it.
                    Return CType(Me(Me.tableIncidentPriority.ColorColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentPriority.ColorColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    ' ActiveYn is a String, not a Boolean, so any test of it is a string
                    ' comparison against whatever values the column holds.
                    Return CType(Me(Me.tableIncidentPriority.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentPriority.ActiveYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRow() As IncidentRow
                Get
                    ' Follows fkIncidentPriority to the parent side; Nothing comes back when no
                    ' incident row matches this row's key values.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentPriority")),IncidentRow)
                End Get
                Set
                    ' Copies the incident's key values into this row through SetParentRow; Nothing
                    ' clears them.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentPriority"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentSeverityRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for severity rows, assigned once by the constructor.
            ''' </summary>
            Private tableIncidentSeverity As IncidentSeverityDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Cast fixes this row type to IncidentSeverityDataTable; it can only be built by
                ' that table.
                Me.tableIncidentSeverity = CType(Me.Table,IncidentSeverityDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SeverityId() As Integer
                Get
                    ' Unboxes the severity key; with no null helper the cell must hold a value
                    ' when read.
                    Return CType(Me(Me.tableIncidentSeverity.SeverityIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentSeverity.SeverityIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableIncidentSeverity.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentSeverity.ProjectIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableIncidentSeverity.NameColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentSeverity.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Color() As String
                Get
                    ' Stored and returned as an unparsed String.
                    Return CType(Me(Me.tableIncidentSeverity.ColorColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentSeverity.ColorColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    ' Returned as text; callers compare it as a String.
                    Return CType(Me(Me.tableIncidentSeverity.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentSeverity.ActiveYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRow() As IncidentRow
                Get
                    ' Parent lookup through fkIncidentSeverity, the same relation name
                    ' IncidentRow.GetIncidentSeverityRows uses; Nothing when no incident matches.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentSeverity")),IncidentRow)
                End Get
                Set
                    ' SetParentRow rewrites this row's key columns for fkIncidentSeverity from the
                    ' given incident.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentSeverity"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentStatusRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for status rows, assigned once in the constructor.
            ''' </summary>
            Private tableIncidentStatus As IncidentStatusDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Cast to IncidentStatusDataTable; any other owning table type makes construction
                ' throw.
                Me.tableIncidentStatus = CType(Me.Table,IncidentStatusDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentStatusId() As Integer
                Get
                    ' Unboxes the status key; there is no IsNull guard, so a DBNull cell fails the
                    ' cast.
                    Return CType(Me(Me.tableIncidentStatus.IncidentStatusIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentStatus.IncidentStatusIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableIncidentStatus.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentStatus.ProjectIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableIncidentStatus.NameColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentStatus.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property OpenStatusYn() As String
                Get
                    ' OpenStatusYn is held as a String; the row does not interpret it as a flag.
                    Return CType(Me(Me.tableIncidentStatus.OpenStatusYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentStatus.OpenStatusYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DefaultYn() As String
                Get
                    ' DefaultYn is also a plain String; nothing here enforces uniqueness across
                    ' rows.
                    Return CType(Me(Me.tableIncidentStatus.DefaultYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentStatus.DefaultYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableIncidentStatus.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentStatus.ActiveYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRow() As IncidentRow
                Get
                    ' Reads the incident on the parent side of fkIncidentIncidentStatus, returning
                    ' Nothing when there is no key match.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentIncidentStatus")),IncidentRow)
                End Get
                Set
                    ' Points this status row at the given incident by copying that incident's key
                    ' values.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentIncidentStatus"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentTypeRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for type rows, set once in the constructor and shared by every
            ''' accessor.
            ''' </summary>
            Private tableIncidentType As IncidentTypeDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Cast to IncidentTypeDataTable; rows of this class can only come from that table.
                Me.tableIncidentType = CType(Me.Table,IncidentTypeDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentTypeId() As Integer
                Get
                    ' Unboxes the type key; no null helper exists, so the cell must be filled
                    ' before reading.
                    Return CType(Me(Me.tableIncidentType.IncidentTypeIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentType.IncidentTypeIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ProjectId() As Integer
                Get
                    Return CType(Me(Me.tableIncidentType.ProjectIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentType.ProjectIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableIncidentType.NameColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentType.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property WorkflowId() As Integer
                Get
                    ' WorkflowId is an Integer read without a DBNull guard, so an unset cell makes
                    ' the cast throw.
                    Return CType(Me(Me.tableIncidentType.WorkflowIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableIncidentType.WorkflowIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IssueYn() As String
                Get
                    ' IssueYn, RiskYn, DefaultYn and ActiveYn are all Strings; none is converted
                    ' to Boolean here.
                    Return CType(Me(Me.tableIncidentType.IssueYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentType.IssueYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property RiskYn() As String
                Get
                    Return CType(Me(Me.tableIncidentType.RiskYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentType.RiskYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DefaultYn() As String
                Get
                    Return CType(Me(Me.tableIncidentType.DefaultYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentType.DefaultYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableIncidentType.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableIncidentType.ActiveYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRow() As IncidentRow
                Get
                    ' Parent lookup through fkIncidentIncidentType; Nothing when no incident
                    ' matches this row's key values.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentIncidentType")),IncidentRow)
                End Get
                Set
                    ' SetParentRow copies key values from the given incident; Nothing clears the
                    ' link.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentIncidentType"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ReleaseRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for release rows, assigned once in the constructor.
            ''' </summary>
            Private tableRelease As ReleaseDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Cast to ReleaseDataTable; construction by any other table type throws here.
                Me.tableRelease = CType(Me.Table,ReleaseDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ReleaseId() As Integer
                Get
                    ' Unboxes the release key; with no null helper, a DBNull cell fails the cast.
                    Return CType(Me(Me.tableRelease.ReleaseIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableRelease.ReleaseIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Return CType(Me(Me.tableRelease.NameColumn),String)
                End Get
                Set
                    Me(Me.tableRelease.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property VersionNumber() As String
                Get
                    ' VersionNumber is a String, so ordering by it compares characters, not
                    ' numeric parts; for example "10" sorts before "9" because "1" precedes "9".
                    Return CType(Me(Me.tableRelease.VersionNumberColumn),String)
                End Get
                Set
                    Me(Me.tableRelease.VersionNumberColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRowByfkIncidentDetectedRelease() As IncidentRow
                Get
                    ' Each of the three incident properties follows a different relation, so a
                    ' release row may have a different incident under each; this one reads only
                    ' fkIncidentDetectedRelease.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentDetectedRelease")),IncidentRow)
                End Get
                Set
                    ' Setting this changes only the key columns of fkIncidentDetectedRelease; the
                    ' resolved and verified links stay as they were.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentDetectedRelease"))
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRowByfkIncidentResolvedRelease() As IncidentRow
                Get
                    ' Reads the incident through fkIncidentResolvedRelease only; Nothing when no
                    ' incident matches that relation's key values.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentResolvedRelease")),IncidentRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentResolvedRelease"))
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRowByfkIncidentVerifiedRelease() As IncidentRow
                Get
                    ' Reads the incident through fkIncidentVerifiedRelease only, independent of
                    ' the detected and resolved links.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentVerifiedRelease")),IncidentRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentVerifiedRelease"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class UserRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for user rows, set once by the constructor.
            ''' </summary>
            Private tableUser As UserDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Cast to UserDataTable; a row of this class cannot be created by another table
                ' type.
                Me.tableUser = CType(Me.Table,UserDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property UserId() As Integer
                Get
                    ' Unboxes the user key; no IsNull helper exists, so the cell must hold a value
                    ' when read.
                    Return CType(Me(Me.tableUser.UserIdColumn),Integer)
                End Get
                Set
                    Me(Me.tableUser.UserIdColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    ' Name is returned as stored; a DBNull cell fails the cast because there is no
                    ' guard.
                    Return CType(Me(Me.tableUser.NameColumn),String)
                End Get
                Set
                    Me(Me.tableUser.NameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ActiveYn() As String
                Get
                    Return CType(Me(Me.tableUser.ActiveYnColumn),String)
                End Get
                Set
                    Me(Me.tableUser.ActiveYnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRowByfkIncidentOpener() As IncidentRow
                Get
                    ' Opener and owner are separate relations, so the same user row may report
                    ' different incidents from this property and IncidentRowByfkIncidentOwner.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentOpener")),IncidentRow)
                End Get
                Set
                    ' Setting the opener link rewrites only the key columns of fkIncidentOpener.
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentOpener"))
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentRowByfkIncidentOwner() As IncidentRow
                Get
                    ' Reads the incident through fkIncidentOwner; Nothing when no incident
                    ' matches.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("fkIncidentOwner")),IncidentRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("fkIncidentOwner"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row the event refers to; the argument object holds the reference, not a copy of its
            ''' values, so later edits to the row show through it.
            ''' </summary>
            Private eventRow As IncidentRow
            
            ''' <summary>
            ''' The DataRowAction that happened to the row, such as Add, Change or Delete.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentRow, ByVal action As DataRowAction)
                MyBase.New
                ' Both fields are set only here and exposed read-only, so the pair cannot change
                ' after construction.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentRow
                Get
                    ' Returns the same row reference passed to the constructor, which may be
                    ' Nothing if Nothing was passed.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Lets a handler branch on the kind of change without inspecting the row's
                    ' RowState.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentResolutionRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference held by this argument object; read back through the Row property.
            ''' </summary>
            Private eventRow As IncidentResolutionRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentResolutionRow, ByVal action As DataRowAction)
                MyBase.New
                ' Fields are assigned once here and exposed read-only afterwards.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentResolutionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentPriorityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for priority-row change events, exposed read-only through Row.
            ''' </summary>
            Private eventRow As IncidentPriorityRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentPriorityRow, ByVal action As DataRowAction)
                MyBase.New
                ' Assigned once; there is no setter, so handlers all see the same row and action.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentPriorityRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentSeverityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for severity-row change events.
            ''' </summary>
            Private eventRow As IncidentSeverityRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentSeverityRow, ByVal action As DataRowAction)
                MyBase.New
                ' Set once in the constructor and never reassigned.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentSeverityRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentStatusRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for status-row change events.
            ''' </summary>
            Private eventRow As IncidentStatusRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentStatusRow, ByVal action As DataRowAction)
                MyBase.New
                ' Set once here; the read-only properties expose the pair unchanged.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentStatusRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class IncidentTypeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for type-row change events.
            ''' </summary>
            Private eventRow As IncidentTypeRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As IncidentTypeRow, ByVal action As DataRowAction)
                MyBase.New
                ' Assigned once; Row and Action only read it back.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As IncidentTypeRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ReleaseRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for release-row change events.
            ''' </summary>
            Private eventRow As ReleaseRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As ReleaseRow, ByVal action As DataRowAction)
                MyBase.New
                ' Set once here and exposed through read-only properties.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As ReleaseRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class UserRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row reference for user-row change events, paired with the action below.
            ''' </summary>
            Private eventRow As UserRow
            
            ''' <summary>
            ''' DataRowAction describing what happened to the user row.
            ''' </summary>
            Private eventAction As DataRowAction
        End Class
        
    End Class
    
End Namespace
