''' <summary>
''' Holds one MantisBT server entry: the bug-tracker URL, optional proxy host and port, and optional
''' login name and password, all fixed by the constructor except the login fields, which stay
''' writable. The factory builds instances from saved settings or from the edit form, and reads the
''' properties back when saving. ServerSettings and Description1 turn the stored values into display
''' text for the shared server list.
''' </summary>
Public Class clsMantisServer
    Inherits clsServer

#Region "Members"
    Private mstrServerName As String
    Private mstrURL As String
    Private mblnUseProxy As Boolean
    Private mstrProxyAddress As String
    Private mintProxyPort As Integer
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnUseLoginUser As Boolean
#End Region

#Region "Constructor"
    'Constructor
    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String, ByVal blnUseProxy As Boolean, ByVal strProxyAddress As String, _
    ByVal intProxyPort As Integer, ByVal blnUseLoginUser As Boolean, ByVal strUserName As String, ByVal strPassword As String)
        ' The base class keeps the index, type and name; this class adds only the Mantis-specific
        ' fields below.
        MyBase.New(intIndex, strServerType, strServerName)
        mstrURL = strURL
        mblnUseProxy = blnUseProxy
        mstrProxyAddress = strProxyAddress
        mintProxyPort = intProxyPort
        mblnUseLoginUser = blnUseLoginUser
        mstrUserName = strUserName
        mstrPassword = strPassword
    End Sub
#End Region

#Region "Properties"

    Public Overrides ReadOnly Property ServerSettings() As String
        Get

            ' The URL part is always present, and the other parts are appended with ", "
            ' separators. With URL "U", proxy on at "P" port 3128, and login user "N", the text
            ' reads "<label>: U, <label>: P:3128, <label>: N". With both flags off, only the URL
            ' part is returned.
            Dim strServerSettings As String = NLS.GetTranslation(137) & ": " & mstrURL

            If UseProxy = True Then
                ' The proxy host and port are shown only when UseProxy is set, so any stored proxy
                ' values stay hidden otherwise.
                strServerSettings = strServerSettings & ", " & NLS.GetTranslation(162) & ": " & ProxyAddress & ":" & ProxyPort
            End If

            If UseLoginUser = True Then
                ' Only the user name is shown and the password is never added to the text.
                strServerSettings = strServerSettings & ", " & NLS.GetTranslation(156) & ": " & UserName
            End If

            Return strServerSettings
            
        End Get
    End Property


    Public Overrides ReadOnly Property Description1() As String
        Get
            ' The list's first description column shows the tracker URL.
            Return URL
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
        Set(ByVal strText As String)
            mstrUserName = strText
        End Set
        Get
            Return mstrUserName
        End Get
    End Property

    Public Property Password() As String
        Set(ByVal strText As String)
            mstrPassword = strText
        End Set
        Get
            Return mstrPassword
        End Get
    End Property

    Public Property UseLoginUser() As Boolean
        Set(ByVal strText As Boolean)
            mblnUseLoginUser = strText
        End Set
        Get
            Return mblnUseLoginUser
        End Get
    End Property

#End Region

End Class
