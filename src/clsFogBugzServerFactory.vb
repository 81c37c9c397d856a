' Creates, edits, saves and reloads FogBugz server entries and supplies their type name, editing
' control and icon. Each entry is stored under a settings section named "Server_" plus its index,
' with keys Type, Name and URL. Type is written on save but not read here. EditServer and
' NewServer open the same edit form, and on OK they hand back a new clsFogBugzServer through the
' ByRef argument instead of changing the existing object.
Imports System
Imports System.Drawing
Imports System.Reflection
Public Class clsFogBugzServerFactory
    Inherits clsServerFactory

    Private muctlServerControl As uctlServerControl

    Public Sub New()

        ' Built once per factory, so ServerControl returns this same control instance every time
        ' it is read.
        muctlServerControl = New uctlFogBugzServerControl

    End Sub

#Region " Overrides "

    Public Overrides ReadOnly Property ServerType() As String
        Get
            ' This string is written to the "Type" key by SaveServer and passed as the type of
            ' every server this factory builds.
            Return "FogBugz"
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
            ' Each read decodes a new Image from the embedded icon resource, so callers get a
            ' separate object every time.
            Return Image.FromStream(Assembly.GetExecutingAssembly().GetManifestResourceStream("RallaLin.fogbugz_15.ico"))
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
        Dim objServer As clsFogBugzServer
        Dim strServerName As String
        Dim strURL As String

        ' Missing keys fall back to an empty string. For example, index 3 reads section
        ' "Server_3", and if it has no URL key the server loads with an empty URL.
        strServerName = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        strURL = objSettingsValues.GetSetting("Server_" & intServerIndex, "URL", "")

        objServer = New clsFogBugzServer(intServerIndex, ServerType, strServerName, strURL)
        Return objServer
    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)
        ' DirectCast throws InvalidCastException if a server of another type is passed in.
        Dim objFogBugzServer As clsFogBugzServer = DirectCast(objServer, clsFogBugzServer)
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objFogBugzServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "URL", objFogBugzServer.URL)
    End Sub

    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Using objForm As New frmFogBugzServerEdit(DirectCast(objServer, clsFogBugzServer), Me)
            If (objForm.ShowDialog(objFormOwner) = DialogResult.OK) Then
                ' The original index is kept while name and URL come from the form. If the dialog
                ' is cancelled, the caller's reference is left as it was.
                objServer = New clsFogBugzServer(objServer.Index, ServerType, objForm.ServerName, objForm.URL)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean
        ' A Nothing objServer casts to Nothing. On OK the new server takes intNewIndex rather than
        ' any index from the object passed in.
        Using objForm As New frmFogBugzServerEdit(DirectCast(objServer, clsFogBugzServer), Me)
            If objForm.ShowDialog(objFormOwner) = DialogResult.OK Then
                objServer = New clsFogBugzServer(intNewIndex, ServerType, objForm.ServerName, objForm.URL)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

#End Region

End Class
