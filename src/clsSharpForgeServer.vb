''' <summary>
''' Holds the settings for one SharpForge server entry: its URL, whether a login user is used, and a
''' user name and password. Index, type and display name go to the clsServer base, and the rest stay
''' here behind properties. The factory reads these properties when it saves the entry and builds a
''' new instance whenever the entry is loaded or edited.
''' </summary>
Public Class clsSharpForgeServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrURL As String
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnUseLoginUser As Boolean


    ''' <summary>
    ''' The password must already be plain text here, because LoadServer decrypts the stored value
    ''' before calling this constructor.
    ''' </summary>
    Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String, ByVal blnUseLoginUser As Boolean, ByVal strUserName As String, ByVal strPassword As String)

        MyBase.New(intIndex, strServerType, strServerName)

        mstrURL = strURL
        mblnUseLoginUser = blnUseLoginUser
        mstrUserName = strUserName
        mstrPassword = strPassword

    End Sub

    Public Overrides ReadOnly Property ServerSettings() As String
        Get

            Dim strSettings As String

            ' Builds a one-line summary from translated labels, such as "<label 137>: <URL>,
            ' <label 156>: <user>", and appends the user part only when UseLoginUser is true.
            strSettings = clsNLS.NLS.GetTranslation(137) & ": " & mstrURL
            If UseLoginUser Then strSettings &= ", " & clsNLS.NLS.GetTranslation(156) & ": " & UserName

            Return strSettings

        End Get
    End Property

    ''' <summary>
    ''' The URL serves as the first description line for this server type.
    ''' </summary>
    Public Overrides ReadOnly Property Description1() As String
        Get
            Return URL
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return mstrURL
        End Get
    End Property

    Public Property UserName() As String
        Get
            Return mstrUserName
        End Get
        Set(ByVal strTeamworkUser As String)
            mstrUserName = strTeamworkUser
        End Set
    End Property

    Public Property Password() As String
        Get
            Return mstrPassword
        End Get
        Set(ByVal strTeamworkPassword As String)
            mstrPassword = strTeamworkPassword
        End Set
    End Property

    Public Property UseLoginUser() As Boolean
        Get
            Return mblnUseLoginUser
        End Get
        Set(ByVal blnUseTeamworkLoginUser As Boolean)
            mblnUseLoginUser = blnUseTeamworkLoginUser
        End Set
    End Property

End Class
