' Creates, loads, saves and edits "DoneDone" server definitions for the host's server list.
' LoadServer and SaveServer map one server to a settings section named "Server_" followed by its
' index. The password is written through clsHelper.Encrypt and read back through
' clsHelper.Decrypt. EditServer and NewServer show frmDoneDoneServerEdit modally and, on OK, build
' a fresh clsDoneDoneServer from its fields and return it through the ByRef argument. A single
' uctlDoneDoneServerControl, built in the constructor, is what ServerControl returns for the life
' of the factory.
Imports CounterSoft.Gemini.Commons

Public Class clsDoneDoneServerFactory
    Inherits clsServerFactory

#Region "Public properties"

    ''' <summary>
    ''' Created once in New and returned by every read of ServerControl, so all callers share the
    ''' same control instance.
    ''' </summary>
    Private muctlServerControl As uctlServerControl

    Public Overrides ReadOnly Property ServerType() As String
        Get
            ' This same value is written as the "Type" key of every saved section and passed to
            ' each clsDoneDoneServer built here.
            Return "DoneDone"
        End Get
    End Property

    Public Overrides ReadOnly Property ServerTypeName() As String
        Get
            Return Me.ServerType
        End Get
    End Property
    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get
            Return Me.muctlServerControl
        End Get
    End Property

    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            ' Each read loads a new Image from the embedded resource. The name must match the
            ' manifest resource name exactly, or GetManifestResourceStream returns Nothing and
            ' FromStream fails.
            Return Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.donedone_15.ico"))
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

#End Region


#Region "New"

    Public Sub New()
        Me.muctlServerControl = New uctlDoneDoneServerControl
    End Sub

#End Region

#Region "Public methods"

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        ' Each key falls back to a default when absent, so an empty section yields a server with
        ' empty name, URL and credentials, no proxy and port 8080.
        Dim strName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        ' CBool and CInt convert the stored text, so a value that is not a valid Boolean or
        ' integer raises InvalidCastException rather than falling back to the default.
        Dim blnUseProxy As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", CStr(False)))
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        Dim intProxyPort As Integer = CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", CStr(8080)))
        Dim blnUseLoginUser As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", CStr(False)))
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

        ' The stored password is decrypted here as the inverse of the Encrypt call in SaveServer,
        ' so a save followed by a load with the same index returns the same field values.
        Return New clsDoneDoneServer(intServerIndex, Me.ServerType, strName, strURL, blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' This is an implicit narrowing conversion: an objServer that is not a clsDoneDoneServer
        ' raises InvalidCastException before any setting is written.
        Dim objDoneDoneServer As clsDoneDoneServer = objServer
        ' Type is written here but not read back by LoadServer; every other key mirrors one read
        ' in LoadServer.
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", Me.ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objDoneDoneServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objDoneDoneServer.URL)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", CStr(objDoneDoneServer.UseProxy))
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objDoneDoneServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", CStr(objDoneDoneServer.ProxyPort))
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", CStr(objDoneDoneServer.UseLoginUser))
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objDoneDoneServer.UserName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objDoneDoneServer.Password))
    End Sub



    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Using frmServerEdit As New frmDoneDoneServerEdit(objServer, Me)
            If frmServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' The existing Index is kept so the edited server maps to the same settings
                ' section on the next save. The password is passed in as typed and is only
                ' encrypted in SaveServer.
                objServer = New clsDoneDoneServer(objServer.Index, Me.ServerType, frmServerEdit.ServerName, frmServerEdit.URL, frmServerEdit.UseProxy, frmServerEdit.ProxyAddress, frmServerEdit.ProxyPort, frmServerEdit.UseLoginUser, frmServerEdit.UserName, frmServerEdit.Password)
                Return True
            Else
                ' On cancel objServer is left unchanged, and False tells the caller nothing was
                ' edited.
                Return False
            End If
        End Using
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        ' The form receives the incoming objServer as its starting value, while the result built
        ' below takes intNewIndex as its index.
        Using frmServerEdit As New frmDoneDoneServerEdit(objServer, Me)
            If frmServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                objServer = New clsDoneDoneServer(intNewIndex, Me.ServerType, frmServerEdit.ServerName, frmServerEdit.URL, frmServerEdit.UseProxy, frmServerEdit.ProxyAddress, frmServerEdit.ProxyPort, frmServerEdit.UseLoginUser, frmServerEdit.UserName, frmServerEdit.Password)
                Return True
            Else
                Return False
            End If
        End Using
    End Function


#End Region

End Class
