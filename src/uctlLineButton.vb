''' <summary>
''' A button that draws a horizontal black bar whose thickness equals LineWidth, centred vertically
''' at a fixed height.
''' </summary>
Public Class uctlLineButton
    Inherits uctlButton

    Private mintLineWidth As Integer
    Public Property LineWidth() As Integer
        Get
            Return mintLineWidth
        End Get
        Set(ByVal Value As Integer)
            mintLineWidth = Value
            Me.Invalidate()
        End Set
    End Property

    Private Sub uctlColor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.Height = 20
    End Sub

    Private Sub uctlColor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The bar is centred vertically. At height 20 and width 4, the top is 10 - 2 = 8, so the
        ' bar covers rows 8 to 11.
        e.Graphics.FillRectangle(Brushes.Black, 3, CInt((Me.Height / 2) - (mintLineWidth / 2)), Me.Width - 7, mintLineWidth)
    End Sub

End Class
