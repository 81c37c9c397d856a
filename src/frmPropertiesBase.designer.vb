<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropertiesBase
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertiesBase))
        Me.tmrOpacityTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblTitle = New System.Windows.Forms.Label
        Me.ImageList7 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdClose = New RallaLin.uctlButton
        Me.SuspendLayout()
        '
        'tmrOpacityTimer
        '
        Me.tmrOpacityTimer.Interval = 50
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(199, 15)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList7
        '
        Me.ImageList7.ImageStream = CType(resources.GetObject("ImageList7.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList7.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList7.Images.SetKeyName(0, "x_7x7.ico")
        Me.ImageList7.Images.SetKeyName(1, "x_7x7_gray.ico")
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.AutoSelect = False
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdClose.BackStyle = RallaLin.uctlButton.enumBackStyle.Solid
        Me.cmdClose.ButtonText = Nothing
        Me.cmdClose.ColorMouseDownBack = System.Drawing.Color.White
        Me.cmdClose.ColorMouseDownBorder = System.Drawing.Color.White
        Me.cmdClose.ColorMouseOverBack = System.Drawing.SystemColors.ControlDarkDark
        Me.cmdClose.ColorMouseOverBorder = System.Drawing.Color.White
        Me.cmdClose.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdClose.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdClose.ImageIndex = 0
        Me.cmdClose.ImageIndexMouseDown = 1
        Me.cmdClose.ImageIndexMouseOver = 0
        Me.cmdClose.ImageList = Me.ImageList7
        Me.cmdClose.Location = New System.Drawing.Point(185, 2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Selected = False
        Me.cmdClose.Size = New System.Drawing.Size(11, 11)
        Me.cmdClose.TabIndex = 2
        '
        'frmPropertiesBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(199, 105)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPropertiesBase"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrOpacityTimer As System.Windows.Forms.Timer
    Friend WithEvents ImageList7 As System.Windows.Forms.ImageList
    Friend WithEvents cmdClose As uctlButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
