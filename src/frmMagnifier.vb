''' <summary>
''' Shows an enlarged view of the screen around the mouse cursor, in a window that follows the
''' cursor. Start captures one still image of all screens, applies the style, zoom and size, and
''' starts a timer whose ticks move the window over the cursor and repaint it. OnPaint cuts the area
''' under the cursor out of that captured image, stretches it over the client area, and then draws
''' the style's frame. The wheel changes the zoom, or the size while the right button is held.
''' Escape, a left click or losing focus hide the form instead of closing it, so Start can run
''' again; only ForceClose lets a close go through.
''' </summary>
Public Class frmMagnifier

    Dim mobjScreenImage As Image
    ''' <summary>
    ''' Top-left corner of the captured all-screens area in screen coordinates, subtracted from
    ''' screen points to get pixel positions inside mobjScreenImage.
    ''' </summary>
    Dim mobjScreenImageLocation As Point
    ''' <summary>
    ''' The starting value of 2 equals the lowest value SetZoomFactor allows.
    ''' </summary>
    Dim mdblZoomFactor As Double = 2
    Dim mintMagnifierStyle As enumMagnifierStyle
    ''' <summary>
    ''' Set only by ForceClose; while False, FormClosing turns every close into a hide.
    ''' </summary>
    Dim mblnShutdown As Boolean
    Dim mobjMagnifierSize As Size
    ''' <summary>
    ''' Screen position of the cursor last followed, used as the centre of both the window and the
    ''' sampled area.
    ''' </summary>
    Dim mobjLastMousePosition As Point

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' With user painting and an empty OnPaintBackground, each paint draws straight into a
        ' double buffer.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)

    End Sub

    Public Sub Start(ByVal intMagnifierStyle As enumMagnifierStyle, ByVal intMagnifierSize As Integer, ByVal dblZoomFactor As Double)
        Try

            ' Find the screen image 
            InitScreen()

            ' The style must be set before SetSize, because GetStyleHeight and GetStyleRegion read
            ' it.
            mintMagnifierStyle = intMagnifierStyle

            ' Set the zoom factor
            SetZoomFactor(dblZoomFactor)

            ' Set the size
            SetSize(intMagnifierSize)

            ' Force the window in position
            GoToMousePosition(True, True)

            ' Start follow the mouse.
            tmrRefreshPos.Start()

            Me.Show()

            ' Activating gives the form focus so that Escape and the wheel reach its handlers.
            Me.Activate()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Sub Cancel()
        Try

            tmrRefreshPos.Stop()

            Me.Hide()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMagnifier_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            Cancel()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMagnifier_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Not mblnShutdown Then
                ' Closing is turned into a hide, so the form and its captured image stay available
                ' for the next Start.
                e.Cancel = True
                Cancel()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMagnifier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Cancel()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMagnifier_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cancel()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMagnifier_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try

            ' MouseButtons is the state of the buttons now; holding the right button makes the
            ' wheel resize in steps of 50 instead of zooming in steps of 1.
            If MouseButtons = Windows.Forms.MouseButtons.Right Then

                If e.Delta > 0 Then
                    SetSize(mobjMagnifierSize.Width + 50)
                Else
                    SetSize(mobjMagnifierSize.Width - 50)
                End If

            Else

                If e.Delta > 0 Then
                    SetZoomFactor(mdblZoomFactor + 1)
                Else
                    SetZoomFactor(mdblZoomFactor - 1)
                End If

            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            Const WM_QUERYENDSESSION As Integer = &H11
            Select Case m.Msg
                Case WM_QUERYENDSESSION
                    ' A session ending sets the shutdown flag first, so the FormClosing handler
                    ' does not cancel the close that follows.
                    ForceClose()
            End Select
            MyBase.WndProc(m)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Friend Sub ForceClose()
        Try
            mblnShutdown = True
            Me.Close()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            ' The source area is the window size divided by the zoom, e.g. width 300 at zoom 2
            ' samples 150 pixels.
            Dim intOrgImageWidth As Integer = CInt(mobjMagnifierSize.Width / mdblZoomFactor)
            Dim intOrgImageHeight As Integer = CInt(mobjMagnifierSize.Height / mdblZoomFactor)

            ' Centred on the cursor and shifted into bitmap coordinates: cursor X 1000 with screen
            ' origin X -1920 gives left 1000 - 75 + 1920 = 2845.
            Dim rctOrginal As New Rectangle(CInt(mobjLastMousePosition.X - intOrgImageWidth / 2) - mobjScreenImageLocation.X, _
                                            CInt(mobjLastMousePosition.Y - intOrgImageHeight / 2) - mobjScreenImageLocation.Y, _
                                            intOrgImageWidth, intOrgImageHeight)

            ' Nearest neighbour shows each source pixel as a sharp block instead of blending
            ' neighbours.
            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor

            e.Graphics.DrawImage(mobjScreenImage, Me.ClientRectangle, rctOrginal, GraphicsUnit.Pixel)

            DrawStyle(e.Graphics)

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        'Do not call the onpaintbackground because that will flicker
    End Sub

    Private Sub InitScreen()
        Try
            ' The old image is disposed only after the new one is in place; if the capture throws,
            ' the old image stays and is not disposed.
            Dim objScreenImage As Image = mobjScreenImage

            Dim objAllScreenBounds As Rectangle
            mobjScreenImage = clsScreenCapture.GetAllScreenImage(objAllScreenBounds)
            mobjScreenImageLocation = objAllScreenBounds.Location

            If Not IsNothing(objScreenImage) Then
                objScreenImage.Dispose()
                objScreenImage = Nothing
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub GoToMousePosition(ByVal blnForce As Boolean, ByVal blnRefresh As Boolean)
        Try
            Dim objNewMousePosition As Point = MousePosition
            ' Without blnForce, nothing is done when the cursor has not moved, so idle timer ticks
            ' do not repaint.
            If blnForce OrElse mobjLastMousePosition.X <> objNewMousePosition.X OrElse mobjLastMousePosition.Y <> objNewMousePosition.Y Then
                mobjLastMousePosition = objNewMousePosition

                If blnRefresh Then
                    ' The content is repainted for the new position, and pending messages are
                    ' processed, before the window is moved.
                    Refresh()
                    Application.DoEvents()
                End If

                ' Centres the window on the cursor, e.g. width 300 at cursor X 1000 gives left
                ' 850.
                Me.Location = New Point(CInt(mobjLastMousePosition.X - Me.Width / 2), CInt(mobjLastMousePosition.Y - Me.Height / 2))
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub SetZoomFactor(ByVal dblFactor As Double)
        Try

            ' The zoom is kept between 2 and 10, so wheel steps past either end leave it at the
            ' limit.
            If dblFactor < 2 Then
                mdblZoomFactor = 2
            ElseIf dblFactor > 10 Then
                mdblZoomFactor = 10
            Else
                mdblZoomFactor = dblFactor
            End If

            Me.Invalidate()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The width is kept between 100 and 500, as in the Settings dialog, so the right-button wheel
    ''' moves it in steps of 50 within that range. The height and the window shape follow the style.
    ''' </summary>
    Private Sub SetSize(ByVal intWidth As Integer)
        Try
            If intWidth < 100 Then
                intWidth = 100
            ElseIf intWidth > 500 Then
                intWidth = 500
            End If

            ' The height depends on the style, so a style must be set before this runs.
            mobjMagnifierSize = New Size(intWidth, GetStyleHeight(intWidth))
            Me.Size = mobjMagnifierSize
            Me.Region = GetStyleRegion()

            Me.Invalidate()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Function GetStyleHeight(ByVal intWidth As Integer) As Integer
        Try
            Select Case mintMagnifierStyle
                Case enumMagnifierStyle.Round
                    Return intWidth
                Case enumMagnifierStyle.Square
                    ' Square keeps a 1.6 to 1 shape, e.g. width 400 gives height 250.
                    Return CInt(intWidth / 1.6)
            End Select
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Function

    Private Sub DrawStyle(ByVal objGraphics As Graphics)
        Try

            Select Case mintMagnifierStyle

                Case enumMagnifierStyle.Round
                    ' This Graphics is shared with OnPaint; the mode is raised only after the
                    ' zoomed image is drawn, so the glass image is smoothed while the zoomed
                    ' pixels stay blocky.
                    objGraphics.InterpolationMode = Drawing2D.InterpolationMode.High
                    objGraphics.DrawImage(My.Resources.MagnifierGlass, 0, 0, mobjMagnifierSize.Width, mobjMagnifierSize.Height)

                Case enumMagnifierStyle.Square
                    ' Width and height minus 1 keep the right and bottom edges of the frame inside
                    ' the client area.
                    objGraphics.DrawRectangle(System.Drawing.Pens.Black, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))

            End Select
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Function GetStyleRegion() As Region
        Try
            Select Case mintMagnifierStyle

                Case enumMagnifierStyle.Round
                    Using objPath As New Drawing2D.GraphicsPath()
                        ' The ellipse fills the magnifier size, so the window is clipped to a
                        ' circle for the round style.
                        objPath.AddEllipse(New Rectangle(New Point(0, 0), mobjMagnifierSize))
                        Return New Region(objPath)
                    End Using

                Case enumMagnifierStyle.Square
                    ' A Nothing region leaves the window as a plain rectangle.
                    Return Nothing

            End Select
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Function

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRefreshPos.Tick
        Try
            ' Passing False skips work when the cursor has stayed still.
            GoToMousePosition(False, True)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub tmrRefreshScreen_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            InitScreen()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub


End Class
