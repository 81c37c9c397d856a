''' <summary>
''' Drawing surface of the editor. It holds the background (PictureControl.Image), the elements
''' (list order is the z-order, the last one on top) and at most one crop, paints them scaled by the
''' zoom factor and drives the elements' own drawing, moving and resizing code with the mouse,
''' according to EditMode. All element coordinates are image pixels.
''' </summary>
Public Class uctlCanvas

#Region "Consts"
    Private Const ZOOM_STEP As Double = 0.25
    Private Const ZOOM_MIN As Double = 0.25
    Private Const ZOOM_MAX As Double = 5
    ''' <summary>
    ''' Offset in image pixels of pasted elements against the copied ones.
    ''' </summary>
    Private Const PASTE_OFFSET As Integer = 10
#End Region

#Region "Private vars"
    Private WithEvents mobjElements As New clsElementCollection
    Private mobjCrop As clsCrop
    Private mintEditMode As enumEditMode = enumEditMode.None
    Private mdblImageZoomFactor As Double = 1
    Private mobjCursorInfo As clsScreenCapture.clsCursorInfo
    Private mblnShowCursor As Boolean

    'Mouse state, all points in image pixels
    ''' <summary>
    ''' Element (or crop) being dragged out in a drawing mode.
    ''' </summary>
    Private mobjNewElement As clsElement
    ''' <summary>
    ''' Element (or crop) grabbed in mode None; its BeginMove has chosen move or resize.
    ''' </summary>
    Private mobjMoveElement As clsElement
    ''' <summary>
    ''' True when the grabbed element moves as a whole, so the other selected elements follow it.
    ''' </summary>
    Private mblnMoveSelected As Boolean
    Private mblnRubberBand As Boolean
    Private mobjRubberBandStart As Point
    Private mobjRubberBandRect As Rectangle
    Private mobjLastMousePoint As Point

    ''' <summary>
    ''' Copies of the elements taken by CopyToClipboard.
    ''' </summary>
    Private mobjClipboardElements As New List(Of clsElement)

    'Properties windows, created on first use and kept
    Private mfrmPropertiesShape As frmPropertiesShape
    Private mfrmPropertiesText As frmPropertiesText
    Private mfrmPropertiesImage As frmPropertiesImage
    Private mfrmPropertiesHighlight As frmPropertiesHighlight
    Private mfrmPropertiesOrderOnly As frmPropertiesOrderOnly
    Private mfrmPropertiesNoScreenshot As frmPropertiesNoScreenshot
#End Region

#Region "Events"
    Public Event ImageZoomFactorChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event ImageSizeChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event SelectedElementChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event CropChanged(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised only when the canvas changes the mode itself (after a crop is drawn or an image is
    ''' added), never from the EditMode setter.
    ''' </summary>
    Public Event EditModeChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event MousePositionChanged(ByVal sender As Object, ByVal e As clsMousePositionChangedEventArgs)
#End Region

#Region "Properties"
    Public Property EditMode() As enumEditMode
        Get
            Return mintEditMode
        End Get
        Set(ByVal Value As enumEditMode)
            ' No EditModeChanged here: frmMain sets the mode from its handler of that event.
            mintEditMode = Value
            If mintEditMode <> enumEditMode.None Then
                DeselectAll()
            End If
            SetHighlight(Nothing)
            Me.Cursor = GetEditModeCursor()
        End Set
    End Property

    Public ReadOnly Property CropExist() As Boolean
        Get
            Return Not IsNothing(mobjCrop)
        End Get
    End Property

    Public ReadOnly Property ElementsSelected() As Boolean
        Get
            For Each objElement As clsElement In mobjElements
                If objElement.Selected Then Return True
            Next
            Return False
        End Get
    End Property

    Public ReadOnly Property ElementCount() As Integer
        Get
            Return mobjElements.Count
        End Get
    End Property

    ''' <summary>
    ''' 1.0 is 100 %.
    ''' </summary>
    Public ReadOnly Property ImageZoomFactor() As Double
        Get
            Return mdblImageZoomFactor
        End Get
    End Property

    Public ReadOnly Property BackgroundBitmap() As Bitmap
        Get
            Return TryCast(picCanvas.Image, Bitmap)
        End Get
    End Property

    ''' <summary>
    ''' Its Image is the background and its size the image size in pixels; its BackColor fills the
    ''' canvas when there is no screenshot. The elements draw and measure against it.
    ''' </summary>
    Public ReadOnly Property PictureControl() As PictureBox
        Get
            Return picCanvas
        End Get
    End Property
#End Region

#Region "Con/des"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.Selectable, True)
    End Sub

    Private Sub ReleaseElements()
        For Each objElement As clsElement In mobjElements
            objElement.Dispose()
        Next
        mobjElements.Dispose()
        If Not IsNothing(mobjCrop) Then
            mobjCrop.Dispose()
            mobjCrop = Nothing
        End If
        If Not IsNothing(picCanvas.Image) Then
            picCanvas.Image.Dispose()
            picCanvas.Image = Nothing
        End If
    End Sub
#End Region

#Region "Background"

    Public Function IsImageAvailable() As Boolean
        Return Not IsNothing(picCanvas.Image)
    End Function

    Public Function IsCursorInfoAvailable() As Boolean
        Return Not IsNothing(mobjCursorInfo) AndAlso Not IsNothing(mobjCursorInfo.Image)
    End Function

    Public Sub SetNoScreenshotBackColor(ByVal objColor As Color)
        picCanvas.BackColor = objColor
    End Sub

    ''' <summary>
    ''' The canvas keeps its own copy, so rotating or flipping leaves the screenshot untouched.
    ''' Nothing shows an empty canvas in the no-screenshot colour, as large as the visible area.
    ''' </summary>
    Public Sub SetBackgroundImage(ByVal objImage As Image)
        Dim objOldImage As Image = picCanvas.Image
        If IsNothing(objImage) Then
            picCanvas.Image = Nothing
            SetZoomFactor(1)
        Else
            picCanvas.Image = New Bitmap(objImage)
        End If
        If Not IsNothing(objOldImage) Then
            objOldImage.Dispose()
        End If
        InitCanvasSize()
        Me.Invalidate()
    End Sub

    Public Sub SetCurrentCursorInfo(ByVal objCursorInfo As clsScreenCapture.clsCursorInfo)
        mobjCursorInfo = objCursorInfo
        Me.Invalidate()
    End Sub

    Public Sub InitShowCursor(ByVal blnShowCursor As Boolean)
        mblnShowCursor = blnShowCursor
        Me.Invalidate()
    End Sub

    Public Sub RotateBackgroundLeft()
        RotateFlipBackground(RotateFlipType.Rotate270FlipNone)
    End Sub

    Public Sub RotateBackgroundRight()
        RotateFlipBackground(RotateFlipType.Rotate90FlipNone)
    End Sub

    Public Sub FlipBackgroundHoriz()
        RotateFlipBackground(RotateFlipType.RotateNoneFlipX)
    End Sub

    Public Sub FlipBackgroundVert()
        RotateFlipBackground(RotateFlipType.RotateNoneFlipY)
    End Sub

    Private Sub RotateFlipBackground(ByVal intType As RotateFlipType)
        If Not IsImageAvailable() Then Exit Sub
        ' A copy is turned and replaces the background: Mono's libgdiplus leaves a bitmap that was
        ' drawn on unchanged when it flips it in place.
        Dim objOldImage As Bitmap = DirectCast(picCanvas.Image, Bitmap)
        Dim objImage As Bitmap = objOldImage.Clone(New Rectangle(Point.Empty, objOldImage.Size), objOldImage.PixelFormat)
        objImage.RotateFlip(intType)
        picCanvas.Image = objImage
        objOldImage.Dispose()
        InitCanvasSize()
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' The picture box takes the image size (or the visible area when there is no image), and the
    ''' scroll area the zoomed image size.
    ''' </summary>
    Private Sub InitCanvasSize()
        If IsImageAvailable() Then
            picCanvas.Size = picCanvas.Image.Size
            Me.AutoScrollMinSize = New Size(CInt(picCanvas.Width * mdblImageZoomFactor), CInt(picCanvas.Height * mdblImageZoomFactor))
        Else
            Me.AutoScrollMinSize = System.Drawing.Size.Empty
            If Me.ClientSize.Width > 0 AndAlso Me.ClientSize.Height > 0 Then
                picCanvas.Size = Me.ClientSize
            End If
        End If
    End Sub

    Public Sub ResetScrollPosition()
        Me.AutoScrollPosition = Point.Empty
    End Sub

#End Region

#Region "Zoom"

    Public Sub ZoomIn()
        SetZoomFactor(Math.Min(mdblImageZoomFactor + ZOOM_STEP, ZOOM_MAX))
    End Sub

    Public Sub ZoomOut()
        SetZoomFactor(Math.Max(mdblImageZoomFactor - ZOOM_STEP, ZOOM_MIN))
    End Sub

    Public Sub ZoomReset()
        SetZoomFactor(1)
    End Sub

    ''' <summary>
    ''' Wheel up zooms in, wheel down zooms out, one step per notch.
    ''' </summary>
    Public Sub ProcessMouseWheel(ByVal intDelta As Integer)
        If intDelta > 0 Then
            ZoomIn()
        ElseIf intDelta < 0 Then
            ZoomOut()
        End If
    End Sub

    Private Sub SetZoomFactor(ByVal dblZoomFactor As Double)
        ' Without an image there is nothing to zoom; the empty canvas stays at 100 %.
        If Not IsImageAvailable() Then dblZoomFactor = 1
        If dblZoomFactor = mdblImageZoomFactor Then Exit Sub
        mdblImageZoomFactor = dblZoomFactor
        InitCanvasSize()
        Me.Invalidate()
        RaiseEvent ImageZoomFactorChanged(Me, New EventArgs)
    End Sub

#End Region

#Region "Elements"

    ''' <summary>
    ''' Adds the image as a selected image element at the top-left of the visible area, and
    ''' switches to mode None so it can be moved at once.
    ''' </summary>
    Public Sub AddImage(ByVal objImage As Image)
        If IsNothing(objImage) Then Exit Sub
        Dim objElement As New clsImage(objImage)
        objElement.Location = ToImagePoint(Point.Empty)
        DeselectAll()
        objElement.Selected = True
        mobjElements.Add(objElement)
        SetEditMode(enumEditMode.None)
        Me.Invalidate()
    End Sub

    Public Sub SelectAllElements()
        For Each objElement As clsElement In mobjElements
            objElement.Selected = True
        Next
    End Sub

    Public Sub RemoveSelectedElements()
        For Each objElement As clsElement In GetSelectedElements()
            mobjElements.Remove(objElement)
            objElement.Dispose()
        Next
        Me.Invalidate()
    End Sub

    Public Sub RemoveAllElements()
        For Each objElement As clsElement In New ArrayList(mobjElements)
            mobjElements.Remove(objElement)
            objElement.Dispose()
        Next
        Me.Invalidate()
    End Sub

    Public Sub MoveElements(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        For Each objElement As clsElement In GetSelectedElements()
            objElement.Move(intXOffset, intYOffset)
        Next
    End Sub

    Public Sub BringToFrontSelected()
        For Each objElement As clsElement In GetSelectedElements()
            BringToFront(objElement)
        Next
    End Sub

    Public Sub SendToBackSelected()
        Dim objSelected As List(Of clsElement) = GetSelectedElements()
        ' Backwards, so the selected elements keep their order among themselves.
        For intIndex As Integer = objSelected.Count - 1 To 0 Step -1
            SendToBack(objSelected(intIndex))
        Next
    End Sub

    Public Overloads Sub BringToFront(ByVal objElement As clsElement)
        If IsNothing(objElement) OrElse Not DirectCast(mobjElements, IList).Contains(objElement) Then Exit Sub
        mobjElements.Remove(objElement)
        mobjElements.Add(objElement)
        Me.Invalidate()
    End Sub

    Public Overloads Sub SendToBack(ByVal objElement As clsElement)
        If IsNothing(objElement) OrElse Not DirectCast(mobjElements, IList).Contains(objElement) Then Exit Sub
        mobjElements.Remove(objElement)
        mobjElements.Insert(0, objElement)
        Me.Invalidate()
    End Sub

    Public Sub RemoveCrop()
        If IsNothing(mobjCrop) Then Exit Sub
        RemoveHandler mobjCrop.InvalidateCanvas, AddressOf Element_InvalidateCanvas
        mobjCrop.Dispose()
        mobjCrop = Nothing
        Me.Invalidate()
        RaiseEvent CropChanged(Me, New EventArgs)
    End Sub

    Private Function GetSelectedElements() As List(Of clsElement)
        Dim objSelected As New List(Of clsElement)
        For Each objElement As clsElement In mobjElements
            If objElement.Selected Then objSelected.Add(objElement)
        Next
        Return objSelected
    End Function

    Private Sub DeselectAll()
        For Each objElement As clsElement In mobjElements
            objElement.Selected = False
        Next
    End Sub

    ''' <summary>
    ''' Highlights only objElement (crop included); Nothing clears every highlight. Only changes are
    ''' set, as each setter repaints.
    ''' </summary>
    Private Sub SetHighlight(ByVal objElement As clsElement)
        For Each objItem As clsElement In mobjElements
            If objItem.Highlight <> (objItem Is objElement) Then objItem.Highlight = (objItem Is objElement)
        Next
        If Not IsNothing(mobjCrop) AndAlso mobjCrop.Highlight <> (mobjCrop Is objElement) Then
            mobjCrop.Highlight = (mobjCrop Is objElement)
        End If
    End Sub

    ''' <summary>
    ''' The crop lies above all elements, then the elements from the top of the z-order down.
    ''' </summary>
    Private Function HitTestElements(ByVal objPoint As Point) As clsElement
        If Not IsNothing(mobjCrop) AndAlso mobjCrop.HitTest(objPoint) Then Return mobjCrop
        For intIndex As Integer = mobjElements.Count - 1 To 0 Step -1
            If mobjElements(intIndex).HitTest(objPoint) Then Return mobjElements(intIndex)
        Next
        Return Nothing
    End Function

    Private Function CreateElement(ByVal intEditMode As enumEditMode) As clsElement
        Select Case intEditMode
            Case enumEditMode.Rectangle
                Return New clsRectangle
            Case enumEditMode.Elipse
                Return New clsEllipse
            Case enumEditMode.Line
                Return New clsLine
            Case enumEditMode.Arrow
                Return New clsArrow
            Case enumEditMode.Text
                ' clsText has no defaults of its own.
                Dim objText As New clsText
                objText.Font = New Font(clsSettings.TextDefaultFontName, clsSettings.TextDefaultSize, clsSettings.TextDefaultStyle)
                objText.Color = clsSettings.TextDefaultColor
                objText.Text = ""
                Return objText
            Case enumEditMode.Pen
                Return New clsPen
            Case enumEditMode.Image
                ' Copies part of the background, so it needs one.
                If IsImageAvailable() Then Return New clsImage
            Case enumEditMode.Highlight
                Return New clsHighlight
            Case enumEditMode.HighlightReverse
                Return New clsHighlightReverse
            Case enumEditMode.Crop
                Return New clsCrop(True)
        End Select
        Return Nothing
    End Function

    Private Sub mobjElements_InvalidateCanvas(ByVal sender As Object, ByVal e As EventArgs) Handles mobjElements.InvalidateCanvas
        Try
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub mobjElements_SelectedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mobjElements.SelectedChanged
        Try
            RaiseEvent SelectedElementChanged(Me, New EventArgs)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub mobjElements_InitCanvasSize(ByVal sender As Object, ByVal e As EventArgs) Handles mobjElements.InitCanvasSize
        Try
            InitCanvasSize()
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub Element_InvalidateCanvas(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Clipboard"

    ''' <summary>
    ''' Puts the image on the clipboard as a bitmap and as a PNG stream. Mono's clipboard does not
    ''' give a bitmap back within the program, a stream it does.
    ''' </summary>
    Public Sub CopyImageToClipboard()
        Dim objImage As Image = GetImage()
        If Not IsNothing(objImage) Then
            Dim objData As New DataObject
            objData.SetImage(objImage)
            Dim objStream As New IO.MemoryStream
            objImage.Save(objStream, Imaging.ImageFormat.Png)
            objData.SetData("PNG", False, objStream)
            Clipboard.SetDataObject(objData, True)
        End If
    End Sub

    Public Sub InsertImageFromClipboard()
        Dim objImage As Image = Clipboard.GetImage()
        If IsNothing(objImage) AndAlso Clipboard.ContainsData("PNG") Then
            Using objPngImage As Image = Image.FromStream(DirectCast(Clipboard.GetData("PNG"), IO.Stream))
                objImage = New Bitmap(objPngImage)
            End Using
        End If
        AddImage(objImage)
    End Sub

    ''' <summary>
    ''' Keeps copies of the selected elements, so later changes to the originals do not reach
    ''' them.
    ''' </summary>
    Public Sub CopyToClipboard()
        Dim objSelected As List(Of clsElement) = GetSelectedElements()
        If objSelected.Count = 0 Then Exit Sub
        For Each objElement As clsElement In mobjClipboardElements
            objElement.Dispose()
        Next
        mobjClipboardElements.Clear()
        For Each objElement As clsElement In objSelected
            mobjClipboardElements.Add(objElement.Clone())
        Next
    End Sub

    ''' <summary>
    ''' Adds copies of the copied elements, shifted a little and selected. With no copied elements
    ''' an image on the clipboard is inserted instead.
    ''' </summary>
    Public Sub PasteFromClipboard()
        If mobjClipboardElements.Count = 0 Then
            InsertImageFromClipboard()
            Exit Sub
        End If
        DeselectAll()
        For Each objElement As clsElement In mobjClipboardElements
            Dim objClone As clsElement = objElement.Clone()
            objClone.Move(PASTE_OFFSET, PASTE_OFFSET)
            objClone.Selected = True
            mobjElements.Add(objClone)
        Next
        SetEditMode(enumEditMode.None)
        Me.Invalidate()
    End Sub

#End Region

#Region "Image"

    ''' <summary>
    ''' The finished picture: background, captured cursor if shown and the elements without
    ''' selection or highlight frames, cut to the crop. Nothing when there is neither a background
    ''' nor an element.
    ''' </summary>
    Public Function GetImage() As Image
        If Not IsImageAvailable() AndAlso mobjElements.Count = 0 Then Return Nothing
        If picCanvas.Width <= 0 OrElse picCanvas.Height <= 0 Then Return Nothing

        Dim objBitmap As New Bitmap(picCanvas.Width, picCanvas.Height)
        Using objGraphics As Graphics = Graphics.FromImage(objBitmap)
            DrawCanvas(objGraphics, True)
        End Using

        If Not IsNothing(mobjCrop) Then
            Dim objCropRect As Rectangle = clsHelper.GetAbsRect(New Rectangle(mobjCrop.Location, mobjCrop.Size))
            objCropRect.Intersect(New Rectangle(Point.Empty, objBitmap.Size))
            If objCropRect.Width > 0 AndAlso objCropRect.Height > 0 Then
                Dim objCropped As Bitmap = objBitmap.Clone(objCropRect, objBitmap.PixelFormat)
                objBitmap.Dispose()
                Return objCropped
            End If
        End If

        Return objBitmap
    End Function

    ''' <summary>
    ''' Draws in image pixels. For the final image the elements draw without frames, and the crop
    ''' and rubber band are left out.
    ''' </summary>
    Private Sub DrawCanvas(ByVal objGraphics As Graphics, ByVal blnFinalImage As Boolean)
        Dim objImageRect As New Rectangle(Point.Empty, picCanvas.Size)

        Using objBrush As New SolidBrush(picCanvas.BackColor)
            objGraphics.FillRectangle(objBrush, objImageRect)
        End Using
        If IsImageAvailable() Then
            objGraphics.DrawImage(picCanvas.Image, objImageRect)
        End If

        If mblnShowCursor AndAlso IsImageAvailable() AndAlso IsCursorInfoAvailable() Then
            objGraphics.DrawImage(mobjCursorInfo.Image, New Rectangle(mobjCursorInfo.Point, mobjCursorInfo.Image.Size))
        End If

        For Each objElement As clsElement In mobjElements
            objElement.SuspentHighlight = blnFinalImage
            objElement.Draw(objGraphics, picCanvas)
            objElement.SuspentHighlight = False
        Next

        If Not blnFinalImage Then
            If Not IsNothing(mobjCrop) Then
                mobjCrop.Draw(objGraphics, picCanvas)
            End If
            If Not IsNothing(mobjNewElement) AndAlso TypeOf mobjNewElement Is clsCrop Then
                mobjNewElement.Draw(objGraphics, picCanvas)
            End If
            If mblnRubberBand Then
                Using objPen As New Pen(Color.Blue, 1)
                    objPen.DashStyle = Drawing2D.DashStyle.Dot
                    objGraphics.DrawRectangle(objPen, clsHelper.GetAbsRect(mobjRubberBandRect))
                End Using
            End If
        End If
    End Sub

    Private Sub uctlCanvas_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        Try
            e.Graphics.TranslateTransform(Me.AutoScrollPosition.X, Me.AutoScrollPosition.Y)
            e.Graphics.ScaleTransform(CSng(mdblImageZoomFactor), CSng(mdblImageZoomFactor))
            If mdblImageZoomFactor > 1 Then
                ' Enlarged pixels stay sharp.
                e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
                e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
            End If
            e.Graphics.SetClip(New Rectangle(Point.Empty, picCanvas.Size))
            DrawCanvas(e.Graphics, False)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub uctlCanvas_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Try
            ' Without a background the empty canvas follows the visible area.
            If Not IsImageAvailable() Then InitCanvasSize()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub picCanvas_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles picCanvas.SizeChanged
        Try
            RaiseEvent ImageSizeChanged(Me, New EventArgs)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub picCanvas_BackColorChanged(ByVal sender As Object, ByVal e As EventArgs) Handles picCanvas.BackColorChanged
        Try
            ' The no-screenshot properties window changes the colour directly.
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Mouse"

    Private Function ToImagePoint(ByVal objPoint As Point) As Point
        Return New Point(CInt(Math.Floor((objPoint.X - Me.AutoScrollPosition.X) / mdblImageZoomFactor)), _
                         CInt(Math.Floor((objPoint.Y - Me.AutoScrollPosition.Y) / mdblImageZoomFactor)))
    End Function

    Private Function GetEditModeCursor() As Cursor
        Select Case mintEditMode
            Case enumEditMode.None
                Return Cursors.Default
            Case enumEditMode.Text
                Return Cursors.IBeam
            Case Else
                Return Cursors.Cross
        End Select
    End Function

    ''' <summary>
    ''' Sets the mode from inside the canvas and tells the owner, so its tool buttons follow.
    ''' </summary>
    Private Sub SetEditMode(ByVal intEditMode As enumEditMode)
        If mintEditMode = intEditMode Then Exit Sub
        Me.EditMode = intEditMode
        RaiseEvent EditModeChanged(Me, New EventArgs)
    End Sub

    Private Sub uctlCanvas_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        Try
            ' The editor's hotkeys act only while the canvas has the focus.
            Me.Focus()
            If e.Button <> MouseButtons.Left Then Exit Sub

            Dim objPoint As Point = ToImagePoint(e.Location)
            mobjLastMousePoint = objPoint

            If mintEditMode = enumEditMode.None Then
                Dim objElement As clsElement = HitTestElements(objPoint)
                If IsNothing(objElement) Then
                    ' Empty place: a rubber band selects what it encloses.
                    If (Control.ModifierKeys And Keys.Control) <> Keys.Control Then DeselectAll()
                    mblnRubberBand = True
                    mobjRubberBandStart = objPoint
                    mobjRubberBandRect = New Rectangle(objPoint, System.Drawing.Size.Empty)
                Else
                    If Not objElement Is mobjCrop Then
                        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                            objElement.Selected = Not objElement.Selected
                        ElseIf Not objElement.Selected Then
                            DeselectAll()
                            objElement.Selected = True
                        End If
                    End If
                    Dim objCursor As Cursor = Me.Cursor
                    objElement.BeginMove(objPoint.X, objPoint.Y, objCursor)
                    Me.Cursor = objCursor
                    mobjMoveElement = objElement
                    ' A whole-element move takes the other selected elements along.
                    mblnMoveSelected = (objCursor Is Cursors.SizeAll) AndAlso objElement.Selected
                End If
            Else
                DeselectAll()
                mobjNewElement = CreateElement(mintEditMode)
                If Not IsNothing(mobjNewElement) Then
                    mobjNewElement.Location = objPoint
                    If TypeOf mobjNewElement Is clsCrop Then
                        AddHandler mobjNewElement.InvalidateCanvas, AddressOf Element_InvalidateCanvas
                    Else
                        mobjElements.Add(mobjNewElement)
                    End If
                    If Not TypeOf mobjNewElement Is clsText Then
                        mobjNewElement.Moving(objPoint.X, objPoint.Y)
                    End If
                End If
            End If
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub uctlCanvas_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        Try
            Dim objPoint As Point = ToImagePoint(e.Location)
            Dim intXOffset As Integer = objPoint.X - mobjLastMousePoint.X
            Dim intYOffset As Integer = objPoint.Y - mobjLastMousePoint.Y
            mobjLastMousePoint = objPoint

            RaiseEvent MousePositionChanged(Me, New clsMousePositionChangedEventArgs(IsImageAvailable() AndAlso New Rectangle(Point.Empty, picCanvas.Size).Contains(objPoint), objPoint))

            If Not IsNothing(mobjNewElement) Then
                If Not TypeOf mobjNewElement Is clsText Then
                    mobjNewElement.Moving(objPoint.X, objPoint.Y)
                End If
            ElseIf Not IsNothing(mobjMoveElement) Then
                If intXOffset <> 0 OrElse intYOffset <> 0 Then
                    mobjMoveElement.MouseMove(intXOffset, intYOffset)
                    If mblnMoveSelected Then
                        For Each objElement As clsElement In GetSelectedElements()
                            If Not objElement Is mobjMoveElement Then objElement.Move(intXOffset, intYOffset)
                        Next
                    End If
                End If
            ElseIf mblnRubberBand Then
                mobjRubberBandRect = New Rectangle(mobjRubberBandStart, New Size(objPoint.X - mobjRubberBandStart.X, objPoint.Y - mobjRubberBandStart.Y))
                Me.Invalidate()
            ElseIf mintEditMode = enumEditMode.None AndAlso e.Button = MouseButtons.None Then
                ' Hover: frame the element under the mouse and show what a drag would do.
                Dim objElement As clsElement = HitTestElements(objPoint)
                SetHighlight(objElement)
                Dim objCursor As Cursor = Cursors.Default
                If Not IsNothing(objElement) Then
                    objElement.BeginMove(objPoint.X, objPoint.Y, objCursor)
                End If
                If Not Me.Cursor Is objCursor Then Me.Cursor = objCursor
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub uctlCanvas_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        Try
            Dim objPoint As Point = ToImagePoint(e.Location)

            If e.Button = MouseButtons.Right Then
                ' Right click opens the properties of the element under the mouse, or of the
                ' empty canvas.
                Dim objElement As clsElement = HitTestElements(objPoint)
                If IsNothing(objElement) OrElse objElement Is mobjCrop Then
                    If Not IsImageAvailable() Then ShowProperties(Nothing, e.Location)
                Else
                    DeselectAll()
                    objElement.Selected = True
                    ShowProperties(objElement, e.Location)
                End If
                Exit Sub
            End If

            If Not IsNothing(mobjNewElement) Then
                Dim objElement As clsElement = mobjNewElement
                mobjNewElement = Nothing
                objElement.EndMove(picCanvas)
                If TypeOf objElement Is clsCrop Then
                    RemoveHandler objElement.InvalidateCanvas, AddressOf Element_InvalidateCanvas
                    If objElement.Size.Width = 0 OrElse objElement.Size.Height = 0 Then
                        objElement.Dispose()
                    Else
                        If Not IsNothing(mobjCrop) Then
                            RemoveHandler mobjCrop.InvalidateCanvas, AddressOf Element_InvalidateCanvas
                            mobjCrop.Dispose()
                        End If
                        mobjCrop = DirectCast(objElement, clsCrop)
                        AddHandler mobjCrop.InvalidateCanvas, AddressOf Element_InvalidateCanvas
                        RaiseEvent CropChanged(Me, New EventArgs)
                        ' Only one crop exists, so crop mode ends with it.
                        SetEditMode(enumEditMode.None)
                    End If
                ElseIf TypeOf objElement Is clsText Then
                    ' The text is typed in its properties window.
                    objElement.Selected = True
                    ShowProperties(objElement, e.Location)
                ElseIf objElement.Size.IsEmpty Then
                    ' A click without a drag leaves nothing to see.
                    mobjElements.Remove(objElement)
                    objElement.Dispose()
                End If
            ElseIf Not IsNothing(mobjMoveElement) Then
                mobjMoveElement.EndMove(picCanvas)
                If mblnMoveSelected Then
                    For Each objElement As clsElement In GetSelectedElements()
                        If Not objElement Is mobjMoveElement Then objElement.EndMove(picCanvas)
                    Next
                End If
                If mobjMoveElement Is mobjCrop Then
                    RaiseEvent CropChanged(Me, New EventArgs)
                End If
                mobjMoveElement = Nothing
                Me.Cursor = GetEditModeCursor()
            ElseIf mblnRubberBand Then
                mblnRubberBand = False
                If mobjRubberBandRect.Width <> 0 AndAlso mobjRubberBandRect.Height <> 0 Then
                    For Each objElement As clsElement In mobjElements
                        If objElement.IsInRect(mobjRubberBandRect) Then objElement.Selected = True
                    Next
                End If
            End If
            Me.Invalidate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub uctlCanvas_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
        Try
            RaiseEvent MousePositionChanged(Me, New clsMousePositionChangedEventArgs(False, Point.Empty))
            If IsNothing(mobjMoveElement) Then SetHighlight(Nothing)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The wheel zooms (through the form's ProcessMouseWheel call), so the canvas does not scroll
    ''' with it.
    ''' </summary>
    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
    End Sub

    ''' <summary>
    ''' Arrow keys move the selected elements (editor hotkeys), so they must not move the focus
    ''' away from the canvas.
    ''' </summary>
    Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
        Select Case keyData And Keys.KeyCode
            Case Keys.Left, Keys.Right, Keys.Up, Keys.Down
                Return True
        End Select
        Return MyBase.IsInputKey(keyData)
    End Function

#End Region

#Region "Properties windows"

    ''' <summary>
    ''' Opens the properties window of objElement (Nothing: of the empty canvas) beside the mouse
    ''' position objLocation (canvas client coordinates).
    ''' </summary>
    Private Sub ShowProperties(ByVal objElement As clsElement, ByVal objLocation As Point)
        Dim objScreenLocation As Point = Me.PointToScreen(New Point(objLocation.X + 10, objLocation.Y + 10))

        If IsNothing(objElement) Then
            If IsNothing(mfrmPropertiesNoScreenshot) Then mfrmPropertiesNoScreenshot = New frmPropertiesNoScreenshot(Me)
            mfrmPropertiesNoScreenshot.Init(picCanvas)
            mfrmPropertiesNoScreenshot.Show(Me.ParentForm, objScreenLocation)
        ElseIf TypeOf objElement Is clsText Then
            If IsNothing(mfrmPropertiesText) Then mfrmPropertiesText = New frmPropertiesText(Me)
            mfrmPropertiesText.Init(DirectCast(objElement, clsText))
            mfrmPropertiesText.Show(Me.ParentForm, objScreenLocation)
        ElseIf TypeOf objElement Is clsImage Then
            If IsNothing(mfrmPropertiesImage) Then mfrmPropertiesImage = New frmPropertiesImage(Me)
            mfrmPropertiesImage.Init(DirectCast(objElement, clsImage))
            mfrmPropertiesImage.Show(Me.ParentForm, objScreenLocation)
        ElseIf TypeOf objElement Is clsHighlight Then
            If IsNothing(mfrmPropertiesHighlight) Then mfrmPropertiesHighlight = New frmPropertiesHighlight(Me)
            mfrmPropertiesHighlight.Init(DirectCast(objElement, clsHighlight))
            mfrmPropertiesHighlight.Show(Me.ParentForm, objScreenLocation)
        ElseIf TypeOf objElement Is clsShape Then
            If IsNothing(mfrmPropertiesShape) Then mfrmPropertiesShape = New frmPropertiesShape(Me)
            mfrmPropertiesShape.Init(DirectCast(objElement, clsShape), GetShapeTitle(objElement))
            mfrmPropertiesShape.Show(Me.ParentForm, objScreenLocation)
        Else
            If IsNothing(mfrmPropertiesOrderOnly) Then mfrmPropertiesOrderOnly = New frmPropertiesOrderOnly(Me)
            mfrmPropertiesOrderOnly.Init(objElement)
            mfrmPropertiesOrderOnly.Show(Me.ParentForm, objScreenLocation)
        End If
    End Sub

    ''' <summary>
    ''' The title is the tool's name, as in the editor's tooltips.
    ''' </summary>
    Private Function GetShapeTitle(ByVal objElement As clsElement) As String
        If TypeOf objElement Is clsRectangle Then
            Return clsNLS.NLS.GetTranslation(7)
        ElseIf TypeOf objElement Is clsEllipse Then
            Return clsNLS.NLS.GetTranslation(8)
        ElseIf TypeOf objElement Is clsArrow Then
            Return clsNLS.NLS.GetTranslation(10)
        ElseIf TypeOf objElement Is clsLine Then
            Return clsNLS.NLS.GetTranslation(9)
        Else
            Return clsNLS.NLS.GetTranslation(12)
        End If
    End Function

    ''' <summary>
    ''' Closes the properties windows for good (they only hide otherwise).
    ''' </summary>
    Public Sub DisposeProperties()
        For Each frmProperties As frmPropertiesBase In New frmPropertiesBase() {mfrmPropertiesShape, mfrmPropertiesText, mfrmPropertiesImage, mfrmPropertiesHighlight, mfrmPropertiesOrderOnly, mfrmPropertiesNoScreenshot}
            If Not IsNothing(frmProperties) Then
                frmProperties.ForceClose()
                frmProperties.Dispose()
            End If
        Next
        mfrmPropertiesShape = Nothing
        mfrmPropertiesText = Nothing
        mfrmPropertiesImage = Nothing
        mfrmPropertiesHighlight = Nothing
        mfrmPropertiesOrderOnly = Nothing
        mfrmPropertiesNoScreenshot = Nothing
    End Sub

#End Region

End Class
