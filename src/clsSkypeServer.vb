''' <summary>
''' Holds one Skype server entry. The base class keeps the index, type and name, and this class adds
''' a path, which the settings summary shows after a translated label.
''' </summary>
Public Class clsSkypeServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrPath As String

    Public ReadOnly Overrides Property ServerSettings() As String
        Get
            ' Yields the translated label, a colon and the stored path.
            Return clsNLS.NLS.GetTranslation(206) & ": " & mstrPath
        End Get
    End Property

    Public ReadOnly Overrides Property Description1() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property Path() As String
        Get
            Return mstrPath
        End Get
    End Property

    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strPath As String)

        MyBase.New(intIndex, strServerType, strServerName)

        Me.mstrPath = strPath

    End Sub

End Class
