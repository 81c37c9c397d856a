' Lets the user mark a crop rectangle over a picture and resize it by dragging its corner regions.
' While mblnEditing is set, Draw outlines the rectangle with a dotted blue pen. Otherwise it
' shades everything outside the rectangle with a translucent hatch. A drag runs BeginMove, which
' picks a resize mode and cursor from the press point, then MouseMove for each offset, then
' EndMove, which stores the rectangle from clsHelper.GetAbsRect and leaves editing mode. The brush
' and pen are created once per instance and released in Dispose.
Imports System.Drawing.Drawing2D
Public Class clsCrop
    Inherits clsElement

    ''' <summary>
    ''' Set by BeginMove and read by MouseMove. BeginMove here never picks Move, so a press outside
    ''' the handle strips leaves None and the drag changes nothing.
    ''' </summary>
    Private mintMoveMode As enumMoveMode
    Private mblnEditing As Boolean

#Region "Properties"

    ''' <summary>
    ''' Thickness in pixels of the grab border that HitTest and BeginMove test against.
    ''' </summary>
    Public Overrides ReadOnly Property DragPointWidth() As Integer
        Get
            Return 5
        End Get
    End Property

#End Region

#Region "Constructors"

    Public Sub New(ByVal blnEditing As Boolean)

        mblnEditing = blnEditing
        ' Alpha 120 of 255 on both hatch colours lets the picture show through the shading.
        mobjCropBackBrush = New HatchBrush(HatchStyle.BackwardDiagonal, Color.FromArgb(120, Color.Gray), Color.FromArgb(120, Color.Black))
        mobjCropBorderPen = New Pen(Color.Blue, 2)
        mobjCropBorderPen.DashStyle = Drawing2D.DashStyle.Dot


    End Sub

#End Region

#Region "Overrides"

    Private mobjCropBackBrush As HatchBrush
    Private mobjCropBorderPen As Pen

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As PictureBox)

        ' Painting uses the GetAbsRect result rather than the raw Location and Size, which can be
        ' negative mid-drag.
        Dim objRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))


        If mblnEditing Then
            objGraphics.DrawRectangle(mobjCropBorderPen, objRect)
        Else
            ' Four bands cover the area outside the rectangle. With a 400x300 control and rect
            ' (50,40,100,80), they are (0,0,50,300) on the left, (150,0,250,300) on the right,
            ' (50,0,100,40) on top and (50,120,100,180) below.
            objGraphics.FillRectangle(mobjCropBackBrush, 0, 0, objRect.X, objPicControl.Height)
            objGraphics.FillRectangle(mobjCropBackBrush, objRect.X + objRect.Width, 0, objPicControl.Width - (objRect.X + objRect.Width), objPicControl.Height)
            objGraphics.FillRectangle(mobjCropBackBrush, objRect.X, 0, objRect.Width, objRect.Y)
            objGraphics.FillRectangle(mobjCropBackBrush, objRect.X, objRect.Y + objRect.Height, objRect.Width, objPicControl.Height - (objRect.Y + objRect.Height))
        End If

        If Not SuspentHighlight Then
            If Selected Then
                ' The outline is the rectangle grown by 2 px on every side, e.g. (50,40,100,80)
                ' becomes (48,38,104,84), so it sits just outside the crop edge.
                objGraphics.DrawRectangle(SelectionPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            ElseIf Highlight Then
                objGraphics.DrawRectangle(HighlightPen, New Rectangle(objRect.Location.X - 2, objRect.Location.Y - 2, objRect.Size.Width + 4, objRect.Size.Height + 4))
            End If
        End If

    End Sub

    Public Overrides Function HitTest(ByVal objPoint As System.Drawing.Point) As Boolean

        ' A rectangle with zero width or height can never be grabbed.
        If Size.Width = 0 OrElse Size.Height = 0 Then
            Return False
        End If

        Dim objRect As Rectangle = New Rectangle(Location, Size)
        With objRect
            If .Contains(objPoint) Then
                ' Only the border band counts as a hit. For a 100x80 crop at (0,0), the inner rect
                ' is (5,5,90,70), so (2,40) hits and (50,40) does not.
                Dim objInnerRect As New Rectangle(Location.X + DragPointWidth, Location.Y + DragPointWidth, Size.Width - (DragPointWidth * 2), Size.Height - (DragPointWidth * 2))
                With objInnerRect
                    If Not .Contains(objPoint) Then Return True
                End With
            End If
        End With

        Return False

    End Function

    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As Cursor)

        ' Each corner owns half of a horizontal edge, DragPointWidth deep, and half of a vertical
        ' edge, DragPointWidth wide. For 100x80 at (0,0), the top-left strips are (0,0,50,5) and
        ' (0,0,5,40). The Double results of / are converted to Integer when passed. If the
        ' rectangle is thinner than two strips, the strips overlap and the earlier test wins.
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
            mintMoveMode = enumMoveMode.None
            objCursor = Cursors.Default

        End If


    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)

        ' Offsets are increments since the previous call. Each resize keeps the opposite corner
        ' fixed: ResizeTopLeft with (10,-5) moves Location by (10,-5) and changes Size by
        ' (-10,+5), so X+Width and Y+Height stay put.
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

    Public Overrides Sub EndMove(ByVal objPicControl As PictureBox)

        ' Writing the GetAbsRect result back makes the raw Location and Size used by HitTest and
        ' BeginMove match what Draw paints.
        Dim objRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))
        Location = objRect.Location
        Size = objRect.Size
        ' After the first completed drag, Draw switches from the dotted border to the hatched
        ' surround.
        mblnEditing = False

    End Sub

    Public Overrides Function Clone() As clsElement

        ' The copy starts outside editing mode and creates its own brush and pen, so disposing one
        ' instance leaves the other usable.
        Dim objCrop As clsCrop = New clsCrop(False)
        objCrop.Size = Size
        objCrop.Location = Location
        Return objCrop

    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Fields are set to Nothing after disposal, so a repeated Dispose call skips them.
        MyBase.Dispose(disposing)
        If Not IsNothing(mobjCropBackBrush) Then
            mobjCropBackBrush.Dispose()
            mobjCropBackBrush = Nothing
        End If
        If Not IsNothing(mobjCropBorderPen) Then
            mobjCropBorderPen.Dispose()
            mobjCropBorderPen = Nothing
        End If

    End Sub

#End Region

End Class
