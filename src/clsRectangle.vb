' Draws an outlined rectangle and lets the user move it or resize it from any corner. BeginMove
' picks a move mode and cursor from where the drag starts, MouseMove applies each pointer offset
' according to that mode, and EndMove stores the final rectangle after passing it through
' clsHelper.GetAbsRect. Colour, line width and line style come from clsShape and drive the
' outline, while the selection and highlight frames use the pens from clsElement.
Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Math

Public Class clsRectangle
    Inherits clsShape

#Region "Private vars"
    ''' <summary>
    ''' Set by BeginMove and read by every MouseMove of the same drag.
    ''' </summary>
    Private mintMoveMode As enumMoveMode
#End Region

#Region "Con/des"
#End Region

#Region "Methods"
    Overrides Sub Draw(ByVal objGraphics As Graphics, ByVal objPicControl As PictureBox)
        objGraphics.SmoothingMode = SmoothingMode.AntiAlias
        Dim intWidth As Integer = Size.Width
        Dim intHeight As Integer = Size.Height
        ' Nothing is drawn when either side is zero, so no pen is created either.
        If intWidth = 0 OrElse intHeight = 0 Then
            Exit Sub
        End If
        Dim objLinePen As New Pen(Color, LineWidth)
        Try
            objLinePen.StartCap = LineCap.Round
            objLinePen.EndCap = LineCap.Round
            ' A style not listed here keeps the pen's default solid dash.
            Select Case LineStyle
                Case enumLineStyle.Solid
                    objLinePen.DashStyle = DashStyle.Solid
                Case enumLineStyle.Dash
                    objLinePen.DashStyle = DashStyle.Dash
                Case enumLineStyle.Dot
                    objLinePen.DashStyle = DashStyle.Dot
                Case enumLineStyle.DashDot
                    objLinePen.DashStyle = DashStyle.DashDot
                Case enumLineStyle.DashDotDot
                    objLinePen.DashStyle = DashStyle.DashDotDot
            End Select
            ' Insetting by half the line width keeps the stroke inside the element's bounds:
            ' LineWidth 6 at (10,10) with Size 100x50 draws the path at (13,13) with size 94x44,
            ' so the 6-pixel stroke spans 10 to 110 horizontally.
            Dim intLineWidthHalf As Integer = LineWidth \ 2
            Dim objRect As New Rectangle(Location, Size)
            Dim objRectAbs As Rectangle = clsHelper.GetAbsRect(objRect)
            objGraphics.DrawRectangle(objLinePen, New Rectangle(objRectAbs.Location.X + intLineWidthHalf, objRectAbs.Location.Y + intLineWidthHalf, objRectAbs.Size.Width - LineWidth, objRectAbs.Size.Height - LineWidth))
            ' Anti-aliasing is switched off so the 2-pixel frame, drawn 2 pixels outside the
            ' rectangle, stays crisp. Selected wins over Highlight, and SuspentHighlight hides
            ' both.
            objGraphics.SmoothingMode = SmoothingMode.None
            If SuspentHighlight = False Then
                If Selected = True Then
                    objGraphics.DrawRectangle(SelectionPen, New Rectangle(objRectAbs.Location.X - 2, objRectAbs.Location.Y - 2, objRectAbs.Size.Width + 4, objRectAbs.Size.Height + 4))
                ElseIf Highlight = True Then
                    objGraphics.DrawRectangle(HighlightPen, New Rectangle(objRectAbs.Location.X - 2, objRectAbs.Location.Y - 2, objRectAbs.Size.Width + 4, objRectAbs.Size.Height + 4))
                End If
            End If
        Finally
            If Not objLinePen Is Nothing Then
                ' The pen is built on each call, so it is disposed here even if drawing throws.
                objLinePen.Dispose()
            End If
        End Try
    End Sub
    Overrides Function HitTest(ByVal objPoint As Point) As Boolean
        If Size.Width = 0 OrElse Size.Height = 0 Then
            Return False
        End If
        Dim objRect As New Rectangle(Location, Size)
        ' Rectangle.Contains includes the left and top edges and excludes the right and bottom
        ' ones.
        Dim objRectAbs As Rectangle = objRect
        Return objRectAbs.Contains(objPoint)
    End Function
    Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As Windows.Forms.Cursor)
        ' Each corner owns two grip strips DragPointWidth thick: one along the top or bottom edge
        ' covering that half of the width, and one along the left or right edge covering that half
        ' of the height. The tests run top-left, top-right, bottom-left, then bottom-right, and
        ' the first match wins. With Location (0,0), Size 100x60 and width 10, point (30,5) hits
        ' (0,0,50,10) and resizes top-left, (95,40) hits (90,30,10,30) and resizes bottom-right,
        ' and (50,30) falls through to Move.
        If New Rectangle(Location.X, Location.Y, CInt(Size.Width / 2), DragPointWidth).Contains(intX, intY) = True OrElse New Rectangle(Location.X, Location.Y, DragPointWidth, CInt(Size.Height / 2)).Contains(intX, intY) = True Then
            mintMoveMode = enumMoveMode.ResizeTopLeft
            objCursor = Cursors.SizeNWSE
        ElseIf New Rectangle(Location.X + CInt(Size.Width / 2), Location.Y, CInt(Size.Width / 2), DragPointWidth).Contains(intX, intY) = True OrElse New Rectangle(Location.X + Size.Width - DragPointWidth, Location.Y, DragPointWidth, CInt(Size.Height / 2)).Contains(intX, intY) = True Then
            mintMoveMode = enumMoveMode.ResizeTopRight
            objCursor = Cursors.SizeNESW
        ElseIf New Rectangle(Location.X, Location.Y + Size.Height - DragPointWidth, CInt(Size.Width / 2), DragPointWidth).Contains(intX, intY) = True OrElse New Rectangle(Location.X, Location.Y + CInt(Size.Height / 2), DragPointWidth, CInt(Size.Height / 2)).Contains(intX, intY) = True Then
            mintMoveMode = enumMoveMode.ResizeBottomLeft
            objCursor = Cursors.SizeNESW
        ElseIf New Rectangle(Location.X + CInt(Size.Width / 2), Location.Y + Size.Height - DragPointWidth, CInt(Size.Width / 2), DragPointWidth).Contains(intX, intY) = True OrElse New Rectangle(Location.X + Size.Width - DragPointWidth, Location.Y + CInt(Size.Height / 2), DragPointWidth, CInt(Size.Height / 2)).Contains(intX, intY) = True Then
            mintMoveMode = enumMoveMode.ResizeBottomRight
            objCursor = Cursors.SizeNWSE
        Else
            mintMoveMode = enumMoveMode.Move
            objCursor = Cursors.SizeAll
        End If
    End Sub
    Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        ' The corner opposite the dragged one stays put. For top-left, Location (10,10), Size
        ' 100x50 and offset (5,-3) give Location (15,7) and Size 95x53, so the bottom-right corner
        ' is still (110,60). Resize modes set both properties, so two InvalidateCanvas events
        ' fire.
        Select Case mintMoveMode
            Case enumMoveMode.Move
                Location = New Point(Location.X + intXOffset, Location.Y + intYOffset)
            Case enumMoveMode.ResizeTopLeft
                Location = New Point(Location.X + intXOffset, Location.Y + intYOffset)
                Size = New Size(Size.Width - intXOffset, Size.Height - intYOffset)
            Case enumMoveMode.ResizeTopRight
                Location = New Point(Location.X, Location.Y + intYOffset)
                Size = New Size(Size.Width + intXOffset, Size.Height - intYOffset)
            Case enumMoveMode.ResizeBottomLeft
                Location = New Point(Location.X + intXOffset, Location.Y)
                Size = New Size(Size.Width - intXOffset, Size.Height + intYOffset)
            Case enumMoveMode.ResizeBottomRight
                Size = New Size(Size.Width + intXOffset, Size.Height + intYOffset)
        End Select
    End Sub
    Overrides Sub EndMove(ByVal objPicControl As PictureBox)
        Dim objRect As Rectangle = New Rectangle(Location, Size)
        ' The rectangle is written back through the setters after clsHelper.GetAbsRect, which
        ' raises InvalidateCanvas twice.
        Dim objRectAbs As Rectangle = clsHelper.GetAbsRect(objRect)
        Location = objRectAbs.Location
        Size = objRectAbs.Size
    End Sub
    Overrides Function Clone() As clsElement
        ' Copies geometry and line style; the move mode and the selection state start fresh.
        Dim objThis As New clsRectangle
        objThis.Size = Size
        objThis.Location = Location
        objThis.Color = Color
        objThis.LineWidth = LineWidth
        objThis.LineStyle = LineStyle
        Return objThis
    End Function
#End Region

End Class
