Namespace SpiraTestService
Partial Public Class TestRunData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestRunRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RunnerMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.RunnerMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RunnerMessage in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.RunnerMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RunnerStackTrace() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.RunnerStackTraceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RunnerStackTrace in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.RunnerStackTraceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AttachmentsYn() As String
            Get
                Return CType(Me(Me.tableTestRun.AttachmentsYnColumn),String)
            End Get
            Set
                Me(Me.tableTestRun.AttachmentsYnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestRunTypeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.TestRunTypeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestRunTypeName in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.TestRunTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.TesterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TesterName in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.TesterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecutionStatusName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.ExecutionStatusNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ExecutionStatusName in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.ExecutionStatusNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.ReleaseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ReleaseName in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.ReleaseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReleaseVersionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.ReleaseVersionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ReleaseVersionNumber in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.ReleaseVersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestSetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.TestSetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TestSetName in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.TestSetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text01 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text02 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text03 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text04 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text05 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text06 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text07 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text08 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text09 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.Text10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text10 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.Text10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List01 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List02 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List03 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List04 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List05 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List06 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List07 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List08 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List09 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property List10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTestRun.List10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte List10 in Tabelle TestRun ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTestRun.List10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTestRun.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.ReleaseIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseIdNull()
            Me(Me.tableTestRun.ReleaseIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestSetIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.TestSetIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestSetIdNull()
            Me(Me.tableTestRun.TestSetIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestRunsPendingIdNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.TestRunsPendingIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestRunsPendingIdNull()
            Me(Me.tableTestRun.TestRunsPendingIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstimatedDurationNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.EstimatedDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstimatedDurationNull()
            Me(Me.tableTestRun.EstimatedDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualDurationNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.ActualDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualDurationNull()
            Me(Me.tableTestRun.ActualDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableTestRun.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunnerNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.RunnerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunnerNameNull()
            Me(Me.tableTestRun.RunnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunnerTestNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.RunnerTestNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunnerTestNameNull()
            Me(Me.tableTestRun.RunnerTestNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunnerAssertCountNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.RunnerAssertCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunnerAssertCountNull()
            Me(Me.tableTestRun.RunnerAssertCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunnerMessageNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.RunnerMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunnerMessageNull()
            Me(Me.tableTestRun.RunnerMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunnerStackTraceNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.RunnerStackTraceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunnerStackTraceNull()
            Me(Me.tableTestRun.RunnerStackTraceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestRunTypeNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.TestRunTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestRunTypeNameNull()
            Me(Me.tableTestRun.TestRunTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.TesterNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNameNull()
            Me(Me.tableTestRun.TesterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExecutionStatusNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.ExecutionStatusNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExecutionStatusNameNull()
            Me(Me.tableTestRun.ExecutionStatusNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.ReleaseNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseNameNull()
            Me(Me.tableTestRun.ReleaseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaseVersionNumberNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.ReleaseVersionNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaseVersionNumberNull()
            Me(Me.tableTestRun.ReleaseVersionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestSetNameNull() As Boolean
            Return Me.IsNull(Me.tableTestRun.TestSetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestSetNameNull()
            Me(Me.tableTestRun.TestSetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText01Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText01Null()
            Me(Me.tableTestRun.Text01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText02Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText02Null()
            Me(Me.tableTestRun.Text02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText03Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText03Null()
            Me(Me.tableTestRun.Text03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText04Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText04Null()
            Me(Me.tableTestRun.Text04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText05Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText05Null()
            Me(Me.tableTestRun.Text05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText06Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText06Null()
            Me(Me.tableTestRun.Text06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText07Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText07Null()
            Me(Me.tableTestRun.Text07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText08Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText08Null()
            Me(Me.tableTestRun.Text08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText09Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText09Null()
            Me(Me.tableTestRun.Text09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText10Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.Text10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText10Null()
            Me(Me.tableTestRun.Text10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList01Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetList01Null()
            Me(Me.tableTestRun.List01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsList02Null() As Boolean
            Return Me.IsNull(Me.tableTestRun.List02Column)
        End Function
        
    End Class
    
End Class
End Namespace
