''' <summary>
''' Login dialog that exposes its user name, password and remember-user fields as properties. When
''' it closes with OK, both fields are trimmed, and an empty user name keeps the dialog open.
''' </summary>
Public Class frmElementoolLogin

#Region "Properties"
    Public Property UserName() As String
        Get
            Return txtusername.Text
        End Get
        Set(ByVal value As String)
            txtusername.Text = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return txtpassword.Text
        End Get
        Set(ByVal value As String)
            txtpassword.Text = value
        End Set
    End Property

    Public Property ShowMessage() As Boolean
        Get
            Return lblMessage.Visible
        End Get
        Set(ByVal value As Boolean)
            lblMessage.Visible = value
            ' Showing the message label makes the form 30 pixels taller, from 162 to 192, and
            ' hiding it shrinks it back.
            If value Then Height = 192 Else Height = 162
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

#Region "Events"
    Private Sub frmMantisLoginLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub frmMantisLoginLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Only an OK close is validated; closing any other way skips the checks.
            If DialogResult = Windows.Forms.DialogResult.OK Then

                txtUserName.Text = txtUserName.Text.Trim
                ' Trimmed text is written back, so UserName and Password return it after the
                ' dialog closes.
                txtPassword.Text = txtPassword.Text.Trim

                If txtUserName.Text = String.Empty Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtUserName.Focus()
                    ' Cancelling the close keeps the dialog open, with focus on the empty user
                    ' name box.
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub
#End Region

End Class
