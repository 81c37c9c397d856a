''' <summary>
''' Dialog for entering or editing a server's name, URL and security token, which it exposes through
''' read-only properties. On load, the fields are filled from the given server; when there is none,
''' only the name is prefilled from the factory's type name. When the dialog closes with OK, the
''' closing handler trims and validates the inputs and cancels the close on the first problem. After
''' an OK close, the properties therefore hold a non-empty name and URL and a token that parses.
''' </summary>
Public Class frmOnTimeServerEdit

    Private mobjServer As clsOnTimeServer
    Private mobjServerFactory As clsOnTimeServerFactory

    ''' <summary>
    ''' objServer may be Nothing for a new entry, but objServerFactory must then be set, because
    ''' Load reads it.
    ''' </summary>
    Sub New(ByVal objServer As clsOnTimeServer, ByVal objServerFactory As clsOnTimeServerFactory)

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

    Public ReadOnly Property SecurityToken() As Guid
        Get
            ' Parses on every read and throws on invalid text.
            Dim bytSecurityToken As New System.Guid(Me.txtSecurityToken.Text)

            Return bytSecurityToken
        End Get
    End Property

    Private Sub frmOnTimeServerEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If IsNothing(mobjServer) = False Then

                'Fill in the form with server details
                Me.txtServerName.Text = mobjServer.ServerName
                Me.txtURL.Text = mobjServer.URL
                Me.txtSecurityToken.Text = mobjServer.SecurityToken.ToString

            Else
                Me.txtServerName.Text = mobjServerFactory.ServerTypeName

            End If

            'Translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmOnTimeServerEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Any other dialog result closes without checks.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                'Trim
                Me.txtServerName.Text = Me.txtServerName.Text.Trim
                Me.txtURL.Text = Me.txtURL.Text.Trim

                If Me.txtServerName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(190), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtServerName.Focus()
                    ' Cancelling keeps the dialog open with focus on the failing field, and Exit
                    ' Sub shows only one message.
                    e.Cancel = True
                    Exit Sub
                End If

                If Me.txtURL.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(191), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtURL.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                Dim bytSecurityToken As Guid
                Try
                    ' The parsed value is discarded; this only proves the text is a valid GUID.
                    bytSecurityToken = New System.Guid(Me.txtSecurityToken.Text)
                Catch
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(179), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtSecurityToken.Focus()
                    e.Cancel = True
                    Exit Sub
                End Try
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
