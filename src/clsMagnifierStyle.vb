''' <summary>
''' Pairs a magnifier style value with its display text; a list control holding these objects shows
''' the text from ToString, while Style returns the value.
''' </summary>
Friend Class clsMagnifierStyle

    Private mintStyle As enumMagnifierStyle
    Private mstrText As String

    Public ReadOnly Property Style() As enumMagnifierStyle
        Get
            Return mintStyle
        End Get
    End Property

    Public Sub New(ByVal intStyle As enumMagnifierStyle, ByVal strText As String)
        mintStyle = intStyle
        mstrText = strText
    End Sub

    Public Overrides Function ToString() As String
        Return mstrText
    End Function

End Class
