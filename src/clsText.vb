''' <summary>
''' Represents a text label whose box is measured from its text and font rather than set by
''' dragging. The Text, Font and Color setters request a canvas repaint. Draw remeasures through
''' InitSize on every paint. SetSize keeps each dimension at or above mobjMinSize and signals a
''' canvas resize only when the size actually changes. A drag only translates the label.
''' </summary>
Public Class clsText
    Inherits clsElement

    Private mobjMinSize As Size

    Private mstrText As String
    Private mobjFont As Font

    Private mobjColor As Color

    Protected mblnEditing As Boolean

    Public Property Text() As String
        Get
            Return mstrText
        End Get
        Set(ByVal value As String)
            mstrText = value
            Me.RaiseInvalidateCanvas()
        End Set
    End Property

    Public Property Font() As System.Drawing.Font
        Get
            Return mobjFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            mobjFont = value
            Me.RaiseInvalidateCanvas()
        End Set
    End Property

    Public Property Color() As System.Drawing.Color
        Get
            Return mobjColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mobjColor = value
            Me.RaiseInvalidateCanvas()
        End Set
    End Property

    ''' <summary>
    ''' The check uses the measured box. Rectangle.Contains includes the left and top edges but
    ''' excludes the right and bottom ones.
    ''' </summary>
    Public Overrides Function HitTest(ByVal objPoint As System.Drawing.Point) As Boolean

        If Me.Size.Width = 0 OrElse Me.Size.Height = 0 Then
            Return False
        Else

            Dim objRect As New Rectangle(Me.Location, Me.Size)
            Return objRect.Contains(objPoint)

        End If

    End Function

    Public Overrides Sub Draw(ByVal objGraphics As System.Drawing.Graphics, ByVal objPicControl As System.Windows.Forms.PictureBox)

        ' Measuring first keeps Size in step with the current text and font before the selection
        ' box below, and later HitTest calls, rely on it.
        InitSize(objPicControl)

        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim objPen As Pen

        ' The pen is used only for its solid brush, which DrawString needs.
        objPen = New Pen(Color)

        Try

            'draw the text
            objGraphics.DrawString(Text, mobjFont, objPen.Brush, Me.Location)

            'draw the selection rectangle
            objGraphics.SmoothingMode = Drawing2D.SmoothingMode.None
            ' Antialiasing was switched off just above so the rectangle has crisp edges. The
            ' rectangle sits 2 units outside the text box on every side.
            If SuspentHighlight = False Then
                If Selected = True Then
                    objGraphics.DrawRectangle(SelectionPen, New Rectangle(Me.Location.X - 2, _
                                               Me.Location.Y - 2, _
                                               Me.Size.Width + 4, _
                                               Me.Size.Height + 4))
                ElseIf Highlight = True Then
                    objGraphics.DrawRectangle(HighlightPen, New Rectangle(Me.Location.X - 2, _
                                               Me.Location.Y - 2, _
                                               Me.Size.Width + 4, _
                                               Me.Size.Height + 4))

                End If
            End If

        Finally

            If objPen IsNot Nothing Then
                'Dispose pen
                objPen.Dispose()
            End If

        End Try

    End Sub

    Public Overrides Sub BeginMove(ByVal intX As Integer, ByVal intY As Integer, ByRef objCursor As System.Windows.Forms.Cursor)
        ' No grab mode is recorded, because MouseMove always translates the label.
        objCursor = Cursors.SizeAll
    End Sub

    Public Overrides Sub EndMove(ByVal objPicControl As System.Windows.Forms.PictureBox)
        ' The label is remeasured after a drag only while mblnEditing is set.
        If mblnEditing Then InitSize(objPicControl)
    End Sub

    Public Overrides Sub MouseMove(ByVal intXOffset As Integer, ByVal intYOffset As Integer)

        Me.Location = New Point(Me.Location.X + intXOffset, Me.Location.Y + intYOffset)

    End Sub

    Private Sub InitSize(ByVal objPicControl As System.Windows.Forms.PictureBox)

        Using objGraphics As Graphics = objPicControl.CreateGraphics
            ' Passing Integer.MaxValue as the layout width prevents word wrapping. ToSize
            ' truncates the fractional measurement to whole units.
            SetSize(objGraphics.MeasureString(Me.Text, mobjFont, Integer.MaxValue).ToSize)
        End Using

    End Sub

    Public Sub SetSize(ByVal objSize As Size)

        Dim intWidth As Integer
        Dim intHeight As Integer

        ' Each dimension is clamped on its own. For example, a measurement of (80,5) with a
        ' minimum of (20,12) becomes (80,12).
        If objSize.Width < mobjMinSize.Width Then
            intWidth = mobjMinSize.Width
        Else
            intWidth = objSize.Width
        End If

        If objSize.Height < mobjMinSize.Height Then
            intHeight = mobjMinSize.Height
        Else
            intHeight = objSize.Height
        End If

        Dim objNewSize As New Size(intWidth, intHeight)

        ' Draw reaches this on every paint, so RaiseInitCanvasSize is raised only on a real change
        ' rather than on every repaint.
        If Not objNewSize.Equals(Me.Size) Then
            Me.Size = objNewSize
            Me.RaiseInitCanvasSize()
        End If

    End Sub

    ''' <summary>
    ''' Copies Size, Location, Text, Font and Color. The Text, Font and Color setters raise
    ''' RaiseInvalidateCanvas on the copy.
    ''' </summary>
    Public Overrides Function Clone() As clsElement

        Dim objText As New clsText

        objText.Size = Me.Size
        objText.Location = Me.Location
        objText.Text = Me.Text
        objText.Font = Me.Font
        objText.Color = Me.Color

        Return objText

    End Function

End Class
