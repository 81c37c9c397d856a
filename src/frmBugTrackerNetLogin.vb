''' <summary>
''' Login dialog that exposes its user name, password and remember-user fields as properties and can
''' show or hide a message label. The UI is translated on load. Closing with OK is checked, so the
''' dialog only closes that way with a non-blank, trimmed user name.
''' </summary>
Public Class frmBugTrackerNetLogin

#Region "Properties"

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

    Public Property ShowMessage() As Boolean
        Get
            Return lblMessage.Visible
        End Get
        Set(ByVal value As Boolean)

            lblMessage.Visible = value

            If value Then
                ' The form grows by 30 pixels, 192 against 162, to make room for the message label
                ' while it is shown.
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

#End Region

#Region "Form Events"

    Private Sub frmBugTrackerNetLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmBugTrackerNetLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            If Me.DialogResult = DialogResult.OK Then

                ' Both fields are trimmed and written back, so UserName and Password return
                ' trimmed text after the dialog closes.
                txtUserName.Text = txtUserName.Text.Trim
                txtPassword.Text = txtPassword.Text.Trim

                If txtUserName.Text = String.Empty Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtUserName.Focus()
                    ' Cancelling the close keeps the dialog open with focus on the empty user
                    ' name. A blank password is accepted.
                    e.Cancel = True
                End If

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

#End Region

End Class
