''' <summary>
''' Edit dialog for a SpiraTest server: the BugTracker.NET form (name and URL, proxy and stored login)
''' under its own title.
''' </summary>
Public Class frmSpiraTestServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsSpiraTestServer, ByVal objServerFactory As clsSpiraTestServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "SpiraTest"

    End Sub

End Class
