''' <summary>
''' Creates, stores and edits BugTracker.NET server entries for the application's generic server
''' framework. LoadServer reads one entry from a "Server_&lt;index&gt;" settings section, and
''' SaveServer writes the same keys back. The password goes through clsHelper.Decrypt on load and
''' clsHelper.Encrypt on save. EditServer and NewServer show frmBugTrackerNetServerEdit with this
''' factory. On OK they replace the caller's reference with a new clsBugTrackerNetServer. The
''' settings control is built once in the constructor and returned by ServerControl.
''' </summary>
Public Class clsBugTrackerNetServerFactory : Inherits clsServerFactory


#Region "Constructor"

    Public Sub New()

        ' Built once per factory, so every ServerControl read returns this same control instance.
        muctlServerControl = New uctlBugTrackerNetServerControl
    End Sub

#End Region

#Region "Properties"

    Private muctlServerControl As uctlServerControl

#End Region

#Region "Overriden Properties"

    Public Overrides ReadOnly Property ServerType() As String
        Get
            Return "BugTracker.NET"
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
            ' Each read reopens the embedded resource stream and builds a new Image, so callers
            ' get a separate object per call.
            Return Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.bugtrackernet_15.ico"))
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

#Region "Overridden methods"

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer

        ' Keys live in a section named from the index, so index 3 reads "Server_3". Missing keys
        ' fall back to the defaults given: empty strings, no proxy, port 8080 and no login user.
        Dim strName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strURL As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        ' CBool and CInt convert stored values, and text that cannot be converted throws an
        ' InvalidCastException out of this method.
        Dim blnUseProxy As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseProxy", False))
        Dim strProxyAddress As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyAddress", "")
        Dim intProxyPort As Integer = CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "ProxyPort", 8080))
        Dim blnUseLoginUser As Boolean = CBool(objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", False))
        Dim strUserName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        Dim strPassword As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

        ' The "Type" key that SaveServer writes is not read here, because the type comes from this
        ' factory. The stored password is decrypted before the server is built.
        Return New clsBugTrackerNetServer(intServerIndex, ServerType, strName, strURL, blnUseProxy, strProxyAddress, intProxyPort, blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' This is an implicit narrowing conversion: objServer must be a clsBugTrackerNetServer, or
        ' the assignment throws an InvalidCastException.
        Dim objBugTrackerNetServer As clsBugTrackerNetServer = objServer

        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objBugTrackerNetServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objBugTrackerNetServer.URL)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseProxy", objBugTrackerNetServer.UseProxy)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyAddress", objBugTrackerNetServer.ProxyAddress)
        objSettingsValues.SetSetting("Server_" & intIndex, "ProxyPort", objBugTrackerNetServer.ProxyPort)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", objBugTrackerNetServer.UseLoginUser)
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objBugTrackerNetServer.UserName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objBugTrackerNetServer.Password))
    End Sub

    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean

        Using fEdit As New frmBugTrackerNetServerEdit(objServer, Me)
            If fEdit.ShowDialog(objFormOwner) = System.Windows.Forms.DialogResult.OK Then
                ' On OK the caller's ByRef reference is replaced by a new object that keeps the
                ' original Index. The password is used as entered, since encryption happens only
                ' in SaveServer.
                objServer = New clsBugTrackerNetServer(objServer.Index, ServerType, fEdit.ServerName, fEdit.URL, fEdit.UseProxy, fEdit.ProxyAddress, fEdit.ProxyPort, fEdit.UseLoginUser, fEdit.UserName, fEdit.Password)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean

        ' The incoming objServer gives the form its starting state. The result is numbered with
        ' intNewIndex, not with any index objServer may carry.
        Using fEdit As New frmBugTrackerNetServerEdit(objServer, Me)
            If fEdit.ShowDialog(objFormOwner) = System.Windows.Forms.DialogResult.OK Then
                objServer = New clsBugTrackerNetServer(intNewIndex, ServerType, fEdit.ServerName, fEdit.URL, fEdit.UseProxy, fEdit.ProxyAddress, fEdit.ProxyPort, fEdit.UseLoginUser, fEdit.UserName, fEdit.Password)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

#End Region

End Class
