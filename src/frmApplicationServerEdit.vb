''' <summary>
''' Edit dialog in which the application server factory collects a server name and command. The
''' constructor stores the server and the factory before InitializeComponent. On Load, the text
''' boxes are filled from the server when one is given; otherwise the name is pre-filled with the
''' factory's translated type name, and then the form is translated. When the form closes with OK,
''' both fields are trimmed and each must be non-empty. The first empty field shows a translated
''' message, takes focus and cancels the close, so callers read ServerName and Command only after
''' valid input. Errors in either handler go to the shared error handler.
''' </summary>
Public Class frmApplicationServerEdit

    Private mobjServer As clsApplicationServer
    Private mobjServerFactory As clsApplicationServerFactory

    Public Sub New(ByVal objServer As clsApplicationServer, ByVal objServerFactory As clsApplicationServerFactory)
        MyBase.New()
        mobjServer = objServer
        mobjServerFactory = objServerFactory
        InitializeComponent()
    End Sub

    Public ReadOnly Property ServerName() As String
        Get
            Return txtServerName.Text
        End Get
    End Property

    Public ReadOnly Property Command() As String
        Get
            Return txtCommand.Text
        End Get
    End Property

    Private Sub frmSkypeServerEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            If Not IsNothing(mobjServer) Then
                txtServerName.Text = mobjServer.ServerName
                txtCommand.Text = mobjServer.Command
            Else
                txtServerName.Text = mobjServerFactory.ServerTypeName
            End If

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmSkypeServerEdit_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                txtServerName.Text = txtServerName.Text.Trim

                txtCommand.Text = txtCommand.Text.Trim

                If txtServerName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(190), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtServerName.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If txtCommand.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(220), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtCommand.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
