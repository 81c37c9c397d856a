' Image element with two phases. While mblnEditing is set, the element is only a frame drawn
' around its bounds, and EndMove ends that phase by clipping the frame to the picture box and
' copying that part of the picture box's current image into its own bitmap. After that, Draw
' paints the bitmap stretched to the element's size, with an optional gray border. BeginMove picks
' a move mode from where the press lands, so MouseMove either translates the element or resizes it
' from one corner. Corner resizes, captures and ResetSize set the size through SetSize, which
' clamps it to mobjMinSize.
Partial Public Class clsImage
    Inherits clsElement

    ''' <summary>
    ''' Lower bound that SetSize applies to each dimension separately.
    ''' </summary>
    Private mobjMinSize As Size

    ''' <summary>
    ''' Bitmap captured by EndMove. Until then it is Nothing, and Draw paints neither picture nor
    ''' border.
    ''' </summary>
    Private mobjImage As Image
    Private mintBorderStyle As enumLineStyle

    Public Property BorderStyle() As enumLineStyle
        Get
            Return Me.mintBorderStyle
        End Get
        Set(ByVal value As enumLineStyle)
            Me.mintBorderStyle = value
            ' Raising the canvas invalidation here makes the new border appear without any further
            ' call.
            Me.RaiseInvalidateCanvas()
        End Set
    End Property

    ''' <summary>
    ''' Set by the parameterless constructor and cleared by the first EndMove. While it is true,
    ''' Draw shows only the frame and EndMove captures pixels.
    ''' </summary>
    Protected mblnEditing As Boolean

    ''' <summary>
    ''' Chosen by BeginMove on each press and read by MouseMove for every drag step that follows.
    ''' </summary>
    Private mintMoveMode As enumMoveMode

    Public Sub New()
        Me.New(Nothing)
        ' A new element starts in editing mode, so its first drag defines the area to capture.
        Me.mblnEditing = True
        Me.mintBorderStyle = clsSettings.ImageDefaultBorderStyle
    End Sub

    Public ReadOnly Property Image() As Image
        Get
            Return Me.mobjImage
        End Get
    End Property

    Public Overrides Function HitTest(ByVal objPoint As Point) As Boolean
        ' A zero width or height never hits. Otherwise Rectangle.Contains includes the left and
        ' top edges but not the right and bottom ones, so a 10x10 element at (0,0) hits (9,9) but
        ' not (10,10).
        If Me.Size.Width = 0 OrElse Me.Size.Height = 0 Then Return False
        Dim objRect As New Rectangle(Me.Location, Me.Size)
        With objRect
            Return .Contains(objPoint)
        End With
    End Function

    Public Overrides Sub Draw(ByVal objGraphics As Graphics, ByVal objPicControl As PictureBox)
        Dim objRect As New Rectangle(Me.Location, Me.Size)
        Dim objAbsRect As Rectangle = clsHelper.GetAbsRect(objRect)

        If Me.mblnEditing Then
            ' While editing, nothing but this frame is drawn, 2 pixels outside the bounds on every
            ' side.
            objGraphics.DrawRectangle(Me.HighlightPen, New Rectangle(New Point(objAbsRect.Location.X - 2, objAbsRect.Location.Y - 2), New Size(objAbsRect.Size.Width + 4, objAbsRect.Size.Height + 4)))
        Else
            If Not IsNothing(Me.mobjImage) Then
                ' A scaled copy is built at the current size on every paint, so resizing stretches
                ' the captured bitmap. Using disposes the copy once it is drawn.
                Using objBitmap As New Bitmap(Me.mobjImage, Me.Size.Width, Me.Size.Height)
                    objGraphics.DrawImage(objBitmap, Me.Location)
                End Using
                If Me.mintBorderStyle <> enumLineStyle.None Then
                    Dim objPen As New Pen(Color.Gray)
                    Select Case Me.mintBorderStyle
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
                    ' Width and height are reduced by one because DrawRectangle covers one pixel
                    ' more than the given size, which keeps the border on the image's last row and
                    ' column.
                    objGraphics.DrawRectangle(objPen, New Rectangle(Me.Location.X, Me.Location.Y, Me.Size.Width - 1, Me.Size.Height - 1))
                    objPen.Dispose()
                End If
            End If

            ' Selection takes precedence over highlight, and neither is drawn while
            ' SuspentHighlight is set.
            If Not Me.SuspentHighlight Then
                If Me.Selected Then
                    objGraphics.DrawRectangle(Me.SelectionPen, New Rectangle(New Point(objAbsRect.Location.X - 2, objAbsRect.Location.Y - 2), New Size(objAbsRect.Size.Width + 4, objAbsRect.Size.Height + 4)))
                ElseIf Me.Highlight Then
                    objGraphics.DrawRectangle(Me.HighlightPen, New Rectangle(New Point(objAbsRect.Location.X - 2, objAbsRect.Location.Y - 2), New Size(objAbsRect.Size.Width + 4, objAbsRect.Size.Height + 4)))
                End If
            End If
            
        End If
    End Sub

    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As Cursor)
        ' Each corner zone is an L made of two strips DragPointWidth thick: half of the top or
        ' bottom edge plus half of the left or right edge. Zones are tested top-left, top-right,
        ' bottom-left, then bottom-right; the first match wins, and a press anywhere else moves
        ' the element. Width / 2 is a Double that is rounded to Integer, so a width of 100 gives
        ' strips 50 long.
        If New Rectangle(Me.Location.X, Me.Location.Y, Me.Size.Width / 2, Me.DragPointWidth).Contains(intX, intY) OrElse _
            New Rectangle(Me.Location.X, Me.Location.Y, Me.DragPointWidth, Me.Size.Height / 2).Contains(intX, intY) Then

            Me.mintMoveMode = enumMoveMode.ResizeTopLeft
            objCursor = Cursors.SizeNWSE

        ElseIf New Rectangle(Me.Location.X + CInt(Me.Size.Width / 2), Me.Location.Y, Me.Size.Width / 2, Me.DragPointWidth).Contains(intX, intY) OrElse _
            New Rectangle(Me.Location.X + Me.Size.Width - Me.DragPointWidth, Me.Location.Y, Me.DragPointWidth, Me.Size.Height / 2).Contains(intX, intY) Then

            Me.mintMoveMode = enumMoveMode.ResizeTopRight
            objCursor = Cursors.SizeNESW

        ElseIf New Rectangle(Me.Location.X, Me.Location.Y + Me.Size.Height - Me.DragPointWidth, Me.Size.Width / 2, Me.DragPointWidth).Contains(intX, intY) OrElse _
            New Rectangle(Me.Location.X, Me.Location.Y + CInt(Me.Size.Height / 2), Me.DragPointWidth, Me.Size.Height / 2).Contains(intX, intY) Then

            Me.mintMoveMode = enumMoveMode.ResizeBottomLeft
            objCursor = Cursors.SizeNESW

        ElseIf New Rectangle(Me.Location.X + CInt(Me.Size.Width / 2), Me.Location.Y + Me.Size.Height - Me.DragPointWidth, Me.Size.Width / 2, Me.DragPointWidth).Contains(intX, intY) OrElse _
            New Rectangle(Me.Location.X + Me.Size.Width - Me.DragPointWidth, Me.Location.Y + CInt(Me.Size.Height / 2), Me.DragPointWidth, Me.Size.Height / 2).Contains(intX, intY) Then

            Me.mintMoveMode = enumMoveMode.ResizeBottomRight
            objCursor = Cursors.SizeNWSE

        Else
            Me.mintMoveMode = enumMoveMode.Move
            objCursor = Cursors.SizeAll
        End If
    End Sub

    Public Overrides Sub EndMove(ByVal objPicControl As PictureBox)
        Dim objRect As New Rectangle(Me.Location, Me.Size)
        Dim objAbsRect As Rectangle = clsHelper.GetAbsRect(objRect)

        Dim intX As Integer = objAbsRect.Location.X
        Dim intY As Integer = objAbsRect.Location.Y
        Dim intWidth As Integer = objAbsRect.Size.Width
        Dim intHeight As Integer = objAbsRect.Size.Height

        ' Clipping applies only to the first capture. For example, x = -10 with width 50 becomes x
        ' = 0 with width 40, and a right or bottom edge past the control's width or height is cut
        ' back to it.
        If Me.mblnEditing Then
            If intX < 0 Then
                intWidth += intX
                intX = 0
            End If
            If intY < 0 Then
                intHeight += intY
                intY = 0
            End If
            If intX + intWidth > objPicControl.Width Then
                intWidth = objPicControl.Width - intX
            End If
            If intY + intHeight > objPicControl.Height Then
                intHeight = objPicControl.Height - intY
            End If
        End If

        Me.Location = New Point(intX, intY)
        Me.Size = New Size(intWidth, intHeight)

        ' A capture needs a positive size and an image in the picture box. It copies the pixel
        ' rectangle (intX, intY, intWidth, intHeight) of that image into a new bitmap at (0,0),
        ' then sizes the element to match the bitmap.
        If Me.mblnEditing AndAlso intWidth > 0 AndAlso intHeight > 0 AndAlso Not IsNothing(objPicControl.Image) Then
            Dim objBitmap As New Bitmap(intWidth, intHeight)
            Dim objGraphics As Graphics = Graphics.FromImage(objBitmap)
            objGraphics.DrawImage(objPicControl.Image, New Rectangle(0, 0, intWidth, intHeight), New Rectangle(New Point(intX, intY), New Size(intWidth, intHeight)), GraphicsUnit.Pixel)
            objGraphics.Dispose()
            Me.mobjImage = objBitmap
            Me.SetSize(Me.mobjImage.Size)
        End If

        ' Editing ends after any EndMove, even when no capture happened, so later drags move or
        ' resize the element instead of capturing again.
        Me.mblnEditing = False

    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        Select Case Me.mintMoveMode
            Case enumMoveMode.Move
                Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)

            Case enumMoveMode.ResizeTopLeft
                ' SetSize may clamp the requested size, so the location is shifted by the size
                ' change actually applied, which keeps the bottom-right corner fixed. For example,
                ' 100x80 at (20,20) dragged by (10,5) becomes 90x75 at (30,25).
                Dim objOldSize As Size = Me.Size
                Me.SetSize(New Size(Me.Size.Width - intXOffset, Me.Size.Height - intYOffset))
                Me.Location = New Point(Me.Location.X + objOldSize.Width - Me.Size.Width, Me.Location.Y + objOldSize.Height - Me.Size.Height)

            Case enumMoveMode.ResizeTopRight
                Dim objOldSize As Size = Me.Size
                Me.SetSize(New Size(Me.Size.Width + intXOffset, Me.Size.Height - intYOffset))
                Me.Location = New Point(Me.Location.X, Me.Location.Y + objOldSize.Height - Me.Size.Height)

            Case enumMoveMode.ResizeBottomLeft
                Dim objOldSize As Size = Me.Size
                Me.SetSize(New Size(Me.Size.Width - intXOffset, Me.Size.Height + intYOffset))
                Me.Location = New Point(Me.Location.X + objOldSize.Width - Me.Size.Width, Me.Location.Y)

            Case enumMoveMode.ResizeBottomRight
                ' The top-left corner stays anchored here, so only the size changes.
                Me.SetSize(New Size(Me.Size.Width + intXOffset, Me.Size.Height + intYOffset))
        End Select
    End Sub

    ''' <summary>
    ''' Each dimension is clamped on its own: with a minimum of 16x16, a request of 10x40 gives
    ''' 16x40. Size is assigned only when the clamped result differs from the current size.
    ''' </summary>
    Public Sub SetSize(ByVal objSize As Size)
        Dim intWidth As Integer
        If objSize.Width < Me.mobjMinSize.Width Then
            intWidth = Me.mobjMinSize.Width
        Else
            intWidth = objSize.Width
        End If

        Dim intHeight As Integer
        If objSize.Height < Me.mobjMinSize.Height Then
            intHeight = Me.mobjMinSize.Height
        Else
            intHeight = objSize.Height
        End If

        Dim objNewSize As New Size(intWidth, intHeight)
        If Not objNewSize.Equals(Me.Size) Then
            Me.Size = objNewSize
        End If
    End Sub

    Public Sub ResetSize()
        ' Restores the captured bitmap's natural size, and does nothing before a capture has taken
        ' place.
        If Not IsNothing(mobjImage) Then Me.SetSize(Me.mobjImage.Size)
    End Sub

    Public Overrides Function Clone() As clsElement
        Dim objClon As New clsImage
        With objClon
            .Size = Me.Size
            .Location = Me.Location
            ' The copy refers to the same Image object rather than to a copy of its pixels.
            ' Clearing mblnEditing makes the copy draw its image instead of the editing frame.
            .mobjImage = Me.Image
            .mblnEditing = False
            .BorderStyle = Me.BorderStyle
        End With
        Return objClon
    End Function

End Class
