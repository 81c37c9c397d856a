''' <summary>
''' Immutable event payload that carries one chosen or hovered Color to event handlers.
''' </summary>
Public Class clsColorEventArgs

    Private mobjColor As Color

    Public ReadOnly Property Color() As Color
        Get
            Return mobjColor
        End Get
    End Property

    Public Sub New(ByVal objColor As Color)
        mobjColor = objColor
    End Sub

End Class
