''' <summary>
''' A highlight that shades everything outside its rectangle with the translucent colour, leaving
''' the rectangle itself clear. It uses four bands like the crop element. Moving, resizing, hit
''' testing and Clone come from clsHighlight, and Clone's CreateInstance yields this type. The
''' constructor runs after the base constructor and so replaces its default colour. Draw here
''' neither sets nor resets the Graphics smoothing mode. It draws the same 2 px-outset selection or
''' highlight outline.
''' </summary>
Public Class clsHighlightReverse
    Inherits clsHighlight

    Public Sub New()
        Me.Color = clsSettings.InvertedHighlightDefaultColor
    End Sub

#Region "Overrides"

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As System.Windows.Forms.PictureBox)

        If Size.Width = 0 OrElse Size.Height = 0 Then
            Exit Sub
        End If

        Dim objRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))

        Dim objFillBrush As Pen
        objFillBrush = New Pen(Color.FromArgb(100, Color))
        Try
            objGraphics.FillRectangle(objFillBrush.Brush, 0, 0, objRect.X, objPicControl.Height)
            objGraphics.FillRectangle(objFillBrush.Brush, objRect.X + objRect.Width, 0, objPicControl.Width - (objRect.X + objRect.Width), objPicControl.Height)
            objGraphics.FillRectangle(objFillBrush.Brush, objRect.X, 0, objRect.Width, objRect.Y)
            objGraphics.FillRectangle(objFillBrush.Brush, objRect.X, objRect.Y + objRect.Height, objRect.Width, objPicControl.Height - (objRect.Y + objRect.Height))
        Finally
            If Not IsNothing(objFillBrush) Then
                objFillBrush.Dispose()
            End If
        End Try

        If Not SuspentHighlight Then
            If Selected Then
                objGraphics.DrawRectangle(SelectionPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            ElseIf Highlight Then
                objGraphics.DrawRectangle(HighlightPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            End If
        End If

    End Sub

#End Region

End Class
