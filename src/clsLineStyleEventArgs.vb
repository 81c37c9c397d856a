''' <summary>
''' Carries one enumLineStyle value, fixed when constructed and read-only afterwards, as the payload
''' of line-style events.
''' </summary>
Public Class clsLineStyleEventArgs
    Private mintLineStyle As enumLineStyle
    Public ReadOnly Property LineStyle() As enumLineStyle
        Get
            Return mintLineStyle
        End Get
    End Property
    Public Sub New(ByVal intLineStyle As enumLineStyle)
        mintLineStyle = intLineStyle
    End Sub
End Class
