''' <summary>
''' Loads, saves, creates and edits SharpForge server entries for the server list. LoadServer reads
''' the keys of the "Server_&lt;index&gt;" settings section and decrypts the password, while
''' SaveServer writes the same keys back and encrypts the password, so key names must match in both.
''' EditServer and NewServer show frmSharpForgeServerEdit and, on OK, replace the caller's reference
''' with a new clsSharpForgeServer built from the form's fields. A single
''' uctlSharpForgeServerControl is created per factory and handed out on every ServerControl call.
''' </summary>
Public Class clsSharpForgeServerFactory
    Inherits clsServerFactory

    Private muctlServerControl As uctlServerControl
    Sub New()
        muctlServerControl = New uctlSharpForgeServerControl
    End Sub

    Public Overrides ReadOnly Property ServerType() As String
        Get
            ' SaveServer stores this string as the entry's "Type" key, and ServerTypeName returns
            ' it too.
            Return "SharpForge"
        End Get
    End Property

    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get
            Return muctlServerControl
        End Get
    End Property

    Public Overrides ReadOnly Property ServerTypeName() As String
        Get
            Return ServerType
        End Get
    End Property

    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            Dim objAssembly As System.Reflection.Assembly
            objAssembly = System.Reflection.Assembly.GetExecutingAssembly
            ' The resource name must match the embedded icon's manifest name, or
            ' GetManifestResourceStream returns Nothing and FromStream throws; each call creates a
            ' new Image.
            Return System.Drawing.Image.FromStream(objAssembly.GetManifestResourceStream("RallaLin.sharpforge_15.ico"))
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

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        Dim strServerName As String
        Dim strURL As String
        Dim blnUseLoginUser As Boolean
        Dim strUserName As String
        Dim strPassword As String
        Dim objServer As clsServer

        ' Each key lives in the section for its index, so index 3 reads "Server_3"; a missing key
        ' falls back to an empty string or False.
        strServerName = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        strURL = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")
        blnUseLoginUser = objSettingsValues.GetSetting("Server_" & intServerIndex, "UseLoginUser", False)
        strUserName = objSettingsValues.GetSetting("Server_" & intServerIndex, "UserName", "")
        strPassword = objSettingsValues.GetSetting("Server_" & intServerIndex, "Password", "")

        ' The stored password is decrypted here so the server object only ever holds it in plain
        ' form.
        objServer = New clsSharpForgeServer(intServerIndex, ServerType, strServerName, strURL, blnUseLoginUser, strUserName, clsHelper.Decrypt(strPassword))

        Return objServer

    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)

        Dim objSharpForgeServer As clsSharpForgeServer

        ' This is an implicit narrowing conversion, so passing any other clsServer subtype throws
        ' an InvalidCastException.
        objSharpForgeServer = objServer

        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objSharpForgeServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objSharpForgeServer.URL)
        objSettingsValues.SetSetting("Server_" & intIndex, "UseLoginUser", objSharpForgeServer.UseLoginUser)
        objSettingsValues.SetSetting("Server_" & intIndex, "UserName", objSharpForgeServer.UserName)
        ' The password is encrypted on write to mirror the Decrypt call in LoadServer.
        objSettingsValues.SetSetting("Server_" & intIndex, "Password", clsHelper.Encrypt(objSharpForgeServer.Password))

    End Sub

    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean

        Using objfrmSharpForgeServerEdit As New frmSharpForgeServerEdit(objServer, Me)
            If objfrmSharpForgeServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then
                ' A new object replaces the caller's reference instead of changing the old one,
                ' and it keeps the original Index; on Cancel, objServer is left untouched.
                objServer = New clsSharpForgeServer(objServer.Index, ServerType, objfrmSharpForgeServerEdit.ServerName, objfrmSharpForgeServerEdit.URL, objfrmSharpForgeServerEdit.UseLoginUser, objfrmSharpForgeServerEdit.UserName, objfrmSharpForgeServerEdit.Password)
                Return True
            Else
                Return False
            End If
        End Using


    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean

        Using objfrmSharpForgeServerEdit As New frmSharpForgeServerEdit(objServer, Me)
            If objfrmSharpForgeServerEdit.ShowDialog(objFormOwner) = DialogResult.OK Then
                ' The new entry gets intNewIndex, while whatever objServer held before is only
                ' passed to the form.
                objServer = New clsSharpForgeServer(intNewIndex, ServerType, objfrmSharpForgeServerEdit.ServerName, objfrmSharpForgeServerEdit.URL, objfrmSharpForgeServerEdit.UseLoginUser, objfrmSharpForgeServerEdit.UserName, objfrmSharpForgeServerEdit.Password)
                Return True
            Else
                Return False
            End If
        End Using

    End Function
End Class
