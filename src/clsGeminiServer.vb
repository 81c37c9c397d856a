''' <summary>
''' Holds the settings of one Gemini server entry: its URL, an optional proxy address and port, and
''' optional login credentials. The constructor takes every value at once and passes index, type and
''' name to the base class. Afterwards URL and proxy values can only be read, while user name,
''' password and the login flag can still be set. ServerSettings and Description1 build the display
''' texts from these fields.
''' </summary>
Public Class clsGeminiServer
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
            ' The summary always starts with the URL and adds the proxy and user parts only when
            ' their flags are set, so with both flags off it is just the URL label and URL. With a
            ' proxy, ", <label>: host:8080" is appended. The password is never included.
            Dim strServerSettings As String = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
            If Me.UseProxy Then strServerSettings &= ", " & clsNLS.NLS.GetTranslation(162) & ": " & Me.ProxyAddress & ":" & Me.ProxyPort
            If Me.UseLoginUser Then strServerSettings &= ", " & clsNLS.NLS.GetTranslation(156) & ": " & Me.UserName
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
        ' Index, type and name go to the base class; the factory reads them back through Index and
        ' ServerName.
        MyBase.New(intIndex, strServerType, strServerName)
        mstrURL = strURL
        mblnUseProxy = blnUseProxy
        mstrProxyAddress = strProxyAddress
        mintProxyPort = intProxyPort
        mblnUseLoginUser = blnUseLoginUser
        mstrUserName = strUserName
        ' The password is kept as given here; the factory encrypts it only when saving and
        ' decrypts it when loading.
        mstrPassword = strPassword
    End Sub

End Class
