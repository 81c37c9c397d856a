''' <summary>
''' Lets the user choose one SharpForge project from a combo box bound to the passed array and
''' returns that project's ProjectCode. An OK close is blocked while nothing is selected.
''' </summary>
Public Class frmSharpForgeSelectProject

    Public Sub New(ByVal objProjects() As SharpForge.Projects.Projects)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        cmbProjects.DataSource = objProjects

        'Translate form
        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' Meant to be read after an OK close; with no selection, the cast yields Nothing and reading
    ''' ProjectCode throws.
    ''' </summary>
    Public ReadOnly Property SelectedProjectCode() As String
        Get
            Return CType(cmbProjects.SelectedItem, SharpForge.Projects.Projects).ProjectCode
        End Get
    End Property

    Private Sub frmSharpForgeSelectProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Only an OK close requires a selection, so Cancel closes without one.
            If Me.DialogResult = DialogResult.OK Then
                If IsNothing(cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cmbProjects.Focus()
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
