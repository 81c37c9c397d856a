''' <summary>
''' Builds, stores and edits Skype server entries for the shared server framework. LoadServer and
''' SaveServer read and write the Name and Path values in a settings section named after the server
''' index, and SaveServer also writes Type. EditServer and NewServer show the Skype edit dialog, and
''' on OK they hand back a newly built clsSkypeServer through the ByRef argument. The constructor
''' builds one control instance, and ServerControl returns that same instance every time.
''' </summary>
Public Class clsSkypeServerFactory
    Inherits clsServerFactory

    Private muctlServerControl As uctlServerControl

    Public Overrides ReadOnly Property ServerType() As String
        Get
            Return "Skype"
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
            ' Each read loads the embedded icon again and returns a new Image.
            Return System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.skype_15.ico"))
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

        muctlServerControl = New uctlSkypeServerControl()

    End Sub

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer

        ' The section name follows the index, so index 3 reads Server_3, and a missing value falls
        ' back to an empty string.
        Dim strName As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        Dim strPath As String = objSettingsValues.GetSetting("Server_" & intServerIndex, "Path", "")

        Dim objSkypeServer As clsServer = New clsSkypeServer(intServerIndex, Me.ServerType, strName, strPath)

        Return objSkypeServer

    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)

        ' If the server is of another class, this cast throws InvalidCastException before anything
        ' is written.
        Dim objSkypeServer As clsSkypeServer = CType(objServer, clsSkypeServer)

        objSettingsValues.SetSetting("Server_" & intIndex, "Type", Me.ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objSkypeServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Path", objSkypeServer.Path)

    End Sub

    Public Overrides Function EditServer(ByRef objServer As RallaLin.clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean

        Using frmServerEdit As frmSkypeServerEdit = New frmSkypeServerEdit(CType(objServer, clsSkypeServer))

            If frmServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then

                ' The replacement keeps the old index, takes the type string as its name and takes
                ' its path from the dialog. On Cancel, objServer is left as it was.
                objServer = New clsSkypeServer(objServer.Index, Me.ServerType, Me.ServerType, frmServerEdit.Path)

                Return True

            Else

                Return False

            End If

        End Using

    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As RallaLin.clsServer) As Boolean

        Using frmServerEdit As frmSkypeServerEdit = New frmSkypeServerEdit(CType(objServer, clsSkypeServer))

            If frmServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then

                ' Unlike EditServer, the new entry takes the index supplied by the caller.
                objServer = New clsSkypeServer(intNewIndex, Me.ServerType, Me.ServerType, frmServerEdit.Path)

                Return True

            Else

                Return False

            End If

        End Using

    End Function

End Class
