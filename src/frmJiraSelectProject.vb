''' <summary>
''' Lets the user pick one project from those the SOAP service returns for the given token, and
''' exposes the chosen project's key; closing with OK is refused while nothing is selected.
''' </summary>
Public Class frmJiraSelectProject


    Private mobjJiraService As JiraService.JiraSoapServiceService
    Private mstrSecurityToken As String

    Public Sub New(ByVal objJiraService As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String)
        InitializeComponent()
        mobjJiraService = objJiraService
        mstrSecurityToken = strSecurityToken
        ' The list is loaded once, at construction, so the token must already be valid; each item
        ' is a RemoteProject object.
        Me.cmbProjects.DataSource = mobjJiraService.getProjectsNoSchemes(mstrSecurityToken)
        clsNLS.NLS.Translate(Me)
    End Sub

    Public ReadOnly Property SelectedProjectKey() As String
        Get
            ' Throws if nothing is selected, so read this only after the dialog closed with OK.
            Return CType(cmbProjects.SelectedItem, JiraService.RemoteProject).key
        End Get
    End Property

    Private Sub frmDoneDoneSelectProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                If IsNothing(cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cmbProjects.Focus()

                    ' Keeps the dialog open for a choice; other dialog results skip this check.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
