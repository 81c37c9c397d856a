<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintDialog
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintDialog))
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdPrinterSettings = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.pnlPreview = New System.Windows.Forms.Panel()
        Me.pnlPage = New System.Windows.Forms.Panel()
        Me.pnlPageShadow = New System.Windows.Forms.Panel()
        Me.ImageList24 = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbPrinter = New System.Windows.Forms.ComboBox()
        Me.cmdSaveDefault = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.pnlSettings = New System.Windows.Forms.Panel()
        Me.lblNoPrinterSelected = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.optCenter = New RallaLin.uctlButton()
        Me.optTopLeft = New RallaLin.uctlButton()
        Me.optCommentBottom = New RallaLin.uctlButton()
        Me.optCommentTop = New RallaLin.uctlButton()
        Me.optLandscape = New RallaLin.uctlButton()
        Me.optNotLandscape = New RallaLin.uctlButton()
        Me.chkFitToPage = New RallaLin.uctlButton()
        Me.pnlPreview.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(302, 443)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(94, 26)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Tag = "41"
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdPrinterSettings
        '
        Me.cmdPrinterSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrinterSettings.Location = New System.Drawing.Point(300, 0)
        Me.cmdPrinterSettings.Name = "cmdPrinterSettings"
        Me.cmdPrinterSettings.Size = New System.Drawing.Size(82, 26)
        Me.cmdPrinterSettings.TabIndex = 9
        Me.cmdPrinterSettings.Tag = "85"
        Me.cmdPrinterSettings.Text = "Settings"
        Me.cmdPrinterSettings.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-3, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Tag = "241"
        Me.Label1.Text = "Comment"
        '
        'txtComment
        '
        Me.txtComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment.Location = New System.Drawing.Point(0, 299)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComment.Size = New System.Drawing.Size(295, 66)
        Me.txtComment.TabIndex = 11
        '
        'pnlPreview
        '
        Me.pnlPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPreview.Controls.Add(Me.pnlPage)
        Me.pnlPreview.Controls.Add(Me.pnlPageShadow)
        Me.pnlPreview.Location = New System.Drawing.Point(0, 0)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(295, 272)
        Me.pnlPreview.TabIndex = 12
        '
        'pnlPage
        '
        Me.pnlPage.BackColor = System.Drawing.Color.White
        Me.pnlPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPage.Location = New System.Drawing.Point(39, 39)
        Me.pnlPage.Name = "pnlPage"
        Me.pnlPage.Size = New System.Drawing.Size(98, 95)
        Me.pnlPage.TabIndex = 13
        '
        'pnlPageShadow
        '
        Me.pnlPageShadow.BackColor = System.Drawing.Color.DarkGray
        Me.pnlPageShadow.Location = New System.Drawing.Point(55, 51)
        Me.pnlPageShadow.Name = "pnlPageShadow"
        Me.pnlPageShadow.Size = New System.Drawing.Size(98, 95)
        Me.pnlPageShadow.TabIndex = 14
        '
        'ImageList24
        '
        Me.ImageList24.ImageStream = CType(resources.GetObject("ImageList24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList24.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList24.Images.SetKeyName(0, "page_setup_topleft.ico")
        Me.ImageList24.Images.SetKeyName(1, "page_setup_center.ico")
        Me.ImageList24.Images.SetKeyName(2, "page_setup_fittopage.ico")
        Me.ImageList24.Images.SetKeyName(3, "page_setup_not_landscape.ico")
        Me.ImageList24.Images.SetKeyName(4, "page_setup_landscape.ico")
        Me.ImageList24.Images.SetKeyName(5, "page_setup_text_top.ico")
        Me.ImageList24.Images.SetKeyName(6, "page_setup_text_bottom.ico")
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "RallaLin"
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        Me.PageSetupDialog1.EnableMetric = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.optCenter)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.optTopLeft)
        Me.Panel1.Location = New System.Drawing.Point(301, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(81, 55)
        Me.Panel1.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Tag = "196"
        Me.Label3.Text = "Position"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.optLandscape)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.optNotLandscape)
        Me.Panel2.Location = New System.Drawing.Point(301, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(81, 55)
        Me.Panel2.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Tag = "198"
        Me.Label2.Text = "Alignment"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.chkFitToPage)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(301, 162)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(81, 55)
        Me.Panel3.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Tag = "197"
        Me.Label4.Text = "Fit"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.optCommentBottom)
        Me.Panel4.Controls.Add(Me.optCommentTop)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(302, 305)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(81, 55)
        Me.Panel4.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Tag = "196"
        Me.Label5.Text = "Position"
        '
        'cmbPrinter
        '
        Me.cmbPrinter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrinter.FormattingEnabled = True
        Me.cmbPrinter.Location = New System.Drawing.Point(12, 25)
        Me.cmbPrinter.Name = "cmbPrinter"
        Me.cmbPrinter.Size = New System.Drawing.Size(384, 21)
        Me.cmbPrinter.TabIndex = 20
        '
        'cmdSaveDefault
        '
        Me.cmdSaveDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSaveDefault.Location = New System.Drawing.Point(12, 443)
        Me.cmdSaveDefault.Name = "cmdSaveDefault"
        Me.cmdSaveDefault.Size = New System.Drawing.Size(138, 26)
        Me.cmdSaveDefault.TabIndex = 21
        Me.cmdSaveDefault.Tag = "226"
        Me.cmdSaveDefault.Text = "Save default"
        Me.cmdSaveDefault.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Image = My.Resources.Resources.printer
        Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.Location = New System.Drawing.Point(202, 443)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(94, 26)
        Me.cmdPrint.TabIndex = 6
        Me.cmdPrint.Tag = "195"
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'pnlSettings
        '
        Me.pnlSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSettings.Controls.Add(Me.Panel1)
        Me.pnlSettings.Controls.Add(Me.pnlPreview)
        Me.pnlSettings.Controls.Add(Me.cmdPrinterSettings)
        Me.pnlSettings.Controls.Add(Me.Label1)
        Me.pnlSettings.Controls.Add(Me.Panel4)
        Me.pnlSettings.Controls.Add(Me.Panel2)
        Me.pnlSettings.Controls.Add(Me.txtComment)
        Me.pnlSettings.Controls.Add(Me.Panel3)
        Me.pnlSettings.Location = New System.Drawing.Point(12, 52)
        Me.pnlSettings.Name = "pnlSettings"
        Me.pnlSettings.Size = New System.Drawing.Size(383, 378)
        Me.pnlSettings.TabIndex = 22
        '
        'lblNoPrinterSelected
        '
        Me.lblNoPrinterSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNoPrinterSelected.Location = New System.Drawing.Point(12, 52)
        Me.lblNoPrinterSelected.Name = "lblNoPrinterSelected"
        Me.lblNoPrinterSelected.Size = New System.Drawing.Size(383, 363)
        Me.lblNoPrinterSelected.TabIndex = 23
        Me.lblNoPrinterSelected.Tag = "194"
        Me.lblNoPrinterSelected.Text = "No printer selected"
        Me.lblNoPrinterSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Tag = "240"
        Me.Label6.Text = "Printer"
        '
        'optCenter
        '
        Me.optCenter.AutoSelect = True
        Me.optCenter.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optCenter.ButtonText = Nothing
        Me.optCenter.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCenter.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCenter.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optCenter.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCenter.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optCenter.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optCenter.ImageIndex = 1
        Me.optCenter.ImageIndexMouseDown = 1
        Me.optCenter.ImageIndexMouseOver = 1
        Me.optCenter.ImageList = Me.ImageList24
        Me.optCenter.Location = New System.Drawing.Point(42, 15)
        Me.optCenter.Name = "optCenter"
        Me.optCenter.Selected = False
        Me.optCenter.Size = New System.Drawing.Size(38, 39)
        Me.optCenter.TabIndex = 23
        '
        'optTopLeft
        '
        Me.optTopLeft.AutoSelect = True
        Me.optTopLeft.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optTopLeft.ButtonText = Nothing
        Me.optTopLeft.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optTopLeft.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optTopLeft.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optTopLeft.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optTopLeft.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optTopLeft.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optTopLeft.ImageIndex = 0
        Me.optTopLeft.ImageIndexMouseDown = 0
        Me.optTopLeft.ImageIndexMouseOver = 0
        Me.optTopLeft.ImageList = Me.ImageList24
        Me.optTopLeft.Location = New System.Drawing.Point(1, 15)
        Me.optTopLeft.Name = "optTopLeft"
        Me.optTopLeft.Selected = True
        Me.optTopLeft.Size = New System.Drawing.Size(38, 39)
        Me.optTopLeft.TabIndex = 22
        '
        'optCommentBottom
        '
        Me.optCommentBottom.AutoSelect = True
        Me.optCommentBottom.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optCommentBottom.ButtonText = Nothing
        Me.optCommentBottom.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentBottom.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentBottom.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optCommentBottom.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentBottom.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optCommentBottom.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optCommentBottom.ImageIndex = 6
        Me.optCommentBottom.ImageIndexMouseDown = 6
        Me.optCommentBottom.ImageIndexMouseOver = 6
        Me.optCommentBottom.ImageList = Me.ImageList24
        Me.optCommentBottom.Location = New System.Drawing.Point(42, 15)
        Me.optCommentBottom.Name = "optCommentBottom"
        Me.optCommentBottom.Selected = False
        Me.optCommentBottom.Size = New System.Drawing.Size(38, 39)
        Me.optCommentBottom.TabIndex = 25
        '
        'optCommentTop
        '
        Me.optCommentTop.AutoSelect = True
        Me.optCommentTop.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optCommentTop.ButtonText = Nothing
        Me.optCommentTop.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentTop.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentTop.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optCommentTop.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optCommentTop.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optCommentTop.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optCommentTop.ImageIndex = 5
        Me.optCommentTop.ImageIndexMouseDown = 5
        Me.optCommentTop.ImageIndexMouseOver = 5
        Me.optCommentTop.ImageList = Me.ImageList24
        Me.optCommentTop.Location = New System.Drawing.Point(1, 15)
        Me.optCommentTop.Name = "optCommentTop"
        Me.optCommentTop.Selected = True
        Me.optCommentTop.Size = New System.Drawing.Size(38, 39)
        Me.optCommentTop.TabIndex = 24
        '
        'optLandscape
        '
        Me.optLandscape.AutoSelect = True
        Me.optLandscape.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optLandscape.ButtonText = ""
        Me.optLandscape.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optLandscape.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optLandscape.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optLandscape.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optLandscape.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optLandscape.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optLandscape.ImageIndex = 4
        Me.optLandscape.ImageIndexMouseDown = 4
        Me.optLandscape.ImageIndexMouseOver = 4
        Me.optLandscape.ImageList = Me.ImageList24
        Me.optLandscape.Location = New System.Drawing.Point(42, 15)
        Me.optLandscape.Name = "optLandscape"
        Me.optLandscape.Selected = False
        Me.optLandscape.Size = New System.Drawing.Size(38, 39)
        Me.optLandscape.TabIndex = 25
        '
        'optNotLandscape
        '
        Me.optNotLandscape.AutoSelect = True
        Me.optNotLandscape.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.optNotLandscape.ButtonText = Nothing
        Me.optNotLandscape.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optNotLandscape.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optNotLandscape.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.optNotLandscape.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.optNotLandscape.ColorSelectedBack = System.Drawing.Color.Orange
        Me.optNotLandscape.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.optNotLandscape.ImageIndex = 3
        Me.optNotLandscape.ImageIndexMouseDown = 3
        Me.optNotLandscape.ImageIndexMouseOver = 3
        Me.optNotLandscape.ImageList = Me.ImageList24
        Me.optNotLandscape.Location = New System.Drawing.Point(1, 15)
        Me.optNotLandscape.Name = "optNotLandscape"
        Me.optNotLandscape.Selected = True
        Me.optNotLandscape.Size = New System.Drawing.Size(38, 39)
        Me.optNotLandscape.TabIndex = 24
        '
        'chkFitToPage
        '
        Me.chkFitToPage.AutoSelect = True
        Me.chkFitToPage.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkFitToPage.ButtonText = Nothing
        Me.chkFitToPage.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkFitToPage.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkFitToPage.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkFitToPage.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkFitToPage.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkFitToPage.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkFitToPage.ImageIndex = 2
        Me.chkFitToPage.ImageIndexMouseDown = 2
        Me.chkFitToPage.ImageIndexMouseOver = 2
        Me.chkFitToPage.ImageList = Me.ImageList24
        Me.chkFitToPage.Location = New System.Drawing.Point(1, 16)
        Me.chkFitToPage.Name = "chkFitToPage"
        Me.chkFitToPage.Selected = True
        Me.chkFitToPage.Size = New System.Drawing.Size(38, 39)
        Me.chkFitToPage.TabIndex = 21
        '
        'frmPrintDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 481)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnlSettings)
        Me.Controls.Add(Me.cmdSaveDefault)
        Me.Controls.Add(Me.cmbPrinter)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblNoPrinterSelected)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "195"
        Me.Text = "Print"
        Me.pnlPreview.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlSettings.ResumeLayout(False)
        Me.pnlSettings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPrinterSettings As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents pnlPreview As System.Windows.Forms.Panel
    Friend WithEvents pnlPage As System.Windows.Forms.Panel
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents pnlPageShadow As System.Windows.Forms.Panel
    Friend WithEvents ImageList24 As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents chkFitToPage As RallaLin.uctlButton
    Friend WithEvents optCenter As RallaLin.uctlButton
    Friend WithEvents optTopLeft As RallaLin.uctlButton
    Friend WithEvents optLandscape As RallaLin.uctlButton
    Friend WithEvents optNotLandscape As RallaLin.uctlButton
    Friend WithEvents optCommentBottom As RallaLin.uctlButton
    Friend WithEvents optCommentTop As RallaLin.uctlButton
    Friend WithEvents cmdSaveDefault As System.Windows.Forms.Button
    Friend WithEvents pnlSettings As System.Windows.Forms.Panel
    Friend WithEvents lblNoPrinterSelected As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
