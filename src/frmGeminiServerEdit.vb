''' <summary>
''' Edit dialog for a Gemini server: the BugTracker.NET form (name and URL, proxy and stored login)
''' under its own title.
''' </summary>
Public Class frmGeminiServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsGeminiServer, ByVal objServerFactory As clsGeminiServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "Gemini"

    End Sub

End Class
