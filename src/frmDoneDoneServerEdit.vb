''' <summary>
''' Edit dialog for a DoneDone server: the BugTracker.NET form (name and URL, proxy and stored login)
''' under its own title.
''' </summary>
Public Class frmDoneDoneServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsDoneDoneServer, ByVal objServerFactory As clsDoneDoneServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "DoneDone"

    End Sub

End Class
