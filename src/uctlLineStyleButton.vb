''' <summary>
''' Draws one selectable line-style entry as a fixed-height button. Setting LineStyle repaints it,
''' and Paint draws either a centered translated caption for None or a 3-pixel black horizontal line
''' in the matching dash pattern.
''' </summary>
Public Class uctlLineStyleButton
    Inherits uctlButton

    Dim mintLineStyle As enumLineStyle

    Public Property LineStyle() As enumLineStyle
        Get
            Return mintLineStyle
        End Get
        Set(ByVal Value As enumLineStyle)
            mintLineStyle = Value
            Me.Invalidate()
        End Set
    End Property

    Private Sub uctlColor_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Every resize forces the height back to 20, so layout or designer sizing cannot change
        ' it.
        Me.Height = 20
    End Sub

    Private Sub uctlColor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If mintLineStyle = RallaLin.enumLineStyle.None Then
            Dim objSF As New StringFormat
            objSF.Alignment = StringAlignment.Center
            objSF.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(clsNLS.NLS.GetTranslation(103), Me.Font, SystemBrushes.WindowText, New Rectangle(0, 0, Me.Width, Me.Height), objSF)
            objSF.Dispose()
        Else
            Dim objPen As New Pen(Color.Black)
            ' Any style without a case here keeps the pen's default solid pattern.
            Select Case mintLineStyle
                Case RallaLin.enumLineStyle.Solid : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                Case RallaLin.enumLineStyle.Dash : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
                Case RallaLin.enumLineStyle.Dot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
                Case RallaLin.enumLineStyle.DashDot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
                Case RallaLin.enumLineStyle.DashDotDot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
            End Select
            objPen.Width = 3
            ' With the fixed height of 20 the y value is CInt(10 - 1.5) = CInt(8.5) = 8, because
            ' VB rounds halves to even. The line spans from x = 3 to Width - 7.
            e.Graphics.DrawLine(objPen, 3, CInt((Me.Height / 2) - objPen.Width / 2), Me.Width - 7, CInt((Me.Height / 2) - objPen.Width / 2))
            objPen.Dispose()
        End If
    End Sub
End Class
