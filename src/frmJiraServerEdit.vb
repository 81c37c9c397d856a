''' <summary>
''' Edit dialog for a JIRA server: the BugTracker.NET form (name and URL, proxy and stored login)
''' under its own title.
''' </summary>
Public Class frmJiraServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsJiraServer, ByVal objServerFactory As clsJiraServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "JIRA"

    End Sub

End Class
