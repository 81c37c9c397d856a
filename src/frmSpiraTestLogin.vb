''' <summary>
''' Login dialog whose properties read and write its controls directly, so callers set defaults
''' before showing it and read the entries afterwards. Control text is translated on load. Closing
''' with OK trims both fields and is refused while the user name is empty.
''' </summary>
Public Class frmSpiraTestLogin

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
            ' Showing the message makes the form 192 pixels high; hiding it shrinks the form back
            ' to 162.
            If value = True Then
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

    Private Sub frmJiraLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Translate the form language
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmJiraLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Trimmed text is written back into the boxes, so UserName and Password return
                ' trimmed values after close; spaces at either end of a password are dropped.
                Me.txtUserName.Text = txtUserName.Text.Trim
                Me.txtPassword.Text = txtPassword.Text.Trim
                If txtUserName.Text = String.Empty Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtUserName.Focus()
                    ' Cancelling keeps the dialog open on the user name; an empty password is
                    ' accepted.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
End Class
