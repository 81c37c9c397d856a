''' <summary>
''' A small button that paints one colour swatch, kept at a fixed 18 by 18 pixels.
''' </summary>
Public Class uctlColorButton
    Inherits uctlButton

    Private mobjColor As Color
    Public Property Color() As Color
        Get
            Return mobjColor
        End Get
        Set(ByVal Value As Color)
            mobjColor = Value
            Me.Invalidate()
        End Set
    End Property

    Private Sub uctlColor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Any resize is overridden, so the designer cannot change the swatch size.
        Me.Size = New Size(18, 18)
    End Sub

    Private Sub uctlColor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Using objBrush As New System.Drawing.SolidBrush(mobjColor)
            ' The swatch sits 3 px in from the edge. At 18 px it covers pixels 3 to 14, which
            ' leaves room for the button border.
            e.Graphics.FillRectangle(objBrush, 3, 3, Me.Width - 7, Me.Height - 7)
            e.Graphics.DrawRectangle(Pens.Black, 3, 3, Me.Width - 7, Me.Height - 7)
        End Using
    End Sub

End Class
