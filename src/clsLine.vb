''' <summary>
''' Represents a straight segment from Location to Location plus Size, with Size as a signed offset
''' so the line can point in any direction. Draw strokes the segment with round caps and, when it is
''' selected or highlighted, outlines a widened copy of it. HitTest widens the same segment with the
''' real line width to test clicks. A drag needs BeginMove first, which records in mintMoveMode
''' whether an endpoint or the whole line is grabbed. Each MouseMove offset is then applied by that
''' mode.
''' </summary>
Public Class clsLine
    Inherits clsShape

    ''' <summary>
    ''' Only BeginMove assigns this, and every MouseMove call reads it.
    ''' </summary>
    Private mintMoveMode As enumMoveMode

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As System.Windows.Forms.PictureBox)

        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        If Size.Width <> 0 OrElse Size.Height <> 0 Then

            Dim objPen As Pen
            Dim objSelectionPen As Pen
            Dim objGraphicsPath As Drawing2D.GraphicsPath

            objPen = New Pen(Color, LineWidth)

            Try

                'Set start and endcap
                objPen.StartCap = Drawing2D.LineCap.Round
                ' Round caps on both ends let the stroke extend half the pen width past each
                ' endpoint.
                objPen.EndCap = Drawing2D.LineCap.Round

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

                    ' This pen is four units wider than the stroke and uses the same round caps,
                    ' so the widened outline forms a rounded border around the whole line.
                    objSelectionPen = New Pen(objPen.Color, objPen.Width + 4)

                    Try

                        objSelectionPen.StartCap = objPen.StartCap
                        objSelectionPen.EndCap = objPen.EndCap

                        objGraphicsPath = New Drawing2D.GraphicsPath

                        Try

                            objGraphicsPath.AddLine(Me.Location.X, Me.Location.Y, Me.Location.X + Me.Size.Width, Me.Location.Y + Me.Size.Height)

                            'Defines the line as a GraphicsPath by "widening" it according
                            'to the objSelectionPen size and style
                            objGraphicsPath.Widen(objSelectionPen)

                            objGraphicsPath.FillMode = Drawing2D.FillMode.Alternate

                            ' SuspentHighlight hides both outlines. Otherwise the selection
                            ' outline takes precedence over the highlight outline.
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
    ''' The hit area matches the painted stroke, including the round caps, so with LineWidth 1 a
    ''' press must land within about half a unit of the line. A zero-length line never hits.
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
                    objPen.EndCap = Drawing2D.LineCap.Round

                    objPath.AddLine(Me.Location.X, Me.Location.Y, Me.Location.X + Me.Size.Width, Me.Location.Y + Me.Size.Height)

                    'Modifies this path so that
                    'it contains the area that would be painted by objPen
                    objPath.Widen(objPen)

                    'Return true if the line is clicked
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
    ''' Each endpoint has a grab square, and the start square is tested first, so on a very short
    ''' line the start wins. Any other press, even one off the line itself, moves the whole line.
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
            ' This square is placed from Location + Size minus one, so it sits one unit up and
            ' left of a square built the same way as the start square.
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
                'Update the coords
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)

            ' The end point stays fixed because Location and Size change by opposite amounts. For
            ' example, start (0,0), Size (20,10) and offset (4,4) give start (4,4) and Size
            ' (16,6), so the end is still (20,10).
            Case enumMoveMode.ResizeTopLeft
                'Update coords and size
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)
                Me.Size = New Size(Me.Size.Width - intXOffset, Me.Size.Height - intYOffset)

            ' Only the end point moves. A negative Size is kept as it is, because the segment is
            ' drawn from Location to Location + Size in either direction.
            Case enumMoveMode.ResizeBottomRight
                'Update size
                Me.Size = New Size(Me.Size.Width + intXOffset, Me.Size.Height + intYOffset)

        End Select

    End Sub

    ''' <summary>
    ''' The new line gets only these five properties, so its selection flags and mintMoveMode are
    ''' those of a fresh instance.
    ''' </summary>
    Public Overrides Function Clone() As clsElement

        Dim objLine As New clsLine

        objLine.Size = Me.Size
        objLine.Location = Me.Location
        objLine.Color = Me.Color
        objLine.LineWidth = Me.LineWidth
        objLine.LineStyle = Me.LineStyle

        Return objLine

    End Function

End Class
