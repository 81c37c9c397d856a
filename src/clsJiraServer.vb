''' <summary>
''' Holds the settings for one JIRA server entry and builds a one-line summary of them. The base
''' class receives the index, type and name, and this class keeps the URL, proxy and login fields.
''' URL and proxy values are fixed at construction, but the login name, password and login flag can
''' be changed later.
''' </summary>
Public Class clsJiraServer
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
			' The summary always starts with the URL and adds the proxy and user parts only when
			' their flags are set; with a proxy "p" on port 8080 and no login user it reads
			' "<label>: <url>, <label>: p:8080". The password is never included.
			strServerSettings = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
			If UseProxy Then
				strServerSettings = strServerSettings & ", " & clsNLS.NLS.GetTranslation(162) & ": " & _
					ProxyAddress & ":" & ProxyPort
			End If
			If UseLoginUser Then
				strServerSettings = strServerSettings & ", " & clsNLS.NLS.GetTranslation(156) & ": " & UserName
			End If
			Return strServerSettings
		End Get
	End Property

	''' <summary>
	''' Description1 reports the URL as this server's description.
	''' </summary>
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
	''' Stores the arguments unchanged with no validation, so an empty URL or a zero port is kept as
	''' given.
	''' </summary>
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
