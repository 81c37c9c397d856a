''' <summary>
''' Creates, loads, saves and edits mail-client destinations for the shared server list. Each
''' destination is stored in a settings section named Server_ followed by its index. LoadServer and
''' SaveServer use the same keys, so a saved destination reads back unchanged. EditServer and
''' NewServer show the same edit form and, on OK, replace the caller's variable with a new
''' clsMailClientServer built from the form's file type.
''' </summary>
Public Class clsMailClientServerFactory
    Inherits clsServerFactory

    Private muctlServerControl As uctlServerControl

    Public Overrides ReadOnly Property ServerType() As String
        Get
            Return "Mail Client"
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

    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get
            ' Loads a new Image from the embedded icon resource on every access.
            Image15 = System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.mail_15.ico"))
        End Get
    End Property

    Public Overrides ReadOnly Property Editable() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property SingleInstance() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Sub New()
        ' One control is created per factory and returned by every ServerControl call.
        muctlServerControl = New uctlMailClientServerControl
    End Sub

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        Dim strName As String
        Dim intFileType As enumMailClientFileType

        strName = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        ' A missing FileType defaults to 1. The stored text goes through CInt before the enum
        ' cast, so a non-numeric value throws.
        intFileType = CType(CInt(objSettingsValues.GetSetting("Server_" & intServerIndex, "FileType", CStr(1))), enumMailClientFileType)

        Return New clsMailClientServer(intServerIndex, Me.ServerType, strName, intFileType)
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' Throws InvalidCastException if objServer is not a clsMailClientServer.
        Dim objMailClientServer As clsMailClientServer = CType(objServer, clsMailClientServer)

        objSettingsValues.SetSetting("Server_" & intIndex, "Type", Me.ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objMailClientServer.ServerName)
        ' The enum is stored as its number, the form LoadServer expects. For example, a file type
        ' of value 2 is written as "2".
        objSettingsValues.SetSetting("Server_" & intIndex, "FileType", CStr(CInt(objMailClientServer.FileType)))
    End Sub

    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Using objForm As New frmMailClientServerEdit(CType(objServer, clsMailClientServer))
            If objForm.ShowDialog(objFormOwner) = DialogResult.OK Then
                ' The old index is kept, but the server type text is passed as the name, so an
                ' edited destination is named Mail Client.
                objServer = New clsMailClientServer(objServer.Index, Me.ServerType, Me.ServerType, objForm.FileType)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        Using objForm As New frmMailClientServerEdit(CType(objServer, clsMailClientServer))
            If objForm.ShowDialog(objFormOwner) = DialogResult.OK Then
                ' Uses the index supplied by the caller, not the one on objServer.
                objServer = New clsMailClientServer(intNewIndex, Me.ServerType, Me.ServerType, objForm.FileType)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

End Class
