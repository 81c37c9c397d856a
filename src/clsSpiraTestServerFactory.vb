' Creates, loads, saves and edits server entries of this type for the shared server machinery.
' LoadServer reads the keys under section Server_<index> and builds a clsSpiraTestServer, and
' SaveServer writes the same keys back plus a Type key, so the key names in both methods must stay
' matched, as must clsHelper.Encrypt on save and clsHelper.Decrypt on load for the password.
' EditServer and NewServer show frmSpiraTestServerEdit, passing this factory, and on OK replace
' the ByRef server with a fresh instance built from the form's values.
Imports System.Reflection

Public Class clsSpiraTestServerFactory
    Inherits clsServerFactory

    ''' <summary>
    ''' Created once in the constructor; ServerControl returns this same instance on every access.
    ''' </summary>
    Private muctlServerControl As uctlServerControl

    Public Overrides ReadOnly Property ServerType() As String
        Get
            Return "SpiraTest"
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

    ''' <summary>
    ''' Decodes a new Image from an embedded manifest resource on each access, so callers get
    ''' separate objects.
    ''' </summary>
    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            Return Drawing.Image.FromStream(Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.spiratest_15.ico"))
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
        muctlServerControl = New uctlSpiraTestServerControl
    End Sub

    ''' <summary>
    ''' Each GetSetting call is given a default: empty text, CStr(False), or CStr(8080) for the
    ''' port. Example: for index 3 the section is Server_3, and if the default "8080" comes back,
    ''' CInt turns it into 8080; stored Boolean and port texts must convert through CBool and CInt.
    ''' </summary>
    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        Dim strServerName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        Dim blnUseProxy As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", CStr(False)))
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        Dim intProxyPort As Integer = CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", CStr(8080)))
        Dim blnUseLoginUser As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", CStr(False)))
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")
        ' The stored password text is decrypted here, so the server built by this method holds the
        ' plain value that SaveServer encrypts again.
        Dim objServer As clsSpiraTestServer = New clsSpiraTestServer(intServerIndex, ServerType, strServerName, strURL, _
                                                            blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))
        Return objServer
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' Precondition: objServer must be a clsSpiraTestServer, since it is converted to that type
        ' here. Booleans and the port are written through CStr, the text form that LoadServer
        ' reads back with CBool and CInt.
        Dim objSpiraTestServer As clsSpiraTestServer = objServer
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objSpiraTestServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objSpiraTestServer.URL)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", CStr(objSpiraTestServer.UseProxy))
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objSpiraTestServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", CStr(objSpiraTestServer.ProxyPort))
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", CStr(objSpiraTestServer.UseLoginUser))
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objSpiraTestServer.UserName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objSpiraTestServer.Password))
    End Sub

    ''' <summary>
    ''' Returns True only when the dialog ends with OK; the ByRef objServer is then replaced by a
    ''' new instance that keeps the old Index, so code still holding the previous reference sees the
    ''' old values. On any other result objServer is left as it was.
    ''' </summary>
    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Dim objfrmSpiraTestServerEdit As frmSpiraTestServerEdit = New frmSpiraTestServerEdit(CType(objServer, clsSpiraTestServer), Me)
        Try
            If objfrmSpiraTestServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                objServer = New clsSpiraTestServer(objServer.Index, ServerType, _
                                                   objfrmSpiraTestServerEdit.ServerName, _
                                                   objfrmSpiraTestServerEdit.URL, _
                                                   objfrmSpiraTestServerEdit.UseProxy, _
                                                   objfrmSpiraTestServerEdit.ProxyAddress, _
                                                   objfrmSpiraTestServerEdit.ProxyPort, _
                                                   objfrmSpiraTestServerEdit.UseLoginUser, _
                                                   objfrmSpiraTestServerEdit.UserName, _
                                                   objfrmSpiraTestServerEdit.Password)

                Return True
            Else
                Return False
            End If
        Finally
            ' Runs whether the dialog was accepted, cancelled or threw inside the Try, so the
            ' modal form is released each time.
            If objfrmSpiraTestServerEdit IsNot Nothing Then objfrmSpiraTestServerEdit.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same flow as EditServer, but the new instance takes intNewIndex instead of an existing
    ''' Index. The incoming objServer is handed to the form as a starting point; CType on Nothing
    ''' yields Nothing.
    ''' </summary>
    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        Dim objfrmSpiraTestServerEdit As frmSpiraTestServerEdit = New frmSpiraTestServerEdit(CType(objServer, clsSpiraTestServer), Me)
        Try
            If objfrmSpiraTestServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                objServer = New clsSpiraTestServer(intNewIndex, ServerType, _
                                                   objfrmSpiraTestServerEdit.ServerName, _
                                                   objfrmSpiraTestServerEdit.URL, _
                                                   objfrmSpiraTestServerEdit.UseProxy, _
                                                   objfrmSpiraTestServerEdit.ProxyAddress, _
                                                   objfrmSpiraTestServerEdit.ProxyPort, _
                                                   objfrmSpiraTestServerEdit.UseLoginUser, _
                                                   objfrmSpiraTestServerEdit.UserName, _
                                                   objfrmSpiraTestServerEdit.Password)
                Return True
            Else
                Return False
            End If
        Finally
            If objfrmSpiraTestServerEdit IsNot Nothing Then objfrmSpiraTestServerEdit.Dispose()
        End Try
    End Function

End Class
