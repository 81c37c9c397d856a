''' <summary>
''' A translucent coloured rectangle drawn over a picture that the user can move by dragging its
''' body or resize by dragging its corner regions. BeginMove picks a mode and cursor from the press
''' point, and MouseMove applies each offset according to that mode. EndMove then writes back the
''' rectangle from clsHelper.GetAbsRect. Setting Color calls RaiseInvalidateCanvas so the canvas is
''' repainted. Clone builds an instance of the runtime type, so subclasses copy as themselves.
''' </summary>
Public Class clsHighlight
    Inherits clsElement

    ''' <summary>
    ''' Shared between BeginMove, which sets it, and MouseMove, which applies offsets according to
    ''' it.
    ''' </summary>
    Private mintMoveMode As enumMoveMode

#Region "Properties"

    Private mobjColor As System.Drawing.Color
    Public Property Color() As System.Drawing.Color
        Get
            Return mobjColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            mobjColor = Value
            ' Every colour change requests a repaint, including the assignment made in Clone.
            RaiseInvalidateCanvas()
        End Set
    End Property

#End Region

#Region "Constructors"

    Public Sub New()

        ' Subclass constructors run after this and may replace the default.
        mobjColor = clsSettings.HighlightDefaultColor

    End Sub

#End Region

#Region "Overrides"

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As PictureBox)

        ' Antialiasing applies only to the fill. It is reset to None before the selection outline,
        ' so the outline stays crisp and later drawing on this Graphics is not smoothed.
        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        If Size.Width = 0 OrElse Size.Height = 0 Then
            Exit Sub
        End If

        Dim objRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))

        ' Alpha 100 of 255 over the chosen colour keeps the picture visible. The pen's Brush does
        ' the fill, and Finally disposes the pen even if filling throws.
        Dim objFillBrush As Pen = New Pen(Color.FromArgb(100, Color))
        Try
            objGraphics.FillRectangle(objFillBrush.Brush, objRect)
        Finally
            If Not objFillBrush Is Nothing Then objFillBrush.Dispose()
        End Try


        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.None

        If Not SuspentHighlight Then
            If Selected Then
                ' The outline is grown by 2 px per side so it sits just outside the filled area.
                objGraphics.DrawRectangle(SelectionPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            ElseIf Highlight Then
                objGraphics.DrawRectangle(HighlightPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            End If
        End If

    End Sub

    Public Overrides Function HitTest(ByVal objPoint As System.Drawing.Point) As Boolean

        If Size.Width = 0 OrElse Size.Height = 0 Then
            Return False
        End If

        ' Unlike a border-only test, any point inside the rectangle is a hit, so the body can be
        ' grabbed.
        Dim objRect As Rectangle = New Rectangle(Location, Size)

        With objRect
            If .Contains(objPoint) Then
                Return True
            End If
        End With

        Return False

    End Function

    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, _
    ByRef objCursor As System.Windows.Forms.Cursor)

        ' These are the same half-edge strips per corner as the crop element. They are tested in
        ' order, so overlapping strips on small rectangles go to the earlier corner.
        If New Rectangle(Location.X, Location.Y, Size.Width / 2, DragPointWidth).Contains(intX, intY) OrElse New Rectangle(Location.X, Location.Y, DragPointWidth, Size.Height / 2).Contains(intX, intY) Then
            mintMoveMode = enumMoveMode.ResizeTopLeft
            objCursor = Cursors.SizeNWSE
        ElseIf New Rectangle(Location.X + CInt(Size.Width / 2), Location.Y, Size.Width / 2, DragPointWidth).Contains(intX, intY) OrElse New Rectangle(Location.X + Size.Width - DragPointWidth, Location.Y, DragPointWidth, Size.Height / 2).Contains(intX, intY) Then
            mintMoveMode = enumMoveMode.ResizeTopRight
            objCursor = Cursors.SizeNESW
        ElseIf New Rectangle(Location.X, Location.Y + Size.Height - DragPointWidth, Size.Width / 2, DragPointWidth).Contains(intX, intY) OrElse New Rectangle(Location.X, Location.Y + CInt(Size.Height / 2), DragPointWidth, Size.Height / 2).Contains(intX, intY) Then
            mintMoveMode = enumMoveMode.ResizeBottomLeft
            objCursor = Cursors.SizeNESW
        ElseIf New Rectangle(Location.X + CInt(Size.Width / 2), Location.Y + Size.Height - DragPointWidth, Size.Width / 2, DragPointWidth).Contains(intX, intY) OrElse New Rectangle(Location.X + Size.Width - DragPointWidth, Location.Y + CInt(Size.Height / 2), DragPointWidth, Size.Height / 2).Contains(intX, intY) Then
            mintMoveMode = enumMoveMode.ResizeBottomRight
            objCursor = Cursors.SizeNWSE
        Else
            ' A press anywhere else inside starts a whole-rectangle move with the four-way cursor.
            mintMoveMode = enumMoveMode.Move
            objCursor = Cursors.SizeAll
        End If

    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)

        Select Case mintMoveMode

            Case enumMoveMode.Move

                Location = New Point(Location.X + intXOffset, Location.Y + intYOffset)

            Case enumMoveMode.ResizeTopLeft

                ' The opposite corner stays fixed: with (10,-5), Location shifts by (10,-5) and
                ' Size by (-10,+5). Dragging past that corner can leave Width or Height negative
                ' until EndMove.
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

    Public Overrides Sub EndMove(ByVal objPicControl As PictureBox)

        ' Storing the GetAbsRect result keeps HitTest, which uses raw Location and Size, in step
        ' with Draw.
        Dim objRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))
        Location = objRect.Location
        Size = objRect.Size

    End Sub

    Public Overrides Function Clone() As clsElement

        ' CreateInstance needs a public parameterless constructor on the runtime type. The Color
        ' copy then overrides whatever default that constructor set.
        Dim objHighlight As clsHighlight = CType(Activator.CreateInstance(Me.GetType()), clsHighlight)
        objHighlight.Size = Size
        objHighlight.Location = Location
        objHighlight.Color = Color
        Return objHighlight

    End Function

#End Region

End Class
