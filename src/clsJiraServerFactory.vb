''' <summary>
''' Creates, stores and edits JIRA server entries for the generic server framework. LoadServer reads
''' one "Server_&lt;index&gt;" settings section into a clsJiraServer, and SaveServer writes the same
''' keys back. The password goes through clsHelper.Decrypt on load and clsHelper.Encrypt on save, so
''' the two must stay symmetric. EditServer and NewServer show frmJiraServerEdit and replace the
''' ByRef server with a new instance only when the dialog returns OK. One uctlJiraServerControl is
''' created per factory and shared through ServerControl.
''' </summary>
Public Class clsJiraServerFactory
	Inherits clsServerFactory

	Private muctlServerControl As uctlServerControl

	Public Overrides ReadOnly Property ServerType() As String
		Get
			' This string is both the "Type" value written by SaveServer and the type given to
			' every server this factory builds.
			Return "JIRA"
		End Get
	End Property

	Public Overrides ReadOnly Property ServerTypeName() As String
		Get
			Return ServerType
		End Get
	End Property

	Public Overrides ReadOnly Property ServerControl() As uctlServerControl
		Get
			Return muctlServerControl
		End Get
	End Property

	Public Overrides ReadOnly Property Image15() As Image
		Get
			' Opens the embedded icon resource on each call, so each access returns a new Image.
			' The resource name must match the embedded file's manifest name, or no stream is
			' found.
			Return Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.jira_15.ico"))
		End Get
	End Property

	Public Overrides ReadOnly Property Editable() As Boolean
		Get
			Return True
		End Get
	End Property

	Public Overrides ReadOnly Property SingleInstance() As Boolean
		Get
			Return False
		End Get
	End Property

	Public Sub New()
		muctlServerControl = New uctlJiraServerControl
	End Sub

	Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
		Dim objServer As clsServer
		' Every key lives in a section named from the index, so index 3 reads "Server_3". The
		' third argument is passed as the fallback value, such as port 8080 or False for both
		' flags.
		Dim strName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
		Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
		Dim blnUseProxy As Boolean = objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", False)
		Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
		Dim intProxyPort As Integer = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", 8080)
		Dim blnUseLoginUser As Boolean = objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", False)
		Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
		Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

		' The stored password is decrypted here, so the server object holds it in plain form and
		' only SaveServer encrypts it again.
		objServer = New clsJiraServer(intServerIndex, ServerType, strName, strURL, blnUseProxy, strProxyAddress, intProxyPort, _
			blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))
		Return objServer
	End Function

	Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
		' Converts the base reference to the JIRA type, so passing a server of another type fails
		' at this conversion.
		Dim objJiraServer As clsJiraServer = objServer
		' LoadServer does not read "Type"; it is written so the entry's type is recorded next to
		' its fields.
		objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
		objSettingsValues.SetSetting("Server_" & intIndex, "Name", objJiraServer.ServerName)
		objSettingsValues.SetSetting("Server_" & intIndex, "URL", objJiraServer.URL)
		objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", objJiraServer.UseProxy)
		objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objJiraServer.ProxyAddress)
		objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", objJiraServer.ProxyPort)
		objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", objJiraServer.UseLoginUser)
		objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objJiraServer.UserName)
		objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objJiraServer.Password))
	End Sub

	Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
		Using objfrmJiraServerEdit As New frmJiraServerEdit(objServer, Me)
			If objfrmJiraServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then
				' The edited server is a new object that keeps the original index, so callers see
				' the new values only through the ByRef result.
				objServer = New clsJiraServer(objServer.Index, ServerType, objfrmJiraServerEdit.ServerName, objfrmJiraServerEdit.URL, objfrmJiraServerEdit.UseProxy, _
				  objfrmJiraServerEdit.ProxyAddress, objfrmJiraServerEdit.ProxyPort, objfrmJiraServerEdit.UseLoginUser, objfrmJiraServerEdit.UserName, objfrmJiraServerEdit.Password)
				Return True
			Else
				Return False
			End If
		End Using
	End Function

	''' <summary>
	''' Unlike EditServer, the new entry takes intNewIndex. The incoming objServer is only handed to
	''' the form, and on Cancel it is left unchanged and False is returned.
	''' </summary>
	Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
		Using objfrmJiraServerEdit As New frmJiraServerEdit(objServer, Me)
			If objfrmJiraServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then
				objServer = New clsJiraServer(intNewIndex, ServerType, objfrmJiraServerEdit.ServerName, objfrmJiraServerEdit.URL, objfrmJiraServerEdit.UseProxy, _
				  objfrmJiraServerEdit.ProxyAddress, objfrmJiraServerEdit.ProxyPort, objfrmJiraServerEdit.UseLoginUser, objfrmJiraServerEdit.UserName, objfrmJiraServerEdit.Password)
				Return True
			Else
				Return False
			End If
		End Using
	End Function

End Class
