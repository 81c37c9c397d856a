' Creates, loads, saves and edits MantisBT server entries for the generic server list. LoadServer
' and SaveServer use the same "Server_<index>" settings section and key names, so one writes what
' the other reads. The password is stored through Encrypt and read back through Decrypt, while the
' clsMantisServer instance holds it in readable form. EditServer and NewServer show
' frmMantisServerEdit modally and, on OK, replace the caller's ByRef server with a new instance
' built from the form.
Imports System.Reflection

Public Class clsMantisServerFactory

    Inherits clsServerFactory

#Region "Members"
    Private muctlServerControl As uctlServerControl
#End Region

#Region "Properties"
    Public Overrides ReadOnly Property ServerType() As String
        Get
            Return "MantisBT"
        End Get
    End Property

    Public Overrides ReadOnly Property ServerTypeName() As String
        Get
            Return ServerType
        End Get
    End Property

    'main control
    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get
            Return muctlServerControl
        End Get
    End Property

    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            ' Each read opens the embedded icon stream again and returns a new Image object.
            Return Image.FromStream(Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.mantis_15.ico"))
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

#Region "Constructor"
    Public Sub New()
        ' One uctlMantisServerControl instance is made per factory and returned by every
        ' ServerControl read.
        muctlServerControl = New uctlMantisServerControl
    End Sub
#End Region

#Region "Methods"
    'Load server from settings
    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer

        Dim objServer As clsServer 'return value

        ' The section key joins the prefix and index, so index 3 reads from "Server_3". Missing
        ' keys fall back to the defaults given here.
        Dim strServerName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")

        'server settings
        Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        Dim blnUseProxy As Boolean = objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", False)
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        ' An entry saved without a proxy port loads with 8080.
        Dim intProxyPort As Integer = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", 8080)
        Dim blnUseLoginUser As Boolean = objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", False)
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

        ' The stored password is decrypted here, so the in-memory server and the edit form work
        ' with readable text.
        objServer = New clsMantisServer(intServerIndex, ServerType, strServerName, strURL, blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, Decrypt(strPassword))
        Return objServer
    End Function

    'Save server to settings
    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' This implicit downcast throws InvalidCastException at run time when given a server of
        ' another type.
        Dim objMantisServer As clsMantisServer = objServer

        ' Type is written here but not read by LoadServer, since the factory has to be chosen
        ' before LoadServer is called.
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objMantisServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objMantisServer.URL)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", objMantisServer.UseProxy)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objMantisServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", objMantisServer.ProxyPort)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", objMantisServer.UseLoginUser)
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objMantisServer.UserName)
        ' Encrypt here mirrors the Decrypt in LoadServer. If only one of them were changed, saved
        ' passwords would no longer load.
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", Encrypt(objMantisServer.Password))
    End Sub

    'Edit server
    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Dim frmServerEdit As New frmMantisServerEdit(objServer, Me)
        Try
            If frmServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then

                ' The server keeps its old Index so that saving it writes to the same settings
                ' section. The form's password goes in as it is, without decryption.
                objServer = New clsMantisServer(objServer.Index, ServerType, frmServerEdit.ServerName, _
                frmServerEdit.URL, frmServerEdit.UseProxy, frmServerEdit.ProxyAddress, frmServerEdit.ProxyPort, _
                frmServerEdit.UseLoginUser, frmServerEdit.UserName, frmServerEdit.Password)

                Return True

            Else
                Return False
            End If
        Finally
            ' Forms shown with ShowDialog are not disposed when they close, so the form is
            ' disposed here on every path, including exceptions.
            If Not frmServerEdit Is Nothing Then frmServerEdit.Dispose()
        End Try

    End Function

    'New
    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean

        ' The same edit form serves new servers, and objServer is passed in whatever state the
        ' caller gives it.
        Dim frmServerEdit As New frmMantisServerEdit(objServer, Me)

       
        Try

            If frmServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then

                ' A new entry takes the index chosen by the caller, not one taken from objServer.
                objServer = New clsMantisServer(intNewIndex, ServerType, frmServerEdit.ServerName, _
                 frmServerEdit.URL, frmServerEdit.UseProxy, frmServerEdit.ProxyAddress, frmServerEdit.ProxyPort, _
                frmServerEdit.UseLoginUser, frmServerEdit.UserName, frmServerEdit.Password)

                Return True

            Else
                Return False
            End If
        Finally
            If Not frmServerEdit Is Nothing Then frmServerEdit.Dispose()
        End Try

    End Function

#End Region

End Class
