''' <summary>
''' Holds one server entry that adds a URL to the index, type and name kept by the base class.
''' ServerSettings builds its display line from a translated label followed by ": " and the URL, and
''' Description1 returns the same URL.
''' </summary>
Public Class clsFogBugzServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrURL As String

    Public ReadOnly Property URL() As String
        Get
            Return mstrURL
        End Get
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String)
        MyBase.New(intIndex, strServerType, strServerName)
        mstrURL = strURL
    End Sub

    Public Overrides ReadOnly Property ServerSettings() As String
        Get
            Dim strSettings As String
            strSettings = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
            Return strSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            Return URL
        End Get
    End Property

End Class
