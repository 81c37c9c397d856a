''' <summary>
''' Edit dialog for a SharpForge server: the BugTracker.NET form (name and URL, stored login)
''' without the proxy box.
''' </summary>
Public Class frmSharpForgeServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsSharpForgeServer, ByVal objServerFactory As clsSharpForgeServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "SharpForge"

        ' The login box takes the proxy box's place; the buttons are bottom-anchored and move up
        ' with the smaller form.
        Me.Controls.Remove(Me.grpProxy)
        Me.grpLogin.Top = 70
        Me.ClientSize = New System.Drawing.Size(366, 222)

    End Sub

End Class
