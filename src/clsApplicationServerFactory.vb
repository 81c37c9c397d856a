' Creates, stores and edits application servers. LoadServer and SaveServer map each server to a
' settings section named Server_ followed by its index, with Name and Command keys, so index 3
' reads and writes section Server_3. EditServer and NewServer both show the same edit dialog. Only
' when it closes with OK do they replace the ByRef server with a new instance built from the
' dialog fields; on any other result the server is left as it was and False is returned. One
' control instance, created in the constructor, serves every server of this type.
Imports System.Reflection
Public Class clsApplicationServerFactory
    Inherits clsServerFactory

    ''' <summary>
    ''' Created once in the constructor and returned by ServerControl on every access, so all
    ''' servers made by this factory share one control instance.
    ''' </summary>
    Private muctlServerControl As uctlServerControl

    Public Overrides ReadOnly Property ServerType() As String
        Get
            ' Untranslated type key, passed to each new server and written to the Type setting by
            ' SaveServer, unlike the translated ServerTypeName.
            Return "Application"
        End Get
    End Property

    Public Overrides ReadOnly Property ServerTypeName() As String
        Get
            Return clsNLS.NLS.GetTranslation(219)
        End Get
    End Property

    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get
            Return muctlServerControl
        End Get
    End Property

    Public Overrides ReadOnly Property Image15() As Image
        Get
            ' Decodes the embedded icon stream on each access, so every call returns a new Image
            ' object.
            Return Image.FromStream(Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.puzzle_15.ico"))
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
        muctlServerControl = New uctlApplicationServerControl
    End Sub

    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer
        Dim objServer As clsServer
        Dim strName As String
        Dim strCommand As String

        ' Both keys are read from the same Server_<index> section, with an empty string passed as
        ' the fallback value.
        strName = objSettingsValues.GetSetting("Server_" & intServerIndex, "Name", "")
        strCommand = objSettingsValues.GetSetting("Server_" & intServerIndex, "Command", "")

        objServer = New clsApplicationServer(intServerIndex, Me.ServerType, strName, strCommand)
        Return objServer

    End Function

    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As RallaLin.clsServer)
        Dim objApplicationServer As clsApplicationServer

        ' CType throws an InvalidCastException if the server passed in is of another server class.
        objApplicationServer = CType(objServer, clsApplicationServer)

        ' Type is written alongside Name and Command, although LoadServer here reads back only
        ' Name and Command.
        objSettingsValues.SetSetting("Server_" & intIndex, "Type", Me.ServerType)
        objSettingsValues.SetSetting("Server_" & intIndex, "Name", objApplicationServer.ServerName)
        objSettingsValues.SetSetting("Server_" & intIndex, "Command", objApplicationServer.Command)
    End Sub

    Public Overrides Function EditServer(ByRef objServer As RallaLin.clsServer, ByVal objFormOwner As System.Windows.Forms.IWin32Window) As Boolean
        Dim objForm As frmApplicationServerEdit

        objForm = New frmApplicationServerEdit(CType(objServer, clsApplicationServer), Me)

        Try
            If objForm.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' A new instance is assigned to the ByRef parameter instead of changing the old
                ' one, keeping the original index so the saved section number stays the same.
                objServer = New clsApplicationServer(objServer.Index, Me.ServerType, objForm.ServerName, objForm.Command)
                Return True
            Else
                Return False
            End If
        Finally
            ' Runs on both the OK and the cancel path, including the Returns inside Try, so the
            ' dialog is always disposed.
            If Not objForm Is Nothing Then objForm.Dispose()
        End Try

    End Function

    Public Overrides Function NewServer(ByVal objFormOwner As System.Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As RallaLin.clsServer) As Boolean
        Dim objForm As frmApplicationServerEdit

        ' The incoming server goes to the dialog, which fills its fields from it when it is not
        ' Nothing and otherwise pre-fills the name with the translated type name.
        objForm = New frmApplicationServerEdit(CType(objServer, clsApplicationServer), Me)

        Try
            If objForm.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' The new server takes the index supplied by the caller, not one from the server
                ' that was passed in.
                objServer = New clsApplicationServer(intNewIndex, Me.ServerType, objForm.ServerName, objForm.Command)
                Return True
            Else
                Return False
            End If
        Finally
            If Not objForm Is Nothing Then objForm.Dispose()
        End Try

    End Function

End Class
