''' <summary>
''' Edit dialog for a FogBugz server: the BugTracker.NET form with name and URL only.
''' </summary>
Public Class frmFogBugzServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsFogBugzServer, ByVal objServerFactory As clsFogBugzServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "FogBugz"

        ' No proxy or login; the buttons are bottom-anchored and move up with the smaller form.
        Me.Controls.Remove(Me.grpProxy)
        Me.Controls.Remove(Me.grpLogin)
        Me.ClientSize = New System.Drawing.Size(366, 114)

    End Sub

End Class
