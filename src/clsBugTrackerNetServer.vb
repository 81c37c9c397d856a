''' <summary>
''' Holds one configured server entry reached by URL: the base index, type and name plus the URL, an
''' optional proxy address and port, and optional login credentials. URL and proxy values are set
''' only in the constructor, while user name, password and the login flag can also be changed later
''' through their setters. ServerSettings builds the user-facing summary from translated labels. It
''' always starts with the URL, adds the proxy as address:port only when UseProxy is set, and adds
''' the user name only when UseLoginUser is set, so with both flags it reads like label: url, label:
''' host:8080, label: name. The password is never part of that summary.
''' </summary>
Public Class clsBugTrackerNetServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrURL As String
    Private mblnUseProxy As Boolean
    Private mstrProxyAddress As String
    Private mintProxyPort As Integer
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnUseLoginUser As Boolean

    Public Overrides ReadOnly Property ServerSettings() As String
        Get
            Dim strServerSettings As String
            strServerSettings = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
            If Me.UseProxy = True Then
                strServerSettings = strServerSettings & ", " & clsNLS.NLS.GetTranslation(162) & ": " & Me.ProxyAddress & ":" & Me.ProxyPort
            End If
            If Me.UseLoginUser = True Then
                strServerSettings = strServerSettings & ", " & clsNLS.NLS.GetTranslation(156) & ": " & Me.UserName
            End If
            Return strServerSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            Return Me.URL
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return mstrURL
        End Get
    End Property

    Public ReadOnly Property UseProxy() As Boolean
        Get
            Return mblnUseProxy
        End Get
    End Property

    Public ReadOnly Property ProxyAddress() As String
        Get
            Return mstrProxyAddress
        End Get
    End Property

    Public ReadOnly Property ProxyPort() As Integer
        Get
            Return mintProxyPort
        End Get
    End Property

    Public Property UserName() As String
        Get
            Return mstrUserName
        End Get
        Set(ByVal value As String)
            mstrUserName = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return mstrPassword
        End Get
        Set(ByVal value As String)
            mstrPassword = value
        End Set
    End Property

    Public Property UseLoginUser() As Boolean
        Get
            Return mblnUseLoginUser
        End Get
        Set(ByVal value As Boolean)
            mblnUseLoginUser = value
        End Set
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String, ByVal blnUseProxy As Boolean, ByVal strProxyAddress As String, ByVal intProxyPort As Integer, ByVal blnUseLoginUser As Boolean, ByVal strUserName As String, ByVal strPassword As String)
        MyBase.New(intIndex, strServerType, strServerName)
        mstrURL = strURL
        mblnUseProxy = blnUseProxy
        mstrProxyAddress = strProxyAddress
        mintProxyPort = intProxyPort
        mblnUseLoginUser = blnUseLoginUser
        mstrUserName = strUserName
        mstrPassword = strPassword
    End Sub

End Class
