''' <summary>
''' First-run prompt from frmStart when no server is set up. Yes opens the Settings on the server
''' tab. Clearing the box stops the prompt at later starts.
''' </summary>
Public Class frmServerListEmpty

    ''' <summary>
    ''' The box carries the Settings option's own wording, so it starts ticked and clearing it
    ''' means the prompt is not wanted again.
    ''' </summary>
    Public ReadOnly Property DontShowAgain() As Boolean
        Get
            Return Not chkShowMessage.Checked
        End Get
    End Property

    Private Sub frmServerListEmpty_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
