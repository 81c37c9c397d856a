''' <summary>
''' Immutable event payload that carries one line width, in pixels as drawn, to event handlers.
''' </summary>
Public Class clsLineWidthEventArgs

    Private mintLineWidth As Integer

    Public ReadOnly Property LineWidth() As Integer
        Get
            Return mintLineWidth
        End Get
    End Property

    Public Sub New(ByVal intLineWidth As Integer)
        mintLineWidth = intLineWidth
    End Sub

End Class
