' Carries the event data for changes to user rows and declares one handler delegate per table, so
' code can subscribe to row-change events of the incident DataSet with a strongly typed row.
Namespace SpiraTestService
    
    Partial Public Class IncidentData
        Inherits DataSet
        
        Partial Public Class UserRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The attribute tells the debugger to treat this member as non-user code, so Just My
            ''' Code stepping skips it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As UserRow, ByVal action As DataRowAction)
                ' The row and action are stored as passed without checks, so a Nothing row is kept
                ' and later returned by Row.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As UserRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Reports which change happened, such as Add, Change or Delete, from the
                    ' DataRowAction given at construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Each handler receives the sender and its table's typed event object, so handlers read
        ''' the row without casting.
        ''' </summary>
        Public Delegate Sub IncidentPriorityRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentPriorityRowChangeEvent)
        
        Public Delegate Sub IncidentResolutionRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentResolutionRowChangeEvent)
        
        Public Delegate Sub IncidentRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentRowChangeEvent)
        
        Public Delegate Sub IncidentSeverityRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentSeverityRowChangeEvent)
        
        Public Delegate Sub IncidentStatusRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentStatusRowChangeEvent)
        
        Public Delegate Sub IncidentTypeRowChangeEventHandler(ByVal sender As System.Object, ByVal e As IncidentTypeRowChangeEvent)
        
        Public Delegate Sub ReleaseRowChangeEventHandler(ByVal sender As System.Object, ByVal e As ReleaseRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with the UserRowChangeEvent class above.
        ''' </summary>
        Public Delegate Sub UserRowChangeEventHandler(ByVal sender As System.Object, ByVal e As UserRowChangeEvent)
        
    End Class
    
End Namespace
