' Gives code a typed view of one row of the Incident table. It has String properties for the
' open-status flag and for ten Text columns, Integer properties for ten List columns, and
' Is...Null / Set...Null pairs that test or clear single cells. Every getter and setter goes
' through the DataRow indexer with a DataColumn object taken from Me.tableIncident, so the row
' must belong to that table. Getters do not test for DBNull themselves; they turn the failed
' conversion into a StrongTypingException, so callers are expected to call the matching Is...Null
' first. Setters and Set...Null write straight into the row, which updates its versions and state
' like any indexed assignment.
Option Strict Off
Option Explicit On

Namespace SpiraTestService
    
    Partial Public Class IncidentData
        Inherits Global.System.Data.DataSet
        
        Partial Public Class IncidentRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor when only user code
            ''' is being debugged, so stepping into a read or write of the property goes straight
            ''' past it. The same attribute sits on every member in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IncidentStatusOpenStatusYn() As String
                Get
                    ' The Try only changes how a failure is reported. CType of a DBNull cell to
                    ' String raises InvalidCastException, and the Catch rethrows it as
                    ' StrongTypingException with the original kept as the inner exception.
                    ' Handlers can then catch the data-specific type and still inspect the cause.
                    Try 
                        ' Indexing by the DataColumn object rather than by name skips a
                        ' column-name lookup and ties the access to this row's table. A column
                        ' belonging to another table is rejected by the DataRow indexer. If the
                        ' cell holds "abc" the property returns "abc"; if it holds DBNull.Value,
                        ' CType throws and control moves to the Catch.
                        Return CType(Me(Me.tableIncident.IncidentStatusOpenStatusYnColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is joined from two literals and states, in German, that the
                        ' cell for this column in the Incident table is DBNull. The Catch does not
                        ' look at the value itself, so any InvalidCastException raised by the
                        ' conversion is reported with this text.
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IncidentStatusOpenStatusYn in Tabelle Incident ist DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer lets the DataRow record the change. For an
                    ' attached row that is unchanged, RowState becomes Modified, and the old value
                    ' stays reachable as the Original version until AcceptChanges or
                    ' RejectChanges. Column constraints are checked by the table on this write, or
                    ' at EndEdit when the row is being edited, not by the property.
                    Me(Me.tableIncident.IncidentStatusOpenStatusYnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text01 through Text10 repeat the IncidentStatusOpenStatusYn pattern and differ only
            ''' in the column object and in the column name inside the message. A change to the
            ''' conversion or the error handling has to be made in each of them to keep them
            ''' consistent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text01() As String
                Get
                    Try 
                        ' Worked case: when IsText01Null returns True, reading Text01 throws. Code
                        ' that wants an empty string instead can write If(row.IsText01Null(),
                        ' String.Empty, row.Text01), so the getter is only reached for non-null
                        ' cells.
                        Return CType(Me(Me.tableIncident.Text01Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text01 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' No Nothing check is made here, and what the row stores for a Nothing string
                    ' is left to the DataRow and its column. SetText01Null is the explicit way to
                    ' clear this cell.
                    Me(Me.tableIncident.Text01Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each Text property reads and writes only its own column, so they can be assigned in
            ''' any order without affecting one another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text02() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text02Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The column name in the message is a literal. Renaming the column in the
                        ' table does not update this text.
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text02 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text02Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text03() As String
                Get
                    Try 
                        ' Reads are not cached: each call indexes the row again, so a value
                        ' written through the indexer or through another accessor is seen on the
                        ' next read.
                        Return CType(Me(Me.tableIncident.Text03Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text03 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text03Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text04() As String
                Get
                    Try 
                        ' Only this getter's own column is converted, so a DBNull in Text03 or any
                        ' other cell has no effect on reading Text04.
                        Return CType(Me(Me.tableIncident.Text04Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text04 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside a BeginEdit/EndEdit block this assignment goes to the row's Proposed
                    ' version and becomes Current only at EndEdit. Outside such a block it takes
                    ' effect at once.
                    Me(Me.tableIncident.Text04Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text05() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text05Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text05 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' Each assignment raises the table's ColumnChanging and ColumnChanged events
                    ' for Text05Column, so handlers on those events see every write made through
                    ' this property.
                    Me(Me.tableIncident.Text05Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text06() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text06Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text06 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text06Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text07() As String
                Get
                    Try 
                        ' On a row whose RowState is Deleted, the indexer itself throws
                        ' DeletedRowInaccessibleException before CType runs. That exception is not
                        ' caught here, so it reaches the caller unchanged.
                        Return CType(Me(Me.tableIncident.Text07Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text07 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text07Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text08() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text08Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is wrapped. Any other exception raised by the
                        ' indexer, such as the Deleted-row case, passes through without a
                        ' StrongTypingException around it.
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text08 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text08Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text09() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text09Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text09 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text09Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other Text accessors, Text10 has no default for DBNull, so every caller
            ''' that may meet an empty cell needs IsText10Null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Text10() As String
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.Text10Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text10 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.Text10Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' List01 to List10 return Integer, a value type, so there is no Nothing to fall back
            ''' on. A DBNull cell must either be tested with the matching Is...Null or surface as
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List01() As Integer
                Get
                    Try 
                        ' With the cell holding 12, CType unboxes it and List01 returns 12. With
                        ' DBNull.Value, the conversion throws InvalidCastException and the Catch
                        ' wraps it. A typical safe read is If(row.IsList01Null(), 0, row.List01).
                        Return CType(Me(Me.tableIncident.List01Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List01 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' value arrives as Integer and is boxed into the Object cell. No Integer means
                    ' empty, so clearing the cell takes SetList01Null rather than assigning 0.
                    Me(Me.tableIncident.List01Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List02() As Integer
                Get
                    Try 
                        ' A stored 0 is an ordinary value: the getter returns 0 and IsList02Null
                        ' returns False. 0 and DBNull can be told apart only through the Is...Null
                        ' check.
                        Return CType(Me(Me.tableIncident.List02Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List02 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List02Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List03() As Integer
                Get
                    Try 
                        ' As with the Text getters, the exception text names List03 literally, and
                        ' the inner exception keeps the conversion error for diagnosis.
                        Return CType(Me(Me.tableIncident.List03Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List03 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List03Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List04() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.List04Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List04 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List04Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List05() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.List05Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List05 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning List05 after SetList05Null puts a value back. For example,
                    ' SetList05Null followed by List05 = 3 leaves IsList05Null False and List05
                    ' returning 3.
                    Me(Me.tableIncident.List05Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List06() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.List06Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List06 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List06Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List07() As Integer
                Get
                    Try 
                        ' This read uses the row's default version. During an edit that is the
                        ' Proposed value, so a value just assigned to List07 after BeginEdit is
                        ' read back before EndEdit.
                        Return CType(Me(Me.tableIncident.List07Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List07 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List07Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List08() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.List08Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List08 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes to List08Column only. Other List cells keep their values,
                    ' including any DBNull they hold.
                    Me(Me.tableIncident.List08Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List09() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableIncident.List09Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List09 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    ' No range check is made here: any Integer, negative values and
                    ' Integer.MinValue included, is passed to the row as it is.
                    Me(Me.tableIncident.List09Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property List10() As Integer
                Get
                    Try 
                        ' List10 follows the same rules as List01: read it only after checking for
                        ' DBNull, or handle StrongTypingException.
                        Return CType(Me(Me.tableIncident.List10Column),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List10 in Tabelle Incident ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableIncident.List10Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each Is...Null function returns DataRow.IsNull for its column, which is True exactly
            ''' when the cell holds DBNull. It does not throw for a DBNull cell, so it is the guard
            ''' to call before a typed read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPriorityIdNull() As Boolean
                ' IsNull with a DataColumn looks at the row's default version. During an edit it
                ' therefore reports on the Proposed value, for example True right after
                ' SetPriorityIdNull even before EndEdit.
                Return Me.IsNull(Me.tableIncident.PriorityIdColumn)
            End Function
            
            ''' <summary>
            ''' Set...Null methods store DBNull explicitly. No Integer or ordinary String value
            ''' means empty, so clearing a cell goes through these methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPriorityIdNull()
                ' Convert.DBNull is the same value as DBNull.Value. Writing it goes through the
                ' indexer, so row state, column events and the column's AllowDBNull rule apply as
                ' for any other write, and a column that disallows null rejects it with
                ' NoNullAllowedException.
                Me(Me.tableIncident.PriorityIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSeverityIdNull() As Boolean
                ' Testing one id cell says nothing about the others. PriorityId, SeverityId and
                ' OwnerId are each checked on their own.
                Return Me.IsNull(Me.tableIncident.SeverityIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSeverityIdNull()
                Me(Me.tableIncident.SeverityIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOwnerIdNull() As Boolean
                Return Me.IsNull(Me.tableIncident.OwnerIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOwnerIdNull()
                Me(Me.tableIncident.OwnerIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsTestRunStepIdNull() As Boolean
                ' The TestRunStepId pair touches only its own cell; it checks no other column and
                ' no other row.
                Return Me.IsNull(Me.tableIncident.TestRunStepIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetTestRunStepIdNull()
                Me(Me.tableIncident.TestRunStepIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The detected, resolved and verified release ids are separate cells. Clearing
            ''' DetectedReleaseId leaves DetectedReleaseVersionNumber unchanged, and each has its
            ''' own pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDetectedReleaseIdNull() As Boolean
                Return Me.IsNull(Me.tableIncident.DetectedReleaseIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDetectedReleaseIdNull()
                Me(Me.tableIncident.DetectedReleaseIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsResolvedReleaseIdNull() As Boolean
                Return Me.IsNull(Me.tableIncident.ResolvedReleaseIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetResolvedReleaseIdNull()
                Me(Me.tableIncident.ResolvedReleaseIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsVerifiedReleaseIdNull() As Boolean
                Return Me.IsNull(Me.tableIncident.VerifiedReleaseIdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVerifiedReleaseIdNull()
                Me(Me.tableIncident.VerifiedReleaseIdColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' StartDate and ClosedDate are tested and cleared independently. Nothing here compares
            ''' the two or clears ClosedDate when StartDate is cleared, so any rule between them is
            ''' not kept by these methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsStartDateNull() As Boolean
                Return Me.IsNull(Me.tableIncident.StartDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetStartDateNull()
                Me(Me.tableIncident.StartDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsClosedDateNull() As Boolean
                Return Me.IsNull(Me.tableIncident.ClosedDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetClosedDateNull()
                Me(Me.tableIncident.ClosedDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull stored by SetEstimatedEffortNull is distinct from an effort of 0. After it,
            ''' IsEstimatedEffortNull returns True, while a stored 0 would give False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsEstimatedEffortNull() As Boolean
                Return Me.IsNull(Me.tableIncident.EstimatedEffortColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetEstimatedEffortNull()
                Me(Me.tableIncident.EstimatedEffortColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsActualEffortNull() As Boolean
                Return Me.IsNull(Me.tableIncident.ActualEffortColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetActualEffortNull()
                Me(Me.tableIncident.ActualEffortColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Clearing PriorityId does not touch PriorityName, and clearing the name does not
            ''' touch the id, so the two cells can disagree until both are updated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPriorityNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.PriorityNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPriorityNameNull()
                Me(Me.tableIncident.PriorityNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSeverityNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.SeverityNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSeverityNameNull()
                Me(Me.tableIncident.SeverityNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIncidentStatusNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.IncidentStatusNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIncidentStatusNameNull()
                Me(Me.tableIncident.IncidentStatusNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIncidentTypeNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.IncidentTypeNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIncidentTypeNameNull()
                Me(Me.tableIncident.IncidentTypeNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOpenerNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.OpenerNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOpenerNameNull()
                Me(Me.tableIncident.OpenerNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOwnerNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.OwnerNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOwnerNameNull()
                Me(Me.tableIncident.OwnerNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsProjectNameNull() As Boolean
                Return Me.IsNull(Me.tableIncident.ProjectNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetProjectNameNull()
                Me(Me.tableIncident.ProjectNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Version-number cells are cleared separately from the release id cells;
            ''' SetDetectedReleaseIdNull leaves this one as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDetectedReleaseVersionNumberNull() As Boolean
                Return Me.IsNull(Me.tableIncident.DetectedReleaseVersionNumberColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDetectedReleaseVersionNumberNull()
                Me(Me.tableIncident.DetectedReleaseVersionNumberColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsResolvedReleaseVersionNumberNull() As Boolean
                Return Me.IsNull(Me.tableIncident.ResolvedReleaseVersionNumberColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetResolvedReleaseVersionNumberNull()
                Me(Me.tableIncident.ResolvedReleaseVersionNumberColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsVerifiedReleaseVersionNumberNull() As Boolean
                Return Me.IsNull(Me.tableIncident.VerifiedReleaseVersionNumberColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVerifiedReleaseVersionNumberNull()
                Me(Me.tableIncident.VerifiedReleaseVersionNumberColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The color cells follow the same rule: a color is cleared or tested on its own,
            ''' independent of the name and id for the same priority or severity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPriorityColorNull() As Boolean
                Return Me.IsNull(Me.tableIncident.PriorityColorColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPriorityColorNull()
                Me(Me.tableIncident.PriorityColorColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSeverityColorNull() As Boolean
                Return Me.IsNull(Me.tableIncident.SeverityColorColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSeverityColorNull()
                Me(Me.tableIncident.SeverityColorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This pair covers the same column as the IncidentStatusOpenStatusYn property. Call
            ''' IsIncidentStatusOpenStatusYnNull before reading that property, because its getter
            ''' throws for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIncidentStatusOpenStatusYnNull() As Boolean
                Return Me.IsNull(Me.tableIncident.IncidentStatusOpenStatusYnColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIncidentStatusOpenStatusYnNull()
                ' After this call, reading IncidentStatusOpenStatusYn throws StrongTypingException
                ' until a new string is assigned through the property.
                Me(Me.tableIncident.IncidentStatusOpenStatusYnColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Text and List pairs match the properties by number. For example, IsText03Null
            ''' guards Text03, and SetText03Null puts DBNull back after Text03 has been assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText01Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text01Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText01Null()
                Me(Me.tableIncident.Text01Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText02Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text02Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText02Null()
                Me(Me.tableIncident.Text02Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText03Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text03Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText03Null()
                Me(Me.tableIncident.Text03Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText04Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text04Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText04Null()
                Me(Me.tableIncident.Text04Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText05Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text05Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText05Null()
                Me(Me.tableIncident.Text05Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Clearing Text06 does not change the other Text cells; each pair affects one column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText06Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text06Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText06Null()
                Me(Me.tableIncident.Text06Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText07Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text07Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText07Null()
                Me(Me.tableIncident.Text07Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText08Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text08Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText08Null()
                Me(Me.tableIncident.Text08Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText09Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text09Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText09Null()
                Me(Me.tableIncident.Text09Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsText10Null() As Boolean
                Return Me.IsNull(Me.tableIncident.Text10Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetText10Null()
                Me(Me.tableIncident.Text10Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The List pairs matter most for the Integer properties. Summing List01 over rows
            ''' holding 4, DBNull and 6 gives 10 when the DBNull row is defaulted to 0 after
            ''' IsList01Null. Without the check, the second row throws StrongTypingException and
            ''' ends the loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList01Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List01Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList01Null()
                Me(Me.tableIncident.List01Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList02Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List02Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList02Null()
                ' As with the other Set...Null methods, this write is recorded in the row, so an
                ' unchanged attached row becomes Modified.
                Me(Me.tableIncident.List02Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList03Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List03Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList03Null()
                Me(Me.tableIncident.List03Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList04Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List04Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList04Null()
                Me(Me.tableIncident.List04Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList05Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List05Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList05Null()
                Me(Me.tableIncident.List05Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList06Null() As Boolean
                ' IsList06Null is False for any stored Integer, 0 and negative values included,
                ' and True only for DBNull.
                Return Me.IsNull(Me.tableIncident.List06Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList06Null()
                Me(Me.tableIncident.List06Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList07Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List07Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList07Null()
                Me(Me.tableIncident.List07Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsList08Null() As Boolean
                Return Me.IsNull(Me.tableIncident.List08Column)
            End Function
            
            ''' <summary>
            ''' After SetList08Null, a read of List08 throws StrongTypingException. IsList08Null
            ''' then returns True until List08 is assigned again, for example List08 = 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetList08Null()
                Me(Me.tableIncident.List08Column) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
