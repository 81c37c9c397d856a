''' <summary>
''' Holds one configured server entry of this type: its URL, optional proxy host and port, and
''' optional login credentials, on top of the index, type and name kept by clsServer. The
''' constructor takes every value at once. URL and proxy settings are read-only afterwards, so
''' changing them means building a new instance, while UserName, Password and UseLoginUser can still
''' be set later. ServerSettings and Description1 turn the stored values into display text.
''' </summary>
Public Class clsSpiraTestServer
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
            If UseProxy Then
                strServerSettings = strServerSettings & ", " & _
                                    clsNLS.NLS.GetTranslation(162) & ": " & ProxyAddress & ":" & ProxyPort
            End If
            If UseLoginUser Then
                strServerSettings = strServerSettings & ", " & _
                                    clsNLS.NLS.GetTranslation(156) & ": " & UserName
            End If
            Return strServerSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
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
        Get
            Return mstrUserName
        End Get
        Set(ByVal Value As String)
            mstrUserName = Value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return mstrPassword
        End Get
        Set(ByVal Value As String)
            mstrPassword = Value
        End Set
    End Property

    Public Property UseLoginUser() As Boolean
        Get
            Return mblnUseLoginUser
        End Get
        Set(ByVal Value As Boolean)
            mblnUseLoginUser = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores every argument as given with no checks; the password is kept as passed in, and
    ''' LoadServer hands it in already decrypted.
    ''' </summary>
    Public Sub New(ByVal intIndex As Integer, _
                   ByVal strServerType As String, _
                   ByVal strServerName As String, _
                   ByVal strURL As String, _
                   ByVal blnUseProxy As Boolean, _
                   ByVal strProxyAddress As String, _
                   ByVal intProxyPort As Integer, _
                   ByVal blnUseLoginUser As Boolean, _
                   ByVal strUserName As String, _
                   ByVal strPassword As String)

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
