''' <summary>
''' Converts Elementool server entries between the settings store and clsElementoolServer objects,
''' and runs the edit dialog that creates or changes them. Every key sits under a section named
''' "Server_" plus the server index, so LoadServer and SaveServer must use the same index. The
''' password is saved through clsHelper.Encrypt and read back through clsHelper.Decrypt. EditServer
''' and NewServer replace the caller's server reference with a freshly built object only when the
''' dialog closes with OK.
''' </summary>
Public Class clsElementoolServerFactory
    Inherits clsServerFactory

#Region "Declarations"
    ''' <summary>
    ''' Created once in the constructor, so every read of ServerControl returns this same instance.
    ''' </summary>
    Private muctlServerControl As uctlServerControl
#End Region

#Region "Properties"
    Public ReadOnly Overrides Property ServerType() As String
        Get
            Return "Elementool"
        End Get
    End Property

    Public ReadOnly Overrides Property ServerTypeName() As String
        Get
            Return ServerType
        End Get
    End Property

    Public ReadOnly Overrides Property ServerControl() As uctlServerControl
        Get
            Return muctlServerControl
        End Get
    End Property

    Public ReadOnly Overrides Property Image15() As Image
        Get
            ' Builds a new image from the embedded icon stream on each read, so each caller gets a
            ' separate object.
            Return Bitmap.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.elementool_15.ico"))
        End Get
    End Property

    Public ReadOnly Overrides Property Editable() As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Overrides Property SingleInstance() As Boolean
        Get
            Return False
        End Get
    End Property
#End Region

#Region "Methods"
    Public Sub New()
        muctlServerControl = New uctlElementoolServerControl
    End Sub

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        ' Each missing key falls back to the given default; for example, index 3 reads section
        ' "Server_3", and a server saved without a proxy port gets 8080.
        Dim strName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strAccountName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "AccountName", "")
        ' CBool parses the "True"/"False" text that SaveServer writes with CStr; text that cannot
        ' convert throws InvalidCastException, as does non-numeric port text below.
        Dim blnUseProxy As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", CStr(False)))
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        Dim intProxyPort As Integer = CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", CStr(8080)))
        Dim blnUseLoginUser As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", CStr(False)))
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        ' SaveServer stores the password encrypted, so it is decrypted before the server is built.
        Dim strPassword As String = clsHelper.Decrypt(objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", ""))

        Dim objServer As clsServer = New clsElementoolServer(intServerIndex, ServerType, strName, strAccountName, blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, strPassword)
        Return objServer
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' Throws InvalidCastException if the server is not a clsElementoolServer.
        Dim objElementoolServer As clsElementoolServer = DirectCast(objServer, clsElementoolServer)
        ' Records the factory's type string with the fields, though LoadServer does not read it
        ' back.
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objElementoolServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "AccountName", objElementoolServer.AccountName)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", CStr(objElementoolServer.UseProxy))
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objElementoolServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", CStr(objElementoolServer.ProxyPort))
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", CStr(objElementoolServer.UseLoginUser))
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objElementoolServer.UserName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objElementoolServer.Password))
    End Sub

    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As IWin32Window) As Boolean
        Dim objForm As New frmElementoolServerEdit(DirectCast(objServer, clsElementoolServer), Me)
        Try
            If objForm.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' Builds a new object instead of changing the old one, and keeps the original
                ' Index so the server still saves to the same "Server_" section; on Cancel the
                ' caller's reference is left unchanged.
                objServer = New clsElementoolServer(objServer.Index, ServerType, objForm.ServerName, objForm.AccountName, objForm.UseProxy, objForm.ProxyAddress, objForm.ProxyPort, objForm.UseLoginUser, objForm.UserName, objForm.Password)
                Return True
            Else
                Return False
            End If
        Finally
            ' Runs whether the dialog returned or threw, so the modal form is disposed either way.
            If Not objForm Is Nothing Then objForm.Dispose()
        End Try
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        Dim objForm As New frmElementoolServerEdit(DirectCast(objServer, clsElementoolServer), Me)
        Try
            If objForm.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' Works like EditServer, except that the new object takes the index supplied by
                ' the caller.
                objServer = New clsElementoolServer(intNewIndex, ServerType, objForm.ServerName, objForm.AccountName, objForm.UseProxy, objForm.ProxyAddress, objForm.ProxyPort, objForm.UseLoginUser, objForm.UserName, objForm.Password)
                Return True
            Else
                Return False
            End If
        Finally
            If Not objForm Is Nothing Then objForm.Dispose()
        End Try
    End Function
#End Region

End Class
