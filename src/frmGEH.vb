''' <summary>
''' Modal error dialog built around one exception, with collapsible details, a submit action that
''' hands the exception on, and a button that ends the application.
''' </summary>
Public Class frmGEH

    Private mobjException As Exception

    Public Sub New(ByVal objException As Exception)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        Me.mobjException = objException
        ' Filled in the same layout that clsGEH writes to the log.
        txtBugDetails.Text = mobjException.GetType().ToString() & vbCrLf & mobjException.Message & vbCrLf & vbCrLf & mobjException.StackTrace

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' End stops the whole process at once, without the normal form closing events.
    ''' </summary>
    Private Sub cmdShutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShutdown.Click

        End


    End Sub

    Private Sub cmdShowDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowDetails.Click

        If txtBugDetails.Visible Then
            ' The visibility is read before it is flipped, so this branch collapses the form while
            ' the details are still showing.
            Me.Height = 173
            cmdShowDetails.Text = clsNLS.NLS.GetTranslation(46) '"Show details"
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Else
            Me.Height = 350
            cmdShowDetails.Text = clsNLS.NLS.GetTranslation(47) '"Hide details"
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        End If

        ' Flipped last, so the check above sees the state before the click.
        txtBugDetails.Visible = Not txtBugDetails.Visible

    End Sub

    Private Sub cmdSubmitBug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmitBug.Click

        basGlobal.SubmitBugOnline(mobjException)
        Me.Close()

    End Sub

End Class
