''' <summary>
''' Shows a full-screen snapshot on which the user drags out a rectangle, then reports the outcome
''' by event. Show captures the screens into mobjImage and sizes the form over them. A left press
''' starts mobjSelectionRect, moves stretch it, and a release raises AreaSelected when the
''' GetAbsRect result has area; Cancel then hides the form and raises Canceled. An AreaSelected
''' handler crops the snapshot with GetImage while the rectangle is still stored. Deactivate, Escape
''' and user closes all lead to Cancel, so the form is reused by hiding, and only ForceClose, also
''' called on session end, really closes it.
''' </summary>
Public Class frmAreaSelection

    ''' <summary>
    ''' Its brush paints the crosshair bands while no drag is in progress; alpha 120 of 255 keeps
    ''' the snapshot visible through them.
    ''' </summary>
    Private mobjCrossPen As Pen
    Private mobjSelectionPen As Pen

    ''' <summary>
    ''' True only between a left press and the next release; it switches Paint between crosshair
    ''' mode and selection mode.
    ''' </summary>
    Private mblnSelectionExists As Boolean
    ''' <summary>
    ''' Holds the drag start plus the raw pointer offset, so width or height go negative when
    ''' dragging up or left; every reader passes it through GetAbsRect first.
    ''' </summary>
    Private mobjSelectionRect As Rectangle
    ''' <summary>
    ''' Screen snapshot taken by Show, drawn at client 0,0 by Paint and cropped by GetImage;
    ''' replaced and disposed on each Show.
    ''' </summary>
    Private mobjImage As Image

    Private mobjTitleFont As Font
    Private mobjTextFont As Font

    Public Event AreaSelected(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Canceled(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Set only by ForceClose; while it is False, FormClosing turns every close into a Cancel.
    ''' </summary>
    Private mblnShutdown As Boolean
    Private mblnCanceling As Boolean

    Private Enum EnumTextPosition As Integer
        TopLeft = 1
        TopRight = 2
        BottomLeft = 3
        BottomRight = 4
    End Enum

    Sub New()

        ' This call is required by the Windows Form Designer.
        Call InitializeComponent()

        mobjCrossPen = New Pen(Color.FromArgb(120, Color.Black))

        mobjSelectionPen = New Pen(Color.Red)
        mobjSelectionPen.Width = 2

        mobjTitleFont = New Font(Me.Font.FontFamily, 14, FontStyle.Bold)
        mobjTextFont = New Font(Me.Font.FontFamily, 10)

        AddHandler Me.MouseDown, AddressOf frmAreaSelection_MouseDown
    End Sub

    Public Overloads Sub Show()
        Dim objScreenRect As Rectangle
        Try

            ' Clears any drag left from the previous showing so Paint starts in crosshair mode.
            mblnSelectionExists = False

            ' The previous snapshot is disposed before the next capture replaces it.
            If mobjImage IsNot Nothing Then mobjImage.Dispose()
            mobjImage = clsScreenCapture.GetAllScreenImage(objScreenRect)

            ' The form takes the bounds held in objScreenRect after the capture, so the image
            ' drawn at 0,0 lines up with the real screen pixels.
            Me.Location = objScreenRect.Location
            Me.Size = objScreenRect.Size

            MyBase.Show()
            ' Activation gives the form keyboard focus for Escape and lets a later Deactivate
            ' cancel the selection.
            Me.Activate()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Reads mobjSelectionRect, which MouseUp leaves in place, so it returns the last dragged area
    ''' until the next left press replaces it.
    ''' </summary>
    Public Function GetImage() As Image
        Try
            ' Clipped to the snapshot bounds so Clone is not asked for pixels outside it; a
            ' selection with no overlap yields an empty rectangle.
            Dim objSelectionRect As Rectangle = GetAbsRect(mobjSelectionRect)
            Dim objImageRect As New Rectangle(0, 0, mobjImage.Width, mobjImage.Height)
            Dim objBoundRect As Rectangle = Rectangle.Intersect(objSelectionRect, objImageRect)

            Using objBitmap As New Bitmap(mobjImage)
                Return objBitmap.Clone(objBoundRect, Imaging.PixelFormat.Format24bppRgb)
            End Using
        Catch ex As Exception
            ErrorHandler(ex, Me)
            Return Nothing
        End Try
    End Function

    Public Sub Cancel()
        Try
            ' Hiding can deactivate the form, and Deactivate calls Cancel again; the flag makes
            ' that nested call return so Canceled is raised once per outer call, and the Finally
            ' clears the flag even if Hide throws.
            If mblnCanceling Then Return
            mblnCanceling = True
            Try
                Me.Hide()
            Finally
                mblnCanceling = False
            End Try
            ' Raised after every mouse release as well, including one that already raised
            ' AreaSelected.
            RaiseEvent Canceled(Me, New EventArgs)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            Cancel()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' A close that did not come through ForceClose is turned into a hide, so the same
            ' instance with its pens and fonts can be shown again.
            If Not mblnShutdown Then
                e.Cancel = True
                Cancel()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Cancel()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Wired in New. A left press starts the selection at the pointer with an empty size.
    ''' </summary>
    Private Sub frmAreaSelection_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                mblnSelectionExists = True
                mobjSelectionRect = New Rectangle(e.Location, System.Drawing.Size.Empty)
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If mblnSelectionExists Then
                ' Example: start (100,100) and pointer (60,130) give Size (-40,30).
                mobjSelectionRect.Size = New Size(e.X - mobjSelectionRect.X, e.Y - mobjSelectionRect.Y)
            End If
            ' Invalidates on every move, not only while dragging, so the crosshair and coordinate
            ' box follow the pointer.
            Me.Invalidate()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Try
            Dim objRect As Rectangle = GetAbsRect(mobjSelectionRect)
            ' A click without movement leaves zero width and height, so AreaSelected is skipped;
            ' the flag is cleared and Cancel runs either way.
            If mblnSelectionExists AndAlso objRect.Width > 0 AndAlso objRect.Height > 0 Then
                RaiseEvent AreaSelected(Me, New EventArgs)
            End If
            mblnSelectionExists = False
            Cancel()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmAreaSelection_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            e.Graphics.DrawImage(mobjImage, 0, 0)

            If Not mblnSelectionExists Then
                ' MousePosition is in screen coordinates; converting to client coordinates matches
                ' the snapshot drawn at 0,0.
                Dim objPos As Point = Me.PointToClient(New Point(MousePosition.X, MousePosition.Y))
                ' Two 2-pixel bands centred on the pointer, one the full form height and one the
                ' full form width.
                e.Graphics.FillRectangle(mobjCrossPen.Brush, objPos.X - 1, 0, 2, Me.Height)
                e.Graphics.FillRectangle(mobjCrossPen.Brush, 0, objPos.Y - 1, Me.Width, 2)

                DrawTextArea(objPos.X & ", " & objPos.Y, NLS.GetTranslation(92), objPos, e.Graphics)
            Else
                Dim objRect As Rectangle = GetAbsRect(mobjSelectionRect)
                ' A new Region is infinite, so Xor with the selection leaves everything outside
                ' it, which is dimmed at alpha 170 while the selected area shows the snapshot
                ' unshaded.
                Using objBorderRegion As New Region
                    Using objBrush As Pen = New Pen(Color.FromArgb(170, Color.Black))
                        objBorderRegion.Xor(objRect)
                        e.Graphics.FillRegion(objBrush.Brush, objBorderRegion)
                    End Using
                End Using

                e.Graphics.DrawRectangle(mobjSelectionPen, objRect)

                ' The label box is anchored at the bottom-right corner of the selection and shows
                ' its size in pixels.
                DrawTextArea(objRect.Width & " x " & objRect.Height, NLS.GetTranslation(92), New Point(objRect.Right, objRect.Bottom), e.Graphics)
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            ' Windows sends this message when it asks to end the session; ForceClose sets
            ' mblnShutdown so FormClosing lets the close through instead of blocking it, and the
            ' message is still passed on to the base handler.
            Const WM_QUERYENDSESSION As Integer = &H11
            Select Case m.Msg
                Case WM_QUERYENDSESSION
                    Me.ForceClose()
            End Select

            MyBase.WndProc(m)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub


    ''' <summary>
    ''' Gives black text a white outline by stamping white copies at the four diagonal one-pixel
    ''' offsets before the black copy.
    ''' </summary>
    Private Sub DrawString(ByVal objGraphics As Graphics, ByVal strText As String, ByVal intX As Integer, ByVal intY As Integer)
        objGraphics.DrawString(strText, Me.Font, Brushes.White, intX - 1, intY - 1)
        objGraphics.DrawString(strText, Me.Font, Brushes.White, intX + 1, intY - 1)
        objGraphics.DrawString(strText, Me.Font, Brushes.White, intX - 1, intY + 1)
        objGraphics.DrawString(strText, Me.Font, Brushes.White, intX + 1, intY + 1)
        objGraphics.DrawString(strText, Me.Font, Brushes.Black, intX, intY)
    End Sub

    ''' <summary>
    ''' Draws a title and a text in a tinted box near objScreenPos. The box goes above and right by
    ''' default. It flips below when there is no room above, and left when it would pass the right
    ''' edge of the screen under the point.
    ''' </summary>
    Private Sub DrawTextArea(ByVal strTitle As String, ByVal strText As String, ByVal objScreenPos As Point, ByVal objGraphics As Graphics)

        Dim intPadding As Integer = 5

        Dim objTitleTextSize As SizeF = objGraphics.MeasureString(strTitle, mobjTitleFont, Integer.MaxValue)
        Dim objInfoTextSize As SizeF = objGraphics.MeasureString(strText, mobjTextFont, Integer.MaxValue)

        Dim objBoxSize As Size
        ' Box width follows the wider of the two texts; height stacks title and text with padding
        ' above, between and below. The Single sums are converted to Integer when each Size is
        ' built.
        If objInfoTextSize.Width > objTitleTextSize.Width Then
            objBoxSize = New Size(intPadding + objInfoTextSize.Width + intPadding, intPadding + objTitleTextSize.Height + intPadding + objInfoTextSize.Height + intPadding)
        Else
            objBoxSize = New Size(intPadding + objTitleTextSize.Width + intPadding, intPadding + objTitleTextSize.Height + intPadding + objInfoTextSize.Height + intPadding)
        End If

        Dim intArrrowSize As Integer = 10

        Dim objAbsPos As Point = Me.PointToScreen(objScreenPos)
        Dim objScreen As Screen = Screen.FromPoint(objAbsPos)

        Dim objTextPos As EnumTextPosition
        ' The vertical test uses the client Y, while the horizontal test uses screen coordinates
        ' against the right edge of the monitor under the point. Example: a 120x50 box with arrow
        ' 10 at client Y 40 needs 60 > 40, so it goes below; at Y 100 it goes above with its top
        ' at 100 - 50 - 10 = 40.
        If objBoxSize.Height + intArrrowSize > objScreenPos.Y Then
            If objAbsPos.X + objBoxSize.Width + intArrrowSize > objScreen.Bounds.Right Then
                objTextPos = EnumTextPosition.BottomLeft
            Else
                objTextPos = EnumTextPosition.BottomRight
            End If
        Else
            If objAbsPos.X + objBoxSize.Width + intArrrowSize > objScreen.Bounds.Right Then
                objTextPos = EnumTextPosition.TopLeft
            Else
                objTextPos = EnumTextPosition.TopRight
            End If
        End If

        Dim objPos As Point
        Select Case objTextPos
            Case EnumTextPosition.TopLeft
                ' The arrow size leaves a 10-pixel gap between the point and the box on both axes.
                objPos = New Point(objScreenPos.X - objBoxSize.Width - intArrrowSize, objScreenPos.Y - objBoxSize.Height - intArrrowSize)
            Case EnumTextPosition.TopRight
                objPos = New Point(objScreenPos.X + intArrrowSize, objScreenPos.Y - objBoxSize.Height - intArrrowSize)
            Case EnumTextPosition.BottomLeft
                objPos = New Point(objScreenPos.X - objBoxSize.Width - intArrrowSize, objScreenPos.Y + intArrrowSize)
            Case EnumTextPosition.BottomRight
                objPos = New Point(objScreenPos.X + intArrrowSize, objScreenPos.Y + intArrrowSize)
        End Select

        objGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Alpha 210 keeps the info-coloured box slightly see-through over the snapshot.
        Using objBrush As Pen = New Pen(Color.FromArgb(210, SystemColors.Info))
            objGraphics.FillRectangle(objBrush.Brush, New Rectangle(objPos, objBoxSize))
        End Using
        objGraphics.DrawRectangle(Pens.Black, New Rectangle(objPos, objBoxSize))

        objGraphics.DrawString(strTitle, mobjTitleFont, Brushes.Black, objPos.X + intPadding, objPos.Y + intPadding)
        ' The text line starts one padding below the title's measured height.
        objGraphics.DrawString(strText, mobjTextFont, Brushes.Black, objPos.X + intPadding, objPos.Y + intPadding + objTitleTextSize.Height + intPadding)
    End Sub

    Friend Sub ForceClose()
        Try
            ' Must be set before Close, because FormClosing checks it to decide whether to cancel.
            mblnShutdown = True

            Me.Close()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
