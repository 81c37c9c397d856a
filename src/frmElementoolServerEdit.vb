''' <summary>
''' Edit dialog for an Elementool server: the BugTracker.NET form (proxy and stored login) with
''' the account name in place of the URL.
''' </summary>
Public Class frmElementoolServerEdit
    Inherits frmBugTrackerNetServerEdit

    Sub New(ByVal objServer As clsElementoolServer, ByVal objServerFactory As clsElementoolServerFactory)

        MyBase.New(objServer, objServerFactory)

        Me.Text = "Elementool"
        Me.Label2.Tag = "278"
        Me.Label2.Text = "Account"
        Me.txtURL.Name = "txtAccountName"
        mstrAddressProperty = "AccountName"
        mintAddressMessage = 286

    End Sub

    Public ReadOnly Property AccountName() As String
        Get
            Return Me.txtURL.Text
        End Get
    End Property

End Class
