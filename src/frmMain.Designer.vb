<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits RallaLin.frmFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If

            'Dispose last screen soft
            If Not IsNothing(mobjLastScreenScreenshotList) Then
                For Each objScreenshot As clsScreenCapture.clsScreenshot In mobjLastScreenScreenshotList
                    objScreenshot.Dispose()
                Next
                mobjLastScreenScreenshotList.Clear()
                mobjLastScreenScreenshotList = Nothing
            End If

            If Not IsNothing(mobjLastActiveWindowScreenshot) Then
                mobjLastActiveWindowScreenshot.Dispose()
                mobjLastActiveWindowScreenshot = Nothing
            End If

            If Not IsNothing(mobjLastAreaScreenshot) Then
                mobjLastAreaScreenshot.Dispose()
                mobjLastAreaScreenshot = Nothing
            End If

        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.chkShowCursor = New RallaLin.uctlButton
        Me.cmdOpen = New RallaLin.uctlButton
        Me.cmdFlipVert = New RallaLin.uctlButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.cmdFlipHoriz = New RallaLin.uctlButton
        Me.cmdRotateRight = New RallaLin.uctlButton
        Me.cmdRotateLeft = New RallaLin.uctlButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdPrint = New RallaLin.uctlButton
        Me.cmdImageFromDisk = New RallaLin.uctlButton
        Me.cmdZoomReset = New RallaLin.uctlButton
        Me.cmdDeleteSelected = New RallaLin.uctlButton
        Me.cmdSendToBack = New RallaLin.uctlButton
        Me.cmdBringToFront = New RallaLin.uctlButton
        Me.cmdSave = New RallaLin.uctlButton
        Me.cmdDeleteAll = New RallaLin.uctlButton
        Me.cmdImageFromClipboard = New RallaLin.uctlButton
        Me.cmdImageToClipboard = New RallaLin.uctlButton
        Me.cmdZoomOut = New RallaLin.uctlButton
        Me.cmdZoomIn = New RallaLin.uctlButton
        Me.optEditPen = New RallaLin.uctlButton
        Me.optEditImage = New RallaLin.uctlButton
        Me.optEditText = New RallaLin.uctlButton
        Me.optEditCursor = New RallaLin.uctlButton
        Me.optEditRect = New RallaLin.uctlButton
        Me.optEditArrow = New RallaLin.uctlButton
        Me.optEditLine = New RallaLin.uctlButton
        Me.optEditElipse = New RallaLin.uctlButton
        Me.optEditCrop = New RallaLin.uctlButton
        Me.cmdRemoveCrop = New RallaLin.uctlButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.cmdDelayedCapture = New RallaLin.uctlButton
        Me.cmdCaptureArea = New RallaLin.uctlButton
        Me.cmdCapture = New RallaLin.uctlButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.pnlServerControl = New System.Windows.Forms.Panel
        Me.uctlServerControlSelection = New RallaLin.uctlServerControlSelection
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.pnlScreenshotButtons = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.uctlCanvas = New RallaLin.uctlCanvas
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.optEditHighlight = New RallaLin.uctlButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblMousePosition = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblImageSize = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblImageZoomFactor = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblMousePixelColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.optEditHighlightReverse = New RallaLin.uctlButton
        Me.pnlHeader.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnlServerControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "cursor.ico")
        Me.ImageList16.Images.SetKeyName(1, "rect.ico")
        Me.ImageList16.Images.SetKeyName(2, "circle.ico")
        Me.ImageList16.Images.SetKeyName(3, "line.ico")
        Me.ImageList16.Images.SetKeyName(4, "arrow.ico")
        Me.ImageList16.Images.SetKeyName(5, "text.ico")
        Me.ImageList16.Images.SetKeyName(6, "shears.ico")
        Me.ImageList16.Images.SetKeyName(7, "delete_1.ico")
        Me.ImageList16.Images.SetKeyName(8, "save.ico")
        Me.ImageList16.Images.SetKeyName(9, "shears_delete.ico")
        Me.ImageList16.Images.SetKeyName(10, "image.ico")
        Me.ImageList16.Images.SetKeyName(11, "pen.ico")
        Me.ImageList16.Images.SetKeyName(12, "photo.ico")
        Me.ImageList16.Images.SetKeyName(13, "image_from_clipboard.ico")
        Me.ImageList16.Images.SetKeyName(14, "image_to_clipboard.ico")
        Me.ImageList16.Images.SetKeyName(15, "zoom_in.ico")
        Me.ImageList16.Images.SetKeyName(16, "zoom_out.ico")
        Me.ImageList16.Images.SetKeyName(17, "bring_to_front_blue.ico")
        Me.ImageList16.Images.SetKeyName(18, "send_to_back_blue.ico")
        Me.ImageList16.Images.SetKeyName(19, "delete_all.ico")
        Me.ImageList16.Images.SetKeyName(20, "zoom_delete.ico")
        Me.ImageList16.Images.SetKeyName(21, "image_add.ico")
        Me.ImageList16.Images.SetKeyName(22, "printer.ico")
        Me.ImageList16.Images.SetKeyName(23, "photo_2.ico")
        Me.ImageList16.Images.SetKeyName(24, "photo_time.ico")
        Me.ImageList16.Images.SetKeyName(25, "rotate_left.ico")
        Me.ImageList16.Images.SetKeyName(26, "rotate_right.ico")
        Me.ImageList16.Images.SetKeyName(27, "flip_horiz.ico")
        Me.ImageList16.Images.SetKeyName(28, "flip_vert.ico")
        Me.ImageList16.Images.SetKeyName(29, "folder_yellow.ico")
        Me.ImageList16.Images.SetKeyName(30, "highlight_rect.ico")
        Me.ImageList16.Images.SetKeyName(31, "cursor_window.ico")
        Me.ImageList16.Images.SetKeyName(32, "highlight_rect_reverse.ico")
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.chkShowCursor)
        Me.pnlHeader.Controls.Add(Me.cmdOpen)
        Me.pnlHeader.Controls.Add(Me.cmdFlipVert)
        Me.pnlHeader.Controls.Add(Me.Panel8)
        Me.pnlHeader.Controls.Add(Me.cmdFlipHoriz)
        Me.pnlHeader.Controls.Add(Me.cmdRotateRight)
        Me.pnlHeader.Controls.Add(Me.cmdRotateLeft)
        Me.pnlHeader.Controls.Add(Me.Panel5)
        Me.pnlHeader.Controls.Add(Me.Panel4)
        Me.pnlHeader.Controls.Add(Me.Panel3)
        Me.pnlHeader.Controls.Add(Me.Panel2)
        Me.pnlHeader.Controls.Add(Me.cmdPrint)
        Me.pnlHeader.Controls.Add(Me.cmdImageFromDisk)
        Me.pnlHeader.Controls.Add(Me.cmdZoomReset)
        Me.pnlHeader.Controls.Add(Me.cmdDeleteSelected)
        Me.pnlHeader.Controls.Add(Me.cmdSendToBack)
        Me.pnlHeader.Controls.Add(Me.cmdBringToFront)
        Me.pnlHeader.Controls.Add(Me.cmdSave)
        Me.pnlHeader.Controls.Add(Me.cmdDeleteAll)
        Me.pnlHeader.Controls.Add(Me.cmdImageFromClipboard)
        Me.pnlHeader.Controls.Add(Me.cmdImageToClipboard)
        Me.pnlHeader.Controls.Add(Me.cmdZoomOut)
        Me.pnlHeader.Controls.Add(Me.cmdZoomIn)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(4, 4)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(668, 32)
        Me.pnlHeader.TabIndex = 14
        '
        'chkShowCursor
        '
        Me.chkShowCursor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowCursor.AutoSelect = False
        Me.chkShowCursor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkShowCursor.ButtonText = Nothing
        Me.chkShowCursor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkShowCursor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkShowCursor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkShowCursor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkShowCursor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkShowCursor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkShowCursor.ImageIndex = 31
        Me.chkShowCursor.ImageIndexMouseDown = -1
        Me.chkShowCursor.ImageIndexMouseOver = -1
        Me.chkShowCursor.ImageList = Me.ImageList16
        Me.chkShowCursor.Location = New System.Drawing.Point(638, 3)
        Me.chkShowCursor.Name = "chkShowCursor"
        Me.chkShowCursor.Selected = False
        Me.chkShowCursor.Size = New System.Drawing.Size(27, 26)
        Me.chkShowCursor.TabIndex = 65
        '
        'cmdOpen
        '
        Me.cmdOpen.AutoSelect = False
        Me.cmdOpen.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdOpen.ButtonText = Nothing
        Me.cmdOpen.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdOpen.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdOpen.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdOpen.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdOpen.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdOpen.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdOpen.ImageIndex = 29
        Me.cmdOpen.ImageIndexMouseDown = -1
        Me.cmdOpen.ImageIndexMouseOver = -1
        Me.cmdOpen.ImageList = Me.ImageList16
        Me.cmdOpen.Location = New System.Drawing.Point(3, 1)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Selected = False
        Me.cmdOpen.Size = New System.Drawing.Size(27, 26)
        Me.cmdOpen.TabIndex = 64
        '
        'cmdFlipVert
        '
        Me.cmdFlipVert.AutoSelect = False
        Me.cmdFlipVert.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdFlipVert.ButtonText = Nothing
        Me.cmdFlipVert.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipVert.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipVert.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdFlipVert.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipVert.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdFlipVert.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdFlipVert.ImageIndex = 28
        Me.cmdFlipVert.ImageIndexMouseDown = -1
        Me.cmdFlipVert.ImageIndexMouseOver = -1
        Me.cmdFlipVert.ImageList = Me.ImageList16
        Me.cmdFlipVert.Location = New System.Drawing.Point(491, 1)
        Me.cmdFlipVert.Name = "cmdFlipVert"
        Me.cmdFlipVert.Selected = False
        Me.cmdFlipVert.Size = New System.Drawing.Size(27, 26)
        Me.cmdFlipVert.TabIndex = 63
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gray
        Me.Panel8.Location = New System.Drawing.Point(402, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 23)
        Me.Panel8.TabIndex = 62
        '
        'cmdFlipHoriz
        '
        Me.cmdFlipHoriz.AutoSelect = False
        Me.cmdFlipHoriz.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdFlipHoriz.ButtonText = Nothing
        Me.cmdFlipHoriz.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipHoriz.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipHoriz.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdFlipHoriz.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdFlipHoriz.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdFlipHoriz.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdFlipHoriz.ImageIndex = 27
        Me.cmdFlipHoriz.ImageIndexMouseDown = -1
        Me.cmdFlipHoriz.ImageIndexMouseOver = -1
        Me.cmdFlipHoriz.ImageList = Me.ImageList16
        Me.cmdFlipHoriz.Location = New System.Drawing.Point(463, 1)
        Me.cmdFlipHoriz.Name = "cmdFlipHoriz"
        Me.cmdFlipHoriz.Selected = False
        Me.cmdFlipHoriz.Size = New System.Drawing.Size(27, 26)
        Me.cmdFlipHoriz.TabIndex = 61
        '
        'cmdRotateRight
        '
        Me.cmdRotateRight.AutoSelect = False
        Me.cmdRotateRight.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdRotateRight.ButtonText = Nothing
        Me.cmdRotateRight.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateRight.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateRight.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdRotateRight.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateRight.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdRotateRight.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdRotateRight.ImageIndex = 26
        Me.cmdRotateRight.ImageIndexMouseDown = -1
        Me.cmdRotateRight.ImageIndexMouseOver = -1
        Me.cmdRotateRight.ImageList = Me.ImageList16
        Me.cmdRotateRight.Location = New System.Drawing.Point(435, 1)
        Me.cmdRotateRight.Name = "cmdRotateRight"
        Me.cmdRotateRight.Selected = False
        Me.cmdRotateRight.Size = New System.Drawing.Size(27, 26)
        Me.cmdRotateRight.TabIndex = 60
        '
        'cmdRotateLeft
        '
        Me.cmdRotateLeft.AutoSelect = False
        Me.cmdRotateLeft.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdRotateLeft.ButtonText = Nothing
        Me.cmdRotateLeft.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateLeft.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateLeft.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdRotateLeft.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRotateLeft.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdRotateLeft.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdRotateLeft.ImageIndex = 25
        Me.cmdRotateLeft.ImageIndexMouseDown = -1
        Me.cmdRotateLeft.ImageIndexMouseOver = -1
        Me.cmdRotateLeft.ImageList = Me.ImageList16
        Me.cmdRotateLeft.Location = New System.Drawing.Point(407, 1)
        Me.cmdRotateLeft.Name = "cmdRotateLeft"
        Me.cmdRotateLeft.Selected = False
        Me.cmdRotateLeft.Size = New System.Drawing.Size(27, 26)
        Me.cmdRotateLeft.TabIndex = 59
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gray
        Me.Panel5.Location = New System.Drawing.Point(310, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 23)
        Me.Panel5.TabIndex = 58
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Location = New System.Drawing.Point(246, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 23)
        Me.Panel4.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(154, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 23)
        Me.Panel3.TabIndex = 56
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(90, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 23)
        Me.Panel2.TabIndex = 55
        '
        'cmdPrint
        '
        Me.cmdPrint.AutoSelect = False
        Me.cmdPrint.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdPrint.ButtonText = Nothing
        Me.cmdPrint.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdPrint.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrint.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdPrint.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdPrint.ImageIndex = 22
        Me.cmdPrint.ImageIndexMouseDown = -1
        Me.cmdPrint.ImageIndexMouseOver = -1
        Me.cmdPrint.ImageList = Me.ImageList16
        Me.cmdPrint.Location = New System.Drawing.Point(59, 1)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Selected = False
        Me.cmdPrint.Size = New System.Drawing.Size(27, 26)
        Me.cmdPrint.TabIndex = 54
        '
        'cmdImageFromDisk
        '
        Me.cmdImageFromDisk.AutoSelect = False
        Me.cmdImageFromDisk.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdImageFromDisk.ButtonText = Nothing
        Me.cmdImageFromDisk.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromDisk.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromDisk.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdImageFromDisk.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromDisk.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdImageFromDisk.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdImageFromDisk.ImageIndex = 21
        Me.cmdImageFromDisk.ImageIndexMouseDown = -1
        Me.cmdImageFromDisk.ImageIndexMouseOver = -1
        Me.cmdImageFromDisk.ImageList = Me.ImageList16
        Me.cmdImageFromDisk.Location = New System.Drawing.Point(159, 1)
        Me.cmdImageFromDisk.Name = "cmdImageFromDisk"
        Me.cmdImageFromDisk.Selected = False
        Me.cmdImageFromDisk.Size = New System.Drawing.Size(27, 26)
        Me.cmdImageFromDisk.TabIndex = 53
        '
        'cmdZoomReset
        '
        Me.cmdZoomReset.AutoSelect = False
        Me.cmdZoomReset.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdZoomReset.ButtonText = Nothing
        Me.cmdZoomReset.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomReset.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomReset.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdZoomReset.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomReset.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdZoomReset.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdZoomReset.ImageIndex = 20
        Me.cmdZoomReset.ImageIndexMouseDown = -1
        Me.cmdZoomReset.ImageIndexMouseOver = -1
        Me.cmdZoomReset.ImageList = Me.ImageList16
        Me.cmdZoomReset.Location = New System.Drawing.Point(371, 1)
        Me.cmdZoomReset.Name = "cmdZoomReset"
        Me.cmdZoomReset.Selected = False
        Me.cmdZoomReset.Size = New System.Drawing.Size(27, 26)
        Me.cmdZoomReset.TabIndex = 52
        '
        'cmdDeleteSelected
        '
        Me.cmdDeleteSelected.AutoSelect = False
        Me.cmdDeleteSelected.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdDeleteSelected.ButtonText = Nothing
        Me.cmdDeleteSelected.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteSelected.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteSelected.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdDeleteSelected.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteSelected.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdDeleteSelected.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdDeleteSelected.ImageIndex = 7
        Me.cmdDeleteSelected.ImageIndexMouseDown = -1
        Me.cmdDeleteSelected.ImageIndexMouseOver = -1
        Me.cmdDeleteSelected.ImageList = Me.ImageList16
        Me.cmdDeleteSelected.Location = New System.Drawing.Point(95, 1)
        Me.cmdDeleteSelected.Name = "cmdDeleteSelected"
        Me.cmdDeleteSelected.Selected = False
        Me.cmdDeleteSelected.Size = New System.Drawing.Size(27, 26)
        Me.cmdDeleteSelected.TabIndex = 51
        '
        'cmdSendToBack
        '
        Me.cmdSendToBack.AutoSelect = False
        Me.cmdSendToBack.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdSendToBack.ButtonText = Nothing
        Me.cmdSendToBack.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSendToBack.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSendToBack.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSendToBack.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSendToBack.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSendToBack.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSendToBack.ImageIndex = 18
        Me.cmdSendToBack.ImageIndexMouseDown = -1
        Me.cmdSendToBack.ImageIndexMouseOver = -1
        Me.cmdSendToBack.ImageList = Me.ImageList16
        Me.cmdSendToBack.Location = New System.Drawing.Point(279, 1)
        Me.cmdSendToBack.Name = "cmdSendToBack"
        Me.cmdSendToBack.Selected = False
        Me.cmdSendToBack.Size = New System.Drawing.Size(27, 26)
        Me.cmdSendToBack.TabIndex = 50
        '
        'cmdBringToFront
        '
        Me.cmdBringToFront.AutoSelect = False
        Me.cmdBringToFront.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdBringToFront.ButtonText = Nothing
        Me.cmdBringToFront.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdBringToFront.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdBringToFront.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdBringToFront.ImageIndex = 17
        Me.cmdBringToFront.ImageIndexMouseDown = -1
        Me.cmdBringToFront.ImageIndexMouseOver = -1
        Me.cmdBringToFront.ImageList = Me.ImageList16
        Me.cmdBringToFront.Location = New System.Drawing.Point(251, 1)
        Me.cmdBringToFront.Name = "cmdBringToFront"
        Me.cmdBringToFront.Selected = False
        Me.cmdBringToFront.Size = New System.Drawing.Size(27, 26)
        Me.cmdBringToFront.TabIndex = 49
        '
        'cmdSave
        '
        Me.cmdSave.AutoSelect = False
        Me.cmdSave.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdSave.ButtonText = Nothing
        Me.cmdSave.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSave.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSave.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSave.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSave.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSave.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSave.ImageIndex = 8
        Me.cmdSave.ImageIndexMouseDown = -1
        Me.cmdSave.ImageIndexMouseOver = -1
        Me.cmdSave.ImageList = Me.ImageList16
        Me.cmdSave.Location = New System.Drawing.Point(31, 1)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Selected = False
        Me.cmdSave.Size = New System.Drawing.Size(27, 26)
        Me.cmdSave.TabIndex = 48
        '
        'cmdDeleteAll
        '
        Me.cmdDeleteAll.AutoSelect = False
        Me.cmdDeleteAll.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdDeleteAll.ButtonText = Nothing
        Me.cmdDeleteAll.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteAll.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteAll.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdDeleteAll.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDeleteAll.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdDeleteAll.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdDeleteAll.ImageIndex = 19
        Me.cmdDeleteAll.ImageIndexMouseDown = -1
        Me.cmdDeleteAll.ImageIndexMouseOver = -1
        Me.cmdDeleteAll.ImageList = Me.ImageList16
        Me.cmdDeleteAll.Location = New System.Drawing.Point(123, 1)
        Me.cmdDeleteAll.Name = "cmdDeleteAll"
        Me.cmdDeleteAll.Selected = False
        Me.cmdDeleteAll.Size = New System.Drawing.Size(27, 26)
        Me.cmdDeleteAll.TabIndex = 47
        '
        'cmdImageFromClipboard
        '
        Me.cmdImageFromClipboard.AutoSelect = False
        Me.cmdImageFromClipboard.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdImageFromClipboard.ButtonText = Nothing
        Me.cmdImageFromClipboard.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromClipboard.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromClipboard.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdImageFromClipboard.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageFromClipboard.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdImageFromClipboard.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdImageFromClipboard.ImageIndex = 13
        Me.cmdImageFromClipboard.ImageIndexMouseDown = -1
        Me.cmdImageFromClipboard.ImageIndexMouseOver = -1
        Me.cmdImageFromClipboard.ImageList = Me.ImageList16
        Me.cmdImageFromClipboard.Location = New System.Drawing.Point(215, 1)
        Me.cmdImageFromClipboard.Name = "cmdImageFromClipboard"
        Me.cmdImageFromClipboard.Selected = False
        Me.cmdImageFromClipboard.Size = New System.Drawing.Size(27, 26)
        Me.cmdImageFromClipboard.TabIndex = 46
        '
        'cmdImageToClipboard
        '
        Me.cmdImageToClipboard.AutoSelect = False
        Me.cmdImageToClipboard.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdImageToClipboard.ButtonText = Nothing
        Me.cmdImageToClipboard.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageToClipboard.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageToClipboard.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdImageToClipboard.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageToClipboard.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdImageToClipboard.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdImageToClipboard.ImageIndex = 14
        Me.cmdImageToClipboard.ImageIndexMouseDown = -1
        Me.cmdImageToClipboard.ImageIndexMouseOver = -1
        Me.cmdImageToClipboard.ImageList = Me.ImageList16
        Me.cmdImageToClipboard.Location = New System.Drawing.Point(187, 1)
        Me.cmdImageToClipboard.Name = "cmdImageToClipboard"
        Me.cmdImageToClipboard.Selected = False
        Me.cmdImageToClipboard.Size = New System.Drawing.Size(27, 26)
        Me.cmdImageToClipboard.TabIndex = 45
        '
        'cmdZoomOut
        '
        Me.cmdZoomOut.AutoSelect = False
        Me.cmdZoomOut.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdZoomOut.ButtonText = Nothing
        Me.cmdZoomOut.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomOut.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomOut.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdZoomOut.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomOut.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdZoomOut.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdZoomOut.ImageIndex = 16
        Me.cmdZoomOut.ImageIndexMouseDown = -1
        Me.cmdZoomOut.ImageIndexMouseOver = -1
        Me.cmdZoomOut.ImageList = Me.ImageList16
        Me.cmdZoomOut.Location = New System.Drawing.Point(343, 1)
        Me.cmdZoomOut.Name = "cmdZoomOut"
        Me.cmdZoomOut.Selected = False
        Me.cmdZoomOut.Size = New System.Drawing.Size(27, 26)
        Me.cmdZoomOut.TabIndex = 44
        '
        'cmdZoomIn
        '
        Me.cmdZoomIn.AutoSelect = False
        Me.cmdZoomIn.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdZoomIn.ButtonText = Nothing
        Me.cmdZoomIn.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomIn.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomIn.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdZoomIn.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdZoomIn.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdZoomIn.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdZoomIn.ImageIndex = 15
        Me.cmdZoomIn.ImageIndexMouseDown = -1
        Me.cmdZoomIn.ImageIndexMouseOver = -1
        Me.cmdZoomIn.ImageList = Me.ImageList16
        Me.cmdZoomIn.Location = New System.Drawing.Point(315, 1)
        Me.cmdZoomIn.Name = "cmdZoomIn"
        Me.cmdZoomIn.Selected = False
        Me.cmdZoomIn.Size = New System.Drawing.Size(27, 26)
        Me.cmdZoomIn.TabIndex = 43
        '
        'optEditPen
        '
        Me.optEditPen.AutoSelect = False
        Me.optEditPen.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditPen.ButtonText = Nothing
        Me.optEditPen.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditPen.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditPen.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditPen.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditPen.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditPen.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditPen.ImageIndex = 11
        Me.optEditPen.ImageIndexMouseDown = -1
        Me.optEditPen.ImageIndexMouseOver = -1
        Me.optEditPen.ImageList = Me.ImageList16
        Me.optEditPen.Location = New System.Drawing.Point(3, 90)
        Me.optEditPen.Name = "optEditPen"
        Me.optEditPen.Selected = False
        Me.optEditPen.Size = New System.Drawing.Size(27, 26)
        Me.optEditPen.TabIndex = 40
        '
        'optEditImage
        '
        Me.optEditImage.AutoSelect = False
        Me.optEditImage.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditImage.ButtonText = Nothing
        Me.optEditImage.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditImage.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditImage.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditImage.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditImage.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditImage.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditImage.ImageIndex = 10
        Me.optEditImage.ImageIndexMouseDown = -1
        Me.optEditImage.ImageIndexMouseOver = -1
        Me.optEditImage.ImageList = Me.ImageList16
        Me.optEditImage.Location = New System.Drawing.Point(31, 90)
        Me.optEditImage.Name = "optEditImage"
        Me.optEditImage.Selected = False
        Me.optEditImage.Size = New System.Drawing.Size(27, 26)
        Me.optEditImage.TabIndex = 39
        '
        'optEditText
        '
        Me.optEditText.AutoSelect = False
        Me.optEditText.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditText.ButtonText = Nothing
        Me.optEditText.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditText.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditText.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditText.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditText.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditText.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditText.ImageIndex = 5
        Me.optEditText.ImageIndexMouseDown = -1
        Me.optEditText.ImageIndexMouseOver = -1
        Me.optEditText.ImageList = Me.ImageList16
        Me.optEditText.Location = New System.Drawing.Point(31, 63)
        Me.optEditText.Name = "optEditText"
        Me.optEditText.Selected = False
        Me.optEditText.Size = New System.Drawing.Size(27, 26)
        Me.optEditText.TabIndex = 38
        '
        'optEditCursor
        '
        Me.optEditCursor.AutoSelect = False
        Me.optEditCursor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditCursor.ButtonText = Nothing
        Me.optEditCursor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCursor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCursor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditCursor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCursor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditCursor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditCursor.ImageIndex = 0
        Me.optEditCursor.ImageIndexMouseDown = -1
        Me.optEditCursor.ImageIndexMouseOver = -1
        Me.optEditCursor.ImageList = Me.ImageList16
        Me.optEditCursor.Location = New System.Drawing.Point(3, 9)
        Me.optEditCursor.Name = "optEditCursor"
        Me.optEditCursor.Selected = True
        Me.optEditCursor.Size = New System.Drawing.Size(27, 26)
        Me.optEditCursor.TabIndex = 37
        '
        'optEditRect
        '
        Me.optEditRect.AutoSelect = False
        Me.optEditRect.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditRect.ButtonText = Nothing
        Me.optEditRect.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditRect.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditRect.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditRect.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditRect.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditRect.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditRect.ImageIndex = 1
        Me.optEditRect.ImageIndexMouseDown = -1
        Me.optEditRect.ImageIndexMouseOver = -1
        Me.optEditRect.ImageList = Me.ImageList16
        Me.optEditRect.Location = New System.Drawing.Point(31, 9)
        Me.optEditRect.Name = "optEditRect"
        Me.optEditRect.Selected = False
        Me.optEditRect.Size = New System.Drawing.Size(27, 26)
        Me.optEditRect.TabIndex = 36
        '
        'optEditArrow
        '
        Me.optEditArrow.AutoSelect = False
        Me.optEditArrow.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditArrow.ButtonText = Nothing
        Me.optEditArrow.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditArrow.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditArrow.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditArrow.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditArrow.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditArrow.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditArrow.ImageIndex = 4
        Me.optEditArrow.ImageIndexMouseDown = -1
        Me.optEditArrow.ImageIndexMouseOver = -1
        Me.optEditArrow.ImageList = Me.ImageList16
        Me.optEditArrow.Location = New System.Drawing.Point(3, 63)
        Me.optEditArrow.Name = "optEditArrow"
        Me.optEditArrow.Selected = False
        Me.optEditArrow.Size = New System.Drawing.Size(27, 26)
        Me.optEditArrow.TabIndex = 35
        '
        'optEditLine
        '
        Me.optEditLine.AutoSelect = False
        Me.optEditLine.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditLine.ButtonText = Nothing
        Me.optEditLine.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditLine.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditLine.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditLine.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditLine.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditLine.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditLine.ImageIndex = 3
        Me.optEditLine.ImageIndexMouseDown = -1
        Me.optEditLine.ImageIndexMouseOver = -1
        Me.optEditLine.ImageList = Me.ImageList16
        Me.optEditLine.Location = New System.Drawing.Point(31, 36)
        Me.optEditLine.Name = "optEditLine"
        Me.optEditLine.Selected = False
        Me.optEditLine.Size = New System.Drawing.Size(27, 26)
        Me.optEditLine.TabIndex = 34
        '
        'optEditElipse
        '
        Me.optEditElipse.AutoSelect = False
        Me.optEditElipse.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditElipse.ButtonText = Nothing
        Me.optEditElipse.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditElipse.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditElipse.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditElipse.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditElipse.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditElipse.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditElipse.ImageIndex = 2
        Me.optEditElipse.ImageIndexMouseDown = -1
        Me.optEditElipse.ImageIndexMouseOver = -1
        Me.optEditElipse.ImageList = Me.ImageList16
        Me.optEditElipse.Location = New System.Drawing.Point(3, 36)
        Me.optEditElipse.Name = "optEditElipse"
        Me.optEditElipse.Selected = False
        Me.optEditElipse.Size = New System.Drawing.Size(27, 26)
        Me.optEditElipse.TabIndex = 33
        '
        'optEditCrop
        '
        Me.optEditCrop.AutoSelect = False
        Me.optEditCrop.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditCrop.ButtonText = Nothing
        Me.optEditCrop.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCrop.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCrop.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditCrop.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditCrop.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditCrop.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditCrop.ImageIndex = 6
        Me.optEditCrop.ImageIndexMouseDown = -1
        Me.optEditCrop.ImageIndexMouseOver = -1
        Me.optEditCrop.ImageList = Me.ImageList16
        Me.optEditCrop.Location = New System.Drawing.Point(3, 180)
        Me.optEditCrop.Name = "optEditCrop"
        Me.optEditCrop.Selected = False
        Me.optEditCrop.Size = New System.Drawing.Size(27, 26)
        Me.optEditCrop.TabIndex = 41
        '
        'cmdRemoveCrop
        '
        Me.cmdRemoveCrop.AutoSelect = False
        Me.cmdRemoveCrop.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdRemoveCrop.ButtonText = Nothing
        Me.cmdRemoveCrop.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRemoveCrop.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRemoveCrop.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdRemoveCrop.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdRemoveCrop.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdRemoveCrop.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdRemoveCrop.ImageIndex = 9
        Me.cmdRemoveCrop.ImageIndexMouseDown = -1
        Me.cmdRemoveCrop.ImageIndexMouseOver = -1
        Me.cmdRemoveCrop.ImageList = Me.ImageList16
        Me.cmdRemoveCrop.Location = New System.Drawing.Point(3, 180)
        Me.cmdRemoveCrop.Name = "cmdRemoveCrop"
        Me.cmdRemoveCrop.Selected = True
        Me.cmdRemoveCrop.Size = New System.Drawing.Size(27, 26)
        Me.cmdRemoveCrop.TabIndex = 42
        Me.cmdRemoveCrop.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "jpg"
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.cmdDelayedCapture)
        Me.pnlRight.Controls.Add(Me.cmdCaptureArea)
        Me.pnlRight.Controls.Add(Me.cmdCapture)
        Me.pnlRight.Controls.Add(Me.Panel9)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(672, 4)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(190, 742)
        Me.pnlRight.TabIndex = 17
        '
        'cmdDelayedCapture
        '
        Me.cmdDelayedCapture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelayedCapture.AutoSelect = False
        Me.cmdDelayedCapture.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdDelayedCapture.ButtonText = Nothing
        Me.cmdDelayedCapture.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDelayedCapture.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDelayedCapture.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdDelayedCapture.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDelayedCapture.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdDelayedCapture.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdDelayedCapture.ImageIndex = 24
        Me.cmdDelayedCapture.ImageIndexMouseDown = -1
        Me.cmdDelayedCapture.ImageIndexMouseOver = -1
        Me.cmdDelayedCapture.ImageList = Me.ImageList16
        Me.cmdDelayedCapture.Location = New System.Drawing.Point(159, 3)
        Me.cmdDelayedCapture.Name = "cmdDelayedCapture"
        Me.cmdDelayedCapture.Selected = False
        Me.cmdDelayedCapture.Size = New System.Drawing.Size(27, 26)
        Me.cmdDelayedCapture.TabIndex = 55
        '
        'cmdCaptureArea
        '
        Me.cmdCaptureArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCaptureArea.AutoSelect = False
        Me.cmdCaptureArea.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdCaptureArea.ButtonText = Nothing
        Me.cmdCaptureArea.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCaptureArea.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCaptureArea.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdCaptureArea.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCaptureArea.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdCaptureArea.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdCaptureArea.ImageIndex = 23
        Me.cmdCaptureArea.ImageIndexMouseDown = -1
        Me.cmdCaptureArea.ImageIndexMouseOver = -1
        Me.cmdCaptureArea.ImageList = Me.ImageList16
        Me.cmdCaptureArea.Location = New System.Drawing.Point(131, 3)
        Me.cmdCaptureArea.Name = "cmdCaptureArea"
        Me.cmdCaptureArea.Selected = False
        Me.cmdCaptureArea.Size = New System.Drawing.Size(27, 26)
        Me.cmdCaptureArea.TabIndex = 54
        '
        'cmdCapture
        '
        Me.cmdCapture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCapture.AutoSelect = False
        Me.cmdCapture.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdCapture.ButtonText = Nothing
        Me.cmdCapture.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCapture.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCapture.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdCapture.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCapture.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdCapture.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdCapture.ImageIndex = 12
        Me.cmdCapture.ImageIndexMouseDown = -1
        Me.cmdCapture.ImageIndexMouseOver = -1
        Me.cmdCapture.ImageList = Me.ImageList16
        Me.cmdCapture.Location = New System.Drawing.Point(103, 3)
        Me.cmdCapture.Name = "cmdCapture"
        Me.cmdCapture.Selected = False
        Me.cmdCapture.Size = New System.Drawing.Size(27, 26)
        Me.cmdCapture.TabIndex = 53
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.pnlServerControl)
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.pnlScreenshotButtons)
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Location = New System.Drawing.Point(6, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(180, 710)
        Me.Panel9.TabIndex = 26
        '
        'pnlServerControl
        '
        Me.pnlServerControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlServerControl.Controls.Add(Me.uctlServerControlSelection)
        Me.pnlServerControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlServerControl.Location = New System.Drawing.Point(0, 413)
        Me.pnlServerControl.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlServerControl.Name = "pnlServerControl"
        Me.pnlServerControl.Size = New System.Drawing.Size(180, 305)
        Me.pnlServerControl.TabIndex = 25
        '
        'uctlServerControlSelection
        '
        Me.uctlServerControlSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uctlServerControlSelection.Location = New System.Drawing.Point(6, 6)
        Me.uctlServerControlSelection.Margin = New System.Windows.Forms.Padding(0)
        Me.uctlServerControlSelection.Name = "uctlServerControlSelection"
        Me.uctlServerControlSelection.Size = New System.Drawing.Size(166, 208)
        Me.uctlServerControlSelection.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Image = My.Resources.Resources.explorerbar_head
        Me.Label2.Location = New System.Drawing.Point(0, 393)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 24
        Me.Label2.Tag = "171"
        Me.Label2.Text = "Send to"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 370)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(180, 23)
        Me.Panel10.TabIndex = 24
        '
        'pnlScreenshotButtons
        '
        Me.pnlScreenshotButtons.AutoScroll = True
        Me.pnlScreenshotButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScreenshotButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlScreenshotButtons.Location = New System.Drawing.Point(0, 20)
        Me.pnlScreenshotButtons.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlScreenshotButtons.Name = "pnlScreenshotButtons"
        Me.pnlScreenshotButtons.Size = New System.Drawing.Size(180, 350)
        Me.pnlScreenshotButtons.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = My.Resources.Resources.explorerbar_head
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 23
        Me.Label1.Tag = "152"
        Me.Label1.Text = "Screenshots"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uctlCanvas
        '
        Me.uctlCanvas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.uctlCanvas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uctlCanvas.Cursor = System.Windows.Forms.Cursors.Default
        Me.uctlCanvas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uctlCanvas.EditMode = RallaLin.enumEditMode.None
        Me.uctlCanvas.Location = New System.Drawing.Point(0, 0)
        Me.uctlCanvas.Name = "uctlCanvas"
        Me.uctlCanvas.Size = New System.Drawing.Size(602, 702)
        Me.uctlCanvas.TabIndex = 2
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "xxx.ico")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.optEditHighlightReverse)
        Me.Panel1.Controls.Add(Me.optEditHighlight)
        Me.Panel1.Controls.Add(Me.optEditCursor)
        Me.Panel1.Controls.Add(Me.optEditRect)
        Me.Panel1.Controls.Add(Me.optEditElipse)
        Me.Panel1.Controls.Add(Me.optEditLine)
        Me.Panel1.Controls.Add(Me.optEditText)
        Me.Panel1.Controls.Add(Me.optEditArrow)
        Me.Panel1.Controls.Add(Me.optEditImage)
        Me.Panel1.Controls.Add(Me.optEditPen)
        Me.Panel1.Controls.Add(Me.optEditCrop)
        Me.Panel1.Controls.Add(Me.cmdRemoveCrop)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(4, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(62, 710)
        Me.Panel1.TabIndex = 18
        '
        'optEditHighlight
        '
        Me.optEditHighlight.AutoSelect = False
        Me.optEditHighlight.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditHighlight.ButtonText = Nothing
        Me.optEditHighlight.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlight.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlight.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditHighlight.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlight.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditHighlight.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditHighlight.ImageIndex = 30
        Me.optEditHighlight.ImageIndexMouseDown = -1
        Me.optEditHighlight.ImageIndexMouseOver = -1
        Me.optEditHighlight.ImageList = Me.ImageList16
        Me.optEditHighlight.Location = New System.Drawing.Point(3, 117)
        Me.optEditHighlight.Name = "optEditHighlight"
        Me.optEditHighlight.Selected = False
        Me.optEditHighlight.Size = New System.Drawing.Size(27, 26)
        Me.optEditHighlight.TabIndex = 43
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblMousePosition, Me.lblImageSize, Me.lblImageZoomFactor, Me.lblMousePixelColor})
        Me.StatusStrip1.Location = New System.Drawing.Point(4, 746)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(858, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 19
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblMousePosition
        '
        Me.lblMousePosition.AutoSize = False
        Me.lblMousePosition.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblMousePosition.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.lblMousePosition.Image = My.Resources.Resources.cursor_small
        Me.lblMousePosition.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMousePosition.Name = "lblMousePosition"
        Me.lblMousePosition.Size = New System.Drawing.Size(100, 17)
        '
        'lblImageSize
        '
        Me.lblImageSize.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblImageSize.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.lblImageSize.Image = My.Resources.Resources.size
        Me.lblImageSize.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblImageSize.Name = "lblImageSize"
        Me.lblImageSize.Size = New System.Drawing.Size(14, 17)
        '
        'lblImageZoomFactor
        '
        Me.lblImageZoomFactor.AutoSize = False
        Me.lblImageZoomFactor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblImageZoomFactor.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.lblImageZoomFactor.Image = My.Resources.Resources.zoom_small
        Me.lblImageZoomFactor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblImageZoomFactor.Name = "lblImageZoomFactor"
        Me.lblImageZoomFactor.Size = New System.Drawing.Size(60, 17)
        '
        'lblMousePixelColor
        '
        Me.lblMousePixelColor.AutoSize = False
        Me.lblMousePixelColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.lblMousePixelColor.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.lblMousePixelColor.Image = My.Resources.Resources.colors
        Me.lblMousePixelColor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMousePixelColor.Name = "lblMousePixelColor"
        Me.lblMousePixelColor.Size = New System.Drawing.Size(150, 17)
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.uctlCanvas)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(66, 36)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(606, 706)
        Me.Panel7.TabIndex = 21
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(66, 742)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(606, 4)
        Me.Panel6.TabIndex = 22
        '
        'optEditHighlightReverse
        '
        Me.optEditHighlightReverse.AutoSelect = False
        Me.optEditHighlightReverse.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optEditHighlightReverse.ButtonText = Nothing
        Me.optEditHighlightReverse.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlightReverse.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlightReverse.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optEditHighlightReverse.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optEditHighlightReverse.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optEditHighlightReverse.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optEditHighlightReverse.ImageIndex = 32
        Me.optEditHighlightReverse.ImageIndexMouseDown = -1
        Me.optEditHighlightReverse.ImageIndexMouseOver = -1
        Me.optEditHighlightReverse.ImageList = Me.ImageList16
        Me.optEditHighlightReverse.Location = New System.Drawing.Point(31, 117)
        Me.optEditHighlightReverse.Name = "optEditHighlightReverse"
        Me.optEditHighlightReverse.Selected = False
        Me.optEditHighlightReverse.Size = New System.Drawing.Size(27, 26)
        Me.optEditHighlightReverse.TabIndex = 44
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 772)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.StatusStrip1)
        Me.MinimumSize = New System.Drawing.Size(650, 520)
        Me.Name = "frmMain"
        Me.Padding = New System.Windows.Forms.Padding(4)
        Me.Text = "RallaLin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.pnlServerControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents uctlServerControlSelection As RallaLin.uctlServerControlSelection
    Friend WithEvents optEditPen As RallaLin.uctlButton
    Friend WithEvents optEditImage As RallaLin.uctlButton
    Friend WithEvents optEditText As RallaLin.uctlButton
    Friend WithEvents optEditCursor As RallaLin.uctlButton
    Friend WithEvents optEditRect As RallaLin.uctlButton
    Friend WithEvents optEditArrow As RallaLin.uctlButton
    Friend WithEvents optEditLine As RallaLin.uctlButton
    Friend WithEvents optEditElipse As RallaLin.uctlButton
    Friend WithEvents cmdRemoveCrop As RallaLin.uctlButton
    Friend WithEvents optEditCrop As RallaLin.uctlButton
    Friend WithEvents cmdZoomOut As RallaLin.uctlButton
    Friend WithEvents cmdZoomIn As RallaLin.uctlButton
    Friend WithEvents cmdSave As RallaLin.uctlButton
    Friend WithEvents cmdDeleteAll As RallaLin.uctlButton
    Friend WithEvents cmdImageFromClipboard As RallaLin.uctlButton
    Friend WithEvents cmdImageToClipboard As RallaLin.uctlButton
    Friend WithEvents cmdSendToBack As RallaLin.uctlButton
    Friend WithEvents cmdBringToFront As RallaLin.uctlButton
    Friend WithEvents cmdDeleteSelected As RallaLin.uctlButton
    Friend WithEvents cmdZoomReset As RallaLin.uctlButton
    Friend WithEvents uctlCanvas As RallaLin.uctlCanvas
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmdImageFromDisk As RallaLin.uctlButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pnlScreenshotButtons As System.Windows.Forms.Panel
    Friend WithEvents cmdPrint As RallaLin.uctlButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblMousePosition As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlServerControl As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmdDelayedCapture As RallaLin.uctlButton
    Friend WithEvents cmdCaptureArea As RallaLin.uctlButton
    Friend WithEvents cmdCapture As RallaLin.uctlButton
    Friend WithEvents cmdFlipVert As RallaLin.uctlButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents cmdFlipHoriz As RallaLin.uctlButton
    Friend WithEvents cmdRotateRight As RallaLin.uctlButton
    Friend WithEvents cmdRotateLeft As RallaLin.uctlButton
    Friend WithEvents lblImageZoomFactor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmdOpen As RallaLin.uctlButton
    Friend WithEvents lblMousePixelColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblImageSize As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents optEditHighlight As RallaLin.uctlButton
    Friend WithEvents chkShowCursor As RallaLin.uctlButton
    Friend WithEvents optEditHighlightReverse As RallaLin.uctlButton
End Class
