''' <summary>
''' Represents an ellipse inscribed in the box at Location with Size. A drag may leave Size negative
''' until EndMove replaces the box with the rectangle clsHelper.GetAbsRect returns. Draw strokes the
''' outline inset by the line width and adds a slightly larger selection or highlight ellipse.
''' HitTest treats the whole filled ellipse as clickable. BeginMove uses the press position to
''' choose between moving the ellipse and resizing it from a corner, and stores that choice in
''' mintMoveMode. MouseMove then applies each offset by that mode until EndMove rewrites the box.
''' </summary>
Public Class clsEllipse
    Inherits clsShape

    ''' <summary>
    ''' BeginMove sets this and MouseMove reads it. A press outside the outer ellipse leaves the
    ''' previous mode in place.
    ''' </summary>
    Private mintMoveMode As enumMoveMode
    Private mobjMinSize As Size

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As System.Windows.Forms.PictureBox)

        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Unlike the line shapes, the ellipse needs both dimensions to be non-zero, because a flat
        ' ellipse has no area to draw.
        If Size.Width <> 0 AndAlso Size.Height <> 0 Then

            Dim objPen As Pen
            Dim intLineHalfWidht As Integer
            Dim objAbsRect As Rectangle
            Dim objRect As Rectangle

            objPen = New Pen(Me.Color, LineWidth)

            Try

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

                ' This uses integer division. LineWidth 5 gives 2, so a box of (0,0,100,60) is
                ' stroked as (2,2,95,55), which pulls the centred stroke in toward the bounds.
                intLineHalfWidht = LineWidth \ 2

                objRect = New Rectangle(Location, Size)

                ' Draw works from this returned rectangle rather than from Location and Size
                ' directly, including in the middle of a drag when Size may be negative.
                objAbsRect = clsHelper.GetAbsRect(objRect)

                objGraphics.DrawEllipse(objPen, New Rectangle(objAbsRect.Location.X + intLineHalfWidht, _
                                           objAbsRect.Location.Y + intLineHalfWidht, _
                                           objAbsRect.Size.Width - LineWidth, _
                                           objAbsRect.Size.Height - LineWidth))

                If SuspentHighlight = False Then
                    If Selected = True Then
                        ' The selection ellipse lies 2 units outside the box on every side, hence
                        ' the -2 offsets and the +4 size. Selected takes precedence over
                        ' Highlight.
                        objGraphics.DrawEllipse(SelectionPen, New Rectangle(objAbsRect.Location.X - 2, _
                                                   objAbsRect.Location.Y - 2, _
                                                   objAbsRect.Size.Width + 4, _
                                                   objAbsRect.Size.Height + 4))
                    ElseIf Highlight = True Then
                        objGraphics.DrawEllipse(HighlightPen, New Rectangle(objAbsRect.Location.X - 2, _
                                                   objAbsRect.Location.Y - 2, _
                                                   objAbsRect.Size.Width + 4, _
                                                   objAbsRect.Size.Height + 4))
                    End If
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
    ''' Any point inside the filled ellipse counts as a hit, not just the stroke. The check reads
    ''' Location and Size directly, without passing them through clsHelper.GetAbsRect.
    ''' </summary>
    Public Overrides Function HitTest(ByVal objPoint As System.Drawing.Point) As Boolean

        If Size.Width <> 0 AndAlso Size.Height <> 0 Then

            Dim objPath As Drawing2D.GraphicsPath

            objPath = New Drawing2D.GraphicsPath

            Try

                objPath.AddEllipse(New Rectangle(Me.Location, Me.Size))

                'Return true if the ellipse is clicked
                Return objPath.IsVisible(objPoint)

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
    ''' The outer path is the full bounding ellipse, and the inner one is inset by LineWidth on each
    ''' side. A press inside the inner ellipse moves the shape, a press on the ring between the two
    ''' resizes from the quadrant it falls in, and a press outside changes neither the mode nor the
    ''' cursor.
    ''' </summary>
    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As System.Windows.Forms.Cursor)

        Dim objGraphPath As Drawing2D.GraphicsPath
        Dim objInGraphPath As Drawing2D.GraphicsPath

        objGraphPath = New Drawing2D.GraphicsPath
        'Add outer ellipse to graphic path
        objGraphPath.AddEllipse(Me.Location.X, Me.Location.Y, Me.Size.Width, Me.Size.Height)

        objInGraphPath = New Drawing2D.GraphicsPath
        'Add in the innerellipse to graphic path
        objInGraphPath.AddEllipse(Me.Location.X + LineWidth, Me.Location.Y + LineWidth, Me.Size.Width - (LineWidth * 2), Me.Size.Height - (LineWidth * 2))

        'Test if mouse is on the outer ellipse
        If objGraphPath.IsVisible(intX, intY) = True Then

            'Test if mouse is on the inner ellipse
            If objInGraphPath.IsVisible(intX, intY) = True Then
                mintMoveMode = enumMoveMode.Move
                objCursor = Cursors.SizeAll
            Else

                Dim intHalfHeight As Integer
                Dim intHalfWidht As Integer
                Dim objRect As Rectangle

                ' The division yields a Double that is rounded when assigned to Integer, with
                ' halves going to the even neighbour. For example, height 7 gives 4 and height 5
                ' gives 2.
                intHalfHeight = (Me.Size.Height / 2)
                intHalfWidht = (Me.Size.Width / 2)

                'Create rectangle for each corner
                objRect = New Rectangle(Me.Location.X, Me.Location.Y, intHalfWidht, intHalfHeight)
                'Test if the mouse is within the top left corner
                If objRect.Contains(intX, intY) Then
                    mintMoveMode = enumMoveMode.ResizeTopLeft
                    objCursor = Cursors.SizeNWSE
                Else
                    ' Each quadrant box is half the bounding box. They are tested in the order
                    ' top-left, top-right, bottom-left, bottom-right.
                    objRect = New Rectangle(Me.Location.X + intHalfWidht, Me.Location.Y, intHalfWidht, intHalfHeight)
                    'Test if the mouse is within the top right corner
                    If objRect.Contains(intX, intY) Then
                        mintMoveMode = enumMoveMode.ResizeTopRight
                        objCursor = Cursors.SizeNESW
                    Else
                        objRect = New Rectangle(Me.Location.X, Me.Location.Y + intHalfHeight, intHalfWidht, intHalfHeight)
                        'Test if the mouse is within the bottom left corner
                        If objRect.Contains(intX, intY) Then
                            mintMoveMode = enumMoveMode.ResizeBottomLeft
                            objCursor = Cursors.SizeNESW
                        Else
                            objRect = New Rectangle(Me.Location.X + intHalfWidht, Me.Location.Y + intHalfHeight, intHalfWidht, intHalfHeight)
                            'Test if the mouse is within the bottom right corner
                            If objRect.Contains(intX, intY) Then
                                mintMoveMode = enumMoveMode.ResizeBottomRight
                                objCursor = Cursors.SizeNWSE
                            Else
                                ' This point can be reached at the rounded seams: with height 5
                                ' the quadrants cover only rows Location.Y to Location.Y+3, so a
                                ' ring press on the last row lands here and MouseMove then ignores
                                ' the drag.
                                mintMoveMode = enumMoveMode.None
                                objCursor = Cursors.Default
                            End If
                        End If
                    End If
                End If
            End If
        End If

        objGraphPath.Dispose()
        objInGraphPath.Dispose()

    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)

        Select Case mintMoveMode

            Case enumMoveMode.Move
                'Update coords
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)

            ' Bottom-left keeps the right and top edges fixed. For example, Location (10,10), Size
            ' (100,50) and offset (-5,8) give Location (5,10) and Size (105,58), so the right edge
            ' stays at 110.
            Case enumMoveMode.ResizeBottomLeft
                'Update coords
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y)
                'Update size
                Me.Size = New Size(Me.Size.Width - intXOffset, Me.Size.Height + intYOffset)

            Case enumMoveMode.ResizeTopLeft
                'Update coords
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)
                'Update size
                Me.Size = New Size(Me.Size.Width - intXOffset, Me.Size.Height - intYOffset)

            ' Top-right mirrors bottom-left. The left and bottom edges stay put, while Y and
            ' height trade the vertical offset.
            Case enumMoveMode.ResizeTopRight
                'Update coords
                Me.Location = New Point(Me.Location.X, Me.Location.Y + intYOffset)
                'Update size
                Me.Size = New Size(Me.Size.Width + intXOffset, Me.Size.Height - intYOffset)

            ' Dragging past the opposite edge makes Size negative, and the box stays that way
            ' until EndMove.
            Case enumMoveMode.ResizeBottomRight
                'Update size
                Me.Size = New Size(Me.Size.Width + intXOffset, Me.Size.Height + intYOffset)

        End Select

    End Sub

    ''' <summary>
    ''' Location and Size are replaced by the rectangle clsHelper.GetAbsRect returns, the same one
    ''' Draw uses. HitTest and the quadrant tests in the next BeginMove read Location and Size
    ''' directly, so they work on this rewritten box.
    ''' </summary>
    Public Overrides Sub EndMove(ByVal objPicControl As System.Windows.Forms.PictureBox)

        Dim objAbsRect As Rectangle
        Dim objRect As Rectangle

        objRect = New Rectangle(Me.Location, Me.Size)

        objAbsRect = clsHelper.GetAbsRect(objRect)

        'Update coords and size
        Me.Location = objAbsRect.Location
        Me.Size = objAbsRect.Size

    End Sub

    ''' <summary>
    ''' Only geometry and pen settings are copied. mobjMinSize and mintMoveMode are not set on the
    ''' new ellipse.
    ''' </summary>
    Public Overrides Function Clone() As clsElement

        Dim objEllipse As New clsEllipse

        objEllipse.Size = Me.Size
        objEllipse.Location = Me.Location
        objEllipse.Color = Me.Color
        objEllipse.LineWidth = Me.LineWidth
        objEllipse.LineStyle = Me.LineStyle

        Return objEllipse

    End Function

End Class
