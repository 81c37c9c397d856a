Imports System.Drawing.Imaging
Imports System.Reflection

''' <summary>
''' The editor: frmMain and its canvas as frmStart joins them (Init, then an area
''' screenshot through SetAreaScreenshot, then FormShow). Toolbar buttons are clicked through their
''' Click event; the mouse is the canvas's own OnMouseDown/OnMouseMove/OnMouseUp; file dialogs are
''' answered by filling in their file name and pressing their Open/Save button.
''' </summary>
Public Class EditorTests

#Region "Helpers"

    ''' <summary>Opens the editor showing SendHarness.TestImage (120x80, white, red 10,10,40,30).</summary>
    Private Shared Function OpenEditor() As frmMain
        TestEnvironment.UseFreshSettings()
        clsSettings.LoadSettings()
        clsSettings.PlayScreenshotSound = False
        clsSettings.ShapeDefaultColor = Color.Red
        clsSettings.ShapeDefaultLineWidth = 4
        clsSettings.ShapeDefaultLineStyle = enumLineStyle.Solid
        clsSettings.ServerList = New List(Of clsServer)
        Dim frm As New frmMain
        frm.Init()
        frm.SetAreaScreenshot(SendHarness.TestImage())
        frm.FormShow()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Sub CloseEditor(ByVal frm As frmMain)
        frm.ForceClose()
        frm.Dispose()
    End Sub

    ''' <summary>Raises the control's Click as a mouse click on it does.</summary>
    Private Shared Sub Press(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub Mouse(ByVal ctl As Control, ByVal strMethod As String, ByVal intButton As MouseButtons, ByVal intX As Integer, ByVal intY As Integer, Optional ByVal intDelta As Integer = 0)
        GetType(Control).GetMethod(strMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, New Object() {New MouseEventArgs(intButton, 1, intX, intY, intDelta)})
    End Sub

    ''' <summary>Left-button drag over the canvas in client pixels, in a few steps.</summary>
    Private Shared Sub Drag(ByVal frm As frmMain, ByVal intX1 As Integer, ByVal intY1 As Integer, ByVal intX2 As Integer, ByVal intY2 As Integer)
        Dim ctl As uctlCanvas = frm.uctlCanvas
        Mouse(ctl, "OnMouseMove", MouseButtons.None, intX1, intY1)
        Mouse(ctl, "OnMouseDown", MouseButtons.Left, intX1, intY1)
        For intStep As Integer = 1 To 4
            Mouse(ctl, "OnMouseMove", MouseButtons.Left, intX1 + (intX2 - intX1) * intStep \ 4, intY1 + (intY2 - intY1) * intStep \ 4)
        Next
        Mouse(ctl, "OnMouseUp", MouseButtons.Left, intX2, intY2)
        Application.DoEvents()
    End Sub

    Private Shared Sub Click(ByVal frm As frmMain, ByVal intX As Integer, ByVal intY As Integer)
        Drag(frm, intX, intY, intX, intY)
    End Sub

    Private Shared Sub Draw(ByVal frm As frmMain, ByVal intEditMode As enumEditMode, ByVal intX1 As Integer, ByVal intY1 As Integer, ByVal intX2 As Integer, ByVal intY2 As Integer)
        frm.InitEditMode(intEditMode)
        Drag(frm, intX1, intY1, intX2, intY2)
    End Sub

    ''' <summary>Selects the one element under the point and copies and pastes it (Ctrl+C, Ctrl+V).</summary>
    Private Shared Sub CopyAndPaste(ByVal frm As frmMain, ByVal intX As Integer, ByVal intY As Integer)
        frm.InitEditMode(enumEditMode.None)
        Click(frm, intX, intY)
        frm.CopyToClipboard()
        frm.PasteFromClipboard()
        Assert.Equal(2, frm.uctlCanvas.ElementCount)
    End Sub

    Private Shared Function Pixel(ByVal frm As frmMain, ByVal intX As Integer, ByVal intY As Integer) As Color
        Using objImage As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
            Return objImage.GetPixel(intX, intY)
        End Using
    End Function

    Private Shared Function IsRed(ByVal objColor As Color) As Boolean
        Return objColor.R > 200 AndAlso objColor.G < 70 AndAlso objColor.B < 70
    End Function

    Private Shared Function IsWhite(ByVal objColor As Color) As Boolean
        Return objColor.R > 230 AndAlso objColor.G > 230 AndAlso objColor.B > 230
    End Function

    ''' <summary>Number of pixels that differ between two images of the same size.</summary>
    Private Shared Function CountChanged(ByVal objA As Bitmap, ByVal objB As Bitmap) As Integer
        Dim intCount As Integer
        For intX As Integer = 0 To objA.Width - 1
            For intY As Integer = 0 To objA.Height - 1
                If objA.GetPixel(intX, intY).ToArgb <> objB.GetPixel(intX, intY).ToArgb Then intCount += 1
            Next
        Next
        Return intCount
    End Function

    ''' <summary>Answers the program's Open or Save file dialog with this file.</summary>
    Private Shared Function AnswerFileDialog(ByVal objDialog As FileDialog, ByVal strFile As String) As Func(Of Form, Boolean)
        Return Function(frm As Form)
                   Dim objFlags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                   DirectCast(GetType(FileDialog).GetField("fileNameComboBox", objFlags).GetValue(objDialog), ComboBox).Text = strFile
                   DirectCast(GetType(FileDialog).GetField("openSaveButton", objFlags).GetValue(objDialog), Button).PerformClick()
                   Return True
               End Function
    End Function

    Private Shared Function TempFile(ByVal strExtension As String) As String
        Return Path.Combine(Path.GetTempPath(), "RallaLinEditor_" & Guid.NewGuid().ToString("N") & strExtension)
    End Function

#End Region

    ''' <summary>The area screenshot, None and an image file as the editor's background.</summary>
    <Fact>
    Public Sub SourcesAreaNoneAndFileSetTheBackground()
        Dim strFile As String = TempFile(".png")
        Using objImage As New Bitmap(30, 20)
            Using g As Graphics = Graphics.FromImage(objImage)
                g.Clear(Color.Lime)
            End Using
            objImage.Save(strFile, ImageFormat.Png)
        End Using
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher(AnswerFileDialog(frm.OpenFileDialog1, strFile))
                Assert.True(frm.uctlCanvas.IsImageAvailable())
                Assert.Equal(New Size(120, 80), frm.uctlCanvas.GetImage().Size)
                Assert.Equal("120,80", frm.lblImageSize.Text)

                ' None is the last screenshot button: an empty canvas, nothing to save
                Dim objButtons As List(Of RadioButton) = frm.pnlScreenshotButtons.Controls.OfType(Of RadioButton)().ToList()
                Assert.Equal(2, objButtons.Count)
                Press(objButtons.Last())
                Assert.False(frm.uctlCanvas.IsImageAvailable())
                Assert.Null(frm.uctlCanvas.GetImage())
                Assert.False(frm.cmdZoomIn.Enabled)

                ' File: opened through the toolbar, it becomes the first button and the background
                Press(frm.cmdOpen)
                Assert.True(frm.uctlCanvas.IsImageAvailable())
                Assert.Equal(New Size(30, 20), frm.uctlCanvas.GetImage().Size)
                Assert.Equal(Color.Lime.ToArgb, Pixel(frm, 5, 5).ToArgb)
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
            File.Delete(strFile)
        End Try
    End Sub

    ''' <summary>Every drawing tool draws through the canvas's mouse handling and shows in the image.</summary>
    <Fact>
    Public Sub EachDrawingToolDrawsIntoTheImage()
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher()
                ' A red rectangle shows where it was drawn, its inside stays as it was
                Draw(frm, enumEditMode.Rectangle, 60, 20, 100, 60)
                Assert.True(IsRed(Pixel(frm, 61, 40)))
                Assert.True(IsWhite(Pixel(frm, 80, 40)))
                Assert.Equal(1, frm.uctlCanvas.ElementCount)

                Dim intCount As Integer = 1
                For Each intMode As enumEditMode In New enumEditMode() {enumEditMode.Elipse, enumEditMode.Line, enumEditMode.Arrow, enumEditMode.Pen, enumEditMode.Highlight, enumEditMode.HighlightReverse}
                    Using objBefore As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
                        Draw(frm, intMode, 62, 22, 98, 58)
                        intCount += 1
                        Assert.Equal(intCount, frm.uctlCanvas.ElementCount)
                        Using objAfter As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
                            Assert.True(CountChanged(objBefore, objAfter) > 20, intMode.ToString())
                        End Using
                    End Using
                Next
                frm.RemoveAllElements()
                Assert.Equal(0, frm.uctlCanvas.ElementCount)

                ' Text takes the default font and colour; it is typed in its properties window
                clsSettings.TextDefaultColor = Color.Blue
                Draw(frm, enumEditMode.Text, 60, 45, 60, 45)
                Dim frmText As frmPropertiesText = Application.OpenForms.OfType(Of frmPropertiesText)().Single()
                DialogWatcher.WaitFor(Function() False, 1)
                Assert.True(frmText.Visible)
                ' Each size is offered once
                Assert.Equal(32, frmText.cmbSize.Items.Count)
                frmText.txtText.Text = "Hello"
                Application.DoEvents()
                Dim blnBlue As Boolean
                Using objImage As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
                    For intX As Integer = 60 To 110
                        For intY As Integer = 45 To 75
                            Dim objColor As Color = objImage.GetPixel(intX, intY)
                            If objColor.B > 150 AndAlso objColor.R < 100 Then blnBlue = True
                        Next
                    Next
                End Using
                Assert.True(blnBlue)

                ' Image copies a part of the background: a copy of the red block, moved aside
                Draw(frm, enumEditMode.Image, 10, 10, 50, 40)
                frm.InitEditMode(enumEditMode.None)
                Drag(frm, 30, 25, 90, 25)
                Assert.True(IsRed(Pixel(frm, 95, 15)))
                Assert.True(IsRed(Pixel(frm, 20, 20)))
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
        End Try
    End Sub

    ''' <summary>Select, move, resize, nudge, delete (only with the canvas focused), z-order.</summary>
    <Fact>
    Public Sub SelectMoveDeleteAndZOrder()
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher()
                clsSettings.HighlightDefaultColor = Color.Red
                Draw(frm, enumEditMode.Highlight, 60, 20, 90, 50)
                clsSettings.HighlightDefaultColor = Color.Blue
                Draw(frm, enumEditMode.Highlight, 75, 35, 110, 70)

                ' Blue was drawn last, so it lies on top in the overlap
                Dim objColor As Color = Pixel(frm, 82, 42)
                Assert.True(objColor.B > objColor.R)

                ' Select blue by a click and send it back
                frm.InitEditMode(enumEditMode.None)
                Click(frm, 105, 65)
                Assert.True(frm.uctlCanvas.ElementsSelected)
                Assert.True(frm.cmdSendToBack.Enabled)
                Press(frm.cmdSendToBack)
                objColor = Pixel(frm, 82, 42)
                Assert.True(objColor.R > objColor.B)
                Press(frm.cmdBringToFront)
                objColor = Pixel(frm, 82, 42)
                Assert.True(objColor.B > objColor.R)

                ' A right click opens the element's properties window; its button brings red to the front
                Mouse(frm.uctlCanvas, "OnMouseDown", MouseButtons.Right, 65, 25)
                Mouse(frm.uctlCanvas, "OnMouseUp", MouseButtons.Right, 65, 25)
                Dim frmHighlight As frmPropertiesHighlight = Application.OpenForms.OfType(Of frmPropertiesHighlight)().Single()
                Assert.True(frmHighlight.Visible)
                Press(frmHighlight.cmdBringToFront)
                objColor = Pixel(frm, 82, 42)
                Assert.True(objColor.R > objColor.B)

                ' Move blue by dragging its middle, then enlarge it by its bottom-right corner
                Drag(frm, 95, 55, 95, 30)
                Assert.True(IsWhite(Pixel(frm, 105, 65)))
                Drag(frm, 108, 43, 116, 75)
                objColor = Pixel(frm, 112, 70)
                Assert.True(objColor.B > objColor.R)

                ' Arrow keys (hotkeys) move the selection while the canvas has the focus
                Assert.True(frm.uctlCanvas.Focused)
                Using objBefore As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
                    frm.MoveElements(-50, 0)
                    Using objAfter As Bitmap = DirectCast(frm.uctlCanvas.GetImage(), Bitmap)
                        Assert.True(CountChanged(objBefore, objAfter) > 100)
                    End Using
                End Using

                ' Delete acts on the canvas only when it has the focus, not in another text box
                Dim txtOther As New TextBox
                frm.pnlServerControl.Controls.Add(txtOther)
                txtOther.Focus()
                Application.DoEvents()
                Assert.False(frm.uctlCanvas.Focused)
                frm.RemoveSelectedElements()
                Assert.Equal(2, frm.uctlCanvas.ElementCount)

                ' A rubber band from an empty place around the red one selects only it; Delete removes it
                Drag(frm, 95, 55, 58, 18)
                Assert.True(frm.uctlCanvas.Focused)
                Assert.True(frm.uctlCanvas.ElementsSelected)
                frm.RemoveSelectedElements()
                Assert.Equal(1, frm.uctlCanvas.ElementCount)
                Press(frm.cmdDeleteAll)
                Assert.Equal(0, frm.uctlCanvas.ElementCount)
                Assert.False(frm.cmdDeleteSelected.Enabled)
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
        End Try
    End Sub

    ''' <summary>A right click opens the element's properties window, which stays open while its fade timer ticks; a width picked there reaches the element.</summary>
    <Fact>
    Public Sub PropertiesWindowStaysOpenAndChangesTheElement()
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher()
                Draw(frm, enumEditMode.Rectangle, 60, 20, 100, 60)
                frm.InitEditMode(enumEditMode.None)
                Mouse(frm.uctlCanvas, "OnMouseDown", MouseButtons.Right, 61, 40)
                Mouse(frm.uctlCanvas, "OnMouseUp", MouseButtons.Right, 61, 40)
                Dim frmShape As frmPropertiesShape = Application.OpenForms.OfType(Of frmPropertiesShape)().Single()
                DialogWatcher.WaitFor(Function() False, 1)
                Assert.True(frmShape.Visible)
                Assert.True(IsWhite(Pixel(frm, 68, 40)))

                ' The drop-down opens from the button's arrow; the widest line is picked
                Mouse(frmShape.cmdLineWidth, "OnMouseDown", MouseButtons.Left, 30, 10)
                Dim frmLines As frmLineDropDownWindow = Application.OpenForms.OfType(Of frmLineDropDownWindow)().Single(Function(f) f.Visible)
                Press(frmLines.Controls.OfType(Of uctlLineButton)().Single(Function(b) b.LineWidth = 12))
                Assert.Equal(12, frmShape.cmdLineWidth.LineWidth)
                Assert.True(IsRed(Pixel(frm, 68, 40)))
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
        End Try
    End Sub

    ''' <summary>Crop and remove crop; zoom in/out/reset and the wheel; rotate and flip; cursor.</summary>
    <Fact>
    Public Sub CropZoomRotateFlipAndCursor()
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher()
                ' Crop: the image is cut to it, and crop mode ends
                Draw(frm, enumEditMode.Crop, 10, 10, 60, 40)
                Assert.True(frm.CropExist)
                Assert.True(frm.cmdRemoveCrop.Visible)
                Assert.False(frm.optEditCrop.Visible)
                Assert.Equal(enumEditMode.None, frm.uctlCanvas.EditMode)
                Using objImage As Image = frm.uctlCanvas.GetImage()
                    Assert.Equal(New Size(50, 30), objImage.Size)
                End Using
                Assert.True(IsRed(Pixel(frm, 5, 5)))
                Press(frm.cmdRemoveCrop)
                Assert.False(frm.CropExist)
                Assert.True(frm.optEditCrop.Visible)
                Assert.Equal(New Size(120, 80), frm.uctlCanvas.GetImage().Size)

                ' Zoom: buttons, status text and wheel; drawing while zoomed lands in image pixels
                Press(frm.cmdZoomIn)
                Assert.Equal(1.25, frm.uctlCanvas.ImageZoomFactor)
                Assert.Equal("125 %", frm.lblImageZoomFactor.Text)
                Press(frm.cmdZoomOut)
                Press(frm.cmdZoomOut)
                Assert.Equal(0.75, frm.uctlCanvas.ImageZoomFactor)
                Press(frm.cmdZoomReset)
                Assert.Equal(1.0, frm.uctlCanvas.ImageZoomFactor)
                Mouse(frm, "OnMouseWheel", MouseButtons.None, 0, 0, 120)
                Mouse(frm, "OnMouseWheel", MouseButtons.None, 0, 0, 120)
                Mouse(frm, "OnMouseWheel", MouseButtons.None, 0, 0, 120)
                Mouse(frm, "OnMouseWheel", MouseButtons.None, 0, 0, 120)
                Assert.Equal(2.0, frm.uctlCanvas.ImageZoomFactor)
                frm.uctlCanvas.ResetScrollPosition()
                Draw(frm, enumEditMode.Rectangle, 120, 40, 200, 100)
                Assert.True(IsRed(Pixel(frm, 61, 35)))
                Assert.True(IsWhite(Pixel(frm, 80, 35)))
                Press(frm.cmdZoomReset)
                frm.RemoveAllElements()

                ' Rotate right: the red block (10..49, 10..39) goes to the right edge
                Press(frm.cmdRotateRight)
                Assert.Equal(New Size(80, 120), frm.uctlCanvas.GetImage().Size)
                Assert.Equal("80,120", frm.lblImageSize.Text)
                Assert.True(IsRed(Pixel(frm, 59, 20)))
                Assert.True(IsWhite(Pixel(frm, 20, 20)))
                Press(frm.cmdRotateLeft)
                Assert.Equal(New Size(120, 80), frm.uctlCanvas.GetImage().Size)
                Assert.True(IsRed(Pixel(frm, 20, 20)))
                Press(frm.cmdFlipHoriz)
                Assert.True(IsRed(Pixel(frm, 99, 20)))
                Assert.True(IsWhite(Pixel(frm, 20, 20)))
                Press(frm.cmdFlipVert)
                Assert.True(IsRed(Pixel(frm, 99, 59)))
                Assert.True(IsWhite(Pixel(frm, 99, 20)))

                ' The captured cursor shows in the image while "show cursor" is on
                Dim objCursorImage As New Bitmap(6, 6)
                Using g As Graphics = Graphics.FromImage(objCursorImage)
                    g.Clear(Color.Lime)
                End Using
                frm.uctlCanvas.SetCurrentCursorInfo(New clsScreenCapture.clsCursorInfo(New Point(70, 70), objCursorImage))
                Assert.True(frm.uctlCanvas.IsCursorInfoAvailable())
                If Not frm.chkShowCursor.Selected Then Press(frm.chkShowCursor)
                Assert.Equal(Color.Lime.ToArgb, Pixel(frm, 72, 72).ToArgb)
                Press(frm.chkShowCursor)
                Assert.False(frm.chkShowCursor.Selected)
                Assert.True(IsWhite(Pixel(frm, 72, 72)))
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
        End Try
    End Sub

    ''' <summary>Image to and from the clipboard, copy and paste of elements, image from a file.</summary>
    <Fact>
    Public Sub ClipboardAndImageFromFile()
        Dim strFile As String = TempFile(".bmp")
        Using objImage As New Bitmap(16, 16)
            Using g As Graphics = Graphics.FromImage(objImage)
                g.Clear(Color.Lime)
            End Using
            objImage.Save(strFile, ImageFormat.Bmp)
        End Using
        Dim frm As frmMain = OpenEditor()
        Try
            Using objWatcher As New DialogWatcher(AnswerFileDialog(frm.OpenFileDialog1, strFile))
                ' The whole image goes to the clipboard and comes back as an image element
                Press(frm.cmdImageToClipboard)
                Assert.True(Clipboard.ContainsImage())
                Press(frm.cmdImageFromClipboard)
                Assert.Equal(1, frm.uctlCanvas.ElementCount)
                Assert.True(frm.uctlCanvas.ElementsSelected)
                Press(frm.cmdDeleteSelected)
                Assert.Equal(0, frm.uctlCanvas.ElementCount)

                ' Copy and paste (Ctrl+C, Ctrl+V) of a selected rectangle: the copy is offset
                Draw(frm, enumEditMode.Rectangle, 60, 20, 100, 60)
                CopyAndPaste(frm, 61, 40)
                Assert.True(IsRed(Pixel(frm, 71, 50)))
                Assert.True(IsRed(Pixel(frm, 61, 40)))

                ' A pasted inverted highlight is one too: where it overlaps its original, nothing is shaded
                frm.RemoveAllElements()
                Draw(frm, enumEditMode.HighlightReverse, 20, 20, 80, 60)
                CopyAndPaste(frm, 50, 45)
                Assert.True(IsWhite(Pixel(frm, 50, 45)))

                ' Image from a file is added as an element at the top left
                frm.RemoveAllElements()
                Press(frm.cmdImageFromDisk)
                Assert.Equal(1, frm.uctlCanvas.ElementCount)
                Assert.Equal(Color.Lime.ToArgb, Pixel(frm, 8, 8).ToArgb)
                Assert.Empty(objWatcher.Messages)
            End Using
        Finally
            CloseEditor(frm)
            File.Delete(strFile)
        End Try
    End Sub

    ''' <summary>Save as PNG, JPG and BMP through the editor's Save button and dialog.</summary>
    <Fact>
    Public Sub SaveAsPngJpgAndBmp()
        Dim frm As frmMain = OpenEditor()
        Try
            Draw(frm, enumEditMode.Rectangle, 60, 20, 100, 60)
            frm.InitEditMode(enumEditMode.None)
            Click(frm, 61, 40)
            ' The selection frame is not part of the saved image
            For Each objCase As Tuple(Of Integer, String, ImageFormat) In {Tuple.Create(3, ".png", ImageFormat.Png), Tuple.Create(1, ".jpg", ImageFormat.Jpeg), Tuple.Create(2, ".bmp", ImageFormat.Bmp)}
                Dim strFile As String = TempFile(objCase.Item2)
                frm.SaveFileDialog1.FilterIndex = objCase.Item1
                Using objWatcher As New DialogWatcher(AnswerFileDialog(frm.SaveFileDialog1, strFile))
                    Press(frm.cmdSave)
                    Assert.Empty(objWatcher.Messages)
                End Using
                Assert.True(File.Exists(strFile), strFile)
                Using objSaved As New Bitmap(strFile)
                    Assert.Equal(objCase.Item3.Guid, objSaved.RawFormat.Guid)
                    Assert.Equal(New Size(120, 80), objSaved.Size)
                    Assert.True(IsRed(objSaved.GetPixel(61, 40)), objCase.Item2)
                    Assert.True(IsWhite(objSaved.GetPixel(80, 40)), objCase.Item2)
                    If objCase.Item2 <> ".jpg" Then Assert.True(IsWhite(objSaved.GetPixel(58, 40)), objCase.Item2)
                End Using
                File.Delete(strFile)
            Next
        Finally
            CloseEditor(frm)
        End Try
    End Sub

    ''' <summary>The print dialog opens on the editor's image and builds its preview.</summary>
    <Fact>
    Public Sub PrintDialogShowsTheEditorImage()
        Dim frm As frmMain = OpenEditor()
        Try
            Draw(frm, enumEditMode.Crop, 10, 10, 60, 40)
            Dim objPrintImage As Image = Nothing
            Dim blnPreview As Boolean
            Using objWatcher As New DialogWatcher(Function(frmDialog As Form)
                                                      If TypeOf frmDialog Is frmPrintDialog Then
                                                          Dim frmPrint As frmPrintDialog = DirectCast(frmDialog, frmPrintDialog)
                                                          objPrintImage = DirectCast(GetType(frmPrintDialog).GetField("mobjImage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmPrint), Image)
                                                          ' With a printer the page preview is laid out in the paper's proportions, without one the "no printer" note shows
                                                          If frmPrint.cmbPrinter.SelectedItem Is Nothing Then
                                                              blnPreview = Not frmPrint.pnlSettings.Visible
                                                          Else
                                                              Dim objPaper As Printing.PaperSize = frmPrint.PageSetupDialog1.PageSettings.PaperSize
                                                              blnPreview = Math.Abs(frmPrint.pnlPage.Width / frmPrint.pnlPage.Height - objPaper.Width / objPaper.Height) < 0.02
                                                          End If
                                                          frmPrint.cmdCancel.PerformClick()
                                                          If frmPrint.Visible Then frmPrint.DialogResult = DialogResult.Cancel
                                                      End If
                                                      Return True
                                                  End Function)
                Press(frm.cmdPrint)
                Assert.Contains("frmPrintDialog", objWatcher.Seen)
                Assert.Empty(objWatcher.Messages)
            End Using
            Assert.NotNull(objPrintImage)
            Assert.Equal(New Size(50, 30), objPrintImage.Size)
            Assert.True(blnPreview)
        Finally
            CloseEditor(frm)
        End Try
    End Sub

End Class
