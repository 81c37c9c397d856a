''' <summary>
''' Abstract base for every configured server entry, keeping its position index, type key and
''' display name. Each subclass must supply a settings summary and a description line, and ToString
''' joins name and type for display.
''' </summary>
Public MustInherit Class clsServer

    Private mintIndex As Integer
    Private mstrServerType As String
    Private mstrServerName As String

    ''' <summary>
    ''' This is the only writable field, so an entry can be renumbered later, while name and type
    ''' come from the constructor alone.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Return mintIndex
        End Get
        Set(ByVal value As Integer)
            mintIndex = value
        End Set
    End Property

    Public ReadOnly Property ServerName() As String
        Get
            Return mstrServerName
        End Get
    End Property

    Public ReadOnly Property ServerType() As String
        Get
            Return mstrServerType
        End Get
    End Property

    Public MustOverride ReadOnly Property ServerSettings() As String

    Public MustOverride ReadOnly Property Description1 As String

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String)

        mintIndex = intIndex
        mstrServerType = strServerType
        mstrServerName = strServerName

    End Sub

    Public Overrides Function ToString() As String
        ' For example, name "Main" with type "X" gives "Main (X)".
        Return ServerName & " (" & ServerType & ")"
    End Function

End Class
