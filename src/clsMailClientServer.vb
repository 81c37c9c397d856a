''' <summary>
''' Holds one configured mail-client destination. The index, type and name go to the base class, and
''' this class keeps the mail-client file type itself. ServerSettings shows that file type after a
''' translated label, and Description1 is always empty.
''' </summary>
Public Class clsMailClientServer
    Inherits clsServer

    Private mstrServerName As String
    Private mintFileType As enumMailClientFileType

    Public Overrides ReadOnly Property ServerSettings() As String
        Get
            Dim strReturn As String = NLS.GetTranslation(228) & ": " & FileType.ToString

            Return strReturn
        End Get
    End Property

    Public Overrides ReadOnly Property Description1() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property FileType() As enumMailClientFileType
        Get
            Return mintFileType
        End Get
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal intFileType As enumMailClientFileType)
        MyBase.New(intIndex, strServerType, strServerName)
        mintFileType = intFileType
    End Sub

End Class
