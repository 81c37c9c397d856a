''' <summary>
''' Dialog for a custom command's name, URL and shortcut. The caller builds the command from
''' CommandName, URL and Shortcut after an OK result.
''' </summary>
Public Class frmCustomCommandEdit

    ''' <summary>
    ''' Nothing when a new command is created.
    ''' </summary>
    Private mobjCustomCommand As clsCustomCommand

    Public Sub New(ByVal objCustomCommand As clsCustomCommand)
        MyBase.New()
        mobjCustomCommand = objCustomCommand
        InitializeComponent()
    End Sub

    Public ReadOnly Property CommandName() As String
        Get
            Return txtCommandName.Text
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return txtURL.Text
        End Get
    End Property

    ''' <summary>
    ''' An entry of the shortcut list; the empty entry when no shortcut was chosen.
    ''' </summary>
    Public ReadOnly Property Shortcut() As clsShortcut
        Get
            Return uctlCommandShortcut.Shortcut
        End Get
    End Property

    Private Sub frmCustomCommandEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            If Not IsNothing(mobjCustomCommand) Then
                txtCommandName.Text = mobjCustomCommand.CommandName
                txtURL.Text = mobjCustomCommand.URL
                uctlCommandShortcut.Shortcut = mobjCustomCommand.Shortcut
            End If

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmCustomCommandEdit_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Checks run only when closing with OK. Trimmed text is written back, so CommandName
            ' and URL return trimmed values.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                txtCommandName.Text = txtCommandName.Text.Trim

                txtURL.Text = txtURL.Text.Trim

                If txtCommandName.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(190), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtCommandName.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If txtURL.Text.Length = 0 Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(191), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtURL.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
