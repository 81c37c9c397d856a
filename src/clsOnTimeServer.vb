''' <summary>
''' OnTime server
''' </summary>
''' <remarks></remarks>
Public Class clsOnTimeServer
    Inherits clsServer

    Private mstrServerName As String
    Private mstrURL As String
    Private mguidSecurityToken As Guid

    ''' <summary>
    ''' New
    ''' </summary>
    ''' <param name="intIndex"></param>
    ''' <param name="strServerType"></param>
    ''' <param name="strServerName"></param>
    ''' <param name="strURL"></param>
    ''' <param name="guidSecurityToken"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal intIndex As Integer, ByVal strServerType As String, ByVal strServerName As String, ByVal strURL As String, ByVal guidSecurityToken As Guid)

        ' The base class keeps index, type and name.
        MyBase.New(intIndex, strServerType, strServerName)

        mstrURL = strURL
        mguidSecurityToken = guidSecurityToken

    End Sub

    ''' <summary>
    ''' Server settings
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property ServerSettings() As String
        Get

            ' This reads as the translated URL label, the URL, a comma, then the token label and
            ' the GUID in its default hyphenated form.
            Return clsNLS.NLS.GetTranslation(137) + ": " + mstrURL + ", " + clsNLS.NLS.GetTranslation(178) + ": " + mguidSecurityToken.ToString()

        End Get
    End Property

    ''' <summary>
    ''' Description Line 1
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides ReadOnly Property Description1() As String
        Get

            ' The second description line is the URL alone.
            Return URL

        End Get
    End Property

    ''' <summary>
    ''' URL
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property URL() As String
        Get

            Return mstrURL

        End Get
    End Property

    ''' <summary>
    ''' SecurityToken
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SecurityToken() As Guid
        Get

            Return mguidSecurityToken

        End Get
    End Property

End Class
