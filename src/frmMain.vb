' Builds the main editing window, which shows captured screenshots and forwards all drawing, zoom
' and edit work to the canvas control. CaptureScreen and SetAreaScreenshot store the latest
' captures in the four mobjLast fields. InitScreenshotButtons turns those fields into a column of
' toggle buttons, and choosing a button loads its screenshot into the canvas through
' InitScreenshot. Canvas events keep the toolbar, crop buttons and status labels up to date.
' Closing only hides the window unless ForceClose has set the shutdown flag, and sending is handed
' off to the server selection control, whose events are passed on to the owner.
Imports System.Drawing.Printing
Imports System.IO

Public Class frmMain
    Inherits frmFormBase

    'Screenshots
    Private mobjLastScreenScreenshotList As List(Of clsScreenCapture.clsScreenshot)
    ''' <summary>
    ''' Each of these holds the latest capture of one kind; Nothing means that kind is absent and
    ''' gets no button in the screenshot panel.
    ''' </summary>
    Private mobjLastActiveWindowScreenshot As clsScreenCapture.clsScreenshot
    Private mobjLastAreaScreenshot As clsScreenCapture.clsScreenshot
    Private mobjLastFileImage As clsScreenCapture.clsScreenshot

    ''' <summary>
    ''' Set only by ForceClose; while it is False, FormClosing cancels every close and hides the
    ''' window instead.
    ''' </summary>
    Private mblnShutdown As Boolean
    ''' <summary>
    ''' Kept in step by the Activated and Deactivate handlers and exposed read-only through
    ''' FormActive.
    ''' </summary>
    Private mblnFormActive As Boolean

#Region "Events"

    'Begin
    Public Event BeginSending As BeginSendingEventHandler
    ''' <summary>
    ''' Raised after the window has disabled and hidden itself for a send; the arguments come
    ''' unchanged from the server selection control.
    ''' </summary>
    Public Delegate Sub BeginSendingEventHandler(ByVal sender As Object, ByVal e As clsBeginSendingEventArgs)

    'End
    Public Event EndSending As EndSendingEventHandler
    ''' <summary>
    ''' Raised after sending ends, once the window is enabled again and, on failure, shown again.
    ''' </summary>
    Public Delegate Sub EndSendingEventHandler(ByVal sender As Object, ByVal e As clsEndSendingEventArgs)

    'Settings
    Public Event OpenSettings As OpenSettingsEventHandler
    Public Delegate Sub OpenSettingsEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    'Screenshot
    Public Event AreaScreenshot As AreaScreenshotEventHandler
    ''' <summary>
    ''' The window does no area capture itself: it only raises this event after CheckRemoveElements
    ''' agrees, and the result comes back through SetAreaScreenshot.
    ''' </summary>
    Public Delegate Sub AreaScreenshotEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    'Delayed screenshot
    Public Event DelayedScreenshot As DelayedScreenshotEventHandler
    ''' <summary>
    ''' Raised the same way as AreaScreenshot, after CheckRemoveElements returns True; the window
    ''' itself waits for nothing.
    ''' </summary>
    Public Delegate Sub DelayedScreenshotEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Reads the canvas state on each call, so it always reflects the current crop rather than a
    ''' cached value.
    ''' </summary>
    Public ReadOnly Property CropExist() As Boolean
        Get
            CropExist = Me.uctlCanvas.CropExist
        End Get
    End Property

    ''' <summary>
    ''' True between an Activated and the next Deactivate event of this window.
    ''' </summary>
    Public ReadOnly Property FormActive() As Boolean
        Get
            FormActive = mblnFormActive
        End Get
    End Property

#End Region

#Region "Init"

    ''' <summary>
    ''' One-time setup whose order matters: the screen list is created before InitScreenshotButtons
    ''' reads its Count, and edit mode and server list are set before translation and the zoom
    ''' label.
    ''' </summary>
    Friend Sub Init()
        Try
            'Init Last screen List
            mobjLastScreenScreenshotList = New List(Of clsScreenCapture.clsScreenshot)

            Me.Text = Me.Text

            'Init edit mode
            InitEditMode(enumEditMode.None)

            'Init crop label and button
            InitScreenshotButtons()

            'Init control tooltips
            InitToolTips()

            'Init server
            InitServer()

            'Initialize the Toolbar
            InitToolbar()

            'Init show mouse cursor 
            InitShowCursor(clsSettings.ShowMouseCursor)

            'Init no screenshot back color
            Me.uctlCanvas.SetNoScreenshotBackColor(clsSettings.NoScreenshotDefaultBackColor)

            'Translate
            clsNLS.NLS.Translate(Me)

            'Show image zoom factor
            ShowZoomFactor()

        Catch objException As System.Exception

            ' Any failure during setup goes to the shared error handler, and the steps after the
            ' failing one are skipped.
            clsGEH.ErrorHandler(objException, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Sets every toolbar tooltip from the translation table, so calling it again after a language
    ''' change replaces the texts.
    ''' </summary>
    Private Sub InitToolTips()
        Try
            ' Clears old tooltips first so a repeated call leaves no stale texts behind.
            ToolTip.RemoveAll()
            ToolTip.SetToolTip(optEditCursor, clsNLS.NLS.GetTranslation(6))
            ToolTip.SetToolTip(optEditRect, clsNLS.NLS.GetTranslation(7))
            ToolTip.SetToolTip(optEditElipse, clsNLS.NLS.GetTranslation(8))
            ToolTip.SetToolTip(optEditLine, clsNLS.NLS.GetTranslation(9))
            ToolTip.SetToolTip(optEditArrow, clsNLS.NLS.GetTranslation(10))
            ToolTip.SetToolTip(optEditText, clsNLS.NLS.GetTranslation(11))
            ToolTip.SetToolTip(optEditPen, clsNLS.NLS.GetTranslation(12))
            ToolTip.SetToolTip(optEditImage, clsNLS.NLS.GetTranslation(13))
            ToolTip.SetToolTip(optEditHighlight, clsNLS.NLS.GetTranslation(236))
            ToolTip.SetToolTip(optEditHighlightReverse, clsNLS.NLS.GetTranslation(280))
            ToolTip.SetToolTip(optEditCrop, clsNLS.NLS.GetTranslation(14))
            ToolTip.SetToolTip(cmdRemoveCrop, clsNLS.NLS.GetTranslation(15))
            ToolTip.SetToolTip(cmdImageFromDisk, clsNLS.NLS.GetTranslation(148))
            ToolTip.SetToolTip(cmdImageToClipboard, clsNLS.NLS.GetTranslation(16))
            ToolTip.SetToolTip(cmdImageFromClipboard, clsNLS.NLS.GetTranslation(17))
            ToolTip.SetToolTip(cmdBringToFront, clsNLS.NLS.GetTranslation(18))
            ToolTip.SetToolTip(cmdSendToBack, clsNLS.NLS.GetTranslation(19))
            ToolTip.SetToolTip(cmdZoomIn, clsNLS.NLS.GetTranslation(20))
            ToolTip.SetToolTip(cmdZoomOut, clsNLS.NLS.GetTranslation(21))
            ToolTip.SetToolTip(cmdZoomReset, clsNLS.NLS.GetTranslation(22))
            ToolTip.SetToolTip(cmdDeleteSelected, clsNLS.NLS.GetTranslation(23))
            ToolTip.SetToolTip(cmdDeleteAll, clsNLS.NLS.GetTranslation(24))
            ToolTip.SetToolTip(cmdPrint, clsNLS.NLS.GetTranslation(195))
            ToolTip.SetToolTip(cmdSave, clsNLS.NLS.GetTranslation(25))
            ToolTip.SetToolTip(cmdOpen, clsNLS.NLS.GetTranslation(227))
            ToolTip.SetToolTip(cmdCapture, clsNLS.NLS.GetTranslation(108))
            ToolTip.SetToolTip(cmdCaptureArea, clsNLS.NLS.GetTranslation(109))
            ToolTip.SetToolTip(cmdDelayedCapture, clsNLS.NLS.GetTranslation(192))
            ToolTip.SetToolTip(cmdRotateLeft, clsNLS.NLS.GetTranslation(212))
            ToolTip.SetToolTip(cmdRotateRight, clsNLS.NLS.GetTranslation(213))
            ToolTip.SetToolTip(cmdFlipHoriz, clsNLS.NLS.GetTranslation(214))
            ToolTip.SetToolTip(cmdFlipVert, clsNLS.NLS.GetTranslation(215))
            ToolTip.SetToolTip(chkShowCursor, clsNLS.NLS.GetTranslation(247))
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Event handlers"

    ''' <summary>
    ''' Tracks focus of the window for the FormActive property.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            mblnFormActive = True
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub frmMain_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            mblnFormActive = False
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a normal close, such as the title bar button, into a hide, so the window and its
    ''' captures stay alive; only a close after ForceClose actually goes through.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If mblnShutdown = False Then
                'Cancel close
                e.Cancel = True
                'Hide the form
                FormHide()
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Wheel movement is passed on as the raw Delta, for example 120 per notch on a standard mouse;
    ''' the canvas decides whether it scrolls or zooms.
    ''' </summary>
    Private Sub frmMain_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            Me.uctlCanvas.ProcessMouseWheel(e.Delta)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Minimizing hides the window entirely; FormShow later restores it as maximized.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            If Me.WindowState = FormWindowState.Minimized Then
                'Hide form
                Me.Hide()
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Form methods"

    ''' <summary>
    ''' Shows, restores and activates the window; used after captures and after a failed send.
    ''' </summary>
    Friend Sub FormShow()
        Try
            'Show form
            Me.Show()
            'Restore maximized window status
            If Me.WindowState = FormWindowState.Minimized Then
                ' A window hidden by minimizing is still minimized, so it is brought back
                ' maximized rather than to its earlier normal size.
                Me.WindowState = FormWindowState.Maximized
            End If
            'Activate the form
            Me.Activate()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub FormHide()
        Try
            'Hide form
            Me.Hide()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Real shutdown path: releases canvas resources, then sets the flag so that FormClosing lets
    ''' the Close call through.
    ''' </summary>
    Friend Sub ForceClose()
        Try
            ' Runs before Close, so the canvas is released even though the form closes later.
            Me.uctlCanvas.DisposeProperties()
            mblnShutdown = True
            Me.Close()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Toolbar"

    ''' <summary>
    ''' Enables toolbar buttons from canvas state; called after a screenshot is loaded and whenever
    ''' the selection changes.
    ''' </summary>
    Private Sub InitToolbar()
        Try
            'Init image edit button
            optEditImage.Enabled = Me.uctlCanvas.IsImageAvailable()

            'Init image edit mode
            If Me.uctlCanvas.IsImageAvailable() = False AndAlso Me.uctlCanvas.EditMode = enumEditMode.Image Then
                ' Image edit mode needs an image on the canvas, so with none available the mode
                ' falls back to the plain cursor.
                Me.uctlCanvas.EditMode = enumEditMode.None
            End If

            'Init the rest of the toolbar
            Dim blnEnabled As Boolean = Me.uctlCanvas.ElementsSelected
            ' Ordering and delete-selected buttons depend only on whether the canvas has selected
            ' elements.
            cmdBringToFront.Enabled = blnEnabled
            cmdSendToBack.Enabled = blnEnabled
            cmdDeleteSelected.Enabled = blnEnabled
            ' Zoom, rotate and flip work on the background image, so they follow whether one is
            ' loaded.
            cmdZoomIn.Enabled = Me.uctlCanvas.IsImageAvailable()
            cmdZoomOut.Enabled = Me.uctlCanvas.IsImageAvailable()
            cmdZoomReset.Enabled = Me.uctlCanvas.IsImageAvailable()

            cmdRotateLeft.Enabled = Me.uctlCanvas.IsImageAvailable()
            cmdRotateRight.Enabled = Me.uctlCanvas.IsImageAvailable()
            cmdFlipHoriz.Enabled = Me.uctlCanvas.IsImageAvailable()
            cmdFlipVert.Enabled = Me.uctlCanvas.IsImageAvailable()

            ' The show-cursor toggle is usable only when the loaded screenshot carries cursor
            ' information.
            chkShowCursor.Enabled = Me.uctlCanvas.IsCursorInfoAvailable()

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Statusbar"

    ''' <summary>
    ''' Canvas zoom changes refresh the zoom label in the status bar.
    ''' </summary>
    Private Sub uctlCanvas_ImageZoomFactorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlCanvas.ImageZoomFactorChanged
        Try
            ShowZoomFactor()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the size of the canvas picture control, not the bitmap itself.
    ''' </summary>
    Private Sub uctlCanvas_ImageSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlCanvas.ImageSizeChanged
        Try
            ShowImageSIze()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the mouse position in image coordinates and the color of the pixel under it, or clears
    ''' both labels when the position is not valid.
    ''' </summary>
    Private Sub uctlCanvas_MousePositionChanged(ByVal sender As System.Object, ByVal e As clsMousePositionChangedEventArgs) Handles uctlCanvas.MousePositionChanged
        Try
            ' For example, position 10,20 on a pure red pixel shows "10,20" and "#FF0000 -
            ' 255,0,0", since GetPixel returns an unnamed color that ToHtml writes as hex.
            If e.ValidPosition Then
                lblMousePosition.Text = e.Position.X & "," & e.Position.Y

                'Show pixel color
                If Not IsNothing(Me.uctlCanvas.BackgroundBitmap) Then
                    Try
                        ' GetPixel throws when the position lies outside the bitmap; the inner
                        ' Catch handles that by blanking the color label, so the position label
                        ' stays.
                        Dim objColor As System.Drawing.Color = Me.uctlCanvas.BackgroundBitmap.GetPixel(e.Position.X, e.Position.Y)
                        lblMousePixelColor.Text = System.Drawing.ColorTranslator.ToHtml(objColor) & " - " & objColor.R & "," & objColor.G & "," & objColor.B
                    Catch
                        ' With no background bitmap the color label keeps whatever text it had
                        ' last.
                        lblMousePixelColor.Text = ""
                    End Try
                End If

            Else
                lblMousePosition.Text = ""
                lblMousePixelColor.Text = ""
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Selection changes affect which toolbar buttons are enabled, so the whole toolbar is
    ''' reevaluated.
    ''' </summary>
    Private Sub uctlCanvas_SelectedElementChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlCanvas.SelectedElementChanged
        Try
            InitToolbar()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub ShowZoomFactor()
        Try
            ' The zoom factor is a fraction, so 1.5 shows as "150 %" and 0.25 as "25 %".
            lblImageZoomFactor.Text = (Me.uctlCanvas.ImageZoomFactor * 100) & " %"
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub ShowImageSIze()
        Try
            ' Width and height joined by a comma, matching the style of the mouse position label.
            lblImageSize.Text = Me.uctlCanvas.PictureControl.Width & "," & Me.uctlCanvas.PictureControl.Height
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Canvas commands"

    ''' <summary>
    ''' Catches the session-end query so the hide-on-close rule in FormClosing does not block logoff
    ''' or shutdown.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Try
            'Windows is shutting down or user is logging out
            Const WM_QUERYENDSESSION As Integer = &H11
            Select Case m.Msg
                Case WM_QUERYENDSESSION
                    ' ForceClose sets the shutdown flag before closing, so FormClosing does not
                    ' cancel.
                    ForceClose()
            End Select
            ' The message is always passed on to the base class so Windows still gets its normal
            ' reply.
            MyBase.WndProc(m)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected canvas elements; the button is enabled only while a selection exists.
    ''' </summary>
    Private Sub cmdDeleteSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSelected.Click
        Try
            Me.uctlCanvas.RemoveSelectedElements()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteAll.Click
        Try
            Me.uctlCanvas.RemoveAllElements()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A full capture replaces the current screenshot, so the user is first asked what to do with
    ''' existing elements or a crop; Cancel stops the capture.
    ''' </summary>
    Private Sub cmdCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCapture.Click
        Try
            'Remove elements
            If CheckRemoveElements() = True Then
                CaptureScreen()
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Only signals the owner, after the same element check as a full capture.
    ''' </summary>
    Private Sub cmdCaptureArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptureArea.Click
        Try
            If CheckRemoveElements() = True Then
                RaiseEvent AreaScreenshot(Me, New System.EventArgs)
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same check as the other capture buttons, then signals the owner to start a delayed capture.
    ''' </summary>
    Private Sub cmdDelayedCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelayedCapture.Click
        Try
            If CheckRemoveElements() = True Then
                RaiseEvent DelayedScreenshot(Me, New System.EventArgs)
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads an image file as a new screenshot source rather than as an element; it appears first
    ''' in the screenshot panel.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Try

            ' Description and pattern are the same string, so the dialog shows the extension list
            ' as its label.
            OpenFileDialog1.Filter = "*.jpg;*.jpeg;*.bmp;*.png;*.gif;*.ico|*.jpg;*.jpeg;*.bmp;*.png;*.gif;*.ico"
            If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                'Read file
                Try
                    ' The file is decoded, saved again as PNG into memory and copied into a new
                    ' Bitmap, so the kept image does not depend on the file or the first stream
                    ' after the Using blocks close.
                    Using stream As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                        Using image As Image = image.FromStream(stream)
                            Using mstream As New System.IO.MemoryStream
                                ' Multi-frame formats such as GIF or ICO end up as one PNG image
                                ' at this step.
                                image.Save(mstream, System.Drawing.Imaging.ImageFormat.Png)
                                'Create screenshot
                                mobjLastFileImage = New clsScreenCapture.clsScreenshot(New Bitmap(Image.FromStream(mstream)), Nothing)
                                'Init screenshot pavilion
                                InitScreenshotButtons()
                            End Using
                        End Using
                    End Using
                Catch objException As System.Exception
                    ' Any read or decode failure shows a translated message instead of going to
                    ' the general error handler.
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(147), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the composed canvas image; nothing happens when the canvas returns no image.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim objImage As Image = Me.uctlCanvas.GetImage()
            If Not IsNothing(objImage) Then
                'Get image file default name
                Dim datNow As DateTime = Now
                ' The default name is date and time; invalid filename characters such as slashes
                ' and colons are removed, then dots, so a date with dots still yields a name
                ' without them.
                Dim strFileName As String = datNow.ToShortDateString() & "_" & datNow.ToLongTimeString()
                For Each c As Char In Path.GetInvalidFileNameChars()
                    strFileName = strFileName.Replace(c, "")
                Next
                ' Dots are removed separately because they are valid in file names but would add a
                ' false extension.
                strFileName = strFileName.Replace(".", "")
                'Set save dialog properties
                SaveFileDialog1.Filter = "JPG Image (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|PNG Image (*.png)|*.png"
                SaveFileDialog1.FileName = strFileName

                If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim objFileInfo As New FileInfo(SaveFileDialog1.FileName)
                    Try
                        ' The format follows the extension the user typed or picked, in any case;
                        ' an extension other than these three writes nothing and shows no message.
                        Select Case objFileInfo.Extension.ToUpper
                            Case ".JPG", ".JPEG"
                                objImage.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                            Case ".BMP"
                                objImage.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                            Case ".PNG"
                                objImage.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
                        End Select
                    Catch objException As System.Exception
                        ' A failed write shows a translated message rather than the general error
                        ' handler.
                        MessageBox.Show(Me, clsNLS.NLS.GetTranslation(243), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Try
                End If

            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Same loading path as cmdOpen_Click, but the image is added to the canvas as an element
    ''' instead of becoming a screenshot source.
    ''' </summary>
    Private Sub cmdImageFromDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImageFromDisk.Click
        Try

            OpenFileDialog1.Filter = "*.jpg;*.jpeg;*.bmp;*.png;*.gif;*.ico|*.jpg;*.jpeg;*.bmp;*.png;*.gif;*.ico"
            If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                'Read file
                Try
                    Using stream As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                        Using image As Image = image.FromStream(stream)
                            Using mstream As New System.IO.MemoryStream
                                ' Re-encoding as PNG into memory separates the added bitmap from
                                ' the open file.
                                image.Save(mstream, Imaging.ImageFormat.Png)
                                'Add image to canvas
                                Me.uctlCanvas.AddImage(New Bitmap(Image.FromStream(mstream)))
                            End Using
                        End Using
                    End Using
                Catch objException As System.Exception
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(147), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the canvas image to the clipboard; what is copied is decided by the canvas.
    ''' </summary>
    Private Sub cmdImageToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImageToClipboard.Click
        Try
            Me.uctlCanvas.CopyImageToClipboard()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdImageFromClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImageFromClipboard.Click
        Try
            Me.uctlCanvas.InsertImageFromClipboard()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomIn.Click
        Try
            Me.uctlCanvas.ZoomIn()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomOut.Click
        Try
            Me.uctlCanvas.ZoomOut()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdZoomReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomReset.Click
        Try
            Me.uctlCanvas.ZoomReset()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdBringToFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBringToFront.Click
        Try
            Me.uctlCanvas.BringToFrontSelected()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdSendToBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendToBack.Click
        Try
            Me.uctlCanvas.SendToBackSelected()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the print dialog with the current composed image.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Print()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Rotate and flip act on the background image only; these buttons are enabled only while one
    ''' is loaded.
    ''' </summary>
    Private Sub cmdRotateLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotateLeft.Click
        Try
            Me.uctlCanvas.RotateBackgroundLeft()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdRotateRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotateRight.Click
        Try
            Me.uctlCanvas.RotateBackgroundRight()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdFlipHoriz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFlipHoriz.Click
        Try
            Me.uctlCanvas.FlipBackgroundHoriz()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub cmdFlipVert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFlipVert.Click
        Try
            Me.uctlCanvas.FlipBackgroundVert()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub chkShowCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowCursor.Click
        Try
            ' The toggle state is inverted by hand here, and InitShowCursor then applies the new
            ' state to both the toggle and the canvas.
            InitShowCursor(Not chkShowCursor.Selected)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException)
        End Try
    End Sub

#End Region

#Region "Screenshot methods"

    ''' <summary>
    ''' Full capture path: hides the window, captures every screen and the active window, clears the
    ''' area and file sources, rebuilds the panel and shows the window again.
    ''' </summary>
    Friend Sub CaptureScreen()

        ' The window is hidden and the thread sleeps 500 milliseconds before capturing, so the
        ' window has time to leave the screen and does not appear in the captures.
        Try

            'Hide form
            FormHide()

            'Play screenshot sound
            PlayScreenshotSound()

            'Delay
            System.Threading.Thread.Sleep(500)

            'Capture Screen
            mobjLastScreenScreenshotList = clsScreenCapture.GetAllScreensImages()

            'Capture Active Window
            mobjLastActiveWindowScreenshot = clsScreenCapture.CaptureActiveWindow(Me.Handle)

            'Reset last area screenshot
            mobjLastAreaScreenshot = Nothing

            'Reset last file image
            mobjLastFileImage = Nothing

            'Re-Init screenshot pavilion
            InitScreenshotButtons()

            'Re-Init edit mode to remove used screenshot
            'Because screenshot is shared between elements (same reference)
            'Each elemnt using it reduce reference counter in Dispose
            'When uctl canvas disposes all of the elements should be disposed,
            'Screenshot image should have reference counter = 0 and it will be disposed by GC
            InitEditMode(enumEditMode.None)

            'Show screen
            FormShow()

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Receives the result of an area capture; it replaces all other sources, so afterwards the
    ''' panel shows only the area and the empty entry.
    ''' </summary>
    Friend Sub SetAreaScreenshot(objImage As Image)
        ' Needs Init to have run first, since the screen list is cleared here without a null
        ' check.
        Try
            'Play screenshot sound
            PlayScreenshotSound()

            'Reset last screen screenshot
            mobjLastScreenScreenshotList.Clear()

            'Reset last active window screenshot
            mobjLastActiveWindowScreenshot = Nothing

            'Set last area screenshot
            mobjLastAreaScreenshot = New clsScreenCapture.clsScreenshot(objImage, Nothing)

            'Reset last file image
            mobjLastFileImage = Nothing

            'Re-Init screenshot pavilion
            InitScreenshotButtons()

            'Re-Init edit mode to remove used screenshot
            'Because screenshot is shared between elements (same reference)
            'Each elemnt using it reduce reference counter in Dispose
            'When uctl canvas disposes all of the elements should be disposed,
            'Screenshot image should have reference counter = 0 and it will be disposed by GC
            InitEditMode(enumEditMode.None)

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the screenshot panel from the four source fields, in the order file, active window,
    ''' area, screens, then one empty entry, and loads the first button into the canvas.
    ''' </summary>
    Private Sub InitScreenshotButtons()
        Try

            'Init last screen soft
            Dim lstScreenshots As New List(Of clsScreenshotButton)

            'File
            If Not IsNothing(mobjLastFileImage) Then
                ' Sources that are Nothing are skipped, so after a full capture the file and area
                ' entries are absent.
                lstScreenshots.Add(New clsScreenshotButton(mobjLastFileImage, clsNLS.NLS.GetTranslation(225)))
            End If

            'Active window
            If Not IsNothing(mobjLastActiveWindowScreenshot) Then
                lstScreenshots.Add(New clsScreenshotButton(mobjLastActiveWindowScreenshot, clsNLS.NLS.GetTranslation(3)))
            End If

            'Area
            If Not IsNothing(mobjLastAreaScreenshot) Then
                lstScreenshots.Add(New clsScreenshotButton(mobjLastAreaScreenshot, clsNLS.NLS.GetTranslation(5)))
            End If

            ' One screen gets the plain label; several screens get the same label with a number,
            ' such as "2" for the second screen; an empty list adds no screen button.
            If mobjLastScreenScreenshotList.Count = 1 Then
                'Full screen
                lstScreenshots.Add(New clsScreenshotButton(mobjLastScreenScreenshotList(0), clsNLS.NLS.GetTranslation(2)))
            Else
                'Multiple screen
                Dim intScreenNumber As Integer = 1
                ' Numbering starts at 1 and follows the order of the captured list.
                For Each objScreenshot As clsScreenCapture.clsScreenshot In mobjLastScreenScreenshotList
                    lstScreenshots.Add(New clsScreenshotButton(objScreenshot, clsNLS.NLS.GetTranslation(2) + " " & intScreenNumber))
                    intScreenNumber += 1
                Next
            End If

            'Add none
            lstScreenshots.Add(New clsScreenshotButton(New clsScreenCapture.clsScreenshot(Nothing, Nothing), clsNLS.NLS.GetTranslation(4)))

            'Clear screenshot pavilion
            For Each objRadioButton As RadioButton In pnlScreenshotButtons.Controls.Cast(Of RadioButton)().ToList()
                ' Handlers are detached and old buttons disposed before the panel is cleared,
                ' since Controls.Clear alone would leave the buttons and their images undisposed.
                RemoveHandler objRadioButton.Click, AddressOf ScreenshotButton_Click
                objRadioButton.Dispose()
            Next
            ' Cast assumes the panel holds only radio buttons, which holds as long as this method
            ' is the only one that fills it.
            pnlScreenshotButtons.Controls.Clear()

            'Add screens to screenshot pavilion
            Dim intTop As Integer = 5
            Dim blnFirstSelect As Boolean

            For Each objScreenshotButton As clsScreenshotButton In lstScreenshots
                Dim optButton As New RadioButton
                ' AutoCheck is off because ScreenshotButton_Click sets the checked state itself,
                ' which also lets the code select the first button without a real click.
                optButton.AutoCheck = False
                optButton.Text = objScreenshotButton.Text
                optButton.Appearance = Appearance.Button
                optButton.Location = New Point(5, intTop)
                optButton.Tag = objScreenshotButton
                ' The empty entry has no image and gets a short 30-pixel button with centered
                ' text; image entries are 90 pixels high with the text above the thumbnail.
                If IsNothing(objScreenshotButton.Screenshot.Image) Then
                    optButton.Size = New Size(pnlScreenshotButtons.Width - 12, 30)
                    optButton.TextAlign = ContentAlignment.MiddleCenter
                Else
                    optButton.Size = New Size(pnlScreenshotButtons.Width - 12, 90)
                    optButton.TextAlign = ContentAlignment.TopCenter
                End If
                ShowImage(optButton, objScreenshotButton.Screenshot.Image)
                optButton.ImageAlign = ContentAlignment.BottomCenter

                'Set mouse click event
                AddHandler optButton.Click, AddressOf ScreenshotButton_Click

                'Add control to screenshot pavilion
                pnlScreenshotButtons.Controls.Add(optButton)

                'Init selection with first screen in screens button pavilion
                If blnFirstSelect = False Then
                    ' Selecting the first button loads its screenshot into the canvas; with no
                    ' sources at all it is the empty entry, which clears the canvas background.
                    ScreenshotButton_Click(optButton, EventArgs.Empty)
                    blnFirstSelect = True
                End If

                ' Buttons stack with a 5-pixel gap; one screen plus the empty entry gives 5, then
                ' 100, then 135 as the next top.
                intTop += optButton.Height + 5

            Next

            Dim intHeight As Integer = intTop + 2
            ' The panel grows with its buttons up to 350 pixels; the 135 of the example above
            ' becomes 137, and anything past 350 is cut to 350.
            If intHeight > 350 Then
                intHeight = 350
            End If
            pnlScreenshotButtons.Height = intHeight

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one screenshot into the canvas: cursor info first, then scroll reset, then the
    ''' background, and finally the toolbar, which reads the new state.
    ''' </summary>
    Private Sub InitScreenshot(ByVal objScreenshot As clsScreenCapture.clsScreenshot)
        Try

            'Set current cursor image on canvas
            Me.uctlCanvas.SetCurrentCursorInfo(objScreenshot.CursorInfo)

            'Reset scroll position
            Me.uctlCanvas.ResetScrollPosition()

            'Set background image
            Me.uctlCanvas.SetBackgroundImage(objScreenshot.Image)

            'Init toolbar
            InitToolbar()

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Puts a thumbnail on the button that fits within 70 percent of its width and height while
    ''' keeping the aspect ratio.
    ''' </summary>
    Private Sub ShowImage(ByVal optButton As RadioButton, objImage As Image)
        Try
            If IsNothing(objImage) Then
                optButton.Image = Nothing
            Else
                'Calculate image visible size and ratio
                Dim intImageWidth As Integer = optButton.Width * 0.7
                ' Integer assignment rounds, so a 188-pixel-wide button gives 132 and a
                ' 90-pixel-high one gives 63.
                Dim intImageHeight As Integer = optButton.Height * 0.7
                ' Each ratio is how many times the image is larger than the box in that direction;
                ' the larger one limits the size.
                Dim intImageWidthRatio As Double = objImage.Width / intImageWidth
                Dim intImageHeightRatio As Double = objImage.Height / intImageHeight

                ' For a 1920 by 1080 image in a 132 by 63 box, the ratios are about 14.5 and 17.1,
                ' so height limits and the thumbnail is 112 by 63.
                If intImageWidthRatio > intImageHeightRatio Then
                    optButton.Image = New Bitmap(objImage, intImageWidth, objImage.Height / intImageWidthRatio)
                Else
                    optButton.Image = New Bitmap(objImage, objImage.Width / intImageHeightRatio, intImageHeight)
                End If
            End If

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks on the panel buttons and is also called directly from InitScreenshotButtons
    ''' for the first button.
    ''' </summary>
    Private Sub ScreenshotButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            For Each objRadioButton As RadioButton In pnlScreenshotButtons.Controls
                ' Since AutoCheck is off, this loop makes the clicked button the only checked one.
                objRadioButton.Checked = (objRadioButton Is sender)
            Next
            ' The button Tag holds the clsScreenshotButton set when the panel was built, which
            ' carries the screenshot to load.
            InitScreenshot(DirectCast(DirectCast(sender, Control).Tag, clsScreenshotButton).Screenshot)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Plays the capture sound from an embedded resource when the setting is on; Play returns
    ''' without waiting for the sound to end.
    ''' </summary>
    Private Sub PlayScreenshotSound()
        Try
            If clsSettings.PlayScreenshotSound Then
                ' A missing resource stream makes the player fail, which the shared error handler
                ' reports.
                Dim objSoundPlayer As New System.Media.SoundPlayer(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("RallaLin.camera.wav"))
                objSoundPlayer.Play()
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Decides whether a new capture may go ahead when the canvas has elements or a crop; it
    ''' returns True at once when there is nothing to lose.
    ''' </summary>
    Private Function CheckRemoveElements() As Boolean
        Try
            ' A crop alone, with no elements, also triggers the question.
            If Me.uctlCanvas.ElementCount > 0 OrElse Me.uctlCanvas.CropExist Then
                ' Yes keeps the current elements and crop and goes ahead, No removes them and goes
                ' ahead, Cancel stops the capture.
                Select Case MessageBox.Show(clsNLS.NLS.GetTranslation(31), Me.Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case Windows.Forms.DialogResult.Yes
                        Return True
                    Case Windows.Forms.DialogResult.No
                        ' Calls the form's RemoveAllElements, which clears the crop as well as the
                        ' elements.
                        RemoveAllElements()
                        Return True
                    Case Windows.Forms.DialogResult.Cancel
                        Return False
                End Select
            End If
            ' Also reached when the dialog returns a value not listed above; after a handled
            ' exception the function ends without a Return and gives False, the Boolean default.
            Return True
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Function

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Clears both the drawn elements and the crop, unlike the canvas method of the same name used
    ''' by the delete-all button.
    ''' </summary>
    Public Sub RemoveAllElements()
        Try
            Me.uctlCanvas.RemoveAllElements()
            Me.uctlCanvas.RemoveCrop()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Edit mode"

    ''' <summary>
    ''' Keeps the toolbar toggle and the canvas cursor display in the same state.
    ''' </summary>
    Private Sub InitShowCursor(ByVal blnShowCursor As Boolean)
        Try
            ' The toggle state is set here by code, so this method is also the place that puts the
            ' saved setting into effect at startup.
            chkShowCursor.Selected = blnShowCursor
            Me.uctlCanvas.InitShowCursor(blnShowCursor)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException)
        End Try
    End Sub

    ''' <summary>
    ''' Each edit mode button only calls InitEditMode, which updates all toggles and the canvas
    ''' together.
    ''' </summary>
    Private Sub optEditCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditCursor.Click
        Try
            InitEditMode(enumEditMode.None)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditRect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditRect.Click
        Try
            InitEditMode(enumEditMode.Rectangle)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditElipse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditElipse.Click
        Try
            InitEditMode(enumEditMode.Elipse)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditLine.Click
        Try
            InitEditMode(enumEditMode.Line)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditArrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditArrow.Click
        Try
            InitEditMode(enumEditMode.Arrow)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditText.Click
        Try
            InitEditMode(enumEditMode.Text)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditImage.Click
        Try
            InitEditMode(enumEditMode.Image)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditPen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditPen.Click
        Try
            InitEditMode(enumEditMode.Pen)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditHighlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditHighlight.Click
        Try
            InitEditMode(enumEditMode.Highlight)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditHighlightReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditHighlightReverse.Click
        Try
            InitEditMode(enumEditMode.HighlightReverse)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub optEditCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEditCrop.Click
        Try
            InitEditMode(enumEditMode.Crop)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Removing the crop makes the canvas raise CropChanged, which swaps the crop buttons back.
    ''' </summary>
    Private Sub cmdRemoveCrop_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveCrop.Click
        Try
            Me.uctlCanvas.RemoveCrop()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Shows either the crop tool or the remove-crop button, depending on whether a crop exists.
    ''' </summary>
    Private Sub uctlCanvas_CropChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlCanvas.CropChanged
        Try
            InitCropButton()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Syncs the toolbar when the canvas changes its own edit mode, for example when InitToolbar
    ''' leaves image mode.
    ''' </summary>
    Private Sub uctlCanvas_EditModeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlCanvas.EditModeChanged
        Try
            InitEditMode(Me.uctlCanvas.EditMode)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Makes exactly one edit toggle selected to match the mode and then passes the mode to the
    ''' canvas; it also runs after each capture so elements holding the old screenshot are let go.
    ''' </summary>
    Public Sub InitEditMode(ByVal intEditMode As enumEditMode)
        Try
            ' All toggles are cleared first, so a mode with no case below leaves none selected.
            optEditCursor.Selected = False
            optEditRect.Selected = False
            optEditElipse.Selected = False
            optEditLine.Selected = False
            optEditArrow.Selected = False
            optEditText.Selected = False
            optEditImage.Selected = False
            optEditPen.Selected = False
            optEditHighlight.Selected = False
            optEditHighlightReverse.Selected = False
            optEditCrop.Selected = False
            Select Case intEditMode
                Case enumEditMode.None
                    optEditCursor.Selected = True
                Case enumEditMode.Rectangle
                    optEditRect.Selected = True
                Case enumEditMode.Elipse
                    optEditElipse.Selected = True
                Case enumEditMode.Line
                    optEditLine.Selected = True
                Case enumEditMode.Arrow
                    optEditArrow.Selected = True
                Case enumEditMode.Text
                    optEditText.Selected = True
                Case enumEditMode.Image
                    optEditImage.Selected = True
                Case enumEditMode.Pen
                    optEditPen.Selected = True
                Case enumEditMode.Highlight
                    optEditHighlight.Selected = True
                Case enumEditMode.HighlightReverse
                    optEditHighlightReverse.Selected = True
                Case enumEditMode.Crop
                    optEditCrop.Selected = True
            End Select
            ' The canvas mode is set last, after the toggles already show the new mode.
            Me.uctlCanvas.EditMode = intEditMode
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The crop tool and the remove-crop button share a place: exactly one of them is visible.
    ''' </summary>
    Private Sub InitCropButton()
        Try
            optEditCrop.Visible = Not Me.uctlCanvas.CropExist
            cmdRemoveCrop.Visible = Me.uctlCanvas.CropExist
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Edit"

    ''' <summary>
    ''' These editing commands act only while the canvas has focus, so the same keys keep their
    ''' usual meaning in other controls.
    ''' </summary>
    Friend Sub SelectAllElements()
        Try
            If Me.uctlCanvas.Focused Then Me.uctlCanvas.SelectAllElements()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub CopyToClipboard()
        Try
            If Me.uctlCanvas.Focused Then Me.uctlCanvas.CopyToClipboard()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub PasteFromClipboard()
        Try
            If Me.uctlCanvas.Focused Then Me.uctlCanvas.PasteFromClipboard()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub RemoveSelectedElements()
        Try
            If Me.uctlCanvas.Focused Then Me.uctlCanvas.RemoveSelectedElements()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Moves selected elements by the given offsets in pixels, such as -1 and 0 for one step left;
    ''' ignored while the canvas lacks focus.
    ''' </summary>
    Friend Sub MoveElements(ByVal intXOffset As Integer, ByVal intYOffset As Integer)
        Try
            If Me.uctlCanvas.Focused Then
                Me.uctlCanvas.MoveElements(intXOffset, intYOffset)
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the commands above, crop removal and zoom do not check canvas focus.
    ''' </summary>
    Friend Sub RemoveCrop()
        Try
            Me.uctlCanvas.RemoveCrop()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub ZoomIn()
        Try
            Me.uctlCanvas.ZoomIn()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Friend Sub ZoomOut()
        Try
            Me.uctlCanvas.ZoomOut()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

#Region "Send"

    'Init server
    Friend Sub InitServer()
        ' Loads the configured servers into the selection control in Index order and selects the
        ' last used one.
        Try

            'Init server list
            mblnServerInitialized = False
            ' The guard flag is False while the list is filled, so the selection events raised
            ' during setup do not save settings.
            Dim objSortedList As New SortedList
            For Each objServer As clsServer In clsSettings.ServerList
                ' SortedList keys must be unique, so two servers with the same Index throw here;
                ' the shared handler reports it and the guard flag stays False.
                objSortedList.Add(objServer.Index, objServer)
            Next
            ' The control receives the servers as an ArrayList in ascending Index order.
            Me.uctlServerControlSelection.InitServer(New ArrayList(objSortedList.Values))

            'Select last selected server
            Me.uctlServerControlSelection.SelectServer(clsSettings.SelectedServerIndex)

            ' From here on, selection changes by the user are saved.
            mblnServerInitialized = True

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    'Begin sending
    Private Sub uctlServerControlSelection_BeginSending(ByVal sender As System.Object, ByVal e As clsBeginSendingEventArgs) Handles uctlServerControlSelection.BeginSending
        ' The window is disabled and hidden while a send runs, so the image cannot change until
        ' EndSending.
        Try

            'Disable form controls
            Me.Enabled = False

            'Hide form
            Me.Hide()

            'Raise event
            RaiseEvent BeginSending(sender, e)

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    'End sending
    Private Sub uctlServerControlSelection_EndSending(ByVal sender As System.Object, ByVal e As clsEndSendingEventArgs) Handles uctlServerControlSelection.EndSending
        ' Enables the window again; it is shown again only when the send failed, so a successful
        ' send leaves it hidden.
        Try

            'Enable settings
            Me.Enabled = True

            'Show form
            If e.SuccessSend = False Then
                FormShow()
            End If

            'Raise event
            RaiseEvent EndSending(sender, e)

        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    'Get image
    Private Sub uctlServerControlSelection_GetImageRequest(ByVal sender As Object, ByRef e As clsGetImageEventArgs) Handles uctlServerControlSelection.GetImageRequest
        ' Answers the selection control's request for the image to send with the composed canvas
        ' image.
        Try
            e.Image = Me.uctlCanvas.GetImage()
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    'Open Settings
    Private Sub uctlServerControlSelection_OpenSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles uctlServerControlSelection.OpenSettings
        ' Forwards the request to open settings to the owner of this window.
        Try
            'Raise event
            RaiseEvent OpenSettings(sender, e)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the panel 15 pixels taller than the server selection control inside it.
    ''' </summary>
    Private Sub uctlServerControlSelection_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlServerControlSelection.Resize
        Try
            pnlServerControl.Height = Me.uctlServerControlSelection.Height + 15
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    'Server selection changed
    Private Sub uctlServerControlSelection_SelectedServerChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlServerControlSelection.SelectedServerChanged
        ' Stores and saves the index of the newly selected server, once InitServer has finished.
        Try
            If mblnServerInitialized Then
                Dim objServer As clsServer = Me.uctlServerControlSelection.SelectedServer
                ' A change that leaves no server selected saves nothing.
                If Not IsNothing(objServer) Then
                    'Set last selected server index
                    clsSettings.SelectedServerIndex = objServer.Index
                    'save settings
                    clsSettings.SaveSettings()
                End If
            End If
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Set by InitServer; it stays False if loading the servers failed.
    ''' </summary>
    Private mblnServerInitialized As Boolean

#End Region

#Region "Print"

    ''' <summary>
    ''' The print dialog gets the composed canvas image, and the Using block disposes the dialog
    ''' after it closes.
    ''' </summary>
    Private Sub Print()
        Try
            Using frmPrint As New frmPrintDialog(Me.uctlCanvas.GetImage())
                frmPrint.ShowDialog(Me)
            End Using
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Try
            e.Graphics.DrawImage(Me.uctlCanvas.GetImage(), 0, 0)
        Catch objException As System.Exception
            clsGEH.ErrorHandler(objException, Me)
        End Try
    End Sub

#End Region

End Class
