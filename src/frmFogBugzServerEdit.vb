''' <summary>
''' Edit dialog for a FogBugz server: name and URL.
''' The factory reads the properties after an OK close.
''' </summary>
Public Class frmFogBugzServerEdit

    Private mobjServer As clsFogBugzServer
    Private mobjServerFactory As clsFogBugzServerFactory

    Sub New(ByVal objServer As clsFogBugzServer, ByVal objServerFactory As clsFogBugzServerFactory)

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

    Private Sub frmFogBugzServerEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Nothing means a new server, whose name is prefilled with the factory's type name.
            If IsNothing(mobjServer) = False Then

                'Fill in the form with server details
                Me.txtServerName.Text = mobjServer.ServerName
                Me.txtURL.Text = mobjServer.URL

            Else
                Me.txtServerName.Text = mobjServerFactory.ServerTypeName

            End If

            'Translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmFogBugzServerEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            ' Validation runs only when the dialog closes with OK, so Cancel or the close box
            ' always closes without checks.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                'Trim
                Me.txtServerName.Text = Me.txtServerName.Text.Trim
                Me.txtURL.Text = Me.txtURL.Text.Trim

                ' Fields are checked in screen order; the first failure shows its message, focuses
                ' that box and cancels the close so the dialog stays open.
                If Me.txtServerName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(190), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtServerName.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If Me.txtURL.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(191), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.txtURL.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
