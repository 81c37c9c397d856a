''' <summary>
''' Edit dialog for a BugTracker.NET server: name and URL, proxy and stored login.
''' The factory reads the properties after an OK close. The DoneDone, Gemini, JIRA, MantisBT,
''' SpiraTest, Elementool, SharpForge and FogBugz edit dialogs inherit this form.
''' </summary>
Public Class frmBugTrackerNetServerEdit

    ' Late bound: every tracker's server class has the same properties.
    Private mobjServer As Object
    Private mobjServerFactory As clsServerFactory

    ' Elementool keeps an account name where the others keep the URL.
    Protected mstrAddressProperty As String = "URL"
    Protected mintAddressMessage As Integer = 191

    Sub New(ByVal objServer As clsServer, ByVal objServerFactory As clsServerFactory)

        mobjServer = objServer
        mobjServerFactory = objServerFactory

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public ReadOnly Property ServerName() As String
        Get
            Return Me.txtServerName.Text
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return Me.txtURL.Text
        End Get
    End Property

    Public ReadOnly Property UseProxy() As Boolean
        Get
            Return Me.chkUseProxy.Checked
        End Get
    End Property

    Public ReadOnly Property ProxyAddress() As String
        Get
            Return Me.txtProxyAddress.Text
        End Get
    End Property

    Public ReadOnly Property ProxyPort() As Integer
        Get
            Return CInt(Me.numProxyPort.Value)
        End Get
    End Property

    Public ReadOnly Property UseLoginUser() As Boolean
        Get
            Return Me.chkUseLoginUser.Checked
        End Get
    End Property

    Public ReadOnly Property UserName() As String
        Get
            Return Me.txtUserName.Text
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return Me.txtPassword.Text
        End Get
    End Property

    Private Sub frmBugTrackerNetServerEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Nothing means a new server, whose name is prefilled with the factory's type name.
            If IsNothing(mobjServer) = False Then

                'Fill in the form with server details
                Me.txtServerName.Text = mobjServer.ServerName
                Me.txtURL.Text = CallByName(mobjServer, mstrAddressProperty, CallType.Get)
                ' SharpForge and FogBugz remove the boxes their servers have no settings for.
                If Me.Controls.Contains(Me.grpProxy) Then
                    Me.chkUseProxy.Checked = mobjServer.UseProxy
                    Me.txtProxyAddress.Text = mobjServer.ProxyAddress
                    Me.numProxyPort.Value = mobjServer.ProxyPort
                End If
                If Me.Controls.Contains(Me.grpLogin) Then
                    Me.chkUseLoginUser.Checked = mobjServer.UseLoginUser
                    Me.txtUserName.Text = mobjServer.UserName
                    Me.txtPassword.Text = mobjServer.Password
                End If

            Else
                Me.txtServerName.Text = mobjServerFactory.ServerTypeName

            End If

            InitEnabled()

            'Translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmBugTrackerNetServerEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Validation runs only when the dialog closes with OK, so Cancel or the close box
            ' always closes without checks.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                'Trim
                Me.txtServerName.Text = Me.txtServerName.Text.Trim
                Me.txtURL.Text = Me.txtURL.Text.Trim
                Me.txtProxyAddress.Text = Me.txtProxyAddress.Text.Trim
                Me.txtUserName.Text = Me.txtUserName.Text.Trim

                ' Fields are checked in screen order; the first failure shows its message, focuses
                ' that box and cancels the close so the dialog stays open.
                If Me.txtServerName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(190), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtServerName.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If Me.txtURL.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(mintAddressMessage), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtURL.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If Me.chkUseProxy.Checked AndAlso Me.txtProxyAddress.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(79), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtProxyAddress.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                ' Only the user name is required; an empty password is accepted, as in the login
                ' dialog.
                If Me.chkUseLoginUser.Checked AndAlso Me.txtUserName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(157), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtUserName.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub chkUse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseProxy.CheckedChanged, chkUseLoginUser.CheckedChanged
        Try
            InitEnabled()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Address and port follow the use-proxy box; user name and password follow the login box.
    ''' </summary>
    Private Sub InitEnabled()
        Me.txtProxyAddress.Enabled = Me.chkUseProxy.Checked
        Me.numProxyPort.Enabled = Me.chkUseProxy.Checked
        Me.txtUserName.Enabled = Me.chkUseLoginUser.Checked
        Me.txtPassword.Enabled = Me.chkUseLoginUser.Checked
    End Sub

End Class
