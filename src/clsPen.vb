''' <summary>
''' Freehand stroke that stores its path as a list of points in the same coordinates as Location.
''' Each Moving call appends a point through AddPoint, which recomputes the bounding box of all
''' points and stores it as Location and Size. Moving the stroke later goes through the Location
''' setter, which shifts every point by the same offset, so the path and the box stay together. Draw
''' joins consecutive points with round-capped lines in the element's color, width and dash style,
''' then adds the selection or highlight frame.
''' </summary>
Public Class clsPen
    Inherits clsShape

    Private mobjMinSize As Size

    ''' <summary>
    ''' Points of the stroke, connected by Draw in the order they were added.
    ''' </summary>
    Private mobjPoints As New ArrayList
    ''' <summary>
    ''' Set only by AddPoint around its own Location assignment, so the bounding-box update does not
    ''' shift points that are already in place.
    ''' </summary>
    Private mblnSuspentRecalcPoints As Boolean

    Public Overrides Property Location() As Point
        Get
            Return MyBase.Location
        End Get
        Set(ByVal value As Point)
            ' Points are shifted before the base location changes, using the old location as
            ' reference. A move from (10,10) to (15,12) moves every point by (5,2).
            Me.RecalcPoints(MyBase.Location, value)
            MyBase.Location = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the current list. RecalcPoints replaces it with a new one, so a reference taken
    ''' before a move keeps the old coordinates.
    ''' </summary>
    Public ReadOnly Property Points() As ArrayList
        Get
            Return Me.mobjPoints
        End Get
    End Property

    Public Overrides Function HitTest(ByVal objPoint As Point) As Boolean
        ' A stroke made of one point, or one that is purely horizontal or vertical, has zero width
        ' or height and so is never hit.
        If Me.Size.Width = 0 OrElse Me.Size.Height = 0 Then Return False
        Dim objRect As New Rectangle(Me.Location, Me.Size)
        With objRect
            Return .Contains(objPoint)
        End With
    End Function

    Public Overrides Sub Draw(ByVal objGraphics As Graphics, ByVal objPicControl As PictureBox)
        ' Anti-aliasing is on only for the stroke; it is reset to None before the frame is drawn.
        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim objObjPointF As Point
        Dim objOldPointF As Point

        Dim blnFirstLine As Boolean
        Dim objPen As New Pen(Me.Color, Me.LineWidth)
        objPen.StartCap = Drawing2D.LineCap.Round
        objPen.EndCap = Drawing2D.LineCap.Round
        Select Case Me.LineStyle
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

        Dim objRect As New Rectangle(Me.Location, Me.Size)
        Dim objAbsRect As Rectangle = clsHelper.GetAbsRect(objRect)

        ' The first point only primes objOldPointF, and each later point draws a segment from the
        ' previous one, so fewer than two points draw nothing. Points are drawn as stored, without
        ' going through the absolute rectangle.
        blnFirstLine = True
        For Each objObjPointF In Me.mobjPoints
            If Not blnFirstLine Then
                objGraphics.DrawLine(objPen, objOldPointF, objObjPointF)
            Else
                blnFirstLine = False
            End If
            objOldPointF = objObjPointF
        Next
        objPen.Dispose()


        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.None

        If Not Me.SuspentHighlight Then
            If Me.Selected Then
                objGraphics.DrawRectangle(Me.SelectionPen, New Rectangle(New Point(objAbsRect.Location.X - 2, objAbsRect.Location.Y - 2), New Size(objAbsRect.Size.Width + 4, objAbsRect.Size.Height + 4)))
            ElseIf Me.Highlight Then
                objGraphics.DrawRectangle(Me.HighlightPen, New Rectangle(New Point(objAbsRect.Location.X - 2, objAbsRect.Location.Y - 2), New Size(objAbsRect.Size.Width + 4, objAbsRect.Size.Height + 4)))
            End If
        End If

    End Sub

    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As Cursor)
        ' A pen has no resize handles, so every press is a plain move.
        objCursor = Cursors.SizeAll
    End Sub

    Public Overrides Sub Moving(ByVal intX As Integer, ByVal intY As Integer)
        ' Each drag step while drawing appends a point at the given coordinates.
        Me.AddPoint(intX, intY)
    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        ' Translating through the Location setter carries all the points along.
        Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)
    End Sub

    Private Sub RecalcPoints(ByVal objOldLocation As Point, ByVal objNewLocation As Point)
        Dim objPoint As Point
        If Not Me.mblnSuspentRecalcPoints Then
            Dim objPoints As New ArrayList

            Dim intXOffset As Integer
            Dim intYOffset As Integer

            intXOffset = objNewLocation.X - objOldLocation.X
            intYOffset = objNewLocation.Y - objOldLocation.Y

            For Each objPoint In Me.mobjPoints
                objPoints.Add(New Point(objPoint.X + intXOffset, objPoint.Y + intYOffset))
            Next
            ' A fresh list replaces the old one instead of the points being changed in place.
            Me.mobjPoints = objPoints
        End If
    End Sub

    Public Overrides Function Clone() As clsElement
        Dim objClon As New clsPen
        With objClon
            .Size = Me.Size
            ' Order matters here: the clone's list is still empty, so the shift RecalcPoints
            ' applies for this Location change touches nothing. Copying the points first would
            ' offset them by the difference between the clone's starting location and this one.
            .Location = Me.Location
            .Color = Me.Color
            .LineWidth = Me.LineWidth
            .LineStyle = Me.LineStyle
            ' Clone gets its own copy of the original's list, so AddPoint on either affects only
            ' that stroke.
            .mobjPoints = New ArrayList(Me.mobjPoints)
        End With
        Return objClon
    End Function

    Public Sub AddPoint(ByVal intX As Integer, ByVal intY As Integer)
        Dim objPoint As Point
        Me.mobjPoints.Add(New Point(intX, intY))

        Dim blnFirst As Boolean = True
        Dim intLeft As Integer
        Dim intRight As Integer
        Dim intTop As Integer
        Dim intBottom As Integer
        ' The bounding box is rebuilt from every point on each call. For example, points (5,5) and
        ' (10,2) give Location (5,2) and Size 5x3.
        For Each objPoint In Me.mobjPoints
            If blnFirst Then
                intLeft = objPoint.X
                intRight = objPoint.X
                intTop = objPoint.Y
                intBottom = objPoint.Y
                blnFirst = False
            Else
                ' Left never exceeds right, nor top bottom, so a single point can extend at most
                ' one side per axis and ElseIf is enough.
                If objPoint.X < intLeft Then
                    intLeft = objPoint.X
                ElseIf objPoint.X > intRight Then
                    intRight = objPoint.X
                End If
                If objPoint.Y < intTop Then
                    intTop = objPoint.Y
                ElseIf objPoint.Y > intBottom Then
                    intBottom = objPoint.Y
                End If
            End If
        Next

        ' Suspending the recalculation lets the box move onto the points without dragging them
        ' along by the same offset.
        Me.mblnSuspentRecalcPoints = True
        Me.Location = New Point(intLeft, intTop)
        Me.mblnSuspentRecalcPoints = False
        Me.Size = New Size(intRight - intLeft, intBottom - intTop)
    End Sub
End Class
