''' <summary>
''' Holds one configured application target: the base index, type and name plus a command line
''' string. That command is shown as the settings summary after a translated label, returned as the
''' first description line, and exposed read-only through Command.
''' </summary>
Public Class clsApplicationServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrCommand As String

    Public Overrides ReadOnly Property ServerSettings() As String
        Get
            Dim strServerSettings As String
            strServerSettings = clsNLS.NLS.GetTranslation(217) + ": " + mstrCommand
            Return strServerSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            Return mstrCommand
        End Get
    End Property

    Public ReadOnly Property Command() As String
        Get
            Return mstrCommand
        End Get
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strCommand As String)
        MyBase.New(intIndex, strServerType, strServerName)
        mstrCommand = strCommand
    End Sub

End Class
