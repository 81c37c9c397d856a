''' <summary>
''' Edit dialog for a MantisBT server: the BugTracker.NET form (name and URL, proxy and stored login)
''' under its own title.
''' </summary>
Public Class frmMantisServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsMantisServer, ByVal objServerFactory As clsMantisServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "MantisBT"

    End Sub

End Class
