''' <summary>
''' Holds the server that a send targets and lets code that performs a send report its progress and
''' result to the host through events. A typical sequence is BeginSending with the server name,
''' ShowProgress and HideProgress around the work, then EndSending with the result. GetImage pulls
''' the picture to send from the host by raising GetImageRequest.
''' </summary>
Public Class uctlServerControl

    ''' <summary>
    ''' Backing field for the Server property. It is not checked for Nothing here.
    ''' </summary>
    Private mobjServer As clsServer

    Public Delegate Sub BeginSendingEventHandler(ByVal sender As Object, ByVal e As clsBeginSendingEventArgs)
    Public Delegate Sub ShowProgressEventHandler(ByVal sender As Object, ByVal e As clsSendProgressEventArgs)
    Public Delegate Sub HideProgressEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub EndSendingEventHandler(ByVal sender As Object, ByVal e As clsEndSendingEventArgs)
    Public Delegate Sub GetImageRequestEventHandler(ByVal sender As Object, ByRef e As clsGetImageEventArgs)

    Public Event BeginSending As BeginSendingEventHandler
    Public Event ShowProgress As ShowProgressEventHandler
    Public Event HideProgress As HideProgressEventHandler
    Public Event EndSending As EndSendingEventHandler
    Public Event GetImageRequest As GetImageRequestEventHandler

    Public Property Server() As clsServer
        Get
            Return mobjServer
        End Get
        Set(ByVal Value As clsServer)
            mobjServer = Value
        End Set
    End Property

    Public Sub RaiseBeginSending(ByVal strServerName As String)
        RaiseEvent BeginSending(Me, New clsBeginSendingEventArgs(strServerName))
    End Sub

    Public Sub RaiseShowProgress(ByVal strMessage As String)
        RaiseEvent ShowProgress(Me, New clsSendProgressEventArgs(strMessage))
    End Sub

    Public Sub RaiseHideProgress()
        RaiseEvent HideProgress(Me, New System.EventArgs)
    End Sub

    Public Sub RaiseEndSending(ByVal blnSuccessSend As Boolean)
        RaiseEvent EndSending(Me, New clsEndSendingEventArgs(blnSuccessSend))
    End Sub

    ''' <summary>
    ''' Raises GetImageRequest synchronously with a new args object and returns whatever Image a
    ''' handler stored on it. With no handler attached, nothing here assigns Image, so the result is
    ''' whatever clsGetImageEventArgs starts with.
    ''' </summary>
    Public Function GetImage() As Image

        Dim objGetImageEventArgs As New clsGetImageEventArgs()
        RaiseEvent GetImageRequest(Me, objGetImageEventArgs)

        Return objGetImageEventArgs.Image

    End Function

End Class
