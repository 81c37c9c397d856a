''' <summary>
''' Holds the connection settings of one DoneDone server entry, on top of the index, type and name
''' kept by clsServer. The constructor fixes the URL and proxy values for good. The user name,
''' password and login flag stay writable, so credentials can be replaced after the object is built.
''' ServerSettings and Description1 turn these fields into the text shown for the entry.
''' </summary>
Public Class clsDoneDoneServer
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
            ' Builds a one-line summary from translated labels: the URL always, then "host:port"
            ' when a proxy is used, then the user name when a login user is set. The password
            ' never appears in the text.
            Dim strSettings As String = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
            If UseProxy Then
                strSettings = strSettings & ", " & clsNLS.NLS.GetTranslation(162) & ": " & ProxyAddress & ":" & ProxyPort
            End If
            If UseLoginUser Then
                strSettings = strSettings & ", " & clsNLS.NLS.GetTranslation(156) & ": " & UserName
            End If
            Return strSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            ' The URL serves as the entry's first description line.
            Return URL
        End Get
    End Property

    Public ReadOnly Property URL As String
        Get
            Return mstrURL
        End Get
    End Property

    Public ReadOnly Property UseProxy As Boolean
        Get
            Return mblnUseProxy
        End Get
    End Property

    Public ReadOnly Property ProxyAddress As String
        Get
            Return mstrProxyAddress
        End Get
    End Property

    Public ReadOnly Property ProxyPort As Integer
        Get
            Return mintProxyPort
        End Get
    End Property

    Public Property UserName As String
        Get
            Return mstrUserName
        End Get
        Set(ByVal value As String)
            mstrUserName = value
        End Set
    End Property

    Public Property Password As String
        Get
            Return mstrPassword
        End Get
        Set(ByVal value As String)
            mstrPassword = value
        End Set
    End Property

    Public Property UseLoginUser As Boolean
        Get
            Return mblnUseLoginUser
        End Get
        Set(ByVal value As Boolean)
            mblnUseLoginUser = value
        End Set
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String, ByVal blnUseProxy As Boolean, ByVal strProxyAddress As String, ByVal intProxyPort As Integer, ByVal blnUseLoginUser As Boolean, ByVal strUserName As String, ByVal strPassword As String)
        ' Index, type and name go to the base class. The other arguments are stored exactly as
        ' given, with no check on the URL or the port.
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
