' A self-drawn button control that paints its own background, border, optional image and centred
' text according to mouse and selection state. The mouse enter, leave, down and up handlers set
' two flags and invalidate. The Paint handler then picks the look from those flags, with pressed
' taking priority over hover, and hover over selected. Each colour property rebuilds a shared set
' of six pens through InitColors, and Paint hands those pens to DrawBorder. Resizing rebuilds a
' clipping region that removes the four corner pixels, and with AutoSelect on each click toggles
' Selected.
Imports System.Drawing.Drawing2D
''' <summary>
''' Marks Click as the default event, so double-clicking the control in the designer wires a Click
''' handler.
''' </summary>
<System.ComponentModel.DefaultEvent("Click")> _
Public Class uctlButton

#Region " Variables "

    Private mstrButtonText As String
    Private mblnMouseOver As Boolean
    Private mblnMouseDown As Boolean
    Private mblnSelected As Boolean
    Private mblnAutoSelect As Boolean
    ''' <summary>
    ''' The colour fields hold the source values, and each pen field below is built from one of them
    ''' and recreated whenever any colour changes.
    ''' </summary>
    Private mobjColorSelectedBorder As Color = Color.FromArgb(204, 153, 0)
    Private mobjColorSelectedBack As Color = Color.Orange
    Private mobjColorMouseOverBorder As Color = Color.FromArgb(51, 153, 255)
    Private mobjColorMouseOverBack As Color = Color.FromArgb(192, 221, 252)
    Private mobjColorMouseDownBorder As Color = Color.FromArgb(51, 153, 255)
    Private mobjColorMouseDownBack As Color = Color.FromArgb(153, 204, 255)
    Private mobjSelectedBorderPen As Pen
    Private mobjSelectedBackPen As Pen
    Private mobjMouseOverBorderPen As Pen
    Private mobjMouseOverBackPen As Pen
    Private mobjMouseDownBorderPen As Pen
    Private mobjMouseDownBackPen As Pen
    Private mobjStringFormat As StringFormat
    Private mobjImageList As ImageList
    ''' <summary>
    ''' An index of -1 means no image for that state, because Paint only uses indices greater than
    ''' -1.
    ''' </summary>
    Private mintImageIndex As Integer = -1
    Private mintImageIndexMouseOver As Integer = -1
    Private mintImageIndexMouseDown As Integer = -1
    ''' <summary>
    ''' The glass style, a lighter top half over a solid bottom half, is the default.
    ''' </summary>
    Private mintBackStyle As enumBackStyle = enumBackStyle.Glas

    Public Event SelectedChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region " enumBackStyle "

    Public Enum enumBackStyle
        Solid = 0
        Glas = 1
    End Enum

#End Region

#Region " Constructor "
    Public Sub New()

        InitializeComponent()

        ' The pens must exist before the first paint, because Paint passes them straight to
        ' DrawBorder and InitColors is the only place they are created.
        InitColors()

        ' A single StringFormat is reused by every paint and centres the text both horizontally
        ' and vertically.
        mobjStringFormat = New StringFormat
        mobjStringFormat.Alignment = StringAlignment.Center
        mobjStringFormat.LineAlignment = StringAlignment.Center

    End Sub
#End Region

#Region " Public Properties "

    Public Property ColorSelectedBorder() As Color
        Get
            Return mobjColorSelectedBorder
        End Get
        Set(ByVal Value As Color)
            mobjColorSelectedBorder = Value
            ' Changing any one colour recreates all six pens and repaints.
            InitColors()
        End Set
    End Property

    Public Property ColorSelectedBack() As Color
        Get
            Return mobjColorSelectedBack
        End Get
        Set(ByVal Value As Color)
            mobjColorSelectedBack = Value
            InitColors()
        End Set
    End Property

    Public Property ColorMouseOverBorder() As Color
        Get
            Return mobjColorMouseOverBorder
        End Get
        Set(ByVal Value As Color)
            mobjColorMouseOverBorder = Value
            InitColors()
        End Set
    End Property

    Public Property ColorMouseOverBack() As Color
        Get
            Return mobjColorMouseOverBack
        End Get
        Set(ByVal Value As Color)
            mobjColorMouseOverBack = Value
            InitColors()
        End Set
    End Property

    Public Property ColorMouseDownBorder() As Color
        Get
            Return mobjColorMouseDownBorder
        End Get
        Set(ByVal Value As Color)
            mobjColorMouseDownBorder = Value
            InitColors()
        End Set
    End Property

    Public Property ColorMouseDownBack() As Color
        Get
            Return mobjColorMouseDownBack
        End Get
        Set(ByVal Value As Color)
            mobjColorMouseDownBack = Value
            InitColors()
        End Set
    End Property
    Public Property BackStyle() As uctlButton.enumBackStyle
        Get
            Return mintBackStyle
        End Get
        Set(ByVal Value As uctlButton.enumBackStyle)
            mintBackStyle = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property Selected() As Boolean
        Get
            Return mblnSelected
        End Get
        Set(ByVal Value As Boolean)
            ' SelectedChanged fires only on an actual change, while the repaint below runs on
            ' every assignment.
            If mblnSelected <> Value Then
                mblnSelected = Value
                RaiseEvent SelectedChanged(Me, New EventArgs())
            End If
            Me.Invalidate()
        End Set
    End Property

    Public Property ButtonText() As String
        Get
            Return mstrButtonText
        End Get
        Set(ByVal Value As String)
            mstrButtonText = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImageIndex() As Integer
        Get
            Return mintImageIndex
        End Get
        Set(ByVal Value As Integer)
            mintImageIndex = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImageIndexMouseOver() As Integer
        Get
            Return mintImageIndexMouseOver
        End Get
        Set(ByVal Value As Integer)
            mintImageIndexMouseOver = Value
            Me.Invalidate()
        End Set
    End Property

    Public Property ImageIndexMouseDown() As Integer
        Get
            Return mintImageIndexMouseDown
        End Get
        Set(ByVal Value As Integer)
            mintImageIndexMouseDown = Value
            Me.Invalidate()
        End Set
    End Property


    Public Property ImageList() As ImageList
        Get
            Return mobjImageList
        End Get
        Set(ByVal Value As ImageList)
            mobjImageList = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' AutoSelect only affects the Click handler, so changing it needs no repaint.
    ''' </summary>
    Public Property AutoSelect() As Boolean
        Get
            Return mblnAutoSelect
        End Get
        Set(ByVal Value As Boolean)
            mblnAutoSelect = Value
        End Set
    End Property

#End Region

#Region " Event Functions "

    ''' <summary>
    ''' The toggle goes through the Selected property rather than the field, so SelectedChanged is
    ''' raised and the control repaints.
    ''' </summary>
    Private Sub uctlButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        If mblnAutoSelect Then
            Selected = Not Selected
        End If
    End Sub

    ''' <summary>
    ''' Drawing order is background and border first, then the image, then the text last, so the
    ''' text stays visible on top of the image.
    ''' </summary>
    Private Sub uctlButton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' When the button is neither pressed, hovered nor selected, DrawBorder is not called and
        ' no background fill or border is drawn.
        If mblnMouseDown Then
            DrawBorder(e.Graphics, mobjMouseDownBackPen, mobjMouseDownBorderPen)
        ElseIf mblnMouseOver Then
            DrawBorder(e.Graphics, mobjMouseOverBackPen, mobjMouseOverBorderPen)
        ElseIf Selected Then
            DrawBorder(e.Graphics, mobjSelectedBackPen, mobjSelectedBorderPen)
        End If

        Dim intImageIndex As Integer = -1

        If Not IsNothing(mobjImageList) Then

            ' A state-specific image is used only when its index is set; otherwise the choice
            ' falls through. For example, pressed and hovered with ImageIndexMouseDown = -1,
            ' ImageIndexMouseOver = -1 and ImageIndex = 2 draws image 2.
            If mblnMouseDown AndAlso mintImageIndexMouseDown > -1 Then
                intImageIndex = mintImageIndexMouseDown
            ElseIf mblnMouseOver AndAlso mintImageIndexMouseOver > -1 Then
                intImageIndex = mintImageIndexMouseOver
            ElseIf mintImageIndex > -1 Then
                intImageIndex = mintImageIndex
            End If

            If intImageIndex > -1 Then
                Dim objImage As Image = mobjImageList.Images(intImageIndex)

                If Not IsNothing(objImage) Then

                    ' The image is centred in the control. For example, an 80x30 control with a
                    ' 16x16 image gives (40-8, 15-8) = (32, 7), and half-pixel results are rounded
                    ' by CInt.
                    Dim objPoint As New Point(CInt(Me.Width / 2 - objImage.Width / 2), CInt(Me.Height / 2 - objImage.Height / 2))

                    If Me.Enabled Then
                        e.Graphics.DrawImage(objImage, objPoint)
                    Else
                        ' A disabled button draws a greyed version of the image, using BackColor
                        ' as the background it blends against.
                        ControlPaint.DrawImageDisabled(e.Graphics, objImage, objPoint.X, objPoint.Y, Me.BackColor)
                    End If
                    objImage.Dispose()

                End If
            End If
        End If

        ' The text covers the whole control area and is always drawn in the system ControlText
        ' colour, whether or not the control is enabled.
        e.Graphics.DrawString(mstrButtonText, Me.Font, SystemBrushes.ControlText, New RectangleF(0, 0, Me.Width, Me.Height), mobjStringFormat)

    End Sub

    Private Sub uctlButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        mblnMouseOver = True
        Me.Invalidate()

    End Sub

    Private Sub uctlButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        mblnMouseOver = False
        Me.Invalidate()
    End Sub

    Private Sub uctlButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        mblnMouseDown = True
        Me.Invalidate()
    End Sub

    Private Sub uctlButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        mblnMouseDown = False
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' The corner-clipping region depends on the current size, so it is rebuilt on every resize.
    ''' </summary>
    Private Sub uctlButton_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        InitRegion()
    End Sub

#End Region

#Region " Private Functions "

    ''' <summary>
    ''' Each pen is checked before disposal because on the first InitColors call, from the
    ''' constructor, no pens exist yet.
    ''' </summary>
    Private Sub DisposePens()
        If Not IsNothing(mobjSelectedBorderPen) Then mobjSelectedBorderPen.Dispose()
        If Not IsNothing(mobjSelectedBackPen) Then mobjSelectedBackPen.Dispose()
        If Not IsNothing(mobjMouseOverBorderPen) Then mobjMouseOverBorderPen.Dispose()
        If Not IsNothing(mobjMouseOverBackPen) Then mobjMouseOverBackPen.Dispose()
        If Not IsNothing(mobjMouseDownBorderPen) Then mobjMouseDownBorderPen.Dispose()
        If Not IsNothing(mobjMouseDownBackPen) Then mobjMouseDownBackPen.Dispose()
    End Sub

    Private Sub InitColors()
        DisposePens()
        mobjSelectedBorderPen = New Pen(mobjColorSelectedBorder)
        mobjSelectedBackPen = New Pen(mobjColorSelectedBack)
        mobjMouseOverBorderPen = New Pen(mobjColorMouseOverBorder)
        mobjMouseOverBackPen = New Pen(mobjColorMouseOverBack)
        mobjMouseDownBorderPen = New Pen(mobjColorMouseDownBorder)
        mobjMouseDownBackPen = New Pen(mobjColorMouseDownBack)
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' A new Region covers everything, and XOR with each 1x1 corner rectangle cuts that pixel out.
    ''' For example, an 80x30 control loses (0,0), (0,29), (79,0) and (79,29). When width or height
    ''' is 1, two corners coincide and the second XOR puts the pixel back.
    ''' </summary>
    Private Sub InitRegion()

        Dim objRegion As New Region

        objRegion.Xor(New Rectangle(0, 0, 1, 1))
        objRegion.Xor(New Rectangle(0, Me.Height - 1, 1, 1))
        objRegion.Xor(New Rectangle(Me.Width - 1, 0, 1, 1))
        objRegion.Xor(New Rectangle(Me.Width - 1, Me.Height - 1, 1, 1))

        Me.Region = objRegion

    End Sub

    ''' <summary>
    ''' The fills use the brush and colour carried by the state's pens, and the border is drawn last
    ''' so it sits on top of either background style.
    ''' </summary>
    Private Sub DrawBorder(ByVal objGraphics As Graphics, ByVal objBackPen As Pen, ByVal objBorderPen As Pen)

        Select Case mintBackStyle
            Case enumBackStyle.Solid

                objGraphics.FillRectangle(objBackPen.Brush, 0, 0, Me.Width - 1, Me.Height - 1)

            Case enumBackStyle.Glas

                ' An alpha of 100 out of 255 laid over the white fill gives a paler tint of the
                ' back colour for the top half.
                Dim objGlassPen As New Pen(Color.FromArgb(100, objBackPen.Color))
                ' Integer division splits the height. For example, height 31 fills rows 0 to 15 at
                ' the top and rows 15 to 29 at the bottom, and row 30 is covered by the border.
                objGraphics.FillRectangle(Brushes.White, 0, 0, Me.Width - 1, Me.Height \ 2)
                objGraphics.FillRectangle(objGlassPen.Brush, 0, 0, Me.Width - 1, Me.Height \ 2)
                objGlassPen.Dispose()

                objGraphics.FillRectangle(objBackPen.Brush, 0, Me.Height \ 2, Me.Width - 1, Me.Height \ 2)

        End Select

        ' Using Width-1 and Height-1 keeps the right and bottom border lines inside the control
        ' instead of one pixel outside it.
        objGraphics.DrawRectangle(objBorderPen, 0, 0, Me.Width - 1, Me.Height - 1)

    End Sub

#End Region

End Class
