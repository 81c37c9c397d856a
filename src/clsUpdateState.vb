''' <summary>
''' Holds the result of an update check: the constructor sets the state together with the version,
''' download URL and file name, and read-only properties expose them. None is the starting value in
''' the checker. Version, URL and FileName may be empty strings when the state is Error.
''' </summary>
Public Class clsUpdateState

    Enum enumUpdateState
        None = 0
        UpdateAvailable = 1
        NoUpdateAvailable = 2
        [Error] = 3
    End Enum

    Private mintState As enumUpdateState
    Private mstrVersion As String
    Private mstrURL As String
    Private mstrFileName As String

    Public ReadOnly Property State() As enumUpdateState
        Get
            Return mintState
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return mstrVersion
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return mstrURL
        End Get
    End Property

    Public ReadOnly Property FileName() As String
        Get
            Return mstrFileName
        End Get
    End Property

    Sub New(ByVal intState As enumUpdateState, ByVal strVersion As String, ByVal strURL As String, ByVal strFileName As String)

        mintState = intState
        mstrVersion = strVersion
        mstrURL = strURL
        mstrFileName = strFileName

    End Sub

End Class
