''' <summary>
''' Holds one user-defined command: the constructor stores an index, a name, a URL and a
''' clsShortcut, and the read-only properties return them unchanged, so the values are fixed once
''' the command is created. The settings form reads Shortcut from each command when it checks for
''' key combinations used twice.
''' </summary>
Public Class clsCustomCommand

#Region "Variables"

    Private mintIndex As Integer
    Private mstrName As String
    Private mstrURL As String
    Private mobjShortcut As clsShortcut

#End Region

#Region "Properties"

    Public ReadOnly Property Index() As Integer
        Get
            Return mintIndex
        End Get
    End Property


    Public ReadOnly Property CommandName() As String
        Get
            Return mstrName
        End Get
    End Property

    Public ReadOnly Property URL() As String
        Get
            Return mstrURL
        End Get
    End Property

    Public ReadOnly Property Shortcut() As clsShortcut
        Get
            Return mobjShortcut
        End Get
    End Property

#End Region

#Region "Methods"

    Public Sub New(ByVal intIndex As Integer, ByVal strName As String, ByVal strURL As String, ByVal objShortcut As clsShortcut)
        mintIndex = intIndex
        mstrName = strName
        mstrURL = strURL
        mobjShortcut = objShortcut
    End Sub

#End Region

End Class
