''' <summary>
''' Holds the connection settings for one account-based server entry, passing index, type and name
''' to the clsServer base and keeping the rest in private fields. Account name and proxy details are
''' fixed at construction, while UserName, Password and UseLoginUser stay writable so a later
''' successful login can update them. ServerSettings builds a one-line summary: a translated label
''' with the account name, then the proxy address and port only when UseProxy is set, then the user
''' name only when UseLoginUser is set; the password is never included. Description1 returns the
''' account name alone.
''' </summary>
Public Class clsElementoolServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrAccountName As String
    Private mblnUseProxy As Boolean
    Private mstrProxyAddress As String
    Private mintProxyPort As Integer
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnUseLoginUser As Boolean


    Public Overrides ReadOnly Property ServerSettings() As String
        Get
            Dim strServerSettings As String = NLS.GetTranslation(278) & ": " & AccountName

            If UseProxy Then
                strServerSettings &= ", " & NLS.GetTranslation(162) & ": " & ProxyAddress & ":" & ProxyPort
            End If

            If UseLoginUser Then
                strServerSettings &= ", " & NLS.GetTranslation(156) & ": " & UserName
            End If

            Return strServerSettings
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            Return AccountName
        End Get
    End Property

    Public ReadOnly Property AccountName() As String
        Get
            Return mstrAccountName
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

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strAccountName As String, ByVal blnUseProxy As Boolean, ByVal strProxyAddress As String, ByVal intProxyPort As Integer, ByVal blnUseLoginUser As Boolean, ByVal strUserName As String, ByVal strPassword As String)
        MyBase.New(intIndex, strServerType, strServerName)

        Me.mstrAccountName = strAccountName
        Me.mblnUseProxy = blnUseProxy
        Me.mstrProxyAddress = strProxyAddress
        Me.mintProxyPort = intProxyPort

        Me.mblnUseLoginUser = blnUseLoginUser
        Me.mstrUserName = strUserName
        Me.mstrPassword = strPassword

    End Sub
End Class
