''' <summary>
''' One entry of the editor's screenshot list: the screenshot and the caption of its button. It is
''' stored in the button's Tag.
''' </summary>
Public Class clsScreenshotButton

    Private mobjScreenshot As clsScreenCapture.clsScreenshot
    Private mstrText As String

    Public ReadOnly Property Screenshot() As clsScreenCapture.clsScreenshot
        Get
            Return mobjScreenshot
        End Get
    End Property

    Public ReadOnly Property Text() As String
        Get
            Return mstrText
        End Get
    End Property

    Public Sub New(ByVal objScreenshot As clsScreenCapture.clsScreenshot, ByVal strText As String)
        mobjScreenshot = objScreenshot
        mstrText = strText
    End Sub

End Class
