<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropertiesText
    Inherits RallaLin.frmPropertiesBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertiesText))
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtText = New System.Windows.Forms.TextBox
        Me.cmbFonts = New RallaLin.uctlFontComboBox
        Me.cmbSize = New RallaLin.uctlFontSizeComboBox
        Me.cmdSizeDown = New RallaLin.uctlButton
        Me.cmdSizeUp = New RallaLin.uctlButton
        Me.cmdSentToBack = New RallaLin.uctlButton
        Me.cmdBringToFront = New RallaLin.uctlButton
        Me.cmdColor = New RallaLin.uctlColorDropDownButton
        Me.chkUnderline = New RallaLin.uctlButton
        Me.chkItalic = New RallaLin.uctlButton
        Me.chkBold = New RallaLin.uctlButton
        Me.SuspendLayout()
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "bring_to_front_blue.ico")
        Me.ImageList16.Images.SetKeyName(1, "send_to_back_blue.ico")
        Me.ImageList16.Images.SetKeyName(2, "A_up.ico")
        Me.ImageList16.Images.SetKeyName(3, "A_down.ico")
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtText.Location = New System.Drawing.Point(4, 70)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtText.Size = New System.Drawing.Size(225, 104)
        Me.txtText.TabIndex = 0
        '
        'cmbFonts
        '
        Me.cmbFonts.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFonts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFonts.DropDownWidth = 200
        Me.cmbFonts.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbFonts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbFonts.FormattingEnabled = True
        Me.cmbFonts.Location = New System.Drawing.Point(5, 19)
        Me.cmbFonts.Name = "cmbFonts"
        Me.cmbFonts.Size = New System.Drawing.Size(113, 23)
        Me.cmbFonts.TabIndex = 1
        '
        'cmbSize
        '
        Me.cmbSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbSize.FormattingEnabled = True
        Me.cmbSize.Location = New System.Drawing.Point(124, 19)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Size = New System.Drawing.Size(54, 21)
        Me.cmbSize.TabIndex = 2
        '
        'cmdSizeDown
        '
        Me.cmdSizeDown.AutoSelect = False
        Me.cmdSizeDown.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdSizeDown.ButtonText = Nothing
        Me.cmdSizeDown.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeDown.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeDown.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSizeDown.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeDown.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSizeDown.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSizeDown.ImageIndex = 3
        Me.cmdSizeDown.ImageIndexMouseDown = -1
        Me.cmdSizeDown.ImageIndexMouseOver = -1
        Me.cmdSizeDown.ImageList = Me.ImageList16
        Me.cmdSizeDown.Location = New System.Drawing.Point(207, 19)
        Me.cmdSizeDown.Name = "cmdSizeDown"
        Me.cmdSizeDown.Selected = False
        Me.cmdSizeDown.Size = New System.Drawing.Size(22, 22)
        Me.cmdSizeDown.TabIndex = 4
        '
        'cmdSizeUp
        '
        Me.cmdSizeUp.AutoSelect = False
        Me.cmdSizeUp.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdSizeUp.ButtonText = Nothing
        Me.cmdSizeUp.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeUp.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeUp.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSizeUp.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSizeUp.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSizeUp.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSizeUp.ImageIndex = 2
        Me.cmdSizeUp.ImageIndexMouseDown = -1
        Me.cmdSizeUp.ImageIndexMouseOver = -1
        Me.cmdSizeUp.ImageList = Me.ImageList16
        Me.cmdSizeUp.Location = New System.Drawing.Point(184, 19)
        Me.cmdSizeUp.Name = "cmdSizeUp"
        Me.cmdSizeUp.Selected = False
        Me.cmdSizeUp.Size = New System.Drawing.Size(22, 22)
        Me.cmdSizeUp.TabIndex = 3
        '
        'cmdSentToBack
        '
        Me.cmdSentToBack.AutoSelect = False
        Me.cmdSentToBack.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdSentToBack.ButtonText = Nothing
        Me.cmdSentToBack.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSentToBack.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSentToBack.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSentToBack.ImageIndex = 1
        Me.cmdSentToBack.ImageIndexMouseDown = -1
        Me.cmdSentToBack.ImageIndexMouseOver = -1
        Me.cmdSentToBack.ImageList = Me.ImageList16
        Me.cmdSentToBack.Location = New System.Drawing.Point(207, 44)
        Me.cmdSentToBack.Name = "cmdSentToBack"
        Me.cmdSentToBack.Selected = False
        Me.cmdSentToBack.Size = New System.Drawing.Size(22, 22)
        Me.cmdSentToBack.TabIndex = 10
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
        Me.cmdBringToFront.ImageIndex = 0
        Me.cmdBringToFront.ImageIndexMouseDown = -1
        Me.cmdBringToFront.ImageIndexMouseOver = -1
        Me.cmdBringToFront.ImageList = Me.ImageList16
        Me.cmdBringToFront.Location = New System.Drawing.Point(184, 44)
        Me.cmdBringToFront.Name = "cmdBringToFront"
        Me.cmdBringToFront.Selected = False
        Me.cmdBringToFront.Size = New System.Drawing.Size(22, 22)
        Me.cmdBringToFront.TabIndex = 9
        '
        'cmdColor
        '
        Me.cmdColor.AutoSelect = False
        Me.cmdColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdColor.ButtonText = Nothing
        Me.cmdColor.Color = System.Drawing.Color.Empty
        Me.cmdColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdColor.ImageIndex = -1
        Me.cmdColor.ImageIndexMouseDown = -1
        Me.cmdColor.ImageIndexMouseOver = -1
        Me.cmdColor.ImageList = Nothing
        Me.cmdColor.Location = New System.Drawing.Point(73, 44)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.Selected = False
        Me.cmdColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdColor.TabIndex = 8
        '
        'chkUnderline
        '
        Me.chkUnderline.AutoSelect = True
        Me.chkUnderline.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkUnderline.ButtonText = "U"
        Me.chkUnderline.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkUnderline.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkUnderline.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkUnderline.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkUnderline.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkUnderline.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkUnderline.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkUnderline.ImageIndex = -1
        Me.chkUnderline.ImageIndexMouseDown = -1
        Me.chkUnderline.ImageIndexMouseOver = -1
        Me.chkUnderline.ImageList = Nothing
        Me.chkUnderline.Location = New System.Drawing.Point(50, 44)
        Me.chkUnderline.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkUnderline.Name = "chkUnderline"
        Me.chkUnderline.Selected = False
        Me.chkUnderline.Size = New System.Drawing.Size(22, 22)
        Me.chkUnderline.TabIndex = 7
        Me.chkUnderline.Tag = "72"
        '
        'chkItalic
        '
        Me.chkItalic.AutoSelect = True
        Me.chkItalic.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkItalic.ButtonText = "I"
        Me.chkItalic.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkItalic.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkItalic.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkItalic.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkItalic.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkItalic.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkItalic.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkItalic.ImageIndex = -1
        Me.chkItalic.ImageIndexMouseDown = -1
        Me.chkItalic.ImageIndexMouseOver = -1
        Me.chkItalic.ImageList = Nothing
        Me.chkItalic.Location = New System.Drawing.Point(27, 44)
        Me.chkItalic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Selected = False
        Me.chkItalic.Size = New System.Drawing.Size(22, 22)
        Me.chkItalic.TabIndex = 6
        Me.chkItalic.Tag = "71"
        '
        'chkBold
        '
        Me.chkBold.AutoSelect = True
        Me.chkBold.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkBold.ButtonText = "B"
        Me.chkBold.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkBold.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkBold.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkBold.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkBold.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkBold.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkBold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkBold.ImageIndex = -1
        Me.chkBold.ImageIndexMouseDown = -1
        Me.chkBold.ImageIndexMouseOver = -1
        Me.chkBold.ImageList = Nothing
        Me.chkBold.Location = New System.Drawing.Point(4, 44)
        Me.chkBold.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Selected = False
        Me.chkBold.Size = New System.Drawing.Size(22, 22)
        Me.chkBold.TabIndex = 5
        Me.chkBold.Tag = "70"
        '
        'frmPropertiesText
        '
        Me.ClientSize = New System.Drawing.Size(234, 178)
        Me.Controls.Add(Me.cmdSizeDown)
        Me.Controls.Add(Me.cmdSizeUp)
        Me.Controls.Add(Me.cmbSize)
        Me.Controls.Add(Me.cmbFonts)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.cmdSentToBack)
        Me.Controls.Add(Me.cmdBringToFront)
        Me.Controls.Add(Me.cmdColor)
        Me.Controls.Add(Me.chkUnderline)
        Me.Controls.Add(Me.chkItalic)
        Me.Controls.Add(Me.chkBold)
        Me.Name = "frmPropertiesText"
        Me.Tag = "128"
        Me.Text = "Text"
        Me.Controls.SetChildIndex(Me.chkBold, 0)
        Me.Controls.SetChildIndex(Me.chkItalic, 0)
        Me.Controls.SetChildIndex(Me.chkUnderline, 0)
        Me.Controls.SetChildIndex(Me.cmdColor, 0)
        Me.Controls.SetChildIndex(Me.cmdBringToFront, 0)
        Me.Controls.SetChildIndex(Me.cmdSentToBack, 0)
        Me.Controls.SetChildIndex(Me.txtText, 0)
        Me.Controls.SetChildIndex(Me.cmbFonts, 0)
        Me.Controls.SetChildIndex(Me.cmbSize, 0)
        Me.Controls.SetChildIndex(Me.cmdSizeUp, 0)
        Me.Controls.SetChildIndex(Me.cmdSizeDown, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents chkBold As uctlButton
    Friend WithEvents chkItalic As uctlButton
    Friend WithEvents chkUnderline As uctlButton
    Friend WithEvents cmdColor As uctlColorDropDownButton
    Friend WithEvents cmdBringToFront As uctlButton
    Friend WithEvents cmdSentToBack As uctlButton
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents cmbFonts As uctlFontComboBox
    Friend WithEvents cmbSize As uctlFontSizeComboBox
    Friend WithEvents cmdSizeDown As uctlButton
    Friend WithEvents cmdSizeUp As uctlButton
End Class
