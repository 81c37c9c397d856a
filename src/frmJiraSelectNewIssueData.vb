''' <summary>
''' Asks for the project and issue type of a new JIRA issue. Both lists come from the server.
''' </summary>
Public Class frmJiraSelectNewIssueData

    Private mobjJiraService As JiraService.JiraSoapServiceService
    Private mstrSecurityToken As String

    Public Sub New(ByVal objJiraService As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        mobjJiraService = objJiraService
        mstrSecurityToken = strSecurityToken

        Me.cmbProjects.DataSource = mobjJiraService.getProjectsNoSchemes(mstrSecurityToken)

        Me.cmbIssueTypes.DataSource = mobjJiraService.getIssueTypes(mstrSecurityToken)

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' Read these only after an OK result. With no selection the cast yields Nothing and reading
    ''' the key or ID throws.
    ''' </summary>
    Public ReadOnly Property SelectedProjectKey() As String
        Get
            Return CType(Me.cmbProjects.SelectedItem, JiraService.RemoteProject).key
        End Get
    End Property

    Public ReadOnly Property SelectedIssueTypeID() As String
        Get
            Return CType(Me.cmbIssueTypes.SelectedItem, JiraService.RemoteIssueType).id
        End Get
    End Property

    Private Sub frmJiraSelectNewIssueData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try

            ' Only an OK close is checked. Each empty box shows its own hint, and setting Cancel
            ' keeps the dialog open.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                If IsNothing(Me.cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbProjects.Focus()
                    e.Cancel = True
                End If

                If IsNothing(Me.cmbIssueTypes.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(288), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbIssueTypes.Focus()
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

End Class
