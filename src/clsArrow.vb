''' <summary>
''' Represents a straight arrow from Location to Location plus Size, where Size is a signed offset
''' to the head end rather than a box. Draw strokes the arrow with a scaled arrow cap. When the
''' arrow is selected or highlighted, Draw also outlines a widened copy of it, and HitTest widens
''' the same segment to test clicks. A drag starts with BeginMove, which stores in mintMoveMode
''' whether the start point, the head point or the whole arrow is grabbed. Each MouseMove offset is
''' then applied according to that mode.
''' </summary>
Public Class clsArrow
    Inherits clsShape


    ''' <summary>
    ''' Only BeginMove assigns this, and every MouseMove call reads it.
    ''' </summary>
    Private mintMoveMode As enumMoveMode


    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As System.Windows.Forms.PictureBox)

        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Only an arrow whose start and end coincide is skipped. A horizontal or vertical arrow,
        ' which has one zero dimension, is still drawn.
        If Size.Width <> 0 OrElse Size.Height <> 0 Then

            Dim objPen As Pen
            Dim objSelectionPen As Pen
            Dim objGraphicsPath As Drawing2D.GraphicsPath

            objPen = New Pen(Color, LineWidth)

            Try

                objPen.StartCap = Drawing2D.LineCap.Round

                ' The custom cap scales with the pen width, so a wider line gets a proportionally
                ' larger head.
                objPen.CustomEndCap = New Drawing2D.AdjustableArrowCap(4, 4)

                objPen.LineJoin = Drawing2D.LineJoin.Round

                'Set line style
                Select Case LineStyle
                    Case enumLineStyle.Solid
                        objPen.DashStyle = Drawing2D.DashStyle.Solid
                    Case enumLineStyle.Dash
                        objPen.DashStyle = Drawing2D.DashStyle.Dash
                    Case enumLineStyle.Dot
                        objPen.DashStyle = Drawing2D.DashStyle.Dot
                    Case enumLineStyle.DashDot
                        objPen.DashStyle = Drawing2D.DashStyle.DashDot
                    Case enumLineStyle.DashDotDot
                        objPen.DashStyle = Drawing2D.DashStyle.DashDotDot
                End Select

                'Draw the line
                objGraphics.DrawLine(objPen, Me.Location.X, Me.Location.Y, Me.Location.X + Me.Size.Width, Me.Location.Y + Me.Size.Height)

                If Selected = True OrElse Highlight = True Then

                    ' The outline pen is 4 units wider than the stroke, so the widened path
                    ' surrounds the visible arrow instead of lying on it.
                    objSelectionPen = New Pen(objPen.Color, objPen.Width + 4)

                    Try

                        objSelectionPen.StartCap = objPen.StartCap

                        ' This cap also scales with its own wider pen. With LineWidth 2, the drawn
                        ' head is 4×2 = 8 wide and the outline head is 2.75×6 = 16.5 wide.
                        objSelectionPen.CustomEndCap = New Drawing2D.AdjustableArrowCap(2.75, 2.75)

                        objGraphicsPath = New Drawing2D.GraphicsPath

                        Try

                            ' The path repeats the drawn segment. For example, Location (10,20)
                            ' with Size (30,-5) runs from (10,20) to (40,15).
                            objGraphicsPath.AddLine(Me.Location.X, Me.Location.Y, Me.Location.X + Me.Size.Width, Me.Location.Y + Me.Size.Height)

                            ' Widen turns the segment into the outline of the area the wider pen
                            ' would paint, caps included, so DrawPath traces a border around the
                            ' arrow.
                            objGraphicsPath.Widen(objSelectionPen)

                            objGraphicsPath.FillMode = Drawing2D.FillMode.Alternate

                            ' SuspentHighlight hides both outlines while the arrow itself stays
                            ' drawn. Selected takes precedence over Highlight.
                            If SuspentHighlight = False Then
                                If Selected = True Then
                                    objGraphics.DrawPath(SelectionPen, objGraphicsPath)
                                Else
                                    If Highlight = True Then
                                        objGraphics.DrawPath(HighlightPen, objGraphicsPath)
                                    End If
                                End If
                            End If

                        Finally

                            If objGraphicsPath IsNot Nothing Then
                                'Dispose geaphicspath
                                objGraphicsPath.Dispose()
                            End If

                        End Try

                    Finally

                        If objSelectionPen IsNot Nothing Then
                            'Dispose selection pen
                            objSelectionPen.Dispose()
                        End If

                    End Try

                End If

            Finally

                If objPen IsNot Nothing Then
                    'Dispose pen
                    objPen.Dispose()
                End If

            End Try

            objGraphics.SmoothingMode = Drawing2D.SmoothingMode.None

        End If

    End Sub

    ''' <summary>
    ''' A click counts only on the stroke widened by LineWidth. The end cap here is ArrowAnchor
    ''' rather than the AdjustableArrowCap that Draw uses, so the clickable head can differ in shape
    ''' from the drawn one.
    ''' </summary>
    Public Overrides Function HitTest(ByVal objPoint As System.Drawing.Point) As Boolean

        If Me.Size.Width <> 0 OrElse Me.Size.Height <> 0 Then

            Dim objPath As Drawing2D.GraphicsPath
            Dim objPen As Pen

            objPath = New Drawing2D.GraphicsPath

            Try

                objPen = New Pen(Me.Color, Me.LineWidth)

                Try
                    objPen.StartCap = Drawing2D.LineCap.Round
                    objPen.EndCap = Drawing2D.LineCap.ArrowAnchor

                    objPath.AddLine(Me.Location.X, Me.Location.Y, Me.Location.X + Me.Size.Width, Me.Location.Y + Me.Size.Height)

                    'Widens the path
                    objPath.Widen(objPen)

                    'Return true if the arrow is clicked
                    Return objPath.IsVisible(objPoint)

                Finally

                    If objPen IsNot Nothing Then
                        'Dispose pen
                        objPen.Dispose()
                    End If

                End Try

            Finally

                If objPath IsNot Nothing Then
                    'Dispose Graphic path
                    objPath.Dispose()
                End If

            End Try

        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Each endpoint has a square grab area of side DragPointWidthDouble. The start square is
    ''' tested first, so it wins where both squares overlap on a short arrow, and anywhere else
    ''' moves the whole arrow.
    ''' </summary>
    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As System.Windows.Forms.Cursor)

        Dim objRect As Rectangle

        'Create rectangle for each corner
        objRect = New Rectangle(Me.Location.X - DragPointWidth, Me.Location.Y - DragPointWidth, DragPointWidthDouble, DragPointWidthDouble)

        'Test if the mouse is within the top left corner
        If objRect.Contains(intX, intY) Then
            mintMoveMode = enumMoveMode.ResizeTopLeft
            objCursor = Cursors.SizeNWSE
        Else
            objRect = New Rectangle((Me.Location.X + Me.Size.Width) - 1 - DragPointWidth, (Me.Location.Y + Me.Size.Height) - 1 - DragPointWidth, DragPointWidthDouble, DragPointWidthDouble)
            'Test if the mouse is within the bottom right corner
            If objRect.Contains(intX, intY) Then
                mintMoveMode = enumMoveMode.ResizeBottomRight
                objCursor = Cursors.SizeNWSE
            Else
                mintMoveMode = enumMoveMode.Move
                objCursor = Cursors.SizeAll
            End If
        End If

    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)

        Select Case mintMoveMode

            Case enumMoveMode.Move
                'update coords
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)

            ' Location and Size change by opposite amounts, so the head stays fixed. For example,
            ' Location (10,20), Size (30,40) and offset (5,-3) give Location (15,17) and Size
            ' (25,43), which still ends at (40,60).
            Case enumMoveMode.ResizeTopLeft
                'Update coords and size
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)
                Me.Size = New Size(Me.Size.Width - intXOffset, Me.Size.Height - intYOffset)

            ' Only the head follows the mouse. Size may turn negative, which just reverses the
            ' arrow's direction.
            Case enumMoveMode.ResizeBottomRight
                'Update size
                Me.Size = New Size(Me.Size.Width + intXOffset, Me.Size.Height + intYOffset)

        End Select

    End Sub

    ''' <summary>
    ''' Only these five properties are set on the new arrow, so its selection flags and mintMoveMode
    ''' are those of a fresh instance.
    ''' </summary>
    Public Overrides Function Clone() As clsElement

        Dim objArrow As New clsArrow

        objArrow.Size = Me.Size
        objArrow.Location = Me.Location
        objArrow.Color = Me.Color
        objArrow.LineWidth = Me.LineWidth
        objArrow.LineStyle = Me.LineStyle

        Return objArrow

    End Function

End Class
