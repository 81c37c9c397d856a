''' <summary>
''' Login dialog that exposes the user name, password, remember choice and message label as
''' properties, so the caller can prefill and read them. On an OK close it trims both text fields
''' and keeps the dialog open while the user name is empty.
''' </summary>
Public Class frmSharpForgeLogin

    Public Property UserName() As String
        Get
            Return txtUserName.Text
        End Get
        Set(ByVal value As String)
            txtUserName.Text = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return txtPassword.Text
        End Get
        Set(ByVal value As String)
            txtPassword.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Showing the message makes the form 30 pixels taller (192 instead of 162) to make room for
    ''' the label.
    ''' </summary>
    Public Property ShowMessage() As Boolean
        Get
            Return lblMessage.Visible
        End Get
        Set(ByVal value As Boolean)
            lblMessage.Visible = value
            If value Then
                Me.Height = 192
            Else
                Me.Height = 162
            End If
        End Set
    End Property

    Public Property RememberUser() As Boolean
        Get
            Return chkRememberUser.Checked
        End Get
        Set(ByVal value As Boolean)
            chkRememberUser.Checked = value
        End Set
    End Property

    ''' <summary>
    ''' Applies translations on load, and any failure goes to the global error handler instead of
    ''' stopping the form.
    ''' </summary>
    Private Sub frmBugTrackerNetLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmBugTrackerNetLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Validation runs only for OK, so Cancel or closing the window always succeeds.
            If Me.DialogResult = DialogResult.OK Then
                txtUserName.Text = txtUserName.Text.Trim
                ' The password is trimmed as well, so leading or trailing spaces in it are dropped
                ' before the caller reads it.
                txtPassword.Text = txtPassword.Text.Trim

                'Check user name
                If txtUserName.Text = String.Empty Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtUserName.Focus()
                    ' Cancelling the close keeps the dialog open with focus on the empty user
                    ' name.
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
