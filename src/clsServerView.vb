''' <summary>
''' Wraps a clsServer and shows its index, name, type and settings summary as flat read-only
''' properties. Each read goes to the wrapped object, so the values follow later changes to it, and
''' Server returns that object itself.
''' </summary>
Public Class clsServerView

    Private mobjServer As clsServer

    Public ReadOnly Property Index() As Integer
        Get
            Return mobjServer.Index
        End Get
    End Property

    Public ReadOnly Property ServerName() As String
        Get
            Return mobjServer.ServerName
        End Get
    End Property

    Public ReadOnly Property ServerType() As String
        Get
            Return mobjServer.ServerType
        End Get
    End Property

    Public ReadOnly Property ServerSettings() As String
        Get
            Return mobjServer.ServerSettings
        End Get
    End Property

    Public ReadOnly Property Server() As clsServer
        Get
            Return mobjServer
        End Get
    End Property

    Public Sub New(ByVal objServer As clsServer)
        mobjServer = objServer
    End Sub

End Class
