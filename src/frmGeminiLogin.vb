Public Class frmGeminiLogin

    Public Property UserName() As String
        Get
            Return Me.txtUserName.Text
        End Get
        Set(ByVal value As String)
            Me.txtUserName.Text = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return Me.txtPassword.Text
        End Get
        Set(ByVal value As String)
            Me.txtPassword.Text = value
        End Set
    End Property

    Public Property ShowMessage() As Boolean
        Get
            Return Me.lblMessage.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.lblMessage.Visible = value
            If value Then
                ' Controls are bottom-anchored, so the extra 30 pixels push them below the red
                ' message at the top.
                Me.Height = 192
            Else
                Me.Height = 162
            End If
        End Set
    End Property

    Public Property RememberUser() As Boolean
        Get
            Return Me.chkRememberUser.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.chkRememberUser.Checked = value
        End Set
    End Property

    Private Sub frmGeminiLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Translate form
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmGeminiLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Validation runs only on OK. Cancel or the close box always closes.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                Me.txtUserName.Text = Me.txtUserName.Text.Trim
                ' Leading and trailing spaces are dropped from the password too. An empty password
                ' is accepted.
                Me.txtPassword.Text = Me.txtPassword.Text.Trim

                If Me.txtUserName.Text = String.Empty Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtUserName.Focus()
                    ' Keeps the dialog open until a user name is given.
                    e.Cancel = True
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
