' Holds the position, size and selection or highlight state of a canvas element, and reports
' changes through events instead of drawing itself. Setting Size, Location or Highlight, or
' changing Selected, raises InvalidateCanvas so a listener can repaint, and a change to Selected
' also raises SelectedChanged. Drawing, hit testing and the BeginMove, MouseMove and EndMove drag
' sequence are overridable hooks that are empty here, so subclasses supply them. The constructor
' creates two pens, every draw call of the element shares them, and Dispose releases them.
Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms

Public Class clsElement
    Implements IDisposable


#Region "Private vars"
    Private mobjSize As Size
    Private mobjLocation As Point
    Private mblnSelected As Boolean
    Private mblnHighlight As Boolean
    Private mobjHighlightPen As Pen
    Private mobjSelectionPen As Pen
    ''' <summary>
    ''' Default grip width of 10, returned by DragPointWidth; subclasses can override that property
    ''' rather than change this field.
    ''' </summary>
    Private mintDragPointWidth As Integer = 10
    ''' <summary>
    ''' When True, a subclass's Draw such as clsRectangle's skips the selection and highlight
    ''' frames; setting it raises no event, so a repaint has to be triggered some other way.
    ''' </summary>
    Private mblnSuspentHighlight As Boolean
#End Region

#Region "Events"
    Public Event InvalidateCanvas(ByVal sender As Object, ByVal e As EventArgs)
    Public Event SelectedChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event InitCanvasSize(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "Properties"
    Public Property Size() As Size
        Get
            Return mobjSize
        End Get
        Set(ByVal Value As Size)
            mobjSize = Value
            ' Raised on every set, even when the new value equals the old one.
            RaiseInvalidateCanvas()
        End Set
    End Property
    Public Overridable Property Location() As Point
        Get
            Return mobjLocation
        End Get
        Set(ByVal Value As Point)
            mobjLocation = Value
            RaiseInvalidateCanvas()
        End Set
    End Property
    Public Property Highlight() As Boolean
        Get
            Return mblnHighlight
        End Get
        Set(ByVal Value As Boolean)
            mblnHighlight = Value
            RaiseInvalidateCanvas()
        End Set
    End Property
    Public Property Selected() As Boolean
        Get
            Return mblnSelected
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change raises events, so setting the same value twice repaints and
            ' notifies once.
            If mblnSelected <> value Then
                mblnSelected = Value
                RaiseInvalidateCanvas()
                RaiseEvent SelectedChanged(Me, New EventArgs)
            End If
        End Set
    End Property
    Public ReadOnly Property HighlightPen() As Pen
        Get
            Return mobjHighlightPen
        End Get
    End Property
    Public ReadOnly Property SelectionPen() As Pen
        Get
            Return mobjSelectionPen
        End Get
    End Property
    Public Overridable ReadOnly Property DragPointWidth() As Integer
        Get
            Return mintDragPointWidth
        End Get
    End Property
    Public ReadOnly Property DragPointWidthDouble() As Integer
        Get
            ' Twice the grip width, which is 20 with the default.
            Return DragPointWidth * 2
        End Get
    End Property
    Public Property SuspentHighlight() As Boolean
        Get
            Return mblnSuspentHighlight
        End Get
        Set(ByVal Value As Boolean)
            mblnSuspentHighlight = Value
        End Set
    End Property
#End Region

#Region "Con/des"
    Public Sub New()
        ' Dotted 2-pixel blue pen for hover highlight; the solid pen below marks selection. Both
        ' live until Dispose.
        mobjHighlightPen = New System.Drawing.Pen(Color.Blue, 2)
        mobjHighlightPen.DashStyle = Drawing2D.DashStyle.Dot

        mobjSelectionPen = New System.Drawing.Pen(Color.Blue, 2)
    End Sub
#End Region

#Region "Methods"
    Overridable Sub Draw(ByVal objGraphics As Graphics, ByVal objPicControl As PictureBox)
    End Sub
    Overridable Function HitTest(ByVal objPoint As Point) As Boolean
    End Function
    Overridable Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As Windows.Forms.Cursor)
    End Sub
    Overridable Sub Moving(ByVal intX As Integer, ByVal intY As Integer)
        ' Stretches the element so its far corner follows the pointer while Location stays fixed:
        ' Location (10,20) and pointer (50,80) give Size 40x60. A pointer left of or above
        ' Location yields a negative width or height.
        Size = New Size(intX - Location.X, intY - Location.Y)
    End Sub
    Overridable Sub EndMove(ByVal objPicControl As PictureBox)
    End Sub
    Overridable Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
    End Sub
    Overridable Function Clone() As clsElement
        ' Copies only geometry: Selected, Highlight and SuspentHighlight keep their defaults, and
        ' the clone gets its own new pens. Its setters fire InvalidateCanvas before anything can
        ' be listening to it.
        Dim objThis As New clsElement
        objThis.Size = Size
        objThis.Location = Location
        Return objThis
    End Function
    Overridable Function IsInRect(ByVal objRect As Rectangle) As Boolean
        ' Both rectangles pass through clsHelper.GetAbsRect before the containment test, so the
        ' result is True only when the element lies entirely inside objRect.
        Dim objThisAbs As Rectangle = clsHelper.GetAbsRect(objRect)
        Dim objSourceAbs As Rectangle = clsHelper.GetAbsRect(New Rectangle(Location, Size))
        Return objThisAbs.Contains(objSourceAbs)
    End Function
    Sub Move(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        ' Goes through the Location setter, so each call raises one InvalidateCanvas.
        Location = New Point(Location.X + intXOffset, Location.Y + intYOffset)
    End Sub
    Protected Sub DrawDragPoint(ByVal objGraphics As Graphics, ByVal intX As Integer, ByVal intY As Integer)
        ' Draws a fixed 10x10 circle centred on (intX, intY), independent of DragPointWidth, and
        ' fills it with the highlight pen's brush.
        objGraphics.FillEllipse(HighlightPen.Brush, New Rectangle(intX - 5, intY - 5, 10, 10))
    End Sub
    Protected Sub RaiseInvalidateCanvas()
        RaiseEvent InvalidateCanvas(Me, New EventArgs)
    End Sub
    Protected Sub RaiseInitCanvasSize()
        RaiseEvent InitCanvasSize(Me, New EventArgs)
    End Sub

    'IDisposable
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If Not IsNothing(mobjHighlightPen) Then
                    ' The pens are released and cleared, so after disposal HighlightPen and
                    ' SelectionPen return Nothing.
                    mobjHighlightPen.Dispose()
                    mobjHighlightPen = Nothing
                End If
                If Not IsNothing(mobjSelectionPen) Then
                    mobjSelectionPen.Dispose()
                    mobjSelectionPen = Nothing
                End If
            End If
        End If
        ' Set outside the check, so later Dispose calls do nothing further.
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
