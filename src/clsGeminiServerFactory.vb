''' <summary>
''' Connects the Gemini server type to the general server framework, supplying its type name, editor
''' control, icon and flags. SaveServer writes every field of a server into the settings section
''' "Server_&lt;index&gt;", and LoadServer reads the same keys back with defaults to rebuild the
''' object. EditServer and NewServer show the edit dialog and, on OK, replace the caller's reference
''' with a newly built server instead of changing the old one.
''' </summary>
Public Class clsGeminiServerFactory
    Inherits clsServerFactory


    ''' <summary>
    ''' Created once in the constructor, so every read of ServerControl returns this same instance.
    ''' </summary>
    Private muctlServerControl As uctlServerControl


    Public Overrides ReadOnly Property ServerType() As String
        Get
            ' This text is stored as the "Type" key and compared with existing servers' ServerType
            ' in the type selection dialog.
            Return "Gemini"
        End Get
    End Property


    Public Overrides ReadOnly Property ServerTypeName() As String
        Get
            Return Me.ServerType
        End Get
    End Property

    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get
            Return muctlServerControl
        End Get
    End Property

    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            ' Each read builds a new Image from the embedded icon resource stream.
            Return System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.gemini_15.ico"))
        End Get
    End Property

    Public Overrides ReadOnly Property Editable() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property SingleInstance() As Boolean
        Get
            ' False lets the type selection dialog offer this type again even when Gemini servers
            ' already exist.
            Return False
        End Get
    End Property


    Public Sub New()
        muctlServerControl = New uctlGeminiServerControl
    End Sub


    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' CType throws InvalidCastException if a server of another type is passed.
        Dim objGeminiServer As clsGeminiServer = CType(objServer, clsGeminiServer)
        ' All keys share one section per index, e.g. index 3 writes to "Server_3"; LoadServer must
        ' be called with the same index to find them.
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", Me.ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objGeminiServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objGeminiServer.URL)
        ' CStr of a Boolean gives "True" or "False", which CBool in LoadServer converts back.
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", CStr(objGeminiServer.UseProxy))
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objGeminiServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", CStr(objGeminiServer.ProxyPort))
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", CStr(objGeminiServer.UseLoginUser))
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objGeminiServer.UserName)
        ' Only the encrypted password is stored; LoadServer passes the stored text through
        ' clsHelper.Decrypt.
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objGeminiServer.Password))
    End Sub

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        Dim strServerName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        ' Missing keys fall back to no proxy, port 8080 and no login user. CBool and CInt throw if
        ' the stored text cannot be converted.
        Dim blnUseProxy As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", CStr(False)))
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        Dim intProxyPort As Integer = CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", CStr(8080)))
        Dim blnUseLoginUser As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", CStr(False)))
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

        ' The settings index becomes the server's Index, so a later SaveServer with that index
        ' writes back to the same section.
        Return New clsGeminiServer(intServerIndex, Me.ServerType, strServerName, strURL, blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))
    End Function


    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        ' The dialog receives the current server and this factory; Using disposes it whichever
        ' button closes it.
        Using objForm As New frmGeminiServerEdit(CType(objServer, clsGeminiServer), Me)
            If objForm.ShowDialog(objFormOwner) = System.Windows.Forms.DialogResult.OK Then
                ' The replacement keeps the old Index and reaches the caller through the ByRef
                ' parameter. On cancel objServer is left as it was and False is returned.
                objServer = New clsGeminiServer(objServer.Index, Me.ServerType, objForm.ServerName, objForm.URL, objForm.UseProxy, _
                objForm.ProxyAddress, objForm.ProxyPort, objForm.UseLoginUser, objForm.UserName, objForm.Password)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        ' objServer is cast as in EditServer; a Nothing reference casts to Nothing.
        Using objForm As New frmGeminiServerEdit(CType(objServer, clsGeminiServer), Me)
            If objForm.ShowDialog(objFormOwner) = System.Windows.Forms.DialogResult.OK Then
                ' The new server takes the caller's intNewIndex, not any index on objServer.
                objServer = New clsGeminiServer(intNewIndex, Me.ServerType, objForm.ServerName, objForm.URL, objForm.UseProxy, _
                objForm.ProxyAddress, objForm.ProxyPort, objForm.UseLoginUser, objForm.UserName, objForm.Password)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

End Class
