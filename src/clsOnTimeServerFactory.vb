''' <summary>
''' OnTime server factory
''' </summary>
''' <remarks></remarks>
Public Class clsOnTimeServerFactory
    Inherits clsServerFactory

    ''' <summary>
    ''' This field is created once in the constructor and returned unchanged by ServerControl, so
    ''' every caller of that property shares the same uctlOnTimeServerControl instance.
    ''' </summary>
    Private muctlServerControl As uctlServerControl

    ''' <summary>
    ''' Server type
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property ServerType() As String
        Get

            ' This literal is both ServerType and ServerTypeName, and SaveServer writes it as the
            ' Type value of each saved section.
            Return "OnTime"

        End Get
    End Property

    ''' <summary>
    ''' Server type name
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property ServerTypeName() As String
        Get

            Return ServerType

        End Get
    End Property

    ''' <summary>
    ''' Server control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property ServerControl() As uctlServerControl
        Get

            Return muctlServerControl

        End Get
    End Property

    ''' <summary>
    ''' Image
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property Image15() As System.Drawing.Image
        Get

            ' Each call opens the embedded icon resource again and builds a new Image from it. If
            ' the resource name does not match, GetManifestResourceStream returns Nothing and
            ' Image.FromStream throws.
            Return Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.ontime_15.ico"))

        End Get
    End Property

    ''' <summary>
    ''' Editable
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property Editable() As Boolean
        Get

            Return True

        End Get
    End Property

    ''' <summary>
    ''' Single instance
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property SingleInstance() As Boolean
        Get

            Return False

        End Get
    End Property

    ''' <summary>
    ''' New
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.new()

        muctlServerControl = New uctlOnTimeServerControl()

    End Sub

    ''' <summary>
    ''' Load server
    ''' </summary>
    ''' <param name="objSettingsValues"></param>
    ''' <param name="intServerIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function LoadServer(ByVal objSettingsValues As clsSettingsValues, ByVal intServerIndex As Integer) As clsServer

        ' Each server lives in its own settings section named from its index, so index 3 reads
        ' Name and URL from section Server_3. A missing value falls back to the empty string.
        Dim strServerName As String = objSettingsValues.GetSetting("Server_" + intServerIndex.ToString(), "Name", "")
        Dim strURL As String = objSettingsValues.GetSetting("Server_" + intServerIndex.ToString(), "URL", "")
        ' A missing token defaults to the string of Guid.Empty, which parses back to Guid.Empty. A
        ' stored value that is not a valid Guid string makes the Guid constructor throw a
        ' FormatException.
        Dim guidSecurityToken As New Guid(objSettingsValues.GetSetting("Server_" + intServerIndex.ToString(), "SecurityToken", Guid.Empty.ToString()))

        ' The index passed in becomes the server's own index, matching the section it was read
        ' from.
        Dim objServer As clsServer = New clsOnTimeServer(intServerIndex, ServerType, strServerName, strURL, guidSecurityToken)

        Return objServer

    End Function

    ''' <summary>
    ''' Save server
    ''' </summary>
    ''' <param name="objSettingsValues"></param>
    ''' <param name="intIndex"></param>
    ''' <param name="objServer"></param>
    ''' <remarks></remarks>
    Public Overrides Sub SaveServer(ByVal objSettingsValues As clsSettingsValues, ByVal intIndex As Integer, ByVal objServer As clsServer)

        ' The cast throws InvalidCastException if a server of another type is passed in.
        Dim objOnTimeServer As clsOnTimeServer = CType(objServer, clsOnTimeServer)

        ' Sections are named the same way as in LoadServer, so saving and loading index 3
        ' round-trips Name, URL and the token. The Type value is written here, but LoadServer does
        ' not read it back.
        objSettingsValues.SetSetting("Server_" + intIndex.ToString(), "Type", ServerType)
        objSettingsValues.SetSetting("Server_" + intIndex.ToString(), "Name", objOnTimeServer.ServerName)
        objSettingsValues.SetSetting("Server_" + intIndex.ToString(), "URL", objOnTimeServer.URL)
        objSettingsValues.SetSetting("Server_" + intIndex.ToString(), "SecurityToken", objOnTimeServer.SecurityToken.ToString())

    End Sub

    ''' <summary>
    ''' Edit server
    ''' </summary>
    ''' <param name="objServer"></param>
    ''' <param name="objFormOwner"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function EditServer(ByRef objServer As clsServer, ByVal objFormOwner As Windows.Forms.IWin32Window) As Boolean

        Using objfrmOnTimeServerEdit As New frmOnTimeServerEdit(CType(objServer, clsOnTimeServer), Me)

            If objfrmOnTimeServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' On OK, the ByRef argument is replaced by a new object that keeps the old index,
                ' so the caller sees the edit only through the reassigned reference. On cancel it
                ' stays untouched.
                objServer = New clsOnTimeServer(objServer.Index, ServerType, objfrmOnTimeServerEdit.ServerName, objfrmOnTimeServerEdit.URL, objfrmOnTimeServerEdit.SecurityToken)
                Return True
            Else
                Return False
            End If

        End Using

    End Function

    ''' <summary>
    ''' New server
    ''' </summary>
    ''' <param name="objFormOwner"></param>
    ''' <param name="intNewIndex"></param>
    ''' <param name="objServer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function NewServer(ByVal objFormOwner As Windows.Forms.IWin32Window, ByVal intNewIndex As Integer, ByRef objServer As clsServer) As Boolean

        ' The incoming server is cast and passed to the same edit form that EditServer uses; CType
        ' of Nothing yields Nothing, while a server of another type throws.
        Using objfrmOnTimeServerEdit As New frmOnTimeServerEdit(CType(objServer, clsOnTimeServer), Me)

            If objfrmOnTimeServerEdit.ShowDialog(objFormOwner) = Windows.Forms.DialogResult.OK Then
                ' Unlike EditServer, the new object takes intNewIndex rather than any existing
                ' index.
                objServer = New clsOnTimeServer(intNewIndex, ServerType, objfrmOnTimeServerEdit.ServerName, objfrmOnTimeServerEdit.URL, objfrmOnTimeServerEdit.SecurityToken)
                Return True
            Else
                Return False
            End If

        End Using

    End Function

End Class
